' Lets the user pick a contract report in ComboBox5, shows the matching CONTRACT rows in
' DataGridView1, and lets them tick and drop rows from that grid. Button3 runs the chosen query
' and keeps the result in ds2. The first two choices go through obj.returndataset, and the
' current-week choice uses a direct OLE DB command. Only a non-empty result swaps Panel_rept for
' Panel_grid, and Label7 swaps them back. The first grid column acts as the tick: a cell click
' toggles it, Label6 ticks every row, and Label3 deletes ticked rows from the table in ds2.
Imports System.Data.OleDb

Public Class completeopp


    Dim db As New OleDbConnection 'declare connection
    Dim dbserver As New SqlClient.SqlConnection
    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet


    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet


    Dim da3 As New OleDbDataAdapter
    Dim ds3 As New DataSet


    Dim da5 As New OleDbDataAdapter
    Dim ds5 As New DataSet

    Dim com1 As New OleDbCommand
    Dim com As New OleDbCommand

    Dim str_password As String
    Dim str As String
    ''' <summary>
    ''' Turns a SQL string into a DataSet for the first two report choices; Tables(0) of its result
    ''' is read directly.
    ''' </summary>
    Dim obj As New Class3
    Dim count1 As Integer

    Dim trial_ver As Boolean
    Dim yes As Boolean

    Dim conn As New SqlClient.SqlConnection
    Dim comm As New SqlClient.SqlCommand

    Dim conn1 As New SqlClient.SqlConnection
    Dim comm1 As New SqlClient.SqlCommand
    Dim adp As New SqlClient.SqlDataAdapter
    Dim ds As New DataSet

    ''' <summary>
    ''' The form opens on the report chooser, with the grid and its panel hidden until a report
    ''' returns rows.
    ''' </summary>
    Private Sub completeopp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.Visible = False
        Panel_grid.Visible = False
        Panel_rept.Visible = True
    End Sub

    ''' <summary>
    ''' The Finally block closes conn1 whether or not Open or Fill throws, so the connection is not
    ''' left open after an error.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            conn1.Open()
            adp = New SqlClient.SqlDataAdapter("select * from opportunity", conn1)
            Dim view As New DataSet
            adp.Fill(view, "opportunity")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each click creates and shows a separate non-modal opportunity form.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim newform As New opportunity
        newform.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As EventArgs)
    End Sub
    ''' <summary>
    ''' The selected index picks the query: 0 filters on one owner, 1 takes all contracts, and 2
    ''' takes this week's start dates. Any other index, including -1 with nothing chosen, does
    ''' nothing but show the empty grid.
    ''' </summary>
    Private Sub Button3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DataGridView1.Visible = True
        If (ComboBox5.SelectedIndex = 0) Then
            ' The owner value is set in code on a TextBox that is never placed on the form, so
            ' choice 0 always filters on that one literal.
            Dim new1 As New TextBox
            new1.Text = "veldetia"
            str = "select * from CONTRACT where contractowner= '" & new1.Text & " ' "
            ds2 = obj.returndataset(str)
            ' With no rows, only a message appears and the chooser panel stays in front.
            If (ds2.Tables(0).Rows.Count = 0) Then
                MsgBox("Data does not exist  in   database")
            Else

                DataGridView1.DataSource = ds2.Tables(0)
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
                ' Users cannot type into cells, so the tick column changes only through the click
                ' handlers below.
                DataGridView1.EditMode = DataGridViewEditMode.EditProgrammatically
                DataGridView1.MultiSelect = True
                DataGridView1.RowHeadersVisible = False
                Panel_grid.Visible = True
                Panel_rept.Visible = False
            End If
        ElseIf (ComboBox5.SelectedIndex = 1) Then
            Try




                str = ""
                str = "select *  from CONTRACT"
                ds2 = obj.returndataset(str)
                ' This branch binds the grid before checking the count, so an empty result still
                ' replaces what the grid showed.
                DataGridView1.DataSource = ds2.Tables(0)
                If (ds2.Tables(0).Rows.Count = 0) Then
                    MsgBox("Data does not exist  in   database")
                Else

                    DataGridView1.RowHeadersVisible = False
                    DataGridView1.RowHeadersVisible = False
                    DataGridView1.AllowUserToDeleteRows = True
                    DataGridView1.Width = Me.Width
                    DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DataGridView1.AllowUserToResizeColumns = True
                    DataGridView1.AllowUserToAddRows = True
                    DataGridView1.AutoResizeRows()
                    DataGridView1.AllowUserToResizeColumns = True
                    DataGridView1.AllowUserToOrderColumns = True
                    DataGridView1.ForeColor = Color.Black
                    DataGridView1.EditMode = DataGridViewEditMode.EditProgrammatically
                    DataGridView1.MultiSelect = True
                    DataGridView1.RowHeadersVisible = False
                    Panel_grid.Visible = True
                    Panel_rept.Visible = False
                End If

            Catch ex As Exception
                ' Any error from the query or binding is shown as a message, and the panels are
                ' left unchanged.
                MsgBox(ex.Message)
                db.Close()
            End Try
        ElseIf (ComboBox5.SelectedIndex = 2) Then

            ' The contracts whose start date, stored as the date picker's text, falls in this week
            ' from Sunday.
            com = New OleDbCommand("select * from CONTRACT where ContractStartDate in (?,?,?,?,?,?,?)", New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;"))
            ' OLE DB binds each ? by position, so the seven values must be added in day order. For
            ' a Wednesday, DayOfWeek is 3: day 0 gives -3 (the Sunday) and day 6 gives +3 (the
            ' Saturday).
            For day As Integer = 0 To 6
                com.Parameters.AddWithValue("@day" & day, Today.AddDays(day - Today.DayOfWeek).ToShortDateString)
            Next
            ds2 = New DataSet
            ' Fill opens the closed connection itself and closes it again afterwards.
            da2 = New OleDbDataAdapter(com)
            da2.Fill(ds2)

            ' Fill creates Tables(0) even when no row matches, so this count check has a table to
            ' read.
            If (ds2.Tables(0).Rows.Count = 0) Then
                MsgBox("Data does not exist  in   database")
            Else

                DataGridView1.DataSource = ds2.Tables(0)
                DataGridView1.RowHeadersVisible = False
                DataGridView1.RowHeadersVisible = False
                DataGridView1.AllowUserToDeleteRows = True
                DataGridView1.Width = Me.Width
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DataGridView1.AllowUserToResizeColumns = True
                DataGridView1.AllowUserToAddRows = True
                DataGridView1.AutoResizeRows()
                DataGridView1.AllowUserToResizeColumns = True
                DataGridView1.AllowUserToOrderColumns = True
                DataGridView1.ForeColor = Color.Black
                DataGridView1.EditMode = DataGridViewEditMode.EditProgrammatically
                DataGridView1.MultiSelect = True
                DataGridView1.RowHeadersVisible = False
                Panel_grid.Visible = True
                Panel_rept.Visible = False
            End If
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim count As Integer = 0
            Dim newrow As Integer = 0
            Dim countint As Integer = 0
            Dim str As New DataGridViewRow
            ' Only the grid's current row is removed. Failures, such as having no current row, end
            ' silently in the empty Catch.
            newrow = DataGridView1.SelectedRows.Count
            str = DataGridView1.CurrentRow
            DataGridView1.Rows.Remove(str)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Because the grid is bound, writing True into column 0 also writes into the first column of
    ''' the table in ds2.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Try

            For Each row As DataGridViewRow In DataGridView1.Rows
                row.Cells(0).Value = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' DataRowView.Delete marks the row deleted in the table in ds2. Nothing in this form writes
    ''' that change to the database.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Try
            Dim choose As New DataGridViewRow
            ' A copy of the rows is walked, and each ticked row leaves through its bound table, which
            ' takes it off the grid too (Mono's Rows.Remove would leave the table behind).
            For Each choose In DataGridView1.Rows.Cast(Of DataGridViewRow)().ToList()
                If choose.Cells(0).Value = True Then
                    CType(choose.DataBoundItem, DataRowView).Delete()
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The previous result stays bound to the grid, so returning to the grid panel shows it again.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Panel_grid.Visible = False
        Panel_rept.Visible = True
    End Sub

    ''' <summary>
    ''' A click on the content of any cell toggles the current row's tick, so a second click
    ''' clears it.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim choose As DataGridViewRow = DataGridView1.CurrentRow
        ' A cell that holds Nothing compares as not True, so the first click on an unticked row
        ' sets it to True.
        choose.Cells(0).Value = Not (choose.Cells(0).Value = True)
    End Sub
End Class
