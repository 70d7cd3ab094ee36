<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opportunity
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label_title As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtopp As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtowner As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtoname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtaccname As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Cmbtype As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Cmbleads As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txtquantity As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txtamount As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Dateclose As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Cmbstage As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txtprobabilty As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txtnextst As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents destxt As System.Windows.Forms.TextBox
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents Button_modify As System.Windows.Forms.Button
    Friend WithEvents Button_back As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label_title = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtopp = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtowner = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txtoname = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtaccname = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Cmbtype = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Cmbleads = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Txtquantity = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Txtamount = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Dateclose = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.Cmbstage = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Txtprobabilty = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Txtnextst = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.destxt = New System.Windows.Forms.TextBox
        Me.Button_save = New System.Windows.Forms.Button
        Me.Button_modify = New System.Windows.Forms.Button
        Me.Button_back = New System.Windows.Forms.Button

        Me.SuspendLayout()
        '
        'Label_title
        '
        Me.Label_title.Location = New System.Drawing.Point(20, 10)
        Me.Label_title.Name = "Label_title"
        Me.Label_title.Size = New System.Drawing.Size(400, 28)
        Me.Label_title.Text = "Opportunity"
        Me.Label_title.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Opportunity No."
        '
        'txtopp
        '
        Me.txtopp.Location = New System.Drawing.Point(145, 50)
        Me.txtopp.Name = "txtopp"
        Me.txtopp.Size = New System.Drawing.Size(250, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Opportunity Owner"
        '
        'txtowner
        '
        Me.txtowner.Location = New System.Drawing.Point(145, 80)
        Me.txtowner.Name = "txtowner"
        Me.txtowner.Size = New System.Drawing.Size(250, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Opportunity Name"
        '
        'Txtoname
        '
        Me.Txtoname.Location = New System.Drawing.Point(145, 110)
        Me.Txtoname.Name = "Txtoname"
        Me.Txtoname.Size = New System.Drawing.Size(250, 20)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Account Name"
        '
        'txtaccname
        '
        Me.txtaccname.Location = New System.Drawing.Point(145, 140)
        Me.txtaccname.Name = "txtaccname"
        Me.txtaccname.Size = New System.Drawing.Size(250, 20)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Text = "Type"
        '
        'Cmbtype
        '
        Me.Cmbtype.Items.AddRange(New Object() {"Existing Business", "New  Business"})
        Me.Cmbtype.Location = New System.Drawing.Point(145, 170)
        Me.Cmbtype.Name = "Cmbtype"
        Me.Cmbtype.Size = New System.Drawing.Size(250, 20)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.Text = "Lead Source"
        '
        'Cmbleads
        '
        Me.Cmbleads.Items.AddRange(New Object() {"Advertisement", "Employee Referral", "External Referral", "Partner", "Public Relations", "Seminar-Internal", "Seminar-Partner", "Trade Show", "Web", "Word of mouth", "Other"})
        Me.Cmbleads.Location = New System.Drawing.Point(145, 200)
        Me.Cmbleads.Name = "Cmbleads"
        Me.Cmbleads.Size = New System.Drawing.Size(250, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.Text = "Quantity"
        '
        'Txtquantity
        '
        Me.Txtquantity.Location = New System.Drawing.Point(145, 230)
        Me.Txtquantity.Name = "Txtquantity"
        Me.Txtquantity.Size = New System.Drawing.Size(250, 20)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(440, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.Text = "Amount"
        '
        'Txtamount
        '
        Me.Txtamount.Location = New System.Drawing.Point(565, 50)
        Me.Txtamount.Name = "Txtamount"
        Me.Txtamount.Size = New System.Drawing.Size(250, 20)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(440, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.Text = "Close Date"
        '
        'Dateclose
        '
        Me.Dateclose.Location = New System.Drawing.Point(565, 80)
        Me.Dateclose.Name = "Dateclose"
        Me.Dateclose.Size = New System.Drawing.Size(250, 20)
        Me.Dateclose.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(440, 113)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 20)
        Me.Label10.Text = "Stage"
        '
        'Cmbstage
        '
        Me.Cmbstage.Items.AddRange(New Object() {"Processing", "Qualification", "Need Analysis", "ValueProposition", "ID.Decision Maker"})
        Me.Cmbstage.Location = New System.Drawing.Point(565, 110)
        Me.Cmbstage.Name = "Cmbstage"
        Me.Cmbstage.Size = New System.Drawing.Size(250, 20)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(440, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 20)
        Me.Label11.Text = "Probability (%)"
        '
        'Txtprobabilty
        '
        Me.Txtprobabilty.Location = New System.Drawing.Point(565, 140)
        Me.Txtprobabilty.Name = "Txtprobabilty"
        Me.Txtprobabilty.Size = New System.Drawing.Size(250, 20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(440, 173)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.Text = "Next Step"
        '
        'Txtnextst
        '
        Me.Txtnextst.Location = New System.Drawing.Point(565, 170)
        Me.Txtnextst.Name = "Txtnextst"
        Me.Txtnextst.Size = New System.Drawing.Size(250, 20)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(440, 203)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 20)
        Me.Label13.Text = "Description"
        '
        'destxt
        '
        Me.destxt.Location = New System.Drawing.Point(565, 200)
        Me.destxt.Name = "destxt"
        Me.destxt.Size = New System.Drawing.Size(250, 20)
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(20, 270)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(100, 28)
        Me.Button_save.Text = "Save"
        '
        'Button_modify
        '
        Me.Button_modify.Location = New System.Drawing.Point(130, 270)
        Me.Button_modify.Name = "Button_modify"
        Me.Button_modify.Size = New System.Drawing.Size(100, 28)
        Me.Button_modify.Text = "Modify"
        '
        'Button_back
        '
        Me.Button_back.Location = New System.Drawing.Point(240, 270)
        Me.Button_back.Name = "Button_back"
        Me.Button_back.Size = New System.Drawing.Size(100, 28)
        Me.Button_back.Text = "Back"
        '
        'opportunity
        '
        Me.ClientSize = New System.Drawing.Size(826, 520)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtopp)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtowner)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Txtoname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtaccname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Cmbtype)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Cmbleads)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txtquantity)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Txtamount)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Dateclose)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Cmbstage)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Txtprobabilty)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Txtnextst)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.destxt)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.Button_modify)
        Me.Controls.Add(Me.Button_back)
        Me.Name = "opportunity"
        Me.Text = "Opportunity"

        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
