Imports System.Collections.Concurrent
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: one thread for every form (the program's screens live in mainModule and
''' outlast a test), a fresh database from the schema for each test, and a helper that closes the
''' program's message boxes and hands back what they said.
''' </summary>
Public Module Helpers
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "miterel-tests-" & Process.GetCurrentProcess().Id)
    Public Messages As New List(Of String)

    Private ReadOnly uiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Dim t As New Thread(Sub()
                                For Each item In work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs a test's body on the forms' thread with a fresh database as welvibex.mdb in the current directory.</summary>
    Public Sub OnFreshDatabase(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using finished As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             Fresh()
                             Messages.Clear()
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             finished.Set()
                         End Try
                     End Sub)
            If Not finished.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the test did not finish")
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Drops every table and makes them again from the schema, in one folder for the whole run.</summary>
    Private Sub Fresh()
        IO.Directory.CreateDirectory(folder)
        IO.Directory.SetCurrentDirectory(folder)
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "welvibex.mdb") & ";Version=3;Journal Mode=WAL;Default Timeout=10;")
            conn.Open()
            Dim tables As New List(Of String)
            Using cmd As New SqliteCommand("select name from sqlite_master where type='table' and name not like 'sqlite_%'", conn)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        tables.Add(r.GetString(0))
                    End While
                End Using
            End Using
            Dim script As String = String.Join("", tables.Select(Function(t) "DROP TABLE [" & t & "];")) &
                IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "welvibex.sql"))
            Using cmd As New SqliteCommand("PRAGMA busy_timeout=10000;" & script, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Rows of a query on the current database, read apart from the program.</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "welvibex.mdb") & ";Version=3;Journal Mode=WAL;Default Timeout=10;")
            conn.Open()
            Using cmd As New SqliteCommand(sql, conn)
                For Each v In values
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = v})
                Next
                Dim table As New DataTable
                Using r = cmd.ExecuteReader()
                    table.Load(r)
                End Using
                Return table
            End Using
        End Using
    End Function

    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using conn As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "welvibex.mdb") & ";Version=3;Journal Mode=WAL;Default Timeout=10;")
            conn.Open()
            Using cmd As New SqliteCommand("PRAGMA busy_timeout=10000;" & sql, conn)
                For Each v In values
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = v})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Runs an action that may show message boxes: each is closed as it opens and its text kept in
    ''' Messages, so the test goes on as a user who pressed OK.
    ''' </summary>
    Public Sub Dismissing(ByVal action As Action)
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
        ' A box is closed on the tick after the one that first sees it: a tick can come while Mono
        ' is still showing the box, and a Close then is lost.
        Dim seen As New HashSet(Of Form)
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.GetType().Name = "MessageBoxForm" AndAlso Not seen.Add(f) Then
                                            Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                            Messages.Add(CStr(field.GetValue(f)))
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
    End Sub

    <DllImport("libX11.so.6")> Friend Function XOpenDisplay(ByVal name As IntPtr) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Friend Function XFlush(ByVal display As IntPtr) As Integer
    End Function
    <DllImport("libXtst.so.6")> Private Function XTestFakeMotionEvent(ByVal display As IntPtr, ByVal screen As Integer, ByVal x As Integer, ByVal y As Integer, ByVal delay As UIntPtr) As Integer
    End Function
    <DllImport("libXtst.so.6")> Private Function XTestFakeButtonEvent(ByVal display As IntPtr, ByVal button As UInteger, ByVal press As Boolean, ByVal delay As UIntPtr) As Integer
    End Function

    ''' <summary>
    ''' Clicks a point of a control through the X server, as a user's mouse does, and lets the forms
    ''' handle it for longer than a double click takes, so a next click is a click of its own.
    ''' </summary>
    Public Sub ClickAt(ByVal target As Control, ByVal spot As Point)
        Dim display = XOpenDisplay(IntPtr.Zero)
        Dim onScreen = target.PointToScreen(spot)
        XTestFakeMotionEvent(display, -1, onScreen.X, onScreen.Y, UIntPtr.Zero)
        XTestFakeButtonEvent(display, 1, True, UIntPtr.Zero)
        XTestFakeButtonEvent(display, 1, False, UIntPtr.Zero)
        XFlush(display)
        Dim waited = Stopwatch.StartNew()
        While waited.ElapsedMilliseconds < SystemInformation.DoubleClickTime + 200
            Pump()
        End While
    End Sub

    ''' <summary>Lets the forms handle what is queued for them (Load on Show, timer ticks).</summary>
    Public Sub Pump()
        Application.DoEvents()
    End Sub

    ''' <summary>Shows the start window and logs in with the stored login, as a user would.</summary>
    Public Sub LogIn()
        main_form.Show()
        Pump()
        If main_form.GroupPanel1.Visible Then SignOut()
        main_form.uidtxt.Text = "admin"
        main_form.pwdtxt.Text = "admin"
        Dismissing(Sub() main_form.Button_login.PerformClick())
        Pump()
    End Sub

    ''' <summary>Clicks a button of the start window's navigation and lets the screen load.</summary>
    Public Sub Navigate(ByVal button As Button)
        Dismissing(Sub()
                       button.PerformClick()
                       Pump()
                   End Sub)
    End Sub

    ''' <summary>Logout's Yes, from the start window's Logout button.</summary>
    Public Sub SignOut()
        Navigate(main_form.Button_logout)
        Dismissing(Sub() log.Button3.PerformClick())
    End Sub

    ''' <summary>Picks an entry of a combo box so that its SelectedIndexChanged runs even when it was picked before.</summary>
    Public Sub Choose(ByVal combo As ComboBox, ByVal index As Integer)
        Dismissing(Sub()
                       combo.SelectedIndex = -1
                       combo.SelectedIndex = index
                       Pump()
                   End Sub)
    End Sub

    ''' <summary>The values of one column of a grid, row by row.</summary>
    Public Function Column(ByVal grid As DataGridView, ByVal index As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(index).Value)).ToList()
    End Function

    ''' <summary>Ticks the check box of the grid row whose cell in column keyColumn holds key, and only that row.</summary>
    Public Sub Tick(ByVal grid As DataGridView, ByVal keyColumn As Integer, ByVal key As String)
        For Each r As DataGridViewRow In grid.Rows
            r.Cells(0).Value = (Convert.ToString(r.Cells(keyColumn).Value) = key)
        Next
    End Sub

    ''' <summary>Raises one of a control's protected On... events, as a click or a pick by the user would.</summary>
    Public Sub Raise(ByVal target As Control, ByVal eventMethod As String, ByVal args As EventArgs)
        Dismissing(Sub()
                       target.GetType().GetMethod(eventMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {args})
                       Pump()
                   End Sub)
    End Sub

    ''' <summary>Runs an export and gives back the lines the Excel stand-in wrote under Excel_Reports.</summary>
    Public Function Exported(ByVal export As Action) As String()
        Dim folder = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Excel_Reports", "disposition")
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        Dismissing(export)
        Return IO.File.ReadAllLines(Assert.Single(IO.Directory.GetFiles(folder, "*.xls")))
    End Function

    ''' <summary>Adds a row to a table, values in column order, the rest left empty.</summary>
    Public Sub Row(ByVal table As String, ByVal ParamArray values() As Object)
        Execute("insert into " & table & " values (" & String.Join(",", values.Select(Function(v) "?")) & String.Concat(Enumerable.Repeat(",''", ColumnCount(table) - values.Length)) & ")", values)
    End Sub

    Private Function ColumnCount(ByVal table As String) As Integer
        Return Query("select * from " & table & " limit 0").Columns.Count
    End Function
End Module
