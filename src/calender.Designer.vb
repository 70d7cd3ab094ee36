<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calender
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.conn = New OleDb.OleDbConnection
        Me.cmd = New OleDb.OleDbCommand
        Me.da = New OleDb.OleDbDataAdapter
        Me.ds = New DataSet
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.VScrollBar2 = New System.Windows.Forms.VScrollBar
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.txtrow = New System.Windows.Forms.TextBox
        Me.txtcolumn = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView2: a week a row, Sunday first; each cell holds its day number.
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.ColumnHeadersHeight = 20
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView2.Location = New System.Drawing.Point(-1, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 80
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2.Size = New System.Drawing.Size(810, 502)
        For Each dayName As String In New String() {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
            Me.DataGridView2.Columns.Add(dayName, dayName)
            Me.DataGridView2.Columns(dayName).Width = 115
            Me.DataGridView2.Columns(dayName).SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            Me.DataGridView2.Columns(dayName).DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Next
        Me.DataGridView2.Rows.Add(6)
        '
        'Panel3: the window DataGridView2 scrolls in
        '
        Me.Panel3.Controls.Add(Me.DataGridView2)
        Me.Panel3.Location = New System.Drawing.Point(0, 30)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(806, 300)
        '
        'VScrollBar2
        '
        Me.VScrollBar2.Location = New System.Drawing.Point(806, 30)
        Me.VScrollBar2.Maximum = 210
        Me.VScrollBar2.Name = "VScrollBar2"
        Me.VScrollBar2.Size = New System.Drawing.Size(17, 300)
        '
        'Label1: the year shown
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(80, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 22)
        '
        'Label10: the month shown
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(10, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 22)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ListBox1: the notes behind a "more" link
        '
        Me.ListBox1.Location = New System.Drawing.Point(0, 287)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(300, 95)
        Me.ListBox1.Visible = False
        '
        'ListBox2: the note numbers of ListBox1's items
        '
        Me.ListBox2.Location = New System.Drawing.Point(310, 287)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(60, 95)
        Me.ListBox2.Visible = False
        '
        'Panel1: the note being written or edited
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Location = New System.Drawing.Point(10, 336)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 170)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(300, 18)
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 26)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(404, 100)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 134)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 26)
        Me.Button6.Text = "Save"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(102, 134)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 26)
        Me.Button7.Text = "Cancel"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(198, 134)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(90, 26)
        Me.Button8.Text = "Delete"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(560, 336)
        Me.MonthCalendar1.MaxSelectionCount = 1
        Me.MonthCalendar1.Name = "MonthCalendar1"
        '
        'TextBox4, txtrow, txtcolumn: working values
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Visible = False
        Me.txtrow.Name = "txtrow"
        Me.txtrow.Visible = False
        Me.txtcolumn.Name = "txtcolumn"
        Me.txtcolumn.Visible = False
        Me.Label4.Name = "Label4"
        Me.Label4.Visible = False
        Me.Label8.Name = "Label8"
        Me.Label8.Visible = False
        Me.Label9.Name = "Label9"
        Me.Label9.Visible = False
        Me.Label11.Name = "Label11"
        Me.Label11.Visible = False
        Me.Label12.Name = "Label12"
        Me.Label12.Visible = False
        Me.Label14.Name = "Label14"
        Me.Label14.Visible = False
        Me.Label15.Name = "Label15"
        Me.Label15.Visible = False
        Me.Label16.Name = "Label16"
        Me.Label16.Visible = False
        Me.Label17.Name = "Label17"
        Me.Label17.Visible = False
        Me.Label18.Name = "Label18"
        Me.Label18.Visible = False
        Me.Label27.Name = "Label27"
        Me.Label27.Visible = False
        Me.Label28.Name = "Label28"
        Me.Label28.Visible = False
        Me.Label29.Name = "Label29"
        Me.Label29.Visible = False
        Me.Label31.Name = "Label31"
        Me.Label31.Visible = False
        Me.Label32.Name = "Label32"
        Me.Label32.Visible = False
        '
        'calender
        '
        Me.ClientSize = New System.Drawing.Size(826, 520)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.VScrollBar2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.txtrow)
        Me.Controls.Add(Me.txtcolumn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Name = "calender"
        Me.Text = "Calendar"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
