' Lets a user create, browse, look up and edit rows of the ACCOUNT table in the Access file
' welvibex.mdb, which sits in the process's current directory, through one form of 27 entry
' fields. On load and after each save attempt, setdata proposes the next account number and
' metdata refills ComboBox1 with every AccountNo, so a new row shows up at once. Picking a number
' in ComboBox1 reads that single row. The previous and next buttons instead move the shared
' agentindex over all rows in AccountNo order and hand it to agentdatafnc to fill the fields.
' Insert, update and row reads all map the same 27 fields in one fixed column order, and most
' handlers replace the db field with a fresh connection before using it.
Imports System.Data.OleDb
Imports System.Data.SqlClient


Public Class New_Account
    ''' <summary>
    ''' Shared connection. Nearly every handler assigns a new OleDbConnection to it, and
    ''' agentdatafnc reads through whichever connection it holds when called.
    ''' </summary>
    Dim db As New OleDbConnection
    Dim dbserver As New SqlConnection

    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet
    Dim da3 As New OleDbDataAdapter
    Dim ds3 As New DataSet
    Dim da5 As New OleDbDataAdapter
    Dim ds5 As New DataSet
    Dim com1 As New OleDbCommand
    Dim com As New OleDbCommand
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim str_password As String
    ''' <summary>
    ''' Zero-based position, in AccountNo order, of the row shown by the previous and next buttons.
    ''' It starts at 0 and can be left at -1 or at the row count after a boundary message, so the
    ''' next step the other way lands on the first or last row again.
    ''' </summary>
    Dim agentindex As Integer = 0
    Dim dgv As New DataGridView
    Dim j As Integer
    Dim adp As New OleDbDataAdapter
    Dim int As Integer
    ''' <summary>
    ''' Query text shared by setdata and Button5_Click_1; Button_change_Click_1 declares its own
    ''' local of the same name.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Used here for returndataset, which supplies the rows for the next-number lookup, and for
    ''' tellupdate, which reports the result of an update.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    Dim flag As New Integer
    Dim globalcmb As New ComboBox
    ''' <summary>
    ''' Computes the proposed account number first, hides the validation panel, then lists every
    ''' AccountNo in ComboBox1. The connection is still closed here, so the adapter opens it and
    ''' closes it again during Fill. Unlike metdata, Load does not clear ComboBox1 before adding.
    ''' </summary>
    Public Sub New_Account_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        setdata()
        Panel4.Visible = False
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                        "Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
                        "User Id=;" & _
                        "Password=;")

        Try
            Dim MyDataAdapter1 As New OleDbDataAdapter
            Dim dssub As New DataSet

            MyDataAdapter1 = New OleDbDataAdapter("select AccountNo from ACCOUNT order by AccountNo ", db)
            MyDataAdapter1.Fill(dssub, "ACCOUNT")
            ' An empty table just leaves the list empty.
            Dim count As Integer = dssub.Tables(0).Rows.Count
            For i As Integer = 0 To count - 1
                ComboBox1.Items.Add(dssub.Tables(0).Rows(i)(0).ToString())
            Next
        Catch ex As Exception
            ' A read failure is shown in a message box, and the form still opens with whatever
            ' items were added before the error.
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Proposes the number for a new account in Txtaccno. It runs again at the end of
    ''' Button3_Click, so after a save the box offers the number after the new last row.
    ''' </summary>
    Public Sub setdata()

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                      "Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
                      "User Id=;" & _
                      "Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Dim number, number1 As Integer
        str = "select *  from ACCOUNT order by AccountNo"
        ds2 = obj.returndataset(str)
        number = ds2.Tables(0).Rows.Count
        ' An empty table starts numbering at 1.
        If (number = 0) Then
            Txtaccno.Text = 1

        Else

            ' The next number is taken from the last row in the order the query returns. The query
            ' orders by AccountNo. For example, if that last row's AccountNo is 41, the box shows 42.
            ' Integer.Parse throws if that first column is not whole-number text.
            Txtaccno.Text = Integer.Parse(ds2.Tables(0).Rows(number - 1)(0)) + 1
        End If
        db.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds the ComboBox1 list from scratch. Items.Clear runs first so that repeated calls
    ''' after saves do not stack duplicate entries. The connection is opened here and is not closed
    ''' by this method.
    ''' </summary>
    Public Sub metdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                              "Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
                              "User Id=;" & _
                              "Password=;")
        ComboBox1.Items.Clear()
        Try
            Dim MyDataAdapter1 As New OleDbDataAdapter
            Dim dssub As New DataSet
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            MyDataAdapter1 = New OleDbDataAdapter("select AccountNo from ACCOUNT order by AccountNo ", db)
            dssub.Clear()
            dssub.Reset()
            MyDataAdapter1.Fill(dssub, "ACCOUNT")
            Dim count As Integer = dssub.Tables(0).Rows.Count
            For i As Integer = 0 To count - 1
                ComboBox1.Items.Add(dssub.Tables(0).Rows(i)(0).ToString())
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Saves the form as a new ACCOUNT row. Account number, owner, name, type and phone are
    ''' required. If any of them is blank, each of the five boxes is coloured red or white on its
    ''' own, Panel4 is shown, and no row is written.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Txtaccno.Text = "" Or Txtaccowner.Text = "" Or txtaccname.Text = "" Or Cmbtype.Text = "" Or txtphone.Text = "" Then

            If (Txtaccno.Text = "") Then
                Txtaccno.BackColor = System.Drawing.Color.Red
            Else
                Txtaccno.BackColor = System.Drawing.Color.White
            End If
            If (Txtaccowner.Text = "") Then
                Txtaccowner.BackColor = System.Drawing.Color.Red
            Else
                Txtaccowner.BackColor = System.Drawing.Color.White
            End If

            If (txtaccname.Text = "") Then
                txtaccname.BackColor = System.Drawing.Color.Red
            Else
                txtaccname.BackColor = System.Drawing.Color.White
            End If

            If (Cmbtype.Text = "") Then
                Cmbtype.BackColor = System.Drawing.Color.Red
            Else
                Cmbtype.BackColor = System.Drawing.Color.White
            End If

            If (txtphone.Text = "") Then
                txtphone.BackColor = System.Drawing.Color.Red
            Else
                txtphone.BackColor = System.Drawing.Color.White
            End If

            ' The panel is placed at the same fixed point each time it is shown. Only a successful
            ' insert below hides it again.
            Panel4.Visible = True
            Panel4.Location = New Point(405, 0)

        Else
            ' All five required boxes passed, so any red left from an earlier failed attempt is
            ' cleared before saving.
            Txtaccno.BackColor = System.Drawing.Color.White
            txtaccname.BackColor = System.Drawing.Color.White
            Txtaccowner.BackColor = System.Drawing.Color.White
            txtphone.BackColor = System.Drawing.Color.White
            Cmbtype.BackColor = System.Drawing.Color.White
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' Every existing row is loaded so that the loop below can check the typed number
            ' against each AccountNo.
            Dim adp As New OleDbDataAdapter
            adp = New OleDbDataAdapter("select * from ACCOUNT", db)
            Dim ds As New DataSet
            adp.Fill(ds)
            Dim mgr As BindingManagerBase
            mgr = Me.BindingContext(ds)
            mgr.Position = 1
            Dim gr As Integer
            gr = mgr.Count
            ' Rejects a duplicate by comparing the typed number with the first column of each
            ' existing row. On a match the handler returns at once, so setdata and metdata at the
            ' end are skipped and the typed number stays in the box for correction.
            If ds.Tables(0).Rows.Count > 0 Then
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                    If Txtaccno.Text = ds.Tables(0).Rows(i).Item(0) Then
                        MessageBox.Show("This Account Number already exists, use a different Account Number.", "Message", MessageBoxButtons.OK)
                        Txtaccno.Focus()
                        Exit Sub
                    End If
                Next
            End If
            mgr.Position = mgr.Count
            Dim row As Integer
            row = ds.Tables(0).Rows.Count

            row = row + 1
            ' The reading connection is closed, and a new one is made for the insert.
            db.Close()

            Dim com As New OleDbCommand

            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                     "Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
                                     "User Id=;" & _
                                     "Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' OLE DB binds "?" placeholders by position, not by name, so the array below must list
            ' values in exactly the order of this column list. For instance, txtsstreet sits right
            ' after txtbillstreet because ShippingStreet follows BillingStreet here.
            com = New OleDbCommand("insert into ACCOUNT(AccountNo,AccountOwner,AccountName,Type,AccountSite,ParentAccount,Industry,AnnualRevenue,Phone,Fax,Website,Rating,TickerSymbol,Ownership,Siccode,Employees,BillingStreet,ShippingStreet,BillingCity,ShippingCity,BillingState,ShippingState,BillingZip,ShippZip,BillingCou,Shipcou,Information ) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
            ' Every value is bound as text, including the revenue, employee and number fields.
            For Each value As String In New String() {Txtaccno.Text, Txtaccowner.Text, txtaccname.Text, Cmbtype.Text, Txtaccsite.Text, Txtparacc.Text, Cmbindustry.Text, Txtannrev.Text, txtphone.Text, Txtfax.Text, Txtwww.Text, Cmbrating.Text, Txttccker.Text, Txtownersh.Text, Txtsiccode.Text, Txtemploy.Text, txtbillstreet.Text, txtsstreet.Text, txtbillcity.Text, txtscity.Text, txtbstate.Text, txtsstate.Text, txtbzip.Text, txtszip.Text, txtbcountry.Text, txtscountry.Text, txtdescr.Text}
                com.Parameters.AddWithValue("?", value)
            Next
            com.ExecuteNonQuery()
            MessageBox.Show("Data successfully saved", "Message")
            Panel4.Visible = False
            ' Txtaccno is left alone here because setdata at the end of the handler overwrites it
            ' with the next number.
            Txtaccowner.Text = ""
            txtaccname.Text = ""
            Cmbtype.Text = ""
            Txtaccsite.Text = ""
            Txtparacc.Text = ""
            Cmbindustry.Text = ""
            Txtannrev.Text = ""
            txtphone.Text = ""
            Txtfax.Text = ""
            Txtwww.Text = ""
            Cmbrating.Text = ""
            Txttccker.Text = ""
            Txtownersh.Text = ""
            Txtsiccode.Text = ""
            Txtemploy.Text = ""
            txtbillstreet.Text = ""
            txtbillcity.Text = ""
            txtbstate.Text = ""
            txtbzip.Text = ""
            txtbcountry.Text = ""
            txtsstreet.Text = ""
            txtscity.Text = ""
            txtsstate.Text = ""
            txtszip.Text = ""
            txtscountry.Text = ""
            txtdescr.Text = ""
            db.Close()
        End If
        ' Runs after both the blank-field path and a successful insert. After failed validation,
        ' this means the typed account number is also replaced by the proposed next one and the
        ' combo list is rebuilt. The handler ends with db open.
        setdata()
        metdata()

        If db.State = ConnectionState.Closed Then

            db.Open()
        End If

    End Sub
    ''' <summary>
    ''' Empties every entry field except Txtaccno, like the inline clearing after a save and in the
    ''' reset button.
    ''' </summary>
    Function clear() As Integer
        Txtaccowner.Text = ""
        txtaccname.Text = ""
        Cmbtype.Text = ""
        Txtaccsite.Text = ""
        Txtparacc.Text = ""
        Cmbindustry.Text = ""
        Txtannrev.Text = ""
        Txtemploy.Text = ""
        txtphone.Text = ""
        Txtfax.Text = ""
        Txtwww.Text = ""
        Cmbrating.Text = ""
        Txttccker.Text = ""
        Txtownersh.Text = ""
        Txtsiccode.Text = ""
        txtbillstreet.Text = ""
        txtsstreet.Text = ""
        txtbillcity.Text = ""
        txtscity.Text = ""
        txtbstate.Text = ""
        txtsstate.Text = ""
        txtdescr.Text = ""
        txtbzip.Text = ""
        txtszip.Text = ""
        txtbcountry.Text = ""
        txtscountry.Text = ""
    End Function

    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Steps back one row. Example: while index 0 is shown, a click makes agentindex -1, disables
    ''' this button and shows the message; a later Next click brings it back to 0 and shows the
    ''' first row. Btnnext is re-enabled on every click, so moving back frees the forward direction.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim ds As New DataSet
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                           "Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
                           "User Id=;" & _
                           "Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()

        End If
        Dim count As Integer

        Btnnext.Enabled = True


        adp = New OleDbDataAdapter("select AccountNo from ACCOUNT   ORDER BY AccountNo", db)
        adp.Fill(ds, "ACCOUNT")
        ' The index is decremented before the check, so the boundary value -1 is stored even
        ' though no row is shown for it.
        agentindex = agentindex - 1
        count = ds.Tables(0).Rows.Count
        If agentindex < 0 Then

            Button6.Enabled = False
            MessageBox.Show("No previous data", "Message")

        Else
            agentdatafnc(agentindex)
        End If
        db.Close()

    End Sub

    ''' <summary>
    ''' Hides the form without closing it, so the instance keeps its field values and agentindex for
    ''' the next time it is shown.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Loads the chosen account into the fields by its AccountNo. If several rows match, the last
    ''' one read wins; if none match, the fields keep their old values. Finally closes the
    ''' connection whether or not the read succeeded.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            Dim dr As OleDbDataReader
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                "Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
                                "User Id=;" & _
                                "Password=;")

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim command As OleDbCommand
            command = New OleDbCommand
            command = New OleDbCommand("select * from ACCOUNT where AccountNo=? ORDER BY AccountNo", db)
            ' The selected text is passed as a parameter rather than joined into the SQL.
            command.Parameters.AddWithValue("?", ComboBox1.Text)
            dr = command.ExecuteReader
            ' Columns are read by position 0 to 26. This assumes select * returns them in the same
            ' order as the insert column list.
            While dr.Read
                Txtaccno.Text = dr(0).ToString
                Txtaccowner.Text = dr(1).ToString
                txtaccname.Text = dr(2).ToString
                Cmbtype.Text = dr(3).ToString
                Txtaccsite.Text = dr(4).ToString
                Txtparacc.Text = dr(5).ToString
                Cmbindustry.Text = dr(6).ToString
                Txtannrev.Text = dr(7).ToString
                txtphone.Text = dr(8).ToString
                Txtfax.Text = dr(9).ToString
                Txtwww.Text = dr(10).ToString
                Cmbrating.Text = dr(11).ToString
                Txttccker.Text = dr(12).ToString
                Txtownersh.Text = dr(13).ToString
                Txtsiccode.Text = dr(14).ToString
                Txtemploy.Text = dr(15).ToString
                txtbillstreet.Text = dr(16).ToString
                txtsstreet.Text = dr(17).ToString
                txtbillcity.Text = dr(18).ToString
                txtscity.Text = dr(19).ToString
                txtbstate.Text = dr(20).ToString
                txtsstate.Text = dr(21).ToString
                txtbzip.Text = dr(22).ToString
                txtszip.Text = dr(23).ToString
                txtbcountry.Text = dr(24).ToString
                txtscountry.Text = dr(25).ToString
                txtdescr.Text = dr(26).ToString
            End While
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Like Button4, this only hides the form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Steps forward one row. Example: with 3 rows and index 2 shown, a click makes agentindex 3,
    ''' which is past the last index 2, so this button is disabled and the message shown; a Previous
    ''' click then returns to 2. On a fresh form agentindex starts at 0, so the first click shows
    ''' the second row. Button6 is re-enabled on every click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnnext.Click
        Dim ds As New DataSet
        Dim cc As Integer
        Dim sta As Boolean
        Dim adp As New OleDbDataAdapter
        Button6.Enabled = True
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                "Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
                                "User Id=;" & _
                                "Password=;")
        ' Opened without a state check because db was just replaced by a new, closed connection.
        db.Open()


        adp = New OleDbDataAdapter("select AccountNo from ACCOUNT ORDER BY AccountNo", db)
        adp.Fill(ds, "ACCOUNT")
        agentindex = agentindex + 1
        cc = ds.Tables(0).Rows.Count

        If agentindex > (cc - 1) Then
            Btnnext.Enabled = False
            MessageBox.Show("This is the last data", "Message")

        Else
            agentdatafnc(agentindex)
        End If
        db.Close()
    End Sub

    ''' <summary>
    ''' Fills every field from the row at the given zero-based position in AccountNo order; the
    ''' parameter shadows the agentindex field. A position outside 0 to count minus 1 makes the Rows
    ''' lookup throw. An empty table clears the fields instead.
    ''' </summary>
    Public Sub agentdatafnc(ByVal agentindex)

        Dim demo As New DataSet
        ' Uses db as the caller left it. Fill opens a closed connection and closes it again
        ' afterwards, but leaves an open one open.
        adp = New OleDbDataAdapter("select * from ACCOUNT ORDER BY AccountNo", db)
        adp.Fill(demo, "Agent_Information")
        If demo.Tables(0).Rows.Count = 0 Then
            Txtaccno.Text = ""
            Txtaccowner.Text = ""
            txtaccname.Text = ""
            Cmbtype.Text = ""
            Txtaccsite.Text = ""
            Txtparacc.Text = ""
            Cmbindustry.Text = ""
            Txtannrev.Text = ""
            txtphone.Text = ""
            Txtfax.Text = ""
            Txtwww.Text = ""
            Cmbrating.Text = ""
            Txttccker.Text = ""
            Txtownersh.Text = ""
            Txtsiccode.Text = ""
            Txtemploy.Text = ""
            txtbillstreet.Text = ""
            txtbillcity.Text = ""
            txtbstate.Text = ""
            txtbzip.Text = ""
            txtbcountry.Text = ""
            txtsstreet.Text = ""
            txtscity.Text = ""
            txtsstate.Text = ""
            txtszip.Text = ""
            txtscountry.Text = ""
            txtdescr.Text = ""
        Else
            Txtaccno.Text = demo.Tables(0).Rows(agentindex)(0).ToString
            Txtaccowner.Text = demo.Tables(0).Rows(agentindex)(1).ToString
            txtaccname.Text = demo.Tables(0).Rows(agentindex)(2).ToString
            Cmbtype.Text = demo.Tables(0).Rows(agentindex)(3).ToString
            Txtaccsite.Text = demo.Tables(0).Rows(agentindex)(4).ToString
            Txtparacc.Text = demo.Tables(0).Rows(agentindex)(5).ToString
            Cmbindustry.Text = demo.Tables(0).Rows(agentindex)(6).ToString
            Txtannrev.Text = demo.Tables(0).Rows(agentindex)(7).ToString
            txtphone.Text = demo.Tables(0).Rows(agentindex)(8).ToString
            Txtfax.Text = demo.Tables(0).Rows(agentindex)(9).ToString
            Txtwww.Text = demo.Tables(0).Rows(agentindex)(10).ToString
            Cmbrating.Text = demo.Tables(0).Rows(agentindex)(11).ToString
            Txttccker.Text = demo.Tables(0).Rows(agentindex)(12).ToString
            Txtownersh.Text = demo.Tables(0).Rows(agentindex)(13).ToString
            Txtsiccode.Text = demo.Tables(0).Rows(agentindex)(14).ToString
            Txtemploy.Text = demo.Tables(0).Rows(agentindex)(15).ToString
            ' Billing fields come from the even columns 16 to 24 and shipping fields from the odd
            ' columns 17 to 25, matching the interleaved insert order.
            txtbillstreet.Text = demo.Tables(0).Rows(agentindex)(16).ToString
            txtbillcity.Text = demo.Tables(0).Rows(agentindex)(18).ToString
            txtbstate.Text = demo.Tables(0).Rows(agentindex)(20).ToString
            txtbzip.Text = demo.Tables(0).Rows(agentindex)(22).ToString
            txtbcountry.Text = demo.Tables(0).Rows(agentindex)(24).ToString
            txtsstreet.Text = demo.Tables(0).Rows(agentindex)(17).ToString
            txtscity.Text = demo.Tables(0).Rows(agentindex)(19).ToString
            txtsstate.Text = demo.Tables(0).Rows(agentindex)(21).ToString
            txtszip.Text = demo.Tables(0).Rows(agentindex)(23).ToString
            txtscountry.Text = demo.Tables(0).Rows(agentindex)(25).ToString
            txtdescr.Text = demo.Tables(0).Rows(agentindex)(26).ToString
        End If
    End Sub

    ''' <summary>
    ''' Writes the form back over the existing row with the same AccountNo. When any required field
    ''' is blank it does nothing at all, without the red highlighting that Button3 uses. AccountNo
    ''' itself is never changed here; it only selects the row.
    ''' </summary>
    Private Sub Button_change_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        If Txtaccno.Text = "" Or Txtaccowner.Text = "" Or txtaccname.Text = "" Or Cmbtype.Text = "" Or txtphone.Text = "" Then

        Else

            Dim com1 As New OleDbCommand
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim str As String
            str = "UPDATE ACCOUNT SET AccountOwner=?,AccountName=?,Type=?,AccountSite=?,ParentAccount=?,Industry=?" & _
            ",AnnualRevenue=?, Phone=?,Fax=?,Website=?,Rating=?,TickerSymbol=?,Ownership=?,Siccode=?,Employees=?,BillingStreet=?" & _
            ",ShippingStreet=?,BillingCity=?,ShippingCity=?,BillingState=?,ShippingState=?,BillingZip=?,ShippZip=?" & _
            ",BillingCou=?,Shipcou=?,Information=? where AccountNo=?"

            com1 = New OleDbCommand(str, db)
            ' Txtaccno is added last because its "?" is the final placeholder, in the WHERE
            ' clause. The other 26 values follow the SET order.
            For Each value As String In New String() {Txtaccowner.Text, txtaccname.Text, Cmbtype.Text, Txtaccsite.Text, Txtparacc.Text, Cmbindustry.Text, Txtannrev.Text, txtphone.Text, Txtfax.Text, Txtwww.Text, Cmbrating.Text, Txttccker.Text, Txtownersh.Text, Txtsiccode.Text, Txtemploy.Text, txtbillstreet.Text, txtsstreet.Text, txtbillcity.Text, txtscity.Text, txtbstate.Text, txtsstate.Text, txtbzip.Text, txtszip.Text, txtbcountry.Text, txtscountry.Text, txtdescr.Text, Txtaccno.Text}
                com1.Parameters.AddWithValue("?", value)
            Next
            ' The success message shows only when ExecuteNonQuery reports a changed row.
            obj.tellupdate(com1.ExecuteNonQuery(), "No saved account has this Account Number.")
            db.Close()
        End If

    End Sub

    ''' <summary>
    ''' Starts a fresh entry. It computes the next account number by the same rule as setdata and
    ''' empties every other field. ComboBox1 and agentindex are left as they were.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
                            "Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
                            "User Id=;" & _
                            "Password=;")
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Dim ds As DataSet
        Dim number, number1, cc As Integer
        Dim sta As Boolean
        str = "select *  from ACCOUNT order by AccountNo"
        ds2 = obj.returndataset(str)
        number = ds2.Tables(0).Rows.Count
        If (number = 0) Then
            Txtaccno.Text = 1

        Else

            ' Same rule as setdata: the first column of the last returned row, plus one.
            Txtaccno.Text = Integer.Parse(ds2.Tables(0).Rows(number - 1)(0)) + 1
        End If
        db.Close()
        Txtaccowner.Text = ""
        txtaccname.Text = ""
        Cmbtype.Text = ""
        Txtaccsite.Text = ""
        Txtparacc.Text = ""
        Cmbindustry.Text = ""
        Txtannrev.Text = ""
        txtphone.Text = ""
        Txtfax.Text = ""
        Txtwww.Text = ""
        Cmbrating.Text = ""
        Txttccker.Text = ""
        Txtownersh.Text = ""
        Txtsiccode.Text = ""
        Txtemploy.Text = ""
        txtbillstreet.Text = ""
        txtbillcity.Text = ""
        txtbstate.Text = ""
        txtbzip.Text = ""
        txtbcountry.Text = ""
        txtsstreet.Text = ""
        txtscity.Text = ""
        txtsstate.Text = ""
        txtszip.Text = ""
        txtscountry.Text = ""
        txtdescr.Text = ""
    End Sub

    ''' <summary>
    ''' On hover, each button swaps between two pictures in the image list of mainModule.lead_hom.
    ''' In every pair the hover image is one index above the normal one, for example 1 and 0 here.
    ''' </summary>
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Button5.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(1)

    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(0)
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Button3.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(21)
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(20)
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(3)
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(2)
    End Sub

    Private Sub Btnnext_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnnext.MouseEnter
        Btnnext.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(17)
    End Sub

    Private Sub Btnnext_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnnext.MouseLeave
        Btnnext.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(16)
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        Button6.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(19)
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Button6.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(18)
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Button4.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(7)
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(6)
    End Sub

    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click

    End Sub

    Private Sub Button_change_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseEnter
        Button_change.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(15)
    End Sub

    Private Sub Button_change_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseLeave
        Button_change.BackgroundImage = mainModule.lead_hom.ImageList1.Images.Item(14)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Setting Handled to True drops the keystroke, so the result of numericonly decides whether
    ''' the character reaches the box. The same check guards the fax box, both zip boxes and the
    ''' account number.
    ''' </summary>
    Private Sub txtphone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtphone.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txtfax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtfax.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub txtbzip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtbzip.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub
    ''' <summary>
    ''' Typing into Txtaccno is filtered too, although setdata and the reset button write the
    ''' proposed number into it directly.
    ''' </summary>
    Private Sub Txtaccno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtaccno.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub txtphone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtphone.TextChanged

    End Sub

    ''' <summary>
    ''' The shipping zip uses the same filter as the billing zip.
    ''' </summary>
    Private Sub txtszip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtszip.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub
End Class
