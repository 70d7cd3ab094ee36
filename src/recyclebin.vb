' Shows the rows of the RECYCLEBIN table from the Jet database welvibex.mdb in DataGridView1 and
' lets the user permanently delete ticked rows. Form load, clicking Label7, the public recycle
' method and each Timer1 tick read the table into the shared DataSet ds through a new OleDb
' connection and rebind the grid. Label_select ticks the first grid column on every row, and
' Label1 deletes each ticked row, then rebinds the grid to a DataSet from obj.returndataset. The
' timer refresh is skipped while any row is ticked, so a selection survives until Label1 acts on
' it. The mouse enter and leave handlers swap label background images from lead_hom.ImageList1.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Public Class Recyclebin

    Dim con As New SqlClient.SqlConnection
    Dim cmd As New SqlClient.SqlCommand
    Dim adp As New SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Shared by every refresh path; Load, Label7 and the timer clear and reset it before
    ''' refilling, so its Tables(0) is always the freshly read RECYCLEBIN table.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>
    ''' Each refresh replaces this with a new connection, and Label1 reopens whichever one the
    ''' latest refresh left closed.
    ''' </summary>
    Dim db As New OleDb.OleDbConnection
    Dim adp1 As New OleDb.OleDbDataAdapter
    Dim str As String
    Dim obj As New Class3
    ''' <summary>
    ''' Holds the DataSet returned by obj.returndataset after Label1 deletes rows; the grid stays
    ''' bound to it until the next refresh rebinds it to ds.
    ''' </summary>
    Dim ds2 As New DataSet
    Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyClass.Load


        ' Clear alone only empties rows; Reset also drops the tables, so Fill recreates RECYCLEBIN
        ' as table 0 with the current schema.
        ds.Clear()
        ds.Reset()

        ' The file path comes from the working directory at the moment of the call, not from the
        ' executable's folder, so changing the current directory elsewhere changes which database
        ' is read.
        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        If db.State <> ConnectionState.Open Then
            db.Open()
        End If
        adp1 = New OleDb.OleDbDataAdapter("select * from RECYCLEBIN", db)
        adp1.Fill(ds, "RECYCLEBIN")
        db.Close()
        ' The grid's Select column is not part of this table, so rebinding keeps that column but
        ' rebuilds its rows, dropping any ticks.
        DataGridView1.DataSource = ds.Tables(0)
        DataGridView1.Size = New Size(816, 373)
        DataGridView1.AllowUserToDeleteRows = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AutoResizeRows()
        DataGridView1.AllowUserToResizeColumns = True

        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.ForeColor = Color.Black
        DataGridView1.MultiSelect = True
        DataGridView1.RowHeadersVisible = False

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub lstPhoneCallStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ds.Clear()
        ds.Reset()

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        If db.State <> ConnectionState.Open Then
            db.Open()
        End If
        adp1 = New OleDb.OleDbDataAdapter("select * from RECYCLEBIN", db)
        adp1.Fill(ds, "RECYCLEBIN")
        db.Close()
        DataGridView1.DataSource = ds.Tables(0)
        DataGridView1.Size = New Size(816, 373)
        DataGridView1.AllowUserToDeleteRows = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AutoResizeRows()
        DataGridView1.AllowUserToResizeColumns = True
        ' This overrides the 816 width set by Size just above, so the grid matches the form's
        ' width and only the height of 373 from Size remains.
        DataGridView1.Width = Me.Width
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.ForeColor = Color.Black
        DataGridView1.MultiSelect = True
        DataGridView1.RowHeadersVisible = False
    End Sub

    ''' <summary>
    ''' Unlike the other refresh paths it neither clears nor resets ds before the fill, and it fixes
    ''' the first four grid columns at 150 pixels, so the grid must have at least four columns or
    ''' Columns(3) throws.
    ''' </summary>
    Public Sub recycle()

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        If db.State <> ConnectionState.Open Then
            db.Open()
        End If
        adp1 = New OleDb.OleDbDataAdapter("select * from RECYCLEBIN", db)
        adp1.Fill(ds, "RECYCLEBIN")
        db.Close()
        DataGridView1.DataSource = ds.Tables(0)
        DataGridView1.Size = New Size(817, 373)
        DataGridView1.Columns(0).Width = 150
        DataGridView1.Columns(1).Width = 150
        DataGridView1.Columns(2).Width = 150
        DataGridView1.Columns(3).Width = 150
        DataGridView1.AllowUserToDeleteRows = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AutoResizeRows()
        DataGridView1.AllowUserToResizeColumns = True
        DataGridView1.Width = Me.Width
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.ForeColor = Color.Black
        DataGridView1.MultiSelect = True
        DataGridView1.RowHeadersVisible = False
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Rebinding every 25 seconds rebuilds the rows and would lose ticks in the unbound Select
        ' column, so the refresh waits while any row is ticked.
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' A cell holding Nothing compares as False here, so rows never ticked do not block the
            ' refresh.
            If row.Cells(0).Value = True Then Exit Sub
        Next
        ds.Clear()
        ds.Reset()

        db = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory() & "\welvibex.mdb;User Id=;Password=;")
        If db.State <> ConnectionState.Open Then
            db.Open()
        End If
        adp1 = New OleDb.OleDbDataAdapter("select * from RECYCLEBIN", db)
        adp1.Fill(ds, "RECYCLEBIN")
        db.Close()
        DataGridView1.DataSource = ds.Tables(0)
        DataGridView1.Size = New Size(816, 373)
        DataGridView1.AllowUserToDeleteRows = True
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AutoResizeRows()
        DataGridView1.AllowUserToResizeColumns = True
        DataGridView1.Width = Me.Width
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.ForeColor = Color.Black
        DataGridView1.MultiSelect = True
        DataGridView1.RowHeadersVisible = False
    End Sub

    Private Sub Label_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.Click
        Try
            Dim row As DataGridViewRow
            ' Because AllowUserToAddRows is False there is no placeholder new row, so every row
            ' visited is a real RECYCLEBIN record.
            For Each row In Me.DataGridView1.Rows
                row.Cells(0).Value = True
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Try
            ' Every refresh closes db after filling, so it is normally closed here and must be
            ' reopened before the deletes run.
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim cmd3 As New OleDbCommand
            Dim cmd1 As New OleDbCommand
            Dim r As New DataGridViewRow

            For Each r In Me.DataGridView1.Rows
                ' Ticked rows are deleted one command at a time; an error partway through leaves
                ' earlier deletes committed, and the catch shows the message without reloading.
                If r.Cells(0).Value = True Then
                    cmd3 = New OleDbCommand("delete from RECYCLEBIN where Name = ? and Source = ?", db)
                    ' OleDb parameters are matched by position, not name, so these two must stay
                    ' in the order of the question marks: Name from column 1, then Source from
                    ' column 2. Concatenating with an empty string turns the cell value into a
                    ' string.
                    cmd3.Parameters.AddWithValue("?", "" & r.Cells(1).Value)
                    cmd3.Parameters.AddWithValue("?", "" & r.Cells(2).Value)
                    ' Every record whose Name and Source match is removed, so two identical
                    ' entries disappear together even if only one was ticked.
                    cmd3.ExecuteNonQuery()
                End If
            Next
            ' The reload goes through obj instead of db, so the connection can be closed before
            ' it.
            db.Close()

            str = "select * from RECYCLEBIN  "
            ' The rebound rows come from ds2, not ds, so they are rebuilt and all ticks are
            ' cleared.
            ds2 = obj.returndataset(str)
            DataGridView1.DataSource = ds2.Tables(0)
            DataGridView1.Size = New Size(816, 373)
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
        End Try
    End Sub


    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        ' Each label's hover image sits one index above its normal image (37 and 36 here, 9 and 8,
        ' 27 and 26), so ImageList1 must hold at least 38 images.
        Label7.BackgroundImage = lead_hom.ImageList1.Images(37)

    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        ' Leaving restores the image one index lower, undoing the change made on mouse enter.
        Label7.BackgroundImage = lead_hom.ImageList1.Images(36)
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Label1.BackgroundImage = lead_hom.ImageList1.Images(9)
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.BackgroundImage = lead_hom.ImageList1.Images(8)
    End Sub


    Private Sub Label_select_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.MouseEnter
        Label_select.BackgroundImage = lead_hom.ImageList1.Images(27)
    End Sub

    Private Sub Label_select_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_select.MouseLeave
        Label_select.BackgroundImage = lead_hom.ImageList1.Images(26)
    End Sub
End Class
