' Runs the lead screen of an MDI application against the Access file welvibex.mdb through Jet OLE
' DB. It adds leads to the LEAD table, lists leads in two grids, deletes flagged leads into
' RECYCLEBIN, opens edit and creation forms, and writes query results to Excel workbooks. Most
' handlers build a fresh connection from the current working directory and store it in the shared
' db field. The shared str field carries the last list query to the Button13 export, and ds2 holds
' the last list result for the grids. Grid actions treat cell 0 of a row as its selection flag and
' read other cells by fixed index.
Imports System.Data.OleDb
Imports System.IO.Directory

Imports System.Drawing.Printing
Imports System.IO

Public Class Lead_Home
    ''' <summary>
    ''' Shared OleDb connection. Most handlers assign a fresh connection to welvibex.mdb before use.
    ''' Button3_Click, Label4_Click and Label3_Click_1 instead open whatever connection an earlier
    ''' handler left here, and Lead_Home_Load sets the first one.
    ''' </summary>
    Dim db As New OleDbConnection()
    Dim dbserver As New SqlClient.SqlConnection
    ''' <summary>
    ''' Adapter for getdata's ordered LEAD read; getdata replaces it on every call.
    ''' </summary>
    Dim da1 As New OleDbDataAdapter
    Dim objCommand As New OleDbCommand
    Dim objDataAdapter As New OleDbDataAdapter
    Dim objDataTable As New DataTable
    ''' <summary>
    ''' Receives the CampaignName rows in Lead_Home_Load under the table name CAMPAIGN, and those
    ''' rows become the txtmail choices.
    ''' </summary>
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    ''' <summary>
    ''' Result set shared by the list handlers. Each reload replaces it with what obj.returndataset
    ''' returns. The grids bind its table named "data", except Button4_Click, which binds its first
    ''' table. Button5_Click_1 clears the columns of that first table.
    ''' </summary>
    Dim ds2 As New DataSet
    Dim da3 As New OleDbDataAdapter
    Dim ds3 As New DataSet
    Dim da5 As New OleDbDataAdapter
    Dim ds5 As New DataSet
    Dim com1 As New OleDbCommand
    Dim dr As OleDbDataReader
    Dim adp1 As New OleDbCommand
    Dim com As New OleDbCommand
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim str_password As String
    ''' <summary>
    ''' SQL of the most recent list load. Button13_Click runs whatever query is stored here, so its
    ''' export follows the last view loaded by cmblead, ComboBox3, ComboBox1 or Button4_Click.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Helper whose returndataset receives SQL text and hands back the DataSet put into ds2. Its
    ''' lastthree is applied to the export table in Button1_Click_2.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    Dim dt As New DataTable
    ''' <summary>
    ''' Workbook of the latest Excel export; each export handler replaces it with a new workbook in
    ''' a new Excel instance.
    ''' </summary>
    Dim xlBook As Excel.Workbook


    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts with the entry panel, both list panels and the export and print buttons hidden. It
    ''' then puts the next lead number into txtfn through getdata and loads every CampaignName from
    ''' CAMPAIGN into the txtmail drop-down. A failure in the campaign read shows its message and
    ''' the form still loads.
    ''' </summary>
    Private Sub Lead_Home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel3.Visible = False
        Panel4.Visible = False
        Panel_grid.Visible = False
        Button10.Visible = False
        Button1.Visible = False
        Button11.Visible = False
        Button13.Visible = False
        Button9.Visible = False
        Button12.Visible = False
        getdata()
        ' This writes to the global lead_hom form rather than Me, copying the account-name text of
        ' the global new_Compaign_Home form into its campaign box.
        lead_hom.txtmail.Text = new_Compaign_Home.Txtaccname.Text
        Try
            ' The database path is built from the process's current directory at this moment, so a
            ' different working directory makes this and every later handler open a different
            ' file.
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim da As OleDbDataAdapter
            da = New OleDbDataAdapter
            adp1 = New OleDbCommand("select CampaignName from CAMPAIGNHOME", db)
            da = New OleDbDataAdapter("select CampaignName from CAMPAIGN", db)
            ' The connection is already open, so Fill leaves it open. The Close after the Try
            ' block releases it whether or not the read failed.
            da.Fill(ds1, "CAMPAIGN")
            Dim co As Integer
            co = ds1.Tables(0).Rows.Count
            Dim i As Integer
            ' Adds one item per row in table order; with an empty CAMPAIGN table the loop runs
            ' zero times and txtmail offers no choices.
            For i = 0 To co - 1

                Me.txtmail.Items.Add(ds1.Tables(0).Rows(i).Item(0).ToString())
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        db.Close()


    End Sub
    ''' <summary>
    ''' Stops the global lead_hom timer so its getdata ticks pause. It then either brings a visible
    ''' import form forward or builds a new one as a borderless 815 by 500 MDI child of parent_form
    ''' at (2,2). The Visible test reads the global, so that global must already hold a form
    ''' instance.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        lead_hom.Timer1.Enabled = False
        If importlead_form.Visible Then
            importlead_form.BringToFront()
        Else
            importlead_form = New importlead()
            importlead_form.Location = New Point(2, 2)
            importlead_form.Height = 500
            importlead_form.Width = 815
            importlead_form.MdiParent = parent_form
            importlead_form.ShowInTaskbar = False

            importlead_form.Show()
            importlead_form.StartPosition = FormStartPosition.Manual
            importlead_form.FormBorderStyle = FormBorderStyle.None
            importlead_form.Padding = New Padding(0, 0, 0, 0)

            importlead_form.TopMost = True
        End If
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Saves the entry panel as a new LEAD row. All five boxes must be non-empty; otherwise each
    ''' blank one turns red, each filled one turns white, the panel opens with focus on txtfn and
    ''' nothing is written. A lead number already present in LEAD also stops the save.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim cmd As New OleDbCommand
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        ' Or evaluates all five tests; a box holding only spaces counts as filled.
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
            Panel4.Visible = True
            txtfn.Focus()
        Else

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim da As OleDbDataAdapter
            da = New OleDbDataAdapter
            ' Reads the whole LEAD table only to look for a duplicate lead number.
            da = New OleDbDataAdapter("select * from LEAD", db)
            Dim ds As New DataSet
            da.Fill(ds)
            BindingContext(ds).Position = 1


            Dim k As Integer
            k = Me.BindingContext(ds).Count

            If ds.Tables(0).Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To ds.Tables(0).Rows.Count - 1

                    ' Compares the number in txtfn with the first column of each row. The first
                    ' match shows the message and returns before any insert.
                    If (txtfn.Text = ds.Tables(0).Rows(i).Item(0)) Then
                        MessageBox.Show("This Leadno  already exists, use a different Leadno.", "Message", MessageBoxButtons.OK)
                        txtfn.Focus()
                        Return
                    End If
                Next
            End If
            Me.BindingContext(ds).Position = Me.BindingContext(ds).Count
            Dim currRow As Integer
            currRow = ds.Tables(0).Rows.Count
            currRow = currRow + 1
            Dim cmd1 As New OleDbCommand
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If


            ' Positional ? parameters bind in the order they are added: txtfn to LeadNo, txtln to
            ' LastName, txtcom to Company, txtph to LeadStatus and txtmail to campaign.
            cmd = New OleDbCommand("insert into LEAD(LeadNo,LastName,Company,LeadStatus,campaign) values(?,?,?,?,?)", db)
            cmd.Parameters.AddWithValue("?", txtfn.Text)
            cmd.Parameters.AddWithValue("?", txtln.Text)
            cmd.Parameters.AddWithValue("?", txtcom.Text)
            cmd.Parameters.AddWithValue("?", txtph.Text)
            cmd.Parameters.AddWithValue("?", txtmail.Text)
            cmd.ExecuteNonQuery()
            Panel4.Visible = False

            MessageBox.Show("Data successfully saved", "Message")
            ' txtfn is left out of the clearing because getdata below overwrites it with the next
            ' lead number.
            txtln.Text = ""
            txtcom.Text = ""
            txtph.Text = ""
            txtmail.Text = ""
            txtfn.BackColor = Color.White
            txtln.BackColor = Color.White
            txtcom.BackColor = Color.White
            txtph.BackColor = Color.White
            txtmail.BackColor = Color.White

            ' Recomputes txtfn from the table that now holds the new row, so right after saving
            ' lead 41 the box shows 42.
            getdata()

            db.Close()
        End If
    End Sub
    ''' <summary>
    ''' Shows Panel3 with DataGridView2 filling it and loads a LEAD column set through
    ''' obj.returndataset. Index 0 lists number, owner, names, title and source and reveals the
    ''' Button9 export. Index 1 lists names, company, revenue, source, status and country and
    ''' reveals the Button12 export. Any other index shows the panel without a new query.
    ''' </summary>
    Private Sub cmblead_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmblead.SelectedIndexChanged

        DataGridView1.Visible = False
        Panel_grid.Visible = False
        Panel3.Visible = True
        Panel3.Location = New Drawing.Point(0, 68)
        Panel3.Size = New System.Drawing.Size(823, 436)
        DataGridView2.Location = New Drawing.Point(1, 50)
        DataGridView2.Size = New System.Drawing.Size(820, 380)
        DataGridView2.Visible = True

        ' Assigned before the branch so both cases open this connection; the listed rows
        ' themselves come from obj.returndataset.
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")


        If Cmblead.SelectedIndex = 0 Then
            Try
                Button9.Visible = True
                Button11.Visible = True
                db.Open()
                Me.Label4.Text = "Lead No."

                str = ""


                ' This text also lands in the shared str, so a later Button13 export repeats this
                ' query.
                str = "select LeadNo,LeadOwner,FirstName,LastName,Title,LeadSource  from LEAD "
                ds2 = obj.returndataset(str)
                ds2.Reset()

                ds2.Clear()
                ds2 = obj.returndataset(str)
                ' Tables("data") yields Nothing when the returned set has no table of that name,
                ' which leaves the grid empty rather than throwing.
                DataGridView2.DataSource = ds2.Tables("data")
                Button2.Visible = True
                Button3.Visible = True
                DataGridView1.AllowUserToDeleteRows = True
                DataGridView1.AllowUserToAddRows = False
                DataGridView1.AutoResizeRows()
                DataGridView1.AllowUserToResizeColumns = True
                ' Matches the grid width to the form's current width.
                DataGridView1.Width = Width
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView1.ForeColor = Color.Black
                DataGridView1.MultiSelect = True

                DataGridView1.RowHeadersVisible = False

            Catch ex As Exception
                ' On failure the message is shown and the connection closed; the success path
                ' leaves it open until another handler replaces db.
                MsgBox(ex.Message)
                db.Close()

            End Try
        ElseIf Cmblead.SelectedIndex = 1 Then
            Try
                Button11.Visible = True
                Button12.Visible = True
                db.Open()
                Me.Label4.Text = "Lead Name"

                str = ""


                ' Same flow as index 0 with a different column list. The Button12 export repeats
                ' this column list in its own query.
                str = "select FirstName,LastName,Company,AnnualRevenue,LeadSource,LeadStatus,Country  from LEAD "
                ds2 = obj.returndataset(str)
                ds2.Clear()
                ds2.Reset()

                ds2 = obj.returndataset(str)
                DataGridView2.DataSource = ds2.Tables("data")
                Button2.Visible = True
                Button3.Visible = True
                DataGridView1.AllowUserToDeleteRows = True
                DataGridView1.AllowUserToAddRows = False
                DataGridView1.AutoResizeRows()
                DataGridView1.AllowUserToResizeColumns = True
                DataGridView1.Width = Width
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView1.ForeColor = Color.Black
                DataGridView1.MultiSelect = True

                DataGridView1.RowHeadersVisible = False


            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Writes the next lead number into txtfn, using the LEAD table sorted by LeadNo. It runs on
    ''' load, after each save, from Label7_Click and on every Timer1 tick.
    ''' </summary>
    Sub getdata()

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        Dim ds As New DataSet
        da1 = New OleDbDataAdapter("select * from LEAD order by LeadNo", db)

        ' Fill opens the closed connection for the read and closes it again, so no explicit Open
        ' or Close is needed here.
        da1.Fill(ds, "LEAD")
        Dim z As Integer

        z = ds.Tables(0).Rows.Count
        ' An empty table makes the first lead number 1; the Integer converts to the text "1".
        If z = 0 Then
            txtfn.Text = 1

        Else

            ' The next lead number is the first column of the last returned row plus one. For
            ' example, if the last LeadNo is 41, the box shows 42. The rows come in LeadNo order, so
            ' the last is the highest. A value that does not parse as an integer throws here, and
            ' nothing in this method catches it.
            txtfn.Text = (Integer.Parse(ds.Tables(0).Rows((z - 1)).Item(0)) + 1).ToString

        End If

    End Sub
    ''' <summary>
    ''' Shows DataGridView1 in the lower panel. Index 0 also loads campaign names into ComboBox1 and
    ''' lists every LEAD row. Index 1 lists only the last three LEAD rows. Any other index only
    ''' shows the panel.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        Panel_grid.Visible = True
        DataGridView1.Visible = True
        If ComboBox3.SelectedIndex = 0 Then
            Try

                ' The adapter opens and closes this connection itself during Fill.
                objCommand = New OleDbCommand("select CampaignName from CAMPAIGN", db)
                objDataAdapter = New OleDbDataAdapter
                objDataAdapter.SelectCommand = objCommand

                'fill a new DataTable with the campaign names
                objDataTable = New DataTable
                objDataAdapter.Fill(objDataTable)
                'then attach the DataTable as the ComboBox1 data source, as well as its DisplayMember
                Me.ComboBox1.DisplayMember = "CampaignName"
                Me.ComboBox1.DataSource = objDataTable

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            'puting all the fields in the datagrid
            Button13.Visible = True
            Button11.Visible = True
            Panel_grid.Visible = True
            DataGridView1.Visible = True
            Me.Label11.Text = "All Leads"
            str = ""
            ' The shared str now holds this query, so the Button13 export reads the same rows.
            str = "select * from LEAD"

            ' Clear and Reset empty the previous set before the new query's result replaces it in
            ' ds2; on the first run they act on the empty DataSet the field started with.
            ds2.Clear()
            ds2.Reset()
            ds2 = obj.returndataset(str)
            DataGridView1.DataSource = ds2.Tables("data")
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
            db.Close()
        ElseIf ComboBox3.SelectedIndex = 1 Then
            ' Button1 exports the three rows shown.
            Button1.Visible = True
            Button11.Visible = True
            Try
                Panel_grid.Visible = True
                DataGridView1.Visible = True
                Me.Label11.Text = "Last 3 Leads"
                str = "select * from LEAD"
                ds2.Clear()
                ds2.Reset()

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
                ' n counts every row returned, before any is marked deleted.
                Dim n As Integer = ds2.Tables("data").Rows.Count

                ' The view shows CurrentRows only, so rows marked deleted below drop out of the
                ' grid while staying in the table.
                Dim vueTable2 As New DataView(ds2.Tables("data"), "", "", DataViewRowState.CurrentRows)
                ' Marks all but the last three rows deleted. With n = 5, k runs 1 then 0, so rows
                ' 0 and 1 go and rows 2, 3 and 4 stay. Going downward keeps the lower indexes
                ' valid even when a delete removes a row outright. With three or fewer rows
                ' nothing is deleted.
                If n > 3 Then
                    For k As Integer = n - 4 To 0 Step -1
                        vueTable2.Table.Rows(k).Delete()
                    Next
                End If
                ' Binding the view, not the table, is what limits the grid to the remaining rows.
                DataGridView1.DataSource = vueTable2

            Catch ex As Exception
                MsgBox(ex.Message)

            End Try


        End If

    End Sub



    ''' <summary>
    ''' Removes the grid's current row from DataGridView1 only, leaving the database unchanged. Any
    ''' error, including having no current row, is swallowed by the empty Catch.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            Dim intcount, introwcount, intcheckcount As Integer
            Dim dgvrowsel As New DataGridViewRow
            introwcount = 0
            introwcount = DataGridView1.SelectedRows.Count

            dgvrowsel = DataGridView1.CurrentRow

            DataGridView1.Rows.Remove(dgvrowsel)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' For each row whose cell 0 is True, deletes LEAD rows matching cells 3 and 4 as first and
    ''' last name, then removes that row from the grid. The connection used is whatever db held
    ''' last.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim cmd As New OleDbCommand

            Dim dgvrow As New DataGridViewRow
            For Each dgvrow In DataGridView1.Rows
                If dgvrow.Cells(0).Value = True Then
                    cmd = New OleDbCommand("delete from lead where FisrtName = ? and LastName = ?", db)
                    ' Appending an empty string turns a missing cell value into an empty-string
                    ' parameter instead of Nothing.
                    cmd.Parameters.AddWithValue("?", dgvrow.Cells(3).Value & "")
                    cmd.Parameters.AddWithValue("?", dgvrow.Cells(4).Value & "")
                    cmd.ExecuteNonQuery()
                    DataGridView1.Rows.Remove(dgvrow)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Sets cell 0 of every grid row to True so that every row counts as flagged for the delete,
    ''' edit and view actions.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim dgvrow As New DataGridViewRow
            For Each dgvrow In DataGridView1.Rows
                dgvrow.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel_grid.Visible = False

    End Sub

    ''' <summary>
    ''' Any click on cell content toggles the current row's Select box.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            Dim dgvrowsel As DataGridViewRow = DataGridView1.CurrentRow
            ' An empty cell compares as not True, so the first click sets it to True, and a True
            ' cell becomes False. Example: Nothing gives True, then True gives False.
            dgvrowsel.Cells(0).Value = Not (dgvrowsel.Cells(0).Value = True)
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub


    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter
    End Sub

    ''' <summary>
    ''' Hides the lead grid and shows Button6 and GroupBox4 again.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel_grid.Visible = False
        Button6.Visible = True
        GroupBox4.Visible = True
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ds2.Tables(0).Columns.Clear()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' hideall also hides the global lead_hom form, so this screen disappears before the search
        ' form opens.
        hideall()
        parent_form.BringToFront()
        ' Search always opens a new Search_quarodor instance after every global form is hidden.
        new_search = New Search_quarodor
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
        new_search.FormBorderStyle = FormBorderStyle.None
    End Sub
    ''' <summary>
    ''' Hides each listed global form. Every one of them must already hold a form instance, since
    ''' Hide on Nothing throws. The function returns no value, so its Integer result is 0.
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
    ''' Opens the creation form chosen by index 0 to 10 as a borderless MDI child of parent_form at
    ''' (0,0), mostly 826 by 520. A visible form is brought forward; otherwise a new instance
    ''' replaces the global. The Visible test needs each global to hold an instance already.
    ''' </summary>
    Private Sub ComboBox_new_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged
        If Me.ComboBox_new.SelectedIndex = 0 Then
            If prod.Visible Then
                prod.BringToFront()
            Else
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
                prod.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 1 Then
            If newcomp.Visible Then
                newcomp.BringToFront()
            Else
                ' The campaign form is the existing newcomp instance, created anew only once closed.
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
                newcomp.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 2 Then
            If lead_form.Visible Then
                lead_form.BringToFront()
            Else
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
                lead_form.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 3 Then
            If task1.Visible Then
                task1.BringToFront()
            Else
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
                task1.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 4 Then
            ' This choice resets acglobal to 0 and builds a new account form every time, with no
            ' visibility check.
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
            New_Account_form.FormBorderStyle = FormBorderStyle.None

        ElseIf Me.ComboBox_new.SelectedIndex = 5 Then
            If New_contact.Visible Then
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
                New_contact.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 6 Then
            If new_opportunity.Visible Then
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
                new_opportunity.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 7 Then
            If New_contract.Visible Then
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
                New_contract.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 8 Then
            If invoice1.Visible Then
                invoice1.BringToFront()
            Else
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
                invoice1.FormBorderStyle = FormBorderStyle.None
            End If


        ElseIf Me.ComboBox_new.SelectedIndex = 9 Then
            If solu.Visible Then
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
                solu.FormBorderStyle = FormBorderStyle.None
            End If

        ElseIf Me.ComboBox_new.SelectedIndex = 10 Then
            If New_document1.Visible Then
                ' Also hides the global New_product1 form when the document form is already
                ' visible.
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

                New_document1.MdiParent = parent_form
                New_document1.Padding = New Padding(0, 0, 0, 0)
                New_document1.TopMost = True

                New_document1.FormBorderStyle = FormBorderStyle.None
            End If


        End If
    End Sub

    ''' <summary>
    ''' For each row whose cell 0 is True, reads LEAD rows matching cells 3 and 4 as first and last
    ''' name. It copies columns 0 through 21 of each match into the global lead_form boxes. When
    ''' several rows match, the last one read is what stays in the boxes.
    ''' </summary>
    Private Sub Label3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim cmd As New OleDbCommand

            Dim dgvrow As New DataGridViewRow
            Dim dr As OleDbDataReader
            For Each dgvrow In DataGridView1.Rows
                If dgvrow.Cells(0).Value = True Then
                    cmd = New OleDbCommand("select * from lead where FisrtName = ? and LastName = ?", db)
                    cmd.Parameters.AddWithValue("?", dgvrow.Cells(3).Value & "")
                    cmd.Parameters.AddWithValue("?", dgvrow.Cells(4).Value & "")
                    dr = cmd.ExecuteReader
                    ' Setting index 1 runs ComboBox_new_SelectedIndexChanged, which shows or
                    ' raises the global newcomp form.
                    ComboBox_new.SelectedIndex = 1
                    While dr.Read

                        ' Fields are read by position, so the LEAD table's column order decides
                        ' which box gets which value; a row with fewer than 22 columns throws.
                        lead_form.txtld.Text = dr(0).ToString
                        lead_form.txtlo.Text = dr(1).ToString
                        lead_form.txtfn.Text = dr(2).ToString
                        lead_form.txtln.Text = dr(3).ToString
                        lead_form.txtcomp.Text = dr(4).ToString
                        lead_form.txttitle.Text = dr(5).ToString
                        lead_form.cmbind.Text = dr(6).ToString
                        lead_form.txtar.Text = dr(7).ToString
                        lead_form.txtnoe.Text = dr(8).ToString
                        lead_form.cmbls.Text = dr(9).ToString
                        lead_form.cmblst.Text = dr(10).ToString

                        lead_form.txtph.Text = dr(11).ToString
                        lead_form.txtmob.Text = dr(12).ToString

                        lead_form.txtfax.Text = dr(13).ToString


                        lead_form.txtmail.Text = dr(14).ToString

                        lead_form.txtws.Text = dr(15).ToString
                        lead_form.cmbrat.Text = dr(16).ToString
                        lead_form.txtstreet.Text = dr(17).ToString

                        lead_form.txtcity.Text = dr(18).ToString
                        lead_form.txtsp.Text = dr(19).ToString
                        lead_form.txtzc.Text = dr(20).ToString
                        lead_form.txtcountry.Text = dr(21).ToString

                    End While

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Flags every grid row by setting its cell 0 to True, which selects all rows for the delete
    ''' and edit buttons.
    ''' </summary>
    Private Sub Label_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.Click
        Try
            Dim dgvrow As New DataGridViewRow

            For Each dgvrow In DataGridView1.Rows
                dgvrow.Cells(0).Value = True
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every flagged lead. For each row with cell 0 True it logs cell 3, the screen title
    ''' and today's date in RECYCLEBIN. It then deletes the LEAD row whose LeadNo equals cell 1.
    ''' Afterward all leads are reloaded into DataGridView1.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' The local adp1 hides the field of the same name inside this method.
            Dim cmd, adp1 As New OleDbCommand

            Dim dgvrow As New DataGridViewRow

            For Each dgvrow In DataGridView1.Rows

                If dgvrow.Cells(0).Value = True Then

                    adp1 = New OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    adp1.Parameters.AddWithValue("?", dgvrow.Cells(3).Value & "")
                    adp1.Parameters.AddWithValue("?", Me.Label_title.Text)
                    ' ToShortDateString formats with the current culture, so the stored text
                    ' depends on regional settings.
                    adp1.Parameters.AddWithValue("?", Today.Date.ToShortDateString)

                    adp1.ExecuteNonQuery()
                    ' The bin entry is written before the delete. A failed delete therefore leaves
                    ' its bin row in place, and the Catch ends the loop there.
                    cmd = New OleDbCommand("delete from LEAD where LeadNo = ?", db)
                    cmd.Parameters.AddWithValue("?", dgvrow.Cells(1).Value & "")
                    cmd.ExecuteNonQuery()

                End If
            Next
            db.Close()

            ' Reloading str with the whole table also makes a later Button13 export cover every
            ' lead.
            str = "select * from LEAD  "


            ds2 = obj.returndataset(str)

            ' Binds the first table of the result rather than looking it up by the name "data".
            DataGridView1.DataSource = ds2.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens one lead for editing. It counts rows whose cell 0 is True. Exactly one opens a new
    ''' Leadkalps form filled from the LEAD row whose LeadNo equals cell 1 and whose LastName equals
    ''' cell 4. Zero or several flagged rows only show a message.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            Dim cmd As OleDbCommand

            Dim dr As OleDbDataReader
            Dim d As Integer = 0
            ' Example: three checked rows give d = 3, so the edit is refused.
            For count As Integer = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(count).Cells(0).Value = True Then

                    d = d + 1
                End If
            Next
            If d = 1 Then

                ' db is the connection left by an earlier handler; Lead_Home_Load assigns one, so
                ' a connection string is in place by now.
                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If

                cmd = New OleDbCommand

                Dim dgvrow As New DataGridViewRow
                For Each dgvrow In DataGridView1.Rows
                    If dgvrow.Cells(0).Value = True Then

                        cmd = New OleDbCommand("select * from LEAD where LeadNo = ? and LastName = ?", db)
                        cmd.Parameters.AddWithValue("?", dgvrow.Cells(1).Value & "")
                        cmd.Parameters.AddWithValue("?", dgvrow.Cells(4).Value & "")
                        dr = cmd.ExecuteReader
                        ' A new form is made on every edit, replacing whatever the global
                        ' lead_form held.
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
                        lead_form.FormBorderStyle = FormBorderStyle.None
                        lead_form.Visible = True
                        lead_form.BringToFront()

                        ' Columns are read by position 0 to 21, so LEAD's column order decides
                        ' each box. If the lookup finds no row, the form opens empty.
                        While dr.Read
                            lead_form.txtld.Text = dr(0).ToString
                            lead_form.txtlo.Text = dr(1).ToString
                            lead_form.txtfn.Text = dr(2).ToString
                            lead_form.txtln.Text = dr(3).ToString
                            lead_form.txtcomp.Text = dr(4).ToString
                            lead_form.txttitle.Text = dr(5).ToString
                            lead_form.cmbind.Text = dr(6).ToString
                            lead_form.txtar.Text = dr(7).ToString
                            lead_form.txtnoe.Text = dr(8).ToString
                            lead_form.cmbls.Text = dr(9).ToString
                            lead_form.cmblst.Text = dr(10).ToString

                            lead_form.txtph.Text = dr(11).ToString
                            lead_form.txtmob.Text = dr(12).ToString

                            lead_form.txtfax.Text = dr(13).ToString


                            lead_form.txtmail.Text = dr(14).ToString

                            lead_form.txtws.Text = dr(15).ToString
                            lead_form.cmbrat.Text = dr(16).ToString
                            lead_form.txtstreet.Text = dr(17).ToString

                            lead_form.txtcity.Text = dr(18).ToString
                            lead_form.txtsp.Text = dr(19).ToString
                            lead_form.txtzc.Text = dr(20).ToString
                            lead_form.txtcountry.Text = dr(21).ToString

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
    ''' Closes the lower grid, hides its export and print buttons, and refreshes the next lead
    ''' number in txtfn.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Panel_grid.Visible = False
        Button1.Visible = False
        Button11.Visible = False
        Button13.Visible = False
        getdata()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel_grid.Visible = False
        Button6.Visible = True
        GroupBox4.Visible = True
        Button11.Visible = False
        Button13.Visible = False
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ds2.Tables(0).Columns.Clear()
    End Sub

    ''' <summary>
    ''' Each MouseEnter and MouseLeave pair here swaps between two images of this form's ImageList1,
    ''' with the hover image one index above the normal one. The pairs are 27 and 26 here, 9 and 8
    ''' for Button4, 11 and 10 for Button3, 3 and 2 for Label7, 13 and 12 for Button6, 21 and 20 for
    ''' Button7, and 23 and 22 for Button2.
    ''' </summary>
    Private Sub Label_select_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_select.MouseEnter
        Me.Label_select.BackgroundImage = Me.ImageList1.Images(27)
    End Sub
    Private Sub Label_select_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_select.MouseLeave
        Me.Label_select.BackgroundImage = Me.ImageList1.Images(26)
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Me.Button4.BackgroundImage = Me.ImageList1.Images(9)
    End Sub
    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Me.Button4.BackgroundImage = Me.ImageList1.Images(8)
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Me.Button3.BackgroundImage = Me.ImageList1.Images(11)
    End Sub
    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Me.Button3.BackgroundImage = Me.ImageList1.Images(10)
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Me.Label7.BackgroundImage = Me.ImageList1.Images(3)
    End Sub
    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Me.Label7.BackgroundImage = Me.ImageList1.Images(2)
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Me.Button6.BackgroundImage = Me.ImageList1.Images(13)
    End Sub
    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Me.Button6.BackgroundImage = Me.ImageList1.Images(12)
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Me.Button7.BackgroundImage = Me.ImageList1.Images(21)
    End Sub
    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Me.Button7.BackgroundImage = Me.ImageList1.Images(20)
    End Sub


    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Me.Button2.BackgroundImage = Me.ImageList1.Images(23)
    End Sub
    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Me.Button2.BackgroundImage = Me.ImageList1.Images(22)
    End Sub

    ''' <summary>
    ''' Exports the ComboBox3 view to a new, visible, maximized Excel workbook, with the title in
    ''' B2, column names in row 4 and data from row 5, then saves it under
    ''' Excel_Reports\disposition.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' xlapp is a shared global; each export starts another Excel instance through COM interop
        ' and leaves it open for the user.
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add()
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        ' The main window is minimized and parent_form sent back so the Excel window comes to the
        ' front.
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()

        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....LEAD LIST...._'" & Me.ComboBox3.Text & "'"

        '***** to put the quiry in the dataset ******
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        db.Open()
        da = New OleDbDataAdapter("select * from LEAD  ", db)

        ' This export reads the whole LEAD table and keeps the last three leads when the screen
        ' shows only those.
        da.Fill(ds, "LEAD" & Me.ComboBox3.Text & "")
        ' For index 0 lastthree is skipped, so every LEAD row is exported. The table name given to
        ' Fill includes the ComboBox3 text, but the loop reads Tables(0), so that name does not
        ' change the output.
        If ComboBox3.SelectedIndex = 1 Then obj.lastthree(ds.Tables(0))

        '***** to get the dataset into the worksheet*****
        For i As Integer = 5 To ds.Tables(0).Rows.Count + 4
            ' Row r of the table goes to sheet row r + 5, and the header row is written once
            ' during the first pass. Example: three rows fill sheet rows 5, 6 and 7 under headers
            ' in row 4. An empty table writes neither headers nor data.
            For j As Integer = 1 To ds.Tables(0).Columns.Count

                If i = 5 Then


                    ' Column j - 1 of the table maps to sheet column j because Excel cells count
                    ' from 1.
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString


                End If

                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5).Item(j - 1).ToString

            Next
            ' Close runs on each outer pass; closing an already closed OleDbConnection does
            ' nothing.
            db.Close()
        Next

        ' CreateDirectory does nothing when the folder exists, so these calls only make sure the
        ' save path is there.
        Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports")
        Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports\disposition")

        xlBook.SaveAs(Directory.GetCurrentDirectory() + "\Excel_Reports\disposition\disposition@" + Date.Now.Hour.ToString + "_" + Date.Now.Minute.ToString + "_" + Date.Now.Second.ToString + ".xls")
    End Sub


    ''' <summary>
    ''' Binds PrintDocument1 to the dialog, so the printer the user picks is written into that
    ''' document's settings.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        PrintDialog1.Document = PrintDocument1

        PrintDialog1.ShowDialog()
    End Sub
    ''' <summary>
    ''' Exports whatever query the shared str holds, as set by the last list load. It uses the same
    ''' title, header and row layout as the other exports, with the title text taken from Cmblead.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' to write the data directly to the excel
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add()
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()

        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....Lead LIST...._'" & Me.Cmblead.Text & "'"

        '***** to put the quiry in the dataset ******
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        db.Open()
        ' str must already hold SQL. Button13 is shown only by ComboBox3 index 0, which sets it,
        ' though later list loads can change it again.
        da = New OleDbDataAdapter(str, db)

        da.Fill(ds, "LEADHOME" & Me.Cmblead.Text & "")

        '***** to get the dataset into the worksheet*****
        For i As Integer = 5 To ds.Tables(0).Rows.Count + 4
            For j As Integer = 1 To ds.Tables(0).Columns.Count

                If i = 5 Then


                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString


                End If

                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5).Item(j - 1).ToString

            Next
            db.Close()
        Next

        Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports")
        Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports\disposition")

        xlBook.SaveAs(Directory.GetCurrentDirectory() + "\Excel_Reports\disposition\disposition@" + Date.Now.Hour.ToString + "_" + Date.Now.Minute.ToString + "_" + Date.Now.Second.ToString + ".xls")
    End Sub


    ''' <summary>
    ''' These hover pairs use parent_form's ImageList1 instead of this form's: 13 and 12 for
    ''' Button11, 15 and 14 for Button13.
    ''' </summary>
    Private Sub Button11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseEnter
        Me.Button11.BackgroundImage = parent_form.ImageList1.Images(13)
    End Sub
    Private Sub Button11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.MouseLeave
        Me.Button11.BackgroundImage = parent_form.ImageList1.Images(12)
    End Sub

    Private Sub Button13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.MouseEnter
        Me.Button13.BackgroundImage = parent_form.ImageList1.Images(15)
    End Sub

    Private Sub Button13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.MouseLeave
        Me.Button13.BackgroundImage = parent_form.ImageList1.Images(14)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

    End Sub


    ''' <summary>
    ''' Closes the upper list panel and hides the export and print buttons that cmblead revealed.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Panel3.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button12.Visible = False
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The report grid lets go of the first table in ds2 before that table's columns are
        ' removed, so the grid is left empty (Mono's grid would still paint the old columns).
        ' Before any view or report has loaded, ds2 has no tables and this line throws. No handler
        ' catches it.
        DataGridView2.DataSource = Nothing
        ds2.Tables(0).Columns.Clear()
    End Sub

    ''' <summary>
    ''' Exports the cmblead index 0 column set. It runs its own query with the same columns rather
    ''' than reading str, so later list loads do not change its output.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add()
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()

        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....LEAD LIST...._'" & Me.Cmblead.Text & "'"

        '***** to put the quiry in the dataset ******
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        db.Open()
        da = New OleDbDataAdapter("select LeadNo,LeadOwner,FirstName,LastName,Title,LeadSource from LEAD  ", db)

        da.Fill(ds, "LEAD" & Me.Cmblead.Text & "")

        '***** to get the dataset into the worksheet*****
        For i As Integer = 5 To ds.Tables(0).Rows.Count + 4
            For j As Integer = 1 To ds.Tables(0).Columns.Count

                If i = 5 Then


                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString


                End If

                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5).Item(j - 1).ToString

            Next
            db.Close()
        Next

        Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports")
        Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports\disposition")

        xlBook.SaveAs(Directory.GetCurrentDirectory() + "\Excel_Reports\disposition\disposition@" + Date.Now.Hour.ToString + "_" + Date.Now.Minute.ToString + "_" + Date.Now.Second.ToString + ".xls")
    End Sub

    ''' <summary>
    ''' Exports the cmblead index 1 column set with its own query, in the same sheet layout and
    ''' under the same file-name scheme.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        xlapp = New Excel.ApplicationClass

        xlBook = xlapp.Workbooks.Add()
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()

        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....LEAD LIST...._'" & Me.Cmblead.Text & "'"

        '***** to put the quiry in the dataset ******
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        db.Open()
        da = New OleDbDataAdapter("select FirstName,LastName,Company,AnnualRevenue,LeadSource,LeadStatus,Country from LEAD  ", db)

        da.Fill(ds, "LEAD" & Me.Cmblead.Text & "")

        '***** to get the dataset into the worksheet*****
        For i As Integer = 5 To ds.Tables(0).Rows.Count + 4
            For j As Integer = 1 To ds.Tables(0).Columns.Count

                If i = 5 Then


                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString


                End If

                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5).Item(j - 1).ToString

            Next
            db.Close()
        Next

        Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports")
        Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory & "\Excel_Reports\disposition")

        xlBook.SaveAs(Directory.GetCurrentDirectory() + "\Excel_Reports\disposition\disposition@" + Date.Now.Hour.ToString + "_" + Date.Now.Minute.ToString + "_" + Date.Now.Second.ToString + ".xls")
    End Sub

    ''' <summary>
    ''' Keeps txtfn on the next lead number while the timer runs; Button6_Click disables the global
    ''' lead_hom timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        getdata()
    End Sub

    ''' <summary>
    ''' Shows the leads of the chosen campaign from a table named lead_ followed by the campaign
    ''' name. The list is trimmed to its last three rows, as in ComboBox3 index 1.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Try
            Panel_grid.Visible = True
            DataGridView1.Visible = True

            Label11.Text = "campaign wise Leads"
            ' Removing ] keeps the name inside the bracket quoting: a campaign named Spring]A
            ' queries [lead_SpringA].
            str = "select * from  [lead_" & Me.ComboBox1.Text.Replace("]", "") & "] "
            ds2.Clear()
            ds2.Reset()

            ' This query also stays in str, so a later Button13 export reads the same campaign
            ' table.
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
            Dim n As Integer = ds2.Tables("data").Rows.Count

            Dim vueTable2 As New DataView(ds2.Tables("data"), "", "", DataViewRowState.CurrentRows)
            ' Same trim as in ComboBox3: with n = 4, k takes only the value 0, so row 0 goes and
            ' rows 1 to 3 stay.
            If n > 3 Then
                For k As Integer = n - 4 To 0 Step -1
                    vueTable2.Table.Rows(k).Delete()
                Next
            End If

            DataGridView1.DataSource = vueTable2

        Catch ex As Exception
            ' Every failure, including a campaign with no lead_ table, ends here with this one
            ' fixed message.
            MsgBox("No data exist...Please Choose another campaign..")

        End Try
    End Sub
End Class
