' Drives the opportunities screen: an entry panel that inserts rows into the OPPORTUNITY table of
' a local Access database, a view grid (DataGridView1) and a report grid (DataGridView2) that list
' those rows, and delete, edit, print and Excel export buttons. Load and getdata put the next
' opportunity number in Txtfname and fill the account list, and Button4 checks five fields,
' inserts a row and calls getdata again. The view and report combos load a query into the shared
' ds2 and leave its text in str, and the Excel exports rerun whatever str holds. Delete and edit
' act on rows whose first grid cell is True, and edit opens the entry form through ComboBox_new
' index 6, which opens other forms as borderless top-most MDI children of parent_form.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient
Public Class opportunityhome
    Inherits System.windows.Forms.Form

    ''' <summary>
    ''' Shared Jet connection. Nearly every handler replaces it with a new connection to
    ''' welvibex.mdb in the process's current working directory, so the database path follows that
    ''' directory at the moment of the call, not the executable's folder.
    ''' </summary>
    Dim db As OleDbConnection = New OleDbConnection
    Dim dbserver As SqlConnection = New SqlConnection
    ''' <summary>
    ''' Rebuilt by getdata on each call to read OPPORTUNITY ordered by Oppno.
    ''' </summary>
    Dim da1 As OleDbDataAdapter = New OleDbDataAdapter
    Dim ds1 As DataSet = New DataSet

    Dim da2 As OleDbDataAdapter = New OleDbDataAdapter
    ''' <summary>
    ''' Holds the data last loaded for either grid. The view and report handlers, the delete button
    ''' and the Button1 and Button7 clear handlers all read or replace it, so it is always whichever
    ''' set was loaded most recently.
    ''' </summary>
    Dim ds2 As DataSet = New DataSet

    Dim da3 As OleDbDataAdapter = New OleDbDataAdapter
    Dim ds3 As DataSet = New DataSet

    Dim da5 As OleDbDataAdapter = New OleDbDataAdapter
    Dim ds5 As DataSet = New DataSet

    Dim com1 As OleDbCommand = New OleDbCommand
    Dim com As OleDbCommand = New OleDbCommand
    Dim count1 As Integer
    Dim trial_ver As Boolean
    ''' <summary>
    ''' Insert command that Button4 rebuilds for each opportunity it saves.
    ''' </summary>
    Dim comclient As OleDbCommand = New OleDbCommand
    Private conn As SqlClient.SqlConnection = New SqlClient.SqlConnection
    Private comm As SqlClient.SqlCommand = New SqlClient.SqlCommand
    Private conn1 As SqlClient.SqlConnection = New SqlClient.SqlConnection
    Private comm1 As SqlClient.SqlCommand = New SqlClient.SqlCommand
    Private adp As SqlClient.SqlDataAdapter = New SqlDataAdapter
    Private ds As DataSet = New DataSet
    ''' <summary>
    ''' Workbook made by the most recent Excel export; each export replaces it.
    ''' </summary>
    Dim xlBook As Excel.Workbook
    Private Sub opportunityhome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Txtfname gets the proposed next number before the panels are arranged. GroupBox4 stays
        ' visible, while the grids, the report panel and the export and print buttons stay hidden
        ' until a view or report is chosen.
        getdata()
        Panel5.Visible = False

        GroupBox4.Visible = True
        DataGridView1.Visible = False
        DataGridView2.Visible = False
        Panel_grid.Visible = False
        Button8.Visible = True
        Button9.Visible = False
        Button10.Visible = False
        Button1.Visible = False
        Panel_rept.Visible = False
        Button5.Visible = False
        Button11.Visible = False
        ' Copies the account name from account_form into the txtphone box of the opport form,
        ' which is a different form from this one and has its own txtphone.
        opport.txtphone.Text = account_form.Txtaccname.Text

        Try

            ' The Jet 4.0 OLE DB provider is 32-bit only, so the process must run as 32-bit to
            ' open the .mdb file.
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            Dim da As OleDbDataAdapter = New OleDbDataAdapter
            ' These locals shadow the class fields com and ds for the rest of this method.
            Dim com As OleDbCommand = New OleDbCommand
            Dim ds As DataSet = New DataSet
            Dim i As Integer
            Dim j As Integer

            ds.Clear()
            ' txtphone is the account picker whose text Button4 saves as AccName, so its items are
            ' rebuilt from the ACCOUNT table here.
            txtphone.Items.Clear()
            com = New OleDbCommand("select AccountName from ACCOUNT", db)

            da = New OleDbDataAdapter("select AccountName from ACCOUNT", db)
            da.Fill(ds, "ACCOUNT")
            j = ds.Tables(0).Rows.Count

            ' Adds one item per ACCOUNT row, in the order the table returns them. With no accounts
            ' the loop runs zero times and the list stays empty.
            For i = 0 To j - 1
                txtphone.Items.Add(ds.Tables(0).Rows(i).Item(0).ToString)
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs after the Try whether or not the load failed. Closing a connection that never
        ' opened does nothing.
        db.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reads the whole opportunity table from SQL Server into a DataSet local to the Try.
        ' Nothing on the form is updated, and the method has no Handles clause.
        Try

            ' Network Library DBMSSOCN selects TCP/IP for this connection.
            Dim myConn As System.Data.SqlClient.SqlConnection = New SqlClient.SqlConnection("Data Source=203.0.113.10,1433;Initial Catalog=sales_db;User Id=sales_user;pwd=<password>;Network Library=DBMSSOCN")

            myConn.Open()
            adp = New SqlClient.SqlDataAdapter("select * from opportunity", myConn)
            Dim ds As DataSet = New DataSet()
            ' myConn is already open, so Fill uses it as is and leaves it open afterwards.
            adp.Fill(ds, "opportunity")
        Catch ex As System.Exception
            MsgBox(ex.Message)
        Finally

            ' conn1 is the class field, a different connection object from myConn.
            conn1.Close()

        End Try
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Builds a new opportunity form on each click rather than reusing the shared
        ' new_opportunity instance that ComboBox_new works with.
        Dim new_sales As opportunity = New opportunity
        new_sales.Show()
    End Sub
    Public Sub getdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        Dim ds As DataSet = New DataSet
        da1 = New OleDbDataAdapter("select * from OPPORTUNITY order by Oppno", db)
        ' Fill opens the closed connection itself and closes it again, so db is never opened
        ' explicitly here.
        da1.Fill(ds, "OPPORTUNITY")

        Dim i As Integer
        ' The next number comes from the first column of the last row in Oppno order. With rows
        ' numbered 1, 2 and 7, the last value is 7 and Txtfname shows 8, and an empty table gives
        ' 1. If that value is not a whole number, Integer.Parse throws, and with no Try here the
        ' exception reaches the caller.
        i = ds.Tables(0).Rows.Count
        If i = 0 Then
            Txtfname.Text = 1
        Else
            Txtfname.Text = (Integer.Parse(CStr(ds.Tables(0).Rows(i - 1).Item(0))) + 1).ToString
        End If

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        ' The insert below shows what each box holds: Txtfname is Oppno, Txtlname is OpprtName,
        ' Txtacc is Closedate, txtphone is AccName and Txtemail is Stage. All five must be
        ' non-empty before anything is saved.
        Dim bvalidate As Boolean = (Txtfname.Text = "" Or Txtlname.Text = "" Or Txtacc.Text = "" Or txtphone.Text = "" Or Txtemail.Text = "")

        If bvalidate = True Then

            ' Each empty box turns red and each filled box turns white, so filling one box and
            ' saving again clears its red mark. On this path Panel5 appears and nothing is
            ' written.
            If Txtfname.Text = "" Then
                Txtfname.BackColor = Color.Red
            Else
                Txtfname.BackColor = Color.White
            End If
            If Txtlname.Text = "" Then
                Txtlname.BackColor = Color.Red
            Else
                Txtlname.BackColor = Color.White
            End If
            If Txtacc.Text = "" Then
                Txtacc.BackColor = Color.Red
            Else
                Txtacc.BackColor = Color.White
            End If
            If txtphone.Text = "" Then
                txtphone.BackColor = Color.Red
            Else
                txtphone.BackColor = Color.White
            End If
            If Txtemail.Text = "" Then
                Txtemail.BackColor = Color.Red
            Else
                Txtemail.BackColor = Color.White
            End If

            Panel5.Visible = True
            Txtfname.Focus()

        Else
            ' Opened explicitly because ExecuteNonQuery, unlike Fill, needs an open connection.
            If db.State = ConnectionState.Closed Then

                db.Open()
            End If


            Dim da As OleDbDataAdapter = New OleDbDataAdapter
            da = New OleDbDataAdapter("select * from OPPORTUNITY", db)
            Dim ds As DataSet = New DataSet
            ' Loads every opportunity only to compare the entered number with existing ones.
            da.Fill(ds)
            'validation for unique name
            Dim i, pos, rows As Integer

            Me.BindingContext(ds).Position = 1
            pos = Me.BindingContext(ds).Count

            If ds.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' Compares the typed number with the first column of each row. The first row
                    ' that matches stops the save before any insert.
                    bvalidate = (Txtfname.Text = ds.Tables(0).Rows(i).Item(0))
                    If bvalidate = True Then
                        MessageBox.Show("This Opportunityno  already exists, use a different Opportunityno.", "Message", MessageBoxButtons.OK)
                        Txtfname.Focus()
                        Exit Sub
                    End If
                Next
            End If
            Me.BindingContext(ds).Position = Me.BindingContext(ds).Count
            rows = ds.Tables(0).Rows.Count
            rows = rows + 1

            ' This local shadows the class field com.
            Dim com As OleDbCommand = New OleDbCommand
            If db.State = ConnectionState.Closed Then

                db.Open()
            End If
            ' OleDb binds the ? placeholders by position and ignores the @ names, so the
            ' AddWithValue calls must stay in the same order as the column list.
            comclient = New OleDbCommand("insert into OPPORTUNITY(Oppno,OpprtName,Closedate,AccName,Stage) values(?,?,?,?,?)", db)
            comclient.Parameters.AddWithValue("@Oppno", Txtfname.Text)
            comclient.Parameters.AddWithValue("@OpprtName", Txtlname.Text)
            ' Closedate is passed as the box's text, a string parameter, not a parsed date.
            comclient.Parameters.AddWithValue("@Closedate", Txtacc.Text)
            comclient.Parameters.AddWithValue("@AccName", txtphone.Text)
            comclient.Parameters.AddWithValue("@Stage", Txtemail.Text)
            comclient.ExecuteNonQuery()

            Panel5.Visible = False
            MessageBox.Show("Data successfully saved", "Message")
            ' Txtfname is left alone because getdata below overwrites it with the next number.
            Txtlname.Text = ""
            Txtacc.Text = ""
            txtphone.Text = ""
            Txtemail.Text = ""
            Txtfname.BackColor = Color.White
            Txtlname.BackColor = Color.White
            Txtacc.BackColor = Color.White
            txtphone.BackColor = Color.White
            Txtemail.BackColor = Color.White
            ' Proposes the next number from the table, which now includes the new row: after
            ' saving 8, Txtfname shows 9.
            getdata()
            db.Close()

        End If
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Dim dgr As DataGridViewRow = New DataGridViewRow
            For Each dgr In DataGridView1.rows
                ' Removes only rows whose first cell is True, and only from the grid; no database
                ' row is touched.
                If dgr.Cells(0).Value = True Then
                    DataGridView1.rows.Remove(dgr)

                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Any content click toggles the current row's Select box.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim dr As DataGridViewRow = DataGridView1.CurrentRow
        ' An unset cell holds Nothing, which does not compare equal to True. The first click
        ' therefore sets the cell to True, and the next click sets it back to False.
        dr.Cells(0).Value = Not (dr.Cells(0).Value = True)

    End Sub

    Private Sub Label_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim dgr As DataGridViewRow
            ' Ticks the first cell of every row, the same as Button6 does.
            For Each dgr In DataGridView1.rows

                dgr.Cells(0).Value = True

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupBox4.Visible = True
        Panel_grid.Visible = False


    End Sub

    Private Sub Cmbopprtunity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmbopprtunity.SelectedIndexChanged
        ' Switches from the view grid to the report grid: the view panel and its buttons are
        ' hidden before the report panel is enlarged.
        DataGridView1.Visible = False
        Panel_grid.Visible = False
        Panel1.Visible = False
        Button8.Visible = False
        Button9.Visible = False

        ' Sets the report panel to 819 by 430 from y 68 to cover the work area, with DataGridView2
        ' placed below a 50-pixel header. Button9 shrinks it back to a 54-pixel strip at y 469.
        Panel_rept.Location = New Point(0, 68)
        Panel_rept.Size = New Size(819, 430)

        DataGridView2.Location = New Point(0, 50)
        DataGridView2.Size = New Size(818, 378)

        DataGridView2.Visible = True
        Panel_rept.Visible = True

        ' Each branch opens this connection, but the rows come from obj.returndataset. The grid
        ' binds the returned table named data; if there is no such table, DataSource becomes
        ' Nothing and the grid is empty.
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")

        If Cmbopprtunity.SelectedIndex = 0 Then

            Try
                Button11.Visible = True
                Button1.Visible = True
                db.Open()
                Label1.Text = "Opportunity No."
                ' str keeps this query after the handler returns, and Button11 reruns it for its
                ' export.
                str = ""
                str = "select *  from OPPORTUNITY "
                ds2.Reset()
                ds2.Clear()

                ds2 = obj.returndataset(str)

                ' The first result loses its columns and the query runs again, so the grid binds
                ' the second result.
                ds2.Tables(0).Columns.Clear()
                ds2 = obj.returndataset(str)
                DataGridView2.DataSource = ds2.Tables("data")
                Button8.Visible = True
                Button9.Visible = True
                Panel_rept.Visible = True
                DataGridView2.RowHeadersVisible = False
                Panel_grid.Visible = True

                ' Report 0 allows a blank new-row line in DataGridView2; report 1 leaves that
                ' setting as it was.
                DataGridView2.AllowUserToAddRows = True
                DataGridView2.AutoResizeRows()
                DataGridView2.ForeColor = Color.Black
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try
        ElseIf Cmbopprtunity.SelectedIndex = 1 Then
            Try
                ' Report 1 lists seven named columns, and Button5 is the export button shown for
                ' it.
                Button5.Visible = True
                Button1.Visible = True
                db.Open()
                Label1.Text = "Opportunity Name"
                Panel_rept.Visible = True
                str = ""
                str = "select OPPORTUNITY.opprtname,OPPORTUNITY.accname, OPPORTUNITY.opprtown, OPPORTUNITY.type, OPPORTUNITY.leadso, OPPORTUNITY.quantity, OPPORTUNITY.amount  from OPPORTUNITY "
                ds2.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)

                ds2.Tables(0).Columns.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)
                DataGridView2.DataSource = ds2.Tables("data")
                Button8.Visible = True
                Button9.Visible = True
                DataGridView2.RowHeadersVisible = False
                Panel_grid.Visible = True
                DataGridView2.AutoResizeRows()
                DataGridView2.ForeColor = Color.Black
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try
        End If
        ' Closes whichever connection db holds now. A branch that failed has already closed it,
        ' and closing a closed connection does nothing.
        db.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Has no Handles clause. Button9_Click, which is wired to Button9, does the same reset and
        ' also hides the report panel.
        Panel_rept.Location = New Point(-6, 469)
        Panel_rept.Size = New Size(825, 54)
        Button8.Visible = False
        Button9.Visible = False
        Panel_grid.Visible = False
        Panel1.Visible = True
        Cmbopprtunity.Text = "Select"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ds2.Tables(0).Columns.Clear()
        Button8.Visible = True
        Button9.Visible = True
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        DataGridView1.Visible = True

        ' Index 0 shows all opportunities, index 1 the last three and index 2 six chosen columns.
        ' Each branch leaves its query in str for Button10's export.
        If ComboBox5.SelectedIndex = 0 Then
            Button10.Visible = True
            Button1.Visible = True
            Label2.Text = "All opportunities"
            str = "select * from  OPPORTUNITY "

            ds2 = obj.returndataset(str)
            DataGridView1.DataSource = ds2.Tables("data")
            DataGridView1.AllowUserToDeleteRows = True
            ' Deleting and multi-select are allowed but adding rows is not. The grid then has no
            ' blank new-row line, so RowCount equals the loaded rows, which Button2_Click_1's
            ' count relies on.
            DataGridView1.AllowUserToAddRows = False
            DataGridView1.AutoResizeRows()
            DataGridView1.AllowUserToResizeColumns = True
            DataGridView1.Width = Me.Width
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DataGridView1.ForeColor = Color.Black
            DataGridView1.MultiSelect = True
            DataGridView1.RowHeadersVisible = False
            Panel_grid.Visible = True


        ElseIf ComboBox5.SelectedIndex = 1 Then
            Try
                Button10.Visible = True
                Button1.Visible = True
                Label2.Text = "Last 3 Opportunities"
                str = ""
                str = "select *  from OPPORTUNITY"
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
                Dim rows As Integer
                ' Counted from the freshly loaded table, before any row is deleted.
                rows = ds2.Tables("data").Rows.Count

                ' The view shows current rows only, so rows deleted below drop out of it.
                Dim dvTabels As New DataView(ds2.Tables("data"), "", "", DataViewRowState.CurrentRows)

                ' Deletes from index rows-4 down to 0, so the last three rows remain: with 5 rows,
                ' indices 1 and then 0 are deleted and rows 2, 3 and 4 stay. Walking downward
                ' means no removal can shift an index still to be visited. With 3 rows or fewer
                ' nothing is deleted.
                If rows > 3 Then
                    For i As Integer = rows - 4 To 0 Step -1
                        dvTabels.Table.Rows(i).Delete()
                    Next
                End If
                ' Binding to the view rather than the table is what hides the deleted rows from
                ' the grid.
                DataGridView1.DataSource = dvTabels
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try

        ElseIf ComboBox5.SelectedIndex = 2 Then
            str = ""
            ' With the check column at cell 0, cells 1, 3 and 4 are the first, third and fourth
            ' query columns: here Oppno, OpprtName and AccName, the cells that delete and edit
            ' read.
            str = "select Oppno,OpprTown,OpprtName,AccName,Type,LeadSo from  OPPORTUNITY  "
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
            Panel_grid.Visible = True
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Hides the shared forms first so the search form is the only one shown over parent_form.
        hideall()
        parent_form.BringToFront()
        new_search = New Search_quarodor
        new_search.Show()
        ' Sized 825 by 523 at the top-left corner of its parent, with the border and padding
        ' removed.
        new_search.Location = New Point(0, 0)
        new_search.Height = 523
        new_search.Width = 825
        new_search.ShowInTaskbar = False
        new_search.Show()
        new_search.StartPosition = FormStartPosition.Manual
        new_search.Padding = New Padding(0, 0, 0, 0)
        new_search.TopMost = True
        ' The search form is attached to parent_form as an MDI child only after it is shown, the
        ' same order the ComboBox_new branches use.
        new_search.MdiParent = parent_form
        new_search.FormBorderStyle = windows.Forms.FormBorderStyle.None
    End Sub
    Public Function hideall() As Integer
        ' Hides each shared form without closing it, so later Visible checks in ComboBox_new read
        ' False. On those checks every entry except index 1 builds a new instance. The Integer
        ' result is never assigned, so callers get 0.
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
        Document_home.Hide()
        prod.Hide()
        doc.Hide()
    End Function

    Private Sub ComboBox_new_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged

        ' Each index opens one kind of form. If its shared instance is visible it is brought
        ' forward; otherwise a new one is built, sized about 826 by 520, shown, then made a
        ' borderless top-most MDI child of parent_form. Index 6 is the form that Button2_Click_1
        ' fills for editing.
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
                prod.Padding = New Padding(0, 0, 0, 0)
                prod.TopMost = True
                prod.MdiParent = parent_form
                prod.FormBorderStyle = windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 1 Then
            ' This branch reuses the existing newcomp instance, and makes a new one only once closed.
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
                newcomp.FormBorderStyle = windows.Forms.FormBorderStyle.None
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
                lead_form.Padding = New Padding(0, 0, 0, 0)
                lead_form.TopMost = True
                lead_form.MdiParent = parent_form
                lead_form.FormBorderStyle = windows.Forms.FormBorderStyle.None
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
                task1.Padding = New Padding(0, 0, 0, 0)
                task1.TopMost = True
                task1.MdiParent = parent_form
                task1.FormBorderStyle = windows.Forms.FormBorderStyle.None
            End If

        ElseIf ComboBox_new.SelectedIndex = 4 Then
            ' Index 4 always builds a new New_Account without checking visibility, after setting
            ' acglobal to 0.
            acglobal = 0
            New_Account_form = New New_Account
            New_Account_form.Location = New Point(0, 0)
            New_Account_form.Height = 520
            New_Account_form.Width = 826
            New_Account_form.ShowInTaskbar = False
            New_Account_form.Show()
            New_Account_form.StartPosition = FormStartPosition.Manual
            New_Account_form.Padding = New Padding(0, 0, 0, 0)
            New_Account_form.TopMost = True
            New_Account_form.MdiParent = parent_form
            New_Account_form.FormBorderStyle = windows.Forms.FormBorderStyle.None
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
                New_contact.Padding = New Padding(0, 0, 0, 0)
                New_contact.TopMost = True
                New_contact.MdiParent = parent_form
                New_contact.FormBorderStyle = windows.Forms.FormBorderStyle.None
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
                new_opportunity.Padding = New Padding(0, 0, 0, 0)
                new_opportunity.TopMost = True
                new_opportunity.MdiParent = parent_form
                new_opportunity.FormBorderStyle = windows.Forms.FormBorderStyle.None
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
                New_contract.Padding = New Padding(0, 0, 0, 0)
                New_contract.TopMost = True
                New_contract.MdiParent = parent_form
                New_contract.FormBorderStyle = windows.Forms.FormBorderStyle.None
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
                invoice1.Padding = New Padding(0, 0, 0, 0)
                invoice1.TopMost = True
                invoice1.MdiParent = parent_form
                invoice1.FormBorderStyle = windows.Forms.FormBorderStyle.None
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
                solu.Padding = New Padding(0, 0, 0, 0)
                solu.TopMost = True
                solu.MdiParent = parent_form
                solu.FormBorderStyle = windows.Forms.FormBorderStyle.None

            End If
        ElseIf ComboBox_new.SelectedIndex = 10 Then

            If New_document1.Visible = True Then
                ' When the document form is already visible, New_product1 is hidden before the
                ' document form comes forward.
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
                New_document1.Padding = New Padding(0, 0, 0, 0)
                New_document1.TopMost = True
                New_document1.FormBorderStyle = windows.Forms.FormBorderStyle.None
            End If
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Try

            Dim dgr As DataGridViewRow

            ' Ticks every row's first cell, so a following Button3 click deletes them all.
            For Each dgr In DataGridView1.rows
                dgr.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")

            If db.State = ConnectionState.Closed Then

                db.Open()
            End If
            ' These locals shadow the class fields com and com1; each ticked row gets new
            ' commands.
            Dim com As OleDbCommand = New OleDbCommand
            Dim com1 As OleDbCommand = New OleDbCommand
            Dim dr As DataGridViewRow = New DataGridViewRow

            ' A row counts as ticked only when its first cell is True; a cell holding Nothing or
            ' False is skipped.
            For Each dr In DataGridView1.rows
                If dr.Cells(0).Value = True Then
                    ''delete record
                    com1 = New OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    com1.Parameters.AddWithValue("@Name", Convert.ToString(dr.Cells(3).Value))
                    com1.Parameters.AddWithValue("@Source", Label_title.Text)
                    com1.Parameters.AddWithValue("@DeleteDate", Today.Date.ToShortDateString)
                    com1.ExecuteNonQuery()

                    ' The row is matched on number and account together; cell n holds query column
                    ' n-1 because the check column sits at 0.
                    com = New OleDbCommand("delete from OPPORTUNITY where Oppno = ? and AccName = ?", db)
                    com.Parameters.AddWithValue("@Oppno", Convert.ToString(dr.Cells(1).Value))
                    com.Parameters.AddWithValue("@AccName", Convert.ToString(dr.Cells(4).Value))
                    com.ExecuteNonQuery()

                End If
            Next
            db.Close()

            ' After the deletes the grid always returns to the full list, whichever view was
            ' chosen, and binds Tables(0) of the new set.
            str = "select * from OPPORTUNITY  "
            ds2 = obj.returndataset(str)
            DataGridView1.DataSource = ds2.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        GroupBox4.Visible = True
        Panel_grid.Visible = False
        Button10.Visible = False
        Button1.Visible = False
        ' Recomputes the proposed number, because rows may have been added or deleted since it was
        ' last shown.
        getdata()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Shrinks the report panel back to the bottom strip and hides it, brings the view panel
        ' back, and sets the report combo's text to Select.
        Panel_rept.Location = New Point(-6, 469)
        Panel_rept.Size = New Size(825, 54)
        Panel_rept.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Panel_grid.Visible = False
        Panel1.Visible = True
        Cmbopprtunity.Text = "Select"
        Button5.Visible = False
        Button1.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The report grid lets go of ds2's first table, which the last view or report bound to, and
        ' the table loses its columns, so the grid is left empty.
        ' Before anything is loaded ds2 has no table, so this throws, and it is not inside a Try.
        DataGridView2.DataSource = Nothing
        ds2.Tables(0).Columns.Clear()
        Button8.Visible = True
        Button9.Visible = True
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        ' Hover images come in pairs from lead_hom's image list: enter uses the higher index and
        ' leave uses the one below it. The other hover handlers follow the same pattern.
        Button6.BackgroundImage = lead_hom.ImageList1.Images.Item(27)
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = lead_hom.ImageList1.Images.Item(26)
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Button3.BackgroundImage = lead_hom.ImageList1.Images.Item(9)
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackgroundImage = lead_hom.ImageList1.Images.Item(8)
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim count1 As Integer = 0
            Dim i As Integer
            ' Counts the ticked rows, and editing goes ahead only when exactly one is ticked; with
            ' none or with two, the handler ends at the message below.
            For i = 0 To DataGridView1.RowCount - 1
                If DataGridView1.rows(i).Cells(0).Value = True Then
                    count1 = count1 + 1
                End If
            Next

            If count1 = 1 Then
                db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
                ' Opened explicitly because ExecuteReader needs an open connection.
                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If

                Dim com As OleDbCommand = New OleDbCommand
                Dim dr As DataGridViewRow = New DataGridViewRow

                For Each dr In DataGridView1.rows
                    If dr.Cells(0).Value = True Then
                        ' The ticked row is read again from the database by its number in cell 1
                        ' and its account in cell 4.
                        com = New OleDbCommand("select * from OPPORTUNITY where Oppno = ? and AccName = ?", db)
                        com.Parameters.AddWithValue("@Oppno", Convert.ToString(dr.Cells(1).Value))
                        com.Parameters.AddWithValue("@AccName", Convert.ToString(dr.Cells(4).Value))
                        Dim dr1 As OleDbDataReader = com.ExecuteReader
                        ' Choosing index 6 runs ComboBox_new's handler, which brings
                        ' new_opportunity forward or builds a new one. If 6 is already selected,
                        ' no change event fires, which is why Visible and BringToFront are set
                        ' next.
                        ComboBox_new.SelectedIndex = 6
                        new_opportunity.Visible = True
                        new_opportunity.BringToFront()

                        ' Fields are copied by column position 0 to 12, so the table's column
                        ' order must match this list. If several rows match, the last one read
                        ' fills the form.
                        While dr1.Read
                            new_opportunity.txtopp.Text = dr1(0).ToString
                            new_opportunity.txtowner.Text = dr1(1).ToString()
                            new_opportunity.Txtoname.Text = dr1(2).ToString
                            new_opportunity.txtaccname.Text = dr1(3).ToString
                            new_opportunity.Cmbtype.Text = dr1(4).ToString
                            new_opportunity.Cmbleads.Text = dr1(5).ToString
                            new_opportunity.Txtquantity.Text = dr1(6).ToString
                            new_opportunity.Txtamount.Text = dr1(7).ToString
                            new_opportunity.Dateclose.Text = dr1(8).ToString
                            new_opportunity.Cmbstage.Text = dr1(9).ToString
                            new_opportunity.Txtprobabilty.Text = dr1(10).ToString
                            new_opportunity.Txtnextst.Text = dr1(11).ToString
                            new_opportunity.destxt.Text = dr1(12).ToString
                        End While
                        dr1.Close()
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

    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = lead_hom.ImageList1.Images.Item(11)
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = lead_hom.ImageList1.Images.Item(10)
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackgroundImage = lead_hom.ImageList1.Images.Item(3)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackgroundImage = lead_hom.ImageList1.Images.Item(2)
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        Button9.BackgroundImage = lead_hom.ImageList1.Images.Item(3)
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Button9.BackgroundImage = lead_hom.ImageList1.Images.Item(2)
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = lead_hom.ImageList1.Images.Item(5)
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = lead_hom.ImageList1.Images.Item(4)
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = lead_hom.ImageList1.Images.Item(21)
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = lead_hom.ImageList1.Images.Item(20)
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Button8.BackgroundImage = lead_hom.ImageList1.Images.Item(23)
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Button8.BackgroundImage = lead_hom.ImageList1.Images.Item(22)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Links the dialog to PrintDocument1 so the settings chosen go to that document; the
        ' dialog's result is not read here.
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.ShowDialog()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' parent_form's visibility is set from mainform's state as it is before mainform is
        ' minimized below.
        If mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False
        ElseIf mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True
        End If

        ' Starts a new Excel instance with one blank workbook, made visible and maximized before
        ' any cell is written, so the sheet fills on screen.
        xlapp = New Excel.Application
        xlBook = xlapp.Workbooks.Add
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        xlBook.Application.Visible = True
        xlBook.Windows.Item(1).Visible = True
        xlBook.Windows.Item(1).WindowState = Excel.XlWindowState.xlMaximized
        ' The title goes in B2 (row 2, column 2), with the ComboBox5 view name in quotes.
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....OPPORTUNITY LIST...._'" & ComboBox5.Text & "'"

        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        ' str is shared by the view and report handlers and holds whichever query ran last. The
        ' export re-reads the database with that query instead of copying the grid, so after "Last
        ' 3 Opportunities" it keeps the last three rows the query returns.
        da = New OleDbDataAdapter(str, db)
        ' The table is named from the combo text but is read back as Tables(0).
        da.Fill(ds, "OPPORTUNITY" & ComboBox5.Text & "")
        If ComboBox5.SelectedIndex = 1 Then Class3.lastthree(ds.Tables(0))
        Dim i, j As Integer
        ' Data rows start at sheet row 5, and the headers go in row 4 on the first pass; sheet
        ' column j holds query column j-1. With 3 rows, i runs from 5 to 7 and sheet row i holds
        ' data row i-5. With no rows the loop never runs, so not even the headers are written.
        For i = 5 To ds.Tables(0).Rows.Count + 4
            For j = 1 To ds.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString()
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5)(j - 1).ToString()
            Next
            db.Close()
        Next
        ' CreateDirectory does nothing when the folder already exists, so later exports reuse it.
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() & "\Excel_Reports")
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition")
        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Same export as Button10, but for the report chosen in Cmbopprtunity; Button5 is made
        ' visible only for report index 1.
        If mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False
        ElseIf mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True
        End If

        xlapp = New Excel.Application
        xlBook = xlapp.Workbooks.Add
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        xlBook.Application.Visible = True
        xlBook.Windows.Item(1).Visible = True
        xlBook.Windows.Item(1).WindowState = Excel.XlWindowState.xlMaximized
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....CONTACT LIST...._'" & Cmbopprtunity.Text & "'"

        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        da = New OleDbDataAdapter(str, db)
        da.Fill(ds, "OPPORTUNITY" & Cmbopprtunity.Text & "")
        Dim i, j As Integer
        For i = 5 To ds.Tables(0).Rows.Count + 4
            For j = 1 To ds.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString()
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5)(j - 1).ToString()

            Next
            db.Close()
        Next
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() & "\Excel_Reports")
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition")
        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Exports report index 0 the same way as Button5_Click_1, except that parent_form is sent
        ' to the back instead of having its visibility set from mainform's state.
        xlapp = New Excel.Application
        xlBook = xlapp.Workbooks.Add
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows.Item(1).Visible = True
        xlBook.Windows.Item(1).WindowState = Excel.XlWindowState.xlMaximized
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....OPPORTUNITY LIST...._'" & Cmbopprtunity.Text & "'"

        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory + "\welvibex.mdb;User Id=;Password=;")
        da = New OleDbDataAdapter(str, db)
        da.Fill(ds, "OPPORTUNITY" & Cmbopprtunity.Text & "")
        Dim i, j As Integer
        For i = 5 To ds.Tables(0).Rows.Count + 4
            For j = 1 To ds.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds.Tables(0).Columns(j - 1).ToString()
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5)(j - 1).ToString()

            Next
            db.Close()
        Next
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() & "\Excel_Reports")
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition")
        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub
    Dim yes As Boolean
    Private Sub Txtemail_KeyPress(ByVal sender As Object, ByVal e As System.windows.Forms.KeyPressEventArgs)
        ' Setting Handled to True drops the keystroke, so Class3.numericonly's answer for the
        ' character code decides whether the character reaches the box. The method has no Handles
        ' clause.
        e.Handled = Class3.numericonly(Asc(e.KeyChar))

    End Sub
    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ' Enter and leave both set image 13 from parent_form's list, so this button looks the same
        ' when hovered.
        Button1.BackgroundImage = parent_form.ImageList1.Images.Item(13)
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = parent_form.ImageList1.Images.Item(13)
    End Sub


    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick writes the next number into Txtfname and replaces anything typed there, so a
        ' number changed by hand lasts only until the next tick.
        getdata()
    End Sub
End Class
