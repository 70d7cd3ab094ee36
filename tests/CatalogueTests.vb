''' <summary>Products, solutions, contracts, the recycle bin and the users screen.</summary>
Public Class CatalogueTests
    <Fact>
    Public Sub ProductHomeQuickSaveViewEditDeleteAndExport()
        OnFreshDatabase(Sub()
                            ' Products 1 to 4 are seeded with names Item1 to Item4 and codes C1 to
                            ' C4, so the quick save below adds number 5 and every later list holds
                            ' five rows.
                            For n As Integer = 1 To 4
                                Row("PRODUCT", n, "Item" & n, "C" & n)
                            Next
                            LogIn()
                            Navigate(main_form.Button_products)
                            Dim screen = New_product1
                            ' Label7 is raised before the boxes are filled. The number 5 is typed
                            ' by hand rather than taken from a proposal, and the save is checked
                            ' through ProductCode.
                            Raise(screen.Label7, "OnClick", EventArgs.Empty)
                            screen.txtprno.Text = "5"
                            screen.txtprna.Text = "Item5"
                            screen.txtprcode.Text = "C5"
                            Dismissing(Sub() screen.Button7.PerformClick())
                            Assert.Equal("C5", Query("select ProductCode from PRODUCT where ProductNo=5").Rows(0)(0))

                            ' With five products the full view lists 1 to 5, and index 1 lists 3,
                            ' 4 and 5, the three highest numbers. This matches four rows giving 2,
                            ' 3 and 4 on the campaigns screen.
                            Choose(screen.ComboBox5, 0)
                            Assert.Equal(New String() {"1", "2", "3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())
                            ' The export runs while the full view is shown, so Item4 must be among
                            ' the written lines.
                            Assert.Contains(Exported(Sub() screen.Button10.PerformClick()), Function(l) l.Contains("Item4"))
                            Choose(screen.ComboBox5, 1)
                            Assert.Equal(New String() {"3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())

                            ' The full view is chosen again before each tick, since index 1 leaves
                            ' products 1 and 2 out of the grid.
                            Choose(screen.ComboBox5, 0)
                            Tick(screen.DataGridView1, 1, "3")
                            ' Button4 opens the ticked product in prod, checked by its name.
                            ' Button6 further down removes the ticked row from PRODUCT and puts
                            ' its name into RECYCLEBIN.
                            Dismissing(Sub() screen.Button4.PerformClick())
                            Assert.Equal("Item3", prod.txtprna.Text)

                            Choose(screen.ComboBox5, 0)
                            Tick(screen.DataGridView1, 1, "2")
                            Dismissing(Sub() screen.Button6.PerformClick())
                            ' The 0L matches the Long that count(*) returns. Reading row 0 of
                            ' RECYCLEBIN works because this test puts nothing else in the bin.
                            Assert.Equal(0L, Query("select count(*) from PRODUCT where ProductNo=2").Rows(0)(0))
                            Assert.Equal("Item2", Query("select Name from RECYCLEBIN").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ProductFormSavesModifiesStepsAndSearches()
        OnFreshDatabase(Sub()
                            For n As Integer = 1 To 4
                                Row("PRODUCT", n, "Item" & n, "C" & n)
                            Next
                            LogIn()
                            Navigate(main_form.Button_products)
                            ' Index 0 of the products new list opens prod, and Button5 proposes 5
                            ' after the four seeded rows.
                            Choose(New_product1.ComboBox_new, 0)
                            Dim form = prod
                            Dismissing(Sub() form.Button5.PerformClick())
                            Assert.Equal("5", form.txtprno.Text)
                            form.txtprna.Text = "Lamp"
                            form.txtprcode.Text = "L1"
                            form.cmbprfamily.Text = "A"
                            ' Button3 inserts the new product. The following Button_change updates
                            ' the row whose number is in txtprno, here changing its code from L1
                            ' to L2.
                            Dismissing(Sub() form.Button3.PerformClick())
                            Assert.Equal("Lamp", Query("select ProductName from PRODUCT where ProductNo=5").Rows(0)(0))

                            form.txtprno.Text = "5"
                            form.txtprna.Text = "Lamp"
                            form.txtprcode.Text = "L2"
                            Dismissing(Sub() form.Button_change.PerformClick())
                            Assert.Equal("L2", Query("select ProductCode from PRODUCT where ProductNo=5").Rows(0)(0))

                            ' One nextbtn step comes before the start value is read. A second step
                            ' must give that number plus one, and Btnprev must return to it.
                            Dismissing(Sub() form.nextbtn.PerformClick())
                            Dim first = form.txtprno.Text
                            Dismissing(Sub() form.nextbtn.PerformClick())
                            Assert.Equal((CInt(first) + 1).ToString, form.txtprno.Text)
                            Dismissing(Sub() form.Btnprev.PerformClick())
                            Assert.Equal(first, form.txtprno.Text)

                            ' Index 2 of the search box picks the third seeded product, so Item3
                            ' fills txtprna.
                            Choose(form.ComboBox1, 2)
                            Assert.Equal("Item3", form.txtprna.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub SolutionHomeQuickSaveViewDeleteAndExport()
        OnFreshDatabase(Sub()
                            ' The date text is built by putting "0" in front of the counter, which
                            ' gives a two-digit day only while the counter stays below 10; the
                            ' descriptions run Sol1 to Sol4.
                            For n As Integer = 1 To 4
                                Row("SOLUTION", n, "0" & n & "/01/2026", "Sol" & n)
                            Next
                            LogIn()
                            Navigate(main_form.Button_solutions)
                            Dim screen = SOLUTION_form
                            ' Button3 is clicked before the boxes are typed. Txtaccname carries
                            ' the solution date, as the SolutionDate read after the save shows.
                            Dismissing(Sub() screen.Button3.PerformClick())
                            screen.Txtaccno.Text = "5"
                            screen.Txtaccname.Text = "05/01/2026"
                            Dismissing(Sub() screen.Button1.PerformClick())
                            Assert.Equal("05/01/2026", Query("select SolutionDate from SOLUTION where SolutionNo=5").Rows(0)(0))

                            ' As on the products screen, ComboBox1 index 0 lists all five
                            ' solutions and index 1 lists the three highest.
                            Choose(screen.ComboBox1, 0)
                            Assert.Equal(New String() {"1", "2", "3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())
                            Assert.Contains(Exported(Sub() screen.Button10.PerformClick()), Function(l) l.Contains("Sol4"))
                            Choose(screen.ComboBox1, 1)
                            Assert.Equal(New String() {"3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())

                            ' Switching back to the full view puts solution 2 in the grid so it
                            ' can be ticked. Button6 then removes it, and its description lands in
                            ' RECYCLEBIN.
                            Choose(screen.ComboBox1, 0)
                            Tick(screen.DataGridView1, 1, "2")
                            Dismissing(Sub() screen.Button6.PerformClick())
                            Assert.Equal(0L, Query("select count(*) from SOLUTION where SolutionNo=2").Rows(0)(0))
                            Assert.Equal("Sol2", Query("select Name from RECYCLEBIN").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ContractFormSavesModifiesAndSteps()
        OnFreshDatabase(Sub()
                            ' Two seeded contracts make the new form propose 3.
                            Row("CONTRACT", 1, "Ann", "Acme")
                            Row("CONTRACT", 2, "Bob", "Beta")
                            LogIn()
                            Navigate(main_form.Button_contracts)
                            ' The Button_new click and Pump run inside one Dismissing block, and
                            ' New_contract is read only after that block returns.
                            Dismissing(Sub()
                                           con_home.Button_new.PerformClick()
                                           Pump()
                                       End Sub)
                            Dim form = New_contract
                            Assert.Equal("3", form.txtconno.Text)
                            form.txtconowner.Text = "Cid"
                            form.cmbacname.Text = "Core"
                            form.cmbstatus.Text = "Draft"
                            form.txtterm.Text = "12"
                            Dismissing(Sub() form.Button3.PerformClick())
                            Assert.Equal("Core", Query("select AccountName from CONTRACT where ContractNo=3").Rows(0)(0))

                            ' Button3 saved contract 3 with a term of 12. Button_change then
                            ' rewrites the row numbered in txtconno, checked through ContractTerm
                            ' becoming 24.
                            form.txtconno.Text = "3"
                            form.txtconowner.Text = "Cid"
                            form.cmbacname.Text = "Core"
                            form.cmbstatus.Text = "Activated"
                            form.txtterm.Text = "24"
                            Dismissing(Sub() form.Button_change.PerformClick())
                            Assert.Equal("24", Query("select ContractTerm from CONTRACT where ContractNo=3").Rows(0)(0))

                            ' Stepping is checked as on the product form: two forward steps differ
                            ' by one, and Btnprev returns to the first stepped number.
                            Dismissing(Sub() form.nextbtn.PerformClick())
                            Dim first = form.txtconno.Text
                            Dismissing(Sub() form.nextbtn.PerformClick())
                            Assert.Equal((CInt(first) + 1).ToString, form.txtconno.Text)
                            Dismissing(Sub() form.Btnprev.PerformClick())
                            Assert.Equal(first, form.txtconno.Text)

                            ' Index 1 picks the second seeded contract, whose account name Beta
                            ' fills cmbacname.
                            Choose(form.ComboBox1, 1)
                            Assert.Equal("Beta", form.cmbacname.Text)
                        End Sub)
    End Sub

    ''' <summary>A date as the open contract form's start date picker writes it.</summary>
    Private Function StartDateText(ByVal day As Date) As String
        ' New_contract must already be open. The text is read back from the picker, so seeded
        ' start dates follow its display format rather than a pattern written here.
        New_contract.Dateconstat.Value = day
        Return New_contract.Dateconstat.Text
    End Function

    <Fact>
    Public Sub ContractListShowsMyAllAndThisWeeksContractsAndDeletesTickedRows()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_contracts)
                            ' The new contract form is opened before any row is seeded, because
                            ' StartDateText reads its date picker.
                            Dismissing(Sub()
                                           con_home.Button_new.PerformClick()
                                           Pump()
                                       End Sub)
                            ' DayOfWeek counts Sunday as 0, so subtracting it lands on this week's
                            ' Sunday: on a Wednesday (3) it goes back three days, and on a Sunday
                            ' it stays on today. The rows then fall on that Sunday, the Saturday
                            ' before it and the Saturday after it.
                            Dim sunday = Today.AddDays(-Today.DayOfWeek)
                            ' Only contract 1 carries this owner text, and only contract 1 is
                            ' expected in view 0. Contract 2 lies in the previous week, and
                            ' contract 3 falls at the end of this one.
                            Row("CONTRACT", 1, "veldetia ", "Acme", "", "", "", "", StartDateText(sunday))
                            Row("CONTRACT", 2, "Bob", "Beta", "", "", "", "", StartDateText(sunday.AddDays(-1)))
                            Row("CONTRACT", 3, "Cid", "Core", "", "", "", "", StartDateText(sunday.AddDays(6)))
                            ' The list is opened only after the rows exist. Single fails the test
                            ' if no completeopp form, or more than one, is open.
                            Dismissing(Sub()
                                           con_home.Button_list.PerformClick()
                                           Pump()
                                       End Sub)
                            Dim list = Application.OpenForms.OfType(Of completeopp)().Single()
                            ' SelectedIndex is set directly and Button3 reloads. View 0 expects
                            ' contract 1 only, view 2 expects 1 and 3, whose dates fall between
                            ' this Sunday and the next Saturday, and view 1 expects all three.
                            list.ComboBox5.SelectedIndex = 0
                            Dismissing(Sub() list.Button3.PerformClick())
                            Assert.Equal(New String() {"1"}, Column(list.DataGridView1, 1).ToArray())
                            list.ComboBox5.SelectedIndex = 2
                            Dismissing(Sub() list.Button3.PerformClick())
                            Assert.Equal(New String() {"1", "3"}, Column(list.DataGridView1, 1).ToArray())
                            list.ComboBox5.SelectedIndex = 1
                            Dismissing(Sub() list.Button3.PerformClick())
                            Assert.Equal(New String() {"1", "2", "3"}, Column(list.DataGridView1, 1).ToArray())

                            ' Contract 2 is ticked through Tick, and contract 1, in grid row 0, by
                            ' setting its select cell directly. After Label3 no message is
                            ' expected, only contract 3 stays in the grid, and CONTRACT still
                            ' counts three rows.
                            Tick(list.DataGridView1, 1, "2")
                            list.DataGridView1.Rows(0).Cells(0).Value = True
                            Raise(list.Label3, "OnClick", EventArgs.Empty)
                            Assert.Empty(Messages)
                            Assert.Equal(New String() {"3"}, Column(list.DataGridView1, 1).ToArray())
                            Assert.Equal(3L, Query("select count(*) from CONTRACT").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub RecycleBinListsWhatLeadDeleteMovedThereAndDeletesIt()
        OnFreshDatabase(Sub()
                            ' A row seeded straight into RECYCLEBIN sits beside the one added when
                            ' the lead is deleted, so the bin list must show both, with the seeded
                            ' row first.
                            Row("RECYCLEBIN", "Acme", "Accounts", "12/01/2026")
                            Row("LEAD", 1, "Owner", "Ann", "Lee", "Acme")
                            LogIn()
                            Navigate(main_form.Button_leads)
                            ' ComboBox3 index 0 fills the leads grid so that lead 1 can be ticked;
                            ' Button4 then deletes it.
                            Choose(lead_hom.ComboBox3, 0)
                            Tick(lead_hom.DataGridView1, 1, "1")
                            Dismissing(Sub() lead_hom.Button4.PerformClick())
                            Navigate(main_form.Button_recyclebin)
                            Dim bin = Recyclebin_form
                            ' Label7 loads the bin and Label1 deletes the ticked entry, which must
                            ' leave just the seeded row in both the table and the grid.
                            Raise(bin.Label7, "OnClick", EventArgs.Empty)
                            Assert.Equal(New String() {"Acme", "Ann"}, Column(bin.DataGridView1, 1).ToArray())
                            Tick(bin.DataGridView1, 1, "Ann")
                            Raise(bin.Label1, "OnClick", EventArgs.Empty)
                            ' Query hands back raw cell objects, so the expected array is typed
                            ' Object rather than String.
                            Assert.Equal(New Object() {"Acme"}, Query("select Name from RECYCLEBIN").Rows.Cast(Of DataRow)().Select(Function(r) r(0)).ToArray())
                            Assert.Equal(New String() {"Acme"}, Column(bin.DataGridView1, 1).ToArray())
                        End Sub)
    End Sub

    <Fact>
    Public Sub UsersCanBeAddedUpToTheLimit()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_users)
                            ' info.Button1 opens addnewuser; Single fails if that form is missing
                            ' or open twice.
                            Dismissing(Sub()
                                           info.Button1.PerformClick()
                                           Pump()
                                       End Sub)
                            Dim form = Application.OpenForms.OfType(Of addnewuser)().Single()
                            ' Four users are saved through the same open form, each with its own
                            ' login name, profile index 4 and role index 0.
                            For n As Integer = 1 To 4
                                form.txtname.Text = "User " & n
                                form.txt_username.Text = "user" & n & "@example.com"
                                form.txt_password.Text = "pw"
                                form.txtconfirm.Text = "pw"
                                form.txtcountry.Text = "Land"
                                form.cmbprofile.SelectedIndex = 4
                                form.cmbrole.SelectedIndex = 0
                                Dismissing(Sub() form.btnsave.PerformClick())
                            Next
                            Assert.Equal(4L, Query("select count(*) from multiuser").Rows(0)(0))
                            ' Pass is stored as two Base64 parts joined by a colon, salt first.
                            ' Rebuilding the second part with Rfc2898DeriveBytes over "pw", that
                            ' salt, 10000 iterations and 32 bytes must give the same text. Active
                            ' must read True.
                            Dim stored = CStr(Query("select Pass from multiuser").Rows(0)(0)).Split(":"c)
                            Assert.Equal(stored(1), Convert.ToBase64String(New System.Security.Cryptography.Rfc2898DeriveBytes("pw", Convert.FromBase64String(stored(0)), 10000).GetBytes(32)))
                            Assert.Equal(True, Query("select Active from multiuser").Rows(0)(0))
                            ' After the fourth save the form shows the limit message and hides
                            ' btnsave, so with four users stored it no longer offers a save.
                            Assert.True(form.lblmessage.Visible)
                            Assert.Equal("No more user can be created", form.lblmessage.Text)
                            Assert.False(form.btnsave.Visible)
                        End Sub)
    End Sub
End Class
