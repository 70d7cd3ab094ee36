' Lets the user browse, add, edit, delete, print and export campaign records held in a Jet
' database in the working directory. Load opens a connection that comclient keeps for inserts,
' then calls getdata to propose the next campaign number; Timer2, the save handler and the back
' handler call getdata again. Cmbcampaignhome fills DataGridView2 with report columns, while
' ComboBox5 fills DataGridView1 with whole rows whose first cell acts as a tick box for select
' all, edit and delete. The shared field str keeps the latest statement built here, so the Excel
' exports can run it again, and ds2 keeps the latest loaded set, which Button2 and Button3 empty.
' ComboBox_new and the other openers show, or build, forms held in mainModule.
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class Compaign_Home
    ''' <summary>
    ''' Many handlers, and getdata, point this at a fresh, closed connection, so its state depends
    ''' on which handler ran last. Code that uses it opens it first if it is closed, as
    ''' Button1_Click_3 and Label1_Click_1 do.
    ''' </summary>
    Dim db As New OleDb.OleDbConnection
    'Creating an instance of OleDbCommand 
    Dim cmd1 As New OleDb.OleDbCommand
    ''' <summary>
    ''' Bound to a connection once, in Load. Both inserts in the save handler run through this
    ''' command.
    ''' </summary>
    Dim comclient As New OleDb.OleDbCommand
    ''' <summary>
    ''' Holds the latest statement built on this form. Both Excel exports hand it to a new adapter,
    ''' so switching views changes what the next export writes.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Supplies returndataset, which gives the DataSet that each view binds to, and lastthree,
    ''' which the DataGridView1 export uses.
    ''' </summary>
    Dim obj As Class3 = New Class3
    Dim yes As Boolean
    ''' <summary>
    ''' Starts with no tables, so code that reads ds2.Tables(0) works only after a view has assigned
    ''' ds2. Button2 and Button3 stay hidden until then.
    ''' </summary>
    Dim ds2 As New DataSet
    Dim ds3 As New DataSet
    Dim ds4 As New DataSet
    Dim str1 As String
    Dim str2 As String
    ''' <summary>
    ''' Adapter used by getdata alone.
    ''' </summary>
    Dim da1 As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Workbook filled by the two Excel exports. Each export replaces it with a new one.
    ''' </summary>
    Dim xlBook As Excel.Workbook
    ''' <summary>
    ''' Brings New_Compaign_hom from mainModule to the front when it is visible. Otherwise it
    ''' replaces that form with a new instance at (2, 2), kept on top, whose width is this form's
    ''' Location.X less one; for example, an X of 300 gives a width of 299.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If mainModule.New_Compaign_hom.Visible = True Then
            mainModule.New_Compaign_hom.BringToFront()
        Else
            mainModule.New_Compaign_hom = New New_Compaign
            mainModule.New_Compaign_hom.Location = New Drawing.Point(2, 2)
            mainModule.New_Compaign_hom.Height = 740
            mainModule.New_Compaign_hom.Width = Location.X - 1
            mainModule.New_Compaign_hom.ShowInTaskbar = False
            mainModule.New_Compaign_hom.Show()
            mainModule.New_Compaign_hom.StartPosition = FormStartPosition.Manual
            mainModule.New_Compaign_hom.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
            mainModule.New_Compaign_hom.TopMost = True
            mainModule.New_Compaign_hom.Text = "Welvibex World  Sales"
        End If
    End Sub

    ''' <summary>
    ''' Colours Panel2 when the main form's ComboBox1 is at its first entry. It then hides the grids
    ''' and the export, print and clear buttons until a view is chosen, opens the connection that
    ''' comclient keeps, and fills in the proposed campaign number.
    ''' </summary>
    Private Sub Compaign_Home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mainModule.parent_form.ComboBox1.SelectedIndex = 0 Then
            Me.Panel2.BackColor = Color.LightCoral
        End If
        Me.Panel5.Visible = False
        Me.Panel1.Visible = False
        ' GetCurrentDirectory returns the process's working directory, not necessarily the
        ' program's folder, so the database file has to sit in whatever directory is current when
        ' this runs.
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")
        comclient.Connection = db
        db.Open()

        Me.Panel_grid.Visible = False
        Me.DataGridView2.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = False
        Me.Button5.Visible = False
        Me.Button9.Visible = False
        Me.Button4.Visible = False
        ' getdata runs after db.Open and points db at a new, closed connection. From then on the
        ' connection opened just above is reachable only through comclient, and no handler here
        ' closes it through db.
        getdata()
    End Sub


    ''' <summary>
    ''' Switches to the report view. It hides DataGridView1 and its panels, lays out Panel1 and
    ''' DataGridView2, and fills that grid with CAMPAIGN columns in an order set by the chosen
    ''' entry. Entry 0 puts CampaignNo first, entry 1 puts CampaignName first, and entry 2 shows
    ''' dates, description, counts and costs.
    ''' </summary>
    Private Sub Cmbcampaignhome_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmbcampaignhome.SelectedIndexChanged
        Me.DataGridView1.Visible = False
        Me.Pnlviewc.Visible = False
        Me.GroupBox4.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = False

        Me.Panel1.Visible = True
        Me.Panel1.Location = New Drawing.Point(0, 68)
        Me.Panel1.Size = New Drawing.Size(823, 445)
        Me.DataGridView2.Location = New Drawing.Point(-1, 48)
        Me.DataGridView2.Size = New Drawing.Size(820, 380)
        Me.DataGridView2.Visible = True
        ' Opening db here does not feed the grid. obj cannot see this private field, so the rows
        ' come from its own returndataset call.
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")


        If Cmbcampaignhome.SelectedIndex = 0 Then
            Try
                Me.Button4.Visible = True
                Me.Button9.Visible = True
                db.Open()
                Me.Label4.Text = "Campaign No."
                str = ""
                str = "select CampaignNo,CampaignOwner,CampaignName,Type,Status  from CAMPAIGN "
                ' returndataset is called twice. The first result is reset and cleared, then
                ' replaced by the second, which is the set that gets bound. str keeps this query
                ' for the report export in Button4_Click_5.
                ds2 = obj.returndataset(str)
                ds2.Reset()
                ds2.Clear()
                ds2 = obj.returndataset(str)
                ' The table is looked up by the name data. If the returned set names it
                ' differently, the indexer yields Nothing and the grid shows no rows.
                Me.DataGridView2.DataSource = ds2.Tables("data")

                Me.Button2.Visible = True
                Me.Button3.Visible = True
                Me.DataGridView2.RowHeadersVisible = False
                Me.DataGridView2.AutoResizeRows()
                Me.DataGridView2.ForeColor = Color.Black
                Me.DataGridView2.RowHeadersVisible = False
                db.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try

        ElseIf Cmbcampaignhome.SelectedIndex = 1 Then
            ' Same steps as entry 0, but CampaignName leads the columns and Label4 is titled to
            ' match.
            Try
                Me.Button4.Visible = True
                Me.Button9.Visible = True
                db.Open()
                Me.Label4.Text = "Campaign Name"
                str = ""
                str = "select CampaignName,CampaignOwner,CampaignNo,Type,Status  from CAMPAIGN "
                ds2 = obj.returndataset(str)
                ds2.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)
                Me.DataGridView2.DataSource = ds2.Tables("data")

                Me.Button2.Visible = True
                Me.Button3.Visible = True
                Me.DataGridView2.AutoResizeRows()
                Me.DataGridView2.ForeColor = Color.Black
                Me.DataGridView2.RowHeadersVisible = False
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try


        ElseIf Cmbcampaignhome.SelectedIndex = 2 Then
            ' Entry 2 also clears the grid's child controls and the first returned table's columns
            ' before the reset. If that set has no table, Tables(0) throws and the Catch shows the
            ' message. This branch does not show Button4 or Button9.
            Try
                Me.DataGridView2.Controls.Clear()
                db.Open()
                str = ""
                str = "select startdate,enddate,campaignno,campaignname,description,numsent,expectedresponse,expectedrevenue,budgecost,actualcost from CAMPAIGN  "
                ds2 = obj.returndataset(str)
                ds2.Tables(0).Columns.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)
                Me.DataGridView2.DataSource = ds2.Tables("data")
                Me.DataGridView2.RowHeadersVisible = False

                Me.Button2.Visible = True
                Me.Button3.Visible = True
                Me.DataGridView2.AutoResizeRows()
                Me.DataGridView2.ForeColor = Color.Black
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Switches to the full-row view, with DataGridView1 inside Panel_grid. Entry 0 binds every
    ''' CAMPAIGN row. Entry 1 binds a DataView holding the last three rows in the order the query
    ''' returns them, and that query has no ORDER BY.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Panel_grid.Visible = True
        Me.Panel_grid.Location = New Drawing.Point(0, 68)
        Me.Panel_grid.Size = New Drawing.Size(822, 445)
        DataGridView1.Visible = True
        Me.Panel1.Visible = False


        If ComboBox5.SelectedIndex = 0 Then
            Me.Button5.Visible = True
            Me.Button9.Visible = True
            Me.Label3.Text = "All Campaigns"


            Dim objtext As New System.Windows.Forms.TextBox
            objtext.Text = "veldetia"
            str = "select * from CAMPAIGN  "
            ds2 = obj.returndataset(str)
            Me.DataGridView1.DataSource = ds2.Tables(0)

            Me.DataGridView1.AllowUserToDeleteRows = True
            ' With the new-row line turned off, RowCount equals the number of data rows, which the
            ' edit handler's tick count relies on.
            Me.DataGridView1.AllowUserToAddRows = False

            Me.DataGridView1.AutoResizeRows()
            Me.DataGridView1.AllowUserToResizeColumns = True
            DataGridView1.Width = Me.Width
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DataGridView1.ForeColor = Color.Black

            DataGridView1.MultiSelect = True
            Me.DataGridView1.RowHeadersVisible = False

        ElseIf ComboBox5.SelectedIndex = 1 Then
            Me.Button5.Visible = True
            Me.Button9.Visible = True
            Try
                Me.Label3.Text = "Last 3 Campaigns"
                str = ""
                str = "select * from CAMPAIGN"
                ds2 = obj.returndataset(str)
                Panel_grid.Visible = True
                Me.DataGridView1.AllowUserToDeleteRows = True
                Me.DataGridView1.AllowUserToAddRows = False
                Me.DataGridView1.AutoResizeRows()
                Me.DataGridView1.AllowUserToResizeColumns = True
                Me.DataGridView1.Width = Me.Width
                Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                Me.DataGridView1.ForeColor = Color.Black
                Me.DataGridView1.MultiSelect = True
                Me.DataGridView1.RowHeadersVisible = False
                Dim count As Integer = ds2.Tables("data").Rows.Count
                ' CurrentRows hides rows marked as deleted, so the Delete calls below trim the
                ' view without sending anything to the database.
                Dim dv As New DataView(ds2.Tables("data"), "", "", DataViewRowState.CurrentRows)
                ' With 7 rows, z runs 3, 2, 1, 0, leaving rows 4 to 6. With 3 rows or fewer
                ' nothing is removed. Walking downward keeps the lower indices valid even if
                ' Delete drops an added row outright.
                If count > 3 Then
                    Dim z As Integer
                    For z = count - 4 To 0 Step -1
                        dv.Table.Rows(z).Delete()
                    Next
                End If

                Me.DataGridView1.DataSource = dv


            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Another loader for DataGridView2. Entry 0 shows CAMPAIGNHOME, entry 1 shows every CAMPAIGN
    ''' column, entry 2 shows the date and cost columns, and entry 3 only empties ds2's first table.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DataGridView1.Visible = False
        Me.Pnlviewc.Visible = False
        Me.Panel1.Location = New Drawing.Point(-1, 53)
        Me.Panel1.Size = New Drawing.Size(810, 430)
        Me.DataGridView2.Location = New Drawing.Point(-1, 50)
        Me.DataGridView2.Size = New Drawing.Size(810, 370)
        Me.DataGridView2.Visible = True
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")


        If Cmbcampaignhome.SelectedIndex = 0 Then

            Try
                db.Open()
                str = ""
                str = "select *  from CAMPAIGNHOME "
                ds2 = obj.returndataset(str)
                ds2.Reset()
                ds2.Clear()
                ds2 = obj.returndataset(str)
                Me.DataGridView2.DataSource = ds2.Tables("data")
                Me.DataGridView2.RowHeadersVisible = False

                Me.DataGridView2.AutoResizeRows()
                Me.DataGridView2.ForeColor = Color.Black
                Me.DataGridView2.RowHeadersVisible = False
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try


        ElseIf Cmbcampaignhome.SelectedIndex = 1 Then

            Try
                db.Open()
                str = ""
                str = "select *  from CAMPAIGN "
                ds2 = obj.returndataset(str)
                ds2.Tables(0).Columns.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)
                Me.DataGridView2.DataSource = ds2.Tables("data")

                Panel_grid.Visible = True
                Me.DataGridView2.AutoResizeRows()

                Me.DataGridView2.ForeColor = Color.Black
                Me.DataGridView2.RowHeadersVisible = False
            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try


        ElseIf Cmbcampaignhome.SelectedIndex = 2 Then

            Try
                Me.DataGridView2.Controls.Clear()
                db.Open()
                str = ""
                str = "select startdate,enddate,campaignno,campaignname,description,numsent,expectedresponse,expectedrevenue,budgecost,actualcost from CAMPAIGN  "
                ds2 = obj.returndataset(str)
                ds2.Tables(0).Columns.Clear()
                ds2.Reset()
                ds2 = obj.returndataset(str)
                Me.DataGridView2.DataSource = ds2.Tables("data")
                Me.DataGridView2.RowHeadersVisible = False

                Panel_grid.Visible = True

                Me.DataGridView2.AutoResizeRows()
                Me.DataGridView2.ForeColor = Color.Black

            Catch ex As Exception
                MsgBox(ex.Message)
                db.Close()
            End Try
        ElseIf Cmbcampaignhome.SelectedIndex = 3 Then
            ' Throws if ds2 has no table yet, and no Try surrounds this branch.
            ds2.Tables(0).Columns.Clear()
        End If


    End Sub
    ''' <summary>
    ''' Passes a DELETE on CAMPAIGN with no WHERE clause to returndataset, then sets DataGridView1
    ''' to full-row multi-select.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objtext As New System.Windows.Forms.TextBox
        objtext.Text = "veldetia"
        str = "delete from  CAMPAIGN "
        ds2 = obj.returndataset(str)
        Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ForeColor = Color.Black

        Me.DataGridView1.MultiSelect = True

    End Sub
    ''' <summary>
    ''' Ticks the first cell of every row in DataGridView1, the same body as Label_select_Click_1,
    ''' which is the one wired by a Handles clause.
    ''' </summary>
    Private Sub Label_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            For Each row As DataGridViewRow In Me.DataGridView1.Rows
                row.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns from the full-row view to the report grid in Panel1.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DataGridView1.Visible = False
        Me.DataGridView2.Visible = True
        Panel_grid.Visible = False
        Me.Panel1.Visible = True
    End Sub
    ''' <summary>
    ''' Any content click toggles the current row's Select box, ticking it when clear and clearing
    ''' it when ticked.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim irow As System.Windows.Forms.DataGridViewRow = DataGridView1.CurrentRow
        ' Under late binding, a cell holding Nothing compares as not True, so an unset box becomes
        ' True on the first click.
        irow.Cells(0).Value = Not (irow.Cells(0).Value = True)
    End Sub
    ''' <summary>
    ''' Builds a separate New_Compaign, shows it at the top left with a fixed size, and hides this
    ''' form. This instance is held only in a local variable, not in mainModule.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim newcompaign As New New_Compaign
        newcompaign.Visible = True
        newcompaign.BringToFront()
        newcompaign.Location = New Drawing.Point(0, 0)
        newcompaign.Size = New Drawing.Size(794, 529)
        Me.Visible = False
    End Sub
    ''' <summary>
    ''' Leaves both views. It collapses Panel1, empties ds2's first table, shows Pnlviewc with
    ''' GroupBox4, and hides the grids and the export, print and clear buttons.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.GroupBox4.Visible = True

        Me.Panel1.Location = New Drawing.Point(-1, 467)
        Me.Panel1.Size = New Drawing.Size(817, 54)
        Me.DataGridView2.Size = New Drawing.Size(812, 14)
        ' ds2 must hold a table here, or Tables(0) throws with no Catch. Button2 is hidden at load
        ' and made visible only after a report view has assigned ds2. Clearing the columns also
        ' blanks any grid still bound to that table.
        ds2.Tables(0).Columns.Clear()
        Me.Panel_grid.Visible = False
        Me.Pnlviewc.Visible = True
        Me.DataGridView2.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = False
        Me.Cmbcampaignhome.Text = "Select"
        Me.Panel1.Visible = False
        Me.Button4.Visible = False
        Me.Button5.Visible = False
        Me.Button9.Visible = False

    End Sub
    Private Sub Pnlviewc_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Pnlviewc.Paint

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same precondition as Button2: ds2 must already hold a table. The report grid lets go of
        ' it first, so it is left empty.
        DataGridView2.DataSource = Nothing
        ds2.Tables(0).Columns.Clear()

        ' Unlike Button2, this keeps both buttons visible, so the user stays in the emptied report
        ' view.
        Me.Button2.Visible = True
        Me.Button3.Visible = True
    End Sub

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub


    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This local connection shadows the db field inside this method. Fill opens and closes it
        ' for the read.
        Dim db As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")

        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter
        da = New OleDbDataAdapter("select * from CAMPAIGNHOME", db)
        da.Fill(ds)
        Dim i As Integer
        Dim lastuser As Integer = ds.Tables(0).Rows.Count - 1
        For i = 0 To lastuser
        Next


    End Sub
    ''' <summary>
    ''' Proposes the next campaign number in Txtaccno from the CAMPAIGN rows ordered by CampaignNo,
    ''' or 1 when the table is empty. It also replaces the db field, so a caller cannot count on db
    ''' keeping an earlier open connection after this call.
    ''' </summary>
    Public Sub getdata()
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")
        Dim ds As New DataSet
        da1 = New OleDbDataAdapter("select * from CAMPAIGN order by CampaignNo", db)
        ' Fill opens the closed connection for the read and closes it again, so no Open is needed
        ' here.
        da1.Fill(ds, "CAMPAIGN")
        Dim count As Integer
        count = ds.Tables(0).Rows.Count
        If count = 0 Then
            Me.Txtaccno.Text = 1
        Else
            ' The next number is the first column of the last row the adapter returns, plus one.
            ' The query orders by CampaignNo, so this is the largest number. If the last row holds
            ' 41, the box shows 42. Integer.Parse throws if that column holds anything but digits.
            Me.Txtaccno.Text = (Integer.Parse(ds.Tables(0).Rows(count - 1).Item(0)) + 1).ToString()
        End If

    End Sub
    ''' <summary>
    ''' Saves a new campaign from the four boxes. It checks that they are filled, rejects a number
    ''' already in CAMPAIGN, inserts the row into CAMPAIGN and CAMPAIGNHOME, then clears the boxes
    ''' and proposes the next number.
    ''' </summary>
    Private Sub Button1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")
        ' Or evaluates all four tests. When a box is empty, each box is painted red or white by
        ' its own test, Panel5 is shown, and the method returns before touching the database.
        If Me.Txtaccno.Text = "" Or Me.Txtaccname.Text = "" Or Me.Txttype.Text = "" Or Me.Txtphone.Text = "" Then
            If Me.Txtaccno.Text = "" Then
                Me.Txtaccno.BackColor = Color.Red
            Else
                Me.Txtaccno.BackColor = Color.White
            End If
            If Me.Txtaccname.Text = "" Then
                Me.Txtaccname.BackColor = Color.Red
            Else
                Me.Txtaccname.BackColor = Color.White
            End If
            If Me.Txttype.Text = "" Then
                Me.Txttype.BackColor = Color.Red
            Else
                Me.Txttype.BackColor = Color.White
            End If
            If Me.Txtphone.Text = "" Then
                Me.Txtphone.BackColor = Color.Red
            Else
                Me.Txtphone.BackColor = Color.White
            End If
            Me.Panel5.Visible = True
            Me.Txtaccno.Focus()
            Return
        End If
        ' Opens the connection made at the top of this handler for the duplicate check. The
        ' inserts below use comclient's connection instead.
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Dim da As New OleDb.OleDbDataAdapter
        da = New OleDbDataAdapter("select * from CAMPAIGN", db)
        Dim ds As New DataSet
        da.Fill(ds)
        Me.BindingContext(ds).Position = 1
        Dim last As Integer = Me.BindingContext(ds).Count
        If ds.Tables(0).Rows.Count > 0 Then
            Dim i As Integer
            Dim lastuser As Integer = ds.Tables(0).Rows.Count - 1
            For i = 0 To lastuser
                ' A late-bound comparison of the typed text with column 0 of each row. If that
                ' column is numeric, the text is compared as a number, so 07 would match 7. A
                ' match stops the save with the box focused.
                If Me.Txtaccno.Text = ds.Tables(0).Rows(i).Item(0) Then
                    MessageBox.Show("This Accountno  already exists, use a different no.", "Message", MessageBoxButtons.OK)
                    Me.Txtaccno.Focus()
                    Exit Sub
                End If
            Next i


        End If
        Me.BindingContext(ds).Position = Me.BindingContext(ds).Count
        Dim count As Integer = ds.Tables(0).Rows.Count
        count = count + 1
        Dim cmd As New OleDb.OleDbCommand
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If

        ' OLE DB binds ? markers by position and ignores the parameter names, so the four
        ' AddWithValue calls must stay in the column order of the statement.
        comclient.CommandText = "insert into CAMPAIGN(CampaignNo,CampaignName,Type,Status) values(?,?,?,?)"
        comclient.Parameters.Clear()
        comclient.Parameters.AddWithValue("@CampaignNo", Me.Txtaccno.Text)
        comclient.Parameters.AddWithValue("@CampaignName", Me.Txtaccname.Text)
        comclient.Parameters.AddWithValue("@Type", Me.Txttype.Text)
        comclient.Parameters.AddWithValue("@Status", Me.Txtphone.Text)

        comclient.ExecuteNonQuery()
        ' The same four parameters stay on the command for this second insert, which is why Clear
        ' comes after it. CAMPAIGNHOME receives an identical row.
        comclient.CommandText = "insert into CAMPAIGNHOME(CampaignNo,CampaignName,Type,Status) values(?,?,?,?)"

        comclient.ExecuteNonQuery()
        comclient.Parameters.Clear()
        Me.Panel5.Visible = False

        ' Reads the name through mainModule before the boxes are cleared below. If that reference
        ' is this form, moving the clearing above this line would send an empty name to lead_hom.
        mainModule.lead_hom.txtmail.Text = mainModule.new_Compaign_Home.Txtaccname.Text
        MessageBox.Show("Data successfully saved", "Message")
        Me.Txtaccname.Text = ""
        Me.Txttype.Text = ""
        Me.Txtphone.Text = ""

        Me.Txtaccno.BackColor = Color.White
        Me.Txtaccname.BackColor = Color.White
        Me.Txttype.BackColor = Color.White
        Me.Txtphone.BackColor = Color.White
        db.Close()
        ' Txtaccno is not cleared above because getdata overwrites it with the next number.
        ' getdata also replaces db, so the second Close acts on that new connection.
        getdata()
        db.Close()

    End Sub

    ''' <summary>
    ''' Hides the forms listed in hideall, including the one held as new_Compaign_Home, then opens a
    ''' fresh search form as a borderless MDI child at the top left.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        hideall()

        mainModule.parent_form.BringToFront()
        mainModule.new_search = New Search_quarodor
        mainModule.new_search.Show()

        mainModule.new_search.Location = New Drawing.Point(0, 0)
        mainModule.new_search.Height = 523
        mainModule.new_search.Width = 825
        mainModule.new_search.ShowInTaskbar = False
        mainModule.new_search.Show()
        mainModule.new_search.StartPosition = FormStartPosition.Manual
        mainModule.new_search.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        mainModule.new_search.TopMost = True
        ' MdiParent is set after Show, turning the already visible search form into a child of
        ' parent_form.
        mainModule.new_search.MdiParent = mainModule.parent_form
        mainModule.new_search.FormBorderStyle = Windows.Forms.FormBorderStyle.None

    End Sub
    ''' <summary>
    ''' Hides each mainModule form listed below. A reference that is Nothing makes Hide throw and
    ''' skips the rest. With no Return statement, the function yields 0.
    ''' </summary>
    Public Function hideall() As Integer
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


    ''' <summary>
    ''' Opens the form chosen in the New list. Entries other than 1 and 4 bring a visible form
    ''' forward, or else build a new instance, show it, and make it a borderless, topmost MDI child
    ''' of parent_form at the top left. Picking the entry that is already selected raises no
    ''' SelectedIndexChanged, so nothing opens.
    ''' </summary>
    Private Sub ComboBox_new_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_new.SelectedIndexChanged
        If ComboBox_new.SelectedIndex = 0 Then
            If mainModule.prod.Visible = True Then
                mainModule.prod.BringToFront()
            Else
                mainModule.prod = New product
                mainModule.prod.Location = New Drawing.Point(0, 0)
                mainModule.prod.Height = 520
                mainModule.prod.Width = 826
                mainModule.prod.ShowInTaskbar = False
                mainModule.prod.Show()
                mainModule.prod.StartPosition = FormStartPosition.Manual
                mainModule.prod.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.prod.TopMost = True
                mainModule.prod.MdiParent = mainModule.parent_form
                mainModule.prod.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 1 Then
            ' Unlike the other entries, newcomp is reused, and recreated only once closed, so the
            ' edit handler fills the same instance this shows.
            If mainModule.newcomp.Visible = True Then
                mainModule.newcomp.BringToFront()
            Else
                If mainModule.newcomp.IsDisposed Then mainModule.newcomp = New New_Compaign
                mainModule.newcomp.Location = New Drawing.Point(0, 0)
                mainModule.newcomp.Height = 500
                mainModule.newcomp.Width = 826
                mainModule.newcomp.ShowInTaskbar = False
                mainModule.newcomp.Show()
                mainModule.newcomp.StartPosition = FormStartPosition.Manual
                mainModule.newcomp.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.newcomp.TopMost = True
                mainModule.newcomp.MdiParent = mainModule.parent_form
                mainModule.newcomp.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        ElseIf ComboBox_new.SelectedIndex = 2 Then
            If mainModule.lead_form.Visible = True Then
                mainModule.lead_form.BringToFront()
            Else

                mainModule.lead_form = New Leadkalps
                mainModule.lead_form.Location = New Drawing.Point(0, 0)
                mainModule.lead_form.Height = 520
                mainModule.lead_form.Width = 826
                mainModule.lead_form.ShowInTaskbar = False
                mainModule.lead_form.Show()
                mainModule.lead_form.StartPosition = FormStartPosition.Manual
                mainModule.lead_form.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.lead_form.TopMost = True
                mainModule.lead_form.MdiParent = mainModule.parent_form
                mainModule.lead_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If


        ElseIf ComboBox_new.SelectedIndex = 3 Then
            If mainModule.task1.Visible = True Then
                mainModule.task1.BringToFront()
            Else
                mainModule.task1 = New new_Document
                mainModule.task1.Location = New Drawing.Point(0, 0)
                mainModule.task1.Height = 520
                mainModule.task1.Width = 817
                mainModule.task1.ShowInTaskbar = False
                mainModule.task1.Show()
                mainModule.task1.StartPosition = FormStartPosition.Manual
                mainModule.task1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.task1.TopMost = True
                mainModule.task1.MdiParent = mainModule.parent_form
                mainModule.task1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If

        ElseIf ComboBox_new.SelectedIndex = 4 Then
            ' Entry 4 has no visibility check. It sets acglobal to 0 and builds a new account form
            ' on every pick.
            mainModule.acglobal = 0

            mainModule.New_Account_form = New New_Account
            mainModule.New_Account_form.Location = New Drawing.Point(0, 0)
            mainModule.New_Account_form.Height = 520
            mainModule.New_Account_form.Width = 826
            mainModule.New_Account_form.ShowInTaskbar = False
            mainModule.New_Account_form.Show()
            mainModule.New_Account_form.StartPosition = FormStartPosition.Manual
            mainModule.New_Account_form.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
            mainModule.New_Account_form.TopMost = True

            mainModule.New_Account_form.MdiParent = mainModule.parent_form
            mainModule.New_Account_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        ElseIf ComboBox_new.SelectedIndex = 5 Then
            If mainModule.New_contact.Visible = True Then
                mainModule.New_contact.BringToFront()
            Else
                mainModule.New_contact = New contact
                mainModule.New_contact.Location = New Drawing.Point(0, 0)
                mainModule.New_contact.Height = 520
                mainModule.New_contact.Width = 826
                mainModule.New_contact.ShowInTaskbar = False
                mainModule.New_contact.Show()
                mainModule.New_contact.StartPosition = FormStartPosition.Manual
                mainModule.New_contact.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.New_contact.TopMost = True
                mainModule.New_contact.MdiParent = mainModule.parent_form
                mainModule.New_contact.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If

        ElseIf ComboBox_new.SelectedIndex = 6 Then
            If mainModule.new_opportunity.Visible = True Then
                mainModule.new_opportunity.BringToFront()
            Else
                mainModule.new_opportunity = New opportunity
                mainModule.new_opportunity.Location = New Drawing.Point(0, 0)
                mainModule.new_opportunity.Height = 520
                mainModule.new_opportunity.Width = 826
                mainModule.new_opportunity.ShowInTaskbar = False
                mainModule.new_opportunity.Show()
                mainModule.new_opportunity.StartPosition = FormStartPosition.Manual
                mainModule.new_opportunity.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.new_opportunity.TopMost = True
                mainModule.new_opportunity.MdiParent = mainModule.parent_form
                mainModule.new_opportunity.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If

        ElseIf ComboBox_new.SelectedIndex = 7 Then
            If mainModule.New_contract.Visible = True Then
                mainModule.New_contract.BringToFront()
            Else
                mainModule.New_contract = New Contract
                mainModule.New_contract.Location = New Drawing.Point(0, 0)
                mainModule.New_contract.Height = 520
                mainModule.New_contract.Width = 826
                mainModule.New_contract.ShowInTaskbar = False
                mainModule.New_contract.Show()
                mainModule.New_contract.StartPosition = FormStartPosition.Manual
                mainModule.New_contract.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.New_contract.TopMost = True
                mainModule.New_contract.MdiParent = mainModule.parent_form
                mainModule.New_contract.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If

        ElseIf ComboBox_new.SelectedIndex = 8 Then
            If mainModule.invoice1.Visible = True Then
                mainModule.invoice1.BringToFront()
            Else
                mainModule.invoice1 = New salesorder
                mainModule.invoice1.Location = New Drawing.Point(0, 0)
                mainModule.invoice1.Height = 520
                mainModule.invoice1.Width = 826
                mainModule.invoice1.ShowInTaskbar = False
                mainModule.invoice1.Show()
                mainModule.invoice1.StartPosition = FormStartPosition.Manual
                mainModule.invoice1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.invoice1.TopMost = True
                mainModule.invoice1.MdiParent = mainModule.parent_form
                mainModule.invoice1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If

        ElseIf ComboBox_new.SelectedIndex = 9 Then
            If mainModule.solu.Visible = True Then
                mainModule.solu.BringToFront()
            Else
                mainModule.solu = New New_Solution
                mainModule.solu.Location = New Drawing.Point(0, 0)
                mainModule.solu.Height = 520
                mainModule.solu.Width = 826
                mainModule.solu.ShowInTaskbar = False
                mainModule.solu.Show()
                mainModule.solu.StartPosition = FormStartPosition.Manual
                mainModule.solu.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.solu.TopMost = True
                mainModule.solu.MdiParent = mainModule.parent_form
                mainModule.solu.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If

        ElseIf ComboBox_new.SelectedIndex = 10 Then
            If mainModule.New_document1.Visible = True Then
                ' When the document form is already visible, New_product1 is hidden before the
                ' document form is brought forward.
                mainModule.New_product1.Hide()
                mainModule.New_document1.BringToFront()
            Else

                mainModule.New_document1 = New New_Doument2
                mainModule.New_document1.Location = New Drawing.Point(0, 0)
                mainModule.New_document1.Height = 520
                mainModule.New_document1.Width = 826
                mainModule.New_document1.ShowInTaskbar = False
                mainModule.New_document1.Show()
                mainModule.New_document1.StartPosition = FormStartPosition.Manual
                mainModule.New_document1.MdiParent = mainModule.parent_form
                mainModule.New_document1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 0)
                mainModule.New_document1.TopMost = True
                mainModule.New_document1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If

        End If
    End Sub

    ''' <summary>
    ''' These pairs swap label images loaded from files in the working directory. Image.FromFile
    ''' throws FileNotFoundException when a file is absent. They carry no Handles clause, unlike the
    ''' ImageList versions further down.
    ''' </summary>
    Private Sub Label_select_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Label_select.BackgroundImage = System.Drawing.Image.FromFile(Directory.GetCurrentDirectory() & "\selectall1.jpg")
    End Sub
    Private Sub Label_select_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Label_select.BackgroundImage = System.Drawing.Image.FromFile(Directory.GetCurrentDirectory() & "\selectall.jpg")
    End Sub
    Private Sub Label1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Label1.BackgroundImage = System.Drawing.Image.FromFile(Directory.GetCurrentDirectory() & "\delete1.jpg")
    End Sub
    Private Sub Label1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Label1.BackgroundImage = System.Drawing.Image.FromFile(Directory.GetCurrentDirectory() & "\delete.jpg")
    End Sub

    Private Sub Label2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Label2.BackgroundImage = System.Drawing.Image.FromFile(Directory.GetCurrentDirectory() & "\edit1.jpg")
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Label2.BackgroundImage = System.Drawing.Image.FromFile(Directory.GetCurrentDirectory() & "\edit.jpg")
    End Sub
    ''' <summary>
    ''' Entering shows one ImageList1 entry and leaving restores the neighbouring one.
    ''' </summary>
    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Label7.BackgroundImage = ImageList1.Images(7)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Label7.BackgroundImage = ImageList1.Images(6)
    End Sub

    ''' <summary>
    ''' These hover images come from lead_hom's ImageList1 in mainModule, so that form must exist
    ''' for the labels to change.
    ''' </summary>
    Private Sub Label1_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Me.Label1.BackgroundImage = mainModule.lead_hom.ImageList1.Images(9)
    End Sub
    Private Sub Label1_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Me.Label1.BackgroundImage = mainModule.lead_hom.ImageList1.Images(8)
    End Sub

    Private Sub Label2_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        Me.Label2.BackgroundImage = mainModule.lead_hom.ImageList1.Images(11)
    End Sub

    Private Sub Label2_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Me.Label2.BackgroundImage = mainModule.lead_hom.ImageList1.Images(10)
    End Sub
    Private Sub Label7_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Me.Label7.BackgroundImage = mainModule.lead_hom.ImageList1.Images(3)
    End Sub

    Private Sub Label7_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Me.Label7.BackgroundImage = mainModule.lead_hom.ImageList1.Images(2)
    End Sub

    ''' <summary>
    ''' Button hover images from this form's ImageList1. Entering and leaving swap between adjacent
    ''' entries.
    ''' </summary>
    Private Sub Button2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Me.Button2.BackgroundImage = ImageList1.Images(9)
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Me.Button2.BackgroundImage = ImageList1.Images(8)
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Me.Button3.BackgroundImage = ImageList1.Images(10)
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Me.Button1.BackgroundImage = ImageList1.Images(1)
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Me.Button1.BackgroundImage = ImageList1.Images(0)
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        Me.Button8.BackgroundImage = ImageList1.Images(3)
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Me.Button8.BackgroundImage = ImageList1.Images(2)
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Assigning Document makes the dialog use PrintDocument1's PrinterSettings, so the choices
        ' made in it apply to that document.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.ShowDialog()

    End Sub
    ''' <summary>
    ''' Exports the DataGridView1 view to a new Excel workbook, with the title in B2, column names
    ''' in row 4 and data from row 5, then saves it under Excel_Reports\disposition in the working
    ''' directory.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' parent_form is hidden when the main form is minimized and shown when it is normal. A
        ' maximized main form leaves it as it is.
        If My.Forms.mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False

        ElseIf My.Forms.mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True

        End If
        ' Excel is shown maximized while the main form is minimized, so the sheet fills in view.
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add()

        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        My.Forms.mainform.WindowState = FormWindowState.Minimized
        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized

        ' Cells take (row, column), so the title lands in row 2, column 2, and quotes the current
        ' ComboBox5 text.
        xlBook.Worksheets("Sheet1").Cells(2, 2).value = ".....CAMPAIGN LIST...._" & "'" & ComboBox5.Text() & "'"

        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")
        ' str holds the last query run on this form. The Last 3 view trims rows only in memory, so
        ' the export trims its rows the same way.
        da = New OleDbDataAdapter(str, db)

        ' The appended combo text only names the DataTable. Fill creates that single table in the
        ' new set, so Tables(0) below is it.
        da.Fill(ds, "CAMPAIGN" & ComboBox5.Text() & "")
        If ComboBox5.SelectedIndex = 1 Then obj.lastthree(ds.Tables(0))


        ' Sheet row i holds data row i - 5, so with 3 rows i runs from 5 to 7. Headers are written
        ' while i is 5, so an empty result writes neither headers nor data. ToString turns a
        ' DBNull into an empty cell.
        For i As Integer = 5 To (ds.Tables(0).Rows.Count + 4)
            For j As Integer = 1 To (ds.Tables(0).Columns.Count)
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).value = ds.Tables(0).Columns(j - 1).ToString()
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).value = (ds.Tables(0).Rows(i - 5).Item(j - 1)).ToString()
            Next
            ' Fill already closed the connection, so this Close has no effect and simply repeats
            ' once per row.
            db.Close()
        Next
        ' CreateDirectory succeeds without change when the folder already exists, so both calls
        ' can run on every export.
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() + "\Excel_Reports")
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() + "\Excel_Reports\disposition")
        xlBook.SaveAs(Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & DateAndTime.Now().Hour & "_" & DateAndTime.Now().Minute & "_" & DateAndTime.Now().Second & ".xls")

    End Sub

    ''' <summary>
    ''' Report-view counterpart of Button5_Click_1, with the same layout and file naming, titled
    ''' with the Cmbcampaignhome text. It also sends parent_form to the back and applies no trimming
    ''' to the query it runs again.
    ''' </summary>
    Private Sub Button4_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If My.Forms.mainform.WindowState = FormWindowState.Minimized Then
            parent_form.Visible = False

        ElseIf My.Forms.mainform.WindowState = FormWindowState.Normal Then
            parent_form.Visible = True

        End If
        xlapp = New Excel.ApplicationClass
        xlBook = xlapp.Workbooks.Add()

        xlapp.WindowState = Excel.XlWindowState.xlMaximized
        My.Forms.mainform.WindowState = FormWindowState.Minimized
        parent_form.SendToBack()
        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized

        xlBook.Worksheets("Sheet1").Cells(2, 2).value = ".....CAMPAIGN LIST...._" & "'" & Cmbcampaignhome.Text() & "'"

        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")
        da = New OleDbDataAdapter(str, db)

        da.Fill(ds, "CAMPAIGN" & Cmbcampaignhome.Text() & "")


        For i As Integer = 5 To (ds.Tables(0).Rows.Count + 4)
            For j As Integer = 1 To (ds.Tables(0).Columns.Count)
                If i = 5 Then
                    xlBook.Worksheets("Sheet1").Cells(i - 1, j).value = ds.Tables(0).Columns(j - 1).ToString()
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).value = (ds.Tables(0).Rows(i - 5).Item(j - 1)).ToString()
            Next
            db.Close()
        Next
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() + "\Excel_Reports")
        IO.Directory.CreateDirectory(IO.Directory.GetCurrentDirectory() + "\Excel_Reports\disposition")
        xlBook.SaveAs(Directory.GetCurrentDirectory() & "\Excel_Reports\disposition\disposition@" & DateAndTime.Now().Hour & "_" & DateAndTime.Now().Minute & "_" & DateAndTime.Now().Second & ".xls")

    End Sub


    Private Sub Button9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseEnter
        ' Print button hover images come from parent_form's ImageList1.
        Me.Button9.BackgroundImage = parent_form.ImageList1.Images(13)
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        Me.Button9.BackgroundImage = parent_form.ImageList1.Images(12)
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
    End Sub

    Private Sub Txtaccno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtaccno.TextChanged

    End Sub

    ''' <summary>
    ''' Each tick builds a fresh connection and derives the proposed number again, so text typed
    ''' into Txtaccno is overwritten on the next tick while the timer runs.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")
        db.ResetState()
        getdata()


    End Sub


    ''' <summary>
    ''' Opens the single ticked row of DataGridView1 for editing in mainModule.newcomp. It counts
    ''' the ticks, looks the row up in CAMPAIGN by number and name, and copies the record into that
    ''' form. Zero ticks, or more than one, only show a message.
    ''' </summary>
    Private Sub Label2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Try
            db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;" & "Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            Dim row_count As Integer = 0
            Dim i As Integer
            For i = 0 To (Me.DataGridView1.RowCount) - 1 Step 1
                ' Cell 0 is the tick. Cells 1 and 3 carry CampaignNo and CampaignName, matching
                ' the column order used by the delete handler's copy.
                If Me.DataGridView1.Rows(i).Cells(0).Value = True Then
                    row_count += 1
                End If
            Next

            If row_count = 1 Then
                Dim objcmd1 As New OleDb.OleDbCommand
                Dim row1 As New DataGridViewRow
                For Each row1 In Me.DataGridView1.Rows
                    If row1.Cells(0).Value = True Then
                        objcmd1 = New OleDbCommand("select * from CAMPAIGN where CampaignNo = ? and CampaignName = ?", db)
                        ' Appending an empty string turns a Nothing or DBNull cell into an empty
                        ' text parameter.
                        objcmd1.Parameters.AddWithValue("@CampaignNo", row1.Cells(1).Value & "")
                        objcmd1.Parameters.AddWithValue("@CampaignName", row1.Cells(3).Value & "")
                        Dim objdr As OleDbDataReader = objcmd1.ExecuteReader()
                        ' Setting SelectedIndex to 1 raises ComboBox_new's handler, which shows or
                        ' rebuilds newcomp. If 1 is already selected no event fires, and the next
                        ' two lines still show the form.
                        Me.ComboBox_new.SelectedIndex = 1
                        mainModule.newcomp.Visible = True
                        mainModule.newcomp.BringToFront()


                        ' Ordinal 0 goes to the number box, 1 to the owner box, 2 to the name box,
                        ' then type, status, two dates, active, description, and the counts and
                        ' costs, so CAMPAIGN's column order must match. With ComboBox5 at another
                        ' entry nothing is copied. If several rows match, the last one read stays
                        ' in the form.
                        If Me.ComboBox5.SelectedIndex = 0 Then

                            While objdr.Read()
                                mainModule.newcomp.Txtcampno.Text = objdr(0).ToString()
                                mainModule.newcomp.Txtcampowner.Text = objdr(1).ToString()
                                mainModule.newcomp.Txtcampname.Text = objdr(2).ToString()
                                mainModule.newcomp.Cmbtype.Text = objdr(3).ToString()
                                mainModule.newcomp.Cmbstatus.Text = objdr(4).ToString()
                                mainModule.newcomp.DateTime1.Text = objdr(5).ToString()
                                mainModule.newcomp.DateTime2.Text = objdr(6).ToString()
                                mainModule.newcomp.Cmbactive.Text = objdr(7).ToString()
                                mainModule.newcomp.txtdescr.Text = objdr(8).ToString()
                                mainModule.newcomp.Txtnumsent.Text = objdr(9).ToString()
                                mainModule.newcomp.Txtexres.Text = objdr(10).ToString()
                                mainModule.newcomp.Txtexrev.Text = objdr(11).ToString()
                                mainModule.newcomp.Txtbugcost.Text = objdr(12).ToString()
                                mainModule.newcomp.Txtactcost.Text = objdr(13).ToString()

                            End While
                        ElseIf Me.ComboBox5.SelectedIndex = 1 Then

                            While objdr.Read()

                                mainModule.newcomp.Txtcampno.Text = objdr(0).ToString()
                                mainModule.newcomp.Txtcampowner.Text = objdr(1).ToString()
                                mainModule.newcomp.Txtcampname.Text = objdr(2).ToString()
                                mainModule.newcomp.Cmbtype.Text = objdr(3).ToString()
                                mainModule.newcomp.Cmbstatus.Text = objdr(4).ToString()
                                mainModule.newcomp.DateTime1.Text = objdr(5).ToString()
                                mainModule.newcomp.DateTime2.Text = objdr(6).ToString()
                                mainModule.newcomp.Cmbactive.Text = objdr(7).ToString()
                                mainModule.newcomp.txtdescr.Text = objdr(8).ToString()
                                mainModule.newcomp.Txtnumsent.Text = objdr(9).ToString()
                                mainModule.newcomp.Txtexres.Text = objdr(10).ToString()
                                mainModule.newcomp.Txtexrev.Text = objdr(11).ToString()
                                mainModule.newcomp.Txtbugcost.Text = objdr(12).ToString()
                                mainModule.newcomp.Txtactcost.Text = objdr(13).ToString()
                            End While
                        End If
                        ' Closing the reader frees the connection for the next command. The loop
                        ' goes on, but with a count of one no other row is ticked.
                        objdr.Close()

                    End If
                Next
            Else
                MessageBox.Show("Select only one row for editing", "Message :Campaign")
            End If
            ' Closes the connection opened at the top. On an exception, the Catch shows the
            ' message instead.
            db.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Deletes each ticked row of DataGridView1 from CAMPAIGN, after logging it in RECYCLEBIN and
    ''' copying it into CAMPAIGNHOME, then reloads every CAMPAIGN row into the grid.
    ''' </summary>
    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

        Try
            ' Uses whatever connection db holds at this point, opening it if it is closed.
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim cmd2 As New OleDbCommand
            Dim command As New OleDb.OleDbCommand
            Dim row1 As New DataGridViewRow
            For Each row1 In Me.DataGridView1.Rows
                If row1.Cells(0).Value = True Then
                    ' Name is cell 3 (CampaignName), Source is this form's title label, and
                    ' DeleteDate is today as a short date string in the current culture.
                    command = New OleDbCommand("insert into RECYCLEBIN(Name,Source,DeleteDate) values(?,?,?)", db)
                    command.Parameters.AddWithValue("@Name", row1.Cells(3).Value & "")
                    command.Parameters.AddWithValue("@Source", Me.Label_title.Text)
                    command.Parameters.AddWithValue("@DeleteDate", DateTime.Today().Date.ToShortDateString)
                    command.ExecuteNonQuery()
                    command = New OleDbCommand("insert into CAMPAIGNHOME(CampaignNo,CampaignOwner,CampaignName,Type,Status,StartDate,EndDate,Active,Description,NumSent,ExpectedResponse,ExpectedRevenue,BudgeCost,ActualCost) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
                    ' Cells 1 to 14 map in order onto the fourteen listed columns, so the grid
                    ' columns after the tick must follow that order.
                    For n As Integer = 1 To 14
                        command.Parameters.AddWithValue("@p" & n, row1.Cells(n).Value & "")
                    Next
                    command.ExecuteNonQuery()
                    ' No transaction spans the three statements. If one throws, the earlier
                    ' inserts for that row remain, and the Catch ends the loop, leaving later
                    ' ticked rows untouched.
                    cmd2 = New OleDbCommand("delete from CAMPAIGN where CampaignNo = ? and CampaignName = ?", db)
                    cmd2.Parameters.AddWithValue("@CampaignNo", row1.Cells(1).Value & "")
                    cmd2.Parameters.AddWithValue("@CampaignName", row1.Cells(3).Value & "")
                    cmd2.ExecuteNonQuery()
                End If
            Next
            db.Close()
            ' The reload binds every row even if ComboBox5 showed the Last 3 view, and leaves str
            ' holding this query.
            str = "select * from CAMPAIGN  "
            ds2 = obj.returndataset(str)
            Me.DataGridView1.DataSource = ds2.Tables(0)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Ticks cell 0 of every row. Unless the grid has a single row, edit then reports more than one
    ''' selection.
    ''' </summary>
    Private Sub Label_select_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.Click
        Try
            For Each row As DataGridViewRow In Me.DataGridView1.Rows
                row.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Returns to the report side. It hides Panel1, Panel_grid and the export and print
        ' buttons, then refreshes Txtaccno through getdata.
        Me.Panel1.Visible = False
        Me.DataGridView1.Visible = False
        Me.DataGridView2.Visible = True
        Panel_grid.Visible = False
        Me.Button5.Visible = False
        Me.Button9.Visible = False
        Me.Button4.Visible = False
        getdata()


    End Sub

    Private Sub Label_select_MouseEnter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.MouseEnter
        ' Hover images from lead_hom's ImageList1, like the Label1 and Label2 pairs.
        Me.Label_select.BackgroundImage = mainModule.lead_hom.ImageList1.Images(27)
    End Sub

    Private Sub Label_select_MouseLeave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.MouseLeave
        Me.Label_select.BackgroundImage = mainModule.lead_hom.ImageList1.Images(26)
    End Sub

    Private Sub Txttype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
