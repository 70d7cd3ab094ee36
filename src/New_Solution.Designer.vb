<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class New_Solution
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
    Friend WithEvents Txtsolno As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txtdetail As System.Windows.Forms.TextBox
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
        Me.Txtsolno = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txtdetail = New System.Windows.Forms.TextBox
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
        Me.Label_title.Text = "Solution"
        Me.Label_title.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Text = "Solution No."
        '
        'Txtsolno
        '
        Me.Txtsolno.Location = New System.Drawing.Point(145, 50)
        Me.Txtsolno.Name = "Txtsolno"
        Me.Txtsolno.Size = New System.Drawing.Size(250, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Text = "Title"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(145, 80)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(250, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(440, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Details"
        '
        'Txtdetail
        '
        Me.Txtdetail.Location = New System.Drawing.Point(565, 50)
        Me.Txtdetail.Name = "Txtdetail"
        Me.Txtdetail.Size = New System.Drawing.Size(250, 20)
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(20, 120)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(100, 28)
        Me.Button_save.Text = "Save"
        '
        'Button_modify
        '
        Me.Button_modify.Location = New System.Drawing.Point(130, 120)
        Me.Button_modify.Name = "Button_modify"
        Me.Button_modify.Size = New System.Drawing.Size(100, 28)
        Me.Button_modify.Text = "Modify"
        '
        'Button_back
        '
        Me.Button_back.Location = New System.Drawing.Point(240, 120)
        Me.Button_back.Name = "Button_back"
        Me.Button_back.Size = New System.Drawing.Size(100, 28)
        Me.Button_back.Text = "Back"
        '
        'New_Solution
        '
        Me.ClientSize = New System.Drawing.Size(826, 520)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtsolno)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Txtdetail)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.Button_modify)
        Me.Controls.Add(Me.Button_back)
        Me.Name = "New_Solution"
        Me.Text = "Solution"

        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
