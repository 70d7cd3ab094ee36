' Runs a product screen over the PRODUCT table of a Jet database file found in the current working
' directory. An entry panel suggests the next product number and inserts new rows. A grid lists
' all products or only the last three, and checked rows can be edited, moved to a recycle bin,
' exported to Excel or printed. Column 0 of the grid is a check box that every row action reads,
' and cells 1 and 2 are used as ProductNo and ProductName to find the matching table row. getdata
' sets the suggested number at load, after each save, on return to the entry panel and on every
' timer tick, and the shared field str carries the last list query to the export.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Public Class New_Product
    ''' <summary>
    ''' Most handlers replace this with a new connection built from the same working-directory path,
    ''' so its open or closed state does not carry over from one handler to the next.
    ''' </summary>
    Dim db As New OleDbConnection
    Dim dbserver As New SqlConnection
    Dim da1 As New OleDbDataAdapter, ds1 As New DataSet
    ''' <summary>
    ''' ds2 holds the data the grid is bound to; the Last 3 view deletes rows from it in memory
    ''' only.
    ''' </summary>
    Dim da2 As New OleDbDataAdapter, ds2 As New DataSet
    Dim da3 As New OleDbDataAdapter, ds3 As New DataSet
    Dim da5 As New OleDbDataAdapter, ds5 As New DataSet
    Dim com1, com As New OleDbCommand
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim str_password As String
    Dim conn As New SqlConnection
    Dim ds As New DataSet
    Dim adp As New SqlDataAdapter
    ''' <summary>
    ''' The last list query run by ComboBox5 or Button6. The Excel export runs it again, and
    ''' Button10 only becomes visible in ComboBox5's handler, so str is set before an export can
    ''' start.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Shared helper whose returndataset gives the list data and whose lastthree trims the export
    ''' table.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    Dim xlBook As Excel.Workbook
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the suggested number first, then shows only the entry group box; the grid, Panel4 and
    ''' the export and print buttons stay hidden until a list is chosen in ComboBox5 or a save fails
    ''' its checks.
    ''' </summary>
    Private Sub New_Product_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call getdata()
        Panel4.Visible = False
        Button10.Visible = False
        Button9.Visible = False
        GroupBox1.Visible = True
        Panel_grid.Visible = False
        DataGridView1.Visible = False
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Removes the current row from the grid only, leaving the PRODUCT table as it is; any
    ''' exception, such as there being no current row, is caught and dropped without a message.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim index As Integer = 0
            Dim qty As Integer = 0
            Dim budget As Integer = 0
            Dim dr As New DataGridViewRow
            qty = DataGridView1.SelectedRows.Count
            dr = DataGridView1.CurrentRow
            DataGridView1.Rows.Remove(dr)


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks the Select box of every grid row, the same work as Button1_Click.
    ''' </summary>
    Private Sub Label_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            For Each xrow As DataGridViewRow In DataGridView1.Rows
                xrow.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking any cell content toggles the Select box of the current row.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        ' An unset cell value does not compare equal to True, so the first click on a fresh row
        ' checks its box and the next click clears it.
        Dim d_row As DataGridViewRow = DataGridView1.CurrentRow
        d_row.Cells(0).Value = Not (d_row.Cells(0).Value = True)

    End Sub

    ''' <summary>
    ''' Switches from the grid back to the entry box without refreshing the suggested number, unlike
    ''' Label7_Click.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel_grid.Visible = False
        GroupBox1.Visible = True
        Panel1.Visible = True
    End Sub

    ''' <summary>
    ''' Both choices run the same full-table query through obj.returndataset and read its table
    ''' named data. Choice 0 binds that table directly, and choice 1 first trims it to its last
    ''' three rows. Either choice reveals the export and print buttons and hides the entry box.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        DataGridView1.Visible = True
        Panel_grid.Visible = True
        GroupBox1.Visible = False
        If ComboBox5.SelectedIndex = 0 Then
            Try
                Button10.Visible = True
                Button9.Visible = True
                Label8.Text = "All  products"
                ' str must hold the query the grid shows, because the export runs it again rather
                ' than reading the grid.
                str = ""
                str = "select *  from PRODUCT"
                ds2 = obj.returndataset(str)
                DataGridView1.DataSource = ds2.Tables("data")
                Panel_grid.Visible = True
                DataGridView1.AllowUserToDeleteRows = True
                DataGridView1.AllowUserToAddRows = False
                DataGridView1.AutoResizeRows()

                DataGridView1.AllowUserToResizeColumns = True
                DataGridView1.Width = Me.Width
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView1.ForeColor = Color.Black
                DataGridView1.MultiSelect = True
                DataGridView1.RowHeadersVisible = False


            Catch ex As Exception

                MsgBox(ex.Message)
                db.Close()
            End Try

        ElseIf ComboBox5.SelectedIndex = 1 Then


            Try
                Button10.Visible = True
                Button9.Visible = True
                Label8.Text = "Last 3 Products"
                str = ""
                str = "select *  from PRODUCT"
                ds2 = obj.returndataset(str)

                Panel_grid.Visible = True
                DataGridView1.AllowUserToDeleteRows = True
                DataGridView1.AllowUserToAddRows = False
                DataGridView1.AutoResizeRows()

                DataGridView1.AllowUserToResizeColumns = True
                DataGridView1.Width = Me.Width
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView1.ForeColor = Color.Black
                DataGridView1.MultiSelect = True
                DataGridView1.RowHeadersVisible = False


                ' rows counts every row loaded, before any trimming.
                Dim rows As Integer = 0
                rows = ds2.Tables("data").Rows.Count
                ' A CurrentRows view hides rows marked as deleted, so the grid shows only the rows
                ' the loop keeps. No adapter update runs, so the database keeps every row. The
                ' query has no ORDER BY, so last means last in the order the rows come back.
                Dim dv As New DataView(ds2.Tables("data"), "", "", DataViewRowState.CurrentRows)

                ' With 5 rows the loop runs for i = 1 and then i = 0, deleting the first two rows
                ' and keeping rows 2, 3 and 4. With 3 or fewer rows nothing is deleted. Walking
                ' downward keeps the lower indices valid whether Delete only marks a row or
                ' removes it from the collection.
                If rows > 3 Then

                    For i As Integer = (rows - 4) To 0 Step -1

                        dv.Table.Rows(i).Delete()
                    Next
                End If

                DataGridView1.DataSource = dv

            Catch ex As Exception

                MsgBox(ex.Message)
                db.Close()
            End Try


        End If

    End Sub


    ''' <summary>
    ''' Opens the form picked from the new-item menu as a borderless MDI child of parent_form at the
    ''' top-left corner. If that form is already visible it is only brought to the front; otherwise
    ''' a new instance replaces the global reference. Every branch sets the same kind of size and
    ''' window flags, with small differences noted below.
    ''' </summary>
    Private Sub ComboBox_new_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged
        If ComboBox_new.SelectedIndex = 0 Then
            If prod.Visible = True Then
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
                prod.FormBorderStyle = Windows.Forms.FormBorderStyle.None

            End If
        ElseIf ComboBox_new.SelectedIndex = 1 Then
            If newcomp.Visible = True Then
                newcomp.BringToFront()
            Else
                ' Unlike the other choices, a hidden but undisposed campaign form is reused with
                ' its current contents, and a new one is made only after disposal.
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
                newcomp.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 2 Then
            If lead_form.Visible = True Then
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
                lead_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 3 Then
            If task1.Visible = True Then
                task1.BringToFront()
            Else
                task1 = New new_Document
                task1.Location = New Point(0, 0)
                task1.Height = 520
                task1.Width = 817
                task1.ShowInTaskbar = False
                task1.Show()
                task1.StartPosition = FormStartPosition.Manual
                task1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                task1.TopMost = True
                task1.MdiParent = parent_form
                task1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 4 Then

            ' The account choice always builds a new form, even when one is already visible, after
            ' setting the global acglobal to 0.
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
            New_Account_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ElseIf ComboBox_new.SelectedIndex = 5 Then

            If New_contact.Visible = True Then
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
                New_contact.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 6 Then
            If new_opportunity.Visible = True Then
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
                new_opportunity.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 7 Then
            If New_contract.Visible = True Then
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
                New_contract.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 8 Then
            If invoice1.Visible = True Then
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
                invoice1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 9 Then
            If solu.Visible = True Then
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
                solu.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 10 Then
            If New_document1.Visible = True Then
                ' The document choice also hides New_product1 when the document form is already
                ' visible.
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
                New_document1.MdiParent = parent_form
                New_document1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                New_document1.TopMost = True
                New_document1.FormBorderStyle = Windows.Forms.FormBorderStyle.None

            End If

        End If
    End Sub

    ''' <summary>
    ''' Hides the forms listed in hideall and opens a new search form on every click; new_search is
    ''' not among the forms that hideall hides.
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
        new_search.FormBorderStyle = Windows.Forms.FormBorderStyle.None

    End Sub


    ''' <summary>
    ''' Hides the shared global forms one by one. The Integer result is never assigned, so callers
    ''' get 0.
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

    Sub getdata()
        ' The database path is built from the current working directory, not the program's folder.
        ' If that directory changes, a different welvibex.mdb is opened, or the open fails.
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + System.IO.Directory.GetCurrentDirectory() + "\welvibex.mdb;User Id=;Password=;")
        ' This local ds shadows the form's ds field, so the field is left unchanged.
        Dim ds As New DataSet
        da1 = New OleDbDataAdapter("select * from PRODUCT order by ProductNo", db)
        da1.Fill(ds, "PRODUCT")

        ' The next number is the first column of the last row, ordered by ProductNo, plus one.
        ' Stored numbers 1, 2 and 7 give 8, and an empty table gives 1. Integer.Parse throws if
        ' that value is not a whole number, and getdata has no handler for it.
        Dim countx As Integer = ds.Tables(0).Rows.Count
        If countx = 0 Then
            txtprno.Text = 1
        Else
            txtprno.Text = (Integer.Parse(ds.Tables(0).Rows(countx - 1).Item(0)) + 1).ToString
        End If
    End Sub
    ''' <summary>
    ''' Saves a new product after checking that number, name and code are all filled and that no
    ''' existing row has the typed number in its first column. Blank fields turn red and Panel4 is
    ''' shown; a duplicate shows a message, focuses the number box and leaves the inputs as typed.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim adp1 As OleDbDataAdapter
        Dim com1 As New OleDbCommand
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + System.IO.Directory.GetCurrentDirectory() + "\welvibex.mdb;User Id=;Password=;")
        Dim ds1 As DataSet
        Dim com As OleDbCommand
        Dim w As Integer
        Dim count As Integer
        Dim count_end As Integer
        If txtprno.Text = "" Or txtprna.Text = "" Or txtprcode.Text = "" Then

            If txtprno.Text = "" Then
                txtprno.BackColor = Color.Red
            Else : txtprno.BackColor = Color.White
            End If
            If txtprna.Text = "" Then
                txtprna.BackColor = Color.Red
            Else : txtprna.BackColor = Color.White
            End If
            If txtprcode.Text = "" Then
                txtprcode.BackColor = Color.Red
            Else : txtprcode.BackColor = Color.White
            End If

            Panel4.Visible = True
            txtprno.Focus()

        Else
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            adp1 = New OleDbDataAdapter()

            ' Loads every product so the typed number can be compared in memory with column 0 of
            ' each row.
            adp1 = New OleDbDataAdapter("select * from PRODUCT", db)
            ds1 = New DataSet
            adp1.Fill(ds1)
            Me.BindingContext(ds1).Position = 1
            count = Me.BindingContext(ds1).Count
            If ds1.Tables(0).Rows.Count > 0 Then
                For w = 0 To ds1.Tables(0).Rows.Count - 1

                    If txtprno.Text = ds1.Tables(0).Rows(w).Item(0) Then
                        MessageBox.Show("This Productno already exists,use a different no.", "Message", MessageBoxButtons.OK)
                        txtprno.Focus()
                        Exit Sub
                    End If
                Next w
            End If

            Me.BindingContext(ds1).Position = Me.BindingContext(ds1).Count
            count_end = ds1.Tables(0).Rows.Count()
            count_end = (count_end + 1)
            com = New OleDbCommand
            ' The connection is closed and rebuilt before the insert, so the insert runs on a new
            ' connection to the same file.
            db.Close()
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + System.IO.Directory.GetCurrentDirectory() + "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' OleDb binds the ? markers by position, not by name, so the three AddWithValue calls
            ' must stay in the order of the insert's column list.
            com1 = New OleDbCommand("insert into PRODUCT(ProductNo,ProductName,ProductCode) values(?,?,?)", db)
            com1.Parameters.AddWithValue("?", txtprno.Text)
            com1.Parameters.AddWithValue("?", txtprna.Text)
            com1.Parameters.AddWithValue("?", txtprcode.Text)
            com1.ExecuteNonQuery()

            Panel4.Visible = False
            MessageBox.Show("Data successfully saved", "Message")
            ' Name and code are cleared for the next entry. The number box is not cleared here,
            ' because getdata below overwrites it with the new suggested number.
            txtprna.Text = ""
            txtprcode.Text = ""
            txtprno.BackColor = Color.White
            txtprna.BackColor = Color.White
            txtprcode.BackColor = Color.White
            db.Close()
            getdata()
        End If

    End Sub

    ''' <summary>
    ''' Checks the Select box of every row shown in the grid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            For Each xrow As DataGridViewRow In DataGridView1.Rows
                xrow.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Moves each checked product to the recycle bin: for each checked row it writes a RECYCLEBIN
    ''' entry and then deletes the matching PRODUCT row, all on one connection, and then rebinds the
    ''' grid.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + System.IO.Directory.GetCurrentDirectory() + "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim com3 As New OleDbCommand
            Dim com4 As New OleDbCommand
            Dim drx As New DataGridViewRow

            For Each drx In DataGridView1.Rows
                ' Only checked rows are processed. Each recycle entry takes its name from cell 2,
                ' its source from Label_title and today's date as a short date string.
                If drx.Cells(0).Value = True Then

                    com4 = New OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    com4.Parameters.AddWithValue("?", Convert.ToString(drx.Cells(2).Value))
                    com4.Parameters.AddWithValue("?", Label_title.Text)
                    com4.Parameters.AddWithValue("?", Date.Today.Date.ToShortDateString)
                    com4.ExecuteNonQuery()
                    ' The delete matches both cell 1 and cell 2, so a row is removed only when its
                    ' number and name both match. The two commands share no transaction: if the
                    ' delete throws, its recycle entry is already written and the Catch ends the
                    ' loop.
                    com3 = New OleDbCommand("delete from PRODUCT where ProductNo = ? and ProductName = ?", db)
                    com3.Parameters.AddWithValue("?", Convert.ToString(drx.Cells(1).Value))
                    com3.Parameters.AddWithValue("?", Convert.ToString(drx.Cells(2).Value))
                    com3.ExecuteNonQuery()
                End If

            Next
            db.Close()
            ' After deleting, the grid shows the full list even if the Last 3 view was showing,
            ' and str is reset to that query.
            str = "select * from PRODUCT  "
            ds2 = obj.returndataset(str)
            DataGridView1.DataSource = ds2.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.Close()
        End Try
    End Sub



    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Returns to the entry view, hides the export and print buttons again and refreshes the
    ''' suggested number.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Panel_grid.Visible = False
        GroupBox1.Visible = True
        Panel1.Visible = True
        Button10.Visible = False
        Button9.Visible = False
        getdata()
    End Sub




    ''' <summary>
    ''' The hover handlers swap background images by index from lead_hom.ImageList1. Entering uses
    ''' the index one above leaving, 27 and 26 here, so they depend on lead_hom existing and its
    ''' list holding those indices.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = lead_hom.ImageList1.Images(27)
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = lead_hom.ImageList1.Images(26)
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = lead_hom.ImageList1.Images(9)
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = lead_hom.ImageList1.Images(8)
    End Sub

    ''' <summary>
    ''' Loads the single checked product into the product form for editing. Exactly one checked row
    ''' is required, and zero or several checked rows show the same message.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + System.IO.Directory.GetCurrentDirectory() + "\welvibex.mdb;User Id=;Password=;")

        Try
            Dim checkrecord As Integer
            For x As Integer = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(x).Cells(0).Value = True Then
                    checkrecord += 1
                End If
            Next
            If checkrecord = 1 Then

                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If
                Dim com_update As New OleDbCommand
                Dim dr As New DataGridViewRow
                Dim dr_update As OleDbDataReader

                For Each dr In DataGridView1.Rows
                    If dr.Cells(0).Value = True Then

                        com_update = New OleDbCommand("select * from PRODUCT where ProductNo = ? and ProductName = ?", db)
                        com_update.Parameters.AddWithValue("?", Convert.ToString(dr.Cells(1).Value))
                        com_update.Parameters.AddWithValue("?", Convert.ToString(dr.Cells(2).Value))

                        dr_update = com_update.ExecuteReader
                        ' Setting index 0 runs ComboBox_new's handler, which creates or raises
                        ' prod. If the index is already 0 no change event fires, so the next lines
                        ' show and raise prod directly.
                        ComboBox_new.SelectedIndex = 0

                        prod.Visible = True

                        prod.BringToFront()

                        ' Fields are read by position: 0, 1 and 2 fill number, name and code; 5, 6
                        ' and 7 fill description, family and active; positions 3 and 4 are
                        ' skipped. If several rows match, the last one read fills the form.
                        While dr_update.Read
                            prod.txtprno.Text = dr_update(0).ToString
                            prod.txtprna.Text = dr_update(1).ToString
                            prod.txtprcode.Text = dr_update(2).ToString
                            prod.txtprdescr.Text = dr_update(5).ToString
                            prod.cmbprfamily.Text = dr_update(6).ToString
                            prod.Chkactive.Text = dr_update(7).ToString
                        End While
                        dr_update.Close()
                    End If
                Next
            Else
                MsgBox("Select only one row for editing")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Close runs in every case, and closing a connection that never opened does nothing.
            db.Close()
        End Try

    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = lead_hom.ImageList1.Images(11)
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = lead_hom.ImageList1.Images(10)
    End Sub


    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackgroundImage = lead_hom.ImageList1.Images(3)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackgroundImage = lead_hom.ImageList1.Images(2)
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = lead_hom.ImageList1.Images(21)
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = lead_hom.ImageList1.Images(20)
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = lead_hom.ImageList1.Images(23)
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = lead_hom.ImageList1.Images(22)
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    ''' <summary>
    ''' Opens a new visible Excel workbook, minimises mainform and sends parent_form to the back. It
    ''' then writes a title into cell B2, the column names into row 4 and the data from row 5 on,
    ''' and saves the workbook to a file.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        xlapp = New Excel.Application
        xlBook = xlapp.Workbooks.Add()
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()

        xlBook.Application.Visible = True
        xlBook.Windows.Item(Index:=1).Visible = True
        xlBook.Windows.Item(Index:=1).WindowState = Excel.XlWindowState.xlMaximized
        Dim ds11 As DataSet
        Dim adp11 As OleDbDataAdapter

        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....PRODUCT LIST...._" + "'" + ComboBox5.Text + "'"
        ds11 = New DataSet
        adp11 = New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + System.IO.Directory.GetCurrentDirectory() + "\welvibex.mdb;User Id=;Password=;")

        ' str holds the last query this form ran. The Last 3 view trims rows only in memory, so
        ' the export trims its rows the same way.
        adp11 = New OleDbDataAdapter(str, db)
        ' Fill opens and closes db by itself when it is closed, so no explicit Open is needed
        ' here.
        adp11.Fill(ds11, "PRODUCT" + ComboBox5.Text + "")
        If ComboBox5.SelectedIndex = 1 Then obj.lastthree(ds11.Tables(0))

        ' Sheet row ix holds table row ix-5, and sheet column jx holds table column jx-1. With 3
        ' rows, sheet rows 5 to 7 get the data, and row 4 gets the headers on the first pass only.
        ' An empty result writes neither headers nor data.
        For ix As Integer = 5 To ds11.Tables(0).Rows.Count + 4
            For jx As Integer = 1 To ds11.Tables(0).Columns.Count
                If ix = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(ix - 1, jx).Value = ds11.Tables(0).Columns(jx - 1).ToString()

                End If
                xlBook.Worksheets("Sheet1").Cells(ix, jx).Value = ds11.Tables(0).Rows(ix - 5).Item(jx - 1).ToString()
            Next
            db.Close()
        Next

        ' CreateDirectory does not fail when the folder already exists, so repeated exports reuse
        ' the same folder.
        Directory.CreateDirectory(Directory.GetCurrentDirectory() + "\Excel_Reports")
        Directory.CreateDirectory(Directory.GetCurrentDirectory() + "\Excel_Reports\disposition")
        xlBook.SaveAs((Directory.GetCurrentDirectory() + "\Excel_Reports\disposition\disposition@") + Now.Hour.ToString + "_" + Now.Minute.ToString + "_" + Now.Second.ToString + ".xls")


    End Sub

    ''' <summary>
    ''' Shows the print dialog for PrintDocument1; the dialog's result is not read and no Print call
    ''' follows in this handler.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cancels the key press whenever Class3.numericonly returns True for the character's code.
    ''' </summary>
    Private Sub txtprdescr_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Class3.numericonly(Asc(e.KeyChar))

    End Sub

    ''' <summary>
    ''' Unlike the other hover handlers, Button9 takes its images from parent_form.ImageList1.
    ''' </summary>
    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        Button9.BackgroundImage = parent_form.ImageList1.Images(13)

    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave

        Button9.BackgroundImage = parent_form.ImageList1.Images(12)
    End Sub

    Private Sub txtprdescr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each tick recomputes the suggested number and overwrites txtprno, so a number typed by hand
    ''' lasts only until the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        getdata()
    End Sub
End Class
