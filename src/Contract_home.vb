''' <summary>
''' The contracts home: Txtaccno shows the next ContractNo, which the Contract form takes as the
''' new contract's number; completeopp lists the contracts.
''' </summary>
Public Class Contract_home
    Dim obj As New Class3
    Dim contracts As completeopp

    Private Sub Contract_home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getdata()
    End Sub

    ''' <summary>The next contract number: the last ContractNo plus one, or 1 when there is none.</summary>
    Sub getdata()
        Try
            Txtaccno.Text = obj.nextnumber("select ContractNo from CONTRACT order by ContractNo")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_new.Click
        getdata()
        ' A new form each time, so its Load takes the number just proposed.
        New_contract.Dispose()
        New_contract = New Contract
        open(New_contract)
    End Sub

    Private Sub Button_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_list.Click
        If contracts Is Nothing OrElse contracts.IsDisposed Then contracts = New completeopp
        open(contracts)
    End Sub

    ''' <summary>Shows a screen inside parent_form, at 0,0 without a border, in front.</summary>
    Private Sub open(ByVal f As Form)
        f.Location = New Point(0, 0)
        f.ShowInTaskbar = False
        f.Show()
        f.MdiParent = parent_form
        f.FormBorderStyle = FormBorderStyle.None
        f.BringToFront()
    End Sub
End Class
