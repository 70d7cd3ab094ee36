''' <summary>
''' Exercises the campaign screens end to end on a fresh database. Each test seeds rows, logs in and
''' opens the campaigns screen from the main form, then works the home screen new_Compaign_Home and
''' the entry form newcomp by clicks, ticks and typed text. Results are checked in two places: grid
''' columns read back through Column, and the CAMPAIGN, CAMPAIGNHOME and RECYCLEBIN tables read
''' through Query. FourCampaigns is the shared setup for the list tests; it only inserts and
''' navigates, so it has to run inside OnFreshDatabase. The numbering tests require a proposed
''' number to be one past the highest stored number.
''' </summary>
Public Class CampaignsTests
    ''' <summary>
    ''' Seeds campaigns 1 to 4, whose names Camp1 to Camp4 are what the list, report and export
    ''' checks look for, then logs in and opens the campaigns screen; the inserts come first, before
    ''' the screen is opened.
    ''' </summary>
    Private Sub FourCampaigns()
        For n As Integer = 1 To 4
            Row("CAMPAIGN", n, "Owner" & n, "Camp" & n, "Email", "Planned")
        Next
        LogIn()
        Navigate(main_form.Button_campaigns)
    End Sub

    <Fact>
    Public Sub CreateFastSavesIntoCampaignAndCampaignHome()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_campaigns)
                            Dim screen = new_Compaign_Home
                            ' The values typed below replace whatever the Button2 click left in
                            ' the boxes, if anything, so the save at Button1 reads exactly these
                            ' four values.
                            Dismissing(Sub() screen.Button2.PerformClick())
                            screen.Txtaccno.Text = "1"
                            screen.Txtaccname.Text = "Spring"
                            screen.Txttype.Text = "Email"
                            screen.Txtphone.Text = "On"
                            Dismissing(Sub() screen.Button1.PerformClick())
                            ' One quick save is expected to land in both CAMPAIGN and
                            ' CAMPAIGNHOME, so the name is read from each table.
                            Assert.Equal("Spring", Query("select CampaignName from CAMPAIGN").Rows(0)(0))
                            Assert.Equal("Spring", Query("select CampaignName from CAMPAIGNHOME").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheCampaignFormOpensAgainFromTheNewListsAfterItWasClosed()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_products)
                            ' Index 1 of the products screen's new list opens newcomp; closing it
                            ' and choosing again checks that a closed form comes back visible
                            ' instead of staying shut.
                            Choose(New_product1.ComboBox_new, 1)
                            newcomp.Close()
                            Choose(New_product1.ComboBox_new, 1)
                            Assert.True(newcomp.Visible)
                            ' The same check is repeated from the solutions screen's new list,
                            ' after the form has been closed once more.
                            Navigate(main_form.Button_solutions)
                            newcomp.Close()
                            Choose(SOLUTION_form.ComboBox_new, 1)
                            Assert.True(newcomp.Visible)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheNextNumberFollowsTheHighestNumberWhateverOrderRowsWereSavedIn()
        OnFreshDatabase(Sub()
                            ' Rows go in as 9 and then 4, so the last row saved is not the
                            ' highest. The expected 10 is 9 + 1, not 4 + 1 = 5, and not the row
                            ' count plus one, which would be 3.
                            Row("CAMPAIGN", 9, "Owner9", "Camp9", "Email", "Planned")
                            Row("CAMPAIGN", 4, "Owner4", "Camp4", "Email", "Planned")
                            LogIn()
                            Navigate(main_form.Button_campaigns)
                            ' Label7 on the home screen and Button13 on newcomp are both expected
                            ' to propose 10, so both sources of a new number follow the highest
                            ' stored number.
                            Raise(new_Compaign_Home.Label7, "OnClick", EventArgs.Empty)
                            Assert.Equal("10", new_Compaign_Home.Txtaccno.Text)
                            Choose(new_Compaign_Home.ComboBox_new, 1)
                            Dismissing(Sub() newcomp.Button13.PerformClick())
                            Assert.Equal("10", newcomp.Txtcampno.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ViewReportsEditAndDelete()
        OnFreshDatabase(Sub()
                            FourCampaigns()
                            Dim screen = new_Compaign_Home
                            ' Index 0 of ComboBox5 lists all four campaigns, and index 1 is
                            ' expected to list only 2, 3 and 4, the three highest numbers. Column
                            ' 1 holds the number; column 0 holds the select box clicked in a later
                            ' test.
                            Choose(screen.ComboBox5, 0)
                            Assert.Equal(New String() {"1", "2", "3", "4"}, Column(screen.DataGridView1, 1).ToArray())
                            Choose(screen.ComboBox5, 1)
                            Assert.Equal(New String() {"2", "3", "4"}, Column(screen.DataGridView1, 1).ToArray())
                            ' The two Cmbcampaignhome reports lay out their rows differently: the
                            ' campaign name is found in column 2 of one and in column 0 of the
                            ' other.
                            Choose(screen.Cmbcampaignhome, 0)
                            Assert.Contains("Camp4", Column(screen.DataGridView2, 2))
                            Choose(screen.Cmbcampaignhome, 1)
                            Assert.Contains("Camp4", Column(screen.DataGridView2, 0))

                            ' The full view is chosen again before each tick, because index 1
                            ' would leave campaign 1 out and the grid must hold the row to be
                            ' ticked.
                            Choose(screen.ComboBox5, 0)
                            Tick(screen.DataGridView1, 1, "3")
                            ' Label2 opens the ticked campaign in newcomp, which the test confirms
                            ' by the filled-in name.
                            Raise(screen.Label2, "OnClick", EventArgs.Empty)
                            Assert.Equal("Camp3", newcomp.Txtcampname.Text)

                            Choose(screen.ComboBox5, 0)
                            Tick(screen.DataGridView1, 1, "2")
                            Raise(screen.Label1, "OnClick", EventArgs.Empty)
                            ' count(*) comes back as a Long, so the expected value is written 0L;
                            ' a boxed Integer 0 would not compare equal to it. The deleted
                            ' campaign's name must then turn up in RECYCLEBIN.
                            Assert.Equal(0L, Query("select count(*) from CAMPAIGN where CampaignNo=2").Rows(0)(0))
                            Assert.Equal("Camp2", Query("select Name from RECYCLEBIN").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ASecondClickOnASelectBoxUnticksItsRowSoDeleteLeavesIt()
        OnFreshDatabase(Sub()
                            FourCampaigns()
                            Dim grid = new_Compaign_Home.DataGridView1
                            Choose(new_Compaign_Home.ComboBox5, 0)
                            ' Clicks the select box at the centre of grid rows 2, 1 and 1. Row 2
                            ' is ticked once, while row 1 is ticked and then unticked. That leaves
                            ' only row 2, campaign 3, for the delete, so 1, 2 and 4 remain.
                            For Each index In {2, 1, 1}
                                ' With cutOverflow False the full cell rectangle is returned;
                                ' integer halves of its width and height give the click point, so
                                ' a 20 by 16 box at (5, 30) is clicked at (15, 38).
                                Dim box = grid.GetCellDisplayRectangle(0, index, False)
                                ClickAt(grid, New Point(box.X + box.Width \ 2, box.Y + box.Height \ 2))
                            Next
                            Raise(new_Compaign_Home.Label1, "OnClick", EventArgs.Empty)
                            Assert.Equal(New String() {"1", "2", "4"}, Query("select CampaignNo from CAMPAIGN order by CampaignNo").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToArray())
                        End Sub)
    End Sub

    <Fact>
    Public Sub BothExportsWriteTheirRows()
        OnFreshDatabase(Sub()
                            FourCampaigns()
                            Dim screen = new_Compaign_Home
                            Choose(screen.ComboBox5, 0)
                            ' Button5 exports the campaign list and Button4 the home report.
                            ' Exported hands back the written lines, and each export must include
                            ' one seeded name.
                            Assert.Contains(Exported(Sub() screen.Button5.PerformClick()), Function(l) l.Contains("Camp4"))
                            Choose(screen.Cmbcampaignhome, 1)
                            Assert.Contains(Exported(Sub() screen.Button4.PerformClick()), Function(l) l.Contains("Camp1"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub NewCompaignSavesModifiesStepsAndSearches()
        OnFreshDatabase(Sub()
                            FourCampaigns()
                            ' Index 1 of the new list opens newcomp, and Button13 then proposes 5,
                            ' one past the four seeded campaigns.
                            Choose(new_Compaign_Home.ComboBox_new, 1)
                            Dim form = newcomp
                            Dismissing(Sub() form.Button13.PerformClick())
                            Assert.Equal("5", form.Txtcampno.Text)
                            form.Txtcampname.Text = "Autumn"
                            form.Cmbtype.Text = "Email"
                            form.Cmbstatus.Text = "Planned"
                            ' Button12 inserts a new row. Button_change below updates the row
                            ' whose number is in Txtcampno, which is checked by the changed
                            ' Status.
                            Dismissing(Sub() form.Button12.PerformClick())
                            Assert.Equal("Autumn", Query("select CampaignName from CAMPAIGN where CampaignNo=5").Rows(0)(0))

                            form.Txtcampno.Text = "5"
                            form.Txtcampname.Text = "Fall"
                            form.Cmbtype.Text = "Email"
                            form.Cmbstatus.Text = "Completed"
                            Dismissing(Sub() form.Button_change.PerformClick())
                            Assert.Equal("Completed", Query("select Status from CAMPAIGN where CampaignNo=5").Rows(0)(0))

                            ' One forward step is taken before the start value is read, so the
                            ' comparison runs between stepped records: forward again gives first +
                            ' 1, and back with Button14 gives first again.
                            Dismissing(Sub() form.Button16.PerformClick())
                            Dim first = form.Txtcampno.Text
                            Dismissing(Sub() form.Button16.PerformClick())
                            Assert.Equal((CInt(first) + 1).ToString, form.Txtcampno.Text)
                            Dismissing(Sub() form.Button14.PerformClick())
                            Assert.Equal(first, form.Txtcampno.Text)

                            ' Index 1 of the search box picks the second seeded campaign, so its
                            ' name fills Txtcampname.
                            Choose(form.ComboBox1, 1)
                            Assert.Equal("Camp2", form.Txtcampname.Text)
                        End Sub)
    End Sub
End Class
