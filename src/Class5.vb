Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Data.OleDb

''' <summary>
''' Declares no members in the Miterel namespace.
''' </summary>
Public Class Class5


End Class
