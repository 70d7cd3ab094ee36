' Holds the program's shared state as module members, so any code in the project reaches them by
' name. Most forms are created with New when the module is first used. Alongside them sit login
' and license strings, counters used as flags, and one SQL Server command, adapter and DataSet
' that callers reuse rather than create their own.
Imports System.Data.OleDb
Module mainModule
    Public parent_form As New parent

    ''' <summary>
    ''' This is the My.Forms default instance rather than a new one, so it is the same object that
    ''' My.Forms.mainform returns elsewhere.
    ''' </summary>
    Public main_form As mainform = My.Forms.mainform
    Public importlead_form As New importlead
    Public login_name As String = ""
    Public home_form As New home
    Public account_form As New account
    Public SOLUTION_form As New SOLUTION
    Public lead_form As New Leadkalps
    Public lead_hom As New Lead_Home
    Public New_Compaign_hom As New New_Compaign
    Public New_Account_form As New New_Account
    Public New_contact As New contact
    Public New_contract As New Contract
    Public task1 As New new_Document
    Public contact_form As New contact_home
    Public New_product1 As New New_Product
    Public New_document1 As New New_Doument2
    Public New_dash As New New_Dashboard
    Public Document_folder As New New_Document_folder
    Public opportunity_hom As New opportunityhome
    Public new_opportunity As New opportunity
    Public new_Compaign_Home As New Compaign_Home
    Public Recyclebin_form As New Recyclebin
    ''' <summary>
    ''' This is declared without New, so it stays Nothing until some code assigns it.
    ''' </summary>
    Public new_search As Search_quarodor
    Public newcomp As New New_Compaign
    Public about As New About1
    'for lauch page
    Public con_home As New Contract_home
    Public doc As New Document_home
    Public prod As New product
    Public invoice1 As New salesorder
    Public solu As New New_Solution
    Public buynow As New buynow
    ''' <summary>
    ''' This is a second opportunityhome instance, separate from opportunity_hom, so the two keep
    ''' their own control state.
    ''' </summary>
    Public opport As New opportunityhome
    Public hom As New home
    Public in_home As New invoice_home
    Public tsk As New task_home
    Public splash As New SplashScreen1
    Public license As New Frm_Login
    Public helpform As New Explorer1
    ''' <summary>
    ''' This is a different Frm_Login object from license, so changes to one are not seen on the
    ''' other.
    ''' </summary>
    Public frmlogin As New Frm_Login
    Public even As New New_Event
    Public month1 As New Form2
    Public info As New account_information
    Public reg As New Register
    Public ran As New RandomKeyGenerator
    Public log As New Logout
    Public license_user As String
    Public validity As String

    Public connstr As String = ""
    Public com As New SqlClient.SqlCommand
    Public adp As New SqlClient.SqlDataAdapter
    Public dst As New DataSet

    Public acno As Integer = 0
    Public acdgv As New DataGridView
    Public acglobal As Integer = 0

    'for delete 
    Public acnoglobal As Integer = 0
    Public suppress As Integer = 0
    Public del As Integer = 0
    Public flagvar1 As Integer = 1
    ''' <summary>
    ''' Integrated Security signs in with the Windows account running the process.
    ''' </summary>
    Public dbserver As New SqlClient.SqlConnection("Data Source=sqlhost.example;Initial Catalog=zoomsale;Integrated Security=True")

    ''' <summary>
    ''' The file path is taken from the current directory when the module initialises, so it follows
    ''' the working directory at that moment, not the executable's folder.
    ''' </summary>
    Public db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
 "Data Source=" + System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & "User Id=;Password=;")
    Public dbpath As String
    Public xlapp As Excel.Application
    Public xlbook As Excel.Application
    Public login_flag As Boolean
    Public timer_en As Boolean
    Public Sub getdata()

    End Sub
    Public uname As String


    Public form_code1 As String
End Module
