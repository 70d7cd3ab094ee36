<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Recyclebin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_title As System.Windows.Forms.Label
    Friend WithEvents Panel_grid As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Action As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Button
    Friend WithEvents Label_select As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
   
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Recyclebin))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label_title = New System.Windows.Forms.Label
        Me.Panel_grid = New System.Windows.Forms.Panel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Action = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Button
        Me.Label_select = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel_grid.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label_title)
        Me.Panel1.Location = New System.Drawing.Point(0, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(817, 70)
        Me.Panel1.TabIndex = 111
        '
        'Label_title
        '
        Me.Label_title.AutoSize = True
        Me.Label_title.BackColor = System.Drawing.Color.Transparent
        Me.Label_title.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_title.ForeColor = System.Drawing.Color.Blue
        Me.Label_title.Location = New System.Drawing.Point(53, 22)
        Me.Label_title.Name = "Label_title"
        Me.Label_title.Size = New System.Drawing.Size(104, 22)
        Me.Label_title.TabIndex = 7
        Me.Label_title.Text = "Recycle bin"
        '
        'Panel_grid
        '
        Me.Panel_grid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_grid.Controls.Add(Me.Panel3)
        Me.Panel_grid.Location = New System.Drawing.Point(0, 68)
        Me.Panel_grid.Name = "Panel_grid"
        Me.Panel_grid.Size = New System.Drawing.Size(820, 53)
        Me.Panel_grid.TabIndex = 113
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Action})
        Me.DataGridView1.Location = New System.Drawing.Point(0, 121)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(767, 373)
        Me.DataGridView1.TabIndex = 110
        '
        'Action
        '
        Me.Action.HeaderText = "Select"
        Me.Action.Name = "Action"
        Me.Action.ToolTipText = "Please select row to edit or delete"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label_select)
        Me.Panel3.Location = New System.Drawing.Point(-2, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(819, 50)
        Me.Panel3.TabIndex = 106
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BackgroundImage = CType(resources.GetObject("Label7.BackgroundImage"), System.Drawing.Image)
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(436, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(71, 21)
        Me.Label7.TabIndex = 118
        Me.Label7.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BackgroundImage = CType(resources.GetObject("Label1.BackgroundImage"), System.Drawing.Image)
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(353, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(71, 21)
        Me.Label1.TabIndex = 116
        Me.Label1.UseVisualStyleBackColor = False
        '
        'Label_select
        '
        Me.Label_select.BackColor = System.Drawing.Color.White
        Me.Label_select.BackgroundImage = CType(resources.GetObject("Label_select.BackgroundImage"), System.Drawing.Image)
        Me.Label_select.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_select.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_select.Location = New System.Drawing.Point(271, 16)
        Me.Label_select.Name = "Label_select"
        Me.Label_select.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_select.Size = New System.Drawing.Size(71, 21)
        Me.Label_select.TabIndex = 99
        Me.Label_select.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 25000
        '
        'Recyclebin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(812, 520)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel_grid)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Recyclebin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_grid.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
