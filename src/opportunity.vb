Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' The opportunity entry form: Save inserts all thirteen OPPORTUNITY columns, Modify updates the
''' row whose Oppno is in txtopp, and the number box proposes the next Oppno.
''' </summary>
Public Class opportunity
    Dim db As New OleDbConnection
    Dim com As New OleDbCommand
    Dim obj As New Class3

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

    ''' <summary>Marks each empty required field red and each filled one white; True when one is empty.</summary>
    Function missing() As Boolean
        If txtopp.Text = "" Then
            txtopp.BackColor = Color.Red
        Else
            txtopp.BackColor = Color.White
        End If
        If Txtoname.Text = "" Then
            Txtoname.BackColor = Color.Red
        Else
            Txtoname.BackColor = Color.White
        End If
        If txtaccname.Text = "" Then
            txtaccname.BackColor = Color.Red
        Else
            txtaccname.BackColor = Color.White
        End If
        If txtopp.Text = "" Or Txtoname.Text = "" Or txtaccname.Text = "" Then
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
            com = New OleDbCommand("select count(*) from OPPORTUNITY where Oppno=?", db)
            com.Parameters.AddWithValue("@Oppno", txtopp.Text)
            If com.ExecuteScalar() > 0 Then
                MessageBox.Show("This number already exists, use a different number.", "Message")
                txtopp.Focus()
                db.Close()
                Exit Sub
            End If
            ' OLE DB binds the ? placeholders by position, in the order of the column list.
            com = New OleDbCommand("insert into OPPORTUNITY(Oppno,OpprTown,OpprtName,AccName,Type,LeadSo,Quantity,Amount,Closedate,Stage,Probability,NextStep,Description) values(?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
            com.Parameters.AddWithValue("@Oppno", txtopp.Text)
            com.Parameters.AddWithValue("@OpprTown", txtowner.Text)
            com.Parameters.AddWithValue("@OpprtName", Txtoname.Text)
            com.Parameters.AddWithValue("@AccName", txtaccname.Text)
            com.Parameters.AddWithValue("@Type", Cmbtype.Text)
            com.Parameters.AddWithValue("@LeadSo", Cmbleads.Text)
            com.Parameters.AddWithValue("@Quantity", Txtquantity.Text)
            com.Parameters.AddWithValue("@Amount", Txtamount.Text)
            com.Parameters.AddWithValue("@Closedate", Dateclose.Text)
            com.Parameters.AddWithValue("@Stage", Cmbstage.Text)
            com.Parameters.AddWithValue("@Probability", Txtprobabilty.Text)
            com.Parameters.AddWithValue("@NextStep", Txtnextst.Text)
            com.Parameters.AddWithValue("@Description", destxt.Text)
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
            com = New OleDbCommand("UPDATE OPPORTUNITY SET OpprTown=?,OpprtName=?,AccName=?,Type=?,LeadSo=?,Quantity=?,Amount=?,Closedate=?,Stage=?,Probability=?,NextStep=?,Description=? where Oppno=?", db)
            com.Parameters.AddWithValue("@OpprTown", txtowner.Text)
            com.Parameters.AddWithValue("@OpprtName", Txtoname.Text)
            com.Parameters.AddWithValue("@AccName", txtaccname.Text)
            com.Parameters.AddWithValue("@Type", Cmbtype.Text)
            com.Parameters.AddWithValue("@LeadSo", Cmbleads.Text)
            com.Parameters.AddWithValue("@Quantity", Txtquantity.Text)
            com.Parameters.AddWithValue("@Amount", Txtamount.Text)
            com.Parameters.AddWithValue("@Closedate", Dateclose.Text)
            com.Parameters.AddWithValue("@Stage", Cmbstage.Text)
            com.Parameters.AddWithValue("@Probability", Txtprobabilty.Text)
            com.Parameters.AddWithValue("@NextStep", Txtnextst.Text)
            com.Parameters.AddWithValue("@Description", destxt.Text)
            com.Parameters.AddWithValue("@Oppno", txtopp.Text)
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
