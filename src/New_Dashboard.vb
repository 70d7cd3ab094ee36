' Edits records of the dashboard table in a local Access database through a form. On load, the
' table is read into the shared dataset ds1 through the shared adapter adp. The title column of
' each row is listed in ComboBox3. When the change button is clicked, the selected row is
' overwritten with the text box values and written back through the same adapter. Saving only
' works after the load has filled ds1 and set up adp.
Imports System.Data.sqlclient
Imports System.Data.OleDb

Public Class New_Dashboard
    Dim db As New OleDbConnection
    Dim dbserver As New SqlConnection
    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet
    Dim da3 As New OleDbDataAdapter
    Dim ds3 As New DataSet
    Dim da5 As New OleDbDataAdapter
    Dim ds5 As New DataSet
    Dim com1 As New OleDbCommand
    Dim com As New OleDbCommand
    Dim count1 As Integer

    Dim trial_ver As Boolean
    Dim str_password As String
    Dim str As String
    Dim obj As New Class3
    Dim yes As Boolean

    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim adp As New OleDb.OleDbDataAdapter
    Dim j As New Integer
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The database file is looked for in the process's current working directory, which
            ' can differ from the folder the executable is in.
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            adp = New OleDbDataAdapter("select * from dashboard", db)
            ' The builder gives adp the UPDATE command that Button_change_Click needs. The bracket
            ' quoting lets table and column names that contain spaces or are reserved words still
            ' work.
            Dim bld As New OleDbCommandBuilder(adp)
            bld.QuotePrefix = "["
            bld.QuoteSuffix = "]"
            ds1.Clear()
            ' If the connection is closed, Fill opens it and then closes it again, so no explicit
            ' Open is needed here.
            adp.Fill(ds1, "data")
            ComboBox3.Items.Clear()
            ' Items are added in row order, so a combo index equals a row index in ds1.
            ' Button_change_Click depends on this match.
            For Each row As DataRow In ds1.Tables("data").Rows
                ComboBox3.Items.Add(row.Item(1).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click





    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()

    End Sub

    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        Try
            ' With nothing selected the index is -1, so Rows(-1) throws. The catch below shows the
            ' error and nothing is saved.
            Dim rowu As Integer = ComboBox3.SelectedIndex

            ' Columns are set by position from 1 to 11, and column 0 is left unchanged. Each text
            ' box must line up with the column order returned by "select * from dashboard".
            ds1.Tables(0).Rows(rowu).Item(1) = (Txttitle.Text)
            ds1.Tables(0).Rows(rowu).Item(2) = (Txtdesc.Text)
            ds1.Tables(0).Rows(rowu).Item(3) = (Cmddashl.Text)
            ds1.Tables(0).Rows(rowu).Item(4) = (Txtruuser.Text)
            ds1.Tables(0).Rows(rowu).Item(5) = (Comfolder.Text)
            ds1.Tables(0).Rows(rowu).Item(6) = (Txttco.Text)
            ds1.Tables(0).Rows(rowu).Item(7) = (Cmdsize.Text)
            ds1.Tables(0).Rows(rowu).Item(8) = (Txtcolor.Text)
            ds1.Tables(0).Rows(rowu).Item(9) = (Cmdback.Text)
            ds1.Tables(0).Rows(rowu).Item(10) = (Txtstco.Text)
            ds1.Tables(0).Rows(rowu).Item(11) = (Txtenco.Text)
            ' The builder can only generate the UPDATE if the query returns a primary key or
            ' unique column. Without one, Update throws and the message is shown.
            adp.Update(ds1, "data")
            MessageBox.Show("Data successfully Saved", "Messege")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            db.Close()

        End Try


    End Sub
   

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
     
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        

    End Sub
End Class
