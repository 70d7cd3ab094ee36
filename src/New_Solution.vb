Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' The solution entry form: Save inserts SolutionNo, Title and Details (SOLUTION columns 0, 5 and
''' 6), Modify updates the row whose SolutionNo is in Txtsolno, and the number box proposes the
''' next SolutionNo.
''' </summary>
Public Class New_Solution
    Dim db As New OleDbConnection
    Dim com As New OleDbCommand
    Dim obj As New Class3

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

    ''' <summary>Marks each empty required field red and each filled one white; True when one is empty.</summary>
    Function missing() As Boolean
        If Txtsolno.Text = "" Then
            Txtsolno.BackColor = Color.Red
        Else
            Txtsolno.BackColor = Color.White
        End If
        If TextBox1.Text = "" Then
            TextBox1.BackColor = Color.Red
        Else
            TextBox1.BackColor = Color.White
        End If
        If Txtsolno.Text = "" Or TextBox1.Text = "" Then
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
            com = New OleDbCommand("select count(*) from SOLUTION where SolutionNo=?", db)
            com.Parameters.AddWithValue("@SolutionNo", Txtsolno.Text)
            If com.ExecuteScalar() > 0 Then
                MessageBox.Show("This number already exists, use a different number.", "Message")
                Txtsolno.Focus()
                db.Close()
                Exit Sub
            End If
            ' OLE DB binds the ? placeholders by position, in the order of the column list.
            com = New OleDbCommand("insert into SOLUTION(SolutionNo,Title,Details) values(?,?,?)", db)
            com.Parameters.AddWithValue("@SolutionNo", Txtsolno.Text)
            com.Parameters.AddWithValue("@Title", TextBox1.Text)
            com.Parameters.AddWithValue("@Details", Txtdetail.Text)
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
            com = New OleDbCommand("UPDATE SOLUTION SET Title=?,Details=? where SolutionNo=?", db)
            com.Parameters.AddWithValue("@Title", TextBox1.Text)
            com.Parameters.AddWithValue("@Details", Txtdetail.Text)
            com.Parameters.AddWithValue("@SolutionNo", Txtsolno.Text)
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
