' Places "more" links over a seven-column, six-row grid of day cells and, when one is clicked,
' lists the notes stored for that day. create_link turns a row and a column read from Label15 and
' Label4 into fixed pixel coordinates and adds the link to DataGridView2. lin_click reverses that
' mapping from the link's location to find the clicked cell, builds a month/day/year string from
' Me.d and the cell's value, and queries the daytab table of an Access database in the working
' directory. Matching note texts and note numbers fill ListBox1 and ListBox2 side by side. The
' conn and ds fields must already hold objects before the first click, since lin_click uses them
' without creating them.
Imports System.IO
Imports System.Data.OleDb
Partial Public Class calender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used by lin_click, which sets its connection string and opens it on every click; it is not
    ''' created in this file.
    ''' </summary>
    Dim conn As OleDb.OleDbConnection
    Dim cmd As OleDb.OleDbCommand
    Dim da As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Cleared at the start of each click and then replaced by a new DataSet filled from the query.
    ''' </summary>
    Dim ds As DataSet

    ''' <summary>
    ''' Label8, Label10 and Label11 hold the day, month and year of the clicked cell, and Label12
    ''' joins them into the date string the query matches.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' ListBox1 gets note texts and ListBox2 the matching note numbers, so the same index in both
    ''' refers to one record.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Adds one "more" link for the cell whose row index is in Label15 and column index in Label4,
    ''' as the text "0" to "5" and "0" to "6". The x coordinate is 5 plus 94 per column and the y is
    ''' 80 per row plus 80, so row 2, column 3 lands at (287, 240). The name includes i1, but only
    ''' the position tells lin_click which cell was clicked.
    ''' </summary>
    Function create_link(ByVal i1 As Integer)

        Dim link As New LinkLabel
        Static template As Integer = 1
        ' w and ac are Static, so a label pair outside the table reuses the position from the
        ' previous call, or (0, 0) on the first call.
        Static w As Integer
        Static ac As Integer
        link.Name = "loanno2" + i1.ToString
        link.Text = "more"
        link.Font = New Font("Verdana", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        link.Width = 50
        link.LinkBehavior = LinkBehavior.AlwaysUnderline
        link.Height = 15
        ' All links share one handler, which finds the cell only from the link's Location, so
        ' moving a link changes which cell it reads.
        AddHandler link.Click, AddressOf lin_click
        If Label15.Text = "0" And Label4.Text = "0" Then
            w = 5
            ac = 80

        ElseIf Label15.Text = "0" And Label4.Text = "1" Then
            w = 99
            ac = 80

        ElseIf Label15.Text = "0" And Label4.Text = "2" Then
            w = 193
            ac = 80

        ElseIf Label15.Text = "0" And Label4.Text = "3" Then
            w = 287
            ac = 80


        ElseIf Label15.Text = "0" And Label4.Text = "4" Then
            w = 381
            ac = 80


        ElseIf Label15.Text = "0" And Label4.Text = "5" Then
            w = 475
            ac = 80

        ElseIf Label15.Text = "0" And Label4.Text = "6" Then
            w = 569
            ac = 80

        ElseIf Label15.Text = "1" And Label4.Text = "0" Then
            w = 5
            ac = 160
        ElseIf Label15.Text = "1" And Label4.Text = "1" Then
            w = 99
            ac = 160
        ElseIf Label15.Text = "1" And Label4.Text = "2" Then
            w = 193
            ac = 160
        ElseIf Label15.Text = "1" And Label4.Text = "3" Then
            w = 287
            ac = 160
        ElseIf Label15.Text = "1" And Label4.Text = "4" Then
            w = 381
            ac = 160
        ElseIf Label15.Text = "1" And Label4.Text = "5" Then
            w = 475
            ac = 160
        ElseIf Label15.Text = "1" And Label4.Text = "6" Then
            w = 569
            ac = 160
        ElseIf Label15.Text = "2" And Label4.Text = "0" Then
            w = 5
            ac = 240
        ElseIf Label15.Text = "2" And Label4.Text = "1" Then
            w = 99
            ac = 240
        ElseIf Label15.Text = "2" And Label4.Text = "2" Then
            w = 193
            ac = 240
        ElseIf Label15.Text = "2" And Label4.Text = "3" Then
            w = 287
            ac = 240
        ElseIf Label15.Text = "2" And Label4.Text = "4" Then
            w = 381
            ac = 240
        ElseIf Label15.Text = "2" And Label4.Text = "5" Then
            w = 475
            ac = 240
        ElseIf Label15.Text = "2" And Label4.Text = "6" Then
            w = 569
            ac = 240
        ElseIf Label15.Text = "3" And Label4.Text = "0" Then
            w = 5
            ac = 320
        ElseIf Label15.Text = "3" And Label4.Text = "1" Then
            w = 99
            ac = 320
        ElseIf Label15.Text = "3" And Label4.Text = "2" Then
            w = 193
            ac = 320
        ElseIf Label15.Text = "3" And Label4.Text = "3" Then
            w = 287
            ac = 320
        ElseIf Label15.Text = "3" And Label4.Text = "4" Then
            w = 381
            ac = 320
        ElseIf Label15.Text = "3" And Label4.Text = "5" Then
            w = 475
            ac = 320
        ElseIf Label15.Text = "3" And Label4.Text = "6" Then
            w = 569
            ac = 320
        ElseIf Label15.Text = "4" And Label4.Text = "0" Then
            w = 5
            ac = 400
        ElseIf Label15.Text = "4" And Label4.Text = "1" Then
            w = 99
            ac = 400
        ElseIf Label15.Text = "4" And Label4.Text = "2" Then
            w = 193
            ac = 400
        ElseIf Label15.Text = "4" And Label4.Text = "3" Then
            w = 287
            ac = 400
        ElseIf Label15.Text = "4" And Label4.Text = "4" Then
            w = 381
            ac = 400
        ElseIf Label15.Text = "4" And Label4.Text = "5" Then
            w = 475
            ac = 400
        ElseIf Label15.Text = "4" And Label4.Text = "6" Then
            w = 569
            ac = 400
        ElseIf Label15.Text = "5" And Label4.Text = "0" Then
            w = 5
            ac = 480
        ElseIf Label15.Text = "5" And Label4.Text = "1" Then
            w = 99
            ac = 480
        ElseIf Label15.Text = "5" And Label4.Text = "2" Then
            w = 193
            ac = 480
        ElseIf Label15.Text = "5" And Label4.Text = "3" Then
            w = 287
            ac = 480
        ElseIf Label15.Text = "5" And Label4.Text = "4" Then
            w = 381
            ac = 480
        ElseIf Label15.Text = "5" And Label4.Text = "5" Then
            w = 475
            ac = 480
        ElseIf Label15.Text = "5" And Label4.Text = "6" Then
            w = 569
            ac = 480
        End If
        link.Location = New System.Drawing.Point(w, ac)
        ' Hosted inside the grid, so the coordinates are relative to DataGridView2, not to the
        ' form.
        DataGridView2.Controls.Add(link)
    End Function
    Private WithEvents link1 As LinkLabel
    Private Sub lin_click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ListBox1.Items.Clear()
        Me.ListBox2.Items.Clear()
        Dim c As Integer
        ' Kept in a field so the last clicked link stays reachable after the handler returns.
        link1 = DirectCast(sender, LinkLabel)
        Dim a As Integer
        ' Month and year are those of the month on display, the day the one in the link's cell.
        Dim d As Date = Me.d
        Label10.Text = d.Month
        Label11.Text = d.Year
        Dim b, v As Integer
        ' Inverse of the table in create_link: column a is (X - 5) / 94 and row c is Y / 80 - 1,
        ' so (287, 240) gives column 3, row 2. A location outside the table leaves both at 0, and
        ' the top-left cell is read.
        b = link1.Location.X
        v = link1.Location.Y
        If b = 5 And v = 80 Then
            a = 0
            c = 0
        ElseIf b = 99 And v = 80 Then
            a = 1
            c = 0
        ElseIf b = 193 And v = 80 Then
            a = 2
            c = 0
        ElseIf b = 287 And v = 80 Then
            a = 3
            c = 0
        ElseIf b = 381 And v = 80 Then
            a = 4
            c = 0
        ElseIf b = 475 And v = 80 Then
            a = 5
            c = 0
        ElseIf b = 569 And v = 80 Then
            a = 6
            c = 0
        ElseIf b = 5 And v = 160 Then
            a = 0
            c = 1
        ElseIf b = 99 And v = 160 Then
            a = 1
            c = 1
        ElseIf b = 193 And v = 160 Then
            a = 2
            c = 1
        ElseIf b = 287 And v = 160 Then
            a = 3
            c = 1
        ElseIf b = 381 And v = 160 Then
            a = 4
            c = 1
        ElseIf b = 475 And v = 160 Then
            a = 5
            c = 1
        ElseIf b = 569 And v = 160 Then
            a = 6
            c = 1
        ElseIf b = 5 And v = 240 Then
            a = 0
            c = 2
        ElseIf b = 99 And v = 240 Then
            a = 1
            c = 2
        ElseIf b = 193 And v = 240 Then
            a = 2
            c = 2
        ElseIf b = 287 And v = 240 Then
            a = 3
            c = 2
        ElseIf b = 381 And v = 240 Then
            a = 4
            c = 2
        ElseIf b = 475 And v = 240 Then
            a = 5
            c = 2
        ElseIf b = 569 And v = 240 Then
            a = 6
            c = 2
        ElseIf b = 5 And v = 320 Then
            a = 0
            c = 3
        ElseIf b = 99 And v = 320 Then
            a = 1
            c = 3
        ElseIf b = 193 And v = 320 Then
            a = 2
            c = 3
        ElseIf b = 287 And v = 320 Then
            a = 3
            c = 3
        ElseIf b = 381 And v = 320 Then
            a = 4
            c = 3
        ElseIf b = 475 And v = 320 Then
            a = 5
            c = 3
        ElseIf b = 569 And v = 320 Then
            a = 6
            c = 3

        ElseIf b = 5 And v = 400 Then
            a = 0
            c = 4
        ElseIf b = 99 And v = 400 Then
            a = 1
            c = 4

        ElseIf b = 193 And v = 400 Then
            a = 2
            c = 4
        ElseIf b = 287 And v = 400 Then
            a = 3
            c = 4
        ElseIf b = 381 And v = 400 Then
            a = 4
            c = 4
        ElseIf b = 475 And v = 400 Then
            a = 5
            c = 4
        ElseIf b = 569 And v = 400 Then
            a = 6
            c = 4

        ElseIf b = 5 And v = 480 Then
            a = 0
            c = 5
        ElseIf b = 99 And v = 480 Then
            a = 1
            c = 5
        ElseIf b = 193 And v = 480 Then
            a = 2
            c = 5
        ElseIf b = 287 And v = 480 Then
            a = 3
            c = 5
        ElseIf b = 381 And v = 480 Then
            a = 4
            c = 5
        ElseIf b = 475 And v = 480 Then
            a = 5
            c = 5
        ElseIf b = 569 And v = 480 Then
            a = 6
            c = 5
        End If

        ' The cell value is used as the day number; a cell whose Value is Nothing makes ToString
        ' throw here.
        Label8.Text = DataGridView2.Rows(c).Cells(a).Value.ToString
        Me.ListBox1.Visible = True
        ' Joins month, day and year without zero padding, so month 3 and day 14 give "3/14/"
        ' followed by the year; notedate is compared against this exact string.
        Label12.Text = Label10.Text & "/" & Label8.Text & "/" & Label11.Text
        ds.Clear()
        ' The database path follows the process's current working directory, so the file is found
        ' only when that directory holds it.
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Directory.GetCurrentDirectory + "\Welvibex.mdb"
        conn.Open()
        Try
            ' The descending sort on noteno puts the highest note numbers first, which decides
            ' which rows the loop below skips.
            cmd = New OleDbCommand("select notetext,noteno from daytab where notedate=? order by noteno desc", conn)
            ' OleDb parameters bind by position, so this value fills the single placeholder
            ' whatever its name.
            cmd.Parameters.AddWithValue("?", Label12.Text)
            da = New OleDbDataAdapter(cmd)
            ds = New DataSet()
            da.Fill(ds)
            conn.Close()

        Catch ex As Exception
            ' On failure the full exception text is shown in a message box.
            MsgBox(ex.ToString)
        End Try
        ' Starts at index 3, so the three rows with the highest noteno are left out: with five
        ' rows only indexes 3 and 4 are listed, and with three or fewer nothing is.
        For i As Integer = 3 To ds.Tables(0).Rows.Count() - 1

            Me.ListBox1.Items.Add(ds.Tables(0).Rows(i).Item(0))
            Me.ListBox2.Items.Add(ds.Tables(0).Rows(i).Item(1))
        Next
        ' Moved after filling so the list appears at (0, 287) within its container.
        Me.ListBox1.Location = New Point(0, 287)
    End Sub
End Class
