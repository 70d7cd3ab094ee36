''' <summary>The users screen: it opens addnewuser, whose Back brings this screen to the front.</summary>
Public Class account_information
    Dim newuser As New addnewuser

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If newuser.IsDisposed Then newuser = New addnewuser
        newuser.MdiParent = parent_form
        newuser.Location = New Point(0, 0)
        newuser.FormBorderStyle = FormBorderStyle.None
        newuser.Show()
        newuser.BringToFront()
    End Sub
End Class
