' Lists SOLUTION rows from the Access file in a grid and quick-creates new rows from a number and
' a date text. It also moves ticked rows into RECYCLEBIN, opens one ticked row in the shared
' New_Solution form, and exports or prints the current list. Grid column 0 is the tick box: the
' select-all, delete and edit handlers all read or set it, and column 1 is taken as the SolutionNo
' key. The field str carries the last list query from ComboBox1 to the Excel export, and getdata
' keeps Txtaccno filled with the next free number on load, after a save and on every Timer1 tick.
' Other screens are opened through program-wide form variables such as parent_form, solu and
' lead_hom.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing
Imports System.IO
''' <summary>
''' Screen for listing, quick-creating, deleting and opening SOLUTION records. Every connection here
''' points at welvibex.mdb in Directory.GetCurrentDirectory(), so the file is found in the process's
''' working directory, which may differ from the executable's folder.
''' </summary>
Public Class SOLUTION
    ''' <summary>
    ''' Each handler that touches the database replaces this with a new connection to the same file,
    ''' so no open state carries over between handlers.
    ''' </summary>
    Dim db As New OleDbConnection
    Dim dbserver As New SqlConnection

    Dim da1 As New OleDbDataAdapter
    ''' <summary>
    ''' Filled by getdata into a local DataSet instead; the grid's data lives in ds2.
    ''' </summary>
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    ''' <summary>
    ''' Holds whatever the grid currently shows: the full table, or the table with all but three
    ''' rows marked deleted.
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

    ''' <summary>
    ''' Last SQL text built here. ComboBox1 and Button6 set it to the SOLUTION select, and Button10
    ''' runs it again for the export. Button10 is hidden until ComboBox1 makes a choice, so str is
    ''' set before an export can run.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Query helper: returndataset hands back a DataSet whose table is read as "data", and
    ''' insertdata reports success as a Boolean.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    Dim adp As New OleDbDataAdapter

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Each single quote in the typed values is doubled, so a name such as O'Neil stays inside
        ' its SQL string literal.
        Me.str = "insert into ACCOUNT(accountno,accountname) values('" + Replace(Txtaccno.Text, "'", "''") + "','" + Replace(Txtaccname.Text, "'", "''") + "')"

        ' The boxes are cleared only when insertdata reports True, so a failed save leaves the
        ' typed values in place for another try.
        yes = obj.insertdata(Me.str)
        If yes = True Then
            MessageBox.Show("Data successfully Saved", "Message")

            Txtaccno.Text = ""
            Txtaccname.Text = ""
        Else
            MessageBox.Show("Data not Saved")


        End If

    End Sub

    ''' <summary>
    ''' Opens in the quick-create view: GroupBox5 is shown, and the grid panel, print button and
    ''' export button stay hidden until a list is picked in ComboBox1.
    ''' </summary>
    Private Sub SOLUTION_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The panel turns LightCoral only when the main form's selector is on its first entry;
        ' otherwise it keeps the colour set in the designer.
        If parent_form.ComboBox1.SelectedIndex = 0 Then
            Me.Panel1.BackColor = Color.LightCoral
        End If
        ' Fills Txtaccno with the next free SolutionNo before the user sees the create box.
        Call getdata()
        Panel4.Visible = False
        Button9.Visible = False
        Button10.Visible = False
        GroupBox5.Visible = True

        Panel_grid.Visible = False


    End Sub

    ''' <summary>
    ''' A click on any cell's content toggles the Select box of the current row, ticking it when
    ''' clear and clearing it when ticked.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim row As DataGridViewRow = Me.DataGridView1.CurrentRow
        With row
            ' A cell that was never set holds Nothing, and VB treats Nothing as False when it
            ' compares it with True, so the first click ticks the row.
            .Cells(0).Value = Not (.Cells(0).Value = True)
        End With
    End Sub
    ''' <summary>
    ''' Ticks both column 0 and column 24 on every row. If the grid has fewer than 25 columns, the
    ''' index error lands in the Catch and is shown in a message box.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            For Each row As DataGridViewRow In Me.DataGridView1.Rows
                row.Cells(0).Value = True
                row.Cells(24).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Removes ticked rows from the grid only. No command is run on the connection, so the rows
    ''' stay in the database, unlike with Button6_Click.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            Dim dbserver As New OleDbConnection
            dbserver.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;"
            Dim cp As New OleDbCommand
            Dim row As New DataGridViewRow

            cp.CommandType = CommandType.Text
            cp.Connection = dbserver

            dbserver.Open()
            For Each row In Me.DataGridView1.Rows
                If row.Cells(0).Value = True Then
                    Me.DataGridView1.Rows.Remove(row)
                End If
            Next

            dbserver.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally


        End Try


    End Sub

    ''' <summary>
    ''' Returns to the quick-create view without reloading anything.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        GroupBox5.Visible = True

        Panel_grid.Visible = False


    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Any choice switches from the create view to the grid view. Index 0 shows the whole table,
    ''' and index 1 shows only the last three rows.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim dview As DataView
        GroupBox5.Visible = False
        Panel_grid.Visible = True
        Try

            If ComboBox1.SelectedIndex = 0 Then
                Button9.Visible = True
                Button10.Visible = True
                Label8.Text = "All Solutions"
                str = "select * from SOLUTION "
                ' returndataset names its table "data", so the grid binds to that name.
                ds2 = obj.returndataset(Me.str)
                DataGridView1.DataSource = ds2.Tables("data")
                Me.DataGridView1.AllowUserToDeleteRows = True
                Me.DataGridView1.AllowUserToAddRows = False

                Me.DataGridView1.AutoResizeRows()
                Me.DataGridView1.AllowUserToResizeColumns = True
                ' Stretches the grid to the form's width each time a list is shown, so it follows
                ' any resize made in the meantime.
                Me.DataGridView1.Width = Me.Width
                Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                Me.DataGridView1.ForeColor = Color.Black
                Me.DataGridView1.MultiSelect = True
                Me.DataGridView1.RowHeadersVisible = False
                Panel_grid.Visible = True

            ElseIf ComboBox1.SelectedIndex = 1 Then
                Button9.Visible = True
                Button10.Visible = True
                Label8.Text = "Last 3 Solutions"
                ' Loads the whole table and trims it on the client. "Last" means last in the order
                ' the query returns rows, since this select has no ORDER BY.
                str = "select * from SOLUTION "
                ds2 = obj.returndataset(Me.str)
                Me.DataGridView1.AllowUserToDeleteRows = True
                Me.DataGridView1.AllowUserToAddRows = False

                Me.DataGridView1.AutoResizeRows()
                Me.DataGridView1.AllowUserToResizeColumns = True
                Me.DataGridView1.Width = Me.Width
                Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                Me.DataGridView1.ForeColor = Color.Black
                Me.DataGridView1.MultiSelect = True
                Me.DataGridView1.RowHeadersVisible = False
                Panel_grid.Visible = True

                ' Example: with 5 rows, j runs from 1 down to 0, so rows 0 and 1 are marked
                ' deleted and rows 2, 3 and 4 remain. With 3 rows or fewer, nothing is deleted.
                Dim count1 As Integer = ds2.Tables("data").Rows.Count()
                ' A view limited to CurrentRows hides rows marked Deleted. DataRow.Delete on
                ' loaded rows only marks them, so the table keeps them, and with no adapter Update
                ' nothing reaches the database.
                dview = New DataView(ds2.Tables("data"), "", "", DataViewRowState.CurrentRows)
                If count1 > 3 Then
                    For j As Integer = count1 - 4 To 0 Step -1
                        dview.Table.Rows(j).Delete()
                    Next j

                End If
                DataGridView1.DataSource = dview

            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Each index opens one kind of editor as a borderless MDI child of parent_form. A shared form
    ''' that is already visible is brought to the front instead of being built again. The event
    ''' fires only when the index changes, so picking the same entry twice does nothing the second
    ''' time.
    ''' </summary>
    Private Sub ComboBox_new_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged

        If Me.ComboBox_new.SelectedIndex = 0 Then
            'product button
            If prod.Visible = True Then
                prod.BringToFront()
            Else
                prod = New product
                prod.Location = New Point(0, 0)
                prod.Height = 520
                prod.Width = 826
                prod.ShowInTaskbar = False
                ' The form is shown first, and the MDI parent and border style are set afterwards
                ' on the live window.
                prod.Show()
                prod.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                prod.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                prod.TopMost = True
                prod.MdiParent = parent_form
                prod.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf Me.ComboBox_new.SelectedIndex = 1 Then
            'New_Compaign_Home

            If newcomp.Visible = True Then
                newcomp.BringToFront()
            Else
                ' Unlike the other branches, a hidden but not disposed New_Compaign is shown again
                ' as it is, so whatever it held before is kept.
                If newcomp.IsDisposed Then newcomp = New New_Compaign
                newcomp.Location = New Point(0, 0)
                newcomp.Height = 500
                newcomp.Width = 826
                newcomp.ShowInTaskbar = False
                newcomp.Show()
                newcomp.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                newcomp.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                newcomp.TopMost = True
                newcomp.MdiParent = parent_form
                newcomp.FormBorderStyle = FormBorderStyle.None
            End If


        ElseIf Me.ComboBox_new.SelectedIndex = 2 Then
            'Lead

            If lead_form.Visible = True Then
                lead_form.BringToFront()
            Else
                lead_form = New Leadkalps
                lead_form.Location = New Point(0, 0)
                lead_form.Height = 520
                lead_form.Width = 826
                lead_form.ShowInTaskbar = False
                lead_form.Show()
                lead_form.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                lead_form.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                lead_form.TopMost = True
                lead_form.MdiParent = parent_form
                lead_form.FormBorderStyle = FormBorderStyle.None
            End If


        ElseIf Me.ComboBox_new.SelectedIndex = 3 Then
            'Task

            If task1.Visible = True Then
                task1.BringToFront()
            Else
                task1 = New new_Document
                task1.Location = New Point(0, 0)
                task1.Height = 520
                task1.Width = 817
                task1.ShowInTaskbar = False
                task1.Show()
                task1.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                task1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                task1.TopMost = True
                task1.MdiParent = parent_form
                task1.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf Me.ComboBox_new.SelectedIndex = 4 Then
            'for accounts
            acglobal = 0
            New_Account_form = New New_Account

            New_Account_form.Location = New Point(0, 0)
            New_Account_form.Height = 520
            New_Account_form.Width = 826
            New_Account_form.ShowInTaskbar = False
            New_Account_form.Show()
            New_Account_form.StartPosition = System.Windows.Forms.FormStartPosition.Manual
            New_Account_form.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
            New_Account_form.TopMost = True
            New_Account_form.MdiParent = parent_form
            New_Account_form.FormBorderStyle = FormBorderStyle.None

        ElseIf Me.ComboBox_new.SelectedIndex = 5 Then
            'for contact
            If New_contact.Visible = True Then
                New_contact.BringToFront()
            Else
                New_contact = New contact

                New_contact.Location = New Point(0, 0)
                New_contact.Height = 520
                New_contact.Width = 826
                New_contact.ShowInTaskbar = False
                New_contact.Show()
                New_contact.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                New_contact.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                New_contact.TopMost = True
                New_contact.MdiParent = parent_form
                New_contact.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf Me.ComboBox_new.SelectedIndex = 6 Then
            'for oppurtunity
            If new_opportunity.Visible = True Then
                new_opportunity.BringToFront()
            Else
                new_opportunity = New opportunity

                new_opportunity.Location = New Point(0, 0)
                new_opportunity.Height = 520
                new_opportunity.Width = 826
                new_opportunity.ShowInTaskbar = False
                new_opportunity.Show()
                new_opportunity.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                new_opportunity.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                new_opportunity.TopMost = True
                new_opportunity.MdiParent = parent_form
                new_opportunity.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 7 Then
            'for contract
            If New_contract.Visible = True Then
                New_contract.BringToFront()
            Else
                New_contract = New Contract

                New_contract.Location = New Point(0, 0)
                New_contract.Height = 520
                New_contract.Width = 826
                New_contract.ShowInTaskbar = False
                New_contract.Show()
                New_contract.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                New_contract.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                New_contract.TopMost = True
                New_contract.MdiParent = parent_form
                New_contract.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf Me.ComboBox_new.SelectedIndex = 8 Then
            'for invoice
            If invoice1.Visible = True Then
                invoice1.BringToFront()
            Else
                invoice1 = New salesorder

                invoice1.Location = New Point(0, 0)
                invoice1.Height = 520
                invoice1.Width = 826
                invoice1.ShowInTaskbar = False
                invoice1.Show()
                invoice1.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                invoice1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                invoice1.TopMost = True
                invoice1.MdiParent = parent_form
                invoice1.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf Me.ComboBox_new.SelectedIndex = 9 Then
            'for solutions
            If solu.Visible = True Then
                solu.BringToFront()
            Else
                solu = New New_Solution

                solu.Location = New Point(0, 0)
                solu.Height = 520
                solu.Width = 826
                solu.ShowInTaskbar = False
                solu.Show()
                solu.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                solu.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                solu.TopMost = True
                solu.MdiParent = parent_form
                solu.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf Me.ComboBox_new.SelectedIndex = 10 Then

            'for document
            If New_document1.Visible = True Then
                ' Hides the shared product form first so that it cannot cover the document form
                ' being brought forward.
                New_product1.Hide()
                New_document1.BringToFront()
            Else
                New_document1 = New New_Doument2
                New_document1.Location = New Point(0, 0)
                New_document1.Height = 520
                New_document1.Width = 826
                New_document1.ShowInTaskbar = False
                New_document1.Show()
                New_document1.StartPosition = System.Windows.Forms.FormStartPosition.Manual
                New_document1.MdiParent = parent_form

                New_document1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                New_document1.TopMost = True
                New_document1.FormBorderStyle = FormBorderStyle.None
            End If

        End If
    End Sub
    ''' <summary>
    ''' Hides every shared screen, then opens a new search form as an MDI child on each click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call hideall()
        parent_form.BringToFront()
        new_search = New Search_quarodor
        new_search.Show()
        new_search.Location = New Point(0, 0)
        new_search.Height = 523
        new_search.Width = 825
        new_search.ShowInTaskbar = False
        new_search.Show()
        new_search.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        new_search.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        new_search.TopMost = True
        new_search.MdiParent = parent_form
        new_search.FormBorderStyle = FormBorderStyle.None
    End Sub
    ''' <summary>
    ''' Calls Hide on each program-wide form, this screen's own SOLUTION_form included. It never
    ''' sets a return value, so callers get the Integer default of 0.
    ''' </summary>
    Function hideall() As Integer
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
    ''' Ticks column 0 on every grid row, which is the box that the delete and edit handlers read.
    ''' </summary>
    Private Sub Label_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.Click
        Try

            For Each row As DataGridViewRow In Me.DataGridView1.Rows
                row.Cells(0).Value = True

            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The hover images come from lead_hom's image list, so that form's images must be loaded
    ''' before the pointer reaches this label.
    ''' </summary>
    Private Sub Label_select_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_select.MouseEnter

        Label_select.BackgroundImage = lead_hom.ImageList1.Images(27)
    End Sub

    Private Sub Label_select_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_select.MouseLeave

        Label_select.BackgroundImage = lead_hom.ImageList1.Images(26)
    End Sub

    ''' <summary>
    ''' For each ticked row, a RECYCLEBIN entry is written first (column 3 as Name, this screen's
    ''' title as Source, today's date as short text), and then the SOLUTION row whose SolutionNo
    ''' matches column 1 is deleted.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim com3 As New OleDbCommand
            Dim com As New OleDbCommand
            Dim row As New DataGridViewRow

            For Each row In Me.DataGridView1.Rows
                If row.Cells(0).Value = True Then
                    Dim dt As DateTime = Today
                    Dim dt1 As Date = dt.Date

                    ' Each command runs as soon as it is built, with no transaction. If one row
                    ' fails, the rows before it stay deleted and the Catch stops the loop.
                    com = New OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    com.Parameters.AddWithValue("?", Convert.ToString(row.Cells(3).Value))
                    com.Parameters.AddWithValue("?", Label_title.Text)
                    ' ToShortDateString uses the current culture's format, so the stored date text
                    ' depends on the machine's regional settings.
                    com.Parameters.AddWithValue("?", dt1.ToShortDateString)

                    com.ExecuteNonQuery()

                    com3 = New OleDbCommand("delete from SOLUTION where SolutionNo = ?", db)
                    com3.Parameters.AddWithValue("?", Convert.ToString(row.Cells(1).Value))
                    com3.ExecuteNonQuery()


                End If

            Next

            db.Close()

            ' Reloads the full table into the grid even when the "Last 3" view was showing, and
            ' str now holds the full select.
            str = "select * from SOLUTION  "
            ds2 = obj.returndataset(Me.str)

            DataGridView1.DataSource = ds2.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            db.Close()
        End Try
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter

        Button6.BackgroundImage = lead_hom.ImageList1.Images(9)
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave

        Button6.BackgroundImage = lead_hom.ImageList1.Images(8)
    End Sub

    ''' <summary>
    ''' Opens the ticked row for editing only when exactly one box is ticked. Zero or two or more
    ''' ticks show the message instead.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        Dim count As Integer
        Try
            count = 0
            For a As Integer = 0 To DataGridView1.RowCount - 1

                If DataGridView1.Rows(a).Cells(0).Value = True Then
                    count = count + 1
                End If
            Next
            If count = 1 Then
                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If
                Dim com As New OleDbCommand
                Dim row As New DataGridViewRow
                For Each row In Me.DataGridView1.Rows
                    If row.Cells(0).Value = True Then

                        com = New OleDbCommand("select * from SOLUTION where SolutionNo = ?", db)
                        com.Parameters.AddWithValue("?", Convert.ToString(row.Cells(1).Value))

                        Dim rd As OleDbDataReader = com.ExecuteReader()

                        ' Setting index 9 raises ComboBox_new's handler, which shows or builds the
                        ' shared New_Solution form. If 9 was already selected, no event fires, and
                        ' the two lines after this one bring the existing form forward.
                        ComboBox_new.SelectedIndex = 9

                        solu.Visible = True
                        solu.BringToFront()


                        ' Copies fields 0, 5 and 6 of the matched record into the editor. If
                        ' several records share the SolutionNo, the last one read wins.
                        While rd.Read()
                            solu.Txtsolno.Text = rd(0).ToString
                            solu.TextBox1.Text = rd(5).ToString()

                            solu.Txtdetail.Text = rd(6).ToString()


                        End While
                        ' The reader is closed before the loop can open another reader on the same
                        ' connection. Finally then closes the connection.
                        rd.Close()


                    End If
                Next
            Else

                MsgBox("Select only one row for editing")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            db.Close()
        End Try


    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter

        Button4.BackgroundImage = lead_hom.ImageList1.Images(11)
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave

        Button4.BackgroundImage = lead_hom.ImageList1.Images(10)
    End Sub

    ''' <summary>
    ''' Returns to the quick-create view, hides print and export again, and refreshes the next
    ''' number.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GroupBox5.Visible = True
        Panel_grid.Visible = False
        Button9.Visible = False
        Button10.Visible = False
        Call getdata()

    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter

        Button3.BackgroundImage = lead_hom.ImageList1.Images(3)
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave

        Button3.BackgroundImage = lead_hom.ImageList1.Images(2)
    End Sub

    ''' <summary>
    ''' Works out the next SolutionNo: the first column of the last row in SolutionNo order, plus
    ''' one, or 1 when the table is empty. Example: stored numbers 1, 2 and 7 give 8. The first
    ''' column must parse as an integer, or Integer.Parse throws.
    ''' </summary>
    Public Sub getdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        Dim ds As New DataSet
        da1 = New OleDbDataAdapter("select * from SOLUTION order by SolutionNo", db)
        ' Fill opens the closed connection itself and closes it again when it is done, so no Open
        ' or Close is needed here.
        da1.Fill(ds, "SOLUTION")
        Dim count As Integer = ds.Tables(0).Rows.Count
        If count = 0 Then
            Txtaccno.Text = 1
        Else
            Txtaccno.Text = (Integer.Parse(ds.Tables(0).Rows(count - 1)(0)) + 1).ToString

        End If
    End Sub

    ''' <summary>
    ''' Saves a new SOLUTION row from the two boxes. Both must be filled in, and the number must not
    ''' already appear in the first column of any stored row.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim com As New OleDbCommand
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")


        Dim da As OleDbDataAdapter
        Dim com1 As OleDbCommand
        Dim ds As DataSet
        Dim index As Integer
        Dim totalrecs As Integer

        ' Each empty box is painted red and each filled box is reset to white, Panel4 shows the
        ' warning, and nothing is written.
        If Txtaccno.Text = "" Or Txtaccname.Text = "" Then
            If Txtaccno.Text = "" Then
                Txtaccno.BackColor = Color.Red
            Else
                Txtaccno.BackColor = Color.White
            End If
            If Txtaccname.Text = "" Then
                Txtaccname.BackColor = Color.Red
            Else
                Txtaccname.BackColor = Color.White
            End If
            Panel4.Visible = True
            Txtaccno.Focus()

            Exit Sub
        Else

        End If


        If db.State = ConnectionState.Closed Then
            db.Open()
        End If


        da = New OleDbDataAdapter
        da = New OleDbDataAdapter("select * from SOLUTION", db)
        ds = New DataSet

        da.Fill(ds)
        Me.BindingContext(ds).Position = 1
        totalrecs = Me.BindingContext(ds).Count()

        If ds.Tables(0).Rows.Count > 0 Then

            ' Compares the typed number with the first column of every stored row. On the first
            ' match, the user is told, the connection is closed and the save stops.
            For index = 0 To ds.Tables(0).Rows.Count - 1

                If Txtaccno.Text = ds.Tables(0).Rows(index).Item(0) Then
                    MessageBox.Show("This Accountno  already exists, use a different no.", "Message", MessageBoxButtons.OK)
                    Txtaccno.Focus()

                    db.Close()
                    Exit Sub
                End If

            Next
        End If

        Me.BindingContext(ds).Position = Me.BindingContext(ds).Count()
        Dim gnt As Integer = ds.Tables(0).Rows.Count
        gnt = gnt + 1

        com1 = New OleDbCommand
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If

        ' Txtaccno goes to SolutionNo and Txtaccname goes to SolutionDate, both as typed text.
        com = New OleDbCommand("insert into SOLUTION(SolutionNo,SolutionDate) values(?,?)", db)
        com.Parameters.AddWithValue("?", Txtaccno.Text)
        com.Parameters.AddWithValue("?", Txtaccname.Text)
        com.ExecuteNonQuery()

        Panel4.Visible = False
        MessageBox.Show("Data successfully saved", "Message")

        ' Only the date box is cleared, because getdata below overwrites the number box with the
        ' next free number.
        Txtaccname.Text = ""

        Txtaccno.BackColor = Color.White
        Txtaccname.BackColor = Color.White

        Call getdata()

        db.Close()


    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter

        Button1.BackgroundImage = lead_hom.ImageList1.Images(21)
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave

        Button1.BackgroundImage = lead_hom.ImageList1.Images(20)
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter

        Button2.BackgroundImage = lead_hom.ImageList1.Images(23)
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave

        Button2.BackgroundImage = lead_hom.ImageList1.Images(22)
    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel_grid_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Attaching PrintDocument1 lets the dialog apply the chosen printer settings to that
        ' document.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.ShowDialog()

    End Sub
    Dim j As Integer = Nothing
    ''' <summary>
    ''' Holds the workbook from the most recent export. Each export replaces it with a new one.
    ''' </summary>
    Dim xlBook As Excel.Workbook

    ''' <summary>
    ''' Exports the list currently chosen in ComboBox1 to a new Excel workbook. The workbook is made
    ''' visible with this program minimised, titled in cell B2, and saved to disk.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add
        xlapp.WindowState = -4137
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = -4137

        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....SOLUTION LIST...._" + "'" + ComboBox1.Text + "'"

        Dim da As New DataSet
        Dim com As New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")

        ' Runs the last list query again into a new DataSet instead of reading the grid, so grid
        ' rows removed only on screen still appear in the export.
        com = New OleDbDataAdapter(str, db)

        com.Fill(da, "SOLUTION" + ComboBox1.Text + "")
        ' The "Last 3" choice is trimmed again here, because the new DataSet holds every row.
        If ComboBox1.SelectedIndex = 1 Then obj.lastthree(da.Tables(0))

        ' Headers go in row 4 and data starts in row 5: sheet row i holds data row i-5, and sheet
        ' column j holds data column j-1. Example: 2 rows by 3 columns fill A4:C4 with headers and
        ' A5:C6 with data.
        For i As Integer = 5 To da.Tables(0).Rows.Count() + 4
            For j As Integer = 1 To da.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = da.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = da.Tables(0).Rows(i - 5)(j - 1).ToString
            Next
            db.Close()
        Next


        ' CreateDirectory does nothing when the folder already exists, so repeated exports do not
        ' fail here.
        Directory.CreateDirectory(Directory.GetCurrentDirectory & "\Excel_Reports")
        Directory.CreateDirectory(Directory.GetCurrentDirectory & "\Excel_Reports\disposition")
        xlBook.SaveAs(Directory.GetCurrentDirectory & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub

    Private Sub Txtphone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' When numericonly returns True for the key's character code, setting Handled swallows the
        ' key press.
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter

        Button9.BackgroundImage = parent_form.ImageList1.Images(13)
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave

        Button9.BackgroundImage = parent_form.ImageList1.Images(12)
    End Sub

    ''' <summary>
    ''' Refreshes the next SolutionNo on every tick, so rows saved elsewhere are taken into account.
    ''' Any number typed into Txtaccno is overwritten on the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Call getdata()

    End Sub
End Class
