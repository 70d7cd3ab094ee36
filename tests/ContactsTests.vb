''' <summary>
''' Covers the contacts home screen contact_form and the entry form New_contact on a fresh database:
''' quick save, the two list views, the two reports, four exports, and the full save, modify, step
''' and search cycle. FourContacts seeds contacts 1 to 4 with numbered field values, so each
''' expected name, firm or title traces back to its seed row; it then logs in and opens the screen.
''' Both save paths must refuse a bad email with the same message and store nothing until the
''' address is corrected.
''' </summary>
Public Class ContactsTests
    ''' <summary>
    ''' Every seeded value carries the row number, so contact 3 has First3, Last3, Firm3 and Title3,
    ''' the strings the report and export checks search for.
    ''' </summary>
    Private Sub FourContacts()
        For n As Integer = 1 To 4
            Row("CONTACT", n, "First" & n, "Last" & n, "Firm" & n, "Title" & n, "Dept" & n, "Boss" & n, "Web", "55" & n)
        Next
        LogIn()
        Navigate(main_form.Button_contacts)
    End Sub

    <Fact>
    Public Sub QuickSaveChecksTheEmailAndSaves()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_contacts)
                            Dim screen = contact_form
                            ' In the quick save, Txtfname carries the contact number and Txtlname
                            ' the first name, as the ContactNo and FirstName read back at the end
                            ' show.
                            Raise(screen.Label7, "OnClick", EventArgs.Empty)
                            screen.Txtfname.Text = "1"
                            screen.Txtlname.Text = "Ann"
                            screen.Txtacc.Text = "Acme"
                            screen.Txtphone.Text = "555"
                            screen.Txtemail.Text = "not an address"
                            ' The first click, with a text that is not an address, must show the
                            ' email message and leave CONTACT empty. The same click after the
                            ' address is fixed stores the row.
                            Dismissing(Sub() screen.Button3.PerformClick())
                            Assert.Contains("Enter valid email address", Messages)
                            Assert.Equal(0L, Query("select count(*) from CONTACT").Rows(0)(0))
                            screen.Txtemail.Text = "ann@acme.com"
                            Dismissing(Sub() screen.Button3.PerformClick())
                            ' ContactNo comes back as a Long, so the expected row starts with 1L.
                            Assert.Equal(New Object() {1L, "Ann", "ann@acme.com"}, Query("select ContactNo, FirstName, EmailId from CONTACT").Rows(0).ItemArray)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ViewAndBothReports()
        OnFreshDatabase(Sub()
                            FourContacts()
                            Dim screen = contact_form
                            ' Index 0 lists all four contacts and index 1 the three highest
                            ' numbers, the same pattern as on the campaign and product screens.
                            Choose(screen.ComboBox5, 0)
                            Assert.Equal(New String() {"1", "2", "3", "4"}, Column(screen.DataGridView1, 1).ToArray())
                            Choose(screen.ComboBox5, 1)
                            Assert.Equal(New String() {"2", "3", "4"}, Column(screen.DataGridView1, 1).ToArray())
                            ' The two Combobox3 reports put the first name in different grid
                            ' columns: column 2 in one and column 0 in the other.
                            Choose(screen.Combobox3, 0)
                            Assert.Contains("First3", Column(screen.DataGridView2, 2))
                            Choose(screen.Combobox3, 1)
                            Assert.Contains("First2", Column(screen.DataGridView2, 0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheExportsWriteTheirRows()
        OnFreshDatabase(Sub()
                            FourContacts()
                            Dim screen = contact_form
                            Choose(screen.ComboBox5, 0)
                            ' Each export runs right after its view or report is chosen. Button5
                            ' and Button10 follow ComboBox5, while Button11 and Button12 follow
                            ' Combobox3.
                            Assert.Contains(Exported(Sub() screen.Button5.PerformClick()), Function(l) l.Contains("First4"))
                            Choose(screen.ComboBox5, 1)
                            Assert.Contains(Exported(Sub() screen.Button10.PerformClick()), Function(l) l.Contains("Last3"))
                            Choose(screen.Combobox3, 0)
                            Assert.Contains(Exported(Sub() screen.Button11.PerformClick()), Function(l) l.Contains("Title1"))
                            Choose(screen.Combobox3, 1)
                            Assert.Contains(Exported(Sub() screen.Button12.PerformClick()), Function(l) l.Contains("Last2"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ContactSavesWithAValidEmailModifiesStepsAndSearches()
        OnFreshDatabase(Sub()
                            FourContacts()
                            ' Index 5 of the new list opens New_contact, and Button5 proposes 5
                            ' after the four seeded contacts.
                            Choose(contact_form.ComboBox_new, 5)
                            Dim form = New_contact
                            Dismissing(Sub() form.Button5.PerformClick())
                            Assert.Equal("5", form.Txtcontno.Text)
                            form.txtfname.Text = "Eve"
                            form.actxt.Text = "Echo"
                            form.phtxt.Text = "999"
                            ' A text ending in the at sign gets the same refusal as on the quick
                            ' save. Once the address is corrected, the save also stores hptxt as
                            ' OtherPhone.
                            form.emtxt.Text = "eve@"
                            Dismissing(Sub() form.Button3.PerformClick())
                            Assert.Contains("Enter valid email address", Messages)
                            form.emtxt.Text = "eve@echo.com"
                            form.hptxt.Text = "222"
                            Dismissing(Sub() form.Button3.PerformClick())
                            Assert.Equal("222", Query("select OtherPhone from CONTACT where ContactNo=5").Rows(0)(0))

                            form.Txtcontno.Text = "5"
                            form.txtfname.Text = "Eve"
                            form.actxt.Text = "Echo"
                            form.phtxt.Text = "888"
                            form.emtxt.Text = "eve@echo.com"
                            ' Button_change updates contact 5 by the number in Txtcontno, checked
                            ' through the new Phone value.
                            Dismissing(Sub() form.Button_change.PerformClick())
                            Assert.Equal("888", Query("select Phone from CONTACT where ContactNo=5").Rows(0)(0))

                            ' Two forward steps must differ by one, and Btnprev must return to the
                            ' first stepped number.
                            Dismissing(Sub() form.nextbtn.PerformClick())
                            Dim first = form.Txtcontno.Text
                            Dismissing(Sub() form.nextbtn.PerformClick())
                            Assert.Equal((CInt(first) + 1).ToString, form.Txtcontno.Text)
                            Dismissing(Sub() form.Btnprev.PerformClick())
                            Assert.Equal(first, form.Txtcontno.Text)

                            ' Index 2 picks the third seeded contact, so Firm3 fills actxt.
                            Choose(form.ComboBox1, 2)
                            Assert.Equal("Firm3", form.actxt.Text)
                        End Sub)
    End Sub
End Class
