' This form works with tasks stored in the TASK table of an Access database, which it reaches
' through the Jet OLE DB provider. It suggests the next task number, checks and inserts new tasks,
' and lists tasks in a grid showing either all tasks or the last three. From the grid, checked
' rows can be sent to RECYCLEBIN and deleted, one checked row can be opened in the shared task
' editor, and the current list can be exported to an Excel workbook. ComboBox_new and Button2 open
' other forms held in shared variables, each shown as a borderless MDI child of parent_form.
' Handlers share state through fields: str holds the last list query, which the export runs again,
' and ds2 holds the grid's data. The getdata method runs on load, after a save, when the grid is
' closed and on each timer tick, which keeps txtfn refreshed with the next number.
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb
Public Class task_home
    ''' <summary>
    ''' Each database handler replaces db with a fresh connection to welvibex.mdb and opens it only
    ''' when it is closed, so this first instance is never used.
    ''' </summary>
    Dim db As New OleDbConnection
    Dim dbserver As New SqlClient.SqlConnection
    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet
    Dim da3 As New OleDbDataAdapter
    Dim ds3 As New DataSet
    
    Dim da5 As New OleDb.OleDbDataAdapter
    Dim ds5 As New DataSet

    Dim com1 As New OleDbCommand
    Dim com As New OleDbCommand
    Dim count1 As Int32
    Dim trial_ver As Boolean
    Dim str_password As String
    ''' <summary>
    ''' Holds the workbook made by the most recent Excel export; each click of Button4 replaces it
    ''' with a new one.
    ''' </summary>
    Private xlBook As Excel.Workbook

    Private Sub ComboBox_new_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged

        ' Indexes follow the order of ComboBox_new.Items, from 0 Products to 10 Documents, so
        ' reordering that list changes which form opens. A visible form is brought forward;
        ' otherwise a new instance is created. Index 1 is the exception: it shows the existing
        ' newcomp object unless it was closed. Index 4 always creates a new account form.
        If ComboBox_new.SelectedIndex = 0 Then
            ' A form that is hidden or closed reads as not Visible, so a fresh product form is
            ' built. Show runs before StartPosition, TopMost, MdiParent and the border style are
            ' set, so those take effect on a form that is already on screen.
            If prod.Visible Then
                prod.BringToFront()
            Else
                prod = New product
                prod.Location = New Point(0, 0)
                prod.Height = 520
                prod.Width = 826
                prod.ShowInTaskbar = False
                prod.Show()
                prod.StartPosition = FormStartPosition.Manual
                prod.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                prod.TopMost = True
                prod.MdiParent = parent_form
                prod.FormBorderStyle = FormBorderStyle.None
            End If
        Else
            If ComboBox_new.SelectedIndex = 1 Then
                If newcomp.Visible Then
                    newcomp.BringToFront()
                Else
                    ' Here the existing campaign object is shown again unless it was disposed, so
                    ' a hidden campaign form comes back with its earlier contents. It is 500 high
                    ' rather than 520.
                    If newcomp.IsDisposed Then newcomp = New New_Compaign
                    newcomp.Location = New Point(0, 0)
                    newcomp.Height = 500
                    newcomp.Width = 826
                    newcomp.ShowInTaskbar = False
                    newcomp.Show()
                    newcomp.StartPosition = FormStartPosition.Manual
                    newcomp.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                    newcomp.TopMost = True
                    newcomp.MdiParent = parent_form
                    newcomp.FormBorderStyle = FormBorderStyle.None
                End If
            Else
                If ComboBox_new.SelectedIndex = 2 Then
                    If lead_form.Visible Then
                        lead_form.BringToFront()
                    Else
                        lead_form = New Leadkalps
                        lead_form.Location = New Point(0, 0)
                        lead_form.Height = 520
                        lead_form.Width = 826
                        lead_form.ShowInTaskbar = False
                        lead_form.Show()
                        lead_form.StartPosition = FormStartPosition.Manual
                        lead_form.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                        lead_form.TopMost = True
                        lead_form.MdiParent = parent_form
                        lead_form.FormBorderStyle = FormBorderStyle.None
                    End If
                Else
                    If ComboBox_new.SelectedIndex = 3 Then
                        If task1.Visible Then
                            task1.BringToFront()
                        Else
                            task1 = New new_Document
                            task1.Location = New Point(0, 0)
                            task1.Height = 520
                            task1.Width = 826
                            task1.ShowInTaskbar = False
                            task1.Show()
                            task1.StartPosition = FormStartPosition.Manual
                            task1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                            task1.TopMost = True
                            task1.MdiParent = parent_form
                            task1.FormBorderStyle = FormBorderStyle.None
                        End If
                    Else
                        If ComboBox_new.SelectedIndex = 4 Then
                            acglobal = 0
                            New_Account_form = New New_Account
                            New_Account_form.Location = New Point(0, 0)
                            New_Account_form.Height = 520
                            New_Account_form.Width = 826
                            New_Account_form.ShowInTaskbar = False
                            New_Account_form.Show()
                            New_Account_form.StartPosition = FormStartPosition.Manual
                            New_Account_form.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                            New_Account_form.TopMost = True
                            New_Account_form.MdiParent = parent_form
                            New_Account_form.FormBorderStyle = FormBorderStyle.None
                        Else
                            If ComboBox_new.SelectedIndex = 5 Then
                                If New_contact.Visible Then
                                    New_contact.BringToFront()
                                Else
                                    New_contact = New contact
                                    New_contact.Location = New Point(0, 0)
                                    New_contact.Height = 520
                                    New_contact.Width = 826
                                    New_contact.ShowInTaskbar = False
                                    New_contact.Show()
                                    New_contact.StartPosition = FormStartPosition.Manual
                                    New_contact.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                                    New_contact.TopMost = True
                                    New_contact.MdiParent = parent_form
                                    New_contact.FormBorderStyle = FormBorderStyle.None
                                End If
                            Else
                                If ComboBox_new.SelectedIndex = 6 Then
                                    If new_opportunity.Visible Then
                                        new_opportunity.BringToFront()
                                    Else
                                        new_opportunity = New opportunity
                                        new_opportunity.Location = New Point(0, 0)
                                        new_opportunity.Height = 520
                                        new_opportunity.Width = 826
                                        new_opportunity.ShowInTaskbar = False
                                        new_opportunity.Show()
                                        new_opportunity.StartPosition = FormStartPosition.Manual
                                        new_opportunity.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                                        new_opportunity.TopMost = True
                                        new_opportunity.MdiParent = parent_form
                                        new_opportunity.FormBorderStyle = FormBorderStyle.None
                                    End If
                                Else
                                    If ComboBox_new.SelectedIndex = 7 Then
                                        If New_contract.Visible Then
                                            New_contract.BringToFront()
                                        Else
                                            New_contract = New Contract
                                            New_contract.Location = New Point(0, 0)
                                            New_contract.Height = 520
                                            New_contract.Width = 826
                                            New_contract.ShowInTaskbar = False
                                            New_contract.Show()
                                            New_contract.StartPosition = FormStartPosition.Manual
                                            New_contract.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                                            New_contract.TopMost = True
                                            New_contract.MdiParent = parent_form
                                            New_contract.FormBorderStyle = FormBorderStyle.None
                                        End If
                                    Else
                                        If ComboBox_new.SelectedIndex = 8 Then
                                            If invoice1.Visible Then
                                                invoice1.BringToFront()
                                            Else
                                                invoice1 = New salesorder
                                                invoice1.Location = New Point(0, 0)
                                                invoice1.Height = 520
                                                invoice1.Width = 826
                                                invoice1.ShowInTaskbar = False
                                                invoice1.Show()
                                                invoice1.StartPosition = FormStartPosition.Manual
                                                invoice1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                                                invoice1.TopMost = True
                                                invoice1.MdiParent = parent_form
                                                invoice1.FormBorderStyle = FormBorderStyle.None
                                            End If
                                        Else
                                            If ComboBox_new.SelectedIndex = 9 Then
                                                If solu.Visible Then
                                                    solu.BringToFront()
                                                Else
                                                    solu = New New_Solution
                                                    solu.Location = New Point(0, 0)
                                                    solu.Height = 520
                                                    solu.Width = 826
                                                    solu.ShowInTaskbar = False
                                                    solu.Show()
                                                    solu.StartPosition = FormStartPosition.Manual
                                                    solu.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                                                    solu.TopMost = True
                                                    solu.MdiParent = parent_form
                                                    solu.FormBorderStyle = FormBorderStyle.None
                                                End If
                                            Else
                                                If ComboBox_new.SelectedIndex = 10 Then
                                                    ' When the document form is already visible,
                                                    ' New_product1 is hidden before the document form is
                                                    ' brought forward. No other entry hides a second
                                                    ' form this way.
                                                    If New_document1.Visible Then
                                                        New_product1.Hide()
                                                        New_document1.BringToFront()
                                                    Else
                                                        New_document1 = New New_Doument2
                                                        New_document1.Location = New Point(0, 0)
                                                        New_document1.Height = 520
                                                        New_document1.Width = 826
                                                        New_document1.ShowInTaskbar = False
                                                        New_document1.Show()
                                                        New_document1.StartPosition = FormStartPosition.Manual
                                                        ' MdiParent is set before Padding and TopMost in
                                                        ' this entry only; the order of the other settings
                                                        ' matches the other entries.
                                                        New_document1.MdiParent = parent_form
                                                        New_document1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                                                        New_document1.TopMost = True
                                                        New_document1.FormBorderStyle = FormBorderStyle.None
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Puts the next task number into txtfn. It reads TASK sorted by TaskNo and adds one to the
    ''' first column of the last row. An empty table gives 1. The data adapter opens and closes the
    ''' connection on its own, so db does not need to be open first.
    ''' </summary>
    Sub getdata()
        ' The database file is found in the current working directory, not the program folder, so
        ' a change of working directory points every handler at a different file.
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        Dim ds As New DataSet
        da1 = New OleDbDataAdapter("select * from TASK order by TaskNo", db)
        da1.Fill(ds, "TASK")
        Dim x As Integer = ds.Tables(0).Rows.Count()
        If x = 0 Then
            txtfn.Text = 1
        Else
            ' For example, if the last row in TaskNo order holds 41, txtfn shows "42". A first
            ' column that is not integer text makes Integer.Parse throw, and nothing here catches
            ' it.
            txtfn.Text = (Integer.Parse(ds.Tables(0).Rows(x - 1)(0)) + 1).ToString()
        End If
    End Sub
    ''' <summary>
    ''' Saves a new task. All five text boxes must be filled. Empty ones turn red and filled ones
    ''' white, Panel4 appears and nothing is written. Otherwise the typed number is checked against
    ''' every existing row, the row is inserted, and the form is reset with the next suggested
    ''' number.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim cmd1 As New OleDbCommand
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        If txtfn.Text = "" Or txtln.Text = "" Or txtcom.Text = "" Or txtph.Text = "" Or txtmail.Text = "" Then
            If txtfn.Text = "" Then
                txtfn.BackColor = Color.Red
            Else
                txtfn.BackColor = Color.White
            End If
            If txtln.Text = "" Then
                txtln.BackColor = Color.Red
            Else
                txtln.BackColor = Color.White
            End If
            If txtcom.Text = "" Then
                txtcom.BackColor = Color.Red
            Else
                txtcom.BackColor = Color.White
            End If
            If txtph.Text = "" Then
                txtph.BackColor = Color.Red
            Else
                txtph.BackColor = Color.White
            End If
            If txtmail.Text = "" Then
                txtmail.BackColor = Color.Red
            Else
                txtmail.BackColor = Color.White
            End If


            ' Panel4 stays on screen until a save succeeds, and the success path hides it again.
            Panel4.Visible = True
            txtfn.Focus()
        Else

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If


            Dim da As New OleDbDataAdapter

            da = New OleDb.OleDbDataAdapter("select * from TASK", db)
            Dim ds As New DataSet
            da.Fill(ds)
            Me.BindingContext(ds).Position = 1
            Dim maxrec As Integer = Me.BindingContext(ds).Count

            If ds.Tables(0).Rows.Count > 0 Then
                Dim i As Integer

                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' The first column of each row is compared with the typed number. On the first
                    ' match the method returns before the insert, with the typed values left in
                    ' place for correction.
                    If txtfn.Text = ds.Tables(0).Rows(i)(0) Then
                        MessageBox.Show("This Accountno  already exists, use a different no.", "Message", MessageBoxButtons.OK)
                        txtfn.Focus()
                        Return
                    End If

                Next
            End If
            Me.BindingContext(ds).Position = Me.BindingContext(ds).Count
            Dim iTotalRec As Integer = ds.Tables(0).Rows.Count
            iTotalRec = iTotalRec + 1
            Dim cmd As New OleDbCommand
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' OLE DB binds ? placeholders by position, not by the @ names, so the AddWithValue
            ' calls must follow the column list. In that order txtln feeds Assignedto, txtcom
            ' feeds ppriority, txtph feeds status and txtmail feeds subject.
            cmd = New OleDbCommand("insert into TASK(TaskNo,Assignedto,ppriority,status,subject) values(?,?,?,?,?)", db)
            cmd.Parameters.AddWithValue("@TaskNo", txtfn.Text)
            cmd.Parameters.AddWithValue("@Assignedto", txtln.Text)
            cmd.Parameters.AddWithValue("@ppriority", txtcom.Text)
            cmd.Parameters.AddWithValue("@status", txtph.Text)
            cmd.Parameters.AddWithValue("@subject", txtmail.Text)
            cmd.ExecuteNonQuery()

            Panel4.Visible = False
            MessageBox.Show("Data successfully saved", "Message")
            ' txtfn is not cleared here, because getdata below overwrites it. After saving task
            ' 42, for example, it shows 43.
            txtln.Text = ""
            txtcom.Text = ""
            txtph.Text = ""
            txtmail.Text = ""
            txtfn.BackColor = Color.White
            txtln.BackColor = Color.White
            txtcom.BackColor = Color.White
            txtph.BackColor = Color.White
            txtmail.BackColor = Color.White
            db.Close()
            ' The getdata method builds its own connection and lets Fill open and close it, so
            ' closing db first does not affect it.
            getdata()
            db.Close()
        End If
    End Sub
   
    ''' <summary>
    ''' The hover handlers swap a button's background between two images in lead_hom's image list.
    ''' The hover image sits one index above the normal one, for example 21 on enter and 20 on
    ''' leave.
    ''' </summary>
    Private Sub Button7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = lead_hom.ImageList1.Images.Item(21)
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = lead_hom.ImageList1.Images.Item(20)

    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = lead_hom.ImageList1.Images.Item(23)

    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = lead_hom.ImageList1.Images.Item(22)
    End Sub

    ''' <summary>
    ''' Last list query chosen in ComboBox5. Button4 stays hidden until a view is picked, so the
    ''' export does not run before str is set.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' The handlers read returndataset's result as a table named "data", and the export uses
    ''' lastthree to cut a table down to its last rows.
    ''' </summary>
    Dim obj As New Class3
    Private dt As New DataTable
    Private yes As Boolean
    ''' <summary>
    ''' Suggests the first task number and hides the entry panel, the grid, and the print and export
    ''' buttons until a view is chosen.
    ''' </summary>
    Private Sub task_home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getdata()
        Panel4.Visible = False
        Panel_grid.Visible = False
        Button9.Visible = False
        Button4.Visible = False
    End Sub
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGridView1.Visible = True
        If ComboBox5.SelectedIndex = 0 Then
            Button1.Visible = True
            Label2.Text = "All Task"
            str = "select * from  TASK "
            ds2 = obj.returndataset(str)
            DataGridView1.DataSource = ds2.Tables.Item("data")
            DataGridView1.RowHeadersVisible = False
            DataGridView1.AllowUserToDeleteRows = True
            DataGridView1.AllowUserToResizeColumns = True
            DataGridView1.AllowUserToAddRows = True
            DataGridView1.AutoResizeRows()
            DataGridView1.AllowUserToResizeColumns = True
            DataGridView1.AllowUserToOrderColumns = True
            DataGridView1.Width = Me.Width
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DataGridView1.ForeColor = Color.Black
            DataGridView1.MultiSelect = True
            DataGridView1.RowHeadersVisible = False
            Panel_grid.Visible = True

        End If
    End Sub


    ''' <summary>
    ''' Shows the grid for the chosen view. Index 0 binds the whole TASK table. Index 1 loads the
    ''' same table and deletes all but its last three rows in memory. Both views show the print and
    ''' export buttons, and rows cannot be added in the grid.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged

        DataGridView1.Visible = True
        Panel_grid.Visible = True
        If ComboBox5.SelectedIndex = 0 Then
            Button1.Visible = True
            Button9.Visible = True
            Button4.Visible = True
            Label2.Text = "All Tasks"
            ' str keeps the last view query, and the Excel export re-runs it. Both views set the
            ' same query; the export keeps only the last three rows when the Last 3 view is showing.
            str = "select * from  TASK "
            ds2 = obj.returndataset(str)
            DataGridView1.DataSource = ds2.Tables.Item("data")
            DataGridView1.AllowUserToDeleteRows = True
            DataGridView1.AllowUserToAddRows = False
            DataGridView1.AutoResizeRows()
            DataGridView1.AllowUserToResizeColumns = True
            DataGridView1.Width = Me.Width
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DataGridView1.ForeColor = Color.Black
            DataGridView1.MultiSelect = True
            DataGridView1.RowHeadersVisible = False
            Panel_grid.Visible = True

        Else
            If ComboBox5.SelectedIndex = 1 Then
                Button1.Visible = True
                Button9.Visible = True
                Button4.Visible = True
                Label2.Text = "Last 3 Tasks"
                str = "select * from  TASK "
                ds2 = obj.returndataset(str)
                DataGridView1.AllowUserToDeleteRows = True

                DataGridView1.AllowUserToAddRows = False
                DataGridView1.AutoResizeRows()
                DataGridView1.AllowUserToResizeColumns = True
                DataGridView1.Width = Me.Width
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView1.ForeColor = Color.Black
                DataGridView1.MultiSelect = True
                DataGridView1.RowHeadersVisible = False
                Panel_grid.Visible = True

                ' Rows from index tot-4 down to 0 are marked deleted, which keeps the last three
                ' in table order. With 5 rows, i runs from 1 to 0, so rows 0 and 1 go and rows 2,
                ' 3 and 4 stay. Three or fewer rows are left as they are.
                Dim tot As Integer = ds2.Tables.Item("data").Rows.Count
                ' The view shows only CurrentRows, so rows marked deleted disappear from the grid.
                ' After Fill the rows are unchanged, so Delete only marks them and their indexes
                ' stay valid during the loop. Nothing here writes the deletions back to the
                ' database.
                Dim view As New DataView(ds2.Tables.Item("data"), "", "", DataViewRowState.CurrentRows)

                If tot > 3 Then
                    For i As Integer = tot - 4 To 0 Step -1
                        view.Table.Rows(i).Delete()
                    Next

                End If
                ' The grid is bound only after the deletions, so it shows only the rows that
                ' remain.
                DataGridView1.DataSource = view


            End If
        End If
       
    End Sub

    ''' <summary>
    ''' Closes the grid view, hides print and export again, and refreshes the suggested task number.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Panel_grid.Visible = False
        Button9.Visible = False
        Button4.Visible = False
        getdata()
    End Sub

    ''' <summary>
    ''' Sets the first cell of every grid row to True. The other handlers read that cell as the
    ''' row's check box. Any error is shown in a message box.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            Dim dr As DataGridViewRow
            For Each dr In DataGridView1.Rows
                dr.Cells.Item(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            Dim cmd As New OleDbCommand
            Dim cmd1 As New OleDbCommand
            Dim dr As New DataGridViewRow

            For Each dr In DataGridView1.Rows
                If dr.Cells(0).Value = True Then
                    ' For each checked row, a RECYCLEBIN record is written first. Its name comes
                    ' from grid cell 2, its source is the form title, and its date is today's
                    ' short date string in the current culture. The TASK row is then deleted. Cell
                    ' 0 is the check box, so grid cells 1 and 3 are table columns 0 and 2.
                    cmd1 = New OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    cmd1.Parameters.AddWithValue("@Name", "" & dr.Cells(2).Value)
                    cmd1.Parameters.AddWithValue("@Source", Label_title.Text)
                    cmd1.Parameters.AddWithValue("@DeleteDate", Today.Date.ToShortDateString)
                    cmd1.ExecuteNonQuery()
                    ' A row is deleted only when both TaskNo and AssignedTo match, and the grid
                    ' values are passed as text.
                    cmd = New OleDbCommand("delete from TASK where TaskNo = ? and AssignedTo = ?", db)
                    cmd.Parameters.AddWithValue("@TaskNo", "" & dr.Cells(1).Value)
                    cmd.Parameters.AddWithValue("@AssignedTo", "" & dr.Cells(3).Value)
                    cmd.ExecuteNonQuery()
                End If
            Next
            db.Close()
            ' After deleting, the whole table is loaded again and bound, so the grid lists all
            ' tasks even if the Last 3 view was showing.
            str = "select * from TASK  "
            ds2 = obj.returndataset(str)
            DataGridView1.DataSource = ds2.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs after both success and error. Closing a connection that is already closed has
            ' no effect.
            db.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the one checked row in the shared task editor. It first counts checked rows; any count
    ''' other than 1, including 0, shows a message and opens nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim count As Integer = 0
            For i = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).Cells(0).Value = True Then
                    count = count + 1
                End If
            Next
            If count = 1 Then
                db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If

                Dim cmd As New OleDbCommand
                Dim dr As New DataGridViewRow
                Dim da As OleDbDataReader


                ' The loop visits every row, but only the checked row runs the lookup. The editor
                ' is shown before its fields are filled from the reader.
                For Each dr In DataGridView1.Rows
                    If dr.Cells(0).Value = True Then
                        cmd = New OleDbCommand("select * from TASK where TaskNo = ? and AssignedTo = ?", db)
                        cmd.Parameters.AddWithValue("@TaskNo", "" & dr.Cells(1).Value)
                        cmd.Parameters.AddWithValue("@AssignedTo", "" & dr.Cells(3).Value)
                        da = cmd.ExecuteReader
                        ' An editor that is already visible is reused, so whatever it currently
                        ' shows is overwritten with the selected task.
                        If task1.Visible Then
                            task1.BringToFront()
                        Else
                            task1 = New new_Document
                            task1.Location = New Point(0, 0)
                            task1.Height = 520
                            task1.Width = 826
                            task1.ShowInTaskbar = False
                            task1.Show()
                            task1.StartPosition = FormStartPosition.Manual
                            task1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                            task1.TopMost = True
                            task1.MdiParent = parent_form
                            task1.FormBorderStyle = FormBorderStyle.None
                        End If
                        ' Reader columns 0 and 2 to 10 go to the editor fields, and column 1 is
                        ' skipped. If several rows match both keys, the fields end up holding the
                        ' last one read.
                        Do While da.Read
                            task1.Txttno.Text = da.Item(0).ToString
                            task1.Txtassigto.Text = da.Item(2).ToString
                            task1.Txtsub.Text = da.Item(3).ToString
                            task1.Txtdate.Text = da.Item(4).ToString
                            task1.Cmbprority.Text = da.Item(5).ToString
                            task1.Cmbstatus.Text = da.Item(6).ToString
                            task1.Txtcontact.Text = da.Item(7).ToString
                            task1.Txtopportunity.Text = da.Item(8).ToString
                            task1.Txtemail.Text = da.Item(9).ToString
                            task1.Txtcomment.Text = da.Item(10).ToString
                        Loop
                        da.Close()

                    End If
                Next
                db.Close()
            Else
                MsgBox("Select only one row for editing")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Button3.BackgroundImage = lead_hom.ImageList1.Images.Item(9)

    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackgroundImage = lead_hom.ImageList1.Images.Item(8)

    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = lead_hom.ImageList1.Images.Item(11)

    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = lead_hom.ImageList1.Images.Item(10)

    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackgroundImage = lead_hom.ImageList1.Images.Item(3)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackgroundImage = lead_hom.ImageList1.Images.Item(2)

    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = lead_hom.ImageList1.Images.Item(27)
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = lead_hom.ImageList1.Images.Item(26)
    End Sub

    ''' <summary>
    ''' Only the print dialog for PrintDocument1 is shown here; the result of ShowDialog is not
    ''' checked.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Exports the current list to a new Excel workbook. Excel is started maximized and the main
    ''' window is minimized. A title that includes the view name goes in cell B2. The str query runs
    ''' again against a fresh connection, and for the Last 3 view the table is cut to its last rows.
    ''' Headers and data are then written and the workbook is saved under Excel_Reports.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' xlapp is shared, and each export replaces it with a new Excel instance.
        xlapp = New Excel.ApplicationClass()
        xlBook = xlapp.Workbooks.Add

        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows.Item(1).Visible = True
        xlBook.Windows.Item(1).WindowState = Excel.XlWindowState.xlMaximized
        Dim a As New DataSet
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....TASK LIST...._'" + ComboBox5.Text + "'"

        Dim da As New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        da = New OleDbDataAdapter(str, db)
        ' The table name includes the view text, but only the first table of the dataset is read
        ' below.
        da.Fill(a, "TASK" + ComboBox5.Text + "")
        If ComboBox5.SelectedIndex = 1 Then obj.lastthree(a.Tables(0))
        ' i is the worksheet row and i-5 the data row. Column headers are written to row 4 on the
        ' first pass. With 2 rows and 3 columns, headers fill A4:C4 and data fills A5:C6. An empty
        ' result writes no header row.
        For i As Integer = 5 To a.Tables(0).Rows.Count + 4
            For j As Integer = 1 To a.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = a.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = a.Tables(0).Rows(i - 5)(j - 1).ToString
            Next
            db.Close()
        Next
        ' CreateDirectory does nothing when a folder already exists, so these lines are safe to
        ' run on every export.
        Directory.CreateDirectory(Directory.GetCurrentDirectory() + "\Excel_Reports")
        Directory.CreateDirectory(Directory.GetCurrentDirectory() + "\Excel_Reports\disposition")

        xlBook.SaveAs(Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & ".xls")
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        ' Unlike the other buttons, Button9 takes its two hover images from parent_form's image
        ' list, at indexes 13 and 12.
        Button9.BackgroundImage = parent_form.ImageList1.Images.Item(13)
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Button9.BackgroundImage = parent_form.ImageList1.Images.Item(12)

    End Sub

    ''' <summary>
    ''' While the timer runs, each tick recomputes the next task number, so a number typed into
    ''' txtfn is replaced on the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        getdata()
    End Sub
    ''' <summary>
    ''' Hides a fixed set of shared forms by calling Hide on each variable. It is declared As
    ''' Integer but sets no return value, so callers get 0.
    ''' </summary>
    Public Function hideall() As Integer
        importlead_form.Hide()
        account_form.Hide()
        SOLUTION_form.Hide()
        lead_form.Hide()
        lead_hom.Hide()
        New_Compaign_hom.Hide()
        New_Account_form.Hide()
        New_contact.Hide()
        New_contract.Hide()
        task1.Hide()
        contact_form.Hide()
        New_product1.Hide()
        New_document1.Hide()
        New_dash.Hide()
        Document_folder.Hide()
        opportunity_hom.Hide()
        new_opportunity.Hide()
        new_Compaign_Home.Hide()

    End Function

    ''' <summary>
    ''' Hides the shared forms and opens a new search form on every click. The second Show call has
    ''' no further effect because the form is already visible. The form is 825 by 523.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        hideall()
        parent_form.BringToFront()
        new_search = New Search_quarodor
        new_search.Show()
        new_search.Location = New Point(0, 0)
        new_search.Height = 523
        new_search.Width = 825
        new_search.ShowInTaskbar = False
        new_search.Show()
        new_search.StartPosition = FormStartPosition.Manual
        new_search.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        new_search.TopMost = True
        new_search.MdiParent = parent_form
        new_search.FormBorderStyle = FormBorderStyle.None
    End Sub
End Class
