''' <summary>
''' Checks the start window's sign-in and sign-out flow and how it hands screens to parent_form.
''' Login must hide loginpnl, show GroupPanel1 and parent_form, and set login2.loginstatus. Logout
''' either returns to the login bar, with the remembered name refilled, or leaves the session as it
''' was. The main form also opens the dashboard and contract screens, which must save a title and
''' propose the next contract number.
''' </summary>
Public Class StartWindowTests
    <Fact>
    Public Sub LoginOpensTheNavigationAndTheMdiParent()
        OnFreshDatabase(Sub()
                            LogIn()
                            Assert.False(main_form.loginpnl.Visible)
                            Assert.True(main_form.GroupPanel1.Visible)
                            Assert.Equal("admin", main_form.TextBox1.Text)
                            Assert.True(parent_form.Visible)
                            ' loginstatus comes back as a Boolean, so True marks the signed-in
                            ' user.
                            Assert.Equal(True, Query("select loginstatus from login2").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub AtStartTheRememberedNameIsFilledIn()
        OnFreshDatabase(Sub()
                            ' RememberMe is set before the form is built, so the name must already
                            ' be present right after Show.
                            Execute("update login2 set RememberMe = 1")
                            Using start As New mainform
                                start.Show()
                                Pump()
                                Assert.Equal("admin", start.uidtxt.Text)
                                Assert.True(start.CheckBox1.Checked)
                            End Using
                        End Sub)
    End Sub

    <Fact>
    Public Sub WrongOrEmptyPasswordStaysOnTheLoginPanel()
        OnFreshDatabase(Sub()
                            LogIn()
                            SignOut()
                            ' A wrong and an empty password must give the same message and keep
                            ' the login panel up.
                            For Each password In {"wrong", ""}
                                main_form.uidtxt.Text = "admin"
                                main_form.pwdtxt.Text = password
                                ' Messages is cleared before each attempt so Contains can only
                                ' match this attempt's text.
                                Messages.Clear()
                                Dismissing(Sub() main_form.Button_login.PerformClick())
                                Assert.Contains("Invalid user name or password", Messages)
                                Assert.True(main_form.loginpnl.Visible)
                                Assert.False(main_form.GroupPanel1.Visible)
                            Next
                            ' With login2 emptied there is no user at all, and any name must still
                            ' fail with the same message.
                            Execute("delete from login2")
                            main_form.uidtxt.Text = "anyone"
                            main_form.pwdtxt.Text = "anything"
                            Messages.Clear()
                            Dismissing(Sub() main_form.Button_login.PerformClick())
                            Assert.Contains("Invalid user name or password", Messages)
                            Assert.False(main_form.GroupPanel1.Visible)
                        End Sub)
    End Sub

    <Fact>
    Public Sub NavigationShowsTheScreenInsideParentForm()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_recyclebin)
                            Assert.True(Recyclebin_form.Visible)
                            Assert.Same(parent_form, Recyclebin_form.MdiParent)
                            Navigate(main_form.Button_accounts)
                            Assert.True(account_form.Visible)
                            ' Opening accounts hides the recycle bin, so only one screen shows at
                            ' a time.
                            Assert.False(Recyclebin_form.Visible)
                        End Sub)
    End Sub

    <Fact>
    Public Sub LogoutYesReturnsToTheLoginBarWithTheRememberedName()
        OnFreshDatabase(Sub()
                            main_form.Show()
                            ' Remember-me is ticked before logging in.
                            main_form.CheckBox1.Checked = True
                            LogIn()
                            ' The name box is cleared after login, so the 'admin' seen after
                            ' sign-out must be the remembered name and not leftover text.
                            main_form.uidtxt.Text = ""
                            SignOut()
                            Assert.True(main_form.loginpnl.Visible)
                            Assert.False(main_form.GroupPanel1.Visible)
                            Assert.False(parent_form.Visible)
                            Assert.Equal("admin", main_form.uidtxt.Text)
                            ' Sign-out sets loginstatus back to False.
                            Assert.Equal(False, Query("select loginstatus from login2").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub LogoutNoLeavesTheUserLoggedIn()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_logout)
                            ' Button2 of log declines the logout: the navigation stays visible and
                            ' the dialog is disposed.
                            Dismissing(Sub() log.Button2.PerformClick())
                            Assert.True(main_form.GroupPanel1.Visible)
                            Assert.True(log.IsDisposed)
                            ' Opening logout again must show a visible log even though the earlier
                            ' one was disposed; the last click declines again, so the session
                            ' stays open.
                            Navigate(main_form.Button_logout)
                            Assert.True(log.Visible)
                            Dismissing(Sub() log.Button2.PerformClick())
                        End Sub)
    End Sub

    <Fact>
    Public Sub DashboardModifySavesAChangedTitle()
        OnFreshDatabase(Sub()
                            LogIn()
                            Navigate(main_form.Button_dashboard)
                            ' The title combo must list Home before index 0 is taken and renamed.
                            Assert.Contains("Home", New_dash.ComboBox3.Items.Cast(Of Object).Select(Function(i) i.ToString))
                            New_dash.ComboBox3.SelectedIndex = 0
                            New_dash.Txttitle.Text = "Sales"
                            Dismissing(Sub() New_dash.Button_change.PerformClick())
                            Assert.Equal("Sales", Query("select Title from dashboard").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ContractHomeProposesTheNextContractNoToTheContractForm()
        OnFreshDatabase(Sub()
                            ' With one contract numbered 7, the number proposed next is 8.
                            Execute("insert into CONTRACT(ContractNo, AccountName) values (7, 'Acme')")
                            LogIn()
                            Navigate(main_form.Button_contracts)
                            Dismissing(Sub()
                                           con_home.Button_new.PerformClick()
                                           ' Pump is called inside the Dismissing block so work
                                           ' queued by opening the contract form runs before the
                                           ' block ends.
                                           Pump()
                                       End Sub)
                            ' Both con_home's box and the contract form's number box must show 8,
                            ' so the proposal is passed on to the form.
                            Assert.Equal("8", con_home.Txtaccno.Text)
                            Assert.Equal("8", New_contract.txtconno.Text)
                        End Sub)
    End Sub
End Class
