''' <summary>The opportunity, invoice and task homes, and the task form.</summary>
Public Class WorkTests
    <Fact>
    Public Sub OpportunityHomeQuickSaveViewReportDeleteAndExport()
        OnFreshDatabase(Sub()
                            ' Four opportunities numbered 1 to 4 are seeded, so the quick save
                            ' below adds number 5.
                            For n As Integer = 1 To 4
                                Row("OPPORTUNITY", n, "Owner" & n, "Deal" & n, "Firm" & n)
                            Next
                            LogIn()
                            Navigate(main_form.Button_opportunities)
                            Dim screen = opport
                            ' A Label has no PerformClick, so the click is raised through its
                            ' OnClick method with empty arguments.
                            Raise(screen.Label7, "OnClick", EventArgs.Empty)
                            ' The boxes take number, deal, date, firm and stage; 'Firm5' typed in
                            ' txtphone must reach AccName of row 5.
                            screen.Txtfname.Text = "5"
                            screen.Txtlname.Text = "Deal5"
                            screen.Txtacc.Text = "01/02/2027"
                            screen.txtphone.Text = "Firm5"
                            screen.Txtemail.Text = "Processing"
                            Dismissing(Sub() screen.Button4.PerformClick())
                            Assert.Equal("Firm5", Query("select AccName from OPPORTUNITY where Oppno=5").Rows(0)(0))

                            Choose(screen.ComboBox5, 0)
                            ' View 0 of ComboBox5 lists all five numbers in grid column 1, in
                            ' order.
                            Assert.Equal(New String() {"1", "2", "3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())
                            ' Each line produced by the Button10 export is searched for Deal4.
                            Assert.Contains(Exported(Sub() screen.Button10.PerformClick()), Function(l) l.Contains("Deal4"))
                            Choose(screen.ComboBox5, 1)
                            ' View 1 narrows the same rows to 3, 4 and 5.
                            Assert.Equal(New String() {"3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())
                            Choose(screen.Cmbopprtunity, 1)
                            ' Index 1 of Cmbopprtunity fills DataGridView2, whose first column
                            ' must contain Deal2.
                            Assert.Contains("Deal2", Column(screen.DataGridView2, 0))

                            ' View 0 is chosen again before ticking because row 2 is not listed in
                            ' view 1.
                            Choose(screen.ComboBox5, 0)
                            Tick(screen.DataGridView1, 1, "2")
                            Dismissing(Sub() screen.Button3.PerformClick())
                            Assert.Equal(0L, Query("select count(*) from OPPORTUNITY where Oppno=2").Rows(0)(0))
                            ' Deleting one opportunity leaves exactly one RECYCLEBIN row.
                            Assert.Equal(1L, Query("select count(*) from RECYCLEBIN").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub InvoiceHomeQuickSaveViewDeleteAndExport()
        OnFreshDatabase(Sub()
                            For n As Integer = 1 To 4
                                Row("INVOICE", n, "Owner" & n, "Firm" & n)
                            Next
                            LogIn()
                            Navigate(main_form.Button_invoices)
                            Dim screen = in_home
                            Raise(screen.Label7, "OnClick", EventArgs.Empty)
                            screen.txtfn.Text = "5"
                            screen.txtln.Text = "Firm5"
                            ' txtcom carries the industry: 'Energy' must appear in
                            ' INVOICE.Industry for Orderno 5.
                            screen.txtcom.Text = "Energy"
                            screen.txtph.Text = "555"
                            screen.txtmail.Text = "a@firm5.com"
                            Dismissing(Sub() screen.Button7.PerformClick())
                            Assert.Equal("Energy", Query("select Industry from INVOICE where Orderno=5").Rows(0)(0))

                            Choose(screen.ComboBox5, 0)
                            Assert.Equal(New String() {"1", "2", "3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())
                            ' The invoice export is Button4, not Button10 as on the opportunity
                            ' screen; Firm3 must be in it.
                            Assert.Contains(Exported(Sub() screen.Button4.PerformClick()), Function(l) l.Contains("Firm3"))
                            Choose(screen.ComboBox5, 1)
                            Assert.Equal(New String() {"3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())

                            Choose(screen.ComboBox5, 0)
                            Tick(screen.DataGridView1, 1, "2")
                            Dismissing(Sub() screen.Button3.PerformClick())
                            Assert.Equal(0L, Query("select count(*) from INVOICE where Orderno=2").Rows(0)(0))
                            ' The recycle bin records the owner, Owner2, as Name, while
                            ' INVOICE_HOME keeps the firm, Firm2, under the same Orderno 2.
                            Assert.Equal("Owner2", Query("select Name from RECYCLEBIN").Rows(0)(0))
                            Assert.Equal("Firm2", Query("select Accname from INVOICE_HOME where Orderno=2").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TaskHomeQuickSaveViewEditDeleteAndExport()
        OnFreshDatabase(Sub()
                            For n As Integer = 1 To 4
                                ' Task rows get an empty second value, then a person and a
                                ' subject.
                                Row("TASK", n, "", "Person" & n, "Subject" & n)
                            Next
                            LogIn()
                            Navigate(main_form.Button_tasks)
                            Dim screen = tsk
                            Raise(screen.Label7, "OnClick", EventArgs.Empty)
                            screen.txtfn.Text = "5"
                            screen.txtln.Text = "Person5"
                            screen.txtcom.Text = "High"
                            screen.txtph.Text = "Off"
                            ' The subject goes in txtmail; 'Subject5' must be stored in
                            ' TASK.Subject for TaskNo 5.
                            screen.txtmail.Text = "Subject5"
                            Dismissing(Sub() screen.Button7.PerformClick())
                            Assert.Equal("Subject5", Query("select Subject from TASK where TaskNo=5").Rows(0)(0))

                            Choose(screen.ComboBox5, 0)
                            Assert.Equal(New String() {"1", "2", "3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())
                            Assert.Contains(Exported(Sub() screen.Button4.PerformClick()), Function(l) l.Contains("Person4"))
                            Choose(screen.ComboBox5, 1)
                            Assert.Equal(New String() {"3", "4", "5"}, Column(screen.DataGridView1, 1).ToArray())
                            ' Export follows the selected view: with view 1 showing 3, 4 and 5, no
                            ' exported line may contain Person2.
                            Assert.DoesNotContain(Exported(Sub() screen.Button4.PerformClick()), Function(l) l.Contains("Person2"))

                            Choose(screen.ComboBox5, 0)
                            Tick(screen.DataGridView1, 1, "3")
                            ' Button1 opens the ticked task 3 in task1 with its subject loaded.
                            Dismissing(Sub() screen.Button1.PerformClick())
                            Assert.Equal("Subject3", task1.Txtsub.Text)

                            Choose(screen.ComboBox5, 0)
                            Tick(screen.DataGridView1, 1, "2")
                            Dismissing(Sub() screen.Button3.PerformClick())
                            Assert.Equal(0L, Query("select count(*) from TASK where TaskNo=2").Rows(0)(0))
                            Assert.Equal(1L, Query("select count(*) from RECYCLEBIN").Rows(0)(0))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TaskFormSavesModifiesStepsAndSearches()
        OnFreshDatabase(Sub()
                            For n As Integer = 1 To 4
                                Row("TASK", n, "", "Person" & n, "Subject" & n)
                            Next
                            LogIn()
                            Navigate(main_form.Button_tasks)
                            ' Index 3 of ComboBox_new opens task1.
                            Choose(tsk.ComboBox_new, 3)
                            Dim form = task1
                            Dismissing(Sub() form.Button5.PerformClick())
                            ' Button5 proposes 5, one past the four seeded tasks.
                            Assert.Equal("5", form.Txttno.Text)
                            form.Txtassigto.Text = "Eve"
                            form.Txtsub.Text = "Call back"
                            form.Cmbprority.Text = "High"
                            form.Cmbstatus.Text = "Not Started"
                            form.Txtdate.Value = New Date(2027, 1, 15)
                            Dismissing(Sub() form.Button13.PerformClick())
                            ' The due date is stored as month-first text, so 15 January 2027 reads
                            ' back as '01/15/2027'.
                            Assert.Equal(New Object() {"Call back", "01/15/2027"}, Query("select Subject, Duedate from TASK where TaskNo=5").Rows(0).ItemArray)
                            ' The home's proposed number may change after the click returns, so
                            ' Pump is called repeatedly for at most three seconds until it reads
                            ' 6, one past the five saved tasks.
                            Dim waited = Stopwatch.StartNew()
                            While tsk.txtfn.Text <> "6" AndAlso waited.Elapsed.TotalSeconds < 3
                                Pump()
                            End While
                            Assert.Equal("6", tsk.txtfn.Text)

                            ' Every field is re-entered for TaskNo 5; only Status and Duedate are
                            ' checked, with 1 February 2027 stored as '02/01/2027'.
                            form.Txttno.Text = "5"
                            form.Txtassigto.Text = "Eve"
                            form.Txtsub.Text = "Call again"
                            form.Cmbprority.Text = "High"
                            form.Cmbstatus.Text = "Completed"
                            form.Txtdate.Value = New Date(2027, 2, 1)
                            Dismissing(Sub() form.Button_change.PerformClick())
                            Assert.Equal(New Object() {"Completed", "02/01/2027"}, Query("select Status, Duedate from TASK where TaskNo=5").Rows(0).ItemArray)

                            ' Button17 steps the number up by one per click and Button14 steps it
                            ' back, so from a first value n the box shows n+1, then n again.
                            Dismissing(Sub() form.Button17.PerformClick())
                            Dim first = form.Txttno.Text
                            Dismissing(Sub() form.Button17.PerformClick())
                            Assert.Equal((CInt(first) + 1).ToString, form.Txttno.Text)
                            Dismissing(Sub() form.Button14.PerformClick())
                            Assert.Equal(first, form.Txttno.Text)

                            ' ComboBox1 picks a task by zero-based position: index 2 is task 3
                            ' with Subject3, and index 4 is task 5, whose date was changed to 1
                            ' February 2027 above.
                            Choose(form.ComboBox1, 2)
                            Assert.Equal("Subject3", form.Txtsub.Text)
                            Choose(form.ComboBox1, 4)
                            Assert.Equal(New Date(2027, 2, 1), form.Txtdate.Value.Date)
                        End Sub)
    End Sub
End Class
