<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainform
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer_btn As System.Windows.Forms.Timer
    Friend WithEvents Panel_image As System.Windows.Forms.Panel
    Friend WithEvents loginpnl As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uidtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pwdtxt As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_login As System.Windows.Forms.Button
    Friend WithEvents panel_login As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupPanel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_leads As System.Windows.Forms.Button
    Friend WithEvents Button_campaigns As System.Windows.Forms.Button
    Friend WithEvents Button_accounts As System.Windows.Forms.Button
    Friend WithEvents Button_contacts As System.Windows.Forms.Button
    Friend WithEvents Button_opportunities As System.Windows.Forms.Button
    Friend WithEvents Button_products As System.Windows.Forms.Button
    Friend WithEvents Button_solutions As System.Windows.Forms.Button
    Friend WithEvents Button_tasks As System.Windows.Forms.Button
    Friend WithEvents Button_invoices As System.Windows.Forms.Button
    Friend WithEvents Button_contracts As System.Windows.Forms.Button
    Friend WithEvents Button_calendar As System.Windows.Forms.Button
    Friend WithEvents Button_dashboard As System.Windows.Forms.Button
    Friend WithEvents Button_recyclebin As System.Windows.Forms.Button
    Friend WithEvents Button_users As System.Windows.Forms.Button
    Friend WithEvents Button_help As System.Windows.Forms.Button
    Friend WithEvents Button_logout As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_btn = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_image = New System.Windows.Forms.Panel
        Me.loginpnl = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.uidtxt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.pwdtxt = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button_login = New System.Windows.Forms.Button
        Me.panel_login = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupPanel1 = New System.Windows.Forms.Panel
        Me.Button_leads = New System.Windows.Forms.Button
        Me.Button_campaigns = New System.Windows.Forms.Button
        Me.Button_accounts = New System.Windows.Forms.Button
        Me.Button_contacts = New System.Windows.Forms.Button
        Me.Button_opportunities = New System.Windows.Forms.Button
        Me.Button_products = New System.Windows.Forms.Button
        Me.Button_solutions = New System.Windows.Forms.Button
        Me.Button_tasks = New System.Windows.Forms.Button
        Me.Button_invoices = New System.Windows.Forms.Button
        Me.Button_contracts = New System.Windows.Forms.Button
        Me.Button_calendar = New System.Windows.Forms.Button
        Me.Button_dashboard = New System.Windows.Forms.Button
        Me.Button_recyclebin = New System.Windows.Forms.Button
        Me.Button_users = New System.Windows.Forms.Button
        Me.Button_help = New System.Windows.Forms.Button
        Me.Button_logout = New System.Windows.Forms.Button
        Me.loginpnl.SuspendLayout()
        Me.panel_login.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_image
        '
        Me.Panel_image.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel_image.Location = New System.Drawing.Point(0, 0)
        Me.Panel_image.Name = "Panel_image"
        Me.Panel_image.Size = New System.Drawing.Size(195, 120)
        '
        'loginpnl
        '
        Me.loginpnl.Controls.Add(Me.Label1)
        Me.loginpnl.Controls.Add(Me.uidtxt)
        Me.loginpnl.Controls.Add(Me.Label2)
        Me.loginpnl.Controls.Add(Me.pwdtxt)
        Me.loginpnl.Controls.Add(Me.CheckBox1)
        Me.loginpnl.Controls.Add(Me.Button_login)
        Me.loginpnl.Location = New System.Drawing.Point(0, 130)
        Me.loginpnl.Name = "loginpnl"
        Me.loginpnl.Size = New System.Drawing.Size(195, 200)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 18)
        Me.Label1.Text = "User name"
        '
        'uidtxt
        '
        Me.uidtxt.Location = New System.Drawing.Point(8, 28)
        Me.uidtxt.Name = "uidtxt"
        Me.uidtxt.Size = New System.Drawing.Size(170, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 18)
        Me.Label2.Text = "Password"
        '
        'pwdtxt
        '
        Me.pwdtxt.Location = New System.Drawing.Point(8, 76)
        Me.pwdtxt.Name = "pwdtxt"
        Me.pwdtxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.pwdtxt.Size = New System.Drawing.Size(170, 20)
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 104)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(170, 20)
        Me.CheckBox1.Text = "Remember me"
        '
        'Button_login
        '
        Me.Button_login.Location = New System.Drawing.Point(8, 132)
        Me.Button_login.Name = "Button_login"
        Me.Button_login.Size = New System.Drawing.Size(170, 28)
        Me.Button_login.Text = "Login"
        '
        'panel_login
        '
        Me.panel_login.Controls.Add(Me.TextBox1)
        Me.panel_login.Location = New System.Drawing.Point(0, 0)
        Me.panel_login.Name = "panel_login"
        Me.panel_login.Size = New System.Drawing.Size(195, 32)
        Me.panel_login.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(170, 20)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(0, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(195, 24)
        Me.Panel2.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 18)
        Me.Label3.Text = "Go to"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Controls.Add(Me.Button_leads)
        Me.GroupPanel1.Controls.Add(Me.Button_campaigns)
        Me.GroupPanel1.Controls.Add(Me.Button_accounts)
        Me.GroupPanel1.Controls.Add(Me.Button_contacts)
        Me.GroupPanel1.Controls.Add(Me.Button_opportunities)
        Me.GroupPanel1.Controls.Add(Me.Button_products)
        Me.GroupPanel1.Controls.Add(Me.Button_solutions)
        Me.GroupPanel1.Controls.Add(Me.Button_tasks)
        Me.GroupPanel1.Controls.Add(Me.Button_invoices)
        Me.GroupPanel1.Controls.Add(Me.Button_contracts)
        Me.GroupPanel1.Controls.Add(Me.Button_calendar)
        Me.GroupPanel1.Controls.Add(Me.Button_dashboard)
        Me.GroupPanel1.Controls.Add(Me.Button_recyclebin)
        Me.GroupPanel1.Controls.Add(Me.Button_users)
        Me.GroupPanel1.Controls.Add(Me.Button_help)
        Me.GroupPanel1.Controls.Add(Me.Button_logout)
        Me.GroupPanel1.Location = New System.Drawing.Point(0, 60)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(195, 560)
        Me.GroupPanel1.Visible = False
        '
        'Button_leads
        '
        Me.Button_leads.Location = New System.Drawing.Point(8, 8)
        Me.Button_leads.Name = "Button_leads"
        Me.Button_leads.Size = New System.Drawing.Size(165, 28)
        Me.Button_leads.Text = "Leads"
        '
        'Button_campaigns
        '
        Me.Button_campaigns.Location = New System.Drawing.Point(8, 42)
        Me.Button_campaigns.Name = "Button_campaigns"
        Me.Button_campaigns.Size = New System.Drawing.Size(165, 28)
        Me.Button_campaigns.Text = "Campaigns"
        '
        'Button_accounts
        '
        Me.Button_accounts.Location = New System.Drawing.Point(8, 76)
        Me.Button_accounts.Name = "Button_accounts"
        Me.Button_accounts.Size = New System.Drawing.Size(165, 28)
        Me.Button_accounts.Text = "Accounts"
        '
        'Button_contacts
        '
        Me.Button_contacts.Location = New System.Drawing.Point(8, 110)
        Me.Button_contacts.Name = "Button_contacts"
        Me.Button_contacts.Size = New System.Drawing.Size(165, 28)
        Me.Button_contacts.Text = "Contacts"
        '
        'Button_opportunities
        '
        Me.Button_opportunities.Location = New System.Drawing.Point(8, 144)
        Me.Button_opportunities.Name = "Button_opportunities"
        Me.Button_opportunities.Size = New System.Drawing.Size(165, 28)
        Me.Button_opportunities.Text = "Opportunities"
        '
        'Button_products
        '
        Me.Button_products.Location = New System.Drawing.Point(8, 178)
        Me.Button_products.Name = "Button_products"
        Me.Button_products.Size = New System.Drawing.Size(165, 28)
        Me.Button_products.Text = "Products"
        '
        'Button_solutions
        '
        Me.Button_solutions.Location = New System.Drawing.Point(8, 212)
        Me.Button_solutions.Name = "Button_solutions"
        Me.Button_solutions.Size = New System.Drawing.Size(165, 28)
        Me.Button_solutions.Text = "Solutions"
        '
        'Button_tasks
        '
        Me.Button_tasks.Location = New System.Drawing.Point(8, 246)
        Me.Button_tasks.Name = "Button_tasks"
        Me.Button_tasks.Size = New System.Drawing.Size(165, 28)
        Me.Button_tasks.Text = "Tasks"
        '
        'Button_invoices
        '
        Me.Button_invoices.Location = New System.Drawing.Point(8, 280)
        Me.Button_invoices.Name = "Button_invoices"
        Me.Button_invoices.Size = New System.Drawing.Size(165, 28)
        Me.Button_invoices.Text = "Invoices"
        '
        'Button_contracts
        '
        Me.Button_contracts.Location = New System.Drawing.Point(8, 314)
        Me.Button_contracts.Name = "Button_contracts"
        Me.Button_contracts.Size = New System.Drawing.Size(165, 28)
        Me.Button_contracts.Text = "Contracts"
        '
        'Button_calendar
        '
        Me.Button_calendar.Location = New System.Drawing.Point(8, 348)
        Me.Button_calendar.Name = "Button_calendar"
        Me.Button_calendar.Size = New System.Drawing.Size(165, 28)
        Me.Button_calendar.Text = "Calendar"
        '
        'Button_dashboard
        '
        Me.Button_dashboard.Location = New System.Drawing.Point(8, 382)
        Me.Button_dashboard.Name = "Button_dashboard"
        Me.Button_dashboard.Size = New System.Drawing.Size(165, 28)
        Me.Button_dashboard.Text = "Dashboard"
        '
        'Button_recyclebin
        '
        Me.Button_recyclebin.Location = New System.Drawing.Point(8, 416)
        Me.Button_recyclebin.Name = "Button_recyclebin"
        Me.Button_recyclebin.Size = New System.Drawing.Size(165, 28)
        Me.Button_recyclebin.Text = "Recycle bin"
        '
        'Button_users
        '
        Me.Button_users.Location = New System.Drawing.Point(8, 450)
        Me.Button_users.Name = "Button_users"
        Me.Button_users.Size = New System.Drawing.Size(165, 28)
        Me.Button_users.Text = "Users"
        '
        'Button_help
        '
        Me.Button_help.Location = New System.Drawing.Point(8, 484)
        Me.Button_help.Name = "Button_help"
        Me.Button_help.Size = New System.Drawing.Size(165, 28)
        Me.Button_help.Text = "Help"
        '
        'Button_logout
        '
        Me.Button_logout.Location = New System.Drawing.Point(8, 518)
        Me.Button_logout.Name = "Button_logout"
        Me.Button_logout.Size = New System.Drawing.Size(165, 28)
        Me.Button_logout.Text = "Logout"
        '
        'mainform
        '
        Me.ClientSize = New System.Drawing.Size(195, 740)
        Me.Controls.Add(Me.Panel_image)
        Me.Controls.Add(Me.loginpnl)
        Me.Controls.Add(Me.panel_login)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "mainform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Miterel"
        Me.loginpnl.ResumeLayout(False)
        Me.loginpnl.PerformLayout()
        Me.panel_login.ResumeLayout(False)
        Me.panel_login.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
