' Adds a read-only entry box to a six-row, seven-column grid of fixed positions drawn over
' DataGridView2. Labels on the form pick the cell: Label15 picks the row and Label4 picks the
' column. When Label31 holds "k", the call is passed to create_link instead and that switch is
' reset. The entry's text and tag come from Label16 and Label29, and clicking it runs
' textboxmonth_click. The position is kept in static locals, so a call whose labels match no cell
' reuses the previous position.
Imports System
Imports System.data.oledb
Imports System.string
Partial Public Class calender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its text is copied into the Tag of each entry box created, so the click handler can read it
    ''' back from the sender.
    ''' </summary>
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Acts as a one-shot switch: the text "k" diverts the next call to create_link, and that call
    ''' clears it.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label

    ''' <summary>
    ''' Extra vertical offset in pixels, added to the top of whichever row is chosen, so a changed
    ''' value shifts every later entry down by that amount.
    ''' </summary>
    Dim hieght As Integer

    ''' <summary>
    ''' i1 only becomes the suffix of the new control's Name, for example 7 gives "loanno27"; it
    ''' plays no part in placement.
    ''' </summary>
    Function create_controlss(ByVal i1 As Integer)
        ' linkIndex is never assigned here, so create_link always receives the Integer default of
        ' 0.
        Dim linkIndex As Integer

        If Label31.Text = "k" Then
            create_link(linkIndex)
            ' Clearing the switch means only one call is diverted per "k"; the next call builds an
            ' entry box.
            Label31.Text = ""
        Else
            Dim tb As New RichTextBox
            Static mt As Integer = 1
            ' The handler is attached before the box is added to the grid, so clicks are caught
            ' from the moment it appears.
            AddHandler tb.Click, AddressOf textboxmonth_click
            tb.Name = "loanno2" & i1.ToString
            tb.Text = Me.Label16.Text
            tb.Font = New Font("Verdana", 7.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            ' The tag carries Label29's text at creation time; later changes to the label do not
            ' reach boxes already made.
            tb.Tag = Me.Label29.Text

            ' A fixed 90 by 18 pixel box sized to fit inside one grid column, which are roughly
            ' 110 to 120 pixels apart.
            tb.Width = 90
            tb.ReadOnly = True
            tb.Multiline = True
            tb.BackColor = System.Drawing.Color.Violet
            tb.BorderStyle = BorderStyle.Fixed3D
            tb.Height = 18

            ' Static locals keep their values between calls on this form, and start at 0 before
            ' any call has set them.
            Static xpos As Integer
            Static mx As Integer

            ' The branches below map the row 0–5 to a top of 20 + 80 × row, and the column 0–6 to
            ' a left edge of 5, 120, 238, 360, 469, 580 or 695, with hieght added to the top. For
            ' example, Label15 "2" and Label4 "4" with hieght 0 give (469, 180). Text outside
            ' these ranges, such as "6" or an empty string, matches no branch, and the previous
            ' position is kept.
            If (Label15.Text = "0" And Me.Label4.Text = "0") Then
                xpos = 5
                mx = 20
                mx += hieght
            ElseIf (Label15.Text = "0" And Me.Label4.Text = "1") Then
                xpos = 120
                mx = 20
                mx += hieght
            ElseIf (Label15.Text = "0" And Me.Label4.Text = "2") Then

                xpos = 238
                mx = 20
                mx += hieght
            ElseIf (Label15.Text = "0" And Me.Label4.Text = "3") Then
                xpos = 360
                mx = 20
                mx += hieght
            ElseIf (Label15.Text = "0" And Me.Label4.Text = "4") Then
                xpos = 469
                mx = 20
                mx += hieght
            ElseIf (Label15.Text = "0" And Me.Label4.Text = "5") Then
                xpos = 580
                mx = 20
                mx += hieght
            ElseIf (Label15.Text = "0" And Me.Label4.Text = "6") Then
                xpos = 695
                mx = 20
                mx += hieght
            ElseIf (Label15.Text = "1" And Me.Label4.Text = "0") Then
                xpos = 5
                mx = 100
                mx += hieght
            ElseIf (Label15.Text = "1" And Me.Label4.Text = "1") Then
                xpos = 120
                mx = 100
                mx += hieght
            ElseIf (Label15.Text = "1" And Me.Label4.Text = "2") Then
                xpos = 238
                mx = 100
                mx += hieght
            ElseIf (Label15.Text = "1" And Me.Label4.Text = "3") Then
                xpos = 360
                mx = 100
                mx += hieght
            ElseIf (Label15.Text = "1" And Me.Label4.Text = "4") Then
                xpos = 469
                mx = 100
                mx += hieght
            ElseIf (Label15.Text = "1" And Me.Label4.Text = "5") Then
                xpos = 580
                mx = 100
                mx += hieght
            ElseIf (Label15.Text = "1" And Me.Label4.Text = "6") Then
                xpos = 695
                mx = 100
                mx += hieght
            ElseIf (Label15.Text = "2" And Me.Label4.Text = "0") Then
                xpos = 5
                mx = 180
                mx += hieght
            ElseIf (Label15.Text = "2" And Me.Label4.Text = "1") Then
                xpos = 120
                mx = 180
                mx += hieght
            ElseIf (Label15.Text = "2" And Me.Label4.Text = "2") Then
                xpos = 238
                mx = 180
                mx += hieght
            ElseIf (Label15.Text = "2" And Me.Label4.Text = "3") Then
                xpos = 360
                mx = 180
                mx += hieght
            ElseIf (Label15.Text = "2" And Me.Label4.Text = "4") Then
                xpos = 469
                mx = 180
                mx += hieght
            ElseIf (Label15.Text = "2" And Me.Label4.Text = "5") Then
                xpos = 580
                mx = 180
                mx += hieght

            ElseIf (Label15.Text = "2" And Me.Label4.Text = "6") Then
                xpos = 695
                mx = 180
                mx += hieght

            ElseIf (Label15.Text = "3" And Me.Label4.Text = "0") Then
                xpos = 5
                mx = 260
                mx += hieght
            ElseIf (Label15.Text = "3" And Me.Label4.Text = "1") Then
                xpos = 120
                mx = 260
                mx += hieght
            ElseIf (Label15.Text = "3" And Me.Label4.Text = "2") Then
                xpos = 238
                mx = 260
                mx += hieght
            ElseIf (Label15.Text = "3" And Me.Label4.Text = "3") Then
                xpos = 360
                mx = 260
                mx += hieght
            ElseIf (Label15.Text = "3" And Me.Label4.Text = "4") Then
                xpos = 469
                mx = 260
                mx += hieght

            ElseIf (Label15.Text = "3" And Me.Label4.Text = "5") Then
                xpos = 580
                mx = 260
                mx += hieght
            ElseIf (Label15.Text = "3" And Me.Label4.Text = "6") Then
                xpos = 695
                mx = 260
                mx += hieght

            ElseIf (Label15.Text = "4" And Me.Label4.Text = "0") Then
                xpos = 5
                mx = 340
                mx += hieght
            ElseIf (Label15.Text = "4" And Me.Label4.Text = "1") Then
                xpos = 120
                mx = 340
                mx += hieght
            ElseIf (Label15.Text = "4" And Me.Label4.Text = "2") Then
                xpos = 238
                mx = 340
                mx += hieght
            ElseIf (Label15.Text = "4" And Me.Label4.Text = "3") Then
                xpos = 360
                mx = 340
                mx += hieght
            ElseIf (Label15.Text = "4" And Me.Label4.Text = "4") Then
                xpos = 469
                mx = 340
                mx += hieght
            ElseIf (Label15.Text = "4" And Me.Label4.Text = "5") Then
                xpos = 580
                mx = 340
                mx += hieght

            ElseIf (Label15.Text = "4" And Me.Label4.Text = "6") Then
                xpos = 695
                mx = 340
                mx += hieght

            ElseIf (Label15.Text = "5" And Me.Label4.Text = "0") Then
                xpos = 5
                mx = 420
                mx += hieght
            ElseIf (Label15.Text = "5" And Me.Label4.Text = "1") Then
                xpos = 120
                mx = 420
                mx += hieght
            ElseIf (Label15.Text = "5" And Me.Label4.Text = "2") Then
                xpos = 238
                mx = 420
                mx += hieght
            ElseIf (Label15.Text = "5" And Me.Label4.Text = "3") Then
                xpos = 360
                mx = 420
                mx += hieght
            ElseIf (Label15.Text = "5" And Me.Label4.Text = "4") Then
                xpos = 469
                mx = 420
                mx += hieght
            ElseIf (Label15.Text = "5" And Me.Label4.Text = "5") Then
                xpos = 580
                mx = 420
                mx += hieght

            ElseIf (Label15.Text = "5" And Me.Label4.Text = "6") Then
                xpos = 695
                mx = 420
                mx += hieght
            End If

            ' Two entries for the same cell land on the same point unless hieght changes between
            ' the calls.
            tb.Location = New Point(xpos, mx)

            ' Because the box is added to the grid's own Controls, the location is measured from
            ' the grid's top-left corner, not the form's.
            Me.DataGridView2.Controls.Add(tb)
        End If

    End Function

End Class
