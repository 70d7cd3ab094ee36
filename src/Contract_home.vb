Imports System.Data.OleDb

''' <summary>
''' The contracts home: Txtaccno shows the next ContractNo, which the Contract form takes as the
''' new contract's number; completeopp lists the contracts.
''' </summary>
Public Class Contract_home
    Dim db As New OleDbConnection
    Dim contracts As completeopp

    Private Sub Contract_home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getdata()
    End Sub

    ''' <summary>The next contract number: the last ContractNo plus one, or 1 when there is none.</summary>
    Sub getdata()
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            Dim ds As New DataSet
            Dim da As New OleDbDataAdapter("select ContractNo from CONTRACT order by ContractNo", db)
            da.Fill(ds, "CONTRACT")
            Dim z As Integer = ds.Tables(0).Rows.Count
            If z = 0 Then
                Txtaccno.Text = 1
            Else
                Txtaccno.Text = (Integer.Parse(ds.Tables(0).Rows(z - 1).Item(0)) + 1).ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_new.Click
        getdata()
        If New_contract.IsDisposed Then New_contract = New Contract
        New_contract.Location = New Point(0, 0)
        New_contract.ShowInTaskbar = False
        New_contract.Show()
        New_contract.MdiParent = parent_form
        New_contract.FormBorderStyle = FormBorderStyle.None
        New_contract.BringToFront()
    End Sub

    Private Sub Button_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_list.Click
        If contracts Is Nothing OrElse contracts.IsDisposed Then contracts = New completeopp
        contracts.Location = New Point(0, 0)
        contracts.ShowInTaskbar = False
        contracts.Show()
        contracts.MdiParent = parent_form
        contracts.FormBorderStyle = FormBorderStyle.None
        contracts.BringToFront()
    End Sub
End Class
