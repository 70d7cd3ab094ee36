''' <summary>Screens fit the parent window and stack their controls as their designers lay them out.</summary>
Public Class LayoutTests
    ''' <summary>Asserts that a control lies whole inside the parent window's area for screens.</summary>
    Private Sub AssertInsideScreenArea(ByVal ctl As Control)
        ' Single throws unless the parent window has exactly one MDI client area, so every control
        ' is measured against that area and not against the whole window.
        Dim area = parent_form.Controls.OfType(Of MdiClient)().Single()
        ' The control's client rectangle is taken to screen coordinates and then into the area's
        ' client coordinates, so controls nested in panels or group boxes are compared in the
        ' area's own frame. A button drawn 80x20 at area offset (10,10) becomes
        ' {X=10,Y=10,Width=80,Height=20}.
        Dim place = area.RectangleToClient(ctl.RectangleToScreen(ctl.ClientRectangle))
        ' Contains requires the whole rectangle to lie inside. A button that hangs one pixel past
        ' the bottom edge fails, and the message names the control and where it landed.
        Assert.True(area.ClientRectangle.Contains(place), ctl.Name & " at " & place.ToString())
    End Sub

    <Fact>
    Public Sub LeadsExportButtonsAndCampaignPickerLieInsideTheParentWindow()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_leads)
                            ' These are the leads screen's four export buttons, its search button
                            ' row and its campaign picker, all of which must be reachable without
                            ' scrolling.
                            For Each ctl As Control In {lead_hom.Button1, lead_hom.Button9, lead_hom.Button10, lead_hom.Button12, lead_hom.Button13, lead_hom.ComboBox1}
                                AssertInsideScreenArea(ctl)
                            Next
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheDashboardFromTheBarShowsItsButtonRowWhole()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_dashboard)
                            AssertInsideScreenArea(New_dash.Button_change)
                            AssertInsideScreenArea(New_dash.Button10)
                            Navigate(main_form.Button_leads)
                            ' Moving on to leads after the dashboard must leave the parent window
                            ' 550 pixels high, so whatever height the dashboard uses does not
                            ' carry over.
                            Assert.Equal(550, parent_form.Height)
                        End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpenedAgainKeepsTheParentWindowsHeight()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_help)
                            Navigate(main_form.Button_leads)
                            Navigate(main_form.Button_help)
                            ' Help opened a second time, after another screen, must still leave
                            ' the parent window 550 pixels high.
                            Assert.Equal(550, parent_form.Height)
                        End Sub)
    End Sub

    <Fact>
    Public Sub AScreenOpenedAfterACreateNewFormAndASearchHasNoScrollBars()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_campaigns)
                            Choose(new_Compaign_Home.ComboBox_new, 1)
                            Navigate(main_form.Button_campaigns)
                            ' Button8 on the campaigns screen opens the search window, so a form
                            ' from the create-new picker and a search have both been shown before
                            ' contracts opens.
                            Dismissing(Sub() new_Compaign_Home.Button8.PerformClick())
                            Navigate(main_form.Button_contracts)
                            Pump()
                            Dim area = parent_form.Controls.OfType(Of MdiClient)().Single()
                            For Each bar In {"hbar", "vbar"}
                                ' hbar and vbar are read from the client area's non-public fields
                                ' by reflection. If a field is absent, GetField returns Nothing
                                ' and the test fails on a null reference instead of passing.
                                Dim scroll As ScrollBar = area.GetType().GetField(bar, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(area)
                                Assert.False(scroll.Visible, bar)
                            Next
                        End Sub)
    End Sub

    ''' <summary>
    ''' Whether the screen shows a grid above a group box: at a point of the box that the grid's
    ''' empty area also covers, it shows the grid's background then.
    ''' </summary>
    Private Sub AssertGridOnTop(ByVal grid As DataGridView, ByVal box As Control)
        ' Refresh repaints the form at once, and the Pump that follows lets queued paint messages
        ' run before the screen pixel is read.
        grid.FindForm().Refresh()
        Pump()
        Dim spot = box.PointToScreen(New Point(box.Width - 20, box.Height - 20))
        ' A hit-test type of None proves the point lies in the grid's empty area rather than on a
        ' cell or header, so the grid's background colour is exactly what should be drawn there if
        ' the grid is on top.
        Assert.Equal(DataGridViewHitTestType.None, grid.HitTest(grid.PointToClient(spot).X, grid.PointToClient(spot).Y).Type)
        Using shot As New Bitmap(1, 1)
            Using g = Graphics.FromImage(shot)
                ' CopyFromScreen reads the pixel the display actually shows, so stacking order is
                ' tested as a user sees it and needs a running X display.
                g.CopyFromScreen(spot, Point.Empty, New Size(1, 1))
            End Using
            Assert.Equal(grid.BackgroundColor.ToArgb(), shot.GetPixel(0, 0).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub GridsShownLaterLieAboveTheGroupBoxes()
        OnFreshDatabase(Sub()
                            ' One row per table gives each grid something to show while leaving
                            ' most of its area empty, which the pixel check depends on.
                            Row("OPPORTUNITY", 1, "Owner", "Deal")
                            Row("CONTACT", 1, "Ann", "Lee")
                            LogIn()
                            Navigate(main_form.Button_opportunities)
                            Choose(opport.ComboBox5, 0)
                            AssertGridOnTop(opport.DataGridView1, opport.GroupBox4)
                            Navigate(main_form.Button_contacts)
                            Choose(contact_form.Combobox3, 0)
                            AssertGridOnTop(contact_form.DataGridView2, contact_form.GroupBox1)
                        End Sub)
    End Sub
End Class
''' <summary>Keys typed through the X server, as a user types them.</summary>
Public Class TypingTests
    <DllImport("libX11.so.6")> Private Shared Function XStringToKeysym(ByVal name As String) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XKeysymToKeycode(ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte
    End Function
    <DllImport("libXtst.so.6")> Private Shared Function XTestFakeKeyEvent(ByVal display As IntPtr, ByVal keycode As UInteger, ByVal press As Boolean, ByVal delay As UIntPtr) As Integer
    End Function

    ''' <summary>Clicks a control and types lower-case letters into it through the X server, as a user's mouse and keys do.</summary>
    Private Sub ClickAndType(ByVal box As Control, ByVal letters As String)
        ' Clicking the middle of the control first gives it the keyboard focus, so the keys go to
        ' it.
        ClickAt(box, New Point(box.Width \ 2, box.Height \ 2))
        Dim display = XOpenDisplay(IntPtr.Zero)
        For Each letter In letters
            ' For a lower-case letter the keysym name is the letter itself, and that keysym is
            ' turned into this server's keycode.
            Dim code = XKeysymToKeycode(display, XStringToKeysym(letter.ToString()))
            XTestFakeKeyEvent(display, code, True, UIntPtr.Zero)
            ' Each letter is sent as a press followed by a release, as a key stroke.
            XTestFakeKeyEvent(display, code, False, UIntPtr.Zero)
        Next
        ' XFlush sends the queued fake events to the server before the forms are pumped.
        XFlush(display)
        Dim waited = Stopwatch.StartNew()
        ' Pumping for a full second lets the server deliver every key and the control handle it
        ' before the test reads the result.
        While waited.ElapsedMilliseconds < 1000
            Pump()
        End While
    End Sub

    <Fact>
    Public Sub AfterTheEmptyNoteWarningTheCalendarsNoteBoxTakesKeys()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_calendar)
                            Dim cal = main_form.c
                            ' Typing no letters only clicks the day grid, which moves the focus
                            ' off the note box before the empty-note warning.
                            ClickAndType(cal.DataGridView2, "")
                            Dismissing(Sub() cal.Button6.PerformClick())
                            ' The empty note must produce exactly one message, with this text.
                            Assert.Equal({"Enter the notes"}, Messages)
                            ClickAndType(cal.RichTextBox1, "call")
                            Dismissing(Sub() cal.Button6.PerformClick())
                            ' After the warning is closed, the note box must still take keys, so
                            ' the typed word reaches daytab.
                            Assert.Equal("call", Query("select notetext from daytab").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ASearchTypedFromCampaignsFindsItsRows()
        OnFreshDatabase(Sub()
                            Row("CAMPAIGN", 1, "Owner", "Spring")
                            Row("CAMPAIGN", 2, "Owner", "Autumn")
                            LogIn()
                            Navigate(main_form.Button_campaigns)
                            Dismissing(Sub() new_Compaign_Home.Button8.PerformClick())
                            Dim search = new_search
                            Pump()
                            ClickAndType(search.TextBox1, "spri")
                            ' Entry 1 of the field picker is the field that holds the campaign
                            ' name. The lower-case "spri" must still find "Spring", and "Autumn"
                            ' must not appear.
                            search.ComboBox1.SelectedIndex = 1
                            Dismissing(Sub() search.Button_go.PerformClick())
                            Dim found = CType(search.DataGridView1.DataSource, DataTable)
                            Assert.Equal(New String() {"Spring"}, found.Rows.Cast(Of DataRow)().Select(Function(r) r("CampaignName").ToString()).ToArray())
                        End Sub)
    End Sub
End Class
