''' <summary>
''' Drives the accounts screens through their controls, each test on a fresh database, and checks
''' the results in the ACCOUNT table, in grid columns and in exported lines. FourAccounts seeds rows
''' numbered 1 to 4 whose owner, firm and site carry the same number, then logs in and opens the
''' accounts screen. Later checks can then look for one value such as "Firm3" or "Owner2" and know
''' which row came through. The screens are reached afterwards through account_form and
''' New_Account_form.
''' </summary>
Public Class AccountsTests
    Private Sub FourAccounts()
        For n As Integer = 1 To 4
            Row("ACCOUNT", n, "Owner" & n, "Firm" & n, "Credit", "Site" & n)
        Next
        ' The rows are inserted before logging in and opening the screen, so they are already in
        ' place when the accounts screen first loads.
        LogIn()
        Navigate(main_form.Button_accounts)
    End Sub

    <Fact>
    Public Sub CreateFastSavesTheAccount()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_accounts)
                            Dim screen = account_form
                            ' Button10 is pressed before any field is filled; the fields for
                            ' account 1 are typed in after it.
                            Dismissing(Sub() screen.Button10.PerformClick())
                            screen.Txtaccno.Text = "1"
                            screen.Txtaccname.Text = "Acme"
                            screen.Txtaccowner.Text = "Ann"
                            screen.Txttype.Text = "Credit"
                            screen.Txtphone.Text = "555"
                            Dismissing(Sub() screen.Button1.PerformClick())
                            ' AccountNo comes back as a Long, so the expected array holds 1L.
                            ' ItemArray follows the column order of the select, not the order of
                            ' the form's fields.
                            Assert.Equal(New Object() {1L, "Acme", "Ann", "555"}, Query("select AccountNo, AccountName, AccountOwner, Phone from ACCOUNT").Rows(0).ItemArray)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ViewAndBothReports()
        OnFreshDatabase(Sub()
                            FourAccounts()
                            Dim screen = account_form
                            Choose(screen.ComboBox5, 0)
                            ' Column 1 of DataGridView3 holds the account numbers, and the test
                            ' expects them in seeded order, 1 to 4.
                            Assert.Equal(New String() {"1", "2", "3", "4"}, Column(screen.DataGridView3, 1).ToArray())
                            Choose(screen.ComboBox3, 0)
                            ' The two ComboBox3 items give different reports, told apart by their
                            ' first header: AccountNo for item 0 and AccountName for item 1.
                            Assert.Equal("AccountNo", screen.DataGridView2.Columns(0).HeaderText)
                            Assert.Contains("Firm3", Column(screen.DataGridView2, 1))
                            Choose(screen.ComboBox3, 1)
                            Assert.Equal("AccountName", screen.DataGridView2.Columns(0).HeaderText)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheThreeExportsWriteTheirRows()
        OnFreshDatabase(Sub()
                            FourAccounts()
                            Dim screen = account_form
                            Choose(screen.ComboBox5, 0)
                            ' Each export button is pressed right after choosing the view or
                            ' report it belongs to. The check passes if any exported line holds a
                            ' value that only one seeded row has.
                            Assert.Contains(Exported(Sub() screen.Button13.PerformClick()), Function(l) l.Contains("Firm4"))
                            Choose(screen.ComboBox3, 0)
                            Assert.Contains(Exported(Sub() screen.Button7.PerformClick()), Function(l) l.Contains("Owner2"))
                            Choose(screen.ComboBox3, 1)
                            Assert.Contains(Exported(Sub() screen.Button14.PerformClick()), Function(l) l.Contains("Site1"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub NewAccountSavesModifiesStepsAndSearches()
        OnFreshDatabase(Sub()
                            FourAccounts()
                            Choose(account_form.ComboBox_new, 4)
                            Dim form = New_Account_form
                            ' With four accounts seeded, Button5 fills in the next number, 5.
                            Dismissing(Sub() form.Button5.PerformClick())
                            Assert.Equal("5", form.Txtaccno.Text)
                            form.Txtaccowner.Text = "Eve"
                            form.txtaccname.Text = "Echo"
                            form.Cmbtype.Text = "Credit"
                            form.txtphone.Text = "999"
                            form.txtbillcity.Text = "Bree"
                            Dismissing(Sub() form.Button_change.PerformClick())
                            ' Button_change on an account that is not saved yet must not report
                            ' "Update done". Button3 then saves it, which the BillingCity "Bree"
                            ' confirms.
                            Assert.DoesNotContain("Update done", Messages)
                            Dismissing(Sub() form.Button3.PerformClick())
                            Assert.Equal("Bree", Query("select BillingCity from ACCOUNT where AccountNo=5").Rows(0)(0))

                            ' All fields are set again and only the phone differs, so the
                            ' read-back of 888 shows that Button_change rewrote the existing row.
                            form.Txtaccno.Text = "5"
                            form.Txtaccowner.Text = "Eve"
                            form.txtaccname.Text = "Echo"
                            form.Cmbtype.Text = "Credit"
                            form.txtphone.Text = "888"
                            Dismissing(Sub() form.Button_change.PerformClick())
                            Assert.Equal("888", Query("select Phone from ACCOUNT where AccountNo=5").Rows(0)(0))

                            Dismissing(Sub() form.Btnnext.PerformClick())
                            Dim first = form.Txtaccno.Text
                            Dismissing(Sub() form.Btnnext.PerformClick())
                            ' Stepping must be by one. If the first Btnnext shows "2", the second
                            ' shows "3" and Button6 goes back to "2".
                            Assert.Equal((CInt(first) + 1).ToString, form.Txtaccno.Text)
                            Dismissing(Sub() form.Button6.PerformClick())
                            Assert.Equal(first, form.Txtaccno.Text)

                            ' Item 2 of ComboBox1 must load the account whose name is Firm3.
                            Choose(form.ComboBox1, 2)
                            Assert.Equal("Firm3", form.txtaccname.Text)
                        End Sub)
    End Sub
End Class
