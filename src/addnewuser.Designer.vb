<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addnewuser
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnsave = New System.Windows.Forms.Button
        Me.txtname = New System.Windows.Forms.TextBox
        Me.lblname = New System.Windows.Forms.Label
        Me.lblusername = New System.Windows.Forms.Label
        Me.lblpassword = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_username = New System.Windows.Forms.TextBox
        Me.txtconfirm = New System.Windows.Forms.TextBox
        Me.txt_password = New System.Windows.Forms.TextBox
        Me.lblconfirmpwd = New System.Windows.Forms.Label
        Me.lblcountry = New System.Windows.Forms.Label
        Me.txtcountry = New System.Windows.Forms.TextBox
        Me.chkactive = New System.Windows.Forms.CheckBox
        Me.lblactive = New System.Windows.Forms.Label
        Me.lbluserN = New System.Windows.Forms.Label
        Me.lblrole = New System.Windows.Forms.Label
        Me.lblprofile = New System.Windows.Forms.Label
        Me.cmbrole = New System.Windows.Forms.ComboBox
        Me.cmbprofile = New System.Windows.Forms.ComboBox
        Me.lblnewuser = New System.Windows.Forms.Label
        Me.lblmessage = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.btnsave)
        Me.GroupBox1.Controls.Add(Me.txtname)
        Me.GroupBox1.Controls.Add(Me.lblname)
        Me.GroupBox1.Controls.Add(Me.lblusername)
        Me.GroupBox1.Controls.Add(Me.lblpassword)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_username)
        Me.GroupBox1.Controls.Add(Me.txtconfirm)
        Me.GroupBox1.Controls.Add(Me.txt_password)
        Me.GroupBox1.Controls.Add(Me.lblconfirmpwd)
        Me.GroupBox1.Controls.Add(Me.lblcountry)
        Me.GroupBox1.Controls.Add(Me.txtcountry)
        Me.GroupBox1.Controls.Add(Me.chkactive)
        Me.GroupBox1.Controls.Add(Me.lblactive)
        Me.GroupBox1.Controls.Add(Me.lbluserN)
        Me.GroupBox1.Controls.Add(Me.lblrole)
        Me.GroupBox1.Controls.Add(Me.lblprofile)
        Me.GroupBox1.Controls.Add(Me.cmbrole)
        Me.GroupBox1.Controls.Add(Me.cmbprofile)
        Me.GroupBox1.Controls.Add(Me.lblnewuser)
        Me.GroupBox1.Location = New System.Drawing.Point(38, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(337, 355)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'btnsave
        '
        Me.btnsave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsave.Location = New System.Drawing.Point(243, 326)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(75, 23)
        Me.btnsave.TabIndex = 8
        Me.btnsave.Text = "Save"
        Me.btnsave.UseVisualStyleBackColor = True
        '
        'txtname
        '
        Me.txtname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtname.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.Location = New System.Drawing.Point(98, 49)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(220, 22)
        Me.txtname.TabIndex = 0
        '
        'lblname
        '
        Me.lblname.BackColor = System.Drawing.Color.Transparent
        Me.lblname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblname.Location = New System.Drawing.Point(6, 53)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(80, 16)
        Me.lblname.TabIndex = 56
        Me.lblname.Text = " Name"
        '
        'lblusername
        '
        Me.lblusername.BackColor = System.Drawing.Color.Transparent
        Me.lblusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusername.Location = New System.Drawing.Point(10, 88)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.Size = New System.Drawing.Size(80, 16)
        Me.lblusername.TabIndex = 48
        Me.lblusername.Text = "User Name"
        '
        'lblpassword
        '
        Me.lblpassword.BackColor = System.Drawing.Color.Transparent
        Me.lblpassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpassword.Location = New System.Drawing.Point(10, 147)
        Me.lblpassword.Name = "lblpassword"
        Me.lblpassword.Size = New System.Drawing.Size(82, 18)
        Me.lblpassword.TabIndex = 50
        Me.lblpassword.Text = "Password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label3.Location = New System.Drawing.Point(95, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 28)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Please enter your valid Email address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E mail (example : me@domain.c" & _
            "om)"
        '
        'txt_username
        '
        Me.txt_username.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_username.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_username.Location = New System.Drawing.Point(98, 84)
        Me.txt_username.Name = "txt_username"
        Me.txt_username.Size = New System.Drawing.Size(220, 22)
        Me.txt_username.TabIndex = 1
        '
        'txtconfirm
        '
        Me.txtconfirm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtconfirm.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtconfirm.Location = New System.Drawing.Point(98, 177)
        Me.txtconfirm.Name = "txtconfirm"
        Me.txtconfirm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtconfirm.Size = New System.Drawing.Size(220, 22)
        Me.txtconfirm.TabIndex = 3
        '
        'txt_password
        '
        Me.txt_password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_password.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_password.Location = New System.Drawing.Point(98, 143)
        Me.txt_password.Name = "txt_password"
        Me.txt_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password.Size = New System.Drawing.Size(220, 22)
        Me.txt_password.TabIndex = 2
        '
        'lblconfirmpwd
        '
        Me.lblconfirmpwd.BackColor = System.Drawing.Color.Transparent
        Me.lblconfirmpwd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblconfirmpwd.Location = New System.Drawing.Point(10, 176)
        Me.lblconfirmpwd.Name = "lblconfirmpwd"
        Me.lblconfirmpwd.Size = New System.Drawing.Size(82, 34)
        Me.lblconfirmpwd.TabIndex = 53
        Me.lblconfirmpwd.Text = "Confirm Password"
        '
        'lblcountry
        '
        Me.lblcountry.BackColor = System.Drawing.Color.Transparent
        Me.lblcountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcountry.Location = New System.Drawing.Point(10, 214)
        Me.lblcountry.Name = "lblcountry"
        Me.lblcountry.Size = New System.Drawing.Size(80, 16)
        Me.lblcountry.TabIndex = 52
        Me.lblcountry.Text = "Country"
        '
        'txtcountry
        '
        Me.txtcountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcountry.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcountry.Location = New System.Drawing.Point(98, 210)
        Me.txtcountry.Name = "txtcountry"
        Me.txtcountry.Size = New System.Drawing.Size(220, 22)
        Me.txtcountry.TabIndex = 4
        '
        'chkactive
        '
        Me.chkactive.AutoSize = True
        Me.chkactive.Location = New System.Drawing.Point(98, 318)
        Me.chkactive.Name = "chkactive"
        Me.chkactive.Size = New System.Drawing.Size(15, 14)
        Me.chkactive.TabIndex = 7
        Me.chkactive.UseVisualStyleBackColor = True
        '
        'lblactive
        '
        Me.lblactive.AutoSize = True
        Me.lblactive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblactive.Location = New System.Drawing.Point(10, 317)
        Me.lblactive.Name = "lblactive"
        Me.lblactive.Size = New System.Drawing.Size(45, 16)
        Me.lblactive.TabIndex = 12
        Me.lblactive.Text = "Active"
        '
        'lbluserN
        '
        Me.lbluserN.AutoSize = True
        Me.lbluserN.BackColor = System.Drawing.Color.Transparent
        Me.lbluserN.Location = New System.Drawing.Point(98, 28)
        Me.lbluserN.Name = "lbluserN"
        Me.lbluserN.Size = New System.Drawing.Size(20, 13)
        Me.lbluserN.TabIndex = 11
        Me.lbluserN.Text = "#1"
        '
        'lblrole
        '
        Me.lblrole.AutoSize = True
        Me.lblrole.BackColor = System.Drawing.Color.Transparent
        Me.lblrole.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrole.Location = New System.Drawing.Point(10, 281)
        Me.lblrole.Name = "lblrole"
        Me.lblrole.Size = New System.Drawing.Size(37, 16)
        Me.lblrole.TabIndex = 10
        Me.lblrole.Text = "Role"
        '
        'lblprofile
        '
        Me.lblprofile.AutoSize = True
        Me.lblprofile.BackColor = System.Drawing.Color.Transparent
        Me.lblprofile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprofile.Location = New System.Drawing.Point(10, 247)
        Me.lblprofile.Name = "lblprofile"
        Me.lblprofile.Size = New System.Drawing.Size(46, 16)
        Me.lblprofile.TabIndex = 9
        Me.lblprofile.Text = "Profile"
        '
        'cmbrole
        '
        Me.cmbrole.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbrole.FormattingEnabled = True
        Me.cmbrole.Items.AddRange(New Object() {"Role A", "Role B"})
        Me.cmbrole.Location = New System.Drawing.Point(98, 278)
        Me.cmbrole.Name = "cmbrole"
        Me.cmbrole.Size = New System.Drawing.Size(220, 22)
        Me.cmbrole.TabIndex = 6
        '
        'cmbprofile
        '
        Me.cmbprofile.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbprofile.FormattingEnabled = True
        Me.cmbprofile.Items.AddRange(New Object() {"Contract Manager", "Marketing User", "Read Only", "Solution Manager", "Standard User", "System Administrator"})
        Me.cmbprofile.Location = New System.Drawing.Point(98, 244)
        Me.cmbprofile.Name = "cmbprofile"
        Me.cmbprofile.Size = New System.Drawing.Size(220, 22)
        Me.cmbprofile.TabIndex = 5
        '
        'lblnewuser
        '
        Me.lblnewuser.AutoSize = True
        Me.lblnewuser.BackColor = System.Drawing.Color.Transparent
        Me.lblnewuser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnewuser.Location = New System.Drawing.Point(10, 25)
        Me.lblnewuser.Name = "lblnewuser"
        Me.lblnewuser.Size = New System.Drawing.Size(67, 16)
        Me.lblnewuser.TabIndex = 6
        Me.lblnewuser.Text = "New User"
        '
        'lblmessage
        '
        Me.lblmessage.AutoSize = True
        Me.lblmessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmessage.Location = New System.Drawing.Point(270, 208)
        Me.lblmessage.Name = "lblmessage"
        Me.lblmessage.Size = New System.Drawing.Size(0, 16)
        Me.lblmessage.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(157, 327)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Back"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'addnewuser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(570, 506)
        Me.Controls.Add(Me.lblmessage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "addnewuser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "addnewuser"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbprofile As System.Windows.Forms.ComboBox
    Friend WithEvents lblnewuser As System.Windows.Forms.Label
    Friend WithEvents lblrole As System.Windows.Forms.Label
    Friend WithEvents lblprofile As System.Windows.Forms.Label
    Friend WithEvents cmbrole As System.Windows.Forms.ComboBox
    Friend WithEvents lbluserN As System.Windows.Forms.Label
    Friend WithEvents lblactive As System.Windows.Forms.Label
    Friend WithEvents chkactive As System.Windows.Forms.CheckBox
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblusername As System.Windows.Forms.Label
    Friend WithEvents lblpassword As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_username As System.Windows.Forms.TextBox
    Friend WithEvents txtconfirm As System.Windows.Forms.TextBox
    Friend WithEvents txt_password As System.Windows.Forms.TextBox
    Friend WithEvents lblconfirmpwd As System.Windows.Forms.Label
    Friend WithEvents lblcountry As System.Windows.Forms.Label
    Friend WithEvents txtcountry As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents lblmessage As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
