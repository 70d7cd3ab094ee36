Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' The start window: a 195x740 bar with the login panel. After login it shows the user name and
''' one button for each screen, opened inside parent_form.
''' </summary>
Public Class mainform
    Dim db As New OleDbConnection
    Dim com As New OleDbCommand
    Dim obj As New Class3
    ''' <summary>The calendar window; Logout hides it.</summary>
    Public c As New calender
    Dim current As Form

    Private Sub mainform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Location = New Point(0, 0)
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            Dim da As New OleDbDataAdapter("select * from login2", db)
            Dim ds As New DataSet
            da.Fill(ds)
            ' Column 12 is the remember-me flag that Logout reads too.
            If ds.Tables(0).Rows(0).Item(12) = True Then
                CheckBox1.Checked = True
                uidtxt.Text = ds.Tables(0).Rows(0).Item(0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_login.Click
        ' checkuser and checkpwd return True when the value does not match the stored login.
        If obj.checkuser(uidtxt.Text) Or obj.checkpwd(uidtxt.Text, pwdtxt.Text) Then
            MsgBox("Invalid user name or password")
            Exit Sub
        End If
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            db.Open()
            com = New OleDbCommand("update login2 set loginstatus = ?, RememberMe = ?", db)
            com.Parameters.AddWithValue("@loginstatus", True)
            com.Parameters.AddWithValue("@RememberMe", CheckBox1.Checked)
            com.ExecuteNonQuery()
            db.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        login_name = uidtxt.Text
        loginpnl.Visible = False
        Panel_image.Visible = False
        TextBox1.Text = uidtxt.Text
        TextBox1.Visible = True
        panel_login.Visible = True
        Panel2.Visible = True
        GroupPanel1.Visible = True
        parent_form.Location = New Point(Right, Top)
        parent_form.Show()
        parent_form.Visible = True
    End Sub

    ''' <summary>
    ''' Opens a screen the way the Create New combos do: the others hidden, inside parent_form at
    ''' 0,0 without a border. A screen that was closed (and so disposed) is made anew.
    ''' </summary>
    Private Sub launch(Of T As {Form, New})(ByRef f As T)
        lead_hom.hideall()
        If current IsNot Nothing AndAlso current IsNot f Then current.Hide()
        If f.IsDisposed Then f = New T
        current = f
        If f.Visible Then
            f.BringToFront()
        Else
            f.Location = New Point(0, 0)
            f.ShowInTaskbar = False
            f.Show()
            f.StartPosition = FormStartPosition.Manual
            f.Padding = New Padding(0, 0, 0, 0)
            f.TopMost = True
            ' Sized before it becomes a child, as the other openers do; parent keeps that size. A
            ' screen laid out taller (the dashboard) keeps its height, and parent_form grows to show it whole.
            f.Height = Math.Max(520, f.Controls.Cast(Of Control)().Max(Function(c) c.Bottom))
            f.Width = 826
            parent_form.Height = f.Height + 30
            f.MdiParent = parent_form
            f.FormBorderStyle = FormBorderStyle.None
        End If
    End Sub

    Private Sub Button_leads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_leads.Click
        launch(lead_hom)
    End Sub

    Private Sub Button_campaigns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_campaigns.Click
        launch(new_Compaign_Home)
    End Sub

    Private Sub Button_accounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_accounts.Click
        launch(account_form)
    End Sub

    Private Sub Button_contacts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_contacts.Click
        launch(contact_form)
    End Sub

    Private Sub Button_opportunities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_opportunities.Click
        launch(opport)
    End Sub

    Private Sub Button_products_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_products.Click
        launch(New_product1)
    End Sub

    Private Sub Button_solutions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_solutions.Click
        launch(SOLUTION_form)
    End Sub

    Private Sub Button_tasks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_tasks.Click
        launch(tsk)
    End Sub

    Private Sub Button_invoices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_invoices.Click
        launch(in_home)
    End Sub

    Private Sub Button_contracts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_contracts.Click
        launch(con_home)
    End Sub

    Private Sub Button_calendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_calendar.Click
        launch(c)
    End Sub

    Private Sub Button_dashboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_dashboard.Click
        launch(New_dash)
    End Sub

    Private Sub Button_recyclebin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_recyclebin.Click
        launch(Recyclebin_form)
    End Sub

    Private Sub Button_users_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_users.Click
        launch(info)
    End Sub

    Private Sub Button_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_help.Click
        launch(helpform)
    End Sub

    Private Sub Button_logout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_logout.Click
        ' Logout closes itself, so a closed one is made anew.
        If log.IsDisposed Then log = New Logout
        log.Show()
        log.BringToFront()
    End Sub
End Class
