''' <summary>
''' The invoice entry form: Save inserts the 21 INVOICE columns, Modify updates the row whose
''' Orderno is in Txtono, and the number box proposes the next Orderno.
''' </summary>
Public Class salesorder
    Dim obj As New Class3
    ''' <summary>The INVOICE columns, in the order of the boxes that hold them.</summary>
    Dim columns() As String = {"Orderno", "Accown", "Accname", "Acccode", "Orderda", "Status", "Industry", "Phone", "Mob", "Fax", "Email", "Website", "Billadd", "Billzip", "Shipadd", "Shipzip", "Item", "Unitprice", "Qty", "Taxrate", "Subtotal"}

    Private Function boxes() As Control()
        Return New Control() {Txtono, txtaccowner, txtaccname, txtacccode, Dateorder, Cmbstatus, cmbindu, txtphone, txtmob, txtfax, txtemail, txtweb, Txtbilladd, Txtbillzip, Txtshipadd, Txtshipzip, Txtitem, Txtupri, Txtqty, Txttax, Txttotal}
    End Function

    Private Sub salesorder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setdata()
    End Sub

    ''' <summary>Proposes the next Orderno in Txtono.</summary>
    Sub setdata()
        Try
            Txtono.Text = obj.nextnumber("select Orderno from INVOICE order by Orderno")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If obj.missing(Txtono, txtaccname) Then Exit Sub
        If obj.saverow("INVOICE", columns, boxes()) Then setdata()
    End Sub

    Private Sub Button_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_modify.Click
        If obj.missing(Txtono, txtaccname) Then Exit Sub
        obj.updaterow("INVOICE", columns, boxes())
    End Sub

    Private Sub Button_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_back.Click
        Me.Hide()
    End Sub
End Class
