<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Contract_home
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
    Friend WithEvents Txtaccno As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txtaccname As System.Windows.Forms.TextBox
    Friend WithEvents Button_new As System.Windows.Forms.Button
    Friend WithEvents Button_list As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label_title = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Txtaccno = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Txtaccname = New System.Windows.Forms.TextBox
        Me.Button_new = New System.Windows.Forms.Button
        Me.Button_list = New System.Windows.Forms.Button

        Me.SuspendLayout()
        '
        'Label_title
        '
        Me.Label_title.Location = New System.Drawing.Point(20, 10)
        Me.Label_title.Name = "Label_title"
        Me.Label_title.Size = New System.Drawing.Size(400, 28)
        Me.Label_title.Text = "Contracts"
        Me.Label_title.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Contract No."
        '
        'Txtaccno
        '
        Me.Txtaccno.Location = New System.Drawing.Point(145, 50)
        Me.Txtaccno.Name = "Txtaccno"
        Me.Txtaccno.Size = New System.Drawing.Size(250, 20)
        Me.Txtaccno.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(440, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Account Name"
        '
        'Txtaccname
        '
        Me.Txtaccname.Location = New System.Drawing.Point(565, 50)
        Me.Txtaccname.Name = "Txtaccname"
        Me.Txtaccname.Size = New System.Drawing.Size(250, 20)
        '
        'Button_new
        '
        Me.Button_new.Location = New System.Drawing.Point(20, 90)
        Me.Button_new.Name = "Button_new"
        Me.Button_new.Size = New System.Drawing.Size(100, 28)
        Me.Button_new.Text = "New Contract"
        '
        'Button_list
        '
        Me.Button_list.Location = New System.Drawing.Point(130, 90)
        Me.Button_list.Name = "Button_list"
        Me.Button_list.Size = New System.Drawing.Size(100, 28)
        Me.Button_list.Text = "Contract List"
        '
        'Contract_home
        '
        Me.ClientSize = New System.Drawing.Size(826, 520)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtaccno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txtaccname)
        Me.Controls.Add(Me.Button_new)
        Me.Controls.Add(Me.Button_list)
        Me.Name = "Contract_home"
        Me.Text = "Contracts"

        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
