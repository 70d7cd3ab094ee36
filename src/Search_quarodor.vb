Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' The search screen: lists the rows of the chosen table in which any column contains the text in
''' TextBox1.
''' </summary>
Public Class Search_quarodor
    ''' <summary>
    ''' Each search replaces db with a new connection; the adapters open and close it themselves.
    ''' </summary>
    Dim db As New OleDbConnection
    ''' <summary>The tables in ComboBox1's order.</summary>
    Dim tables() As String = {"LEAD", "CAMPAIGN", "ACCOUNT", "CONTACT", "OPPORTUNITY", "PRODUCT", "SOLUTION", "TASK", "INVOICE", "CONTRACT"}

    Private Sub Search_quarodor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 keeps SelectedIndex from staying -1, which would make tables(...) throw.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Button_go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_go.Click
        ' Trim makes input of only spaces count as empty.
        If Trim(TextBox1.Text) = "" Then
            MessageBox.Show("Enter the text to search for", "Message")
            TextBox1.Focus()
            Exit Sub
        End If
        Try
            ' The database file is resolved against the current working directory.
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            Dim table As String = tables(ComboBox1.SelectedIndex)
            Dim columns As New DataTable
            Dim da As New OleDbDataAdapter("select * from " & table, db)
            ' FillSchema reads only the column list, which drives both the where clause and the
            ' parameters.
            da.FillSchema(columns, SchemaType.Source)
            ' One "like ?" a column, each given the text between wildcards.
            Dim cmd As New OleDbCommand("select * from " & table & " where " & String.Join(" or ", columns.Columns.Cast(Of DataColumn).Select(Function(c) "[" & c.ColumnName & "] like ?")), db)
            ' OleDb binds by position, so this loop must follow the Select's column order; columns
            ' A and B give "[A] like ? or [B] like ?" with two "%text%" values.
            For Each c As DataColumn In columns.Columns
                cmd.Parameters.AddWithValue("@" & c.ColumnName, "%" & TextBox1.Text & "%")
            Next
            Dim found As New DataTable
            da = New OleDbDataAdapter(cmd)
            da.Fill(found)
            ' Binding even an empty table clears the previous results.
            DataGridView1.DataSource = found
            If found.Rows.Count = 0 Then
                MessageBox.Show("Nothing found", "Message")
            End If
        Catch ex As Exception
            ' Any failure before binding leaves the grid showing the earlier results.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
