' Stand-in for the Microsoft Jet 4.0 OLE DB provider (System.Data.OleDb), which Mono does not
' implement and which needs the Windows-only Access engine. Compiled into the program, these types
' take the place of System.Data's and hand the SQL on to SQLite through Mono.Data.Sqlite: the file
' named by "Data Source=" is opened as an SQLite database, "?" placeholders are bound by position,
' and the Jet form "delete * from" is accepted.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private text As String = ""
        Friend inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            text = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return text
            End Get
            Set(ByVal value As String)
                text = value
            End Set
        End Property

        ''' <summary>The file after "Data Source=", "\" read as "/", its name matched without regard to case.</summary>
        Friend Function FilePath() As String
            Dim m = Regex.Match(text, "Data Source=([^;]*)", RegexOptions.IgnoreCase)
            Dim path As String = m.Groups(1).Value.Trim().Replace("\"c, "/"c)
            Dim folder As String = IO.Path.GetDirectoryName(path)
            If Not IO.File.Exists(path) AndAlso IO.Directory.Exists(folder) Then
                For Each candidate In IO.Directory.GetFiles(folder)
                    If String.Equals(IO.Path.GetFileName(candidate), IO.Path.GetFileName(path), StringComparison.OrdinalIgnoreCase) Then Return candidate
                Next
            End If
            Return path
        End Function

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            inner = New SqliteConnection("Data Source=" & FilePath() & ";Version=3;Journal Mode=WAL;Default Timeout=10;")
            inner.Open()
            Using pragma = inner.CreateCommand()
                pragma.CommandText = "PRAGMA journal_mode=WAL; PRAGMA busy_timeout=10000;"
                pragma.ExecuteNonQuery()
            End Using
        End Sub

        Public Overrides Sub Close()
            If inner IsNot Nothing Then inner.Close()
            inner = Nothing
        End Sub

        Public Sub ResetState()
            If inner IsNot Nothing AndAlso inner.State <> ConnectionState.Open Then Close()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(inner Is Nothing, ConnectionState.Closed, inner.State)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return FilePath()
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return inner.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly values As New OleDbParameterCollection
        Private conn As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            conn = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As OleDbConnection
            Get
                Return conn
            End Get
            Set(ByVal value As OleDbConnection)
                conn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return conn
            End Get
            Set(ByVal value As DbConnection)
                conn = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return values
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return values
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ''' <summary>As in the provider, a disposed command lets go of its parameters, text and connection.</summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                values.Clear()
                CommandText = ""
                conn = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The SQLite command for this text: Jet's "delete *" dropped, each "?" bound by position.</summary>
        Private Function ToSqlite() As SqliteCommand
            If conn Is Nothing OrElse conn.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is Closed.")
            Dim sql As String = Regex.Replace(CommandText, "^(\s*delete)\s*\*\s*(from\b)", "$1 $2", RegexOptions.IgnoreCase)
            Dim n As Integer = 0
            sql = Regex.Replace(sql, "'[^']*'|""[^""]*""|\?", Function(m) If(m.Value = "?", "@p" & Threading.Interlocked.Increment(n), m.Value))
            Dim result As New SqliteCommand(sql, conn.inner)
            result.CommandTimeout = CommandTimeout
            For i As Integer = 0 To values.Count - 1
                Dim v As Object = values(i).Value
                result.Parameters.Add(New SqliteParameter("@p" & (i + 1), If(v Is Nothing, DBNull.Value, v)))
            Next
            Return result
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    ''' <summary>Parameters in the order they are added; names are kept but play no part in binding.</summary>
    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly list As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            list.Add(p)
            Return p
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, ByVal size As Integer) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Size = size}
            list.Add(p)
            Return p
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return list(index)
            End Get
            Set(ByVal value As OleDbParameter)
                list(index) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            list.Add(CType(value, OleDbParameter))
            Return list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            list.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return list.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return list.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return list(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return list(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return list.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return list.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            list.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            list.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            list.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            list(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            list(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return list
            End Get
        End Property
    End Class

    ''' <summary>A forward-only reader over the SQLite results.</summary>
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly inner As DbDataReader

        Friend Sub New(ByVal reader As DbDataReader)
            inner = reader
        End Sub

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return inner(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return inner(name)
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return inner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return inner.RecordsAffected
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return inner.NextResult()
        End Function

        Public Overrides Sub Close()
            inner.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return inner.GetSchemaTable()
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return inner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return inner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return inner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return inner.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return inner.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return inner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return inner.GetEnumerator()
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return inner.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return inner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return inner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return inner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return inner.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return inner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return inner.GetOrdinal(name)
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return inner.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return inner.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return inner.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return inner.IsDBNull(ordinal)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
        Implements IDbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
        Public Shadows Property InsertCommand As OleDbCommand
        Public Shadows Property UpdateCommand As OleDbCommand
        Public Shadows Property DeleteCommand As OleDbCommand
        Friend Event RowUpdatingRaised As Action(Of RowUpdatingEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Private Property IDbSelectCommand As IDbCommand Implements IDbDataAdapter.SelectCommand
            Get
                Return SelectCommand
            End Get
            Set(ByVal value As IDbCommand)
                SelectCommand = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbInsertCommand As IDbCommand Implements IDbDataAdapter.InsertCommand
            Get
                Return InsertCommand
            End Get
            Set(ByVal value As IDbCommand)
                InsertCommand = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbUpdateCommand As IDbCommand Implements IDbDataAdapter.UpdateCommand
            Get
                Return UpdateCommand
            End Get
            Set(ByVal value As IDbCommand)
                UpdateCommand = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDeleteCommand As IDbCommand Implements IDbDataAdapter.DeleteCommand
            Get
                Return DeleteCommand
            End Get
            Set(ByVal value As IDbCommand)
                DeleteCommand = CType(value, OleDbCommand)
            End Set
        End Property

        Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
            RaiseEvent RowUpdatingRaised(value)
        End Sub
    End Class

    ''' <summary>Gives its adapter the insert, update and delete commands for the adapter's select.</summary>
    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            DataAdapter = adapter
        End Sub

        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub

        Protected Overloads Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "@p" & parameterOrdinal
        End Function

        Protected Overloads Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
            Dim oleAdapter = CType(adapter, OleDbDataAdapter)
            If oleAdapter Is DataAdapter Then
                RemoveHandler oleAdapter.RowUpdatingRaised, AddressOf RowUpdatingHandler
            Else
                AddHandler oleAdapter.RowUpdatingRaised, AddressOf RowUpdatingHandler
            End If
        End Sub
    End Class

End Namespace
