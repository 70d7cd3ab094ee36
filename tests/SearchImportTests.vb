''' <summary>
''' Covers the leads search window and the CSV lead import, both reached from the leads home screen.
''' Search tests put rows straight into LEAD, open the search window, and read the DataTable bound
''' to its result grid. Import tests first call OpenImport, which stores a campaign named Spring,
''' opens the import window and picks that campaign. They then write a CSV file with ImportFile and
''' check the program's messages and tables.
''' </summary>
Public Class SearchImportTests
    ''' <summary>
    ''' A valid import file must begin with exactly this line. The wrong-header test expects the
    ''' same text inside the program's message.
    ''' </summary>
    Private Const header As String = "LeadNo,LeadOwner,FirstName,LastName,Company,Title,Industry,AnnualRevenue,NoofEmployees,LeadSource,LeadStatus,Phone,Mobile,Fax,Email,Website,Rating,Street,City,Stateprovider,ZipCode,Country,campaign"

    <Fact>
    Public Sub SearchFindsALeadByPartOfItsCompany()
        OnFreshDatabase(Sub()
                            Execute("insert into LEAD(LeadNo, LastName, Company) values (1, 'Smith', 'Acme Tools')")
                            Execute("insert into LEAD(LeadNo, LastName, Company) values (2, 'Jones', 'Beta Works')")
                            LogIn()
                            Navigate(main_form.Button_leads)
                            Dismissing(Sub() lead_hom.Button2.PerformClick())
                            new_search.ComboBox1.SelectedIndex = 0
                            ' "me to" runs across the two words of "Acme Tools" and appears
                            ' nowhere in "Beta Works", so only Smith is found if the search
                            ' matches part of a company name.
                            new_search.TextBox1.Text = "me to"
                            Dismissing(Sub() new_search.Button_go.PerformClick())
                            Dim found = CType(new_search.DataGridView1.DataSource, DataTable)
                            Assert.Equal(New String() {"Smith"}, found.Rows.Cast(Of DataRow)().Select(Function(r) r("LastName").ToString()).ToArray())

                            new_search.TextBox1.Text = ""
                            Dismissing(Sub() new_search.Button_go.PerformClick())
                            ' Searching with empty text must show this warning rather than list
                            ' rows.
                            Assert.Contains("Enter the text to search for", Messages)
                        End Sub)
    End Sub

    Private Function ImportFile(ByVal ParamArray lines() As String) As String
        ' The current directory is the per-run folder set up for each test, so every call
        ' overwrites the same leads.csv.
        Dim path = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "leads.csv")
        IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    Private Sub OpenImport()
        Execute("insert into CAMPAIGN(CampaignNo, CampaignName) values (1, 'Spring')")
        LogIn()
        Navigate(main_form.Button_leads)
        Dismissing(Sub()
                       lead_hom.Button6.PerformClick()
                       Pump()
                   End Sub)
        ' The campaign is picked by its text, so Spring must already be an entry of the import
        ' picker.
        importlead_form.ComboBox1.SelectedItem = "Spring"
    End Sub

    <Fact>
    Public Sub ImportCreatesTheCampaignTableAndTheCampaignViewListsIt()
        OnFreshDatabase(Sub()
                            OpenImport()
                            ' Each data line fills only the first five columns named by the
                            ' header.
                            importlead_form.TextBox1.Text = ImportFile(header, "1,Ann,Ann,Lee,Acme", "2,Bob,Bob,Ray,Beta")
                            Dismissing(Sub() importlead_form.Button_import.PerformClick())
                            Assert.Contains("2 leads imported", Messages)
                            ' The imported rows go into a table named after the campaign,
                            ' lead_Spring, which does not exist until the import creates it.
                            Assert.Equal(2L, Query("select count(*) from [lead_Spring]").Rows(0)(0))
                            Dismissing(Sub() importlead_form.Button_close.PerformClick())
                            Assert.True(lead_hom.Timer1.Enabled)

                            Messages.Clear()
                            Choose(lead_hom.ComboBox3, 0)
                            ' Picking a view after the import must not raise any message box.
                            Assert.Empty(Messages)
                            Choose(lead_hom.ComboBox1, 0)
                            ' Column 4 of the leads grid holds last names, and the campaign view
                            ' must list both imported leads in file order.
                            Assert.Equal(New String() {"Lee", "Ray"}, Column(lead_hom.DataGridView1, 4).ToArray())
                        End Sub)
    End Sub

    <Fact>
    Public Sub ImportWithAWrongHeaderImportsNothing()
        OnFreshDatabase(Sub()
                            OpenImport()
                            importlead_form.TextBox1.Text = ImportFile("No,Name", "1,Ann")
                            Dismissing(Sub() importlead_form.Button_import.PerformClick())
                            Assert.Contains("The first line must name LEAD's columns in order: " & header, Messages)
                            ' A rejected header must not even create the campaign's table.
                            Assert.Equal(0L, Query("select count(*) from sqlite_master where name='lead_Spring'").Rows(0)(0))
                            Dismissing(Sub() importlead_form.Button_close.PerformClick())
                        End Sub)
    End Sub
End Class
