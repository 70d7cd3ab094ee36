Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports System.IO

''' <summary>
''' Invoice home screen. The entry panel saves a new INVOICE header, and the grid lists invoices and
''' drives bulk delete, single-row editing, printing and Excel export. ComboBox_new opens the
''' program's other entry forms as MDI children of parent_form. The database handlers do not share
''' one open connection: each builds its own and stores it in db.
''' </summary>
Public Class invoice_home
    ''' <summary>
    ''' Each of getdata, the load handler and the database handlers assigns a new connection to db.
    ''' Code that opens db must close it before calling anything that replaces it, or the open
    ''' connection is no longer reachable from this field.
    ''' </summary>
    Dim db As New System.Data.OleDb.OleDbConnection
    Dim dbserver As New System.Data.SqlClient.SqlConnection
    ''' <summary>
    ''' getdata assigns a new adapter to da1 on each call. The dataset it fills is local to getdata,
    ''' not ds1.
    ''' </summary>
    Dim da1 As New OleDb.OleDbDataAdapter
    Dim ds1 As New DataSet()
    Dim da2 As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Holds the dataset from obj.returndataset for the grid. The "Last 3 Invoices" view marks rows
    ''' deleted only in this dataset, and Button3 replaces it with a fresh full list.
    ''' </summary>
    Dim ds2 As New DataSet()
    Dim da3 As New OleDb.OleDbDataAdapter
    Dim ds3 As New DataSet()

    Dim da5 As New OleDb.OleDbDataAdapter
    Dim ds5 As New DataSet()
    Dim com1 As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand
    Dim com As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim str_password As String
    ''' <summary>
    ''' str holds the last list query set by ComboBox5 or Button3. Button4 re-runs it for the Excel
    ''' export.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Supplies returndataset, which ComboBox5 and Button3 bind to the grid, and lastthree, which
    ''' Button4 applies to the export table.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    Dim dt As New DataTable
    ''' <summary>
    ''' Each export creates a new workbook and keeps it here, replacing the reference to the
    ''' previous one.
    ''' </summary>
    Dim xlBook As Excel.Workbook
    ''' <summary>
    ''' Every branch follows one pattern. If the target global form is visible, it is brought to the
    ''' front. Otherwise a new instance is created, placed at the origin with a fixed size, shown,
    ''' and then made a borderless, topmost MDI child of parent_form. The Accounts branch always
    ''' creates a new form.
    ''' </summary>
    Private Sub ComboBox_new_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged
        ' The indexes follow the order of ComboBox_new's Items: Products 0 through Documents 10.
        ' Reordering the items changes which form opens.
        If ComboBox_new.SelectedIndex = 0 Then
            ' A closed form reports Visible as False, so closing the Products form leads to a
            ' fresh instance on the next selection rather than reuse.
            If prod.Visible = True Then
                prod.BringToFront()
            Else
                ' The new instance replaces the global prod reference, so any other code holding
                ' prod now sees this form.
                prod = New product()
                prod.Location = New Point(0, 0)
                prod.Height = 520
                prod.Width = 826
                prod.ShowInTaskbar = False
                prod.Show()
                prod.StartPosition = FormStartPosition.Manual
                prod.Padding = New Padding(0, 0, 0, 0)
                prod.TopMost = True
                prod.MdiParent = parent_form
                prod.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        Else
            If ComboBox_new.SelectedIndex = 1 Then
                ' Campaigns reuses the existing newcomp instance, and makes a new form only once closed.
                If newcomp.Visible = True Then
                    newcomp.BringToFront()
                Else
                    If newcomp.IsDisposed Then newcomp = New New_Compaign
                    newcomp.Location = New Point(0, 0)
                    newcomp.Height = 500
                    newcomp.Width = 826
                    newcomp.ShowInTaskbar = False
                    newcomp.Show()
                    newcomp.StartPosition = FormStartPosition.Manual
                    newcomp.Padding = New Padding(0, 0, 0, 0)
                    newcomp.TopMost = True
                    newcomp.MdiParent = parent_form
                    newcomp.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                End If
            Else
                If ComboBox_new.SelectedIndex = 2 Then
                    If lead_form.Visible = True Then
                        lead_form.BringToFront()
                    Else
                        ' The global lead_form is also hidden by hideall. Replacing it here makes
                        ' later hideall calls act on this new instance.
                        lead_form = New Leadkalps()
                        lead_form.Location = New Point(0, 0)
                        lead_form.Height = 520
                        lead_form.Width = 826
                        lead_form.ShowInTaskbar = False
                        lead_form.Show()
                        lead_form.StartPosition = FormStartPosition.Manual
                        lead_form.Padding = New Padding(0, 0, 0, 0)
                        lead_form.TopMost = True
                        lead_form.MdiParent = parent_form
                        lead_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    End If
                Else
                    If ComboBox_new.SelectedIndex = 3 Then
                        If task1.Visible = True Then
                            task1.BringToFront()
                        Else
                            ' Index 3 creates a new_Document form in task1. Index 10 below uses a
                            ' different form type in New_document1.
                            task1 = New new_Document()
                            task1.Location = New Point(0, 0)
                            task1.Height = 520
                            task1.Width = 817
                            task1.ShowInTaskbar = False
                            task1.Show()
                            task1.StartPosition = FormStartPosition.Manual
                            task1.Padding = New Padding(0, 0, 0, 0)
                            task1.TopMost = True
                            task1.MdiParent = parent_form
                            task1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        End If
                    Else
                        If ComboBox_new.SelectedIndex = 4 Then

                            ' Accounts always builds a new New_Account form, after setting
                            ' acglobal to 0.
                            acglobal = 0
                            New_Account_form = New New_Account()


                            New_Account_form.Location = New Point(0, 0)
                            New_Account_form.Height = 520
                            New_Account_form.Width = 826
                            New_Account_form.ShowInTaskbar = False
                            New_Account_form.Show()
                            New_Account_form.StartPosition = FormStartPosition.Manual
                            New_Account_form.Padding = New Padding(0, 0, 0, 0)
                            New_Account_form.TopMost = True
                            New_Account_form.MdiParent = parent_form
                            New_Account_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        Else
                            If ComboBox_new.SelectedIndex = 5 Then
                                If New_contact.Visible = True Then
                                    New_contact.BringToFront()
                                Else
                                    New_contact = New contact()
                                    New_contact.Location = New Point(0, 0)
                                    New_contact.Height = 520
                                    New_contact.Width = 826
                                    New_contact.ShowInTaskbar = False
                                    New_contact.Show()
                                    New_contact.StartPosition = FormStartPosition.Manual
                                    New_contact.Padding = New Padding(0, 0, 0, 0)
                                    New_contact.TopMost = True
                                    New_contact.MdiParent = parent_form
                                    New_contact.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                                End If
                            Else
                                If ComboBox_new.SelectedIndex = 6 Then
                                    If new_opportunity.Visible = True Then
                                        new_opportunity.BringToFront()
                                    Else
                                        new_opportunity = New opportunity()
                                        new_opportunity.Location = New Point(0, 0)
                                        new_opportunity.Height = 520
                                        new_opportunity.Width = 826
                                        new_opportunity.ShowInTaskbar = False
                                        new_opportunity.Show()
                                        new_opportunity.StartPosition = FormStartPosition.Manual
                                        new_opportunity.Padding = New Padding(0, 0, 0, 0)
                                        new_opportunity.TopMost = True
                                        new_opportunity.MdiParent = parent_form
                                        new_opportunity.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                                    End If
                                Else
                                    If ComboBox_new.SelectedIndex = 7 Then
                                        If New_contract.Visible = True Then
                                            New_contract.BringToFront()
                                        Else
                                            New_contract = New Contract()
                                            New_contract.Location = New Point(0, 0)
                                            New_contract.Height = 520
                                            New_contract.Width = 826
                                            New_contract.ShowInTaskbar = False
                                            New_contract.Show()
                                            New_contract.StartPosition = FormStartPosition.Manual
                                            New_contract.Padding = New Padding(0, 0, 0, 0)
                                            New_contract.TopMost = True
                                            New_contract.MdiParent = parent_form
                                            New_contract.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                                        End If
                                    Else

                                        If ComboBox_new.SelectedIndex = 8 Then
                                            ' Button1 also assigns a new salesorder to invoice1
                                            ' when it opens a row for editing. This branch
                                            ' therefore brings forward whichever salesorder form
                                            ' was created last.
                                            If invoice1.Visible Then
                                                invoice1.BringToFront()
                                            Else
                                                ' The new salesorder form opens with its fields as
                                                ' that form sets them. Only Button1 fills it from an
                                                ' INVOICE row.
                                                invoice1 = New salesorder()
                                                invoice1.Location = New Point(0, 0)
                                                invoice1.Height = 520
                                                invoice1.Width = 826
                                                invoice1.ShowInTaskbar = False
                                                invoice1.Show()
                                                invoice1.StartPosition = FormStartPosition.Manual
                                                invoice1.Padding = New Padding(0, 0, 0, 0)
                                                invoice1.TopMost = True
                                                invoice1.MdiParent = parent_form
                                                invoice1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                                            End If
                                        Else

                                            If ComboBox_new.SelectedIndex = 9 Then
                                                If solu.Visible = True Then
                                                    solu.BringToFront()
                                                Else
                                                    solu = New New_Solution()
                                                    solu.Location = New Point(0, 0)
                                                    solu.Height = 520
                                                    solu.Width = 826
                                                    solu.ShowInTaskbar = False
                                                    solu.Show()
                                                    solu.StartPosition = FormStartPosition.Manual
                                                    solu.Padding = New Padding(0, 0, 0, 0)
                                                    solu.TopMost = True
                                                    solu.MdiParent = parent_form
                                                    solu.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                                                End If
                                            Else
                                                ' Any index above 10, or -1 when the selection is
                                                ' cleared, matches no branch and opens nothing.
                                                If ComboBox_new.SelectedIndex = 10 Then
                                                    If New_document1.Visible = True Then
                                                        ' Only this branch hides another form, New_product1,
                                                        ' before bringing its own form forward. The other
                                                        ' branches leave other forms as they are.
                                                        New_product1.Hide()
                                                        New_document1.BringToFront()
                                                    Else
                                                        New_document1 = New New_Doument2()
                                                        New_document1.Location = New Point(0, 0)
                                                        New_document1.Height = 520
                                                        New_document1.Width = 826
                                                        New_document1.ShowInTaskbar = False
                                                        New_document1.Show()
                                                        New_document1.StartPosition = FormStartPosition.Manual
                                                        ' Here MdiParent is set before Padding, TopMost and
                                                        ' the border style, but it is still set after Show,
                                                        ' as in the other branches.
                                                        New_document1.MdiParent = parent_form
                                                        New_document1.Padding = New Padding(0, 0, 0, 0)
                                                        New_document1.TopMost = True
                                                        New_document1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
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
    ''' Recomputes the next invoice number and writes it into txtfn. It runs at load, after each
    ''' save, from Label7 and on every Timer1 tick, so whatever is typed into txtfn is overwritten.
    ''' </summary>
    Sub getdata()
        ' The database path is resolved against the process's current directory at each call, not
        ' the program's folder.
        db = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & _
  ";User Id=;Password=;")
        ' A fresh local dataset on each call keeps rows from earlier calls from piling up into the
        ' count below.
        Dim ds As New DataSet
        ' db is not opened here. Fill opens the connection itself and closes it again when done,
        ' so getdata leaves db closed.
        da1 = New OleDbDataAdapter("select * from INVOICE order by Orderno", db)
        da1.Fill(ds, "INVOICE")
        ' c is the number of rows read. Its last index, c - 1, is the row that is highest in the
        ' database's Orderno sort order.
        Dim c As Int32 = ds.Tables(0).Rows.Count
        If c = 0 Then
            ' Assigning the integer 1 to Text stores the string "1".
            txtfn.Text = 1
        Else
            ' The next invoice number is the first column of the last returned row plus one. For
            ' example, 41 gives "42", and an empty table gives 1. Integer.Parse throws if that
            ' column is not integer text.
            txtfn.Text = (Integer.Parse(ds.Tables(0).Rows(c - 1)(0)) + 1).ToString
        End If

    End Sub
    ''' <summary>
    ''' Saves one invoice header. The steps run in order: email format check, required-field check,
    ''' duplicate-number check, insert, clearing the fields, then refreshing the next number. Each
    ''' failed check exits before anything is written.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim f As Boolean
        ' Requires a local part of letters, digits, underscore, hyphen or dot, then "@". Next
        ' comes either a bracketed three-number prefix or one or more dot-terminated labels, then
        ' an ending of 2 to 4 letters or 1 to 3 digits, with an optional closing bracket. A host
        ' with no dot fails. An empty txtmail also fails here, so it gets this message instead of
        ' the red highlight further down.
        f = Regex.IsMatch(txtmail.Text, "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)" & "|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")
        ' The empty Then branch means a match simply falls through to the next checks.
        If f = True Then
        Else
            MsgBox("Enter valid email address")
            txtmail.Focus()
            Exit Sub
        End If
        ' This local com shadows the class field com for the rest of the handler.
        Dim com As OleDb.OleDbCommand
        com = New OleDb.OleDbCommand()
        ' The connection is only created here. It is opened after the required-field check passes.
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & _
                        ";User Id=;Password=;")
        ' Or evaluates every test, and each empty field is then marked red or reset to white on
        ' its own.
        f = (txtfn.Text = "" Or txtln.Text = "" Or txtcom.Text = "" Or txtph.Text = "" Or txtmail.Text = "")
        If f = True Then
            If txtfn.Text = "" Then
                txtfn.BackColor = System.Drawing.Color.Red
            Else
                txtfn.BackColor = System.Drawing.Color.White
            End If
            If txtln.Text = "" Then
                txtln.BackColor = System.Drawing.Color.Red
            Else
                txtln.BackColor = System.Drawing.Color.White
            End If
            If txtcom.Text = "" Then
                txtcom.BackColor = System.Drawing.Color.Red
            Else
                txtcom.BackColor = System.Drawing.Color.White
            End If
            If txtph.Text = "" Then
                txtph.BackColor = System.Drawing.Color.Red
            Else
                txtph.BackColor = System.Drawing.Color.White
            End If
            If txtmail.Text = "" Then
                txtmail.BackColor = System.Drawing.Color.Red
            Else
                txtmail.BackColor = System.Drawing.Color.White
            End If
            ' Panel4 is made visible so the highlighted fields can be seen. The early exit below
            ' leaves db unopened.
            Panel4.Visible = True
            txtfn.Focus()
            Exit Sub
        End If
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Dim k As Int32
        Dim dadmin As New OleDb.OleDbDataAdapter
        ' Reads every INVOICE row so the number in txtfn can be compared against the first column
        ' of each one.
        dadmin = New OleDb.OleDbDataAdapter("select * from INVOICE", db)
        Dim dsadmin As New DataSet
        dadmin.Fill(dsadmin)
        Me.BindingContext(dsadmin).Position = 1
        k = Me.BindingContext(dsadmin).Count
        If dsadmin.Tables(0).Rows.Count > 0 Then
            Dim i As Int32
            ' Rejects the number if any row already holds it in the first column, before anything
            ' is inserted.
            For i = 0 To dsadmin.Tables(0).Rows.Count - 1
                ' The text is compared with the first column's value as it stands, so the check
                ' depends on how that column's values convert to text.
                If txtfn.Text = dsadmin.Tables(0).Rows(i)(0) Then
                    MessageBox.Show("This Invoiceno  already exists, use a different Invoiceno.", "Message", MessageBoxButtons.OK)
                    txtfn.Focus()
                    Exit Sub
                End If
            Next
        End If
        Me.BindingContext(dsadmin).Position = Me.BindingContext(dsadmin).Count
        Dim t As Int32
        t = dsadmin.Tables(0).Rows.Count
        t += 1
        Dim combk As OleDb.OleDbCommand
        combk = New OleDb.OleDbCommand()
        ' Closes the connection used for the duplicate check. The insert then runs on a new
        ' connection assigned to db.
        db.Close()
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & _
                        ";User Id=;Password=;")
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        ' OLE DB parameters are positional; the "?" names are ignored. The AddWithValue calls must
        ' stay in the same order as the column list.
        com = New OleDb.OleDbCommand("insert into INVOICE(Orderno,Accname,Industry,Phone,Email) values(?,?,?,?,?)", db)
        com.Parameters.AddWithValue("?", txtfn.Text)
        com.Parameters.AddWithValue("?", txtln.Text)
        com.Parameters.AddWithValue("?", txtcom.Text)
        com.Parameters.AddWithValue("?", txtph.Text)
        com.Parameters.AddWithValue("?", txtmail.Text)
        ' There is no Try in this handler. If the open or the insert fails, the exception leaves
        ' the handler, db stays open, and the fields keep their values.
        com.ExecuteNonQuery()
        MessageBox.Show("Data successfully saved", "Message")
        Panel4.Visible = False
        ' txtfn is not cleared here because getdata refills it with the next number.
        txtln.Text = ""
        txtcom.Text = ""
        txtph.Text = ""
        txtmail.Text = ""
        ' Resets every highlight to white, including fields marked red during an earlier failed
        ' attempt.
        txtfn.BackColor = System.Drawing.Color.White
        txtln.BackColor = System.Drawing.Color.White
        txtcom.BackColor = System.Drawing.Color.White
        txtph.BackColor = System.Drawing.Color.White
        txtmail.BackColor = System.Drawing.Color.White
        ' getdata replaces db with a new, unopened connection, so the one used here is closed first.
        db.Close()
        getdata()
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        ' Hover and normal images come from fixed index pairs in lead_hom.ImageList1. Changing
        ' that list's order changes these buttons.
        Button7.BackgroundImage = lead_hom.ImageList1.Images.Item(21)
    End Sub


    Private Sub Button7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = lead_hom.ImageList1.Images.Item(20)
    End Sub
    ''' <summary>
    ''' Hides each listed global form and then falls off the end without a Return, so the Integer
    ''' result is always 0. Button2 ignores that result. If any of these globals is Nothing when
    ''' this runs, the Hide call on it throws.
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
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hides the listed forms before the search form is shown in the MDI parent.
        hideall()
        parent_form.BringToFront()
        ' A new Search_quarodor form is created on every click, and the previous search form is
        ' not reused or closed here.
        new_search = New Search_quarodor()
        new_search.Show()
        new_search.Location = New Point(0, 0)
        new_search.Height = 523
        new_search.Width = 825
        new_search.ShowInTaskbar = False
        new_search.Show()
        new_search.StartPosition = FormStartPosition.Manual
        new_search.Padding = New Padding(0, 0, 0, 0)
        new_search.TopMost = True
        new_search.MdiParent = parent_form
        new_search.FormBorderStyle = Windows.Forms.FormBorderStyle.None
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = lead_hom.ImageList1.Images.Item(23)
    End Sub


    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = lead_hom.ImageList1.Images.Item(22)
    End Sub

    Private Sub invoice_home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens in its plain state, with both the entry panel and the grid panel hidden.
        Panel4.Visible = False
        Panel_grid.Visible = False
        ' The print and export buttons stay hidden until ComboBox5 picks a view. That choice is
        ' also what first sets str, which Button4 needs.
        Button9.Visible = False
        Button4.Visible = False
        ' Fills the next invoice number before the account dropdown loads.
        getdata()
        ' Copies the account name from account_form into txtln on the in_home form reference,
        ' before this form's own account list is filled below.
        in_home.txtln.Text = account_form.Txtaccname.Text
        'account dropdown
        Try
            ' This connection replaces the one getdata left in db. It is opened explicitly, so the
            ' Fill below leaves it open until the Close at the end of the handler.
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & _
                         ";User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim dares As New OleDb.OleDbDataAdapter
            Dim com As OleDb.OleDbCommand
            com = New OleDb.OleDbCommand()
            Dim ds As New DataSet
            ds.Clear()
            ' Clears the list first so reloading the form does not duplicate account names.
            txtln.Items.Clear()
            com = New OleDb.OleDbCommand("select AccountName from ACCOUNT", db)
            dares = New OleDb.OleDbDataAdapter("select AccountName from ACCOUNT", db)
            ' Fills the local dataset with every AccountName. The table index 0 used below is this
            ' table.
            dares.Fill(ds, "ACCOUNT")
            Dim count As Integer
            count = ds.Tables(0).Rows.Count
            Dim i As Int32
            For i = 0 To count - 1 Step 1
                ' ToString turns a DBNull AccountName into an empty entry instead of raising an
                ' error.
                txtln.Items.Add(ds.Tables(0).Rows(i)(0).ToString)
            Next
        Catch ex As Exception
            ' On a failure the message is shown and the list keeps whatever items were added
            ' before the error.
            MsgBox(ex.Message)
        End Try
        ' Runs whether or not the account load failed.
        db.Close()
    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    ''' <summary>
    ''' Only changes cell values in the grid. Nothing is written to the database until Button3
    ''' processes the ticked rows.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' Ticks the Select cell in every grid row, ready for a bulk delete.
            For Each row As DataGridViewRow In (DataGridView1.Rows)
                ' Setting cell 0 to True is what Button3 and Button1 test for, so after this every
                ' listed row is treated as selected.
                row.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Bulk delete. For each ticked row it writes a RECYCLEBIN entry, copies the whole row into
    ''' INVOICE_HOME, and then deletes the matching INVOICE rows, all on one open connection. The
    ''' grid is then rebound to the full list.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            db = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & _
                          ";User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim command, command3 As OleDb.OleDbCommand
            command = New OleDb.OleDbCommand()
            command3 = New OleDb.OleDbCommand()
            ' The row created here is replaced by each row of the grid as the loop runs.
            Dim row As New DataGridViewRow()
            For Each row In (DataGridView1.Rows)
                ' A never-ticked check-box cell holds Nothing, which compares as not True, so the
                ' row is skipped. The Select column is cell 0, so table column k is cell k+1.
                If row.Cells(0).Value = True Then
                    ' The recycle-bin entry is written before the INVOICE delete. There is no
                    ' transaction, so rows handled before an exception stay changed.
                    command3 = New OleDb.OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    ' Prefixing "" turns Nothing or DBNull cell values into an empty string, so a
                    ' parameter is never null.
                    command3.Parameters.AddWithValue("?", "" & row.Cells(2).Value)
                    ' Source records the text of Label_title at the time of the delete.
                    command3.Parameters.AddWithValue("?", Label_title.Text)
                    ' DeleteDate is stored as text in the current culture's short date format.
                    command3.Parameters.AddWithValue("?", Today.Date.ToShortDateString)
                    command3.ExecuteNonQuery()
                    ' The copy uses the same 21 column names as the grid's cells 1 to 21. If
                    ' INVOICE's column order changes, the values land in the wrong INVOICE_HOME
                    ' columns.
                    command3 = New OleDb.OleDbCommand("insert into INVOICE_HOME(Orderno,Accown,Accname,Acccode,Orderda,Status,Industry,Phone,Mob,Fax,Email,Website,Billadd,Billzip,Shipadd,Shipzip,Item,Unitprice,Qty,Taxrate,Subtotal) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
                    ' Cells 1 to 21 supply the 21 listed columns in order.
                    For n As Integer = 1 To 21
                        command3.Parameters.AddWithValue("?", "" & row.Cells(n).Value)
                    Next
                    command3.ExecuteNonQuery()
                    ' Deletes every INVOICE row whose Orderno and Accname match the ticked row,
                    ' not just one.
                    command = New OleDb.OleDbCommand("delete from INVOICE where Orderno = ? and Accname = ?", db)
                    ' Following the cell k+1 rule, Orderno (table column 0) is cell 1 and Accname
                    ' (table column 2) is cell 3.
                    command.Parameters.AddWithValue("?", "" & row.Cells(1).Value)
                    command.Parameters.AddWithValue("?", "" & row.Cells(3).Value)
                    command.ExecuteNonQuery()
                End If
            Next
            ' Closes the shared connection once all ticked rows are done. Loading the new list
            ' goes through obj instead of db.
            db.Close()
            str = "select * from INVOICE  "
            ' Rebinds to the full INVOICE list by table index, whatever view was showing before.
            ds2 = obj.returndataset(str)
            ' Binds by table index, while ComboBox5 binds by the name "data". Both refer to the
            ' table obj.returndataset returns.
            DataGridView1.DataSource = ds2.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing an already closed connection raises no error, so this second close also
            ' covers the path where an exception skipped the one above.
            db.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Opens the single ticked invoice for editing. It counts the ticks, reads the matching INVOICE
    ''' rows by Orderno and Accname, and fills a new salesorder form from the reader.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        db = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & _
                        ";User Id=;Password=;")
        Try

            Dim k, j As Integer
            k = 0
            ' AllowUserToAddRows is turned off when a view is chosen, so RowCount covers only data
            ' rows and no blank new-row line.
            For j = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(j).Cells(0).Value = True Then
                    k = k + 1
                End If
            Next
            ' Editing needs exactly one ticked row. Zero ticks also shows this message.
            If k = 1 Then
                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If
                Dim com As OleDb.OleDbCommand
                com = New OleDb.OleDbCommand()
                Dim row As New DataGridViewRow()
                ' Every row is scanned even after the match. Because exactly one row is ticked,
                ' the body runs once.
                For Each row In (DataGridView1.Rows)
                    If row.Cells(0).Value = True Then
                        com = New OleDb.OleDbCommand("select * from INVOICE where  Orderno= ? and Accname = ?", db)
                        ' Uses the same cell-to-column mapping as Button3: cell 1 is Orderno and
                        ' cell 3 is Accname.
                        com.Parameters.AddWithValue("?", "" & row.Cells(1).Value)
                        com.Parameters.AddWithValue("?", "" & row.Cells(3).Value)
                        Dim reader As OleDb.OleDbDataReader
                        ' The reader holds the connection until it is closed further down, and
                        ' that happens before the loop reaches another row.
                        reader = com.ExecuteReader
                        ' A new salesorder replaces the global invoice1 even if one is already
                        ' open. ComboBox_new's Sales Orders entry then brings forward this new
                        ' instance.
                        invoice1 = New salesorder()
                        invoice1.Location = New Point(0, 0)
                        invoice1.Height = 520
                        invoice1.Width = 826
                        invoice1.ShowInTaskbar = False
                        invoice1.Show()
                        invoice1.StartPosition = FormStartPosition.Manual
                        invoice1.Padding = New Padding(0, 0, 0, 0)
                        invoice1.TopMost = True
                        invoice1.MdiParent = parent_form
                        invoice1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        invoice1.Visible = True
                        invoice1.BringToFront()
                        ' If several rows share Orderno and Accname, each overwrites the fields,
                        ' so the last one read wins.
                        While (reader.Read)
                            ' Reader columns 0..20 follow the INVOICE column order used in the
                            ' inserts, so that order must not change.
                            invoice1.Txtono.Text = reader.Item(0).ToString
                            invoice1.txtaccowner.Text = reader.Item(1).ToString
                            invoice1.txtaccname.Text = reader.Item(2).ToString
                            invoice1.txtacccode.Text = reader.Item(3).ToString
                            ' The date column arrives as the value's ToString, so its text follows
                            ' the current culture's date format.
                            invoice1.Dateorder.Text = reader.Item(4).ToString

                            invoice1.Cmbstatus.Text = reader.Item(5).ToString
                            invoice1.cmbindu.Text = reader.Item(6).ToString
                            invoice1.txtphone.Text = reader.Item(7).ToString
                            invoice1.txtmob.Text = reader.Item(8).ToString
                            invoice1.txtfax.Text = reader.Item(9).ToString
                            invoice1.txtemail.Text = reader.Item(10).ToString
                            invoice1.txtweb.Text = reader.Item(11).ToString
                            invoice1.Txtbilladd.Text = reader.Item(12).ToString
                            invoice1.Txtbillzip.Text = reader.Item(13).ToString
                            invoice1.Txtshipadd.Text = reader.Item(14).ToString
                            invoice1.Txtshipzip.Text = reader.Item(15).ToString
                            invoice1.Txtitem.Text = reader.Item(16).ToString
                            invoice1.Txtupri.Text = reader.Item(17).ToString
                            invoice1.Txtqty.Text = reader.Item(18).ToString
                            invoice1.Txttax.Text = reader.Item(19).ToString
                            invoice1.Txttotal.Text = reader.Item(20).ToString

                        End While
                        ' If an exception is raised while reading, this line is skipped and the
                        ' reader is left open. The Finally block still closes db.
                        reader.Close()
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

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Returns to the entry view: hides the grid with print and export, and refreshes the next
        ' number.
        Panel_grid.Visible = False
        Button9.Visible = False
        Button4.Visible = False
        getdata()
    End Sub

    ''' <summary>
    ''' Both views set str to the full INVOICE select and show the edit, print and export buttons.
    ''' Index 0 binds the "data" table directly. Index 1 binds a DataView that hides all but the
    ''' last three rows.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        DataGridView1.Visible = True
        Panel_grid.Visible = True
        If ComboBox5.SelectedIndex = 0 Then
            Button1.Visible = True
            Button9.Visible = True
            Button4.Visible = True
            Label2.Text = "All Invoices"
            str = "select * from  INVOICE "
            ds2 = obj.returndataset(str)
            ' The grid is bound before its settings change, so the settings apply to the rows now
            ' showing.
            DataGridView1.DataSource = ds2.Tables("data")
            DataGridView1.AllowUserToDeleteRows = True
            DataGridView1.AllowUserToAddRows = False
            DataGridView1.AutoResizeRows()
            DataGridView1.AllowUserToResizeColumns = True
            ' The grid takes the form's current width.
            DataGridView1.Width = Width
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DataGridView1.ForeColor = Color.Black
            DataGridView1.MultiSelect = True
            DataGridView1.RowHeadersVisible = False
            Panel_grid.Visible = True
        Else
            If ComboBox5.SelectedIndex = 1 Then
                ' row is the loop index for the deletions below, not a grid row.
                Dim row As Integer
                Button1.Visible = True
                Button9.Visible = True
                Button4.Visible = True
                Label2.Text = "Last 3 Invoices"
                str = "select * from  INVOICE "
                ds2 = obj.returndataset(str)
                DataGridView1.AllowUserToDeleteRows = True
                DataGridView1.AllowUserToAddRows = False
                DataGridView1.AutoResizeRows()
                DataGridView1.AllowUserToResizeColumns = True
                DataGridView1.Width = Width
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView1.ForeColor = Color.Black
                DataGridView1.MultiSelect = True
                DataGridView1.RowHeadersVisible = False
                Panel_grid.Visible = True
                ' The dataset from obj.returndataset must contain a table named "data". Both views
                ' bind by that name.
                Dim rowcount As Int32 = ds2.Tables("data").Rows.Count()
                ' An empty filter and empty sort keep the query's own order. Listing only
                ' CurrentRows makes rows marked deleted drop out of the view.
                Dim myView As New DataView(ds2.Tables("data"), "", "", DataViewRowState.CurrentRows)
                If (rowcount > 3) Then
                    ' Keeps only the last three rows in the order the query returned them.
                    ' Deletion runs from index rowcount-4 down to 0. For example, 10 rows deletes
                    ' indices 6..0 and leaves rows 7, 8 and 9. Deleted rows are only marked in
                    ' ds2, and the CurrentRows view hides them. Nothing here writes the deletions
                    ' back to the database.
                    For row = rowcount - 4 To 0 Step -1
                        myView.Table.Rows(row).Delete()
                    Next
                End If
                ' The grid shows the view, so Button1 and Button3 see only the three remaining
                ' rows while this view is chosen.
                DataGridView1.DataSource = myView
            End If
        End If
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        ' Uses image pair 27/26 from lead_hom.ImageList1.
        Button6.BackgroundImage = lead_hom.ImageList1.Images.Item(27)
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = lead_hom.ImageList1.Images.Item(26)
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        ' Uses image pair 9/8. Button1 below uses 11/10 from the same list.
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
        ' Label7 takes its hover image from index 3 and returns to index 2.
        Label7.BackgroundImage = lead_hom.ImageList1.Images.Item(3)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackgroundImage = lead_hom.ImageList1.Images.Item(2)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Attaching PrintDocument1 first lets the dialog edit that document's printer settings.
        ' Nothing in this handler depends on the button the user presses.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Each click starts a new Excel application through COM and stores it in xlapp, which is
        ' declared outside this file. Earlier Excel instances stay as they were.
        xlapp = New Excel.ApplicationClass()
        xlBook = xlapp.Workbooks.Add()
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        ' Minimizes the main window so the maximized Excel window is in front.
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized
        ' The title goes in cell B2 with the chosen view's text in quotes.
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....INVOICE LIST...._" & "'" & ComboBox5.Text & "'"
        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter
        db = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb" & _
       ";User Id=;Password=;")
        ' Re-runs whatever query str last held, not the rows the grid shows. After "Last 3
        ' Invoices", str is still the full select, so the last three rows are kept here.
        da = New OleDb.OleDbDataAdapter(str, db)
        ' The table name joins "INVOICE" and the combo text. Everything below reads Tables(0), so
        ' the exact name does not matter.
        da.Fill(ds, "INVOICE" & ComboBox5.Text & "")
        ' Cuts the export table to the same last three rows the grid shows for index 1, working on
        ' the freshly filled table rather than on ds2.
        If ComboBox5.SelectedIndex = 1 Then obj.lastthree(ds.Tables(0))
        ' Headers go on worksheet row 4 and data starts at row 5, with Excel's 1-based columns.
        ' For example, 3 rows × 2 columns fills A4:B4 with names and A5:B7 with values. An empty
        ' result skips the loop, so not even the header row is written.
        For i As Integer = 5 To ds.Tables(0).Rows.Count + 4
            For j As Integer = 1 To ds.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5)(j - 1).ToString
            Next
            ' Fill has already closed db. Closing it again on every row has no further effect.
            db.Close()
        Next
        ' CreateDirectory does nothing when the folder already exists, so repeated exports are
        ' fine.
        System.IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory & "\Excel_Reports")
        System.IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory & "\Excel_Reports\disposition")
        xlBook.SaveAs(IO.Directory.GetCurrentDirectory & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")
    End Sub

    Private Sub txtph_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtph.KeyPress
        ' A True result from numericonly discards the key, so it never reaches txtph.
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub


    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        ' Button9 takes its images from parent_form.ImageList1, not lead_hom's.
        Button9.BackgroundImage = parent_form.ImageList1.Images.Item(13)
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Button9.BackgroundImage = parent_form.ImageList1.Images.Item(12)
    End Sub

    ''' <summary>
    ''' Timer1 is enabled at 1000 ms, so the read-only invoice number is re-read from INVOICE every
    ''' second.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick replaces db with a new, unopened connection and rewrites txtfn. A number typed
        ' into txtfn lasts at most until the next tick.
        getdata()
    End Sub
End Class
