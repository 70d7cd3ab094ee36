''' <summary>
''' Checks the opportunity, invoice and solution entry forms, each opened by its index in the home
''' screen's ComboBox_new list: 6 for new_opportunity, 8 for invoice1 and 9 for solu. Each test
''' saves, finds the row in the home grid, refills the form from a ticked row, then modifies by
''' number and reads the changed column back through Query. The last test checks that a save with an
''' empty required field shows a message, marks the box red and inserts nothing.
''' </summary>
Public Class EntryFormTests
    <Fact>
    Public Sub OpportunitySaveIsListedAndModifyChangesIt()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_opportunities)
                            ' On an empty table the form proposes 1. After Button_save it must
                            ' already show 2, while column 3 of the opportunities grid lists the
                            ' saved name.
                            Choose(opport.ComboBox_new, 6)
                            Dim form = new_opportunity
                            Assert.Equal("1", form.txtopp.Text)
                            form.Txtoname.Text = "Big deal"
                            form.txtaccname.Text = "Acme"
                            form.Cmbstage.Text = "Qualification"
                            form.Txtnextst.Text = "Call"
                            Dismissing(Sub() form.Button_save.PerformClick())
                            Assert.Equal("2", form.txtopp.Text)
                            Choose(opport.ComboBox5, 0)
                            Assert.Contains("Big deal", Column(opport.DataGridView1, 3))
                            Assert.Equal("Call", Query("select NextStep from OPPORTUNITY where Oppno=1").Rows(0)(0))

                            ' The number is typed back to 1 because the form has moved on to 2;
                            ' Button_modify then updates row 1 in place.
                            form.txtopp.Text = "1"
                            form.Txtnextst.Text = "Visit"
                            Dismissing(Sub() form.Button_modify.PerformClick())
                            Assert.Equal("Visit", Query("select NextStep from OPPORTUNITY where Oppno=1").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub OpportunityEditFillsTheFormWithThePickedRow()
        OnFreshDatabase(Sub()
                            ' Rows are inserted with all thirteen columns in table order. Row 5
                            ' stays mostly blank, so the filled values can only come from the
                            ' ticked row 4.
                            Execute("insert into OPPORTUNITY values (4,'Ann','Small deal','Acme','New  Business','Web','3','300','01/02/2027','Processing','50','Demo','Notes')")
                            Execute("insert into OPPORTUNITY values (5,'Bob','Other deal','Beta','','','','','','','','','')")
                            LogIn()
                            Navigate(main_form.Button_opportunities)
                            Choose(opport.ComboBox5, 0)
                            ' Button2 fills new_opportunity from the ticked row, which is checked
                            ' on number, name, probability and description.
                            Tick(opport.DataGridView1, 1, "4")
                            Dismissing(Sub() opport.Button2.PerformClick())
                            Assert.Equal("4", new_opportunity.txtopp.Text)
                            Assert.Equal("Small deal", new_opportunity.Txtoname.Text)
                            Assert.Equal("50", new_opportunity.Txtprobabilty.Text)
                            Assert.Equal("Notes", new_opportunity.destxt.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub InvoiceSaveIsListedEditFillsAndModifyChangesIt()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_invoices)
                            ' Invoice 1 is proposed on an empty table, and Txttotal is stored in
                            ' the Subtotal column.
                            Choose(in_home.ComboBox_new, 8)
                            Dim form = invoice1
                            Assert.Equal("1", form.Txtono.Text)
                            form.txtaccname.Text = "Acme"
                            form.Txtitem.Text = "Chairs"
                            form.Txttotal.Text = "120"
                            Dismissing(Sub() form.Button_save.PerformClick())
                            Assert.Equal("Chairs", Query("select Item from INVOICE where Orderno=1").Rows(0)(0))
                            Choose(in_home.ComboBox5, 0)
                            Assert.Contains("Acme", Column(in_home.DataGridView1, 3))

                            ' Button1 refills invoice1 from the ticked order, and Button_modify
                            ' then writes the new total back to the same Orderno.
                            Tick(in_home.DataGridView1, 1, "1")
                            Dismissing(Sub() in_home.Button1.PerformClick())
                            Assert.Equal("120", invoice1.Txttotal.Text)
                            invoice1.Txttotal.Text = "150"
                            Dismissing(Sub() invoice1.Button_modify.PerformClick())
                            Assert.Equal("150", Query("select Subtotal from INVOICE where Orderno=1").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub SolutionSaveIsListedEditFillsAndModifyChangesIt()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_solutions)
                            Choose(SOLUTION_form.ComboBox_new, 9)
                            Dim form = solu
                            Assert.Equal("1", form.Txtsolno.Text)
                            form.TextBox1.Text = "Reset password"
                            form.Txtdetail.Text = "Use the link"
                            Dismissing(Sub() form.Button_save.PerformClick())
                            ' Column 1 of the solutions grid holds the number, so the saved
                            ' solution 1 must appear there.
                            Choose(SOLUTION_form.ComboBox1, 0)
                            Assert.Contains("1", Column(SOLUTION_form.DataGridView1, 1))

                            Tick(SOLUTION_form.DataGridView1, 1, "1")
                            ' Txtdetail is cleared before Button4, so the details seen afterwards
                            ' can only have been reloaded from the ticked row.
                            form.Txtdetail.Text = ""
                            Dismissing(Sub() SOLUTION_form.Button4.PerformClick())
                            Assert.Equal("Use the link", solu.Txtdetail.Text)
                            solu.Txtdetail.Text = "Mail support"
                            Dismissing(Sub() solu.Button_modify.PerformClick())
                            Assert.Equal("Mail support", Query("select Details from SOLUTION where SolutionNo=1").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub SaveWithARequiredFieldEmptyStoresNothing()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_opportunities)
                            Choose(opport.ComboBox_new, 6)
                            ' The name is left empty while the account is filled, so exactly one
                            ' required field is missing. The form must ask for the red fields,
                            ' colour Txtoname red and store no row.
                            new_opportunity.Txtoname.Text = ""
                            new_opportunity.txtaccname.Text = "Acme"
                            Dismissing(Sub() new_opportunity.Button_save.PerformClick())
                            Assert.Contains("Fill in the fields marked red", Messages)
                            Assert.Equal(Color.Red, new_opportunity.Txtoname.BackColor)
                            Assert.Equal(0L, Query("select count(*) from OPPORTUNITY").Rows(0)(0))
                        End Sub)
    End Sub
End Class
