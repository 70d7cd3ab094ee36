<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class account_information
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
    Friend WithEvents Button1 As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label_title = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button

        Me.SuspendLayout()
        '
        'Label_title
        '
        Me.Label_title.Location = New System.Drawing.Point(20, 10)
        Me.Label_title.Name = "Label_title"
        Me.Label_title.Size = New System.Drawing.Size(400, 28)
        Me.Label_title.Text = "Users"
        Me.Label_title.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 28)
        Me.Button1.Text = "Add New User"
        '
        'account_information
        '
        Me.ClientSize = New System.Drawing.Size(826, 520)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.Button1)
        Me.Name = "account_information"
        Me.Text = "Users"

        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
