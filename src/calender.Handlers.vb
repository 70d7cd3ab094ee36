' Event handlers of the calender form, which keeps day notes in the daytab table of welvibex.mdb.
' strOp selects what the Panel1 editor does. Clicking a note box in the month view sets
' "editmonth" and records its note number and box, and double-clicking ListBox1 sets "editlist";
' otherwise a save adds a note for the current DataGridView2 cell. Button6 saves, Button7 cancels
' and Button8 deletes, and their month-view paths then call getdata and gettm again. ListBox1 and
' ListBox2 are kept index by index, with the note text in one and its noteno in the other.
Imports System.Data.OleDb
Partial Public Class calender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first day of the month on show, set when a date is picked. The previous value is used
    ''' once more before it is replaced.
    ''' </summary>
    Dim d As Date
    Dim newi As Integer
    Dim oldi As Integer
    ''' <summary>
    ''' noteno of the note box last clicked in the month view, taken from its Tag.
    ''' </summary>
    Dim intNoteno As Integer
    ''' <summary>
    ''' Edit mode: "editmonth", "editlist" or empty. Button7 and the two edit paths of Button6 clear
    ''' it.
    ''' </summary>
    Dim strOp As String
    ''' <summary>
    ''' The note box last clicked in the month view, disposed when its note is deleted or saved
    ''' empty.
    ''' </summary>
    Dim textbox As RichTextBox

    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtrow As System.Windows.Forms.TextBox
    Friend WithEvents txtcolumn As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents VScrollBar2 As System.Windows.Forms.VScrollBar

    ''' <summary>
    ''' Saves the note typed in RichTextBox1. In "editmonth" mode it updates or deletes the clicked
    ''' note; in "editlist" mode it updates the selected list note; otherwise it inserts a new note
    ''' for the selected grid cell.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Each edit mode ends with Exit Sub, so only a save with no edit pending reaches the
        ' insert below.
        If strOp = "editmonth" Then
            conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\Welvibex.mdb"
            ' The box on screen gets the new text before the database does.
            textbox.Text = RichTextBox1.Text
            conn.Open()

            ' Saving blank text deletes the note rather than storing an empty one.
            If Trim(RichTextBox1.Text) <> "" Then
                cmd = New OleDbCommand("update daytab set notetext=? where noteno=?", conn)
                cmd.Parameters.AddWithValue("@notetext", RichTextBox1.Text)
                cmd.Parameters.AddWithValue("@noteno", intNoteno)
            Else
                cmd = New OleDbCommand("delete from daytab where noteno=?", conn)
                cmd.Parameters.AddWithValue("@noteno", intNoteno)
                textbox.Dispose()
            End If
            Try
                cmd.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try

            getdata()
            gettm()
            strOp = ""
            Panel1.SendToBack()
            Exit Sub
        End If
        If strOp = "editlist" Then
            Dim li As Integer = ListBox1.SelectedIndex
            conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\Welvibex.mdb"
            cmd = New OleDbCommand("update daytab set notetext=? where noteno=?", conn)
            cmd.Parameters.AddWithValue("@notetext", RichTextBox1.Text)
            ' ListBox2 holds the noteno at the same index as the text in ListBox1, so the selected
            ' index finds the row.
            cmd.Parameters.AddWithValue("@noteno", ListBox2.Items(li))
            conn.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try
            ' Only the list entry is updated on this path, and getdata and gettm are not called.
            ListBox1.Items(li) = RichTextBox1.Text
            strOp = ""
            Panel1.SendToBack()
            Exit Sub
        End If
        ' Parsed as (RichTextBox1.Text = "") = False, so the insert runs only for non-empty text.
        If RichTextBox1.Text = "" = False Then

            Panel1.SendToBack()
            Dim row As Integer
            Dim column As Integer
            row = DataGridView2.CurrentCell.RowIndex
            column = DataGridView2.CurrentCell.ColumnIndex
            Dim day As String = ""

            ' Column indexes 0 to 6 map to Sunday through Saturday, and the integer is compared
            ' with the string digits by value.
            If column = "0" Then

                day = "Sunday"
            ElseIf column = "1" Then
                day = "Monday"
            ElseIf column = "2" Then
                day = "Tuesday"
            ElseIf column = "3" Then
                day = "Wednesday"
            ElseIf column = "4" Then
                day = "Thursday"
            ElseIf column = "5" Then
                day = "Friday"
            ElseIf column = "6" Then
                day = "Saturday"
            End If
            TextBox4.Text = day.ToString

            Label17.Text = Label15.Text
            Label18.Text = Label4.Text

            Label8.Text = Me.DataGridView2.CurrentCell.Value.ToString
            Label9.Text = Label10.Text
            Label11.Text = Label1.Text
            ' notedate is month/day/year, built from Label10, the clicked cell's day number and
            ' Label11. For month 3 and cell 14 it begins "3/14/".
            Label12.Text = Label10.Text & "/" & Label8.Text & "/" & Label11.Text

            Label27.Text = "112233"
            Label28.Text = "445566"

            conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\Welvibex.mdb"
            ' The eight ? placeholders are filled by position, in the order the parameters are
            ' added below.
            cmd = New OleDbCommand("insert into daytab(notedate,notestarttime,noteendtime,notetext,month1,perdate,year1,dayw) values (?,?,?,?,?,?,?,?)", conn)
            cmd.Parameters.AddWithValue("@notedate", Label12.Text)
            cmd.Parameters.AddWithValue("@notestarttime", Label27.Text)
            cmd.Parameters.AddWithValue("@noteendtime", Label28.Text)
            cmd.Parameters.AddWithValue("@notetext", RichTextBox1.Text)
            cmd.Parameters.AddWithValue("@month1", Label10.Text)
            cmd.Parameters.AddWithValue("@perdate", Label8.Text)
            cmd.Parameters.AddWithValue("@year1", Label11.Text)
            cmd.Parameters.AddWithValue("@dayw", TextBox4.Text)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            Call getmonth()
            ds.Clear()

            conn.Open()
            cmd = New OleDbCommand("select * from daytab where notedate=?", conn)
            cmd.Parameters.AddWithValue("@notedate", Label12.Text)
            da = New OleDbDataAdapter(cmd)
            ds = New DataSet
            da.Fill(ds)
            conn.Close()
            hieght = 0
            ' h is the number of notes on that date minus one. Three notes give h = 2 and hieght =
            ' 40, and one note gives 0.
            Dim h As Integer = ds.Tables(0).Rows.Count - 1

            If h = 0 Then
                hieght = 0

            Else
                hieght = h * 20
            End If
        Else
            MessageBox.Show("Enter the notes")
        End If
        ' These calls run after both branches, including after the "Enter the notes" message.
        create_controlok(1)
        getdata()
        gettm()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Cancel leaves no edit pending, so the next save adds a note.
        strOp = ""
        Panel1.SendToBack()
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub DataGridView2_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick

        ' The indexes are stored as text through implicit conversion.
        txtrow.Text = Me.DataGridView2.CurrentRow.Index
        txtcolumn.Text = Me.DataGridView2.CurrentCell.ColumnIndex
    End Sub

    ''' <summary>
    ''' Handles clicks on note boxes, whose Tag holds the noteno. sender is cast, so it must be a
    ''' RichTextBox.
    ''' </summary>
    Private Sub textboxmonth_click(ByVal sender As Object, ByVal e As System.EventArgs)
        strOp = "editmonth"
        textbox = CType(sender, RichTextBox)
        RichTextBox1.Text = textbox.Text
        intNoteno = textbox.Tag
        RichTextBox1.Focus()
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\Welvibex.mdb"
        conn.Open()
        cmd = New OleDbCommand("select notedate from daytab where noteno=?", conn)
        cmd.Parameters.AddWithValue("@noteno", intNoteno)
        ' Label20 shows the stored notedate of the clicked note.
        Label20.Text = cmd.ExecuteScalar
        conn.Close()
        Panel1.BringToFront()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Dim i As Integer

        If strOp = "editlist" Then
            i = ListBox1.SelectedIndex
            Dim no As Integer
            ' Takes the noteno at the list's selected index.
            no = ListBox2.Items(i)
            conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\Welvibex.mdb"
            conn.Open()
            cmd = New OleDbCommand("delete * from daytab where noteno=?", conn)
            cmd.Parameters.AddWithValue("@noteno", no)
            cmd.ExecuteNonQuery()
            conn.Close()
            ' Both lists lose the same index, so text and noteno stay paired.
            ListBox1.Items.RemoveAt(i)
            ListBox2.Items.RemoveAt(i)
            Panel1.SendToBack()
        Else
            ' Any mode but "editlist" lands here and uses intNoteno and textbox from the last
            ' month-view click.
            conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\Welvibex.mdb"
            conn.Open()
            cmd = New OleDbCommand("delete from daytab where noteno=?", conn)
            cmd.Parameters.AddWithValue("@noteno", intNoteno)
            cmd.ExecuteNonQuery()
            conn.Close()
            textbox.Dispose()
            getdata()
            gettm()
            strOp = ""
            Panel1.SendToBack()
        End If
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        strOp = "editlist"
        ' With no item selected, SelectedItem is Nothing and ToString throws.
        RichTextBox1.Text = ListBox1.SelectedItem.ToString
        RichTextBox1.Focus()
        Panel1.BringToFront()
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Dim m1 As Integer
        m1 = MonthCalendar1.SelectionStart.Month
        Dim i As Integer
        DataGridView2.Controls.Clear()
        ListBox1.Visible = False
        Dim prev As Date = d
        i = prev.Month

        ' The view shows the month of the date picked.
        d = New Date(MonthCalendar1.SelectionStart.Year, m1, 1)
        getdate(d)
        getday(prev.AddDays(1))
        Dim st As String
        ' Built as month/1/year and read with the invariant culture, which takes the month first.
        ' Month 3 gives "3/1/" followed by the year, the first of March.
        st = d.Month & "/1/" & d.Year
        getday(DateTime.Parse(st, System.Globalization.CultureInfo.InvariantCulture))
        an(getday(DateTime.Parse(st, System.Globalization.CultureInfo.InvariantCulture)))
        getdata()

        gettm()

    End Sub

    Private Sub MonthCalendar1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar1.Validated
        ' Shows the month number, 1 to 12, of the selection end.
        Label32.Text = MonthCalendar1.SelectionEnd.Month.ToString
    End Sub

    Private Sub VScrollBar2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar2.Scroll
        Dim total As Integer
        total = VScrollBar2.Value
        ' Moves the grid up by the scroll value from a top of 3, with x fixed at -1. A value of 50
        ' puts it at y = -47.
        DataGridView2.Location = New Point(-1, -total + 3)
    End Sub

    Private Sub VScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar2.ValueChanged
        Dim x As Integer = DataGridView2.Location.X
        Dim y As Integer = DataGridView2.Location.Y
        Dim total As Integer
        total = VScrollBar2.Value

        ' Moves relative to the current position: up by the full value when newi exceeds oldi,
        ' down when it is smaller, and not at all when they are equal.
        If newi > oldi Then
            DataGridView2.Location = New Point(x, y - total)
        ElseIf newi = oldi Then
        Else
            DataGridView2.Location = New Point(x, y + total)
        End If
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

End Class
