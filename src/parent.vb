''' <summary>
''' The MDI container of every screen. Each screen sits at its top left corner, where the launch
''' code puts it; Mono would otherwise cascade a form that becomes a child after it is shown.
''' </summary>
Public Class parent
    Private Sub parent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each area As MdiClient In Controls.OfType(Of MdiClient)()
            AddHandler area.ControlAdded, Sub(s, added) BeginInvoke(New MethodInvoker(Sub() added.Control.Location = New Point(0, 0)))
        Next
    End Sub
End Class
