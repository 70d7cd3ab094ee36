' Manages accounts stored in the ACCOUNT table of a Jet database file in the process's current
' working directory. It proposes the next account number, checks and inserts new accounts, lists
' accounts in two grids, moves checked rows into ACCOUNT_HOME and RECYCLEBIN before deleting them,
' opens one checked row for editing, and exports listings to Excel workbooks. Grid listings go
' through obj.returndataset into the shared ds2, and the query text stays in str, which Button13
' runs again for its export. Other screens are reached through the shared form references in
' mainModule.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.DataTable

Public Class account
    ''' <summary>
    ''' Most handlers assign a new OleDbConnection here before using it, so its state depends on
    ''' which handler ran last. After a successful save, Button1 leaves it open.
    ''' </summary>
    Dim db As New OleDbConnection
    Dim dbserver As New SqlConnection
    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    ''' <summary>
    ''' Holds the result of the latest grid query from obj.returndataset. Both grids bind to its
    ''' "data" table, ComboBox3 clears and resets it before requerying, and Button11 strips its
    ''' first table's columns.
    ''' </summary>
    Dim ds2 As New DataSet
    Dim da3 As New OleDbDataAdapter()
    Dim ds3 As New DataSet()
    Dim da5 As New OleDbDataAdapter()
    Dim ds5 As New DataSet()
    Dim com1 As New OleDbCommand
    Dim com As New OleDbCommand
    Private SQL As String
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim str_password As String
    ''' <summary>
    ''' Text of the latest statement sent through obj. Button13 runs this same text again through
    ''' its own adapter to fill the Excel sheet, so that export reflects whatever statement was
    ''' stored here last.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Used here only for returndataset, which takes SQL text and returns a DataSet whose result
    ''' table this form reads under the name "data".
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    ''' <summary>
    ''' Workbook from the most recent export. Each export button starts a new Excel application in
    ''' mainModule.xlapp and replaces this with a new workbook.
    ''' </summary>
    Private xlBook As Excel.Workbook
    Dim cc As New Class3
    ''' <summary>
    ''' Prepares the entry screen: it may tint the header panel, proposes an account number, and
    ''' hides the listing and report controls until a combo box choice reveals them.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only index 0 of the parent form's combo box changes Panel1's color. Any other index
        ' keeps the designer color.
        If (mainModule.parent_form.ComboBox1.SelectedIndex = 0) Then
            Panel1.BackColor = Color.LightCoral
        End If
        ' Txtaccno gets its proposed number here, before the user first sees the form.
        getdata()
        ' Everything hidden from here on is revealed later. ComboBox5 shows Pnlview, Button13 and
        ' Button12, and ComboBox3 shows Panel4 with Button7 or Button14.
        Panel6.Visible = False
        DataGridView3.RowHeadersVisible = False
        DataGridView3.CellBorderStyle = DataGridViewCellBorderStyle.None
        DataGridView3.MultiSelect = True
        Button3.Visible = False
        Button5.Visible = False
        Button13.Visible = False
        Button12.Visible = False
        Pnlview.Visible = False
        Panel4.Visible = False
        Button7.Visible = False
        Button14.Visible = False
    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dtm As Date
        dtm = Today.Date
    End Sub
    Private Sub Panel7_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Proposes the next account number as the first column of the last row read, plus one.
    ''' Example: if that row holds 41, the box shows 42. An empty table gives 1. The query orders
    ''' by AccountNo, so the last row carries the highest number. Integer.Parse throws when that
    ''' value is not a whole number.
    ''' </summary>
    Public Sub getdata()
        ' The database path is built from Directory.GetCurrentDirectory, not from the executable's
        ' folder, so starting the program from another working directory points every query at a
        ' different file.
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        Dim ds As New DataSet
        da1 = New OleDbDataAdapter("select * from ACCOUNT order by AccountNo", db)
        ' The connection is closed at this point, so Fill opens it for the read and closes it
        ' again afterwards. No explicit Open or Close is needed.
        da1.Fill(ds, "LEAD")
        Dim a As Integer
        a = ds.Tables(0).Rows.Count
        If (a = 0) Then
            ' An Integer assigned to Text is converted to the string "1".
            Me.Txtaccno.Text = 1
        Else
            Me.Txtaccno.Text = (Integer.Parse((ds.Tables(0).Rows(a - 1).Item(0))) + 1).ToString
        End If
    End Sub
    ''' <summary>
    ''' Saves a new account. If any of the five required boxes is blank, it only marks the blanks.
    ''' Otherwise it rejects an account number that already exists, inserts the row, copies the name
    ''' to other open forms, clears the entry boxes and proposes the next number.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim da As OleDbDataAdapter
        Dim com As New OleDbCommand
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        Dim b As Boolean
        ' Or evaluates every comparison, so b is True when any box is empty. Example: with only
        ' the name left blank, b is True and the block below turns just Txtaccname red.
        b = Me.Txtaccno.Text = "" Or Me.Txtaccname.Text = "" Or Me.Txtaccowner.Text = "" Or Me.Txttype.Text = "" Or Me.Txtphone.Text = ""
        If (b = True) Then
            ' Each box is colored on its own, so a box filled in since the last attempt turns back
            ' to white while blank ones stay red.
            If (Me.Txtaccno.Text = "") Then
                Txtaccno.BackColor = Color.Red
            Else
                Txtaccno.BackColor = Color.White
            End If

            If (Me.Txtaccname.Text = "") Then
                Txtaccname.BackColor = Color.Red
            Else
                Txtaccname.BackColor = Color.White
            End If

            If (Me.Txtaccowner.Text = "") Then
                Txtaccowner.BackColor = Color.Red
            Else
                Txtaccowner.BackColor = Color.White
            End If
            If (Me.Txttype.Text = "") Then
                Txttype.BackColor = Color.Red
            Else
                Txttype.BackColor = Color.White
            End If
            If (Me.Txtphone.Text = "") Then
                Txtphone.BackColor = Color.Red
            Else
                Txtphone.BackColor = Color.White
            End If
            ' Panel6 appears only while a required box is blank. A successful save hides it again
            ' further down, and Load hides it at start.
            Panel6.Visible = True
            Txtaccno.Focus()
        Else
            ' The connection is opened before Fill, so Fill leaves it open.
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            da = New OleDbDataAdapter
            da = New OleDbDataAdapter("select * from ACCOUNT", db)
            Dim dm As New DataSet
            da.Fill(dm)
            Me.BindingContext(dm).Position = 1
            Dim j As Integer
            Dim a As Integer
            j = Me.BindingContext(dm).Count
            If (dm.Tables(0).Rows.Count > 0) Then
                ' The typed number is compared with the first column of every existing row, and
                ' the first match stops the save before anything is written. Example: rows
                ' numbered 1 to 41 and a typed 41 show the message and keep focus on the box, with
                ' no insert.
                For p = 0 To dm.Tables(0).Rows.Count - 1
                    b = Me.Txtaccno.Text = dm.Tables(0).Rows(p).Item(0)
                    If b Then
                        MessageBox.Show("This Accountno  already exists, use a different no.", "Message", MessageBoxButtons.OK)
                        Txtaccno.Focus()
                        Exit Sub
                    End If
                Next
            End If
            Me.BindingContext(dm).Position = Me.BindingContext(dm).Count
            a = dm.Tables(0).Rows.Count
            a = a + 1
            Dim com1 As New OleDbCommand
            ' The insert runs on a newly built connection that is opened below. This is not the
            ' connection that was opened for the duplicate check.
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' OleDb binds ? placeholders by position, not by name, so the five AddWithValue calls
            ' must stay in the same order as the column list. Each value is the raw text of its
            ' box.
            com1 = New OleDbCommand("insert into ACCOUNT(AccountNo,AccountName,AccountOwner,Type,Phone) values(?,?,?,?,?)", db)
            com1.Parameters.AddWithValue("?", Txtaccno.Text)
            com1.Parameters.AddWithValue("?", Txtaccname.Text)
            com1.Parameters.AddWithValue("?", Txtaccowner.Text)
            com1.Parameters.AddWithValue("?", Txttype.Text)
            com1.Parameters.AddWithValue("?", Txtphone.Text)
            com1.ExecuteNonQuery()
            Panel6.Visible = False
            MessageBox.Show("Data successfully saved", "Message")
            ' Pushes the saved name into boxes on other shared forms. It reads the name through
            ' mainModule.account_form rather than Me, and it must run before Txtaccname is cleared
            ' below, or empty text would be copied.
            mainModule.contact_form.Txtacc.Text = mainModule.account_form.Txtaccname.Text
            mainModule.con_home.Txtaccname.Text = mainModule.account_form.Txtaccname.Text
            mainModule.in_home.txtln.Text = mainModule.account_form.Txtaccname.Text
            mainModule.invoice1.txtaccname.Text = mainModule.account_form.Txtaccname.Text
            mainModule.opport.txtphone.Text = mainModule.account_form.Txtaccname.Text
            mainModule.new_opportunity.txtaccname.Text = mainModule.account_form.Txtaccname.Text
            mainModule.New_contract.cmbacname.Text = mainModule.account_form.Txtaccname.Text
            mainModule.New_contact.actxt.Text = mainModule.account_form.Txtaccname.Text

            ' Txtaccno is not cleared here because getdata overwrites it with the next proposed
            ' number a few lines down.
            Txtaccname.Text = ""
            Txtaccowner.Text = ""
            Txttype.Text = ""
            Txtphone.Text = ""

            Me.Txtaccno.BackColor = Color.White
            Me.Txtaccname.BackColor = Color.White
            Me.Txtaccowner.BackColor = Color.White
            Me.Txttype.BackColor = Color.White
            Me.Txtphone.BackColor = Color.White


            ' getdata reads the table again through its own connection, so the newly saved number
            ' is included. Example: after saving 42 as the highest number, the box shows 43. db is
            ' then reopened and stays open.
            db.Close()
            getdata()
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Shows the account listing. Index 0 and index 1 run the same steps: load every ACCOUNT column
    ''' into DataGridView3 and reveal the export and print buttons. Any other index only makes the
    ''' panel and grid visible with their previous contents.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Pnlview.Visible = True
        DataGridView3.Visible = True
        If ComboBox5.SelectedIndex = 0 Then
            Try
                Button13.Visible = True
                Button12.Visible = True
                Pnlview.Visible = True
                Label6.Text = "All Accounts"

                str = ""
                str = "select *  from ACCOUNT"
                ' Both ds2 and str now describe the full listing, so a later Button13 export runs
                ' "select * from ACCOUNT" again.
                ds2 = obj.returndataset(str)
                DataGridView3.DataSource = ds2.Tables("data")
                DataGridView3.AllowUserToDeleteRows = True
                DataGridView3.AllowUserToAddRows = False
                DataGridView3.AutoResizeRows()
                DataGridView3.AllowUserToResizeColumns = True
                ' The grid is stretched to the form's current width each time a listing is chosen.
                DataGridView3.Width = Width
                DataGridView3.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView3.ForeColor = Color.Black
                DataGridView3.MultiSelect = True
                DataGridView3.RowHeadersVisible = False

            Catch ex As Exception
                ' On failure, the message is shown and db is closed. The grid keeps whatever it
                ' was bound to before.
                MsgBox(ex.Message)
                db.Close()
            End Try

        ElseIf ComboBox5.SelectedIndex = 1 Then
            Try
                Button13.Visible = True
                Button12.Visible = True
                Pnlview.Visible = True
                Label6.Text = "All Accounts"

                str = ""
                str = "select *  from ACCOUNT"
                ds2 = obj.returndataset(str)
                DataGridView3.DataSource = ds2.Tables("data")
                DataGridView3.AllowUserToDeleteRows = True
                DataGridView3.AllowUserToAddRows = False
                DataGridView3.AutoResizeRows()
                DataGridView3.AllowUserToResizeColumns = True
                DataGridView3.Width = Width
                DataGridView3.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView3.ForeColor = Color.Black
                DataGridView3.MultiSelect = True
                DataGridView3.RowHeadersVisible = False
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try
        End If
    End Sub
    Private Sub Label_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The local New_Account instance is never shown. The form displayed is the default
        ' instance from My.Forms, not mainModule.New_Account_form, and this form is then hidden.
        Dim acc_3add As New New_Account
        My.Forms.New_Account.Show()
        Me.Hide()
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Pnlview.Visible = False
    End Sub
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Pnlview.Visible = True
        Dim te As New TextBox
        te.Text = "sampleuser"
        ' The statement has no WHERE clause, so it removes every row of ACCOUNT. Unlike Button9,
        ' nothing is copied to RECYCLEBIN first. The grid is not requeried, so it keeps showing
        ' the old rows until a listing is loaded again.
        str = "delete from  ACCOUNT "
        ds2 = obj.returndataset(str)
        DataGridView3.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView3.ForeColor = Color.Black
        DataGridView3.MultiSelect = True
    End Sub
    ''' <summary>
    ''' Puts True in cell 0 of every row, which checks them all. Button9 and Button4 read that check
    ''' mark. Button6 and the Label3 handlers do the same.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim i As DataGridViewRow
        For Each i In DataGridView3.Rows
            i.Cells(0).Value = True
        Next
    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Pnlview.Visible = True
        Dim te As New TextBox
        te.Text = "sampleuser"
        ' Same as Button3: every ACCOUNT row is deleted, with no copy kept and no grid refresh.
        str = "delete from  ACCOUNT "
        ds2 = obj.returndataset(str)
        DataGridView3.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView3.ForeColor = Color.Black
        DataGridView3.MultiSelect = True
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim i As DataGridViewRow
            For Each i In DataGridView3.Rows
                i.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Label3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim i As DataGridViewRow
            For Each i In DataGridView3.Rows
                i.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Switches from the listing to a report view. It hides the listing controls and places Panel4
    ''' and DataGridView2 at fixed positions and sizes. Index 0 shows five key columns with Button7
    ''' for export, and index 1 shows seven descriptive columns with Button14. Both reveal Button12
    ''' for printing.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        Pnlview.Visible = False
        Panel5.Visible = False
        DataGridView3.Visible = False
        GroupBox1.Visible = False
        Panel2.Visible = True
        Panel4.Visible = True
        Panel4.Location = New Point(0, 66)
        Panel4.Size = New Size(822, 427)
        DataGridView2.Visible = True
        DataGridView2.Location = New Point(0, 51)
        DataGridView2.Size = New Size(820, 376)
        If ComboBox3.SelectedIndex = 0 Then
            Button7.Visible = True
            Button12.Visible = True
            ' db is opened here although the query itself goes through obj, and nothing in this
            ' method closes it again. Index 0 has no Try, so a failure to open escapes this
            ' handler.
            com.Connection = db
            db.Open()
            Label2.Text = "Account Number"
            str = ""
            str = "select AccountNo,AccountName,AccountOwner,Type,Phone from ACCOUNT "
            ds2 = obj.returndataset(str)
            DataGridView2.DataSource = ds2.Tables("data")
            DataGridView2.RowHeadersVisible = False
            DataGridView2.AllowUserToDeleteRows = True
            DataGridView2.Width = Width
            DataGridView2.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DataGridView2.AutoResizeRows()
            DataGridView2.ForeColor = Color.Black
            DataGridView2.MultiSelect = True

        ElseIf ComboBox3.SelectedIndex = 1 Then
            Try
                Button14.Visible = True
                Button12.Visible = True
                DataGridView2.Visible = True
                Label2.Text = "Account Name"
                str = ""
                str = "select AccountName,Type,AccountSite,AnnualRevenue,Rating,Ownership,Siccode from ACCOUNT"
                ' Clearing and resetting the previous ds2 also empties any grid still bound to it,
                ' such as DataGridView3, which was hidden above. The new set then replaces it.
                ds2.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)
                DataGridView2.DataSource = ds2.Tables("data")
                DataGridView2.RowHeadersVisible = False
                DataGridView2.AllowUserToDeleteRows = True
                DataGridView2.Width = Width
                DataGridView2.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView2.AutoResizeRows()
                DataGridView2.ForeColor = Color.Black
                ' Only the index 1 view blocks editing by typing. The index 0 view keeps the
                ' grid's default edit mode.
                DataGridView2.EditMode = DataGridViewEditMode.EditProgrammatically
                DataGridView2.MultiSelect = True

            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try
        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel4.Location = New Point(-1, 455)
        Panel4.Size = New Size(802, 54)
        Panel5.Visible = True
        GroupBox1.Visible = True
    End Sub
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter
    End Sub
    ''' <summary>
    ''' Hides each shared form listed, including mainModule.account_form, which may be this form. No
    ''' value is returned, so the Function yields the default 0, and Button8 ignores it.
    ''' </summary>
    Function hideall() As Integer
        mainModule.importlead_form.Hide()
        mainModule.account_form.Hide()
        mainModule.SOLUTION_form.Hide()
        mainModule.lead_form.Hide()
        mainModule.lead_hom.Hide()
        mainModule.New_Compaign_hom.Hide()
        mainModule.New_Account_form.Hide()
        mainModule.New_contact.Hide()
        mainModule.New_contract.Hide()
        mainModule.task1.Hide()
        mainModule.contact_form.Hide()
        mainModule.New_product1.Hide()
        mainModule.New_document1.Hide()
        mainModule.New_dash.Hide()
        mainModule.Document_folder.Hide()
        mainModule.opportunity_hom.Hide()
        mainModule.new_opportunity.Hide()
        mainModule.new_Compaign_Home.Hide()
    End Function
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Opens the screen picked in "Create New". Most branches bring an already visible form to the
    ''' front and otherwise build a new instance. The Campaigns branch reuses the existing
    ''' mainModule.newcomp instance until it is closed. The Accounts branch always builds a fresh New_Account and sets
    ''' acglobal to 0.
    ''' </summary>
    Private Sub ComboBox_new_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged
        If ComboBox_new.SelectedIndex = 0 Then
            ' A visible form is only brought forward, which keeps whatever the user has typed into
            ' it. A hidden or closed one is replaced by a new instance below, losing its earlier
            ' input.
            If mainModule.prod.Visible = True Then
                mainModule.prod.BringToFront()
            Else

                mainModule.prod = New product
                mainModule.prod.Location = New Point(0, 0)
                mainModule.prod.Height = 520
                mainModule.prod.Width = 826
                mainModule.prod.ShowInTaskbar = False
                mainModule.prod.Show()
                mainModule.prod.StartPosition = FormStartPosition.Manual
                mainModule.prod.Padding = New Padding(0, 0, 0, 0)
                mainModule.prod.TopMost = True
                mainModule.prod.MdiParent = mainModule.parent_form
                mainModule.prod.FormBorderStyle = FormBorderStyle.None

            End If
        ElseIf ComboBox_new.SelectedIndex = 1 Then
            If mainModule.newcomp.Visible = True Then
                mainModule.newcomp.BringToFront()
            Else
                ' Unlike the other branches, newcomp is rebuilt only once disposed. A hidden form
                ' that is not disposed is shown again with its earlier values.
                If mainModule.newcomp.IsDisposed Then mainModule.newcomp = New New_Compaign
                mainModule.newcomp.Location = New Point(0, 0)
                mainModule.newcomp.Height = 500
                mainModule.newcomp.Width = 826
                mainModule.newcomp.ShowInTaskbar = False
                mainModule.newcomp.Show()
                mainModule.newcomp.StartPosition = FormStartPosition.Manual
                mainModule.newcomp.Padding = New Padding(0, 0, 0, 0)
                mainModule.newcomp.TopMost = True
                mainModule.newcomp.MdiParent = (mainModule.parent_form)
                mainModule.newcomp.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 2 Then
            If mainModule.lead_form.Visible = True Then
                mainModule.lead_form.BringToFront()
            Else
                mainModule.lead_form = New Miterel.Leadkalps
                mainModule.lead_form.Location = New Point(0, 0)
                mainModule.lead_form.Height = 520
                mainModule.lead_form.Width = 826
                mainModule.lead_form.ShowInTaskbar = False
                mainModule.lead_form.Show()

                mainModule.lead_form.StartPosition = FormStartPosition.Manual
                mainModule.lead_form.Padding = New Padding(0, 0, 0, 0)
                mainModule.lead_form.TopMost = True
                mainModule.lead_form.MdiParent = (mainModule.parent_form)
                mainModule.lead_form.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 3 Then
            If mainModule.task1.Visible = True Then
                mainModule.task1.BringToFront()
            Else
                mainModule.task1 = New Miterel.new_Document
                mainModule.task1.Location = New Point(0, 0)
                mainModule.task1.Height = 520
                mainModule.task1.Width = 817
                mainModule.task1.ShowInTaskbar = False
                mainModule.task1.Show()
                mainModule.task1.StartPosition = FormStartPosition.Manual
                mainModule.task1.Padding = New Padding(0, 0, 0, 0)
                mainModule.task1.TopMost = True
                mainModule.task1.MdiParent = mainModule.parent_form
                mainModule.task1.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 4 Then
            ' acglobal is set before the form is constructed. Button4 builds New_Account without
            ' touching acglobal, so that path keeps whatever value acglobal already held.
            mainModule.acglobal = 0
            mainModule.New_Account_form = New New_Account
            mainModule.New_Account_form.Location = New Point(0, 0)
            mainModule.New_Account_form.Height = 520
            mainModule.New_Account_form.Width = 826
            mainModule.New_Account_form.ShowInTaskbar = False
            mainModule.New_Account_form.Show()
            mainModule.New_Account_form.StartPosition = FormStartPosition.Manual
            mainModule.New_Account_form.Padding = New Padding(0, 0, 0, 0)
            mainModule.New_Account_form.TopMost = True
            mainModule.New_Account_form.MdiParent = (mainModule.parent_form)
            mainModule.New_Account_form.FormBorderStyle = FormBorderStyle.None

        ElseIf ComboBox_new.SelectedIndex = 5 Then
            If mainModule.New_contact.Visible = True Then
                mainModule.New_contact.BringToFront()
            Else
                mainModule.New_contact = New Miterel.contact
                mainModule.New_contact.Location = New Point(0, 0)
                mainModule.New_contact.Height = 520
                mainModule.New_contact.Width = 826
                mainModule.New_contact.ShowInTaskbar = False
                mainModule.New_contact.Show()
                mainModule.New_contact.StartPosition = FormStartPosition.Manual
                mainModule.New_contact.Padding = New Padding(0, 0, 0, 0)
                mainModule.New_contact.TopMost = True
                mainModule.New_contact.MdiParent = mainModule.parent_form
                mainModule.New_contact.FormBorderStyle = FormBorderStyle.None

            End If
        ElseIf ComboBox_new.SelectedIndex = 6 Then
            If mainModule.new_opportunity.Visible = True Then
                mainModule.new_opportunity.BringToFront()
            Else
                mainModule.new_opportunity = New Miterel.opportunity
                mainModule.new_opportunity.Location = New Point(0, 0)
                mainModule.new_opportunity.Height = 520
                mainModule.new_opportunity.Width = 826
                mainModule.new_opportunity.ShowInTaskbar = False
                mainModule.new_opportunity.Show()
                mainModule.new_opportunity.StartPosition = FormStartPosition.Manual
                mainModule.new_opportunity.Padding = New Padding(0, 0, 0, 0)
                mainModule.new_opportunity.TopMost = True
                mainModule.new_opportunity.MdiParent = mainModule.parent_form
                mainModule.new_opportunity.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 7 Then
            If mainModule.New_contract.Visible = True Then
                mainModule.New_contract.BringToFront()
            Else
                mainModule.New_contract = New Miterel.Contract
                mainModule.New_contract.Location = New Point(0, 0)
                mainModule.New_contract.Height = 520
                mainModule.New_contract.Width = 826
                mainModule.New_contract.ShowInTaskbar = False
                mainModule.New_contract.Show()
                mainModule.New_contract.StartPosition = FormStartPosition.Manual
                mainModule.New_contract.Padding = New Padding(0, 0, 0, 0)
                mainModule.New_contract.TopMost = True
                mainModule.New_contract.MdiParent = mainModule.parent_form
                mainModule.New_contract.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 8 Then
            If mainModule.invoice1.Visible = True Then
                mainModule.invoice1.BringToFront()
            Else
                mainModule.invoice1 = New Miterel.salesorder
                mainModule.invoice1.Location = New Point(0, 0)
                mainModule.invoice1.Height = 520
                mainModule.invoice1.Width = 826
                mainModule.invoice1.ShowInTaskbar = False
                mainModule.invoice1.Show()
                mainModule.invoice1.StartPosition = FormStartPosition.Manual
                mainModule.invoice1.Padding = New Padding(0, 0, 0, 0)
                mainModule.invoice1.TopMost = True
                mainModule.invoice1.MdiParent = mainModule.parent_form
                mainModule.invoice1.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 9 Then
            If mainModule.solu.Visible = True Then
                mainModule.solu.BringToFront()
            Else
                mainModule.solu = New New_Solution
                mainModule.solu.Location = New Point(0, 0)
                mainModule.solu.Height = 520
                mainModule.solu.Width = 826
                mainModule.solu.ShowInTaskbar = False
                mainModule.solu.Show()
                mainModule.solu.StartPosition = FormStartPosition.Manual
                mainModule.solu.Padding = New Padding(0, 0, 0, 0)
                mainModule.solu.TopMost = True
                mainModule.solu.MdiParent = mainModule.parent_form
                mainModule.solu.FormBorderStyle = FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 10 Then
            If mainModule.New_document1.Visible = True Then
                ' Only this branch also hides New_product1 when its own form is already visible.
                mainModule.New_product1.Hide()
                mainModule.New_document1.BringToFront()
            Else
                mainModule.New_document1 = New Miterel.New_Doument2
                mainModule.New_document1.Location = New Point(0, 0)
                mainModule.New_document1.Height = 520
                mainModule.New_document1.Width = 826
                mainModule.New_document1.ShowInTaskbar = False
                mainModule.New_document1.Show()
                mainModule.New_document1.StartPosition = FormStartPosition.Manual
                ' In this branch MdiParent is set before Padding and TopMost. Every other branch
                ' sets it after them.
                mainModule.New_document1.MdiParent = mainModule.parent_form
                mainModule.New_document1.Padding = New Padding(0, 0, 0, 0)
                mainModule.New_document1.TopMost = True
                mainModule.New_document1.FormBorderStyle = FormBorderStyle.None
            End If
        End If
    End Sub
    ''' <summary>
    ''' Search hides every other listed form, then opens a new Search_quarodor each time.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        hideall()
        mainModule.parent_form.BringToFront()
        ' A new search form is made on every click. The old one is only hidden by hideall, not
        ' closed.
        mainModule.new_search = New Miterel.Search_quarodor
        mainModule.new_search.Show()
        mainModule.new_search.Location = New Point(0, 0)
        mainModule.new_search.Height = 523
        mainModule.new_search.Width = 825
        mainModule.new_search.ShowInTaskbar = False
        mainModule.new_search.Show()
        mainModule.new_search.StartPosition = FormStartPosition.Manual
        mainModule.new_search.Padding = New Padding(0, 0, 0, 0)
        mainModule.new_search.TopMost = True
        mainModule.new_search.MdiParent = mainModule.parent_form
        mainModule.new_search.FormBorderStyle = FormBorderStyle.None
        Exit Sub
    End Sub
    Private Sub Label_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Moves each checked account out of ACCOUNT. For every checked row it logs a RECYCLEBIN entry,
    ''' copies the row into ACCOUNT_HOME, then deletes it from ACCOUNT, and finally reloads the
    ''' grid. Any exception jumps to the Catch, and rows already processed stay moved.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try

            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim com1 As New OleDbCommand
            Dim com As New OleDbCommand
            Dim i As New DataGridViewRow
            ' Cell 0 holds the check mark, and the remaining cells are read by position, so the
            ' grid's column order must match the statements below.
            For Each i In DataGridView3.Rows
                If i.Cells(0).Value = True Then
                    com1 = New OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    ' Concatenating with "" turns each cell value into a String. RECYCLEBIN
                    ' receives cell 3 as the name, the form title as the source, and today's date
                    ' as short-date text. Example: a checked row whose cell 3 is "North Depot"
                    ' logs Name "North Depot".
                    com1.Parameters.AddWithValue("?", "" & i.Cells(3).Value)
                    com1.Parameters.AddWithValue("?", Label_title.Text)
                    com1.Parameters.AddWithValue("?", Today.Date.ToShortDateString)
                    com1.ExecuteNonQuery()
                    ' There are 27 placeholders, filled from cells 1 to 27 in order, so grid
                    ' positions 1 to 27 must line up with the 27 listed ACCOUNT_HOME columns. Cell
                    ' 0, the check mark, is skipped.
                    com = New OleDbCommand("insert into ACCOUNT_HOME(AccountNo,AccountOwner,AccountName,Type,AccountSite,ParentAccount,Industry,AnnualRevenue,Phone,Fax,Website,Rating,TickerSymbol,Ownership,Siccode,Employees,BillingStreet,ShippingStreet,BillingCity,ShippingCity,BillingState,ShippingState,BillingZip,ShippZip,BillingCou,Shipcou,Information) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
                    For n As Integer = 1 To 27
                        com.Parameters.AddWithValue("?", "" & i.Cells(n).Value)
                    Next
                    com.ExecuteNonQuery()
                    ' The copies are written before this delete, so if either insert throws, the
                    ' row stays in ACCOUNT. The delete removes every ACCOUNT row whose number and
                    ' owner equal cells 1 and 2.
                    com = New OleDbCommand("delete from ACCOUNT where AccountNo = ? and AccountOwner = ?", db)
                    com.Parameters.AddWithValue("?", "" & i.Cells(1).Value)
                    com.Parameters.AddWithValue("?", "" & i.Cells(2).Value)
                    com.ExecuteNonQuery()

                End If

            Next
            ' After the loop, the grid is rebound to the first table of a fresh full listing,
            ' which no longer contains the deleted rows.
            db.Close()
            str = "select * from ACCOUNT  "
            ds2 = obj.returndataset(str)
            DataGridView3.DataSource = ds2.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens one checked account in a new New_Account form, copying its ACCOUNT columns into that
    ''' form's boxes.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Dim e1 As Integer
            e1 = 0
            ' Counts the checked rows first. Only a count of exactly 1 continues. Example: two
            ' checked rows give e1 = 2, and the message appears without opening anything.
            For i = 0 To DataGridView3.RowCount - 1
                If DataGridView3.Rows(i).Cells(0).Value = True Then
                    e1 = e1 + 1
                End If
            Next
            If e1 = 1 Then
                db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")

                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If
                Dim com As New OleDbCommand
                Dim i As New DataGridViewRow
                For Each i In DataGridView3.Rows
                    If i.Cells(0).Value = True Then
                        ' This lookup matches on cells 1 and 3, while Button9's delete matches on
                        ' cells 1 and 2.
                        com = New OleDbCommand("select * from ACCOUNT where AccountNo = ? and AccountName = ?", db)
                        com.Parameters.AddWithValue("?", "" & i.Cells(1).Value)
                        com.Parameters.AddWithValue("?", "" & i.Cells(3).Value)
                        Dim reader As OleDbDataReader
                        reader = com.ExecuteReader()
                        ' The edit form is built and shown before the reader is read, so its boxes
                        ' fill in after it appears.
                        mainModule.New_Account_form = New New_Account
                        mainModule.New_Account_form.Location = New Point(0, 0)
                        mainModule.New_Account_form.Height = 520
                        mainModule.New_Account_form.Width = 826
                        mainModule.New_Account_form.ShowInTaskbar = False
                        mainModule.New_Account_form.Show()
                        mainModule.New_Account_form.StartPosition = FormStartPosition.Manual
                        mainModule.New_Account_form.Padding = New Padding(0, 0, 0, 0)
                        mainModule.New_Account_form.TopMost = True
                        mainModule.New_Account_form.MdiParent = mainModule.parent_form
                        mainModule.New_Account_form.FormBorderStyle = FormBorderStyle.None
                        mainModule.New_Account_form.Visible = True
                        mainModule.New_Account_form.BringToFront()
                        ' Fields are copied by column position in ACCOUNT. If several rows match,
                        ' each pass overwrites the boxes, and the last row's values remain.
                        While reader.Read
                            mainModule.New_Account_form.Txtaccno.Text = reader(0).ToString
                            mainModule.New_Account_form.Txtaccowner.Text = reader(1).ToString
                            mainModule.New_Account_form.txtaccname.Text = reader(2).ToString
                            mainModule.New_Account_form.Cmbtype.Text = reader(3).ToString
                            mainModule.New_Account_form.Txtaccsite.Text = reader(4).ToString
                            mainModule.New_Account_form.Txtparacc.Text = reader(5).ToString
                            mainModule.New_Account_form.Cmbindustry.Text = reader(6).ToString
                            mainModule.New_Account_form.Txtannrev.Text = reader(7).ToString
                            mainModule.New_Account_form.txtphone.Text = reader(8).ToString
                            mainModule.New_Account_form.Txtfax.Text = reader(9).ToString
                            mainModule.New_Account_form.Txtwww.Text = reader(10).ToString
                            mainModule.New_Account_form.Cmbrating.Text = reader(11).ToString

                            mainModule.New_Account_form.Txttccker.Text = reader(12).ToString
                            mainModule.New_Account_form.Txtownersh.Text = reader(13).ToString
                            mainModule.New_Account_form.Txtsiccode.Text = reader(14).ToString
                            mainModule.New_Account_form.Txtemploy.Text = reader(15).ToString
                            mainModule.New_Account_form.txtbillstreet.Text = reader(16).ToString
                            ' From column 16 to 25, the even positions are billing fields and the
                            ' odd positions are shipping fields. Example: 18 is billing city and
                            ' 19 is shipping city.
                            mainModule.New_Account_form.txtbillcity.Text = reader(18).ToString
                            mainModule.New_Account_form.txtbstate.Text = reader(20).ToString
                            mainModule.New_Account_form.txtbzip.Text = reader(22).ToString
                            mainModule.New_Account_form.txtbcountry.Text = reader(24).ToString
                            mainModule.New_Account_form.txtsstreet.Text = reader(17).ToString
                            mainModule.New_Account_form.txtscity.Text = reader(19).ToString
                            mainModule.New_Account_form.txtsstate.Text = reader(21).ToString
                            mainModule.New_Account_form.txtszip.Text = reader(23).ToString
                            mainModule.New_Account_form.txtscountry.Text = reader(25).ToString
                            mainModule.New_Account_form.txtdescr.Text = reader(26).ToString
                        End While
                    End If

                Next
            Else
                MsgBox("Select only one row for editing")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Closes the listing and proposes the account number again, so deletions or saves since the
    ''' last proposal are taken into account.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Pnlview.Visible = False
        Button13.Visible = False
        Button12.Visible = False

        getdata()
    End Sub
    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
    End Sub
    ''' <summary>
    ''' Leaves the report view: it shrinks Panel4 into a bar, then hides it, shows the entry group,
    ''' and hides the report export and print buttons.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Panel4.Location = New Point(-1, 455)
        Panel4.Size = New Size(802, 54)
        Panel5.Visible = True
        Panel4.Visible = False
        GroupBox1.Visible = True
        Button7.Visible = False
        Button14.Visible = False
        Button12.Visible = False
    End Sub
    ''' <summary>
    ''' Hover handlers swap between two neighboring images in lead_hom's ImageList1, the higher
    ''' index on enter and the lower on leave, so lead_hom must exist and its list must reach index
    ''' 27.
    ''' </summary>
    Private Sub Button10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        Button10.BackgroundImage = mainModule.lead_hom.ImageList1.Images(3)
    End Sub
    Private Sub Button10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Button10.BackgroundImage = mainModule.lead_hom.ImageList1.Images(2)
    End Sub
    ''' <summary>
    ''' The report grid lets go of ds2's first table, which then loses its columns, so the grid is
    ''' left empty. The next report choice fills ds2 again.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        DataGridView2.DataSource = Nothing
        ds2.Tables(0).Columns.Clear()
    End Sub
    Private Sub Button11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseEnter
        Button11.BackgroundImage = mainModule.lead_hom.ImageList1.Images(5)
    End Sub
    Private Sub Button11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseLeave
        Button11.BackgroundImage = mainModule.lead_hom.ImageList1.Images(4)
    End Sub
    Private Sub Label_select_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Label_select_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub Button9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        Button9.BackgroundImage = mainModule.lead_hom.ImageList1.Images(9)
    End Sub
    Private Sub Button9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Button9.BackgroundImage = mainModule.lead_hom.ImageList1.Images(8)
    End Sub
    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = mainModule.lead_hom.ImageList1.Images(3)
    End Sub
    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = mainModule.lead_hom.ImageList1.Images(2)
    End Sub
    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = mainModule.lead_hom.ImageList1.Images(11)
    End Sub
    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = mainModule.lead_hom.ImageList1.Images(10)
    End Sub
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = mainModule.lead_hom.ImageList1.Images(21)
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = mainModule.lead_hom.ImageList1.Images(20)
    End Sub
    Private Sub Button8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Button8.BackgroundImage = mainModule.lead_hom.ImageList1.Images(23)
    End Sub
    Private Sub Button8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Button8.BackgroundImage = mainModule.lead_hom.ImageList1.Images(22)
    End Sub
    ''' <summary>
    ''' Checks every row of the listing grid by setting cell 0 to True.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            Dim i As DataGridViewRow
            For Each i In DataGridView3.Rows
                i.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = mainModule.lead_hom.ImageList1.Images(27)
    End Sub
    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = mainModule.lead_hom.ImageList1.Images(26)
    End Sub
    ''' <summary>
    ''' Exports the current listing to a new, visible Excel workbook. It puts a title in cell B2,
    ''' runs str again, writes column names in row 4 and data from row 5, then saves the workbook in
    ''' the working directory.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        mainModule.xlapp = New Excel.ApplicationClass
        xlBook = mainModule.xlapp.Workbooks.Add
        mainModule.xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        mainModule.parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows.Item(1).Visible = True
        xlBook.Windows.Item(1).WindowState = Excel.XlWindowState.xlMaximized
        ' The title carries the text of the ComboBox5 choice in quotes.
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = "....." & "ACCOUNT LIST...._" & "'" & ComboBox5.Text & "'"

        Dim ds As DataSet
        Dim sqlDa As OleDbDataAdapter
        ds = New DataSet
        sqlDa = New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        sqlDa = New OleDbDataAdapter(str, db)
        ' The table name built from ComboBox5 is never used for lookup, because the loop reads
        ' Tables(0).
        sqlDa.Fill(ds, "ACCOUNT" & ComboBox5.Text & "")
        ' Row i of the sheet holds data row i - 5, and column j holds field j - 1. Headers are
        ' written only while i is 5. Example: 3 rows of 5 fields fill headers in row 4 and data in
        ' rows 5 to 7, columns 1 to 5. An empty result writes no headers.
        For i = 5 To ds.Tables(0).Rows.Count + 4
            For j = 1 To ds.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5).Item(j - 1).ToString
            Next
            db.Close()
        Next
        ' CreateDirectory does nothing for a folder that already exists, so both calls are
        ' harmless on later exports.
        System.IO.Directory.CreateDirectory(Directory.GetCurrentDirectory + "\Excel_Reports")
        System.IO.Directory.CreateDirectory(Directory.GetCurrentDirectory + "\Excel_Reports\disposition")
        xlBook.SaveAs(Directory.GetCurrentDirectory + "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")
    End Sub
    ''' <summary>
    ''' Shows the print dialog for PrintDocument1. The dialog's result is not used in this handler.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same export steps as Button13, but with a fixed five-column query that matches report index
    ''' 0 of ComboBox3, instead of reusing str.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        mainModule.xlapp = New Excel.ApplicationClass
        xlBook = mainModule.xlapp.Workbooks.Add
        mainModule.xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        mainModule.parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows.Item(1).Visible = True
        xlBook.Windows.Item(1).WindowState = Excel.XlWindowState.xlMaximized
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = "....." & "CONTACT LIST...._" & "'" & ComboBox5.Text & "'"

        Dim ds As DataSet
        Dim sqlDa As OleDbDataAdapter
        ds = New DataSet
        sqlDa = New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        ' The columns here match the index 0 report query, so the sheet matches what DataGridView2
        ' showed.
        sqlDa = New OleDbDataAdapter("select AccountNo,AccountName,AccountOwner,Type,Phone from ACCOUNT ", db)
        sqlDa.Fill(ds, "ACCOUNT" & ComboBox5.Text & "")
        For i = 5 To ds.Tables(0).Rows.Count + 4
            For j = 1 To ds.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5).Item(j - 1).ToString
            Next
            db.Close()
        Next
        System.IO.Directory.CreateDirectory(Directory.GetCurrentDirectory + "\Excel_Reports")
        System.IO.Directory.CreateDirectory(Directory.GetCurrentDirectory + "\Excel_Reports\disposition")
        xlBook.SaveAs(Directory.GetCurrentDirectory + "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")
    End Sub
    ''' <summary>
    ''' Same export steps as Button7, with the seven-column query of report index 1.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        mainModule.xlapp = New Excel.ApplicationClass
        xlBook = mainModule.xlapp.Workbooks.Add
        mainModule.xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        mainModule.parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows.Item(1).Visible = True
        xlBook.Windows.Item(1).WindowState = Excel.XlWindowState.xlMaximized
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = "....." & "CONTACT LIST...._" & "'" & ComboBox5.Text & "'"

        Dim ds As DataSet
        Dim sqlDa As OleDbDataAdapter
        ds = New DataSet
        sqlDa = New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        ' The columns here match the index 1 report query.
        sqlDa = New OleDbDataAdapter("select AccountName,Type,AccountSite,AnnualRevenue,Rating,Ownership,Siccode from ACCOUNT ", db)
        sqlDa.Fill(ds, "ACCOUNT" & ComboBox5.Text & "")
        For i = 5 To ds.Tables(0).Rows.Count + 4
            For j = 1 To ds.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5).Item(j - 1).ToString
            Next
            db.Close()
        Next
        System.IO.Directory.CreateDirectory(Directory.GetCurrentDirectory + "\Excel_Reports")
        System.IO.Directory.CreateDirectory(Directory.GetCurrentDirectory + "\Excel_Reports\disposition")
        xlBook.SaveAs(Directory.GetCurrentDirectory + "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")
    End Sub
    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
    End Sub
    Private Sub Txtphone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Class3.numericonly receives the key's character code. Setting Handled to its result rejects
    ''' the key when it returns True, so this decides which keys reach the phone box.
    ''' </summary>
    Private Sub Txtphone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtphone.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub
    ''' <summary>
    ''' This button's hover images come from parent_form's ImageList1, not from lead_hom's.
    ''' </summary>
    Private Sub Button12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter
        Button12.BackgroundImage = mainModule.parent_form.ImageList1.Images(13)
    End Sub
    Private Sub Button12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave
        Button12.BackgroundImage = mainModule.parent_form.ImageList1.Images(12)
    End Sub
    ''' <summary>
    ''' Each tick proposes the account number again, overwriting Txtaccno even while the user is
    ''' typing in it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        getdata()
    End Sub
End Class
