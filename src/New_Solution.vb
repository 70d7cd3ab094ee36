''' <summary>
''' The solution entry form: Save inserts SolutionNo, Title and Details (SOLUTION columns 0, 5 and
''' 6), Modify updates the row whose SolutionNo is in Txtsolno, and the number box proposes the
''' next SolutionNo.
''' </summary>
Public Class New_Solution
    Dim obj As New Class3
    ''' <summary>The SOLUTION columns, in the order of the boxes that hold them.</summary>
    Dim columns() As String = {"SolutionNo", "Title", "Details"}

    Private Function boxes() As Control()
        Return New Control() {Txtsolno, TextBox1, Txtdetail}
    End Function

    Private Sub New_Solution_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setdata()
    End Sub

    ''' <summary>Proposes the next SolutionNo in Txtsolno.</summary>
    Sub setdata()
        Try
            Txtsolno.Text = obj.nextnumber("select SolutionNo from SOLUTION order by SolutionNo")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If obj.missing(Txtsolno, TextBox1) Then Exit Sub
        If obj.saverow("SOLUTION", columns, boxes()) Then setdata()
    End Sub

    Private Sub Button_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_modify.Click
        If obj.missing(Txtsolno, TextBox1) Then Exit Sub
        obj.updaterow("SOLUTION", columns, boxes())
    End Sub

    Private Sub Button_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_back.Click
        Me.Hide()
    End Sub
End Class
