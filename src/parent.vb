''' <summary>
''' The MDI container of every screen. Each screen sits at its top left corner, where the launch
''' code puts it; Mono would otherwise cascade a form that becomes a child after it is shown.
''' </summary>
Public Class parent
    Dim restacking As New HashSet(Of Control)

    Private Sub parent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each area As MdiClient In Controls.OfType(Of MdiClient)()
            AddHandler area.ControlAdded, Sub(s, added)
                                              ' Mono grows a screen each time its border is set, here and when it is shown
                                              ' again: it is given back the size its opener gave it, or its client area if it
                                              ' had no window yet, as Windows Forms keeps them.
                                              Dim screen As Control = added.Control
                                              Dim given As Size = If(screen.IsHandleCreated, screen.Size, screen.ClientSize)
                                              AddHandler screen.VisibleChanged, Sub() If screen.Visible Then BeginInvoke(New MethodInvoker(Sub() screen.Size = given))
                                              AddHandler screen.EnabledChanged, AddressOf regain
                                              BeginInvoke(New MethodInvoker(Sub()
                                                                                screen.Location = New Point(0, 0)
                                                                                screen.Size = given
                                                                                keeporder(screen)
                                                                                refocus(screen)
                                                                            End Sub))
                                          End Sub
        Next
    End Sub

    ''' <summary>
    ''' A message box disables every screen while it is open. Mono gives the keyboard focus back to
    ''' no window when it closes, and a click then moves it nowhere; Windows gives it back to the
    ''' focused control of the screen in front, and so does this.
    ''' </summary>
    Private Sub regain(ByVal sender As Object, ByVal e As EventArgs)
        If sender.Enabled AndAlso sender Is ActiveMdiChild AndAlso sender.ActiveControl IsNot Nothing Then BeginInvoke(New MethodInvoker(Sub() sender.ActiveControl.Focus()))
    End Sub

    ''' <summary>
    ''' A screen that becomes a child after it is shown gets new windows, but Mono keeps the focus on
    ''' the old window of its focused control, so no key reaches it. That control is told it lost
    ''' the focus and is focused again.
    ''' </summary>
    Private Sub refocus(ByVal screen As Form)
        Dim box As Control = screen.ActiveControl
        If box Is Nothing OrElse Not box.Focused Then Exit Sub
        box.WindowTarget.OnMessage(Message.Create(box.Handle, &H8, IntPtr.Zero, IntPtr.Zero)) ' WM_KILLFOCUS
        box.Focus()
    End Sub

    ''' <summary>
    ''' Stacks every control of a screen in its designer order, and watches them: Mono stacks a
    ''' control that is shown after the screen beneath its siblings, where Windows Forms keeps the
    ''' designer's order.
    ''' </summary>
    Private Sub keeporder(ByVal box As Control)
        For Each child As Control In box.Controls
            RemoveHandler child.VisibleChanged, AddressOf restack
            AddHandler child.VisibleChanged, AddressOf restack
            keeporder(child)
        Next
        stack(box)
    End Sub

    ''' <summary>Stacks a control's children in their Controls order again, the first on top.</summary>
    Private Sub stack(ByVal box As Control)
        For Each child As Control In box.Controls.Cast(Of Control)().Reverse().ToList()
            child.BringToFront()
        Next
    End Sub

    ''' <summary>Restacks the siblings of a control that was just shown, once the screen is idle.</summary>
    Private Sub restack(ByVal sender As Object, ByVal e As EventArgs)
        Dim box As Control = sender.Parent
        If Not sender.Visible OrElse box Is Nothing OrElse Not restacking.Add(box) Then Exit Sub
        BeginInvoke(New MethodInvoker(Sub()
                                          restacking.Remove(box)
                                          stack(box)
                                      End Sub))
    End Sub
End Class
