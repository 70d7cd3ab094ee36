' Runs database work against the Jet file welvibex.mdb in the working directory, and offers
' helpers for the forms' text boxes. The three check methods read the first row of login2 through
' the shared field db. The other database methods each declare a local connection with the same
' path and close it in Finally or at the end. Results come back as flags, affected-row counts,
' adapters, tables or the shared DataSet ds1. returndataset, load1 and returngrid all reset and
' refill ds1, so only the latest of those results is current. Most database methods catch
' failures, show the message and fall back to their type's default, or to True in the check
' methods.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class Class3
    Dim con As New SqlConnection
    Dim dst As New DataSet
    ''' <summary>
    ''' Shared by checkuser, checkpwd and checkeid, which open it only when it is closed. The other
    ''' methods declare a local db with the same connection string that hides this field.
    ''' </summary>
    Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
    Dim dbserver As New SqlConnection(Connection.ConnectionStr)
    Dim da1 As New OleDbDataAdapter
    ''' <summary>
    ''' Holds the rows of the latest returndataset, load1 or returngrid call in its table "data",
    ''' and each of those calls resets it first.
    ''' </summary>
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet
    Dim da3 As New OleDbDataAdapter
    Dim ds3 As New DataSet
    Dim da5 As New OleDbDataAdapter
    Dim ds5 As New DataSet
    Dim com1 As New OleDbCommand
    ''' <summary>
    ''' Reused by delete and deleteall, which set its text and connection on each call. delete also
    ''' adds a parameter to it and disposes it afterwards.
    ''' </summary>
    Dim com As New OleDbCommand
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim str_password As String
    Dim no As Integer
    ''' <summary>
    ''' Replaced by load1, which attaches it to the adapter that load1 returns.
    ''' </summary>
    Dim bld As New OleDbCommandBuilder
    Dim adp As New OleDbDataAdapter
    Dim int As Integer = 0
    Dim txt As New TextBox()
    Dim globalgrid As New DataGridView

    Public Function checkuser(ByVal user_name As String) As Boolean
        Try

            Dim cmd1 As New OleDbCommand
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim dbuser As String
            ' With no WHERE clause, ExecuteScalar returns the UserName of the first row only, so
            ' the check compares user_name with that one stored name.
            cmd1 = New OleDbCommand("Select UserName from login2", db)
            dbuser = ""
            dbuser = CType((cmd1.ExecuteScalar), String)
            ' If login2 is empty, dbuser is Nothing and TrimEnd throws. The Catch shows the
            ' message and the function returns True.
            dbuser = dbuser.TrimEnd()
            ' True means the name does not match. For example, a stored "admin   " is trimmed to
            ' "admin", so "admin" gives False and "guest" gives True, while user_name itself is
            ' not trimmed.
            If dbuser <> user_name Then
                checkuser = True
            Else
                checkuser = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            checkuser = True
        Finally
            con.Close()
        End Try
    End Function

    Public Function checkpwd(ByVal user_name As String, ByVal user_pass As String) As Boolean
        Try

            Dim cmd1 As New OleDbCommand
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim dbuser As String
            ' As in checkuser, only the Pass of the first row of login2 is read.
            cmd1 = New OleDbCommand("Select Pass from login2", db)
            dbuser = ""
            dbuser = CType((cmd1.ExecuteScalar), String)
            dbuser = dbuser.TrimEnd()
            ' True means the password does not match. An empty table behaves as in checkuser and
            ' returns True.
            If dbuser <> user_pass Then
                checkpwd = True
            Else
                checkpwd = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            checkpwd = True
        Finally
            con.Close()
        End Try
    End Function

    Public Function checkeid(ByVal user_eid As String, ByVal user_name As String) As Boolean
        Try

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim cmd1 As New OleDbCommand
            ' user_name is used as the LIKE pattern, so the query reads the emailid of the first
            ' row whose name matches it. A null name becomes an empty pattern.
            cmd1 = New OleDbCommand("Select emailid from login2 where UserName like ?", db)
            cmd1.Parameters.AddWithValue("@UserName", If(user_name, ""))
            Dim dbuser As String
            dbuser = ""
            ' When no name matches, ExecuteScalar gives Nothing and TrimEnd throws. The Catch then
            ' returns True after the message, the same result as a wrong address.
            dbuser = CType((cmd1.ExecuteScalar), String)
            dbuser = dbuser.TrimEnd()
            If dbuser <> user_eid Then
                checkeid = True
            Else
                checkeid = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            checkeid = True
        Finally
            con.Close()
        End Try
    End Function

    Public Function insertdata(ByVal sql As String) As Boolean
        ' This local connection hides the field db, so each call opens and closes its own.
        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim com As New OleDbCommand
            com.Connection = db
            com.CommandText = sql
            com.CommandType = CommandType.Text
            ' no is the affected-row count, and only exactly one row gives True, so an UPDATE that
            ' touches two rows, or none, returns False. After an exception nothing is assigned and
            ' the function returns False.
            no = com.ExecuteNonQuery()
            If no = 1 Then
                insertdata = True
            Else
                insertdata = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The connection is closed whether or not the statement throws.
            db.Close()
        End Try

    End Function

    Public Function returndataset(ByVal sql As String) As DataSet

        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Dim da As New OleDbDataAdapter(sql, db)
        Dim bld As New OleDbCommandBuilder(da)
        Dim com As New OleDbCommand
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If

        bld.QuotePrefix = "["
        bld.QuoteSuffix = "]"
        com.Connection = db
        com.CommandText = sql
        ' The adapter's select command is swapped for com, which carries the same sql on the
        ' connection already opened above.
        da.SelectCommand = com
        ' ds1 is shared by the class. Every call resets and refills the same DataSet, so a DataSet
        ' returned earlier shows the newest results, with only the newest query's columns.
        ds1.Reset()
        da.Fill(ds1, "data")
        db.Close()

        Return ds1
    End Function

    Public Function load1(ByVal sql As String) As OleDbDataAdapter
        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Dim da As New OleDbDataAdapter(sql, db)
        ' The builder is kept in the field bld and stays attached to the returned adapter, so any
        ' insert, update or delete commands it generates quote names in brackets.
        bld = New OleDbCommandBuilder(da)
        Dim com As New OleDbCommand
        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            bld.QuotePrefix = "["
            bld.QuoteSuffix = "]"

            com.Connection = db
            com.CommandText = sql
            da.SelectCommand = com
            ds1.Reset()
            da.Fill(ds1, "data")
            ' The adapter is returned only when the query yields rows. An empty result shows "No
            ' Data Exist" and, like an exception, returns Nothing.
            If ds1.Tables("data").Rows.Count > 0 Then
                Return da
            Else
                MsgBox("No Data Exist")
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        Finally
            db.Close()
        End Try
    End Function

    Public Function delete(ByVal sql As String, ByVal k As Int32) As Int32
        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Try
            Dim no As Integer = Nothing
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' sql must hold one ? placeholder, which OLE DB fills by position with k.
            com.Parameters.Add("@p1", OleDbType.Numeric, 32265).Value = k
            com.CommandText = sql
            com.Connection = db
            com.CommandType = CommandType.Text
            ' Returns 1 only when exactly one row is deleted, while zero or several rows, or an
            ' exception, give 0.
            no = com.ExecuteNonQuery()
            If no = 1 Then
                Return no
            Else
                Return 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Here db is the connection opened by this call.
            db.Close()
            com.Dispose()
        End Try
    End Function

    Public Function returngrid(ByVal sql As String) As DataTable
        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Dim da As New OleDbDataAdapter(sql, db)
        Dim bld As New OleDbCommandBuilder(da)
        Dim com As New OleDbCommand
        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If

            bld.QuotePrefix = "["
            bld.QuoteSuffix = "]"
            com.Connection = db
            com.CommandText = sql
            da.SelectCommand = com
            ds1.Reset()
            da.Fill(ds1, "data")
            ' The returned table is the "data" table of the shared ds1. An empty result or an
            ' exception returns Nothing after a message.
            If ds1.Tables("data").Rows.Count > 0 Then
                Return ds1.Tables("data")
            Else
                MsgBox("No Data Exist")
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        Finally
            db.Close()
        End Try
    End Function

    Public Function numericonly(ByVal key As String) As Boolean
        ' key is a character code as text, which VB converts to a number for the comparisons. So
        ' "53" (the digit 5) and "8" (backspace) give False, meaning the key is allowed, and "65"
        ' gives True. Text that is not a number throws.
        If ((key >= 48 And key <= 57) Or key = 8) Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Function deleteall(ByVal sql As String) As Int32
        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Try
            Dim no As Integer = Nothing
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' Unlike delete, no parameter is added here, so sql must be complete.
            com.CommandText = sql
            com.Connection = db
            com.CommandType = CommandType.Text
            no = com.ExecuteNonQuery()
            ' Only a count above one is returned: five deleted rows give 5, but a single deleted
            ' row gives 0, the same as none or an exception.
            If no > 1 Then
                Return no
            Else
                Return 0
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>
    ''' The number to propose for a new row: the first column of the last row that sql returns, plus
    ''' one, or 1 when it returns none.
    ''' </summary>
    Public Function nextnumber(ByVal sql As String) As String
        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(sql, db)
        ' Fill opens and closes the connection itself.
        da.Fill(ds)
        Dim z As Integer = ds.Tables(0).Rows.Count
        If z = 0 Then
            Return "1"
        End If
        ' The last row in the order sql returns is used, not the largest value, so the result
        ' depends on that order. A last value of 41 gives "42".
        Return (Integer.Parse(ds.Tables(0).Rows(z - 1).Item(0)) + 1).ToString
    End Function

    ''' <summary>
    ''' Marks each empty box red and each filled one white. True, after a message, when one is
    ''' empty.
    ''' </summary>
    Public Function missing(ByVal ParamArray boxes() As Control) As Boolean
        For Each box As Control In boxes
            ' Every box is recoloured on each call, so a box filled since the last check turns
            ' white again. With three boxes and the second empty, only that one turns red and the
            ' method returns True.
            box.BackColor = If(box.Text = "", Color.Red, Color.White)
        Next
        If boxes.Any(Function(box) box.Text = "") Then
            MessageBox.Show("Fill in the fields marked red", "Message")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Inserts the boxes' texts into the columns of table, in order, unless a row already has the
    ''' first box's value in the first column. True when the row was saved.
    ''' </summary>
    Public Function saverow(ByVal table As String, ByVal columns() As String, ByVal boxes() As Control) As Boolean
        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Try
            db.Open()
            ' Table and column names go into the SQL text as given, and only the values are
            ' parameters. Only the first column is checked for a duplicate.
            Dim cmd As New OleDbCommand("select count(*) from " & table & " where " & columns(0) & "=?", db)
            cmd.Parameters.AddWithValue("@" & columns(0), boxes(0).Text)
            If cmd.ExecuteScalar() > 0 Then
                MessageBox.Show("This number already exists, use a different number.", "Message")
                boxes(0).Focus()
                Return False
            End If
            ' OLE DB binds the ? placeholders by position, in the order of the column list.
            cmd = New OleDbCommand("insert into " & table & "(" & String.Join(",", columns) & ") values(" & String.Join(",", columns.Select(Function(c) "?")) & ")", db)
            For i As Integer = 0 To columns.Length - 1
                cmd.Parameters.AddWithValue("@" & columns(i), boxes(i).Text)
            Next
            cmd.ExecuteNonQuery()
            MessageBox.Show("Data successfully saved", "Message")
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>Writes the boxes' texts into the row of table whose first column holds the first box's value.</summary>
    Public Sub updaterow(ByVal table As String, ByVal columns() As String, ByVal boxes() As Control)
        Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Try
            db.Open()
            ' For columns no, name and rate this builds "UPDATE t SET name=?,rate=? where no=?".
            ' The first column's value is therefore bound last, to match the final placeholder.
            Dim cmd As New OleDbCommand("UPDATE " & table & " SET " & String.Join(",", columns.Skip(1).Select(Function(c) c & "=?")) & " where " & columns(0) & "=?", db)
            For i As Integer = 1 To columns.Length - 1
                cmd.Parameters.AddWithValue("@" & columns(i), boxes(i).Text)
            Next
            cmd.Parameters.AddWithValue("@" & columns(0), boxes(0).Text)
            ' ExecuteNonQuery returns the changed-row count, and zero means no row holds the first
            ' box's value.
            tellupdate(cmd.ExecuteNonQuery(), "No saved row has this number.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>
    ''' After an update that changed the given number of rows: "Update done", or when none changed,
    ''' missing (that no saved row has the number) and a prompt to save first.
    ''' </summary>
    Public Sub tellupdate(ByVal changed As Integer, ByVal missing As String)
        If changed > 0 Then
            MessageBox.Show("Update done", "Message")
        Else
            MessageBox.Show(missing & " Save it first.", "Message")
        End If
    End Sub

    ''' <summary>Drops all but the last three rows of table, as the Last 3 views show them.</summary>
    Public Sub lastthree(ByVal table As DataTable)
        ' Each removal shifts the rest down, so removing index 0 keeps the last three rows in
        ' order. Five rows lose the first two, and three or fewer are left as they are.
        Do While table.Rows.Count > 3
            table.Rows.RemoveAt(0)
        Loop
    End Sub

    Private Sub Class3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
