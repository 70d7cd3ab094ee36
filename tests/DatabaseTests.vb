''' <summary>
''' Checks two data paths on a fresh database. One is the leads screen quick save, which must store
''' one row and move the proposed number on. The other is Class3's delete helper, which must work
''' when one instance runs two deletes in a row.
''' </summary>
Public Class DatabaseTests
    <Fact>
    Public Sub CreateFastSavesTheLeadAndProposesTheNextNumber()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_leads)
                            Dim screen = lead_hom
                            ' On an empty table Label7 proposes 1 in txtfn. After Button7 saves,
                            ' txtfn must show 2, one past the stored lead.
                            Raise(screen.Label7, "OnClick", EventArgs.Empty)
                            Assert.Equal("1", screen.txtfn.Text)
                            screen.txtln.Text = "Smith"
                            screen.txtcom.Text = "Acme"
                            screen.txtph.Text = "Active"
                            screen.txtmail.Text = "Spring"
                            Dismissing(Sub() screen.Button7.PerformClick())
                            Dim rows = Query("select LeadNo, LastName, Company, campaign from LEAD")
                            Assert.Equal(1, rows.Rows.Count)
                            Assert.Equal("Acme", rows.Rows(0)("Company"))
                            Assert.Equal("2", screen.txtfn.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub OneHelperDeletesByNumberTwice()
        OnFreshDatabase(Sub()
                            Row("PRODUCT", 1, "Chair")
                            Row("PRODUCT", 2, "Desk")
                            ' delete takes a statement with a ? placeholder plus the number, and
                            ' must return 1 for each call, each of which removes one row.
                            Dim helper As New Class3
                            Dismissing(Sub()
                                           Assert.Equal(1, helper.delete("delete from PRODUCT where ProductNo = ?", 1))
                                           Assert.Equal(1, helper.delete("delete from PRODUCT where ProductNo = ?", 2))
                                       End Sub)
                            Assert.Equal(0L, Query("select count(*) from PRODUCT").Rows(0)(0))
                        End Sub)
    End Sub
End Class
