''' <summary>
''' The opportunity entry form: Save inserts all thirteen OPPORTUNITY columns, Modify updates the
''' row whose Oppno is in txtopp, and the number box proposes the next Oppno.
''' </summary>
Public Class opportunity
    Dim obj As New Class3
    ''' <summary>The OPPORTUNITY columns, in the order of the boxes that hold them.</summary>
    Dim columns() As String = {"Oppno", "OpprTown", "OpprtName", "AccName", "Type", "LeadSo", "Quantity", "Amount", "Closedate", "Stage", "Probability", "NextStep", "Description"}

    Private Function boxes() As Control()
        Return New Control() {txtopp, txtowner, Txtoname, txtaccname, Cmbtype, Cmbleads, Txtquantity, Txtamount, Dateclose, Cmbstage, Txtprobabilty, Txtnextst, destxt}
    End Function

    Private Sub opportunity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setdata()
    End Sub

    ''' <summary>Proposes the next Oppno in txtopp.</summary>
    Sub setdata()
        Try
            txtopp.Text = obj.nextnumber("select Oppno from OPPORTUNITY order by Oppno")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If obj.missing(txtopp, Txtoname, txtaccname) Then Exit Sub
        If obj.saverow("OPPORTUNITY", columns, boxes()) Then setdata()
    End Sub

    Private Sub Button_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_modify.Click
        If obj.missing(txtopp, Txtoname, txtaccname) Then Exit Sub
        obj.updaterow("OPPORTUNITY", columns, boxes())
    End Sub

    Private Sub Button_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_back.Click
        Me.Hide()
    End Sub
End Class
