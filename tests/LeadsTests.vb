''' <summary>
''' Drives the leads home screen and its lead form through the program's own buttons and pickers,
''' then checks the outcome in the grids, the database and exported files. Each test calls
''' FiveLeads, which seeds leads 1 to 5 whose text fields end in their own number, logs in and opens
''' the leads screen, so every expected value such as "Company4" or "Last4" can be traced back to
''' one lead. Grids are read only after Choose, because a pick fires SelectedIndexChanged even when
''' the same entry was picked before.
''' </summary>
Public Class LeadsTests
    Private Sub FiveLeads()
        For n As Integer = 1 To 5
            ' Row fills LeadNo, owner, first and last name, company and title in column order and
            ' leaves every other LEAD column as an empty string, so lead 3 gets Company
            ' "Company3".
            Row("LEAD", n, "Owner" & n, "First" & n, "Last" & n, "Company" & n, "Title" & n)
        Next
        LogIn()
        Navigate(main_form.Button_leads)
    End Sub

    <Fact>
    Public Sub ViewShowsAllLeadsOrTheLastThree()
        OnFreshDatabase(Sub()
                            FiveLeads()
                            Choose(lead_hom.ComboBox3, 0)
                            ' Column 1 of this grid holds the lead number, so view entry 0 must
                            ' list all five leads in insertion order.
                            Assert.Equal(New String() {"1", "2", "3", "4", "5"}, Column(lead_hom.DataGridView1, 1).ToArray())
                            Choose(lead_hom.ComboBox3, 1)
                            ' View entry 1 keeps only the last three leads, which are 3, 4 and 5
                            ' when there are five.
                            Assert.Equal(New String() {"3", "4", "5"}, Column(lead_hom.DataGridView1, 1).ToArray())
                        End Sub)
    End Sub

    <Fact>
    Public Sub ReportsShowTheirColumns()
        OnFreshDatabase(Sub()
                            FiveLeads()
                            Choose(lead_hom.Cmblead, 0)
                            ' Report entry 0 puts LeadNo first, and its first column lists the
                            ' five numbers; entry 1 puts FirstName first instead.
                            Assert.Equal("LeadNo", lead_hom.DataGridView2.Columns(0).HeaderText)
                            Assert.Equal(New String() {"1", "2", "3", "4", "5"}, Column(lead_hom.DataGridView2, 0).ToArray())
                            Choose(lead_hom.Cmblead, 1)
                            Assert.Equal("FirstName", lead_hom.DataGridView2.Columns(0).HeaderText)
                        End Sub)
    End Sub

    <Fact>
    Public Sub EditOpensTheLeadInLeadkalps()
        OnFreshDatabase(Sub()
                            FiveLeads()
                            Choose(lead_hom.ComboBox3, 0)
                            ' Tick sets the check box in column 0 on the row whose column 1 holds
                            ' "4" and clears it on every other row, so only lead 4 is edited.
                            Tick(lead_hom.DataGridView1, 1, "4")
                            Dismissing(Sub() lead_hom.Button3.PerformClick())
                            Assert.Equal("4", lead_form.txtld.Text)
                            Assert.Equal("Company4", lead_form.txtcomp.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub DeleteMovesTheLeadToTheRecycleBin()
        OnFreshDatabase(Sub()
                            FiveLeads()
                            Choose(lead_hom.ComboBox3, 0)
                            Tick(lead_hom.DataGridView1, 1, "2")
                            Dismissing(Sub() lead_hom.Button4.PerformClick())
                            ' SQLite returns count(*) as a 64-bit integer, so the expected value
                            ' is 0L and not 0.
                            Assert.Equal(0L, Query("select count(*) from LEAD where LeadNo=2").Rows(0)(0))
                            ' The deleted lead's first name is what arrives in RECYCLEBIN.
                            Assert.Equal("First2", Query("select Name from RECYCLEBIN").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheFourExportsWriteTheirRows()
        OnFreshDatabase(Sub()
                            FiveLeads()
                            Choose(lead_hom.ComboBox3, 0)
                            ' Exported deletes the export folder first, so each call reads only
                            ' the file its own click wrote; Assert.Single fails if the click wrote
                            ' no file or more than one.
                            Dim all = Exported(Sub() lead_hom.Button1.PerformClick())
                            Assert.Contains(all, Function(l) l.Contains("Company5"))
                            Dim shown = Exported(Sub() lead_hom.Button13.PerformClick())
                            Assert.Contains(shown, Function(l) l.Contains("Company3"))
                            Choose(lead_hom.Cmblead, 0)
                            ' With report entry 0 shown, this export must carry the LeadSource
                            ' heading and lead 4's last name.
                            Dim byNumber = Exported(Sub() lead_hom.Button9.PerformClick())
                            Assert.Contains(byNumber, Function(l) l.Contains("LeadSource"))
                            Assert.Contains(byNumber, Function(l) l.Contains("Last4"))
                            Choose(lead_hom.Cmblead, 1)
                            Dim byName = Exported(Sub() lead_hom.Button12.PerformClick())
                            Assert.Contains(byName, Function(l) l.Contains("AnnualRevenue"))
                            Assert.Contains(byName, Function(l) l.Contains("Company1"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub LeadkalpsSavesModifiesStepsAndSearches()
        OnFreshDatabase(Sub()
                            FiveLeads()
                            Choose(lead_hom.ComboBox_new, 2)
                            Dim form = lead_form
                            ' With five leads stored, Button1 fills in the next number, which is
                            ' 6.
                            Dismissing(Sub() form.Button1.PerformClick())
                            Assert.Equal("6", form.txtld.Text)
                            form.txtln.Text = "Stone"
                            form.txtcomp.Text = "Rock Ltd"
                            form.cmblst.Text = "Open"
                            form.txtmail.Text = "s@rock.com"
                            Dismissing(Sub() form.Button12.PerformClick())
                            Assert.Equal("Rock Ltd", Query("select Company from LEAD where LeadNo=6").Rows(0)(0))

                            ' Button_change updates the lead whose number is in txtld, so the
                            ' number and the required fields are set again before the click.
                            form.txtld.Text = "6"
                            form.txtln.Text = "Stone"
                            form.cmblst.Text = "Open"
                            form.txtcomp.Text = "Stone Ltd"
                            Dismissing(Sub() form.Button_change.PerformClick())
                            Assert.Equal("Stone Ltd", Query("select Company from LEAD where LeadNo=6").Rows(0)(0))

                            Dismissing(Sub() form.Button5.PerformClick())
                            Dim first = form.txtld.Text
                            Dismissing(Sub() form.Button5.PerformClick())
                            ' Button5 moves to the next lead and Button6 moves back. If the first
                            ' step shows lead 2, the second must show lead 3 and stepping back
                            ' must show lead 2 again.
                            Assert.Equal((CInt(first) + 1).ToString, form.txtld.Text)
                            Dismissing(Sub() form.Button6.PerformClick())
                            Assert.Equal(first, form.txtld.Text)

                            Choose(form.ComboBox1, 2)
                            ' Entry 2 of the form's lead picker loads the third lead, which is the
                            ' one with Company "Company3".
                            Assert.Equal("Company3", form.txtcomp.Text)
                        End Sub)
    End Sub
End Class
