' Runs a form that adds, looks up, steps through and updates lead records in the LEAD table of an
' Access database file, opened with the Jet OLE DB provider. Most handlers put a new connection to
' the same file into the shared db field, open it, run their query and often close it again.
' Loading and saving both propose the next lead number and refill the lead-number combo box.
' Choosing a number in the combo box loads that row into the fields. The next and previous buttons
' move the shared agentindex through the rows in LeadNo order, and the change button writes the
' fields back over the row whose LeadNo equals the number box.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class Leadkalps
    ''' <summary>
    ''' Shared connection that most handlers replace with a new one before use, so its state depends
    ''' on which handler ran last.
    ''' </summary>
    Dim db As New OleDbConnection
    Dim dbserver As New SqlConnection
    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet
    Dim da3 As New OleDbDataAdapter
    Dim ds3 As New DataSet
    Dim da5 As New OleDbDataAdapter
    Dim ds5 As New DataSet
    Dim com1 As New OleDbCommand
    Dim com As New OleDbCommand
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim str_password As String
    Dim str As String
    ''' <summary>
    ''' Helper instance that runs query text through returndataset and reports update row counts
    ''' through tellupdate.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    ''' <summary>
    ''' Shared adapter reused by agentdatafnc and the previous button; Load and metdata declare a
    ''' local ADP that hides this field.
    ''' </summary>
    Dim ADP As New OleDbDataAdapter
    Dim j As New Integer
    Private Sub Leadkalps_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' setdata opens and closes its own connection and fills txtld with the proposed next lead
        ' number before the combo list is built.
        setdata()

        Panel4.Visible = False

        ' The database path is built from the process's current working directory, so changing
        ' that directory makes every handler open a different file or fail to find one.
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim ADP As New OleDbDataAdapter

            Dim ds9 As New DataSet
            ' Only LeadNo is read, sorted, and each value goes into the combo box as a string in
            ' that order.
            ADP = New OleDbDataAdapter("select LeadNo from LEAD order by LeadNo ", db)
            ADP.Fill(ds9, "LEAD")

            Dim num As Integer = ds9.Tables(0).Rows.Count

            For i = 0 To num - 1
                ComboBox1.Items.Add(ds9.Tables(0).Rows(i)(0).ToString)
            Next

        Catch ex As Exception
            ' Any failure in opening or filling shows the message, and the combo box keeps
            ' whatever items were added before the failure.
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Copies row a of ds1 into the fields by column position and locks the number box. It reads
    ''' columns 0 to 16 and 18 to 22, so the row must have at least 23 columns and a must be a valid
    ''' row index.
    ''' </summary>
    Public Function load1(ByVal a As Integer) As Integer
        txtld.Text = ds1.Tables(0).Rows(a).Item(0)
        txtld.ReadOnly = True
        txtlo.Text = ds1.Tables(0).Rows(a).Item(1)
        txtfn.Text = ds1.Tables(0).Rows(a).Item(2)
        txtln.Text = ds1.Tables(0).Rows(a).Item(3)
        txtcomp.Text = ds1.Tables(0).Rows(a).Item(4)
        txttitle.Text = ds1.Tables(0).Rows(a).Item(5)
        cmbind.Text = ds1.Tables(0).Rows(a).Item(6)
        txtar.Text = ds1.Tables(0).Rows(a).Item(7)
        txtnoe.Text = ds1.Tables(0).Rows(a).Item(8)
        cmbls.Text = ds1.Tables(0).Rows(a).Item(9)
        cmblst.Text = ds1.Tables(0).Rows(a).Item(10)
        txtph.Text = ds1.Tables(0).Rows(a).Item(11)
        txtmob.Text = ds1.Tables(0).Rows(a).Item(12)
        txtfax.Text = ds1.Tables(0).Rows(a).Item(13)
        txtmail.Text = ds1.Tables(0).Rows(a).Item(14)
        txtws.Text = ds1.Tables(0).Rows(a).Item(15)
        cmbrat.Text = ds1.Tables(0).Rows(a).Item(16)
        txtstreet.Text = ds1.Tables(0).Rows(a).Item(18)
        txtcity.Text = ds1.Tables(0).Rows(a).Item(19)
        txtsp.Text = ds1.Tables(0).Rows(a).Item(20)
        txtzc.Text = ds1.Tables(0).Rows(a).Item(21)
        txtcountry.Text = ds1.Tables(0).Rows(a).Item(22)
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Proposes the next lead number in txtld from the whole LEAD table, which it reads through
    ''' obj.returndataset using only the SQL text.
    ''' </summary>
    Sub setdata()

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")

        Dim count As Integer
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If

        str = "select *  from LEAD order by LeadNo"
        ds2 = obj.returndataset(str)
        ' The connection is closed here, so Load must open its own afterwards.
        db.Close()
        count = ds2.Tables(0).Rows.Count
        ' An empty table starts numbering at 1.
        If count = 0 Then
            txtld.Text = 1
        Else
            ' The next lead number is the first column of the last row, in LeadNo order, plus one.
            ' If the last LeadNo is "7", this shows "8". A non-numeric value there makes
            ' Int32.Parse throw.
            txtld.Text = (Int32.Parse(ds2.Tables(0).Rows((count - 1)).Item(0)) + 1).ToString
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the combo box list from scratch so that a lead just saved shows up. The connection
    ''' it opens is left open, and the end of the save handler relies on that.
    ''' </summary>
    Sub metdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")

        ComboBox1.Items.Clear()

        Try


            Dim ADP As New OleDbDataAdapter

            Dim ds9 As New DataSet

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ADP = New OleDbDataAdapter("select LeadNo from LEAD order by LeadNo ", db)
            ds9.Clear()
            ds9.Reset()
            ADP.Fill(ds9, "LEAD")


            Dim num As Integer = ds9.Tables(0).Rows.Count

            For i = 0 To num - 1
                ComboBox1.Items.Add(ds9.Tables(0).Rows(i)(0).ToString)
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Saves the form as a new lead. Steps, in order: check required fields, check the email, scan
    ''' for a duplicate number, insert, clear, then re-propose the next number and refresh the combo
    ''' list.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Four fields are required: lead number, lead status, last name and company.
        If txtld.Text = "" Or cmblst.Text = "" Or txtln.Text = "" Or txtcomp.Text = "" Then
            ' Each required field turns red when empty and back to white when filled, so marks
            ' from an earlier attempt clear once corrected.
            If txtld.Text = "" Then
                txtld.BackColor = Color.Red
            Else
                txtld.BackColor = Color.White
            End If
            If txtln.Text = "" Then
                txtln.BackColor = Color.Red
            Else
                txtln.BackColor = Color.White
            End If
            If cmblst.Text = "" Then
                cmblst.BackColor = Color.Red
            Else
                cmblst.BackColor = Color.White
            End If
            If txtcomp.Text = "" Then
                txtcomp.BackColor = Color.Red
            Else
                txtcomp.BackColor = Color.White
            End If
            ' The notice panel is shown at a fixed spot only when validation fails and is hidden
            ' again once it passes.
            Panel4.Visible = True
            Panel4.Location = New Point(405, 14)
        Else
            Dim ad As OleDb.OleDbDataAdapter

            cmblst.BackColor = Color.White
            txtld.BackColor = Color.White
            txtcomp.BackColor = Color.White
            txtln.BackColor = Color.White

            Panel4.Visible = False
            ' Email is optional; the pattern is checked only when the box is not empty.
            If txtmail.Text = "" Then
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(txtmail.Text, "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$") Then
                Else
                    MsgBox("Enter valid email address")
                    txtmail.Focus()
                    Exit Sub
                End If
            End If

            ' The connection is opened only if the current one is closed; after Load it is
            ' normally still open.
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ad = New OleDb.OleDbDataAdapter
            ' Every row is loaded so the typed number can be checked against each existing LeadNo.
            ad = New OleDb.OleDbDataAdapter("select * from LEAD", db)
            Dim ds As New DataSet
            ad.Fill(ds)
            Me.BindingContext(ds).Position = 1
            Dim count = Me.BindingContext(ds).Count
            If ds.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' Linear scan of column 0; the first match shows the message, focuses the
                    ' number box and leaves without saving or refreshing.
                    If txtld.Text = ds.Tables(0).Rows(i)(0) Then
                        MessageBox.Show("This Lead Number  already exists, use a different Lead Number.", "Message", MessageBoxButtons.OK)
                        txtld.Focus()
                        Exit Sub
                    End If
                Next
            End If

            Me.BindingContext(ds).Position = Me.BindingContext(ds).Count
            Dim nextadd As Integer = ds.Tables(0).Rows.Count
            nextadd = nextadd + 1
            Dim comd As New OleDb.OleDbCommand
            ' The connection is closed and replaced with a fresh one to the same file just before
            ' the insert.
            db.Close()
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' OLE DB binds ? placeholders by position, so the AddWithValue calls below must stay
            ' in the same order as this column list; the @ names play no part in binding. Every
            ' value is passed as the text of its control.
            comd = New OleDb.OleDbCommand("insert into LEAD(LeadNo,LeadOwner,FirstName,LastName,Company,Title,Industry,AnnualRevenue,NoofEmployees,LeadSource,LeadStatus,Phone,Mobile,Fax,Email,Website,Rating,Street,City,Stateprovider,ZipCode,Country) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
            comd.Parameters.AddWithValue("@LeadNo", txtld.Text)
            comd.Parameters.AddWithValue("@LeadOwner", txtlo.Text)
            comd.Parameters.AddWithValue("@FirstName", txtfn.Text)
            comd.Parameters.AddWithValue("@LastName", txtln.Text)
            comd.Parameters.AddWithValue("@Company", txtcomp.Text)
            comd.Parameters.AddWithValue("@Title", txttitle.Text)
            comd.Parameters.AddWithValue("@Industry", cmbind.Text)
            comd.Parameters.AddWithValue("@AnnualRevenue", txtar.Text)
            comd.Parameters.AddWithValue("@NoofEmployees", txtnoe.Text)
            comd.Parameters.AddWithValue("@LeadSource", cmbls.Text)
            comd.Parameters.AddWithValue("@LeadStatus", cmblst.Text)
            comd.Parameters.AddWithValue("@Phone", txtph.Text)
            comd.Parameters.AddWithValue("@Mobile", txtmob.Text)
            comd.Parameters.AddWithValue("@Fax", txtfax.Text)
            comd.Parameters.AddWithValue("@Email", txtmail.Text)
            comd.Parameters.AddWithValue("@Website", txtws.Text)
            comd.Parameters.AddWithValue("@Rating", cmbrat.Text)
            comd.Parameters.AddWithValue("@Street", txtstreet.Text)
            comd.Parameters.AddWithValue("@City", txtcity.Text)
            comd.Parameters.AddWithValue("@Stateprovider", txtsp.Text)
            comd.Parameters.AddWithValue("@ZipCode", txtzc.Text)
            comd.Parameters.AddWithValue("@Country", txtcountry.Text)

            ' If the insert fails, the connection is closed and the exception is rethrown, so the
            ' success message, field clearing and refresh below are skipped.
            Try
                comd.ExecuteNonQuery()
            Catch
                db.Close()
                Throw
            End Try
            MessageBox.Show("Data successfully saved", "Message")
            ' Every field except the number box is cleared; setdata fills that box with the next
            ' number just after.
            txtlo.Text = ""
            txtfn.Text = ""
            txtln.Text = ""
            txtcomp.Text = ""
            txttitle.Text = ""
            cmbind.Text = ""
            txtar.Text = ""
            txtnoe.Text = ""
            cmbls.Text = ""
            cmblst.Text = ""
            txtph.Text = ""
            txtmob.Text = ""
            txtfax.Text = ""
            txtmail.Text = ""
            txtws.Text = ""
            cmbrat.Text = ""
            txtstreet.Text = ""
            txtcity.Text = ""
            txtcountry.Text = ""
            txtsp.Text = ""
            txtzc.Text = ""
            db.Close()
        End If


        ' Both the failed-validation path and the saved path reach here; the email and duplicate
        ' exits do not.
        setdata()
        metdata()


        ' metdata leaves its connection open, so this open normally has nothing to do.
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen lead number's row into the fields through a parameterized query. If no row
    ''' matches, the fields keep their old values; if several rows match, the last one read wins.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim comd As New OleDb.OleDbCommand

            comd = New OleDb.OleDbCommand("select * from LEAD where LeadNo=? ORDER BY LeadNo", db)
            comd.Parameters.AddWithValue("@LeadNo", ComboBox1.Text)
            Dim dr As OleDb.OleDbDataReader
            dr = comd.ExecuteReader

            While (dr.Read())
                ' Column positions 0 to 21 follow the insert's column order. ToString turns
                ' database nulls into empty text, so missing values clear their fields.
                txtld.Text = dr(0).ToString
                txtlo.Text = dr(1).ToString
                txtfn.Text = dr(2).ToString
                txtln.Text = dr(3).ToString
                txtcomp.Text = dr(4).ToString
                txttitle.Text = dr(5).ToString
                cmbind.Text = dr(6).ToString
                txtar.Text = dr(7).ToString
                txtnoe.Text = dr(8).ToString
                cmbls.Text = dr(9).ToString
                cmblst.Text = dr(10).ToString
                txtph.Text = dr(11).ToString
                txtmob.Text = dr(12).ToString
                txtfax.Text = dr(13).ToString
                txtmail.Text = dr(14).ToString
                txtws.Text = dr(15).ToString
                cmbrat.Text = dr(16).ToString
                txtstreet.Text = dr(17).ToString
                txtcity.Text = dr(18).ToString
                txtsp.Text = dr(19).ToString
                txtzc.Text = dr(20).ToString
                txtcountry.Text = dr(21).ToString
            End While
            dr.Close()
            db.Close()

        Catch ex As Exception
            ' A failure shows the message; the reader and connection are not closed on this path.
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Writes the fields over the saved lead with the same number.
    ''' </summary>
    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        Dim comd As New OleDb.OleDbCommand
        ' Missing required fields end the handler silently, with no red marks and no panel, unlike
        ' saving.
        If txtld.Text = "" Or cmblst.Text = "" Or txtln.Text = "" Or txtcomp.Text = "" Then
            Exit Sub
        Else
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' There are 23 positional placeholders: 22 for SET, in the order of the parameters
            ' below, and a final one for the WHERE.
            comd = New OleDb.OleDbCommand("UPDATE LEAD SET LeadNo=?,LeadOwner=?,FirstName=?,LastName=?,Company=?,Title=?,Industry=?,AnnualRevenue=?,NoofEmployees=?,LeadSource=?,LeadStatus=?,Phone=?,Mobile=?,Fax=?,Email=?,Website=?,Rating=?,Street=?,City=?,Stateprovider=?,ZipCode=?,Country=? where LeadNo=?", db)
            comd.Parameters.AddWithValue("@LeadNo", txtld.Text)
            comd.Parameters.AddWithValue("@LeadOwner", txtlo.Text)
            comd.Parameters.AddWithValue("@FirstName", txtfn.Text)
            comd.Parameters.AddWithValue("@LastName", txtln.Text)
            comd.Parameters.AddWithValue("@Company", txtcomp.Text)
            comd.Parameters.AddWithValue("@Title", txttitle.Text)
            comd.Parameters.AddWithValue("@Industry", cmbind.Text)
            comd.Parameters.AddWithValue("@AnnualRevenue", txtar.Text)
            comd.Parameters.AddWithValue("@NoofEmployees", txtnoe.Text)
            comd.Parameters.AddWithValue("@LeadSource", cmbls.Text)
            comd.Parameters.AddWithValue("@LeadStatus", cmblst.Text)
            comd.Parameters.AddWithValue("@Phone", txtph.Text)
            comd.Parameters.AddWithValue("@Mobile", txtmob.Text)
            comd.Parameters.AddWithValue("@Fax", txtfax.Text)
            comd.Parameters.AddWithValue("@Email", txtmail.Text)
            comd.Parameters.AddWithValue("@Website", txtws.Text)
            comd.Parameters.AddWithValue("@Rating", cmbrat.Text)
            comd.Parameters.AddWithValue("@Street", txtstreet.Text)
            comd.Parameters.AddWithValue("@City", txtcity.Text)
            comd.Parameters.AddWithValue("@Stateprovider", txtsp.Text)
            comd.Parameters.AddWithValue("@ZipCode", txtzc.Text)
            comd.Parameters.AddWithValue("@Country", txtcountry.Text)
            ' The WHERE value is the same number box text as the new LeadNo, so editing the number
            ' targets another row rather than renumbering this one.
            comd.Parameters.AddWithValue("@WhereLeadNo", txtld.Text)
            ' The affected-row count, 0 when no lead has this number and 1 for a single match,
            ' goes to tellupdate together with the message text.
            obj.tellupdate(comd.ExecuteNonQuery(), "No saved lead has this Lead Number.")
            db.Close()
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Calls getdata on a new Lead_Home instance, clears every field including the number box, and
    ''' hides this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim alt As New Lead_Home
        alt.getdata()
        txtld.Text = ""
        txtlo.Text = ""
        txtfn.Text = ""
        txtln.Text = ""
        txtcomp.Text = ""
        txttitle.Text = ""
        cmbind.Text = ""
        txtar.Text = ""
        txtnoe.Text = ""
        cmbls.Text = ""
        cmblst.Text = ""
        txtph.Text = ""
        txtmob.Text = ""
        txtfax.Text = ""
        txtmail.Text = ""
        txtws.Text = ""
        cmbrat.Text = ""
        txtstreet.Text = ""
        txtcity.Text = ""
        txtcountry.Text = ""
        txtsp.Text = ""
        txtzc.Text = ""
        Me.Visible = False
    End Sub
    ''' <summary>
    ''' Each button swaps between a pair of images in lead_hom.ImageList1: the odd index on hover
    ''' and the even index below it on leave (1/0, 21/20, 3/2, 17/16, 19/18, 15/14, 7/6).
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = lead_hom.ImageList1.Images(1)

    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = lead_hom.ImageList1.Images(0)
    End Sub


    Private Sub Button12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter
        Button12.BackgroundImage = lead_hom.ImageList1.Images(21)
    End Sub

    Private Sub Button12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave
        Button12.BackgroundImage = lead_hom.ImageList1.Images(20)
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = lead_hom.ImageList1.Images(3)
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = lead_hom.ImageList1.Images(2)

    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.BackgroundImage = lead_hom.ImageList1.Images(17)
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackgroundImage = lead_hom.ImageList1.Images(16)
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = lead_hom.ImageList1.Images(19)
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = lead_hom.ImageList1.Images(18)
    End Sub

    Private Sub Button_change_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseEnter
        Button_change.BackgroundImage = lead_hom.ImageList1.Images(15)
    End Sub

    Private Sub Button_change_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseLeave
        Button_change.BackgroundImage = lead_hom.ImageList1.Images(14)
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        Button10.BackgroundImage = lead_hom.ImageList1.Images(7)

    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Button10.BackgroundImage = lead_hom.ImageList1.Images(6)
    End Sub

    ''' <summary>
    ''' Prepares a blank new lead. It uses the same next-number rule as setdata but leaves its
    ''' connection open, and it clears the other fields without resetting any red marks.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        Dim count As Integer
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If

        str = "select *  from LEAD order by LeadNo"
        ds2 = obj.returndataset(str)
        count = ds2.Tables(0).Rows.Count

        If count = 0 Then
            txtld.Text = 1
        Else
            txtld.Text = (Int32.Parse(ds2.Tables(0).Rows((count - 1)).Item(0)) + 1).ToString
        End If
        txtlo.Text = ""
        txtfn.Text = ""
        txtln.Text = ""
        txtcomp.Text = ""
        txttitle.Text = ""
        cmbind.Text = ""
        txtar.Text = ""
        txtnoe.Text = ""
        cmbls.Text = ""
        cmblst.Text = ""
        txtph.Text = ""
        txtmob.Text = ""
        txtfax.Text = ""
        txtmail.Text = ""
        txtws.Text = ""
        cmbrat.Text = ""
        txtstreet.Text = ""
        txtcity.Text = ""
        txtcountry.Text = ""
        txtsp.Text = ""
        txtzc.Text = ""
    End Sub

    ''' <summary>
    ''' Moves to the next lead in LeadNo order, using a fresh row count to stop at the end.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim ds77 = New DataSet
        Dim ap2 = New OleDbDataAdapter

        ' Any move forward makes the previous button usable again.
        Button6.Enabled = True
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If

        ap2 = New OleDbDataAdapter("select LeadNo from LEAD  ORDER BY LeadNo", db)
        ap2.Fill(ds77, "LEAD")
        ' The index rises before the bounds check. With 3 rows (indexes 0 to 2), pressing next at
        ' 2 makes it 3, which fails the check and disables the button.
        agentindex = agentindex + 1

        Dim count3 As Integer
        count3 = ds77.Tables(0).Rows.Count

        ' Past the end, the index is left at the row count, so the next previous press lands on
        ' the last row.
        If agentindex > (count3 - 1) Then
            Button5.Enabled = False
            MessageBox.Show("This is the last data", "Message")
        Else
            agentdatafnc(agentindex)

        End If
        db.Close()
    End Sub
    ''' <summary>
    ''' Reloads all leads in LeadNo order and shows row agentindex. The index parameter hides the
    ''' field of the same name. It fills through db, which the calling button has already opened.
    ''' </summary>
    Public Sub agentdatafnc(ByVal agentindex)
        Dim ds77 = New DataSet

        ADP = New OleDbDataAdapter("select * from LEAD ORDER BY LeadNo", db)
        ADP.Fill(ds77, "Agent_Information")
        ' An empty table clears every field instead of indexing a row.
        If ds77.Tables(0).Rows.Count = 0 Then
            txtld.Text = ""
            txtlo.Text = ""
            txtfn.Text = ""
            txtln.Text = ""
            txtcomp.Text = ""
            txttitle.Text = ""
            cmbind.Text = ""
            txtar.Text = ""
            txtnoe.Text = ""
            cmbls.Text = ""
            cmblst.Text = ""
            txtph.Text = ""
            txtmob.Text = ""
            txtfax.Text = ""
            txtmail.Text = ""
            txtws.Text = ""
            cmbrat.Text = ""
            txtstreet.Text = ""
            txtcity.Text = ""
            txtsp.Text = ""
            txtzc.Text = ""
            txtcountry.Text = ""
        Else

            ' The index must lie within 0 to count minus 1; both callers check this against their
            ' own count query first.
            txtld.Text = ds77.Tables(0).Rows(agentindex)(0).ToString
            txtlo.Text = ds77.Tables(0).Rows(agentindex)(1).ToString
            txtfn.Text = ds77.Tables(0).Rows(agentindex)(2).ToString
            txtln.Text = ds77.Tables(0).Rows(agentindex)(3).ToString
            txtcomp.Text = ds77.Tables(0).Rows(agentindex)(4).ToString
            txttitle.Text = ds77.Tables(0).Rows(agentindex)(5).ToString
            cmbind.Text = ds77.Tables(0).Rows(agentindex)(6).ToString
            txtar.Text = ds77.Tables(0).Rows(agentindex)(7).ToString
            txtnoe.Text = ds77.Tables(0).Rows(agentindex)(8).ToString
            cmbls.Text = ds77.Tables(0).Rows(agentindex)(9).ToString
            cmblst.Text = ds77.Tables(0).Rows(agentindex)(10).ToString
            txtph.Text = ds77.Tables(0).Rows(agentindex)(11).ToString
            txtmob.Text = ds77.Tables(0).Rows(agentindex)(12).ToString
            txtfax.Text = ds77.Tables(0).Rows(agentindex)(13).ToString
            txtmail.Text = ds77.Tables(0).Rows(agentindex)(14).ToString
            txtws.Text = ds77.Tables(0).Rows(agentindex)(15).ToString
            cmbrat.Text = ds77.Tables(0).Rows(agentindex)(16).ToString
            txtstreet.Text = ds77.Tables(0).Rows(agentindex)(17).ToString
            txtcity.Text = ds77.Tables(0).Rows(agentindex)(18).ToString
            txtsp.Text = ds77.Tables(0).Rows(agentindex)(19).ToString
            txtzc.Text = ds77.Tables(0).Rows(agentindex)(20).ToString
            txtcountry.Text = ds77.Tables(0).Rows(agentindex)(21).ToString
        End If
    End Sub
    ''' <summary>
    ''' Zero-based position in the LeadNo-ordered rows, shared by next and previous. It starts at 0,
    ''' so the first press of next shows the second row.
    ''' </summary>
    Dim agentindex As Integer = 0


    ''' <summary>
    ''' Moves to the previous lead and re-enables the next button.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim count3 As Integer
        Dim ds7 As New DataSet
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Button5.Enabled = True

        ADP = New OleDbDataAdapter("select LeadNo from LEAD   ORDER BY LeadNo", db)
        ADP.Fill(ds7, "LEAD")

        ' The index falls before the check. From 0 it becomes -1, which disables this button; a
        ' later press of next brings it back to 0, the first row.
        agentindex = agentindex - 1
        count3 = ds7.Tables(0).Rows.Count

        If agentindex < 0 Then
            Button6.Enabled = False
            MessageBox.Show("No previous data", "Message")
        Else
            agentdatafnc(agentindex)


        End If
        db.Close()
    End Sub

    Private Sub txttitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txttitle.TextChanged

    End Sub

    Private Sub cmbind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbind.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' The pressed key's character code goes to numericonly as decimal text, for example "49" for
    ''' '1' or "8" for backspace. A True result marks the key handled so it is not entered. The
    ''' other number boxes below use the same rule.
    ''' </summary>
    Private Sub txtph_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtph.KeyPress
        e.Handled = Class3.numericonly(CStr(Asc(e.KeyChar)))
    End Sub

    Private Sub txtmob_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtmob.KeyPress
        e.Handled = Class3.numericonly(CStr(Asc(e.KeyChar)))
    End Sub

    Private Sub txtfax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtfax.KeyPress
        e.Handled = Class3.numericonly(CStr(Asc(e.KeyChar)))
    End Sub

    Private Sub txtzc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtzc.KeyPress
        e.Handled = Class3.numericonly(CStr(Asc(e.KeyChar)))
    End Sub

    Private Sub txtld_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtld.KeyPress
        e.Handled = Class3.numericonly(CStr(Asc(e.KeyChar)))
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
