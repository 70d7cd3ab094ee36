Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' The invoice entry form: Save inserts the 21 INVOICE columns, Modify updates the row whose
''' Orderno is in Txtono, and the number box proposes the next Orderno.
''' </summary>
Public Class salesorder
    Dim db As New OleDbConnection
    Dim com As New OleDbCommand
    Dim obj As New Class3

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

    ''' <summary>Marks each empty required field red and each filled one white; True when one is empty.</summary>
    Function missing() As Boolean
        If Txtono.Text = "" Then
            Txtono.BackColor = Color.Red
        Else
            Txtono.BackColor = Color.White
        End If
        If txtaccname.Text = "" Then
            txtaccname.BackColor = Color.Red
        Else
            txtaccname.BackColor = Color.White
        End If
        If Txtono.Text = "" Or txtaccname.Text = "" Then
            MessageBox.Show("Fill in the fields marked red", "Message")
            Return True
        End If
        Return False
    End Function

    Private Sub Button_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If missing() Then Exit Sub
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            db.Open()
            com = New OleDbCommand("select count(*) from INVOICE where Orderno=?", db)
            com.Parameters.AddWithValue("@Orderno", Txtono.Text)
            If com.ExecuteScalar() > 0 Then
                MessageBox.Show("This number already exists, use a different number.", "Message")
                Txtono.Focus()
                db.Close()
                Exit Sub
            End If
            ' OLE DB binds the ? placeholders by position, in the order of the column list.
            com = New OleDbCommand("insert into INVOICE(Orderno,Accown,Accname,Acccode,Orderda,Status,Industry,Phone,Mob,Fax,Email,Website,Billadd,Billzip,Shipadd,Shipzip,Item,Unitprice,Qty,Taxrate,Subtotal) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
            com.Parameters.AddWithValue("@Orderno", Txtono.Text)
            com.Parameters.AddWithValue("@Accown", txtaccowner.Text)
            com.Parameters.AddWithValue("@Accname", txtaccname.Text)
            com.Parameters.AddWithValue("@Acccode", txtacccode.Text)
            com.Parameters.AddWithValue("@Orderda", Dateorder.Text)
            com.Parameters.AddWithValue("@Status", Cmbstatus.Text)
            com.Parameters.AddWithValue("@Industry", cmbindu.Text)
            com.Parameters.AddWithValue("@Phone", txtphone.Text)
            com.Parameters.AddWithValue("@Mob", txtmob.Text)
            com.Parameters.AddWithValue("@Fax", txtfax.Text)
            com.Parameters.AddWithValue("@Email", txtemail.Text)
            com.Parameters.AddWithValue("@Website", txtweb.Text)
            com.Parameters.AddWithValue("@Billadd", Txtbilladd.Text)
            com.Parameters.AddWithValue("@Billzip", Txtbillzip.Text)
            com.Parameters.AddWithValue("@Shipadd", Txtshipadd.Text)
            com.Parameters.AddWithValue("@Shipzip", Txtshipzip.Text)
            com.Parameters.AddWithValue("@Item", Txtitem.Text)
            com.Parameters.AddWithValue("@Unitprice", Txtupri.Text)
            com.Parameters.AddWithValue("@Qty", Txtqty.Text)
            com.Parameters.AddWithValue("@Taxrate", Txttax.Text)
            com.Parameters.AddWithValue("@Subtotal", Txttotal.Text)
            com.ExecuteNonQuery()
            db.Close()
            MessageBox.Show("Data successfully saved", "Message")
            setdata()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_modify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_modify.Click
        If missing() Then Exit Sub
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            db.Open()
            com = New OleDbCommand("UPDATE INVOICE SET Accown=?,Accname=?,Acccode=?,Orderda=?,Status=?,Industry=?,Phone=?,Mob=?,Fax=?,Email=?,Website=?,Billadd=?,Billzip=?,Shipadd=?,Shipzip=?,Item=?,Unitprice=?,Qty=?,Taxrate=?,Subtotal=? where Orderno=?", db)
            com.Parameters.AddWithValue("@Accown", txtaccowner.Text)
            com.Parameters.AddWithValue("@Accname", txtaccname.Text)
            com.Parameters.AddWithValue("@Acccode", txtacccode.Text)
            com.Parameters.AddWithValue("@Orderda", Dateorder.Text)
            com.Parameters.AddWithValue("@Status", Cmbstatus.Text)
            com.Parameters.AddWithValue("@Industry", cmbindu.Text)
            com.Parameters.AddWithValue("@Phone", txtphone.Text)
            com.Parameters.AddWithValue("@Mob", txtmob.Text)
            com.Parameters.AddWithValue("@Fax", txtfax.Text)
            com.Parameters.AddWithValue("@Email", txtemail.Text)
            com.Parameters.AddWithValue("@Website", txtweb.Text)
            com.Parameters.AddWithValue("@Billadd", Txtbilladd.Text)
            com.Parameters.AddWithValue("@Billzip", Txtbillzip.Text)
            com.Parameters.AddWithValue("@Shipadd", Txtshipadd.Text)
            com.Parameters.AddWithValue("@Shipzip", Txtshipzip.Text)
            com.Parameters.AddWithValue("@Item", Txtitem.Text)
            com.Parameters.AddWithValue("@Unitprice", Txtupri.Text)
            com.Parameters.AddWithValue("@Qty", Txtqty.Text)
            com.Parameters.AddWithValue("@Taxrate", Txttax.Text)
            com.Parameters.AddWithValue("@Subtotal", Txttotal.Text)
            com.Parameters.AddWithValue("@Orderno", Txtono.Text)
            com.ExecuteNonQuery()
            db.Close()
            MessageBox.Show("Update done", "Message")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_back.Click
        Me.Hide()
    End Sub
End Class
