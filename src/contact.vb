' Creates, browses, looks up and edits rows of the CONTACT table in an Access database through the
' Jet OLE DB provider. On load, setdata puts a proposed next number in Txtcontno, ComboBox1 is
' filled with every ContactNo and actxt with every AccountName. Button3 checks the required fields
' and the email format, rejects an existing ContactNo and inserts 28 positional values;
' Button_change writes the same fields back to the row that has the typed ContactNo. nextbtn and
' Btnprev move the shared agentindex through the rows in ContactNo order and call agentdatafnc to
' show one, while a ComboBox1 selection loads a row directly. Many handlers replace the db field
' with a fresh connection and open and close it themselves, so no handler can count on db being
' open when it starts.
Imports System.Data.OleDb
Imports System.Text
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports System.Web.UI.WebControls
Imports System.Text.RegularExpressions
Imports System.Resources
Imports System.Data.Sql
Imports System.Threading
Imports System.Globalization

Partial Public Class contact
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The database path is built from the current working directory each time a connection is
    ''' created. welvibex.mdb must be in whatever directory is current at that moment, which is not
    ''' necessarily beside the executable.
    ''' </summary>
    Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")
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
    Dim str As String
    ''' <summary>
    ''' Class3 instance: setdata and Button5_Click_3 pass it only SQL text to get a DataSet, and
    ''' Button_change passes it an affected-row count.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    ''' <summary>
    ''' Position of the shown row among the CONTACT rows in ContactNo order; only nextbtn and
    ''' Btnprev move it, so a row picked in ComboBox1 or a newly saved contact does not change it.
    ''' </summary>
    Dim agentindex As Integer = 0
    Dim cout As Integer
    Dim str_password As String
    Dim adp As New OleDbDataAdapter
    Dim conn As New SqlConnection
    Dim comm As New SqlCommand
    Dim ci As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' No Handles clause ties this to a button here; Button4.Click is handled by Button4_Click_1,
    ''' which hides the form instead of closing it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds ComboBox1 from an empty list with every ContactNo in ascending order; Button3 calls
    ''' it after setdata so a newly saved number shows up. On any error the connection is closed and
    ''' the message shown, and the list keeps whatever was added before the failure.
    ''' </summary>
    Sub metdata()
        Dim i As Integer
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")
        ComboBox1.Items.Clear()
        Try

            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            If (db.State = ConnectionState.Closed) Then
                db.Open()
            End If
            da = New OleDbDataAdapter("select ContactNo from CONTACT order by ContactNo ", db)
            ds.Clear()
            ds.Reset()
            da.Fill(ds, "CONTACT")
            Dim cp As Integer = ds.Tables(0).Rows.Count
            For i = 0 To cp - 1
                ComboBox1.Items.Add(ds.Tables(0).Rows(i)(0).ToString())
            Next
            db.Close()
        Catch ex As Exception
            db.Close()
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' setdata runs first so Txtcontno already holds the proposed next number, and Panel4, which
    ''' Button3 shows when required fields are empty, starts hidden.
    ''' </summary>
    Private Sub contact_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call setdata()
        Panel4.Visible = False

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")

        Dim i As Integer
        Try
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            ' The adapter opens the closed connection itself for Fill and closes it again
            ' afterwards, so no Open is needed here.
            da = New OleDbDataAdapter("select ContactNo from CONTACT order by ContactNo ", db)
            da.Fill(ds, "CONTACT")
            Dim cp As Integer = ds.Tables(0).Rows.Count
            ' Unlike metdata, this loop does not clear ComboBox1 first, so the numbers are added
            ' to whatever the list already holds.
            For i = 0 To cp - 1
                ComboBox1.Items.Add(ds.Tables(0).Rows(i)(0).ToString())
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' These assignments fix the pairing: contact_form.Txtfname feeds New_contact.Txtcontno,
        ' Txtlname feeds txtfname, Txtacc feeds lstxt, and account_form.Txtaccname feeds actxt.
        New_contact.Txtcontno.Text = contact_form.Txtfname.Text
        New_contact.txtfname.Text = contact_form.Txtlname.Text
        New_contact.lstxt.Text = contact_form.Txtacc.Text
        New_contact.phtxt.Text = contact_form.Txtphone.Text
        New_contact.emtxt.Text = contact_form.Txtemail.Text

        New_contact.actxt.Text = account_form.Txtaccname.Text


        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            '*************************************Account Account Name*******************************************************
            Dim da6 As New OleDbDataAdapter
            Dim com6 As New OleDbCommand
            Dim ds6 As New DataSet
            ds6.Clear()
            ' Clearing first means actxt offers exactly the AccountName values now in ACCOUNT,
            ' with no leftovers from an earlier load.
            actxt.Items.Clear()
            com6 = New OleDbCommand("select AccountName from ACCOUNT", db)
            da6 = New OleDbDataAdapter("select AccountName from ACCOUNT", db)
            da6.Fill(ds6, "ACCOUNT")
            Dim cp_10 As Integer = ds6.Tables(0).Rows.Count
            For i = 0 To cp_10 - 1
                actxt.Items.Add(ds6.Tables(0).Rows(i)(0).ToString())
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Outside the Try, so the connection is closed whether or not the account query failed.
        db.Close()

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Proposes the next contact number in Txtcontno. It is called on load, after each pass through
    ''' Button3, and its logic is repeated in Button5_Click_3, so a change to the numbering rule
    ''' must be made in both places.
    ''' </summary>
    Sub setdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        str = "select *  from CONTACT order by ContactNo"
        ' returndataset receives only the SQL text and db is private to this form, so the query
        ' runs on a connection of its own; the Open and Close of db around the call do not serve
        ' it.
        ds2 = obj.returndataset(str)
        db.Close()

        Dim count As Integer

        count = ds2.Tables(0).Rows.Count
        If count = 0 Then
            Me.Txtcontno.Text = 1
        Else
            ' The proposed number is one more than the first column of the last row, in ContactNo
            ' order; a last row of 41 gives "42". An empty table gives 1, and Int32.Parse throws if
            ' that value is not an integer.
            Me.Txtcontno.Text = (Int32.Parse(ds2.Tables(0).Rows(count - 1).Item(0)) + 1).ToString()
        End If


    End Sub

    ''' <summary>
    ''' Saves the form as a new CONTACT row. The five required fields (txtfname, phtxt, emtxt,
    ''' actxt, Txtcontno) are checked first: if any is empty, each of them is colored red or white
    ''' by its own state and Panel4 appears; otherwise all five turn white, the email format is
    ''' checked, and the number is checked against existing rows before the insert.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If (Me.txtfname.Text = "" Or Me.phtxt.Text = "" Or Me.emtxt.Text = "" Or Me.actxt.Text = "" Or Txtcontno.Text = "") Then
            If Me.txtfname.Text = "" Then
                Me.txtfname.BackColor = Red
            Else
                txtfname.BackColor = White
            End If
            If Me.phtxt.Text = "" Then
                Me.phtxt.BackColor = Red
            Else
                phtxt.BackColor = White
            End If

            If Me.emtxt.Text = "" Then
                Me.emtxt.BackColor = Red
            Else
                emtxt.BackColor = White
            End If
            If Me.actxt.Text = "" Then
                Me.actxt.BackColor = Red
            Else
                Me.actxt.BackColor = White
            End If
            If Me.Txtcontno.Text = "" Then
                Me.Txtcontno.BackColor = Red
            Else
                Me.Txtcontno.BackColor = White
            End If

            ' Panel4 is placed at (400, 0) in form coordinates and stays visible until a later
            ' click passes the required-field check.
            Panel4.Visible = True
            Panel4.Location = New Point(400, 0)
        Else
            ' Resetting all five to white clears any red left by an earlier failed attempt.
            Txtcontno.BackColor = White
            Me.txtfname.BackColor = White
            Me.actxt.BackColor = White
            Me.phtxt.BackColor = White
            Me.emtxt.BackColor = White

            Panel4.Visible = False

            If (System.Text.RegularExpressions.Regex.IsMatch(Me.emtxt.Text, "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")) Then

            Else
                MsgBox("Enter valid email address")
                Me.emtxt.Focus()
                Exit Sub
            End If

            ' db is used here as the last handler left it, and it is opened only if it is closed.
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            Dim da As New OleDbDataAdapter
            da = New OleDbDataAdapter("select * from CONTACT", db)
            Dim ds As New DataSet
            da.Fill(ds)
            Dim i As Integer

            BindingContext(ds).Position = 1
            Dim count As Integer
            count = BindingContext(ds).Count
            If ds.Tables(0).Rows.Count > 0 Then

                For i = 0 To ds.Tables(0).Rows.Count - 1

                    ' The row value is an Object, so the = is resolved at run time from the
                    ' column's actual type. A match closes the connection and leaves before any
                    ' insert, keeping contact numbers unique as far as this form is concerned.
                    If Txtcontno.Text = ds.Tables(0).Rows(i)(0) Then
                        db.Close()
                        MessageBox.Show("This Contact Number  already exists, use a different Contact Number .", "Message", MessageBoxButtons.OK)
                        Txtcontno.Focus()

                        Exit Sub

                    End If
                Next
            End If


            BindingContext(ds).Position = BindingContext(ds).Count
            Dim cont As Integer
            cont = ds.Tables(0).Rows.Count
            cont = cont + 1

            Dim cmd As New OleDbCommand
            db.Close()
            ' The connection used for the duplicate scan is closed and a new one is opened just
            ' for the insert.
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")
            Call db.Open()
            ' Jet OLE DB binds each ? by position, not by name, so the 28 values below must stay
            ' in the same order as this column list: Txtcontno goes to ContactNo, TextBox1 to
            ' AssistantPhone, hptxt to OtherPhone and optxt to HomePhone. Every value is sent as a
            ' string, including Birthdate taken from dtp1.Text.
            cmd = New OleDbCommand("insert into CONTACT(ContactNo,FirstName,LastName,AccountName,Title,Department,ReportTo,Lead,Phone,Mobile,FaxNo,EmailId,MailingStreet,MailingCity,MailingState,MailingZip,MailingCountry,OtherStreet,OtherCity,OtherState,OtherZip,OtherCountry,Description,Birthdate,Assistants,AssistantPhone,OtherPhone,HomePhone) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
            For Each fieldValue As String In New String() {Txtcontno.Text, Me.txtfname.Text, Me.lstxt.Text, Me.actxt.Text, Me.titxt.Text, Me.dptxt.Text, Me.rptxt.Text, Me.Cmblead.Text, Me.phtxt.Text, Me.motxt.Text, Me.fatxt.Text, Me.emtxt.Text, Me.mltxt.Text, Me.mctxt.Text, Me.mstxt.Text, Me.mztxt.Text, Me.mlctxt.Text, Me.ottxt.Text, Me.octxt.Text, Me.ostxt.Text, Me.oztxt.Text, Me.ocntxt.Text, Me.destxt.Text, Me.dtp1.Text, Me.asstxt.Text, Me.TextBox1.Text, Me.hptxt.Text, Me.optxt.Text}
                cmd.Parameters.AddWithValue("?", fieldValue)
            Next
            ' No Try surrounds this handler, so an error from Open, Fill or this insert leaves the
            ' handler as an exception rather than as a message box.
            cmd.ExecuteNonQuery()
            MessageBox.Show("Data successfully saved", "Message")
            ' Txtcontno is not cleared here because setdata, called after the If, puts the next
            ' proposed number in it; Cmblead goes back to "None" rather than empty.
            Me.txtfname.Text = ""
            Me.lstxt.Text = ""
            Me.actxt.Text = ""
            Me.titxt.Text = ""
            Me.dptxt.Text = ""
            Me.rptxt.Text = ""
            Me.Cmblead.Text = "None"
            Me.phtxt.Text = ""
            Me.motxt.Text = ""
            Me.fatxt.Text = ""
            Me.emtxt.Text = ""
            Me.mltxt.Text = ""
            Me.mctxt.Text = ""
            Me.mstxt.Text = ""
            Me.mztxt.Text = ""
            Me.mlctxt.Text = ""
            Me.ottxt.Text = ""
            Me.octxt.Text = ""
            Me.ostxt.Text = ""
            Me.oztxt.Text = ""
            Me.ocntxt.Text = ""
            Me.destxt.Text = ""
            Me.asstxt.Text = ""
            Me.hptxt.Text = ""
            Me.optxt.Text = ""
            Me.dtp1.Text = ""
            Me.TextBox1.Text = ""

            db.Close()
        End If
        ' Reached after a save and also when required fields were empty, since only the email and
        ' duplicate checks exit early. In both cases Txtcontno is reset to the proposed next
        ' number and ComboBox1 is reloaded.
        Call setdata()
        Me.ComboBox1.Refresh()
        metdata()

    End Sub

    ''' <summary>
    ''' Hide keeps the form instance and every field value for the next time it is shown; Button7
    ''' clears the fields before hiding.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Me.Txtcontno.Text = ""
        Me.txtfname.Text = ""
        Me.lstxt.Text = ""
        Me.actxt.Text = ""
        Me.titxt.Text = ""
        Me.dptxt.Text = ""
        Me.rptxt.Text = ""
        Me.Cmblead.Text = "None"
        Me.phtxt.Text = ""
        Me.motxt.Text = ""
        Me.fatxt.Text = ""
        Me.emtxt.Text = ""
        Me.mltxt.Text = ""
        Me.mctxt.Text = ""
        Me.mstxt.Text = ""
        Me.mztxt.Text = ""
        Me.mlctxt.Text = ""
        Me.ottxt.Text = ""
        Me.octxt.Text = ""
        Me.ostxt.Text = ""
        Me.oztxt.Text = ""
        Me.ocntxt.Text = ""
        Me.destxt.Text = ""
        Me.asstxt.Text = ""
        Me.hptxt.Text = ""
        Me.optxt.Text = ""
        Me.dtp1.Text = ""
        Me.Hide()

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Loads only ContactNo to count the rows. agentindex is moved before the bounds check, so with
    ''' 3 rows and agentindex at 2 a click makes it 3; 3 &gt; 2 disables nextbtn and loads nothing,
    ''' and the index stays at 3.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextbtn.Click
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter
        Dim count As Integer

        Btnprev.Enabled = True
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")
        da = New OleDbDataAdapter("select ContactNo from CONTACT  ORDER BY ContactNo", db)
        da.Fill(ds, "CONTACT")
        agentindex = agentindex + 1

        count = ds.Tables(0).Rows.Count
        If agentindex > count - 1 Then
            nextbtn.Enabled = False
            MessageBox.Show("This is the last data", "Message")
        Else
            Call agentdatafnc(agentindex)
        End If
    End Sub
    ''' <summary>
    ''' Reloads every CONTACT row in ContactNo order and copies row agentindex into the controls by
    ''' column position. The parameter hides the field of the same name and has no type, so it
    ''' arrives as an Object holding the caller's Integer.
    ''' </summary>
    Sub agentdatafnc(ByVal agentindex)
        Dim ds As New DataSet
        adp = New OleDbDataAdapter("select * from CONTACT ORDER BY ContactNo", db)
        adp.Fill(ds, "Agent_Information")

        ' Btnprev never compares agentindex with the row count, so an empty table reached from
        ' there lands in this branch and blanks every control, including Cmblead; a non-empty
        ' table with fewer than agentindex + 1 rows makes Rows(agentindex) throw instead.
        If ds.Tables(0).Rows.Count = 0 Then

            Me.Txtcontno.Text = ""
            Me.txtfname.Text = ""
            Me.lstxt.Text = ""
            Me.actxt.Text = ""
            Me.titxt.Text = ""
            Me.dptxt.Text = ""
            Me.rptxt.Text = ""
            Me.Cmblead.Text = ""
            Me.phtxt.Text = ""
            Me.motxt.Text = ""
            Me.fatxt.Text = ""
            Me.emtxt.Text = ""
            Me.mltxt.Text = ""
            Me.mctxt.Text = ""
            Me.mstxt.Text = ""
            Me.mztxt.Text = ""
            Me.mlctxt.Text = ""
            Me.ottxt.Text = ""
            Me.octxt.Text = ""
            Me.ostxt.Text = ""
            Me.oztxt.Text = ""
            Me.ocntxt.Text = ""
            Me.destxt.Text = ""
            Me.dtp1.Text = ""
            Me.asstxt.Text = ""
            Me.hptxt.Text = ""
            Me.optxt.Text = ""
            Me.TextBox1.Text = ""

            Exit Sub

        Else

            ' Position 25 goes to TextBox1 and 27 to optxt, the same controls the insert pairs
            ' with AssistantPhone and HomePhone, so a saved row only comes back into the same
            ' boxes if the table's columns are in the order the insert lists them.
            Me.Txtcontno.Text = ds.Tables(0).Rows(agentindex)(0).ToString
            Me.txtfname.Text = ds.Tables(0).Rows(agentindex)(1).ToString
            Me.lstxt.Text = ds.Tables(0).Rows(agentindex)(2).ToString
            Me.actxt.Text = ds.Tables(0).Rows(agentindex)(3).ToString
            Me.titxt.Text = ds.Tables(0).Rows(agentindex)(4).ToString
            Me.dptxt.Text = ds.Tables(0).Rows(agentindex)(5).ToString
            Me.rptxt.Text = ds.Tables(0).Rows(agentindex)(6).ToString
            Me.Cmblead.Text = ds.Tables(0).Rows(agentindex)(7).ToString
            Me.phtxt.Text = ds.Tables(0).Rows(agentindex)(8).ToString
            Me.motxt.Text = ds.Tables(0).Rows(agentindex)(9).ToString
            Me.fatxt.Text = ds.Tables(0).Rows(agentindex)(10).ToString
            Me.emtxt.Text = ds.Tables(0).Rows(agentindex)(11).ToString
            Me.mltxt.Text = ds.Tables(0).Rows(agentindex)(12).ToString
            Me.mctxt.Text = ds.Tables(0).Rows(agentindex)(13).ToString
            Me.mstxt.Text = ds.Tables(0).Rows(agentindex)(14).ToString
            Me.mztxt.Text = ds.Tables(0).Rows(agentindex)(15).ToString
            Me.mlctxt.Text = ds.Tables(0).Rows(agentindex)(16).ToString
            Me.ottxt.Text = ds.Tables(0).Rows(agentindex)(17).ToString
            Me.octxt.Text = ds.Tables(0).Rows(agentindex)(18).ToString
            Me.ostxt.Text = ds.Tables(0).Rows(agentindex)(19).ToString
            Me.oztxt.Text = ds.Tables(0).Rows(agentindex)(20).ToString
            Me.ocntxt.Text = ds.Tables(0).Rows(agentindex)(21).ToString
            Me.destxt.Text = ds.Tables(0).Rows(agentindex)(22).ToString
            Me.dtp1.Text = ds.Tables(0).Rows(agentindex)(23).ToString
            Me.asstxt.Text = ds.Tables(0).Rows(agentindex)(24).ToString
            Me.TextBox1.Text = ds.Tables(0).Rows(agentindex)(25).ToString
            Me.hptxt.Text = ds.Tables(0).Rows(agentindex)(26).ToString
            Me.optxt.Text = ds.Tables(0).Rows(agentindex)(27).ToString

        End If

    End Sub

    ''' <summary>
    ''' Mirror of nextbtn: it re-enables nextbtn, steps agentindex down and stops below zero; the
    ''' row count read here plays no part in the check. At agentindex 0 a click makes it -1 and
    ''' disables Btnprev, and the next nextbtn click brings it back to 0 and shows the first row.
    ''' After nextbtn has overshot to 3 with 3 rows, one click here brings it back to 2 and shows
    ''' the last row again.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnprev.Click
        Dim ds As New DataSet
        Dim count As Integer
        nextbtn.Enabled = True
        adp = New OleDbDataAdapter("select ContactNo from CONTACT   ORDER BY ContactNo", db)
        adp.Fill(ds, "CONTACT")
        agentindex = agentindex - 1

        count = ds.Tables(0).Rows.Count
        If agentindex < 0 Then
            Btnprev.Enabled = False
            MessageBox.Show("No previous data", "Message")
        Else
            Call agentdatafnc(agentindex)
        End If
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

    End Sub

    ''' <summary>
    ''' Writes every control back to the CONTACT row whose ContactNo equals Txtcontno. An empty
    ''' required field ends the handler without colors, Panel4 or a message, and the email pattern
    ''' and duplicate checks of Button3 are not applied.
    ''' </summary>
    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        Dim cmd As New OleDbCommand
        If (Me.txtfname.Text = "" Or Me.phtxt.Text = "" Or Me.emtxt.Text = "" Or Me.actxt.Text = "" Or Txtcontno.Text = "") Then
            Exit Sub
        End If

        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")

            db.Open()
            ' ContactNo is bound last because its ? is in the WHERE clause. The 27 SET values
            ' before it must keep this column order, since the placeholders are bound by position.
            cmd = New OleDbCommand("UPDATE CONTACT SET FirstName=?,LastName=?,AccountName=?,Title=?,Department=?,ReportTo=?,Lead=?,Phone=?,Mobile=?,FaxNo=?,EmailId=?,MailingStreet=?,MailingCity=?,MailingState=?,MailingZip=?,MailingCountry=?,OtherStreet=?,OtherCity=?,OtherState=?,OtherZip=?,OtherCountry=?,Description=?,Birthdate=?,Assistants=?,AssistantPhone=?,OtherPhone=?,HomePhone=? where ContactNo=?", db)
            For Each fieldValue As String In New String() {Me.txtfname.Text, Me.lstxt.Text, Me.actxt.Text, Me.titxt.Text, Me.dptxt.Text, Me.rptxt.Text, Me.Cmblead.Text, Me.phtxt.Text, Me.motxt.Text, Me.fatxt.Text, Me.emtxt.Text, Me.mltxt.Text, Me.mctxt.Text, Me.mstxt.Text, Me.mztxt.Text, Me.mlctxt.Text, Me.ottxt.Text, Me.octxt.Text, Me.ostxt.Text, Me.oztxt.Text, Me.ocntxt.Text, Me.destxt.Text, Me.dtp1.Text, Me.asstxt.Text, Me.TextBox1.Text, Me.hptxt.Text, Me.optxt.Text, Txtcontno.Text}
                cmd.Parameters.AddWithValue("?", fieldValue)
            Next
            ' ExecuteNonQuery returns the number of rows changed. Zero means no row has this
            ' ContactNo, and tellupdate gets that count together with the text meant for that
            ' case.
            Dim changed As Integer = cmd.ExecuteNonQuery()
            db.Close()
            obj.tellupdate(changed, "No saved contact has this Contact Number.")
        Catch ex As Exception
            db.Close()
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub Button5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts a new entry: it repeats setdata's next-number rule for Txtcontno, then empties the
    ''' other fields and sets Cmblead to "None".
    ''' </summary>
    Private Sub Button5_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")


        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        str = "select *  from CONTACT order by ContactNo"
        ds2 = obj.returndataset(str)
        db.Close()

        Dim count As Integer

        count = ds2.Tables(0).Rows.Count
        If count = 0 Then
            Me.Txtcontno.Text = 1
        Else
            Me.Txtcontno.Text = (Int32.Parse(ds2.Tables(0).Rows(count - 1).Item(0)) + 1).ToString()
        End If


        Me.txtfname.Text = ""
        Me.lstxt.Text = ""
        Me.actxt.Text = ""
        Me.titxt.Text = ""
        Me.dptxt.Text = ""
        Me.rptxt.Text = ""
        Me.Cmblead.Text = "None"
        Me.phtxt.Text = ""
        Me.motxt.Text = ""
        Me.fatxt.Text = ""
        Me.emtxt.Text = ""
        Me.mltxt.Text = ""
        Me.mctxt.Text = ""
        Me.mstxt.Text = ""
        Me.mztxt.Text = ""
        Me.mlctxt.Text = ""
        Me.ottxt.Text = ""
        Me.octxt.Text = ""
        Me.ostxt.Text = ""
        Me.oztxt.Text = ""
        Me.ocntxt.Text = ""
        Me.destxt.Text = ""
        Me.asstxt.Text = ""
        Me.hptxt.Text = ""
        Me.optxt.Text = ""
        Me.dtp1.Text = ""
        Me.TextBox1.Text = ""

    End Sub

    ''' <summary>
    ''' Each button swaps its background between a fixed pair of lead_hom.ImageList1 images on mouse
    ''' enter and leave: Button5 1/0, Button3 21/20, Button7 3/2, nextbtn 17/16, Btnprev 19/18,
    ''' Button_change 15/14 and Button4 7/6. Reordering that image list therefore changes the look
    ''' of every one of these buttons.
    ''' </summary>
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.BackgroundImage = lead_hom.ImageList1.Images.Item(1)
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackgroundImage = lead_hom.ImageList1.Images.Item(0)
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Button3.BackgroundImage = lead_hom.ImageList1.Images.Item(21)
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackgroundImage = lead_hom.ImageList1.Images.Item(20)
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = lead_hom.ImageList1.Images.Item(3)
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = lead_hom.ImageList1.Images.Item(2)
    End Sub

    Private Sub nextbtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextbtn.MouseEnter
        nextbtn.BackgroundImage = lead_hom.ImageList1.Images.Item(17)
    End Sub

    Private Sub nextbtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextbtn.MouseLeave
        nextbtn.BackgroundImage = lead_hom.ImageList1.Images.Item(16)
    End Sub

    Private Sub Btnprev_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnprev.MouseEnter
        Btnprev.BackgroundImage = lead_hom.ImageList1.Images.Item(19)
    End Sub

    Private Sub Btnprev_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnprev.MouseLeave
        Btnprev.BackgroundImage = lead_hom.ImageList1.Images.Item(18)
    End Sub

    Private Sub Button_change_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseEnter
        Button_change.BackgroundImage = lead_hom.ImageList1.Images.Item(15)
    End Sub

    Private Sub Button_change_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseLeave
        Button_change.BackgroundImage = lead_hom.ImageList1.Images.Item(14)
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = lead_hom.ImageList1.Images.Item(7)
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = lead_hom.ImageList1.Images.Item(6)
    End Sub

    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Click

    End Sub

    ''' <summary>
    ''' Loads the contact whose ContactNo equals the selected text, using a positional parameter.
    ''' The While loop copies each matching row in turn, so with duplicate numbers the last row read
    ''' stays on screen, and with no match the controls keep their previous values. agentindex is
    ''' not touched, so Next and Previous carry on from their own position.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try

            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            Dim command As New OleDbCommand
            command = New OleDbCommand("select * from CONTACT where ContactNo=? ORDER BY ContactNo", db)
            command.Parameters.AddWithValue("?", ComboBox1.Text)

            Dim reader As OleDbDataReader = command.ExecuteReader
            While (reader.Read)
                Me.Txtcontno.Text = reader(0).ToString
                Me.txtfname.Text = reader(1).ToString
                Me.lstxt.Text = reader(2).ToString
                Me.actxt.Text = reader(3).ToString
                Me.titxt.Text = reader(4).ToString
                Me.dptxt.Text = reader(5).ToString
                Me.rptxt.Text = reader(6).ToString
                Me.Cmblead.Text = reader(7).ToString
                Me.phtxt.Text = reader(8).ToString
                Me.motxt.Text = reader(9).ToString
                Me.fatxt.Text = reader(10).ToString
                Me.emtxt.Text = reader(11).ToString
                Me.mltxt.Text = reader(12).ToString
                Me.mctxt.Text = reader(13).ToString
                Me.mstxt.Text = reader(14).ToString
                Me.mztxt.Text = reader(15).ToString
                Me.mlctxt.Text = reader(16).ToString
                Me.ottxt.Text = reader(17).ToString
                Me.octxt.Text = reader(18).ToString
                Me.ostxt.Text = reader(19).ToString
                Me.oztxt.Text = reader(20).ToString
                Me.ocntxt.Text = reader(21).ToString
                Me.destxt.Text = reader(22).ToString
                Me.dtp1.Text = reader(23).ToString
                Me.asstxt.Text = reader(24).ToString
                Me.TextBox1.Text = reader(25).ToString
                Me.hptxt.Text = reader(26).ToString
                Me.optxt.Text = reader(27).ToString
            End While
            reader.Close()
            db.Close()
        Catch ex As Exception
            ' Only the connection is closed here; a reader left open by an exception is not closed
            ' on this path.
            db.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' numericonly gets the key's character code, and its result becomes e.Handled; True stops that
    ''' key reaching the box. The same rule is attached to phtxt, motxt, hptxt, optxt, fatxt, mztxt,
    ''' oztxt and Txtcontno.
    ''' </summary>
    Private Sub phtxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles phtxt.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub motxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles motxt.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub hptxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles hptxt.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub


    Private Sub optxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles optxt.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub fatxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fatxt.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub mztxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mztxt.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub oztxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles oztxt.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub mztxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mztxt.TextChanged

    End Sub

    Private Sub Txtcontno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtcontno.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    ''' <summary>
    ''' Each tick replaces db with a new connection that has never been opened. Handlers that use db
    ''' without building their own, such as Btnprev, agentdatafnc when called from it, and the first
    ''' Open in Button3, then start from a closed connection.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & ";User Id=;Password=;")
        db.ResetState()
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub
    ''' <summary>
    ''' Switches the calling thread's UI culture and reloads only Label3 and Label6 from the contact
    ''' resources. An unknown culture name makes the CultureInfo constructor throw, and the Catch
    ''' turns that into an error box with both labels unchanged.
    ''' </summary>
    Public Sub SetUICulture(ByVal culture As String)
        Dim res As New ResourceManager(GetType(contact))
        ' Try to set the thread to the locale passed in.
        Try
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(culture)

            Label3.Text = res.GetString("Label3.text")
            Label6.Text = res.GetString("Label6.text")

        Catch
            MessageBox.Show("Locale '" _
            & culture & "' isn't supported", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub phtxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles phtxt.TextChanged

    End Sub
End Class
