''' <summary>
''' Runs the contact home screen, which has four parts: a quick-entry panel that saves new rows into
''' the CONTACT table of welvibex.mdb in the current directory, a list grid (DataGridView1) driven
''' by ComboBox5, a report grid (DataGridView2) driven by Combobox3, and buttons that edit, archive,
''' export to Excel or open other entry forms. getdata proposes the next contact number in Txtfname.
''' It runs on load, after each save, from Label7 and on every Timer1 tick. Both grids are filled
''' through obj.returndataset: the result lands in the shared field ds2, and the query text stays in
''' str, which Button5_Click_1 reruns for its export. Column 0 of DataGridView1 works as a tick box.
''' Button4 edits exactly one ticked row, and Button6 archives and deletes every ticked row; both
''' find the contact by the values in cells 1 and 2.
''' </summary>
Public Class contact_home
    ''' <summary>
    ''' Handlers keep replacing db with a new connection to welvibex.mdb. Button4 and Button6 open
    ''' whichever connection was built last.
    ''' </summary>
    Dim db As New OleDb.OleDbConnection
    Dim conn As New SqlClient.SqlConnection
    Dim dbserver As New SqlClient.SqlConnection
    Dim comm As New SqlClient.SqlCommand

    Dim da1 As New OleDb.OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim da2 As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Shared result set for both grids: every call to obj.returndataset in this form stores its
    ''' result here, and the grids bind its table named "data". Button7 clears the columns of its
    ''' first table and the Last 3 view deletes rows from it, so any grid bound to that table sees
    ''' the change.
    ''' </summary>
    Dim ds2 As New DataSet
    Dim da3 As New OleDb.OleDbDataAdapter
    Dim ds3 As New DataSet
    Dim da5 As New OleDb.OleDbDataAdapter
    Dim ds5 As New DataSet
    Dim com1 As New OleDb.OleDbCommand
    Dim com As New OleDb.OleDbCommand
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim cmd As New OleDb.OleDbCommand
    ''' <summary>
    ''' Workbook of the most recent Excel export; each export handler replaces it with a new
    ''' workbook added to a new Excel instance held in xlapp.
    ''' </summary>
    Dim xlBook As Excel.Workbook

    ''' <summary>
    ''' Insert command for the quick-entry save; Button3_Click rebuilds it on every save with five
    ''' positional parameters.
    ''' </summary>
    Dim comclient As New OleDb.OleDbCommand

    Dim str_password As String
    ''' <summary>
    ''' Text of the last query that a view, report or post-delete refresh sent to obj.returndataset.
    ''' Button5_Click_1 exports by running this same text again, so its sheet follows whichever of
    ''' those ran last, not necessarily the list on screen.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Helper for grid data: returndataset takes query text, and callers bind the returned set's
    ''' table named "data"; lastthree is applied to the table of the Last 3 export.
    ''' </summary>
    Dim obj As New Class3

    ''' <summary>
    ''' Proposes the next contact number in Txtfname. It reads every CONTACT row sorted by
    ''' ContactNo, takes the first column of the last row and adds one. Fill opens and closes the
    ''' fresh connection itself, so no explicit Open is needed here.
    ''' </summary>
    Sub getdata()
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")

        Dim ds As New DataSet

        ' Only column 0 of the last sorted row is used, so select * relies on ContactNo being the
        ' table's first column, as the duplicate check in Button3_Click also does.
        da1 = New OleDb.OleDbDataAdapter("select * from CONTACT order by ContactNo", db)

        da1.Fill(ds, "CONTACT")
        ' Example: if the sorted rows end with 12, the proposal is "13"; an empty table gives 1.
        ' Integer.Parse throws if that last value is not a whole number, and the exception leaves
        ' this method.
        Dim num As Integer = ds.Tables(0).Rows.Count
        If num = 0 Then
            ' The Integer 1 becomes the text "1" through implicit conversion.
            Txtfname.Text = 1
        Else
            Txtfname.Text = (Integer.Parse(ds.Tables(0).Rows(num - 1)(0)) + 1).ToString
        End If
    End Sub
    ''' <summary>
    ''' Saves the quick-entry panel as a new CONTACT row. The order matters: e-mail format first,
    ''' then the required boxes, then a duplicate check on the contact number, and only then the
    ''' insert. Each failing stage returns before anything is written. On success the boxes are
    ''' cleared and getdata proposes the following number.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim valid As Boolean = System.Text.RegularExpressions.Regex.IsMatch(Txtemail.Text, "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")
        If valid = True Then

        Else
            MsgBox("Enter valid email address")
            Txtemail.Focus()
            Exit Sub
        End If

        ' The connection is created here but opened only on the save path below; on the
        ' missing-field path it is never opened.
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        valid = False
        ' Or evaluates all five tests; the result is True when at least one required box is blank.
        valid = (Txtfname.Text = "" Or Txtlname.Text = "" Or Txtacc.Text = "" Or Txtphone.Text = "" Or Txtemail.Text = "")
        If valid = True Then

            ' Every box is re-coloured on each attempt, so a box the user has since filled goes
            ' back to white while blank ones turn red.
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
            If Txtphone.Text = "" Then
                Txtphone.BackColor = Color.Red
            Else
                Txtphone.BackColor = Color.White
            End If
            If Txtemail.Text = "" Then
                Txtemail.BackColor = Color.Red
            Else
                Txtemail.BackColor = Color.White
            End If
            ' Panel5 is shown while the entry is incomplete; a successful save and the form load
            ' hide it again.
            Panel5.Visible = True
            Txtfname.Focus()

        Else

            ' db was just created above, so it is always closed at this point and gets opened
            ' here.
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If


            Dim daa As New OleDb.OleDbDataAdapter
            ' Loads the whole CONTACT table for the duplicate check; the loop below compares
            ' column 0 of each row with Txtfname, which holds the ContactNo about to be inserted.
            daa = New OleDb.OleDbDataAdapter("select * from CONTACT", db)
            Dim dss As New DataSet
            daa.Fill(dss)

            BindingContext(dss).Position = 1
            Dim t As Integer = Me.BindingContext(dss).Count

            If dss.Tables(0).Rows.Count > 0 Then
                For j As Integer = 0 To dss.Tables(0).Rows.Count - 1
                    ' A match on any row stops the save before the insert. Example: with stored
                    ' numbers 1, 2 and 5, entering 5 shows the message and puts focus back on
                    ' Txtfname. An empty table skips the loop entirely.
                    valid = (Txtfname.Text = dss.Tables(0).Rows(j)(0))
                    If valid = True Then
                        MessageBox.Show("This Accountno  already exists, use a different no.", "Message", MessageBoxButtons.OK)

                        Txtfname.Focus()
                        Exit Sub
                    End If
                Next
            End If

            BindingContext(dss).Position = BindingContext(dss).Count

            Dim no As Integer


            no = dss.Tables(0).Rows.Count
            no = no + 1

            Dim com1 As New OleDb.OleDbCommand

            ' The duplicate check is finished and its rows are already in dss, so this connection
            ' is closed and a new one is opened for the insert.
            db.Close()
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' OLE DB ignores the parameter names and binds values to the ? marks in the order they
            ' are added, so the five AddWithValue calls must keep the column list's order.
            comclient = New OleDb.OleDbCommand("insert into CONTACT(ContactNo,FirstName,AccountName,Phone,EmailId) values(?,?,?,?,?)", db)
            ' Txtfname holds the contact number and Txtlname the first name; the box names do not
            ' follow the columns they feed.
            comclient.Parameters.AddWithValue("@ContactNo", Txtfname.Text)
            comclient.Parameters.AddWithValue("@FirstName", Txtlname.Text)
            comclient.Parameters.AddWithValue("@AccountName", Txtacc.Text)
            comclient.Parameters.AddWithValue("@Phone", Txtphone.Text)
            comclient.Parameters.AddWithValue("@EmailId", Txtemail.Text)

            ' An insert error raises from here, skips the clearing below and leaves the typed
            ' values in place.
            comclient.ExecuteNonQuery()
            MessageBox.Show("Data successfully saved", "Message")
            Panel5.Visible = False
            ' Txtfname is not cleared because getdata at the end overwrites it with the next
            ' proposal.
            Txtlname.Text = ""
            Txtacc.Text = ""

            Txtphone.Text = ""
            Txtemail.Text = ""

            Txtfname.BackColor = Color.White
            Txtlname.BackColor = Color.White
            Txtacc.BackColor = Color.White

            Txtphone.BackColor = Color.White
            Txtemail.BackColor = Color.White
            db.Close()
            ' Example: after saving 13 as the highest sorted number, the box shows 14. db is
            ' closed first because getdata replaces it with its own connection.
            getdata()
        End If
    End Sub

    Dim yes As Boolean
    ''' <summary>
    ''' Sets the starting layout: the entry group box and report strip are visible, and the grids
    ''' and export and print buttons are hidden. It then fills the Txtacc list with every
    ''' AccountName from ACCOUNT.
    ''' </summary>
    Private Sub contact_home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Index 0 of the parent form's ComboBox1 selects the coral header; other indexes leave
        ' Panel2 at its designer colour.
        If parent_form.ComboBox1.SelectedIndex = 0 Then
            Panel2.BackColor = Color.LightCoral
        End If
        ' Runs before the layout changes so the entry panel opens with a proposed contact number.
        getdata()
        Panel5.Visible = False
        Panel4.Visible = False
        Panel_grid.Visible = False
        GroupBox1.Visible = True
        Panel_REPT.Visible = True
        Button8.Visible = False
        Button7.Visible = False
        Button5.Visible = False
        Button10.Visible = False
        Button9.Visible = False


        DataGridView2.Visible = False
        Button11.Visible = False
        Button12.Visible = False
        Button2.Visible = False

        ' Copies the account name from account_form into contact_form's account box; this line
        ' reaches into two other forms and touches none of this form's controls.
        contact_form.Txtacc.Text = account_form.Txtaccname.Text

        Try

            ' An error while opening or reading ACCOUNT is shown in a message box, and the form
            ' still loads with whatever items were added before it.
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            Dim da3 As New OleDb.OleDbDataAdapter
            Dim com1 As New OleDb.OleDbCommand
            Dim ds3 As New DataSet

            ds3.Clear()
            ' Clearing first keeps the list from growing if the load runs again.
            Txtacc.Items.Clear()

            com1 = New OleDb.OleDbCommand("select AccountName from ACCOUNT", db)

            da3 = New OleDb.OleDbDataAdapter("select AccountName from ACCOUNT", db)
            da3.Fill(ds3, "ACCOUNT")
            Dim count11 As Integer
            count11 = ds3.Tables(0).Rows.Count
            ' Items are added in the order the rows come back, with no ORDER BY, and a repeated
            ' account name appears as often as it is stored.
            For j As Integer = 0 To count11 - 1
                Txtacc.Items.Add(ds3.Tables(0).Rows(j)(0).ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs after the Try whether or not an error occurred, so the connection is closed on both
        ' paths.
        db.Close()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        DataGridView1.Visible = False
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        If Combobox3.SelectedIndex = 0 Then

            DataGridView2.Visible = True
            Try

                str = ""
                str = "select contactno,firstname,lastname,Title,lead,birthdate,assistants  from CONTACT "
                ds2.Clear()
                ds2.Reset()
                DataGridView2.Controls.Clear()

                ds2 = obj.returndataset(str)
                DataGridView2.DataSource = ds2.Tables("data")

                DataGridView2.AllowUserToResizeColumns = True
                DataGridView2.AllowUserToAddRows = True
                DataGridView2.AutoResizeRows()
                DataGridView2.ForeColor = Color.Black
                DataGridView2.RowHeadersVisible = False

            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try

        Else
            Combobox3.SelectedIndex = 1
            Try

                str = ""
                str = "select accountname,Department,Reportto,phone,emailid,mailingcity from CONTACT "
                ds2.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)
                DataGridView2.DataSource = ds2.Tables("data")

                DataGridView2.RowHeadersVisible = False
                DataGridView2.AllowUserToAddRows = True
                DataGridView2.AutoResizeRows()
                DataGridView2.ForeColor = Color.Black
                DataGridView2.MultiSelect = True
                DataGridView2.RowHeadersVisible = False
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try

        End If



    End Sub
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim dgr As New System.Windows.Forms.DataGridViewRow


            For Each dgr In DataGridView1.Rows
                If dgr.Cells(0).Value = True Then
                    DataGridView1.Rows.Remove(dgr)

                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim dgr As System.Windows.Forms.DataGridViewRow


            For Each dgr In DataGridView1.Rows
                dgr.Cells(0).Value = True


            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel_grid.Visible = False
        GroupBox1.Visible = True

        Panel_REPT.Visible = True

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim dgr As New System.Windows.Forms.DataGridViewRow
        Dim theint As Integer = 0


        dgr = DataGridView1.CurrentRow

        theint = dgr.Index

        dgr.Cells(0).Value = True

    End Sub


    ''' <summary>
    ''' Loads the report grid DataGridView2 by the report chosen in Combobox3. Index 0 is the
    ''' Contact No. report, exported by Button11, and index 1 is the Contact Name report, exported
    ''' by Button12. Both queries read the same eight CONTACT columns in a different order. Any
    ''' other index only moves and shows the panels and runs no query.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combobox3.SelectedIndexChanged
        DataGridView1.Visible = False
        Panel_grid.Visible = False
        Panel1.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Panel_REPT.Visible = True
        Panel4.Visible = True


        ' Enlarges Panel_REPT from its bottom strip (837 by 54 at -14,468, where Button8 puts it)
        ' to fill the area under the header, and fits DataGridView2 inside it.
        Panel_REPT.Location = New Point(0, 68)
        Panel_REPT.Size = New Size(826, 443)
        Panel_REPT.Visible = True

        DataGridView2.Location = New Point(1, 51)
        DataGridView2.Size = New Size(826, 376)

        DataGridView2.Visible = True

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        If Combobox3.SelectedIndex = 0 Then
            Try
                Button11.Visible = True
                Button9.Visible = True
                ' db is opened and closed around the report load, but the query text itself goes
                ' to obj.returndataset; com only receives the connection.
                com.Connection = db
                db.Open()

                Label2.Text = "Contact No."
                str = "select ContactNo,phone,FirstName,LastName,Title,Lead,Birthdate,Assistants from CONTACT "
                ' Clear empties every table of the previous set before it is replaced, which also
                ' empties a grid still bound to one of those tables.
                ds2.Clear()
                ds2.Reset()

                ds2 = obj.returndataset(str)
                ' The result table is looked up by the name "data"; a set without that table
                ' yields Nothing and the grid shows no columns.
                DataGridView2.DataSource = ds2.Tables("data")

                Button8.Visible = True
                Button7.Visible = True
                DataGridView2.AutoResizeRows()

                DataGridView2.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView2.ForeColor = Color.Black
                DataGridView2.MultiSelect = True
                db.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf Combobox3.SelectedIndex = 1 Then
            Try
                Button12.Visible = True
                Button9.Visible = True

                Label2.Text = "Contact Name"

                str = ""
                ' Same columns as the Contact No. report but led by the name columns; Button12's
                ' export uses this order.
                str = "select FirstName,LastName,ContactNo,phone,Title,Lead,Birthdate,Assistants from contact"
                ds2.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)
                DataGridView2.DataSource = ds2.Tables("data")
                Button7.Visible = True
                Button8.Visible = True
                DataGridView2.RowHeadersVisible = False
                DataGridView2.AllowUserToAddRows = True
                DataGridView2.AutoResizeRows()
                DataGridView2.ForeColor = Color.Black
                DataGridView2.MultiSelect = True
                DataGridView2.RowHeadersVisible = False
            Catch ex As Exception
                MsgBox(ex.Message)
                ' On error the message is shown and the layout changes made above stay in place.
                db.Close()
            End Try

        End If

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel_REPT.Location = New Point(-14, 468)
        Panel_REPT.Size = New Size(837, 54)

        ds2.Tables(0).Columns.Clear()
        Panel_grid.Visible = False
        DataGridView2.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Panel1.Visible = True
        Combobox3.Text = "Select"

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ds2.Tables(0).Columns.Clear()
        Button7.Visible = True
        Button8.Visible = True

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Loads the list grid DataGridView1 by the view picked in ComboBox5 and swaps the entry group
    ''' box for Panel_grid. Index 0 lists all contacts with Button5 as its export, index 1 keeps
    ''' only the last three rows with Button10, and index 2 lists LEAD records. Button4 and Button6
    ''' read this grid's cells 1 to 28 by position, so they depend on the column layout produced
    ''' here.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        DataGridView1.Visible = True
        DataGridView2.Visible = False
        Panel_grid.Location = New Point(0, 68)
        Panel_grid.Size = New Size(826, 443)

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        If ComboBox5.SelectedIndex = 0 Then

            Button5.Visible = True
            Button10.Visible = False
            Button9.Visible = True
            Dim TextBox1 As New TextBox

            Label8.Text = "All Contacts"

            ' Storing the text in str is what Button5 reruns, so an export right after this view
            ' writes every CONTACT column.
            str = "select * from CONTACT "
            ds2 = obj.returndataset(str)

            DataGridView1.Width = Me.Width


            DataGridView1.DataSource = ds2.Tables("data")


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
            GroupBox1.Visible = False


            Panel_REPT.Visible = False

        ElseIf ComboBox5.SelectedIndex = 1 Then
            Button5.Visible = False
            Button10.Visible = True
            Button9.Visible = True

            Try
                str = ""

                Label8.Text = "Last 3 Contacts"
                ' The whole table is fetched and trimmed in memory below. The query has no ORDER
                ' BY, so "last" means last in the order the rows come back.
                str = "select * from CONTACT "
                ds2.Clear()
                ds2.Reset()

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
                GroupBox1.Visible = False


                Panel_REPT.Visible = False


                Dim iNumRecords As Integer
                ' Rows are counted once, before any deletion, and the count sets the loop bounds
                ' below.
                iNumRecords = ds2.Tables("data").Rows.Count


                ' CurrentRows leaves out rows marked as deleted, which is what hides the trimmed
                ' rows from the grid.
                Dim dRows As DataView = New DataView(ds2.Tables("data"), "", "", DataViewRowState.CurrentRows)

                If iNumRecords > 3 Then
                    ' The loop runs downward, so whether Delete marks a row or removes it, the
                    ' lower indexes it still has to visit do not shift. Example: with 5 rows, i
                    ' runs from 1 down to 0, deleting rows 1 and 0 and leaving rows 2, 3 and 4.
                    ' With 3 or fewer rows the test skips the loop and everything is shown.
                    For i As Integer = iNumRecords - 4 To 0 Step -1
                        dRows.Table.Rows(i).Delete()


                    Next i

                End If

                ' Binding the view rather than the table keeps the grid to the remaining rows;
                ' this handler does not write the deletions back to the database.
                DataGridView1.DataSource = dRows

            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try
        ElseIf ComboBox5.SelectedIndex = 2 Then
            str = ""

            Label8.Text = "Today's Contact"
            ' Reads five columns from the LEAD table, not CONTACT; str now holds this text, so
            ' Button5 would export lead rows.
            str = "select AccountNo,FirstName,LastName,Phone,Email from LEAD"

            ds2 = obj.returndataset(str)


            DataGridView1.DataSource = ds2.Tables("data")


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
            GroupBox1.Visible = False

            Panel_REPT.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Hides the listed global forms, brings the parent forward and opens a new search form as a
    ''' borderless MDI child at the top left. Each click creates another instance in new_search
    ''' instead of reusing the previous one.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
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

        new_search.Padding = New Padding(0)
        new_search.TopMost = True

        new_search.MdiParent = parent_form

        new_search.FormBorderStyle = Windows.Forms.FormBorderStyle.None
    End Sub
    ''' <summary>
    ''' The function never assigns a result, so it returns 0; Button1_Click_1 calls it as a
    ''' statement and ignores that value.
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
    ''' Opens the entry form for the type chosen in ComboBox_new. For every index except 4, a
    ''' visible form is only brought to the front; otherwise a new instance replaces the stored one
    ''' and is shown as a borderless MDI child at (0,0), about 826 by 520. SelectedIndexChanged
    ''' fires only on a change, so choosing the entry already selected does nothing until another
    ''' one is picked.
    ''' </summary>
    Private Sub ComboBox_new_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged

        If ComboBox_new.SelectedIndex = 0 Then

            ' A hidden form is not visible, so it falls into the else branch and is replaced by a
            ' fresh product form rather than shown again.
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

                prod.Padding = New Padding(0)
                prod.TopMost = True

                prod.MdiParent = parent_form

                prod.FormBorderStyle = Windows.Forms.FormBorderStyle.None

            End If

        ElseIf ComboBox_new.SelectedIndex = 1 Then


            If newcomp.Visible = True Then
                newcomp.BringToFront()
            Else
                ' A closed (disposed) campaign form is replaced by a new one; a hidden one is reused.
                If newcomp.IsDisposed Then newcomp = New New_Compaign
                newcomp.Location = New Point(0, 0)
                newcomp.Height = 500
                newcomp.Width = 826
                newcomp.ShowInTaskbar = False

                newcomp.Show()
                newcomp.StartPosition = FormStartPosition.Manual

                newcomp.Padding = New Padding(0)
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

                lead_form.Padding = New Padding(0)
                lead_form.TopMost = True

                lead_form.MdiParent = parent_form


                lead_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If

        ElseIf ComboBox_new.SelectedIndex = 3 Then


            If task1.Visible = True Then
                task1.BringToFront()
            Else
                ' task1 is filled with a new_Document form here, and hideall hides it together
                ' with the others.
                task1 = New new_Document

                task1.Location = New Point(0, 0)
                task1.Height = 520
                task1.Width = 817
                task1.ShowInTaskbar = False

                task1.Show()
                task1.StartPosition = FormStartPosition.Manual

                task1.Padding = New Padding(0)
                task1.TopMost = True

                task1.MdiParent = parent_form
                task1.FormBorderStyle = Windows.Forms.FormBorderStyle.None

            End If

        ElseIf ComboBox_new.SelectedIndex = 4 Then
            ' Unlike the other entries, index 4 never checks visibility: acglobal is reset to 0
            ' and a new account form is created on every pick.
            acglobal = 0
            New_Account_form = New New_Account

            New_Account_form.Location = New Point(0, 0)
            New_Account_form.Height = 520
            New_Account_form.Width = 826
            New_Account_form.ShowInTaskbar = False

            New_Account_form.Show()
            New_Account_form.StartPosition = FormStartPosition.Manual

            New_Account_form.Padding = New Padding(0)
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

                New_contact.Padding = New Padding(0)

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

                new_opportunity.Padding = New Padding(0)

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

                New_contract.Padding = New Padding(0)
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

                invoice1.Padding = New Padding(0)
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

                solu.Padding = New Padding(0)
                solu.TopMost = True

                solu.MdiParent = parent_form
                solu.FormBorderStyle = Windows.Forms.FormBorderStyle.None

            End If
        ElseIf ComboBox_new.SelectedIndex = 10 Then
            If New_document1.Visible = True Then
                ' When the document form is already visible, index 10 also hides New_product1
                ' before bringing the document form forward.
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
                New_document1.Padding = New Padding(0)
                New_document1.TopMost = True
                New_document1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ticks the check cell in column 0 of every DataGridView1 row. Button4 and Button6 read that
    ''' cell, so a following Button6 click moves every listed contact to the recycle tables, and
    ''' Button4 refuses to edit unless only one row is listed.
    ''' </summary>
    Private Sub Label_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.Click
        Try
            Dim dgr As System.Windows.Forms.DataGridViewRow


            For Each dgr In DataGridView1.Rows
                dgr.Cells(0).Value = True


            Next
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Moves each ticked contact out of CONTACT. For each row it writes a RECYCLEBIN entry, copies
    ''' the row into CONTACT_HOME and then deletes it from CONTACT, each statement on its own.
    ''' Afterwards the full CONTACT list is reloaded into DataGridView1, whichever view was showing.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try


            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim com As New OleDb.OleDbCommand
            Dim com1 As New OleDb.OleDbCommand
            '-------------------------------------------------------------method ----2----
            Dim dgr As New System.Windows.Forms.DataGridViewRow


            ' Cell 0 is the tick box, so data starts at cell 1: cell 1 is taken as ContactNo and
            ' cell 2 as FirstName, the same positions Button4 uses.
            For Each dgr In DataGridView1.Rows
                If dgr.Cells(0).Value = True Then
                    com1 = New OleDb.OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    ' The recycle entry's name comes from cell 3, which the CONTACT_HOME list
                    ' below maps to LastName.
                    com1.Parameters.AddWithValue("@Name", dgr.Cells(3).Value & "")
                    ' Label_title's text is stored as the source of the deletion.
                    com1.Parameters.AddWithValue("@Source", Label_title.Text)
                    ' The date is passed as text in the current culture's short date format, not
                    ' as a date value.
                    com1.Parameters.AddWithValue("@DeleteDate", Today.Date.ToShortDateString)
                    com1.ExecuteNonQuery()
                    ' Cells 1–28 are copied by position. This needs at least 28 bound columns in
                    ' CONTACT's order to match this list; fewer columns make Cells(n) throw.
                    com1 = New OleDb.OleDbCommand("insert into CONTACT_HOME(ContactNo,FirstName,LastName,AccountName,Title,Department,ReportTo,Lead,Phone,Mobile,FaxNo,EmailId,MailingStreet,MailingCity,MailingState,MailingZip,MailingCountry,OtherStreet,OtherCity,OtherState,OtherZip,OtherCountry,Description,Birthdate,Assistants,AssistantPhone,OtherPhone,HomePhone) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
                    ' Parameters p1 to p28 pair with cells 1 to 28 in order; the names are only
                    ' labels, since OLE DB binds by position. Concatenating "" turns a Nothing
                    ' cell into an empty string and sends every value as text.
                    For n As Integer = 1 To 28
                        com1.Parameters.AddWithValue("@p" & n, dgr.Cells(n).Value & "")
                    Next
                    com1.ExecuteNonQuery()
                    ' The delete matches on both ContactNo and FirstName, so every CONTACT row
                    ' sharing those two values goes, even if only one was ticked. The copy above
                    ' runs first, so the CONTACT_HOME row exists before the original is removed.
                    com = New OleDb.OleDbCommand("delete from CONTACT where ContactNo = ? and FirstName = ?", db)
                    com.Parameters.AddWithValue("@ContactNo", dgr.Cells(1).Value & "")
                    com.Parameters.AddWithValue("@FirstName", dgr.Cells(2).Value & "")
                    ' If any statement throws, the loop stops and the catch shows the message.
                    ' Rows handled earlier stay moved, and the current row may already have its
                    ' recycle entry or copy without having been deleted.
                    com.ExecuteNonQuery()

                End If
            Next

            db.Close()
            ' str is reset to the all-contacts query, which also changes what Button5 exports
            ' next.
            str = "select * from CONTACT "
            ' The grid is rebound to every contact even when the Last 3 or LEAD view was showing,
            ' and ComboBox5 keeps its old selection.
            ds2 = obj.returndataset(str)

            DataGridView1.DataSource = ds2.Tables("data")
            DataGridView1.AutoResizeRows()
            DataGridView1.ForeColor = Color.Black
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the connection after an error too; on success it was already closed after the
            ' loop.
            db.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Hover swaps Button6's image between entries 9 and 8 of lead_hom.ImageList1; the other enter
    ''' and leave handlers use other index pairs of that list, so reordering the list changes every
    ''' hover image.
    ''' </summary>
    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = lead_hom.ImageList1.Images(9)

    End Sub
    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = lead_hom.ImageList1.Images(8)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Opens the single ticked contact for editing. It counts ticked rows first and goes on only
    ''' when exactly one is ticked. It then reads that contact from CONTACT and copies all 28
    ''' columns into a new contact form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Dim i As Integer = 0

            ' Example: ticks on rows 2 and 5 give i = 2 and the "only one row" message; no ticks
            ' give i = 0 and the same message.
            For j As Integer = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(j).Cells(0).Value = True Then
                    i = i + 1


                End If
            Next
            If i = 1 Then

                If db.State = ConnectionState.Closed Then
                    db.Open()
                End If


                Dim com As New OleDb.OleDbCommand
                Dim reader As OleDb.OleDbDataReader
                Dim dgr As New System.Windows.Forms.DataGridViewRow

                For Each dgr In DataGridView1.Rows
                    If dgr.Cells(0).Value = True Then
                        ' The contact is found by ContactNo in cell 1 and FirstName in cell 2, the
                        ' same keys Button6's delete uses.
                        com = New OleDb.OleDbCommand("select * from CONTACT where ContactNo = ? and FirstName = ?", db)
                        com.Parameters.AddWithValue("@ContactNo", dgr.Cells(1).Value & "")
                        com.Parameters.AddWithValue("@FirstName", dgr.Cells(2).Value & "")
                        reader = com.ExecuteReader
                        ' A new contact form is built on each edit, replacing any form already
                        ' held in New_contact.
                        New_contact = New contact
                        New_contact.Location = New Point(0, 0)
                        New_contact.Height = 520
                        New_contact.Width = 826
                        New_contact.ShowInTaskbar = False

                        New_contact.Show()
                        New_contact.StartPosition = FormStartPosition.Manual

                        New_contact.Padding = New Padding(0)

                        New_contact.TopMost = True

                        New_contact.MdiParent = parent_form
                        New_contact.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        New_contact.Visible = True
                        New_contact.BringToFront()
                        ' Both branches copy the same fields. For index 2 (the LEAD view) or no
                        ' selection, neither branch runs, so the form opens empty.
                        If ComboBox5.SelectedIndex = 0 Then


                            ' When several CONTACT rows share the number and first name, each pass
                            ' overwrites the boxes and the last row read stays; with no match the
                            ' boxes stay empty.
                            Do While (reader.Read)
                                ' Reader columns come from select *, in the same positions that
                                ' Button6 maps to the CONTACT_HOME column names: 0 is ContactNo, 1
                                ' FirstName, and so on up to 27.
                                New_contact.Txtcontno.Text = reader(0).ToString
                                New_contact.txtfname.Text = reader(1).ToString
                                New_contact.lstxt.Text = reader(2).ToString
                                New_contact.actxt.Text = reader(3).ToString
                                New_contact.titxt.Text = reader(4).ToString
                                New_contact.dptxt.Text = reader(5).ToString
                                New_contact.rptxt.Text = reader(6).ToString
                                New_contact.Cmblead.Text = reader(7).ToString
                                New_contact.phtxt.Text = reader(8).ToString
                                New_contact.motxt.Text = reader(9).ToString
                                New_contact.fatxt.Text = reader(10).ToString
                                New_contact.emtxt.Text = reader(11).ToString
                                New_contact.mltxt.Text = reader(12).ToString
                                New_contact.mctxt.Text = reader(13).ToString
                                New_contact.mstxt.Text = reader(14).ToString
                                New_contact.mztxt.Text = reader(15).ToString
                                New_contact.mlctxt.Text = reader(16).ToString
                                New_contact.ottxt.Text = reader(17).ToString
                                New_contact.octxt.Text = reader(18).ToString
                                New_contact.ostxt.Text = reader(19).ToString
                                New_contact.oztxt.Text = reader(20).ToString
                                New_contact.ocntxt.Text = reader(21).ToString
                                New_contact.destxt.Text = reader(22).ToString
                                New_contact.dtp1.Text = reader(23).ToString
                                New_contact.asstxt.Text = reader(24).ToString
                                New_contact.TextBox1.Text = reader(25).ToString
                                New_contact.hptxt.Text = reader(26).ToString
                                New_contact.optxt.Text = reader(27).ToString

                            Loop
                        ElseIf ComboBox5.SelectedIndex = 1 Then

                            Do While (reader.Read)
                                New_contact.Txtcontno.Text = reader(0).ToString
                                New_contact.txtfname.Text = reader(1).ToString
                                New_contact.lstxt.Text = reader(2).ToString
                                New_contact.actxt.Text = reader(3).ToString
                                New_contact.titxt.Text = reader(4).ToString
                                New_contact.dptxt.Text = reader(5).ToString
                                New_contact.rptxt.Text = reader(6).ToString
                                New_contact.Cmblead.Text = reader(7).ToString
                                New_contact.phtxt.Text = reader(8).ToString
                                New_contact.motxt.Text = reader(9).ToString
                                New_contact.fatxt.Text = reader(10).ToString
                                New_contact.emtxt.Text = reader(11).ToString
                                New_contact.mltxt.Text = reader(12).ToString
                                New_contact.mctxt.Text = reader(13).ToString
                                New_contact.mstxt.Text = reader(14).ToString
                                New_contact.mztxt.Text = reader(15).ToString
                                New_contact.mlctxt.Text = reader(16).ToString
                                New_contact.ottxt.Text = reader(17).ToString
                                New_contact.octxt.Text = reader(18).ToString
                                New_contact.ostxt.Text = reader(19).ToString
                                New_contact.oztxt.Text = reader(20).ToString
                                New_contact.ocntxt.Text = reader(21).ToString
                                New_contact.destxt.Text = reader(22).ToString
                                New_contact.dtp1.Text = reader(23).ToString
                                New_contact.asstxt.Text = reader(24).ToString
                                New_contact.TextBox1.Text = reader(25).ToString
                                New_contact.hptxt.Text = reader(26).ToString
                                New_contact.optxt.Text = reader(27).ToString

                            Loop
                        End If
                        ' The reader has to be closed before another command runs on the same
                        ' connection; the Finally then closes db.
                        reader.Close()
                    End If
                Next

            Else
                ' Shown both when no row is ticked and when more than one is.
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
    ''' Returns to the quick-entry view: it hides the list and report panels with their export and
    ''' print buttons, shows the entry group box and refreshes the proposed contact number.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Panel_grid.Visible = False
        GroupBox1.Visible = True

        Panel_REPT.Visible = False
        Button5.Visible = False
        Button10.Visible = False
        Button9.Visible = False
        getdata()

    End Sub

    ''' <summary>
    ''' Label7 uses image entries 3 and 2, the same pair as Button8.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackgroundImage = lead_hom.ImageList1.Images(3)

    End Sub
    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackgroundImage = lead_hom.ImageList1.Images(2)

    End Sub
    Private Sub Label_select_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_select.MouseEnter
        Label_select.BackgroundImage = lead_hom.ImageList1.Images(27)

    End Sub
    Private Sub Label_select_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_select.MouseLeave
        Label_select.BackgroundImage = lead_hom.ImageList1.Images(26)

    End Sub
    ''' <summary>
    ''' Leaves the report view: it moves Panel_REPT back to its strip position and hides it, hides
    ''' DataGridView2 and its buttons, shows Panel1 and puts "Select" in Combobox3.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Panel_REPT.Location = New Point(-14, 468)
        Panel_REPT.Size = New Size(837, 54)

        Panel_REPT.Visible = False
        Panel_grid.Visible = False
        Button9.Visible = False
        DataGridView2.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Panel1.Visible = True
        Combobox3.Text = "Select"
        Button11.Visible = False
        Button12.Visible = False

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The report grid lets go of the report table, which then loses every column, so the grid
        ' is left empty. Choosing the report again fetches fresh data.
        DataGridView2.DataSource = Nothing
        ds2.Tables(0).Columns.Clear()
        Button7.Visible = True
        Button8.Visible = True


    End Sub
    Private Sub Button8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Button8.BackgroundImage = lead_hom.ImageList1.Images(3)

    End Sub
    Private Sub Button8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Button8.BackgroundImage = lead_hom.ImageList1.Images(2)

    End Sub
    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Button7.BackgroundImage = lead_hom.ImageList1.Images(5)

    End Sub
    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Button7.BackgroundImage = lead_hom.ImageList1.Images(4)

    End Sub
    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Button3.BackgroundImage = lead_hom.ImageList1.Images(21)

    End Sub
    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackgroundImage = lead_hom.ImageList1.Images(20)

    End Sub
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackgroundImage = lead_hom.ImageList1.Images(23)

    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = lead_hom.ImageList1.Images(22)

    End Sub
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove

    End Sub

    ''' <summary>
    ''' Exports a fixed fifteen-column list of every CONTACT row to a new Excel workbook, shows it
    ''' maximised, minimises the main window, then saves the workbook under
    ''' Excel_Reports\disposition. The other export handlers share this sheet layout: title in B2,
    ''' headers in row 4, data from row 5.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' parent_form follows the main window's state: hidden when minimised, shown when normal,
        ' left as it is when maximised.
        If Miterel.mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False
        ElseIf Miterel.mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True
        End If

        ' opens excel file
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add


        'displaying excel to the user
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        ' minimizing the application
        Miterel.mainform.WindowState = FormWindowState.Minimized

        ' Excel is made visible before any data is written, so the sheet fills while the user
        ' watches.
        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized

        ' ComboBox5's current text is added in quotes to the title, so the sheet names the
        ' selected view even though this query does not depend on it.
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....CONTACT LIST...._" & "'" & ComboBox5.Text & "'"
        Dim ds1 As New DataSet
        Dim da1 As New OleDb.OleDbDataAdapter

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        da1 = New OleDb.OleDbDataAdapter("select ContactNo,FirstName,LastName,AccountName,Title,Department,ReportTo,Lead,Phone,Mobile,FaxNo,EmailId,Birthdate,OtherPhone,HomePhone from CONTACT  ", db)
        ' The table name includes the view text, but only Tables(0) is read afterwards, so the
        ' name has no effect on the output.
        da1.Fill(ds1, "CONTACT" & ComboBox5.Text & "")
        Dim i As Integer, j As Integer
        ' Example: 2 rows of 15 columns give i = 5 and 6. On i = 5 the 15 headers go to row 4,
        ' then data row 0 fills row 5 and data row 1 fills row 6. With no rows the loop never
        ' runs, so not even the headers are written.
        For i = 5 To ds1.Tables(0).Rows.Count + 4
            For j = 1 To ds1.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds1.Tables(0).Columns(j - 1).ToString
                End If
                ' Each cell is written separately through Excel's object model, and every value is
                ' written as text.
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds1.Tables(0).Rows(i - 5)(j - 1).ToString

            Next
            db.Close()
        Next
        ' CreateDirectory does nothing when the folder already exists, so these calls only create
        ' folders on the first export.
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports")
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition")

        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")


    End Sub

    ''' <summary>
    ''' Attaches PrintDocument1 to the dialog so the printer choice applies to that document, then
    ''' shows the dialog.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Exports the result of whatever query str last held, such as the all-contacts query from
    ''' ComboBox5 or a report query from Combobox3. Layout and saving match the other exports.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Miterel.mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False
        ElseIf Miterel.mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True
        End If

        ' opens excel file
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add


        'displaying excel to the user
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        ' minimizing the application
        Miterel.mainform.WindowState = FormWindowState.Minimized

        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized

        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....SALE LIST...._" & "'" & ComboBox5.Text & "'"
        Dim ds1 As New DataSet
        Dim da1 As New OleDb.OleDbDataAdapter

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        ' str runs directly against welvibex.mdb here, so it has to be valid Jet SQL for that
        ' file.
        da1 = New OleDb.OleDbDataAdapter(str, db)
        da1.Fill(ds1, "CONTACT" & ComboBox5.Text & "")

        Dim i As Integer, j As Integer
        For i = 5 To ds1.Tables(0).Rows.Count + 4
            For j = 1 To ds1.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds1.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds1.Tables(0).Rows(i - 5)(j - 1).ToString

            Next
            db.Close()
        Next
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports")
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition")

        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub

    ''' <summary>
    ''' Export for the Last 3 view. It writes the last three CONTACT rows with the fixed
    ''' fifteen-column list, using the same layout as Button5.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Miterel.mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False
        ElseIf Miterel.mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True
        End If

        ' opens excel file
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add


        'displaying excel to the user
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        ' minimizing the application
        Miterel.mainform.WindowState = FormWindowState.Minimized

        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized

        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....SALE LIST...._" & "'" & ComboBox5.Text & "'"
        Dim ds1 As New DataSet
        Dim da1 As New OleDb.OleDbDataAdapter

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        da1 = New OleDb.OleDbDataAdapter("select ContactNo,FirstName,LastName,AccountName,Title,Department,ReportTo,Lead,Phone,Mobile,FaxNo,EmailId,Birthdate,OtherPhone,HomePhone from CONTACT  ", db)
        da1.Fill(ds1, "CONTACT" & ComboBox5.Text & "")
        ' The table goes through obj.lastthree before writing only in the Last 3 view; in any
        ' other view all CONTACT rows are written.
        If ComboBox5.SelectedIndex = 1 Then obj.lastthree(ds1.Tables(0))
        Dim i As Integer, j As Integer
        For i = 5 To ds1.Tables(0).Rows.Count + 4
            For j = 1 To ds1.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds1.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds1.Tables(0).Rows(i - 5)(j - 1).ToString

            Next
            db.Close()
        Next
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports")
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition")

        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub

    ''' <summary>
    ''' Exports the Contact No. report to Excel with the shared layout and file naming.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Miterel.mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False
        ElseIf Miterel.mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True
        End If

        ' opens excel file
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add


        'displaying excel to the user
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        ' minimizing the application
        Miterel.mainform.WindowState = FormWindowState.Minimized

        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized

        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....SALE LIST...._" & "'" & ComboBox5.Text & "'"
        Dim ds1 As New DataSet
        Dim da1 As New OleDb.OleDbDataAdapter

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        ' Same eight columns in the same order as the Contact No. report query, so the sheet lines
        ' up with DataGridView2 in that report.
        da1 = New OleDb.OleDbDataAdapter("select ContactNo,phone,FirstName,LastName,Title,Lead,Birthdate,Assistants from CONTACT  ", db)
        da1.Fill(ds1, "CONTACT" & ComboBox5.Text & "")
        Dim i As Integer, j As Integer
        For i = 5 To ds1.Tables(0).Rows.Count + 4
            For j = 1 To ds1.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds1.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds1.Tables(0).Rows(i - 5)(j - 1).ToString

            Next
            db.Close()
        Next
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports")
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition")

        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub

    ''' <summary>
    ''' Exports the Contact Name report to Excel; besides the shared steps, it also sends
    ''' parent_form behind other windows.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Miterel.mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False
        ElseIf Miterel.mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True
        End If
        ' opens excel file
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add


        'displaying excel to the user
        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        ' minimizing the application
        Miterel.mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized

        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....SALE LIST...._" & "'" & ComboBox5.Text & "'"
        Dim ds1 As New DataSet
        Dim da1 As New OleDb.OleDbDataAdapter

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory() & "\welvibex.mdb" & ";User Id=;Password=;")
        ' Same columns and order as the Contact Name report query.
        da1 = New OleDb.OleDbDataAdapter("select FirstName,LastName,ContactNo,phone,Title,Lead,Birthdate,Assistants from CONTACT  ", db)
        da1.Fill(ds1, "CONTACT" & ComboBox5.Text & "")
        Dim i As Integer, j As Integer
        For i = 5 To ds1.Tables(0).Rows.Count + 4
            For j = 1 To ds1.Tables(0).Columns.Count
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).Value = ds1.Tables(0).Columns(j - 1).ToString
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds1.Tables(0).Rows(i - 5)(j - 1).ToString

            Next
            db.Close()
        Next
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports")
        System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition")

        xlBook.SaveAs(System.IO.Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")

    End Sub


    ''' <summary>
    ''' Setting Handled to True swallows the key, so a keystroke reaches Txtphone only when
    ''' Class3.numericonly returns False for its character code.
    ''' </summary>
    Private Sub Txtphone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtphone.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Button9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        ' This pair reads parent_form's image list, not lead_hom's as the other hover handlers do.
        Button9.BackgroundImage = parent_form.ImageList1.Images(13)
    End Sub
    Private Sub Button9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Button9.BackgroundImage = parent_form.ImageList1.Images(12)
    End Sub
    ''' <summary>
    ''' Each tick reruns getdata. A contact number typed by hand into Txtfname is replaced on the
    ''' next tick, and rows saved elsewhere move the proposal up without reloading the form.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        getdata()
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
