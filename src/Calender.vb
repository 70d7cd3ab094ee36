' Shows one month as a seven-column grid of day numbers and lays note boxes over it, read from the
' daytab table of Welvibex.mdb in the working directory. Loading sets the shown date d, then an
' writes the day numbers, then getdata draws the notes, then gettm hides the list. Both an and
' getdata need d set first, and both place a day with the same arithmetic based on the first day's
' weekday. The row and column of a cell pass between methods as text in Label15 and Label4, which
' create_controls1 reads to place a box.
Imports System.Data.OleDb
Imports System.Data.DataTable
Imports Miterel.BL.InventoryFuncs
Imports Miterel.BL.Labconfig
Imports System.DateTime

Partial Public Class calender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Month grid: day n goes to row (col+n-1)\7 and column (col+n-1) Mod 7, so it needs seven
    ''' cells per row and up to six rows. Note boxes are added to its Controls.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Row index, 0 to 5, of the cell a box goes in, kept as text.
    ''' </summary>
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Column index, 0 to 6, of the cell a box goes in, kept as text.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text given to each box create_controls1 makes.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents tmpsrtxt2 As RichTextBox

    Public Function create_controls1(ByVal i1 As Integer)

        Static flag As Integer = 1
        Dim T As New RichTextBox
        ' These are static, so they keep the last position between calls. When Label15 and Label4
        ' match no branch below, the new box takes the previous box's location, or (0,0) on the
        ' first call.
        Static l, m As Integer
        Dim ct As Integer

        ' Each box routes clicks to textboxmonth_click; the name, loanno plus i1, is what tells
        ' one box from another.
        AddHandler T.Click, AddressOf textboxmonth_click

        T.Name = "loanno" & i1.ToString
        T.Text = Label14.Text
        T.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        T.Width = 70
        T.ReadOnly = True
        T.Multiline = True
        T.BackColor = Color.Violet
        T.BorderStyle = BorderStyle.Fixed3D
        T.Height = 18
        ' Maps the row text in Label15 and the column text in Label4 to pixels. Columns 0 to 6
        ' give x 6, 115, 230, 345, 460, 575, 690; rows 0 to 5 give y 6, 80, 155, 255, 330, 380.
        ' For example, row "2" and column "3" put the box at (345, 155). The comparison is on
        ' exact strings, so "02" matches nothing.
        If Label15.Text = "0" And Label4.Text = "0" Then
            l = 6
            m = 6
        ElseIf Label15.Text = "0" And Label4.Text = "1" Then
            l = 115
            m = 6

        ElseIf Label15.Text = "0" And Label4.Text = "2" Then
            l = 230
            m = 6
        ElseIf Label15.Text = "0" And Label4.Text = "3" Then
            l = 345
            m = 6
        ElseIf Label15.Text = "0" And Label4.Text = "4" Then
            l = 460
            m = 6
        ElseIf Label15.Text = "0" And Label4.Text = "5" Then
            l = 575
            m = 6
        ElseIf Label15.Text = "0" And Label4.Text = "6" Then
            l = 690
            m = 6

        ElseIf Label15.Text = "1" And Label4.Text = "0" Then
            l = 6
            m = 80
        ElseIf Label15.Text = "1" And Label4.Text = "1" Then
            l = 115
            m = 80

        ElseIf Label15.Text = "1" And Label4.Text = "2" Then
            l = 230
            m = 80
        ElseIf Label15.Text = "1" And Label4.Text = "3" Then
            l = 345
            m = 80

        ElseIf Label15.Text = "1" And Label4.Text = "4" Then
            l = 460
            m = 80

        ElseIf Label15.Text = "1" And Label4.Text = "5" Then
            l = 575
            m = 80

        ElseIf Label15.Text = "1" And Label4.Text = "6" Then
            l = 690
            m = 80


        ElseIf Label15.Text = "2" And Label4.Text = "0" Then
            l = 6
            m = 155

        ElseIf Label15.Text = "2" And Label4.Text = "1" Then
            l = 115
            m = 155

        ElseIf Label15.Text = "2" And Label4.Text = "2" Then
            l = 230
            m = 155

        ElseIf Label15.Text = "2" And Label4.Text = "3" Then
            l = 345
            m = 155
        ElseIf Label15.Text = "2" And Label4.Text = "4" Then
            l = 460
            m = 155
        ElseIf Label15.Text = "2" And Label4.Text = "5" Then
            l = 575
            m = 155
        ElseIf Label15.Text = "2" And Label4.Text = "6" Then
            l = 690
            m = 155

        ElseIf Label15.Text = "3" And Label4.Text = "0" Then
            l = 6
            m = 255
        ElseIf Label15.Text = "3" And Label4.Text = "1" Then
            l = 115
            m = 255
        ElseIf Label15.Text = "3" And Label4.Text = "2" Then
            l = 230
            m = 255
        ElseIf Label15.Text = "3" And Label4.Text = "3" Then
            l = 345
            m = 255
        ElseIf Label15.Text = "3" And Label4.Text = "4" Then
            l = 460
            m = 255
        ElseIf Label15.Text = "3" And Label4.Text = "5" Then
            l = 575
            m = 255
        ElseIf Label15.Text = "3" And Label4.Text = "6" Then
            l = 690
            m = 255
        ElseIf Label15.Text = "4" And Label4.Text = "0" Then
            l = 6
            m = 330
        ElseIf Label15.Text = "4" And Label4.Text = "1" Then
            l = 115
            m = 330
        ElseIf Label15.Text = "4" And Label4.Text = "2" Then
            l = 230
            m = 330
        ElseIf Label15.Text = "4" And Label4.Text = "3" Then
            l = 345
            m = 330
        ElseIf Label15.Text = "4" And Label4.Text = "4" Then
            l = 460
            m = 330
        ElseIf Label15.Text = "4" And Label4.Text = "5" Then
            l = 575
            m = 330
        ElseIf Label15.Text = "4" And Label4.Text = "6" Then
            l = 690
            m = 330
        ElseIf Label15.Text = "5" And Label4.Text = "0" Then
            l = 6
            m = 380
        ElseIf Label15.Text = "5" And Label4.Text = "1" Then
            l = 115
            m = 380
        ElseIf Label15.Text = "5" And Label4.Text = "2" Then
            l = 230
            m = 380
        ElseIf Label15.Text = "5" And Label4.Text = "3" Then
            l = 345
            m = 380
        ElseIf Label15.Text = "5" And Label4.Text = "4" Then
            l = 460
            m = 380
        ElseIf Label15.Text = "5" And Label4.Text = "5" Then
            l = 575
            m = 380
        ElseIf Label15.Text = "5" And Label4.Text = "6" Then
            l = 690
            m = 380
        End If
        T.Location = New Point(l, m)
        ' The box is added to the grid's Controls rather than the form's, so create_controlok,
        ' which searches the grid's Controls, will remove it.
        DataGridView2.Controls.Add(T)
        create_controls2(ct)
    End Function

    Private Sub calender_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getdate(Today)
        ' The column of the 1st is computed after getdate, so it uses the new d.
        an(getday(New Date(d.Year, d.Month, 1)))
        getdata()
        gettm()
    End Sub

    ''' <summary>Makes dt's month the one shown.</summary>
    Sub getdate(ByVal dt As Date)
        d = dt
        getmonth()
    End Sub

    ''' <summary>Shows the month of d: Label10 its number, Label1 and Label11 its year.</summary>
    Sub getmonth()
        Label10.Text = d.Month.ToString
        Label1.Text = d.Year.ToString
        Label11.Text = Label1.Text
    End Sub

    ''' <summary>The grid column of a date's weekday: 0 for Sunday to 6 for Saturday.</summary>
    Function getday(ByVal dt As Date) As Integer
        Return dt.DayOfWeek
    End Function

    ''' <summary>Writes the day numbers of the shown month into the grid, day 1 in column col of the first row.</summary>
    Sub an(ByVal col As Integer)
        ' Every cell is cleared first so that days from a longer previous month, such as 31, do
        ' not remain.
        For Each row As DataGridViewRow In DataGridView2.Rows
            For Each cell As DataGridViewCell In row.Cells
                cell.Value = Nothing
            Next
        Next
        ' A month starting on Wednesday has col 3: day 1 goes to row 0, column 3, and day 10 to
        ' row (3+9)\7 = 1, column 12 Mod 7 = 5. The furthest row used is 5, when col 6 and 31 days
        ' give (6+30)\7.
        For day As Integer = 1 To Date.DaysInMonth(d.Year, d.Month)
            DataGridView2.Rows((col + day - 1) \ 7).Cells((col + day - 1) Mod 7).Value = day
        Next
    End Sub

    ''' <summary>
    ''' Draws the shown month's notes from daytab, newest first: up to three boxes a day, then a
    ''' "more" link. Boxes drawn before are removed first.
    ''' </summary>
    Sub getdata()
        ' Old boxes are removed first so a redraw does not stack new boxes on old ones.
        create_controlok(0)
        Dim col As Integer = getday(New Date(d.Year, d.Month, 1))
        Dim notes As New DataSet
        ' The database file is looked up in the current working directory, which may differ from
        ' the executable's folder.
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\Welvibex.mdb"
        ' Open comes before Try, so a failed Open reaches no Close. Once the connection is open,
        ' Finally closes it even if the fill throws.
        conn.Open()
        Try
            ' OleDb binds ? placeholders by position, so the month parameter must be added before
            ' the year. The descending noteno order decides which notes are drawn when a day has
            ' more than fit.
            cmd = New OleDbCommand("select noteno,notetext,perdate from daytab where month1=? and year1=? order by noteno desc", conn)
            cmd.Parameters.AddWithValue("@month1", d.Month.ToString)
            cmd.Parameters.AddWithValue("@year1", d.Year.ToString)
            da = New OleDbDataAdapter(cmd)
            da.Fill(notes)
        Finally
            conn.Close()
        End Try
        Dim drawn As New Dictionary(Of Integer, Integer)
        Dim i As Integer = 0
        For Each note As DataRow In notes.Tables(0).Rows
            ' perdate holds the day of the month; it must convert to an Integer, or CInt throws.
            Dim day As Integer = CInt(note.Item(2))
            ' drawn counts how many notes each day has had drawn so far.
            If Not drawn.ContainsKey(day) Then drawn(day) = 0
            ' Counts 0 to 3 pass, so each day gets at most four calls, and its later notes are
            ' skipped.
            If drawn(day) <= 3 Then
                ' This is the same arithmetic as in an, so the box lands in the cell that shows
                ' that day's number.
                Label15.Text = ((col + day - 1) \ 7).ToString
                Label4.Text = ((col + day - 1) Mod 7).ToString
                Label16.Text = note.Item(1).ToString
                Label29.Text = note.Item(0).ToString
                ' hieght is 0, 20, 40 or 60 for a day's first to fourth note.
                hieght = drawn(day) * 20
                ' Label31 is set to "k" only on a day's fourth note and is not reset in this loop.
                If drawn(day) = 3 Then Label31.Text = "k"
                ' i numbers every drawn note across the month, starting at 1.
                i += 1
                create_controlss(i)
                drawn(day) += 1
            End If
        Next
    End Sub

    ''' <summary>Removes the note boxes and "more" links drawn on the grid.</summary>
    Sub create_controlok(ByVal n As Integer)
        ' ToList copies the matches first, because removing from Controls while enumerating it
        ' directly would break the loop. Only RichTextBox and LinkLabel children are taken; other
        ' children of the grid stay.
        For Each box In DataGridView2.Controls.OfType(Of Control)().Where(Function(ctl) TypeOf ctl Is RichTextBox Or TypeOf ctl Is LinkLabel).ToList()
            DataGridView2.Controls.Remove(box)
            box.Dispose()
        Next
    End Sub

    ''' <summary>After a change the "more" list is out of date: it is hidden until a link is clicked again.</summary>
    Sub gettm()
        ListBox1.Visible = False
        DataGridView2.Refresh()
    End Sub

End Class
