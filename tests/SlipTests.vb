''' <summary>
''' Drives the account and contact screens against a fresh database and checks that edit, recycle
''' and delete move data between tables and form boxes as expected. Each test seeds rows with SQL
''' and logs in. It opens a screen from main_form, picks view 0 of ComboBox5 so the seeded row is
''' listed, ticks that row by its key in grid column 1, and clicks an action inside Dismissing.
''' Results are then read from the opened form or through Query.
''' </summary>
Public Class SlipTests
    ''' <summary>
    ''' Shared seed of 28 values with no column list, so each value must sit in CONTACT's column
    ''' order; the date is month first, and 111, 222 and 333 are the phones the tests trace.
    ''' </summary>
    Private Const contactRow As String = "insert into CONTACT values (1,'Ann','Lee','Acme','CEO','Sales','Bob','Web','555','666','777','ann@acme.com','1 Main','Town','State','12345','Land','2 Side','Other','OState','54321','OLand','Notes','03/04/1980','Kim','111','222','333')"

    <Fact>
    Public Sub AccountEditThenModifyKeepsBothAddresses()
        OnFreshDatabase(Sub()
                            ' Billing and shipping values differ ('B …' against 'S …'), so a swap
                            ' of the two address sets or a shift by one column shows up below.
                            Execute("insert into ACCOUNT values (1,'Ann','Acme','Customer','','','','','555','','','','','','','','B street','S street','B city','S city','B state','S state','B zip','S zip','B land','S land','')")
                            LogIn()
                            Navigate(main_form.Button_accounts)
                            Choose(account_form.ComboBox5, 0)
                            Tick(account_form.DataGridView3, 1, "1")
                            Dismissing(Sub() account_form.Button4.PerformClick())
                            Assert.Equal("B city", New_Account_form.txtbillcity.Text)
                            Assert.Equal("S street", New_Account_form.txtsstreet.Text)
                            Assert.Equal("B land", New_Account_form.txtbcountry.Text)
                            ' Modify is clicked with nothing changed, so all six address columns
                            ' must read back exactly as seeded.
                            Dismissing(Sub() New_Account_form.Button_change.PerformClick())
                            Dim row = Query("select BillingStreet, ShippingStreet, BillingCity, ShippingCity, BillingZip, ShippZip from ACCOUNT").Rows(0)
                            Assert.Equal(New Object() {"B street", "S street", "B city", "S city", "B zip", "S zip"}, row.ItemArray)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ContactEditFillsBirthdateAndEachPhoneInItsOwnBox()
        OnFreshDatabase(Sub()
                            Execute(contactRow)
                            LogIn()
                            Navigate(main_form.Button_contacts)
                            Choose(contact_form.ComboBox5, 0)
                            Tick(contact_form.DataGridView1, 1, "1")
                            Dismissing(Sub() contact_form.Button4.PerformClick())
                            ' '03/04/1980' must be read month first, giving 4 March 1980; only the
                            ' date part is compared, so the picker's time is ignored.
                            Assert.Equal(New Date(1980, 3, 4), New_contact.dtp1.Value.Date)
                            Assert.Equal("12345", New_contact.mztxt.Text)
                            ' The three phones must each fill a different box rather than one
                            ' value repeated.
                            Assert.Equal("111", New_contact.TextBox1.Text)
                            Assert.Equal("222", New_contact.hptxt.Text)
                            Assert.Equal("333", New_contact.optxt.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub RecyclingAContactKeepsItsPhones()
        OnFreshDatabase(Sub()
                            Execute(contactRow)
                            LogIn()
                            Navigate(main_form.Button_contacts)
                            Choose(contact_form.ComboBox5, 0)
                            Tick(contact_form.DataGridView1, 1, "1")
                            Dismissing(Sub() contact_form.Button6.PerformClick())
                            ' Button6 removes the contact from CONTACT; the count is compared as a
                            ' Long, hence 0L.
                            Assert.Equal(0L, Query("select count(*) from CONTACT").Rows(0)(0))
                            ' The phones must reach CONTACT_HOME with AssistantPhone, OtherPhone
                            ' and HomePhone holding 111, 222 and 333 in that order.
                            Dim kept = Query("select AssistantPhone, OtherPhone, HomePhone from CONTACT_HOME").Rows(0)
                            Assert.Equal(New Object() {"111", "222", "333"}, kept.ItemArray)
                        End Sub)
    End Sub

    <Fact>
    Public Sub AfterAReportTheListDeleteRemovesTheTickedRow()
        OnFreshDatabase(Sub()
                            Execute("insert into ACCOUNT(AccountNo, AccountOwner, AccountName) values (1, 'Ann', 'Acme')")
                            Execute("insert into ACCOUNT(AccountNo, AccountOwner, AccountName) values (2, 'Bob', 'Beta')")
                            LogIn()
                            Navigate(main_form.Button_accounts)
                            ' ComboBox3 index 1 is picked before ComboBox5 index 0, so the delete
                            ' runs on the list after that other choice.
                            Choose(account_form.ComboBox3, 1)
                            Choose(account_form.ComboBox5, 0)
                            Tick(account_form.DataGridView3, 1, "2")
                            Dismissing(Sub() account_form.Button9.PerformClick())
                            ' Only account 2 goes: AccountNo 1 remains, while 'Beta' is written to
                            ' ACCOUNT_HOME and to RECYCLEBIN's Name.
                            Assert.Equal(New Object() {1L}, Query("select AccountNo from ACCOUNT").Rows.Cast(Of DataRow)().Select(Function(r) r(0)).ToArray())
                            Assert.Equal("Beta", Query("select AccountName from ACCOUNT_HOME").Rows(0)(0))
                            Assert.Equal("Beta", Query("select Name from RECYCLEBIN").Rows(0)(0))
                        End Sub)
    End Sub
End Class
