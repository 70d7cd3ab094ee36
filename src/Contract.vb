' Adds, edits, browses and looks up contract records in a CONTRACT table of a local Access
' database reached through the Jet OLE DB provider, in a file under the current working directory.
' On load the form proposes the next contract number, lists the existing contract numbers in
' ComboBox1 and the account names in cmbacname, and copies two values into the New_contract form
' held in mainModule. Save inserts a row after checking the required fields and rejecting a number
' that is already stored, then refreshes the proposed number and the list; Change updates the row
' whose ContractNo matches the text box. The next and previous buttons walk the table in
' ContractNo order through the shared agentindex counter, and choosing a number in ComboBox1 loads
' that row. Most handlers build a new connection into the shared db field, open it and close it
' before returning.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Public Class Contract
    ''' <summary>
    ''' Shared connection field. Nearly every handler replaces it with a new connection first;
    ''' Button3_Click instead uses whatever connection object the last handler left in it.
    ''' </summary>
    Dim db As New OleDbConnection()
    Dim dbserver As New SqlClient.SqlConnection()
    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    ''' <summary>
    ''' Holds the latest CONTRACT result from obj.returndataset; setdata and Button5_Click read its
    ''' last row to derive the next contract number.
    ''' </summary>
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
    ''' The Class3 instance this form uses for returndataset and tellupdate; numericonly is called
    ''' on the class itself in the key-press handlers.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        conn.ConnectionString = "Data Source=203.0.113.10,1433;Initial Catalog=sales_db;User Id=sales_user;pwd=YOUR_PASSWORD;Network Library=DBMSSOCN"
        conn.Open()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Calls setdata first, so txtconno holds the proposed number before the lists are filled.
    ''' Panel4 starts hidden; only a Save click with an empty required field shows it.
    ''' </summary>
    Private Sub Contract_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        setdata()
        Panel4.Visible = False
        ' This connection is not opened explicitly. DataAdapter.Fill opens a closed connection
        ' itself and closes it again afterwards.
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Try

            Dim adp As New OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            adp = New OleDb.OleDbDataAdapter("select ContractNo from CONTRACT order by ContractNo ", db)
            adp.Fill(ds, "CONTRACT")
            Dim r As Integer
            Dim c As Integer
            r = ds.Tables(0).Rows.Count
            For c = 0 To r - 1
                ComboBox1.Items.Add(ds.Tables(0).Rows(c).Item(0).ToString)
            Next
        Catch ex As Exception
            ' Any exception from the contract-number query, such as a missing file or table, is
            ' reported here, and loading continues with the account list.
            MsgBox(ex.Message)
        End Try
        ' Writes into the New_contract form held in mainModule: its contract number box receives
        ' con_home's Txtaccno text, and its account name receives account_form's Txtaccname text.
        ' This line is outside both Try blocks, so if any of those forms is Nothing the load
        ' handler throws here.
        mainModule.New_contract.txtconno.Text = mainModule.con_home.Txtaccno.Text
        mainModule.New_contract.cmbacname.Text = mainModule.account_form.Txtaccname.Text

        Dim adp5 As New OleDb.OleDbDataAdapter
        Dim com1 As New OleDb.OleDbCommand
        Dim ds5 As New DataSet
        Dim r5 As Integer
        Dim c5 As Integer
        Try
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            adp5 = New OleDb.OleDbDataAdapter
            com1 = New OleDb.OleDbCommand
            ds5 = New DataSet
            ds5.Clear()
            ' Clearing first means the list holds only this query's names. Because the query has
            ' no ORDER BY, they appear in whatever order the table returns them.
            cmbacname.Items.Clear()

            com1 = New OleDb.OleDbCommand("select AccountName from ACCOUNT", db)

            adp5 = New OleDb.OleDbDataAdapter("select AccountName from ACCOUNT", db)
            adp5.Fill(ds5, "ACCOUNT")
            r5 = ds5.Tables(0).Rows.Count

            For c5 = 0 To r5 - 1
                cmbacname.Items.Add(ds5.Tables(0).Rows(c5).Item(0).ToString)
            Next

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
        ' db was opened explicitly before the account Fill, and Fill leaves an already open
        ' connection open, so it has to be closed here.
        db.Close()


    End Sub

    ''' <summary>
    ''' Sets txtconno to 1 when CONTRACT has no rows, and otherwise to the last ContractNo in sort
    ''' order plus one. Save calls this after every click that is not stopped by the duplicate
    ''' check, including clicks that failed validation, so any number the user typed there is
    ''' replaced.
    ''' </summary>
    Sub setdata()
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        str = "select *  from CONTRACT order by ContractNo"
        ' The query is run through obj.returndataset rather than through db. db is opened
        ' beforehand and closed straight afterwards.
        ds2 = obj.returndataset(str)
        Dim count As Integer
        count = ds2.Tables(0).Rows.Count
        db.Close()
        If count = 0 Then
            ' Assigning the Integer 1 to Text relies on VB's implicit conversion, which puts "1"
            ' in the box.
            txtconno.Text = 1
        Else
            ' The next number is column 0 of the last row in ContractNo order, plus 1; a last
            ' value of 41 gives 42. Column 0 must parse as an integer, otherwise Int32.Parse throws
            ' and nothing here catches it.
            txtconno.Text = (Int32.Parse(ds2.Tables(0).Rows(count - 1).Item(0)) + 1).ToString
        End If
    End Sub
    ''' <summary>
    ''' Reloads ComboBox1 with every ContractNo in ascending order, so a contract just saved appears
    ''' in the list. Clearing the list first keeps earlier entries from being listed twice.
    ''' </summary>
    Sub metdata()
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        ComboBox1.Items.Clear()
        Try

            Dim adp As New OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            adp = New OleDb.OleDbDataAdapter("select ContractNo from CONTRACT order by ContractNo ", db)
            ds.Clear()
            ds.Reset()
            adp.Fill(ds, "CONTRACT")
            Dim r As Integer
            Dim c As Integer
            r = ds.Tables(0).Rows.Count
            For c = 0 To r - 1

                ComboBox1.Items.Add(ds.Tables(0).Rows(c).Item(0).ToString)

            Next

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        db.Close()

    End Sub

    ''' <summary>
    ''' Save. If any of the five required fields (number, term, start date, status, account) is
    ''' empty, it paints each empty one red and the rest white and shows Panel4 instead of saving.
    ''' Otherwise it rejects a number already stored, inserts the row, and clears the form. In both
    ''' of those outcomes it ends by refreshing the proposed number and the contract list.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Or evaluates all five tests without short-circuiting; a single empty field is enough to
        ' send the click down the highlighting branch.
        If txtconno.Text = "" Or txtterm.Text = "" Or Dateconstat.Text = "" Or cmbstatus.Text = "" Or cmbacname.Text = "" Then
            If txtconno.Text = "" Then
                txtconno.BackColor = Color.Red
            Else
                txtconno.BackColor = Color.White
            End If
            If txtterm.Text = "" Then
                txtterm.BackColor = Color.Red
            Else
                txtterm.BackColor = Color.White
            End If
            If Dateconstat.Text = "" Then
                Dateconstat.BackColor = Color.Red
            Else
                Dateconstat.BackColor = Color.White
            End If

            If cmbstatus.Text = "" Then
                cmbstatus.BackColor = Color.Red
            Else
                cmbstatus.BackColor = Color.White
            End If
            If cmbacname.Text = "" Then
                cmbacname.BackColor = Color.Red
            Else
                cmbacname.BackColor = Color.White
            End If

            ' Panel4 stays visible until a later successful save hides it.
            Panel4.Visible = True
            Panel4.Location = New Point(404, 0)
        Else
            txtconno.BackColor = Color.White
            Dim com As OleDb.OleDbCommand
            cmbacname.BackColor = Color.White
            Dateconstat.BackColor = Color.White
            cmbstatus.BackColor = Color.White
            txtterm.BackColor = Color.White

            ' db is not rebuilt here. Contract_Load assigns a connection to db at its start, so
            ' one exists before this button can be clicked.
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If


            Dim da As New OleDb.OleDbDataAdapter
            da = New OleDb.OleDbDataAdapter("select * from CONTRACT", db)
            Dim ds As New DataSet
            da.Fill(ds)
            Me.BindingContext(ds).Position = 1
            Dim countds As Integer
            countds = Me.BindingContext(ds).Count

            If ds.Tables(0).Rows.Count > 0 Then

                For counts As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' Stops at the first stored ContractNo equal to the typed text. It shows a
                    ' message, returns focus to txtconno and leaves the method before the insert
                    ' and before setdata and metdata, so the typed number stays in the box.
                    If txtconno.Text = ds.Tables(0).Rows(counts).Item(0) Then
                        MessageBox.Show("This Contract Number  already exists, use a different Contract Number.", "Message", MessageBoxButtons.OK)
                        txtconno.Focus()
                        Exit Sub
                    End If
                Next
            End If
            Me.BindingContext(ds).Position = Me.BindingContext(ds).Count
            Dim ct As Integer
            ct = ds.Tables(0).Rows.Count
            ct = ct + 1
            com = New OleDb.OleDbCommand
            ' The duplicate-check connection is closed, and the insert runs on a newly built one.
            db.Close()
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            ' OLE DB parameters are positional. The 24 markers are filled in the order the
            ' AddWithValue calls below are made, and the names passed there are labels only. A new
            ' column needs its marker, its column name and its AddWithValue call at the same
            ' position.
            com = New OleDbCommand("insert into CONTRACT(ContractNo,ContractOwner,AccountName,OwnerExpNotice,Status,ContractStartDate,ContractTerm,BillingStreet,BillingCity,BillingState,BillingZipcode,BillingCountry,ShippingStreet,ShippingCity,ShippingState,ShippingZipcode,ShippingCountry,SpecialTerm,Description,CustomerSignedby,CustomerSignedtitle,CustomerSigneddate,CompanySignedby,CompanySigneddate) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
            ' Every value is the text of a control, so each parameter is a String. Dates travel as
            ' the pickers' displayed text, and the database has to accept that text for each
            ' column's type.
            com.Parameters.AddWithValue("ContractNo", txtconno.Text)
            com.Parameters.AddWithValue("ContractOwner", txtconowner.Text)
            com.Parameters.AddWithValue("AccountName", cmbacname.Text)
            com.Parameters.AddWithValue("OwnerExpNotice", txtoexpire.Text)
            com.Parameters.AddWithValue("Status", cmbstatus.Text)
            com.Parameters.AddWithValue("ContractStartDate", Dateconstat.Text)
            com.Parameters.AddWithValue("ContractTerm", txtterm.Text)
            com.Parameters.AddWithValue("BillingStreet", Txtbstret.Text)
            com.Parameters.AddWithValue("BillingCity", Txtbcity.Text)
            com.Parameters.AddWithValue("BillingState", Txtbstate.Text)
            com.Parameters.AddWithValue("BillingZipcode", Txtbzip.Text)
            com.Parameters.AddWithValue("BillingCountry", Txtcountry.Text)
            com.Parameters.AddWithValue("ShippingStreet", Txtsstret.Text)
            com.Parameters.AddWithValue("ShippingCity", Txtcity.Text)
            com.Parameters.AddWithValue("ShippingState", Txtstate.Text)
            com.Parameters.AddWithValue("ShippingZipcode", Txtzip.Text)
            com.Parameters.AddWithValue("ShippingCountry", Txtscountry.Text)
            com.Parameters.AddWithValue("SpecialTerm", txtsterm.Text)
            com.Parameters.AddWithValue("Description", Txtdescr.Text)
            com.Parameters.AddWithValue("CustomerSignedby", TextBox2.Text)
            com.Parameters.AddWithValue("CustomerSignedtitle", TextBox1.Text)
            com.Parameters.AddWithValue("CustomerSigneddate", DateTimePicker1.Text)
            com.Parameters.AddWithValue("CompanySignedby", TextBox3.Text)
            com.Parameters.AddWithValue("CompanySigneddate", DateTimePicker2.Text)
            ' This method catches nothing from the insert. If it throws, the form is not cleared
            ' and setdata and metdata do not run.
            com.ExecuteNonQuery()

            MessageBox.Show("Data successfully saved", "Message")
            Panel4.Visible = False
            ' Clears every entry field except txtconno and Dateconstat. txtconno is overwritten by
            ' setdata at the end of the method, while the start date stays as entered.
            TextBox2.Text = ""
            TextBox1.Text = ""
            DateTimePicker1.Text = ""
            TextBox3.Text = ""
            DateTimePicker2.Text = ""
            txtconowner.Text = ""
            cmbacname.Text = ""
            txtoexpire.Text = ""
            cmbstatus.Text = ""
            txtterm.Text = ""
            Txtbstret.Text = ""
            Txtbcity.Text = ""
            Txtbstate.Text = ""
            Txtbzip.Text = ""
            Txtcountry.Text = ""
            Txtsstret.Text = ""
            Txtcity.Text = ""
            Txtstate.Text = ""
            Txtzip.Text = ""
            Txtscountry.Text = ""
            txtsterm.Text = ""
            Txtdescr.Text = ""
            db.Close()
        End If
        ' Reached after a failed validation as well as after a successful insert. txtconno
        ' therefore always ends up with the next number derived from the table, and metdata then
        ' relists the numbers.
        setdata()
        metdata()


    End Sub


    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Cancel. Clears the main contract fields and hides the form rather than closing it, so the
    ''' same instance can be shown again. The signature boxes, both date pickers and Dateconstat
    ''' keep their values.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        txtconno.Text = ""
        txtconowner.Text = ""
        cmbacname.Text = ""
        txtoexpire.Text = ""
        cmbstatus.Text = ""
        txtterm.Text = ""
        Txtbstret.Text = ""
        Txtbcity.Text = ""
        Txtbstate.Text = ""
        Txtbzip.Text = ""
        Txtcountry.Text = ""
        Txtsstret.Text = ""
        Txtcity.Text = ""
        Txtstate.Text = ""
        Txtzip.Text = ""
        Txtscountry.Text = ""
        txtsterm.Text = ""
        Txtdescr.Text = ""
        Me.Hide()

    End Sub

    ''' <summary>
    ''' New. Proposes the next number with the same rule as setdata (an empty table gives 1) and
    ''' clears the entry fields, including the signature boxes and date pickers. Dateconstat,
    ''' ComboBox1 and agentindex are left unchanged.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        str = "select *  from CONTRACT order by ContractNo"
        ds2 = obj.returndataset(str)
        Dim count As Integer
        count = ds2.Tables(0).Rows.Count
        db.Close()
        If count = 0 Then
            txtconno.Text = 1
        Else
            txtconno.Text = (Int32.Parse(ds2.Tables(0).Rows(count - 1).Item(0)) + 1).ToString
        End If

        txtconowner.Text = ""
        cmbacname.Text = ""
        txtoexpire.Text = ""
        cmbstatus.Text = ""
        txtterm.Text = ""
        Txtbstret.Text = ""
        Txtbcity.Text = ""
        Txtbstate.Text = ""
        Txtbzip.Text = ""
        Txtcountry.Text = ""
        Txtsstret.Text = ""
        Txtcity.Text = ""
        Txtstate.Text = ""
        Txtzip.Text = ""
        Txtscountry.Text = ""
        txtsterm.Text = ""
        Txtdescr.Text = ""
        TextBox2.Text = ""
        TextBox1.Text = ""
        DateTimePicker1.Text = ""
        TextBox3.Text = ""
        DateTimePicker2.Text = ""

    End Sub

    ''' <summary>
    ''' Each hover pair in this form follows this pattern: on enter the button shows the higher of
    ''' two adjacent ImageList1 entries on mainModule.lead_hom, and on leave the lower one.
    ''' </summary>
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.BackgroundImage = mainModule.lead_hom.ImageList1.Images(1)
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackgroundImage = mainModule.lead_hom.ImageList1.Images(0)
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Button3.BackgroundImage = mainModule.lead_hom.ImageList1.Images(21)

    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackgroundImage = mainModule.lead_hom.ImageList1.Images(20)
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = mainModule.lead_hom.ImageList1.Images(3)
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = mainModule.lead_hom.ImageList1.Images(2)
    End Sub

    ''' <summary>
    ''' Zero-based row position in ContractNo order used for browsing. It starts at 0 and only the
    ''' next and previous buttons change it; saving, clearing and choosing in ComboBox1 leave it as
    ''' it is.
    ''' </summary>
    Dim agentindex As Integer = 0
    Dim conn As New SqlClient.SqlConnection()
    ''' <summary>
    ''' Shared adapter field. agentindex's row loader and the previous button assign it, while the
    ''' load and next handlers declare their own local adp instead.
    ''' </summary>
    Dim adp As New OleDbDataAdapter
    Dim ds As DataSet

    ''' <summary>
    ''' Next. Reads the ContractNo column only to count the rows, re-enables Previous, and moves
    ''' agentindex forward by one. If the new position is past the last row, it disables Next and
    ''' reports the end; otherwise it loads that row.
    ''' </summary>
    Private Sub nextbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextbtn.Click
        Dim last_id As Integer
        Dim ds As New DataSet
        Dim adp As New OleDb.OleDbDataAdapter
        Btnprev.Enabled = True

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\Welvibex.mdb;User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        adp = New OleDbDataAdapter("select ContractNo from CONTRACT  ORDER BY ContractNo", db)
        adp.Fill(ds, "CONTRACT")
        db.Close()

        ' The counter moves before the bounds check. With 3 rows and agentindex 2, a click makes
        ' it 3; since 3 > 2, Next is disabled, but the counter stays at 3, and the next Previous
        ' click brings it back to 2 and shows that row.
        agentindex = agentindex + 1

        last_id = ds.Tables(0).Rows.Count

        ' From the starting value 0, the first Next click shows row 1, the second contract in sort
        ' order.
        If agentindex > last_id - 1 Then
            nextbtn.Enabled = False
            MessageBox.Show("This is the last data", "Message")
        Else
            agentdatafnc(agentindex)
        End If

    End Sub

    ''' <summary>
    ''' Reads the whole CONTRACT table sorted by ContractNo and copies row agentindex into the
    ''' controls; an empty table clears every field instead. The parameter has no declared type and
    ''' shadows the agentindex field, whose value the callers pass in. Fill opens and closes the
    ''' connection itself.
    ''' </summary>
    Sub agentdatafnc(ByVal agentindex)

        Dim ds As New DataSet

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        adp = New OleDbDataAdapter("select * from CONTRACT ORDER BY ContractNo", db)
        adp.Fill(ds, "Agent_Information")

        If ds.Tables(0).Rows.Count = 0 Then
            txtconno.Text = ""
            txtconowner.Text = ""
            cmbacname.Text = ""
            txtoexpire.Text = ""
            cmbstatus.Text = ""
            Dateconstat.Text = ""
            txtterm.Text = ""
            Txtbstret.Text = ""
            Txtbcity.Text = ""
            Txtbstate.Text = ""
            Txtbzip.Text = ""
            Txtcountry.Text = ""
            Txtsstret.Text = ""
            Txtcity.Text = ""
            Txtstate.Text = ""
            Txtzip.Text = ""
            Txtscountry.Text = ""
            txtsterm.Text = ""
            Txtdescr.Text = ""
            TextBox2.Text = ""
            TextBox1.Text = ""
            DateTimePicker1.Text = ""
            TextBox3.Text = ""
            DateTimePicker2.Text = ""
        Else
            ' Values are read by column position, not by name, so they depend on the table's
            ' column order. Positions 0 to 2 and 5 to 25 are shown, and nothing here displays
            ' positions 3 and 4. ComboBox1's selection handler uses the same mapping.
            txtconno.Text = ds.Tables(0).Rows(agentindex).Item(0).ToString
            txtconowner.Text = ds.Tables(0).Rows(agentindex).Item(1).ToString
            cmbacname.Text = ds.Tables(0).Rows(agentindex).Item(2).ToString
            txtoexpire.Text = ds.Tables(0).Rows(agentindex).Item(5).ToString
            cmbstatus.Text = ds.Tables(0).Rows(agentindex).Item(6).ToString
            Dateconstat.Text = ds.Tables(0).Rows(agentindex).Item(7).ToString
            txtterm.Text = ds.Tables(0).Rows(agentindex).Item(8).ToString
            Txtbstret.Text = ds.Tables(0).Rows(agentindex).Item(9).ToString
            Txtbcity.Text = ds.Tables(0).Rows(agentindex).Item(10).ToString
            Txtbstate.Text = ds.Tables(0).Rows(agentindex).Item(11).ToString
            Txtbzip.Text = ds.Tables(0).Rows(agentindex).Item(12).ToString
            Txtcountry.Text = ds.Tables(0).Rows(agentindex).Item(13).ToString
            Txtsstret.Text = ds.Tables(0).Rows(agentindex).Item(14).ToString
            Txtcity.Text = ds.Tables(0).Rows(agentindex).Item(15).ToString
            Txtstate.Text = ds.Tables(0).Rows(agentindex).Item(16).ToString

            Txtzip.Text = ds.Tables(0).Rows(agentindex).Item(17).ToString
            Txtscountry.Text = ds.Tables(0).Rows(agentindex).Item(18).ToString
            txtsterm.Text = ds.Tables(0).Rows(agentindex).Item(19).ToString
            Txtdescr.Text = ds.Tables(0).Rows(agentindex).Item(20).ToString
            TextBox2.Text = ds.Tables(0).Rows(agentindex).Item(21).ToString
            TextBox1.Text = ds.Tables(0).Rows(agentindex).Item(22).ToString
            DateTimePicker1.Text = ds.Tables(0).Rows(agentindex).Item(23).ToString
            TextBox3.Text = ds.Tables(0).Rows(agentindex).Item(24).ToString
            DateTimePicker2.Text = ds.Tables(0).Rows(agentindex).Item(25).ToString

        End If

    End Sub

    Private Sub nextbtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextbtn.MouseEnter
        nextbtn.BackgroundImage = mainModule.lead_hom.ImageList1.Images(17)
    End Sub

    Private Sub nextbtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextbtn.MouseLeave
        nextbtn.BackgroundImage = mainModule.lead_hom.ImageList1.Images(16)
    End Sub

    ''' <summary>
    ''' Previous. Re-enables Next and moves agentindex back by one. If the counter drops below zero,
    ''' it disables Previous and reports that there is no earlier row; otherwise it loads that row.
    ''' From 0, a click leaves the counter at -1, and a following Next click brings it to 0 and
    ''' shows the first row.
    ''' </summary>
    Private Sub Btnprev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnprev.Click

        Dim last_id As Integer
        Dim ds As New DataSet

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        nextbtn.Enabled = True
        adp = New OleDbDataAdapter("select ContractNo from CONTRACT   ORDER BY ContractNo", db)
        adp.Fill(ds, "CONTRACT")
        db.Close()

        agentindex = agentindex - 1

        last_id = ds.Tables(0).Rows.Count

        If agentindex < 0 Then
            Btnprev.Enabled = False
            MessageBox.Show("No previous data", "Message")
        Else
            agentdatafnc(agentindex)
        End If

    End Sub

    Private Sub Btnprev_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnprev.MouseEnter
        Btnprev.BackgroundImage = mainModule.lead_hom.ImageList1.Images(19)
    End Sub

    Private Sub Btnprev_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnprev.MouseLeave
        Btnprev.BackgroundImage = mainModule.lead_hom.ImageList1.Images(18)
    End Sub

    ''' <summary>
    ''' Change. Rewrites every column except ContractNo on the row whose ContractNo equals txtconno.
    ''' If any of the five required fields is empty, the click does nothing at all: nothing is
    ''' highlighted and no message is shown.
    ''' </summary>
    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        If txtconno.Text = "" Or txtterm.Text = "" Or Dateconstat.Text = "" Or cmbstatus.Text = "" Or cmbacname.Text = "" Then
        Else


            Dim com As OleDbCommand
            com = New OleDbCommand

            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            ' The 24 markers are the 23 SET values followed by the WHERE key, which is why
            ' ContractNo is the last parameter added.
            com = New OleDb.OleDbCommand("UPDATE CONTRACT SET ContractOwner=?,AccountName=?,OwnerExpNotice=?,Status=?,ContractStartDate=?,ContractTerm=?,BillingStreet=?,BillingCity=?,BillingState=?,BillingZipcode=?,BillingCountry=?,ShippingStreet=?,ShippingCity=?,ShippingState=?,ShippingZipcode=?,ShippingCountry=?,SpecialTerm=?,Description=?,CustomerSignedby=?,CustomerSignedtitle=?,CustomerSigneddate=?,CompanySignedby=?,CompanySigneddate=? where ContractNo=?", db)
            com.Parameters.AddWithValue("ContractOwner", txtconowner.Text)
            com.Parameters.AddWithValue("AccountName", cmbacname.Text)
            com.Parameters.AddWithValue("OwnerExpNotice", txtoexpire.Text)
            com.Parameters.AddWithValue("Status", cmbstatus.Text)
            com.Parameters.AddWithValue("ContractStartDate", Dateconstat.Text)
            com.Parameters.AddWithValue("ContractTerm", txtterm.Text)
            com.Parameters.AddWithValue("BillingStreet", Txtbstret.Text)
            com.Parameters.AddWithValue("BillingCity", Txtbcity.Text)
            com.Parameters.AddWithValue("BillingState", Txtbstate.Text)
            com.Parameters.AddWithValue("BillingZipcode", Txtbzip.Text)
            com.Parameters.AddWithValue("BillingCountry", Txtcountry.Text)
            com.Parameters.AddWithValue("ShippingStreet", Txtsstret.Text)
            com.Parameters.AddWithValue("ShippingCity", Txtcity.Text)
            com.Parameters.AddWithValue("ShippingState", Txtstate.Text)
            com.Parameters.AddWithValue("ShippingZipcode", Txtzip.Text)
            com.Parameters.AddWithValue("ShippingCountry", Txtscountry.Text)
            com.Parameters.AddWithValue("SpecialTerm", txtsterm.Text)
            com.Parameters.AddWithValue("Description", Txtdescr.Text)
            com.Parameters.AddWithValue("CustomerSignedby", TextBox2.Text)
            com.Parameters.AddWithValue("CustomerSignedtitle", TextBox1.Text)
            com.Parameters.AddWithValue("CustomerSigneddate", DateTimePicker1.Text)
            com.Parameters.AddWithValue("CompanySignedby", TextBox3.Text)
            com.Parameters.AddWithValue("CompanySigneddate", DateTimePicker2.Text)
            com.Parameters.AddWithValue("ContractNo", txtconno.Text)
            Try
                ' The success message shows only when ExecuteNonQuery reports a changed row.
                obj.tellupdate(com.ExecuteNonQuery(), "No saved contract has this Contract Number.")

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Runs whether the update succeeded or threw, so the connection opened for this
                ' click is always closed.
                db.Close()
            End Try

        End If


    End Sub

    Private Sub Button_change_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseEnter
        Button_change.BackgroundImage = mainModule.lead_hom.ImageList1.Images(15)
    End Sub

    Private Sub Button_change_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseLeave
        Button_change.BackgroundImage = mainModule.lead_hom.ImageList1.Images(14)
    End Sub

    ''' <summary>
    ''' Hides the form without clearing any field or resetting agentindex.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = mainModule.lead_hom.ImageList1.Images(7)
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave

        Button4.BackgroundImage = mainModule.lead_hom.ImageList1.Images(6)

    End Sub

    ''' <summary>
    ''' Looks up the chosen contract number with a parameterized query and copies the matching row
    ''' into the controls, using the same column positions as agentdatafnc. If no row matches, the
    ''' controls keep their earlier values; if several rows match, the last one read wins.
    ''' agentindex is not moved.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim readr As OleDbDataReader = Nothing
        Try
            Dim comd As OleDbCommand
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            comd = New OleDbCommand

            comd = New OleDbCommand("select * from CONTRACT where ContractNo=? ORDER BY ContractNo", db)
            ' Uses the combo box's displayed text, which after a choice from the list is the
            ' chosen ContractNo.
            comd.Parameters.AddWithValue("ContractNo", ComboBox1.Text)
            readr = comd.ExecuteReader

            While readr.Read

                txtconno.Text = readr.Item(0).ToString
                txtconowner.Text = readr.Item(1).ToString
                cmbacname.Text = readr.Item(2).ToString
                txtoexpire.Text = readr.Item(5).ToString
                cmbstatus.Text = readr.Item(6).ToString
                Dateconstat.Text = readr.Item(7).ToString
                txtterm.Text = readr.Item(8).ToString
                Txtbstret.Text = readr.Item(9).ToString
                Txtbcity.Text = readr.Item(10).ToString
                Txtbstate.Text = readr.Item(11).ToString
                Txtbzip.Text = readr.Item(12).ToString
                Txtcountry.Text = readr.Item(13).ToString
                Txtsstret.Text = readr.Item(14).ToString
                Txtcity.Text = readr.Item(15).ToString
                Txtstate.Text = readr.Item(16).ToString

                Txtzip.Text = readr.Item(17).ToString
                Txtscountry.Text = readr.Item(18).ToString
                txtsterm.Text = readr.Item(19).ToString
                Txtdescr.Text = readr.Item(20).ToString
                TextBox2.Text = readr.Item(21).ToString
                TextBox1.Text = readr.Item(22).ToString
                DateTimePicker1.Text = readr.Item(23).ToString
                TextBox3.Text = readr.Item(24).ToString
                DateTimePicker2.Text = readr.Item(25).ToString

            End While

            readr.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closes the reader again in case Read or a field access threw before the close inside
            ' the Try block; db is closed in every case.
            If readr IsNot Nothing Then readr.Close()
            db.Close()
        End Try

    End Sub

    ''' <summary>
    ''' numericonly receives the character code from Asc, and its result becomes e.Handled. When it
    ''' returns True, the TextBox discards the typed character. The two zip boxes and txtconno below
    ''' use the same filter.
    ''' </summary>
    Private Sub txtterm_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtterm.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txtbzip_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtbzip.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txtzip_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtzip.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub txtconno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtconno.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub
End Class
