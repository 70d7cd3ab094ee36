' Places a read-only violet text box holding Label16's text onto DataGridView2 as one cell of a
' grid. create_controls2 reads Label15 as a row index 0–5 and Label4 as a column index 0–6, and
' maps that pair to fixed pixel coordinates. Because the box is added as a child of the grid, its
' position is measured from the grid's corner, not the form's. Callers must set Label15, Label4
' and Label16 before each call.
Imports excel = Microsoft.Office.Interop.Excel
Imports System.Data.OleDb

Partial Public Class calender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Supplies the text copied into each new box. It is read only when the box is created, so
    ''' later changes to this label leave existing boxes unchanged.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label

    Function create_controls2(ByVal i1 As Integer)
        Dim tb As New TextBox
        Static X% = 1

        ' i1 is used only to build the control's Name ("loanno1" followed by i1), so passing the
        ' same i1 twice gives two boxes with the same Name.
        tb.Name = "loanno1" & i1.ToString
        tb.TextAlign = HorizontalAlignment.Left
        tb.Text = Label16.Text
        tb.Font = New Font("Verdana", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        tb.Width = 70
        tb.ReadOnly = True
        ' Multiline is what lets the fixed Height of 18 below take effect, because a single-line
        ' TextBox sizes its height from its font.
        tb.Multiline = True
        tb.BackColor = Color.Violet
        tb.BorderStyle = BorderStyle.Fixed3D
        tb.Height = 18

        ' y and z are Static, so they keep the last position between calls. If Label15 or Label4
        ' holds text outside "0"–"5" or "0"–"6", no branch runs and the box lands where the
        ' previous one did, or at (0, 0) on the first call.
        Static y%
        Static z%

        ' Label4 selects the horizontal offset y, one of 6, 115, 230, 345, 460, 575 or 690.
        ' Label15 selects the vertical offset z, one of 6, 80, 155, 270, 345 or 380. The texts are
        ' matched exactly, so "03" or " 3" matches no branch.
        If Label15.Text = "0" And Label4.Text = "0" Then
            y = 6
            z = 6
        ElseIf Label15.Text = "0" And Label4.Text = "1" Then
            y = 115
            z = 6
        ElseIf Label15.Text = "0" And Label4.Text = "2" Then
            y = 230
            z = 6
        ElseIf Label15.Text = "0" And Label4.Text = "3" Then
            y = 345
            z = 6
        ElseIf Label15.Text = "0" And Label4.Text = "4" Then
            y = 460
            z = 6
        ElseIf Label15.Text = "0" And Label4.Text = "5" Then
            y = 575
            z = 6
        ElseIf Label15.Text = "0" And Label4.Text = "6" Then
            y = 690
            z = 6

        ElseIf Label15.Text = "1" And Label4.Text = "0" Then
            y = 6
            z = 80
        ElseIf Label15.Text = "1" And Label4.Text = "1" Then
            y = 115
            z = 80
        ElseIf Label15.Text = "1" And Label4.Text = "2" Then
            y = 230
            z = 80
        ElseIf Label15.Text = "1" And Label4.Text = "3" Then
            y = 345
            z = 80
        ElseIf Label15.Text = "1" And Label4.Text = "4" Then
            y = 460
            z = 80
        ElseIf Label15.Text = "1" And Label4.Text = "5" Then
            y = 575
            z = 80
        ElseIf Label15.Text = "1" And Label4.Text = "6" Then
            y = 690
            z = 80

        ElseIf Label15.Text = "2" And Label4.Text = "0" Then
            y = 6
            z = 155
        ElseIf Label15.Text = "2" And Label4.Text = "1" Then
            y = 115
            z = 155
        ElseIf Label15.Text = "2" And Label4.Text = "2" Then
            y = 230
            z = 155
        ElseIf Label15.Text = "2" And Label4.Text = "3" Then
            y = 345
            z = 155
        ElseIf Label15.Text = "2" And Label4.Text = "4" Then
            y = 460
            z = 155
        ElseIf Label15.Text = "2" And Label4.Text = "5" Then
            y = 575
            z = 155
        ElseIf Label15.Text = "2" And Label4.Text = "6" Then
            y = 690
            z = 155

        ElseIf Label15.Text = "3" And Label4.Text = "0" Then
            y = 6
            z = 270
        ElseIf Label15.Text = "3" And Label4.Text = "1" Then
            y = 115
            z = 270
        ElseIf Label15.Text = "3" And Label4.Text = "2" Then
            y = 230
            z = 270
        ElseIf Label15.Text = "3" And Label4.Text = "3" Then
            y = 345
            z = 270
        ElseIf Label15.Text = "3" And Label4.Text = "4" Then
            y = 460
            z = 270
        ElseIf Label15.Text = "3" And Label4.Text = "5" Then
            y = 575
            z = 270
        ElseIf Label15.Text = "3" And Label4.Text = "6" Then
            y = 690
            z = 270

        ElseIf Label15.Text = "4" And Label4.Text = "0" Then
            y = 6
            z = 345
        ElseIf Label15.Text = "4" And Label4.Text = "1" Then
            y = 115
            z = 345
        ElseIf Label15.Text = "4" And Label4.Text = "2" Then
            y = 230
            z = 345
        ElseIf Label15.Text = "4" And Label4.Text = "3" Then
            y = 345
            z = 345
        ElseIf Label15.Text = "4" And Label4.Text = "4" Then
            y = 460
            z = 345
        ElseIf Label15.Text = "4" And Label4.Text = "5" Then
            y = 575
            z = 345
        ElseIf Label15.Text = "4" And Label4.Text = "6" Then
            y = 690
            z = 345

        ElseIf Label15.Text = "5" And Label4.Text = "0" Then
            y = 6
            z = 380
        ElseIf Label15.Text = "5" And Label4.Text = "1" Then
            y = 115
            z = 380
        ElseIf Label15.Text = "5" And Label4.Text = "2" Then
            y = 230
            z = 380
        ElseIf Label15.Text = "5" And Label4.Text = "3" Then
            y = 345
            z = 380
        ElseIf Label15.Text = "5" And Label4.Text = "4" Then
            y = 460
            z = 380
        ElseIf Label15.Text = "5" And Label4.Text = "5" Then
            y = 575
            z = 380
        ElseIf Label15.Text = "5" And Label4.Text = "6" Then
            y = 690
            z = 380

        End If

        ' y becomes the X coordinate and z the Y coordinate. For example, Label15 = "2" and Label4
        ' = "3" give Point(345, 155).
        tb.Location = New Point(y, z)
        ' Each call adds a new box and removes none, so repeated calls with the same labels stack
        ' boxes at the same spot.
        Me.DataGridView2.Controls.Add(tb)
    End Function


End Class
