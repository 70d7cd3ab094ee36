<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class importlead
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
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button_browse As System.Windows.Forms.Button
    Friend WithEvents Button_import As System.Windows.Forms.Button
    Friend WithEvents Button_close As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label_title = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button_browse = New System.Windows.Forms.Button
        Me.Button_import = New System.Windows.Forms.Button
        Me.Button_close = New System.Windows.Forms.Button

        Me.SuspendLayout()
        '
        'Label_title
        '
        Me.Label_title.Location = New System.Drawing.Point(20, 10)
        Me.Label_title.Name = "Label_title"
        Me.Label_title.Size = New System.Drawing.Size(400, 28)
        Me.Label_title.Text = "Import Leads"
        Me.Label_title.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Campaign"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(125, 50)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "File (.csv)"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(125, 80)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(400, 20)
        '
        'Button_browse
        '
        Me.Button_browse.Location = New System.Drawing.Point(535, 78)
        Me.Button_browse.Name = "Button_browse"
        Me.Button_browse.Size = New System.Drawing.Size(80, 26)
        Me.Button_browse.Text = "Browse"
        '
        'Button_import
        '
        Me.Button_import.Location = New System.Drawing.Point(125, 115)
        Me.Button_import.Name = "Button_import"
        Me.Button_import.Size = New System.Drawing.Size(100, 28)
        Me.Button_import.Text = "Import"
        '
        'Button_close
        '
        Me.Button_close.Location = New System.Drawing.Point(235, 115)
        Me.Button_close.Name = "Button_close"
        Me.Button_close.Size = New System.Drawing.Size(100, 28)
        Me.Button_close.Text = "Close"
        '
        'importlead
        '
        Me.ClientSize = New System.Drawing.Size(826, 520)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button_browse)
        Me.Controls.Add(Me.Button_import)
        Me.Controls.Add(Me.Button_close)
        Me.Name = "importlead"
        Me.Text = "Import Leads"

        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
