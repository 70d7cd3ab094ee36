<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class salesorder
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
    Friend WithEvents Txtono As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtaccowner As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtaccname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtacccode As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Dateorder As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Cmbstatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbindu As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtphone As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtmob As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtfax As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtweb As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Txtbilladd As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Txtbillzip As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Txtshipadd As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Txtshipzip As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Txtitem As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Txtupri As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Txtqty As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Txttax As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Txttotal As System.Windows.Forms.TextBox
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
        Me.Txtono = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtaccowner = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtaccname = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtacccode = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Dateorder = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Cmbstatus = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbindu = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtphone = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtmob = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtfax = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtemail = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtweb = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Txtbilladd = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Txtbillzip = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Txtshipadd = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Txtshipzip = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Txtitem = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Txtupri = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Txtqty = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Txttax = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Txttotal = New System.Windows.Forms.TextBox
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
        Me.Label_title.Text = "Invoice"
        Me.Label_title.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Order No."
        '
        'Txtono
        '
        Me.Txtono.Location = New System.Drawing.Point(145, 50)
        Me.Txtono.Name = "Txtono"
        Me.Txtono.Size = New System.Drawing.Size(250, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Account Owner"
        '
        'txtaccowner
        '
        Me.txtaccowner.Location = New System.Drawing.Point(145, 80)
        Me.txtaccowner.Name = "txtaccowner"
        Me.txtaccowner.Size = New System.Drawing.Size(250, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Account Name"
        '
        'txtaccname
        '
        Me.txtaccname.Location = New System.Drawing.Point(145, 110)
        Me.txtaccname.Name = "txtaccname"
        Me.txtaccname.Size = New System.Drawing.Size(250, 20)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Account Code"
        '
        'txtacccode
        '
        Me.txtacccode.Location = New System.Drawing.Point(145, 140)
        Me.txtacccode.Name = "txtacccode"
        Me.txtacccode.Size = New System.Drawing.Size(250, 20)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Text = "Order Date"
        '
        'Dateorder
        '
        Me.Dateorder.Location = New System.Drawing.Point(145, 170)
        Me.Dateorder.Name = "Dateorder"
        Me.Dateorder.Size = New System.Drawing.Size(250, 20)
        Me.Dateorder.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.Text = "Status"
        '
        'Cmbstatus
        '
        Me.Cmbstatus.Items.AddRange(New Object() {"Created", "Approved", "Delivered", "Cancelled"})
        Me.Cmbstatus.Location = New System.Drawing.Point(145, 200)
        Me.Cmbstatus.Name = "Cmbstatus"
        Me.Cmbstatus.Size = New System.Drawing.Size(250, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.Text = "Industry"
        '
        'cmbindu
        '
        Me.cmbindu.Items.AddRange(New Object() {"Charity", "Advertising", "AgriBusiness", "Construction", "Drinking", "Education", "Energy", "Finance Service ", "Food Service", "Goverment", "Health", "Manufacturing", "Ngo", "Telecommunication"})
        Me.cmbindu.Location = New System.Drawing.Point(145, 230)
        Me.cmbindu.Name = "cmbindu"
        Me.cmbindu.Size = New System.Drawing.Size(250, 20)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(20, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.Text = "Phone"
        '
        'txtphone
        '
        Me.txtphone.Location = New System.Drawing.Point(145, 260)
        Me.txtphone.Name = "txtphone"
        Me.txtphone.Size = New System.Drawing.Size(250, 20)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(20, 293)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.Text = "Mobile"
        '
        'txtmob
        '
        Me.txtmob.Location = New System.Drawing.Point(145, 290)
        Me.txtmob.Name = "txtmob"
        Me.txtmob.Size = New System.Drawing.Size(250, 20)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(20, 323)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 20)
        Me.Label10.Text = "Fax"
        '
        'txtfax
        '
        Me.txtfax.Location = New System.Drawing.Point(145, 320)
        Me.txtfax.Name = "txtfax"
        Me.txtfax.Size = New System.Drawing.Size(250, 20)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(20, 353)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 20)
        Me.Label11.Text = "Email"
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(145, 350)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(250, 20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(440, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.Text = "Website"
        '
        'txtweb
        '
        Me.txtweb.Location = New System.Drawing.Point(565, 50)
        Me.txtweb.Name = "txtweb"
        Me.txtweb.Size = New System.Drawing.Size(250, 20)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(440, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 20)
        Me.Label13.Text = "Billing Address"
        '
        'Txtbilladd
        '
        Me.Txtbilladd.Location = New System.Drawing.Point(565, 80)
        Me.Txtbilladd.Name = "Txtbilladd"
        Me.Txtbilladd.Size = New System.Drawing.Size(250, 20)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(440, 113)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 20)
        Me.Label14.Text = "Billing Zip"
        '
        'Txtbillzip
        '
        Me.Txtbillzip.Location = New System.Drawing.Point(565, 110)
        Me.Txtbillzip.Name = "Txtbillzip"
        Me.Txtbillzip.Size = New System.Drawing.Size(250, 20)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(440, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 20)
        Me.Label15.Text = "Shipping Address"
        '
        'Txtshipadd
        '
        Me.Txtshipadd.Location = New System.Drawing.Point(565, 140)
        Me.Txtshipadd.Name = "Txtshipadd"
        Me.Txtshipadd.Size = New System.Drawing.Size(250, 20)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(440, 173)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 20)
        Me.Label16.Text = "Shipping Zip"
        '
        'Txtshipzip
        '
        Me.Txtshipzip.Location = New System.Drawing.Point(565, 170)
        Me.Txtshipzip.Name = "Txtshipzip"
        Me.Txtshipzip.Size = New System.Drawing.Size(250, 20)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(440, 203)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 20)
        Me.Label17.Text = "Item"
        '
        'Txtitem
        '
        Me.Txtitem.Location = New System.Drawing.Point(565, 200)
        Me.Txtitem.Name = "Txtitem"
        Me.Txtitem.Size = New System.Drawing.Size(250, 20)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(440, 233)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 20)
        Me.Label18.Text = "Unit Price"
        '
        'Txtupri
        '
        Me.Txtupri.Location = New System.Drawing.Point(565, 230)
        Me.Txtupri.Name = "Txtupri"
        Me.Txtupri.Size = New System.Drawing.Size(250, 20)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(440, 263)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 20)
        Me.Label19.Text = "Quantity"
        '
        'Txtqty
        '
        Me.Txtqty.Location = New System.Drawing.Point(565, 260)
        Me.Txtqty.Name = "Txtqty"
        Me.Txtqty.Size = New System.Drawing.Size(250, 20)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(440, 293)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 20)
        Me.Label20.Text = "Tax Rate"
        '
        'Txttax
        '
        Me.Txttax.Location = New System.Drawing.Point(565, 290)
        Me.Txttax.Name = "Txttax"
        Me.Txttax.Size = New System.Drawing.Size(250, 20)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(440, 323)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 20)
        Me.Label21.Text = "Sub Total"
        '
        'Txttotal
        '
        Me.Txttotal.Location = New System.Drawing.Point(565, 320)
        Me.Txttotal.Name = "Txttotal"
        Me.Txttotal.Size = New System.Drawing.Size(250, 20)
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(20, 390)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(100, 28)
        Me.Button_save.Text = "Save"
        '
        'Button_modify
        '
        Me.Button_modify.Location = New System.Drawing.Point(130, 390)
        Me.Button_modify.Name = "Button_modify"
        Me.Button_modify.Size = New System.Drawing.Size(100, 28)
        Me.Button_modify.Text = "Modify"
        '
        'Button_back
        '
        Me.Button_back.Location = New System.Drawing.Point(240, 390)
        Me.Button_back.Name = "Button_back"
        Me.Button_back.Size = New System.Drawing.Size(100, 28)
        Me.Button_back.Text = "Back"
        '
        'salesorder
        '
        Me.ClientSize = New System.Drawing.Size(826, 520)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtono)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtaccowner)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtaccname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtacccode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Dateorder)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Cmbstatus)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbindu)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtphone)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtmob)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtfax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtweb)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Txtbilladd)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Txtbillzip)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Txtshipadd)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Txtshipzip)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Txtitem)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Txtupri)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Txtqty)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Txttax)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Txttotal)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.Button_modify)
        Me.Controls.Add(Me.Button_back)
        Me.Name = "salesorder"
        Me.Text = "Invoice"

        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
