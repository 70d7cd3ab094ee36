' Runs a task-entry form over the TASK table of a Jet database file in the working directory. It
' suggests the next task number, saves new tasks, updates existing ones, loads a task picked in a
' combo box, and steps through tasks with next and previous buttons. Most handlers assign a fresh
' connection to the shared field db and then open and close it themselves, so the navigation
' cursor agentindex is the main state kept between clicks. After a save, setdata and metdata run
' in that order to refresh the suggested number and the combo list. The form shows TASK columns by
' position 0 and 2 to 10, so column 1 never appears.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading

Public Class new_Document

    ''' <summary>
    ''' Shared connection that nearly every handler replaces with a new OleDbConnection before use.
    ''' agentdatafnc does not replace it: it reuses whichever connection the calling button assigned
    ''' last, and DataAdapter.Fill opens and closes that connection itself.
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
    Dim com1 As New OleDbCommand, com As New OleDbCommand
    Dim count1 As Integer

    Dim ci As String
    Dim trial_ver As Boolean
    Dim str_password As String
    Dim str As String
    ''' <summary>
    ''' Helper instance used for returndataset and tellupdate; numericonly is called on Class3
    ''' itself rather than on this instance.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    Dim adp As New OleDbDataAdapter
    Dim j As Integer

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Puts the suggested next TaskNo into Txttno by loading every TASK row through
    ''' obj.returndataset into the shared ds2. An empty table gives 1.
    ''' </summary>
    Sub setdata()

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        str = "select *  from TASK order by TaskNo"
        ds2 = obj.returndataset(str)
        db.Close()
        Dim count As Integer = ds2.Tables(0).Rows.Count
        If (count = 0) Then
            Me.Txttno.Text = 1
        Else
            ' The next number is the first column of the last row in TaskNo order plus one, so the
            ' largest number. A last row of 7 gives 8. Integer.Parse throws if that column is not
            ' integer text.
            Me.Txttno.Text = (Integer.Parse(ds2.Tables(0).Rows(count - 1).Item(0)) + 1).ToString
        End If

    End Sub


    ''' <summary>
    ''' Refills ComboBox1 with every TaskNo in ascending order. Clearing the list first stops
    ''' repeated calls from adding duplicates. Any error shows in a message box, and Finally closes
    ''' the connection whether or not the fill worked.
    ''' </summary>
    Sub metdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        ComboBox1.Items.Clear()
        Try
            Dim da1 As New OleDbDataAdapter
            Dim ds1 As New DataSet
            Dim i As Integer

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            da1 = New OleDbDataAdapter("select TaskNo from TASK order by TaskNo ", db)

            ds1.Clear()
            ds1.Reset()
            da1.Fill(ds1, "TASK")

            Dim no_of_rows As Integer = ds1.Tables(0).Rows.Count
            For i = 0 To no_of_rows - 1
                ComboBox1.Items.Add(ds1.Tables(0).Rows(i).Item(0).ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Saves a new task. It checks the five required fields, then the e-mail format if an e-mail
    ''' was given, then rejects a TaskNo already in the table. Only then does it insert the row and
    ''' refresh the suggested number and the combo list.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click


        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        ' If any required field is blank, each blank one turns red and each filled one turns
        ' white, Panel4 shows, and nothing is saved. When all five are filled, the colours reset
        ' and Panel4 hides.
        If Txttno.Text = "" Or Txtassigto.Text = "" Or Cmbprority.Text = "" Or Cmbstatus.Text = "" Or Txtsub.Text = "" Then
            If Txttno.Text = "" Then
                Txttno.BackColor = Color.Red
            Else
                Txttno.BackColor = Color.White
            End If
            If Txtassigto.Text = "" Then
                Txtassigto.BackColor = Color.Red
            Else
                Txtassigto.BackColor = Color.White
            End If
            If Cmbprority.Text = "" Then
                Cmbprority.BackColor = Color.Red
            Else
                Cmbprority.BackColor = Color.White
            End If
            If Txtsub.Text = "" Then
                Txtsub.BackColor = Color.Red
            Else
                Txtsub.BackColor = Color.White
            End If

            If Cmbstatus.Text = "" Then
                Cmbstatus.BackColor = Color.Red
            Else
                Cmbstatus.BackColor = Color.White
            End If
            Panel4.Visible = True
            Exit Sub
        Else
            Cmbstatus.BackColor = Color.White
            Txtsub.BackColor = Color.White
            Cmbprority.BackColor = Color.White
            Txtassigto.BackColor = Color.White
            Txttno.BackColor = Color.White
            Panel4.Visible = False
        End If
        ' A blank e-mail is accepted. Otherwise the text must match: a local part of letters,
        ' digits, underscore, hyphen or dot; an @; then dotted name labels, or a bracket followed
        ' by three groups of 1 to 3 digits; and finally 2 to 4 letters or 1 to 3 digits with an
        ' optional closing bracket.
        If Txtemail.Text = "" Then
        ElseIf System.Text.RegularExpressions.Regex.IsMatch(Txtemail.Text, "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$") Then

        Else
            MsgBox("Enter valid email address")
            Txtemail.Focus()
            Exit Sub
        End If
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Dim da As New OleDbDataAdapter
        da = New OleDbDataAdapter("select * from TASK", db)
        Dim ds As New DataSet
        da.Fill(ds)
        db.Close()
        Me.BindingContext.Item(ds).Position = 1
        Dim numrows As Integer
        numrows = BindingContext(ds).Count
        If ds.Tables(0).Rows.Count > 0 Then
            ' Compares the typed number with column 0 of each row and stops at the first match, so
            ' a duplicate TaskNo leaves the table untouched and puts focus back on Txttno.
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1

                If Txttno.Text = ds.Tables(0).Rows(i).Item(0) Then
                    MessageBox.Show("This Task Number already exists, use a different Task Number.", "Message", MessageBoxButtons.OK)
                    Txttno.Focus()
                    Exit Sub

                End If
            Next
        End If

        BindingContext(ds).Position = BindingContext(ds).Count
        Dim saleslimit As Integer
        saleslimit = ds.Tables(0).Rows.Count
        saleslimit = saleslimit + 1
        Dim com As New OleDbCommand

        ' The connection used for the duplicate check was closed after the fill, so the insert
        ' gets a new one.
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If

        ' OleDb matches ? placeholders by position, not by the @ names. The AddWithValue calls
        ' must therefore stay in the same order as the column list. Every value goes in as the
        ' control's text, Duedate included.
        com = New OleDbCommand("insert into TASK(TaskNo,AssignedTo,Subject,Duedate,Ppriority,Status,Contact,Opportunity,Email,Comments) values(?,?,?,?,?,?,?,?,?,?)", db)
        com.Parameters.AddWithValue("@TaskNo", Txttno.Text)
        com.Parameters.AddWithValue("@AssignedTo", Txtassigto.Text)
        com.Parameters.AddWithValue("@Subject", Txtsub.Text)
        com.Parameters.AddWithValue("@Duedate", Txtdate.Text)
        com.Parameters.AddWithValue("@Ppriority", Cmbprority.Text)
        com.Parameters.AddWithValue("@Status", Cmbstatus.Text)
        com.Parameters.AddWithValue("@Contact", Txtcontact.Text)
        com.Parameters.AddWithValue("@Opportunity", Txtopportunity.Text)
        com.Parameters.AddWithValue("@Email", Txtemail.Text)
        com.Parameters.AddWithValue("@Comments", Txtcomment.Text)

        ' Finally closes the connection even if the insert throws. The exception still propagates,
        ' so the success message, the clearing and the refresh are skipped.
        Try
            com.ExecuteNonQuery()
        Finally
            db.Close()
        End Try
        MessageBox.Show("Data successfully saved", "Message")
        ' Txttno is not cleared because setdata, called just below, overwrites it with the next
        ' suggested number.
        Txtassigto.Text = ""
        Txtsub.Text = ""
        Txtdate.Text = ""
        Cmbprority.Text = ""
        Cmbstatus.Text = ""
        Txtcontact.Text = ""
        Txtopportunity.Text = ""
        Txtemail.Text = ""
        Txtcomment.Text = ""
        db.Close()

        ' setdata runs first so the form offers the number after the one just saved. metdata then
        ' reloads the list so the new task can be picked in ComboBox1.
        Call setdata()
        Call metdata()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Shows the suggested number, hides the warning panel and fills ComboBox1 with task numbers.
    ''' Unlike metdata, it neither clears the list nor opens the connection itself, since Fill opens
    ''' and closes it.
    ''' </summary>
    Private Sub new_Document_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Call setdata()

        Panel4.Visible = False

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        Try
            Dim da1 As New OleDbDataAdapter
            Dim ds1 As New DataSet
            Dim i As Integer

            da1 = New OleDbDataAdapter("select TaskNo from TASK order by TaskNo ", db)
            da1.Fill(ds1, "TASK")

            Dim no_of_rows As Integer = ds1.Tables(0).Rows.Count
            For i = 0 To no_of_rows - 1
                ComboBox1.Items.Add(ds1.Tables(0).Rows(i).Item(0).ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the task whose TaskNo equals the combo text into the form. If no row matches, the loop
    ''' never runs and every field keeps its previous value. Reader index 1 is skipped, matching the
    ''' column layout used by agentdatafnc.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim dr As OleDbDataReader = Nothing
        Dim cm As OleDbCommand
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            cm = New OleDbCommand()

            cm = New OleDbCommand("select * from TASK where TaskNo=? ORDER BY TaskNo", db)
            cm.Parameters.AddWithValue("@TaskNo", ComboBox1.Text)
            dr = cm.ExecuteReader
            While dr.Read

                Txttno.Text = dr(0).ToString
                Txtassigto.Text = dr(2).ToString
                Txtsub.Text = dr(3).ToString

                Txtdate.Text = dr(4).ToString
                Cmbprority.Text = dr(5).ToString

                Cmbstatus.Text = dr(6).ToString
                Txtcontact.Text = dr(7).ToString
                Txtopportunity.Text = dr(8).ToString
                Txtemail.Text = dr(9).ToString
                Txtcomment.Text = dr(10).ToString
            End While
            dr.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' This covers the path where an exception left the reader open. On the normal path the
            ' reader is already closed, and closing it again has no effect.
            If dr IsNot Nothing Then dr.Close()
            db.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Updates the task named in Txttno. A blank required field exits here silently, without the
    ''' red marking or warning panel that saving uses. The e-mail rule is the same as for saving.
    ''' </summary>
    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click

        If Txttno.Text = "" Or Txtassigto.Text = "" Or Cmbprority.Text = "" Or Cmbstatus.Text = "" Or Txtsub.Text = "" Then

            Exit Sub
        End If
        If Txtemail.Text = "" Then
        ElseIf System.Text.RegularExpressions.Regex.IsMatch(Txtemail.Text, "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$") Then
        Else
            MsgBox("Enter valid email address")
            Txtemail.Focus()
            Exit Sub
        End If
        Dim com As New OleDbCommand

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If

        ' Placeholders are positional, so TaskNo is added last to match the WHERE clause after the
        ' nine SET values.
        com = New OleDbCommand("UPDATE TASK SET AssignedTo=?,Subject=?,Duedate=?,Ppriority=?,Status=?,Contact=?,Opportunity=?,Email=?,Comments=? where TaskNo=?", db)
        com.Parameters.AddWithValue("@AssignedTo", Txtassigto.Text)
        com.Parameters.AddWithValue("@Subject", Txtsub.Text)
        com.Parameters.AddWithValue("@Duedate", Txtdate.Text)
        com.Parameters.AddWithValue("@Ppriority", Cmbprority.Text)
        com.Parameters.AddWithValue("@Status", Cmbstatus.Text)
        com.Parameters.AddWithValue("@Contact", Txtcontact.Text)
        com.Parameters.AddWithValue("@Opportunity", Txtopportunity.Text)
        com.Parameters.AddWithValue("@Email", Txtemail.Text)
        com.Parameters.AddWithValue("@Comments", Txtcomment.Text)
        com.Parameters.AddWithValue("@TaskNo", Txttno.Text)


        Dim changed As Integer
        Try
            ' changed receives the affected row count, 0 when no row has this TaskNo. It is handed
            ' to obj.tellupdate together with the text for that case.
            changed = com.ExecuteNonQuery()
        Finally
            db.Close()
        End Try
        ' The success message shows only when a task has this number.
        obj.tellupdate(changed, "No saved task has this Task Number.")
        db.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Hides the form instead of closing it, so its controls and agentindex keep their state if it
    ''' is shown again. Button15 does the same.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Me.Hide()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Cursor into the TASK rows in TaskNo order, used by the next and previous buttons. It starts
    ''' at 0 and only Button17 and Button14 change it; saving, combo selection and Button5 leave it
    ''' alone.
    ''' </summary>
    Dim agentindex As Integer = 0

    ''' <summary>
    ''' Moves to the next task. Example: with 3 rows and agentindex at 2, it becomes 3, which is
    ''' past the last index 2, so Next is disabled and a message shows. The cursor stays at 3, so a
    ''' later Previous click brings it back to 2 and shows that row.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click


        Dim adp As New OleDbDataAdapter
        Dim ds As New DataSet
        ' Enabling Previous here undoes the disabling that Button14 does at the start of the list.
        Button14.Enabled = True
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        adp = New OleDbDataAdapter("select TaskNo from TASK  ORDER BY TaskNo", db)
        adp.Fill(ds, "TASK")
        agentindex = agentindex + 1
        Dim agentcount As Integer
        agentcount = ds.Tables(0).Rows.Count
        If agentindex > agentcount - 1 Then
            Button17.Enabled = False
            MessageBox.Show("This is the last data", "Message")
        Else
            agentdatafnc(agentindex)
        End If
    End Sub

    ''' <summary>
    ''' Moves back one task. Example: at index 0, a click makes agentindex -1, disables Previous and
    ''' shows a message. The next Next click returns it to 0 and shows the first row.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim ds As New DataSet
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        Button17.Enabled = True
        adp = New OleDbDataAdapter("select TaskNo from TASK   ORDER BY TaskNo", db)
        adp.Fill(ds, "TASK")
        agentindex = agentindex - 1
        Dim agentcount As Integer
        agentcount = ds.Tables(0).Rows.Count
        If agentindex < 0 Then
            Button14.Enabled = False
            MessageBox.Show("No previous data", "Message")
        Else

            agentdatafnc(agentindex)
        End If
    End Sub

    ''' <summary>
    ''' Reloads all TASK rows in TaskNo order and copies row agentindex into the form, skipping
    ''' column 1. With an empty table it blanks every field instead. The parameter has no declared
    ''' type, so it arrives as Object, and it hides the field of the same name inside this method.
    ''' </summary>
    Public Sub agentdatafnc(ByVal agentindex)
        Dim ds As New DataSet
        adp = New OleDbDataAdapter("select * from TASK ORDER BY TaskNo", db)
        adp.Fill(ds, "Agent_Information")

        If (ds.Tables(0).Rows.Count = 0) Then
            Txttno.Text = ""
            Txtassigto.Text = ""
            Txtsub.Text = ""
            Txtdate.Text = ""
            Cmbprority.Text = ""
            Cmbstatus.Text = ""
            Txtcontact.Text = ""
            Txtopportunity.Text = ""
            Txtemail.Text = ""
            Txtcomment.Text = ""

        Else
            ' The row index is valid only because both callers check it against a row count from
            ' the same TaskNo ordering before calling.
            Txttno.Text = ds.Tables(0).Rows(agentindex).Item(0).ToString
            Txtassigto.Text = ds.Tables(0).Rows(agentindex).Item(2).ToString
            Txtsub.Text = ds.Tables(0).Rows(agentindex).Item(3).ToString
            Txtdate.Text = ds.Tables(0).Rows(agentindex).Item(4).ToString
            Cmbprority.Text = ds.Tables(0).Rows(agentindex).Item(5).ToString
            Cmbstatus.Text = ds.Tables(0).Rows(agentindex).Item(6).ToString
            Txtcontact.Text = ds.Tables(0).Rows(agentindex).Item(7).ToString
            Txtopportunity.Text = ds.Tables(0).Rows(agentindex).Item(8).ToString
            Txtemail.Text = ds.Tables(0).Rows(agentindex).Item(9).ToString
            Txtcomment.Text = ds.Tables(0).Rows(agentindex).Item(10).ToString
        End If
    End Sub

    ''' <summary>
    ''' Prepares a blank new task. It computes the suggested TaskNo the same way setdata does, then
    ''' clears every other field. agentindex and ComboBox1 are left unchanged.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        str = "select *  from TASK order by TaskNo"
        ds2 = obj.returndataset(str)
        db.Close()
        Dim count As Integer = ds2.Tables(0).Rows.Count
        If (count = 0) Then
            Me.Txttno.Text = 1
        Else
            Me.Txttno.Text = (Integer.Parse(ds2.Tables(0).Rows(count - 1).Item(0)) + 1).ToString
        End If

        Txtassigto.Text = ""
        Txtsub.Text = ""
        Txtdate.Text = ""
        Cmbprority.Text = ""
        Cmbstatus.Text = ""
        Txtcontact.Text = ""
        Txtopportunity.Text = ""
        Txtemail.Text = ""
        Txtcomment.Text = ""
    End Sub

    ''' <summary>
    ''' Each MouseEnter and MouseLeave pair swaps the button background between two adjacent images
    ''' in lead_hom.ImageList1, using the higher index while the pointer is over the button. For
    ''' Button5 that is image 1 on enter and image 0 on leave.
    ''' </summary>
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.BackgroundImage = lead_hom.ImageList1.Images.Item(1)
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackgroundImage = lead_hom.ImageList1.Images.Item(0)
    End Sub


    Private Sub Button13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.MouseEnter
        Button13.BackgroundImage = lead_hom.ImageList1.Images.Item(21)
    End Sub

    Private Sub Button13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.MouseLeave
        Button13.BackgroundImage = lead_hom.ImageList1.Images.Item(20)
    End Sub

    Private Sub Button15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.MouseEnter
        Button15.BackgroundImage = lead_hom.ImageList1.Images.Item(3)
    End Sub

    Private Sub Button15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.MouseLeave
        Button15.BackgroundImage = lead_hom.ImageList1.Images.Item(2)
    End Sub

    Private Sub Button17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.MouseEnter
        Button17.BackgroundImage = lead_hom.ImageList1.Images.Item(17)
    End Sub

    Private Sub Button17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.MouseLeave
        Button17.BackgroundImage = lead_hom.ImageList1.Images.Item(16)
    End Sub

    Private Sub Button14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.MouseEnter
        Button14.BackgroundImage = lead_hom.ImageList1.Images.Item(19)
    End Sub

    Private Sub Button14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.MouseLeave
        Button14.BackgroundImage = lead_hom.ImageList1.Images.Item(18)
    End Sub

    Private Sub Button_change_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseEnter
        Button_change.BackgroundImage = lead_hom.ImageList1.Images.Item(15)
    End Sub

    Private Sub Button_change_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseLeave
        Button_change.BackgroundImage = lead_hom.ImageList1.Images.Item(14)
    End Sub

    Private Sub Button18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.MouseEnter
        Button18.BackgroundImage = lead_hom.ImageList1.Images.Item(7)
    End Sub

    Private Sub Button18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.MouseLeave
        Button18.BackgroundImage = lead_hom.ImageList1.Images.Item(6)
    End Sub


    ''' <summary>
    ''' Passes the character code of each key to Class3.numericonly and sets Handled from the
    ''' result. A True result stops the character from reaching the text box. Txttno uses the same
    ''' rule.
    ''' </summary>
    Private Sub Txtcontact_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtcontact.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txttno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txttno.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txtemail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtemail.TextChanged

    End Sub

    ''' <summary>
    ''' Switches the UI culture to the culture name "hi" through SetUICulture.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ci = "hi"
        SetUICulture(ci)
    End Sub

    ''' <summary>
    ''' Sets the current thread's UI culture and reloads only Label1's text from this form's
    ''' resources for that culture; other controls keep their current text. An unknown culture name
    ''' makes the CultureInfo constructor throw. In that case the error box shows, and both the
    ''' culture and Label1 stay unchanged.
    ''' </summary>
    Public Sub SetUICulture(ByVal Culture As String)
        Dim rm As New System.Resources.ResourceManager(GetType(new_Document))
        Try
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(Culture)
            Me.Label1.Text = rm.GetString("Label1.Text")

        Catch
            MessageBox.Show("Locale '" & Culture & "' isn't supported", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
