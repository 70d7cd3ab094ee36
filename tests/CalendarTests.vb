''' <summary>
''' Exercises the calendar screen held in main_form.c against the daytab table. Notes are added,
''' edited, deleted by saving them empty, and deleted from a list. They show up as RichTextBox
''' controls laid over day cells of DataGridView2, with LinkLabels on days that hold more notes than
''' fit. OpenCalendar reopens the screen so it starts on the current month. AddNote selects a day
''' cell, types the text and saves with Button6. Tests that seed rows insert notedate as "M/D/YYYY"
''' text together with month1, perdate and year1.
''' </summary>
Public Class CalendarTests
    ''' <summary>
    ''' These are set once per test instance, and every expected date and inserted row is built from
    ''' them, so they match the month that OpenCalendar shows.
    ''' </summary>
    Private ReadOnly month As Integer = Today.Month
    Private ReadOnly year As Integer = Today.Year

    ''' <summary>The grid cell that shows a day of the current month.</summary>
    Private Function CellOf(ByVal day As Integer) As DataGridViewCell
        ' Flattens all cells of all rows and takes the first whose text equals the day number.
        ' First throws if no cell shows that day.
        Return main_form.c.DataGridView2.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).First(Function(cell) Convert.ToString(cell.Value) = day.ToString)
    End Function

    Private Function Boxes() As List(Of RichTextBox)
        ' Note boxes are child controls of the grid, so this list is the set of notes now drawn.
        Return main_form.c.DataGridView2.Controls.OfType(Of RichTextBox)().ToList()
    End Function

    ''' <summary>Opens the calendar anew, so it starts on the current month.</summary>
    Private Sub OpenCalendar()
        ' The screen is closed first because an earlier step may have left it on another month.
        main_form.c.Close()
        LogIn()
        Navigate(main_form.Button_calendar)
    End Sub

    Private Sub AddNote(ByVal day As Integer, ByVal text As String)
        Dim cal = main_form.c
        ' The selected cell decides which date the save uses, as the notedate check in the first
        ' test shows.
        cal.DataGridView2.CurrentCell = CellOf(day)
        cal.RichTextBox1.Text = text
        Dismissing(Sub() cal.Button6.PerformClick())
    End Sub

    <Fact>
    Public Sub AddingANoteStoresItForThatDateAndShowsItInTheDayCell()
        OnFreshDatabase(Sub()
                            OpenCalendar()
                            AddNote(10, "Meeting")
                            Dim rows = Query("select notedate, notetext from daytab")
                            Assert.Equal(1, rows.Rows.Count)
                            ' The date has no zero padding. For month 3 and day 10 the text is
                            ' "3/10/" followed by the year.
                            Assert.Equal(month & "/10/" & year, rows.Rows(0)(0))
                            Dim box = Assert.Single(Boxes())
                            Assert.Equal("Meeting", box.Text)
                            Dim cell = CellOf(10)
                            Dim area = main_form.c.DataGridView2.GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False)
                            ' Only the centre of the box is tested against the cell's display
                            ' rectangle, with halves taken by integer division.
                            Assert.True(area.Contains(box.Left + box.Width \ 2, box.Top + box.Height \ 2), "the note box lies in its day's cell")
                        End Sub)
    End Sub

    <Fact>
    Public Sub ClickingANoteAndSavingEditsItAndSavingItEmptyDeletesIt()
        OnFreshDatabase(Sub()
                            OpenCalendar()
                            AddNote(3, "Call Ann")
                            Dim cal = main_form.c
                            ' Clicking a box loads its text into RichTextBox1, and the next save
                            ' then edits that note instead of adding a new one.
                            Raise(Boxes()(0), "OnClick", EventArgs.Empty)
                            Assert.Equal("Call Ann", cal.RichTextBox1.Text)
                            cal.RichTextBox1.Text = "Call Bob"
                            Dismissing(Sub() cal.Button6.PerformClick())
                            Assert.Equal("Call Bob", Query("select notetext from daytab").Rows(0)(0))
                            Assert.Equal("Call Bob", Assert.Single(Boxes()).Text)

                            Raise(Boxes()(0), "OnClick", EventArgs.Empty)
                            ' Saving empty text deletes the row. count(*) returns a Long, hence
                            ' 0L.
                            cal.RichTextBox1.Text = ""
                            Dismissing(Sub() cal.Button6.PerformClick())
                            Assert.Equal(0L, Query("select count(*) from daytab").Rows(0)(0))
                            Assert.Empty(Boxes())
                        End Sub)
    End Sub

    <Fact>
    Public Sub DeleteFromTheMoreListRemovesTheChosenNote()
        OnFreshDatabase(Sub()
                            ' Nine notes go in: notes 1 to 5 on day 20 and notes 6 to 9 on day 21.
                            For n As Integer = 1 To 9
                                Dim day As String = If(n <= 5, "20", "21")
                                Execute("insert into daytab(notedate,notetext,month1,perdate,year1) values (?,?,?,?,?)", month & "/" & day & "/" & year, "note " & n, month.ToString, day, year.ToString)
                            Next
                            OpenCalendar()
                            Dim cal = main_form.c
                            ' Each day shows at most three boxes plus one link, so 3 + 3 gives six
                            ' boxes and two links. Day 20's link lists the two that are not drawn,
                            ' note 2 then note 1, and day 21's link lists note 6.
                            Assert.Equal(6, Boxes().Count)
                            ' Top * 1000 + Left sorts the links top to bottom, then left to right,
                            ' so the day 20 link comes first.
                            Dim links = cal.DataGridView2.Controls.OfType(Of LinkLabel)().OrderBy(Function(l) l.Top * 1000 + l.Left).ToList()
                            Assert.Equal(2, links.Count)
                            Raise(links(0), "OnClick", EventArgs.Empty)
                            Assert.Equal(New Object() {"note 2", "note 1"}, cal.ListBox1.Items.Cast(Of Object)().ToArray())
                            Raise(links(1), "OnClick", EventArgs.Empty)
                            Assert.Equal(New Object() {"note 6"}, cal.ListBox1.Items.Cast(Of Object)().ToArray())
                            cal.ListBox1.SelectedIndex = 0
                            ' Double-clicking the selected list entry loads it, and Button8 then
                            ' deletes it, leaving eight notes.
                            Raise(cal.ListBox1, "OnDoubleClick", EventArgs.Empty)
                            Dismissing(Sub() cal.Button8.PerformClick())
                            Dim left = Query("select notetext from daytab order by noteno").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToList()
                            Assert.DoesNotContain("note 6", left)
                            Assert.Equal(8, left.Count)
                        End Sub)
    End Sub

    <Fact>
    Public Sub SavingANoteEditedFromTheMoreListUpdatesIt()
        OnFreshDatabase(Sub()
                            For n As Integer = 1 To 4
                                ' Four notes on one day give a single link whose list holds only
                                ' note 1.
                                Execute("insert into daytab(notedate,notetext,month1,perdate,year1) values (?,?,?,?,?)", month & "/20/" & year, "note " & n, month.ToString, "20", year.ToString)
                            Next
                            OpenCalendar()
                            Dim cal = main_form.c
                            Raise(cal.DataGridView2.Controls.OfType(Of LinkLabel)().Single(), "OnClick", EventArgs.Empty)
                            cal.ListBox1.SelectedIndex = 0
                            Raise(cal.ListBox1, "OnDoubleClick", EventArgs.Empty)
                            cal.RichTextBox1.Text = "note one"
                            ' The edited note keeps its place in noteno order, so the save updated
                            ' note 1 instead of adding a fifth row.
                            Dismissing(Sub() cal.Button6.PerformClick())
                            Dim notes = Query("select notetext from daytab order by noteno").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToArray()
                            Assert.Equal(New String() {"note one", "note 2", "note 3", "note 4"}, notes)
                        End Sub)
    End Sub

    ''' <summary>Picks a date on the small month calendar, as a click on a day does.</summary>
    Private Sub Pick(ByVal day As Date)
        ' SetDate only moves the selection, so the date-selected event is raised by hand, as a
        ' click on a day would raise it.
        main_form.c.MonthCalendar1.SetDate(day)
        Raise(main_form.c.MonthCalendar1, "OnDateSelected", New DateRangeEventArgs(day, day))
    End Sub

    <Fact>
    Public Sub PickingADateShowsThatMonthsDaysAndNotesAndBack()
        OnFreshDatabase(Sub()
                            ' AddMonths rolls over into January when the current month is
                            ' December.
                            Dim nextMonth = New Date(year, month, 1).AddMonths(1)
                            Execute("insert into daytab(notedate,notetext,month1,perdate,year1) values (?,?,?,?,?)", nextMonth.Month & "/2/" & nextMonth.Year, "Next month", nextMonth.Month.ToString, "2", nextMonth.Year.ToString)
                            OpenCalendar()
                            Dim cal = main_form.c
                            Assert.Empty(Boxes())
                            Pick(nextMonth.AddDays(9))
                            Assert.Equal(nextMonth.Month.ToString, cal.Label10.Text)
                            ' Row 0 is the first week, and the cell for the 1st sits in the column
                            ' given by DayOfWeek, with Sunday as 0.
                            Dim first = cal.DataGridView2.Rows(0).Cells(CInt(nextMonth.DayOfWeek))
                            Assert.Equal("1", Convert.ToString(first.Value))
                            Assert.Equal("Next month", Assert.Single(Boxes()).Text)
                            ' Picking today goes back to the current month, where no notes exist,
                            ' so no boxes remain.
                            Pick(Today)
                            Assert.Equal(month.ToString, cal.Label10.Text)
                            Assert.Equal(year.ToString, cal.Label1.Text)
                            Assert.Empty(Boxes())
                        End Sub)
    End Sub

    <Fact>
    Public Sub CancelLeavesNoEditPendingSoTheNextSaveAddsANote()
        OnFreshDatabase(Sub()
                            OpenCalendar()
                            AddNote(17, "Review")
                            Raise(Boxes()(0), "OnClick", EventArgs.Empty)
                            ' Button7 must clear the edit that the click started. Otherwise the
                            ' save on day 22 would overwrite "Review" instead of adding a second
                            ' note.
                            Dismissing(Sub() main_form.c.Button7.PerformClick())
                            AddNote(22, "Team lunch")
                            ' perdate holds the day number, so each expected line pairs a day with
                            ' its note text.
                            Dim notes = Query("select perdate, notetext from daytab order by noteno").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString() & " " & r(1).ToString()).ToArray()
                            Assert.Equal(New String() {"17 Review", "22 Team lunch"}, notes)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheMoreLinkOfAnotherMonthListsThatMonthsNotes()
        OnFreshDatabase(Sub()
                            Dim nextMonth = New Date(year, month, 1).AddMonths(1)
                            For n As Integer = 1 To 4
                                Execute("insert into daytab(notedate,notetext,month1,perdate,year1) values (?,?,?,?,?)", nextMonth.Month & "/5/" & nextMonth.Year, "later " & n, nextMonth.Month.ToString, "5", nextMonth.Year.ToString)
                            Next
                            OpenCalendar()
                            Dim cal = main_form.c
                            ' Picking the 1st of next month shows day 5 with three boxes and one
                            ' link. The link must list that month's fourth note, "later 1".
                            Pick(nextMonth)
                            Raise(cal.DataGridView2.Controls.OfType(Of LinkLabel)().Single(), "OnClick", EventArgs.Empty)
                            Assert.Equal(New Object() {"later 1"}, cal.ListBox1.Items.Cast(Of Object)().ToArray())
                        End Sub)
    End Sub
End Class
