' Holds shared database login settings and combines them into one SQL Server connection string for
' the program.
Option Explicit On

Module Connection
    Public Uid As String = "appuser"
    Public Pwd As String = "YOUR_PASSWORD"
    Public Database As String = "zoomsale"
    Public Server As String = "203.0.113.10"
    Public netLib As String = "DBMSSOCN"
    ''' <summary>
    ''' Evaluated once when the module initializes, after the fields above, so later changes to them
    ''' leave this string unchanged.
    ''' </summary>
    Public ConnectionStr As String = "Data Source=tcp:" & Server & ";Initial Catalog=" & Database & ";User Id=" & Uid & ";pwd=" & Pwd & ";"
End Module
