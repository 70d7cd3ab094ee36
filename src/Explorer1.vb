''' <summary>
''' Shows local HTML help pages in an embedded browser, driven by a tree of topics. On load the
''' browser opens a start page. Each tree selection is matched by the node's text to a page or an
''' anchor inside a shared page. On closing, two other forms are raised so the user returns to them.
''' The menu handlers open the application-exit path, file dialogs and view choices.
''' </summary>
Public Class Explorer1
    
    Private Sub Explorer1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' main_form is raised first and parent_form second, so parent_form ends up on top of both.
        main_form.BringToFront()
        parent_form.BringToFront()
    End Sub

    Private Sub Explorer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The second argument False keeps the page inside this form's browser control instead of
        ' opening a new window.
        WebBrowser1.Navigate("C:\Program Files\ZoomSales\maim.htm", False)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Application.Exit ends the whole application and closes every open form, not only this
        ' explorer window.
        Application.[Exit]()
    End Sub
    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The Folders menu item and the Folders toolbar button both call this routine, so a change
    ''' here affects both controls the same way.
    ''' </summary>
    Private Sub ToggleFoldersVisible()
    End Sub

    Private Sub FoldersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToggleFoldersVisible()
    End Sub

    Private Sub FoldersToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ToggleFoldersVisible()
    End Sub

    ''' <summary>
    ''' For the five listed View values nothing happens. Any other value raises Debug.Fail in debug
    ''' builds and resets the local parameter to Details.
    ''' </summary>
    Private Sub SetView(ByVal View As System.Windows.Forms.View)
        Dim oCheckedMenuItem As ToolStripMenuItem = Nothing

        Select Case View
            Case System.Windows.Forms.View.Details
            Case System.Windows.Forms.View.LargeIcon
            Case System.Windows.Forms.View.List
            Case System.Windows.Forms.View.SmallIcon
            Case System.Windows.Forms.View.Tile
            Case Else
                Debug.Fail("Unexpected View")
                View = System.Windows.Forms.View.Details
        End Select
    End Sub

    Private Sub ListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetView(View.List)
    End Sub

    Private Sub DetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetView(View.Details)
    End Sub

    Private Sub LargeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetView(View.LargeIcon)
    End Sub

    Private Sub SmallIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetView(View.SmallIcon)
    End Sub

    Private Sub TileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetView(View.Tile)
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sFile As String

        ' Opens a modal picker owned by this form, starting in the user's Documents folder and
        ' limited to .txt files. The dialog's result is not checked before FileName is read.
        Dim oDialog As New OpenFileDialog()
        oDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        oDialog.Filter = "Text Files (*.txt)|*.txt"
        oDialog.ShowDialog(Me)
        
        sFile = oDialog.FileName
        
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sFile As String

        ' Works the same way as the Open handler, but uses a save dialog and the same .txt filter.
        Dim oDialog As New SaveFileDialog()
        oDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        oDialog.Filter = "Text Files (*.txt)|*.txt"
        oDialog.ShowDialog(Me)
        sFile = oDialog.FileName
        
    End Sub

    ''' <summary>
    ''' Topics are chosen by exact match on the node's displayed text, so renaming a node in the
    ''' tree breaks its link here. Two nodes with the same text open the same page. Text that
    ''' matches no branch leaves the current page as it is.
    ''' </summary>
    Private Sub TreeView_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect
        If TreeView.SelectedNode.Text = "S/W" Then
            ' "S/W" is the only topic with a page of its own. Most other topics jump to an anchor
            ' in one shared button page. For example, "Print" opens that page at #print.
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\req.htm", False)
        ElseIf TreeView.SelectedNode.Text = "Button" Then
            ' The "Button" node opens nothing, so the browser keeps showing the page that was
            ' already open.
            Exit Sub
        ElseIf TreeView.SelectedNode.Text = "Add" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#add", False)
        ElseIf TreeView.SelectedNode.Text = "Help" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#help", False)
        ElseIf TreeView.SelectedNode.Text = "Update" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#update", False)
        ElseIf TreeView.SelectedNode.Text = "Print" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#print", False)
        ElseIf TreeView.SelectedNode.Text = "Reports" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#reports", False)
        ElseIf TreeView.SelectedNode.Text = "Create Fast" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#fast", False)
        ElseIf TreeView.SelectedNode.Text = "Creating Records" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#create", False)
        ElseIf TreeView.SelectedNode.Text = "Lead Import Wizard" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#lead", False)
        ElseIf TreeView.SelectedNode.Text = "View" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#view", False)
        ElseIf TreeView.SelectedNode.Text = "Search" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#search", False)
        ElseIf TreeView.SelectedNode.Text = "Save" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#save", False)
        ElseIf TreeView.SelectedNode.Text = "Logout" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#logout", False)
        ElseIf TreeView.SelectedNode.Text = "Export" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#export", False)
        ElseIf TreeView.SelectedNode.Text = "Outlook" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#outlook", False)
        ElseIf TreeView.SelectedNode.Text = "About" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#about", False)
        ElseIf TreeView.SelectedNode.Text = "License" Then
            WebBrowser1.Navigate("C:\Program Files\ZoomSales\button.htm#license", False)
        End If
    End Sub

    Private ChangingSelectedNode As Boolean
End Class
