' Stand-in for Microsoft Excel (Microsoft.Office.Interop.Excel), a host program that cannot be had
' here. It holds only the members the program calls: a workbook of cells that SaveAs writes to the
' named file, one line a row, the cells of a row separated by tabs.
Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlWindowState
        xlMaximized = -4137
        xlMinimized = -4140
        xlNormal = -4143
    End Enum

    Public Class Application
        Public Visible As Boolean
        Public WindowState As XlWindowState
        Public ReadOnly Workbooks As New Workbooks(Me)
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Private ReadOnly owner As Application
        Public Sub New(ByVal app As Application)
            owner = app
        End Sub
        Public Function Add() As Workbook
            Return New Workbook(owner)
        End Function
    End Class

    Public Class Window
        Public Visible As Boolean
        Public WindowState As XlWindowState
    End Class

    Public Class Windows
        Private ReadOnly list As New List(Of Window) From {New Window}
        Default Public ReadOnly Property Item(ByVal Index As Object) As Window
            Get
                Return list(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Workbook
        Public ReadOnly Application As Application
        Public ReadOnly Windows As New Windows
        Private ReadOnly sheets As New Dictionary(Of String, Worksheet)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal app As Application)
            Application = app
        End Sub

        Public ReadOnly Property Worksheets(ByVal name As Object) As Worksheet
            Get
                If Not sheets.ContainsKey(name.ToString) Then sheets(name.ToString) = New Worksheet
                Return sheets(name.ToString)
            End Get
        End Property

        ''' <summary>Writes every filled cell of the first sheet: one line a row, tabs between cells.</summary>
        Public Sub SaveAs(ByVal Filename As Object)
            Dim lines As New List(Of String)
            For Each sheet As Worksheet In sheets.Values
                lines.AddRange(sheet.Lines())
            Next
            System.IO.File.WriteAllLines(Filename.ToString, lines)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly filled As New Dictionary(Of Long, Range)

        Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
            Get
                Dim key As Long = CLng(row) * 100000 + column
                If Not filled.ContainsKey(key) Then filled(key) = New Range
                Return filled(key)
            End Get
        End Property

        Friend Function Lines() As List(Of String)
            Dim result As New List(Of String)
            If filled.Count = 0 Then Return result
            Dim lastRow As Long = filled.Keys.Max() \ 100000
            For r As Long = 1 To lastRow
                Dim cols = filled.Keys.Where(Function(k) k \ 100000 = r).Select(Function(k) CInt(k Mod 100000)).ToList()
                Dim cells As New List(Of String)
                If cols.Count > 0 Then
                    For c As Integer = 1 To cols.Max()
                        Dim key As Long = r * 100000 + c
                        cells.Add(If(filled.ContainsKey(key), Convert.ToString(filled(key).Value), ""))
                    Next
                End If
                result.Add(String.Join(vbTab, cells))
            Next
            Return result
        End Function
    End Class

    Public Class Range
        Public Value As Object
    End Class

End Namespace
