''' <summary>The report panels' clear buttons of the five home screens that have one.</summary>
Public Class ReportClearTests
    <Fact>
    Public Sub ClearEmptiesTheReportGridAndItStillPaints()
        OnFreshDatabase(Sub()
                            Row("LEAD", 1, "Owner", "Ann")
                            Row("CAMPAIGN", 1, "Owner", "Spring")
                            Row("ACCOUNT", 1, "Owner", "Acme")
                            Row("CONTACT", 1, "Ann", "Lee")
                            Row("OPPORTUNITY", 1, "Owner", "Deal")
                            LogIn()
                            ' Each inner array holds, in order, the navigation button, the report
                            ' picker, the clear button and the report grid of one home screen. The
                            ' loop below reads them by those positions.
                            Dim screens = New Object()() {
                                New Object() {main_form.Button_leads, lead_hom.Cmblead, lead_hom.Button5, lead_hom.DataGridView2},
                                New Object() {main_form.Button_campaigns, new_Compaign_Home.Cmbcampaignhome, new_Compaign_Home.Button3, new_Compaign_Home.DataGridView2},
                                New Object() {main_form.Button_accounts, account_form.ComboBox3, account_form.Button11, account_form.DataGridView2},
                                New Object() {main_form.Button_contacts, contact_form.Combobox3, contact_form.Button7, contact_form.DataGridView2},
                                New Object() {main_form.Button_opportunities, opport.Cmbopprtunity, opport.Button7, opport.DataGridView2}}
                            For Each screen In screens
                                Dim grid = CType(screen(3), DataGridView)
                                Navigate(CType(screen(0), Button))
                                Choose(CType(screen(1), ComboBox), 0)
                                ' A report must be showing before the clear button runs, or the
                                ' emptiness check after it would prove nothing.
                                Assert.NotEmpty(Column(grid, 0))
                                Dismissing(Sub() CType(screen(2), Button).PerformClick())
                                ' DrawToBitmap paints the emptied grid off screen, so an exception
                                ' thrown while painting a cleared grid fails the test here.
                                Using picture As New Bitmap(grid.Width, grid.Height)
                                    grid.DrawToBitmap(picture, New Rectangle(Point.Empty, grid.Size))
                                End Using
                                Assert.Empty(Column(grid, 0))
                                ' Picking the report again must refill the grid, so clearing does
                                ' not break later reports.
                                Choose(CType(screen(1), ComboBox), 0)
                                Assert.NotEmpty(Column(grid, 0))
                            Next
                        End Sub)
    End Sub
End Class
