' Holds connection strings for two SQL Server databases, one reached over TCP with a SQL login and
' the other through Windows integrated security.
Imports System.Data.SqlClient
Public Class ipconnection
    Public MSServer As String = "203.0.113.10"
    Public MSDatabase As String = "zoomsale"
    Public MSUid As String = "salesuser"
    Public MSPwd As String = "<password>"
    Public dbserver As SqlConnection = New SqlConnection
    Public s As String
    ''' <summary>
    ''' Built once when the object is created, so later edits to the MS fields take effect only
    ''' after ipchange runs.
    ''' </summary>
    Public MSConnection As String = "Data Source=" + MSServer + ";Initial Catalog=" + MSDatabase + ";User Id=" + MSUid + ";pwd=" + MSPwd + ";Network Library=DBMSSOCN"
    Public Server As String = "M10"
    Public Database As String = "ZoomSales"
    Public MSConnection1 As String = "Data Source=" + Server + ";Initial Catalog=" + Database + ";Integrated Security=True;Pooling=False"
    ''' <summary>
    ''' Call after changing any MS field and before reading MSConnection.
    ''' </summary>
    Public Function ipchange()
        MSConnection = "Data Source=" + MSServer + ";Initial Catalog=" + MSDatabase + ";User Id=" + MSUid + ";pwd=" + MSPwd + ";Network Library=DBMSSOCN"
    End Function

End Class
