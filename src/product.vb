' Form for adding, editing and browsing rows of the PRODUCT table in a database file in the
' current working directory, reached through OLE DB. setdata proposes the next product number and
' metdata refills ComboBox1 with every ProductNo; the save handler calls both afterwards so the
' form shows fresh values. Saving inserts a row after checking the required fields and looking for
' a duplicate number, and Button_change updates the row that has the typed number. The next and
' previous buttons walk the rows in ProductNo order through the shared agentindex, and choosing a
' number in ComboBox1 loads that row. Rows are read by column position (0, 1, 2, 5, 6, 7), so the
' mapping depends on the table's column order.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class product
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
    Dim conn As New SqlConnection
    Dim ds As New DataSet
    Dim adp As New OleDbDataAdapter
    Dim str As String
    Dim obj As New Class3
    Dim yes As Boolean
    ''' <summary>
    ''' Zero-based position in the ProductNo-ordered rows, shared by nextbtn and Btnprev. It moves
    ''' before the bounds check, so it can rest at -1 or at Count after an end is reached: with 3
    ''' rows at index 2, Next makes it 3 and disables Next, and a later Prev brings it back to 2 and
    ''' shows the last row again.
    ''' </summary>
    Dim agentindex As Integer = 0

    ''' <summary>
    ''' Proposes one more than the first column of the last row returned by obj.returndataset for a
    ''' query ordered by ProductNo. For example, a last ProductNo of 41 gives 42, and an empty table
    ''' gives 1. Integer.Parse throws if that value is not an integer.
    ''' </summary>
    Public Sub setdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        If db.State = ConnectionState.Closed Then db.Open()
        str = "select *  from PRODUCT order by ProductNo"
        ds2 = (obj.returndataset(str))
        Dim rowCounter As Integer = ds2.Tables(0).Rows.Count
        If rowCounter = 0 Then
            txtprno.Text = 1
        Else
            txtprno.Text = (Integer.Parse(ds2.Tables(0).Rows(rowCounter - 1).Item(0)) + 1).ToString
        End If
        db.Close()
    End Sub
    ''' <summary>
    ''' Clears ComboBox1 before filling it, so repeated calls after each save do not pile up
    ''' duplicate entries; any error is shown in a message box and the connection is closed in
    ''' Finally.
    ''' </summary>
    Public Sub metdata()

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Me.ComboBox1.Items.Clear()
        Try
            ' These locals shadow the fields of the same names, so the field ds2 filled by setdata
            ' is left untouched.
            Dim da2 As New OleDbDataAdapter
            Dim ds2 As New DataSet
            If db.State = ConnectionState.Closed Then db.Open()
            da2 = New OleDbDataAdapter("select ProductNo from PRODUCT" & " order by ProductNo ", db)
            ds2.Clear()
            ds2.Reset()
            da2.Fill(ds2, "PRODUCT")
            Dim myitem2 As Integer
            myitem2 = ds2.Tables(0).Rows.Count
            Dim i As Integer
            For i = 0 To myitem2 - 1
                ComboBox1.Items.Add(ds2.Tables(0).Rows(i).Item(0).ToString())
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the form as a new PRODUCT row. Number, name and code are required; description, family
    ''' and the Active text may be empty.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each empty required box turns red and each filled one white, so only the missing fields
        ' stay marked, and Panel4 is shown.
        If txtprna.Text = "" Or txtprcode.Text = "" Or txtprno.Text = "" Then
            If txtprna.Text = "" Then
                txtprna.BackColor = Color.Red
            Else
                txtprna.BackColor = Color.White
            End If
            If txtprcode.Text = "" Then
                txtprcode.BackColor = Color.Red
            Else
                txtprcode.BackColor = Color.White
            End If
            If txtprno.Text = "" Then
                txtprno.BackColor = Color.Red
            Else
                txtprno.BackColor = Color.White
            End If
            Panel4.Visible = True
        Else
            txtprna.BackColor = Color.White
            txtprcode.BackColor = Color.White
            txtprno.BackColor = Color.White
            If db.State = ConnectionState.Closed Then db.Open()
            Dim ds1 As New Data.OleDb.OleDbDataAdapter

            ds1 = New Data.OleDb.OleDbDataAdapter("select * from PRODUCT", db)
            Dim ds As New Data.DataSet
            ds1.Fill(ds)
            Me.BindingContext(ds).Position = 1
            Dim iCount As Integer
            iCount = Me.BindingContext(ds).Count
            If ds.Tables(0).Rows.Count > 0 Then
                ' Any existing row whose first column equals the typed number stops the save;
                ' Return also skips the setdata and metdata refresh at the end.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    If txtprno.Text = ds.Tables(0).Rows(i)(0) Then
                        MessageBox.Show("This Product Number already exists,use a different Number.", "Message", MessageBoxButtons.OK)
                        txtprno.Focus()
                        Return
                    End If
                Next i
            End If

            Me.BindingContext(ds).Position = Me.BindingContext(ds).Count

            Dim rowCount As Integer = ds.Tables(0).Rows.Count()
            rowCount += 1

            Dim com2 As New OleDbCommand
            ' The insert runs on a freshly created and opened connection.
            db.Close()
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            db.Open()
            ' OLE DB parameters are positional: the ? marks are filled in the order the values are
            ' added, not by name, so the AddWithValue calls must follow the column list.
            com2 = New OleDbCommand("insert into PRODUCT" & "(ProductNo,ProductName,ProductCode,ProductDescptn,ProductFamily,Active) values(?,?,?,?,?,? )", db)
            com2.Parameters.AddWithValue("@ProductNo", txtprno.Text)
            com2.Parameters.AddWithValue("@ProductName", txtprna.Text)
            com2.Parameters.AddWithValue("@ProductCode", txtprcode.Text)
            com2.Parameters.AddWithValue("@ProductDescptn", txtprdescr.Text)
            com2.Parameters.AddWithValue("@ProductFamily", cmbprfamily.Text)
            com2.Parameters.AddWithValue("@Active", Chkactive.Text)
            com2.ExecuteNonQuery()
            MessageBox.Show("Data successfully saved", "Message")
            Panel4.Visible = False
            ' txtprno is not cleared here because setdata, below, overwrites it with the next
            ' proposed number.
            txtprna.Text = ""
            txtprcode.Text = ""
            txtprdescr.Text = ""
            cmbprfamily.Text = ""
            Chkactive.Text = ""
            db.Close()
        End If
    
        ' Runs after both branches, so even when validation fails an empty txtprno gets the
        ' proposed number and ComboBox1 is reloaded.
        setdata()
        metdata()

    End Sub

    ''' <summary>
    ''' setdata proposes a number before anything else is shown, and Panel4 stays hidden until a
    ''' save fails validation.
    ''' </summary>
    Private Sub product_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setdata()
        Panel4.Visible = False
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        Try
            Dim da2 As New OleDbDataAdapter
            Dim ds4 As New DataSet
            ' Fill opens a closed connection and closes it again itself, which is why db is never
            ' opened here. ComboBox1 is not cleared first, unlike in metdata.
            da2 = New OleDbDataAdapter("select ProductNo from PRODUCT" & " order by ProductNo ", db)
            da2.Fill(ds4, "PRODUCT")
            Dim myitem2 As Integer
            myitem2 = ds4.Tables(0).Rows.Count
            Dim i As Integer
            For i = 0 To myitem2 - 1
                ComboBox1.Items.Add(ds4.Tables(0).Rows(i).Item(0).ToString())
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Copies number, name and code text from New_product1's boxes into prod's matching boxes.
        prod.txtprno.Text = New_product1.txtprno.Text
        prod.txtprna.Text = New_product1.txtprna.Text
        prod.txtprcode.Text = New_product1.txtprcode.Text


    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Hide keeps this form instance, so field values and agentindex survive until it is shown
    ''' again.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

  
    ''' <summary>
    ''' Clears every entry box before hiding, unlike Button4.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        txtprno.Text = "" : txtprna.Text = "" : txtprcode.Text = "" : txtprdescr.Text = "" : cmbprfamily.Text = "" : Chkactive.Text = ""
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Starts a fresh entry: it proposes the next number the same way as setdata and empties the
    ''' other fields.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        If db.State = ConnectionState.Closed Then db.Open()
        str = "select *  from PRODUCT order by ProductNo"
        ds2 = (obj.returndataset(str))
        Dim rowCounter As Integer = ds2.Tables(0).Rows.Count
        If rowCounter = 0 Then
            txtprno.Text = 1
        Else
            txtprno.Text = (Integer.Parse(ds2.Tables(0).Rows(rowCounter - 1).Item(0)) + 1).ToString
        End If
        txtprna.Text = "" : txtprcode.Text = "" : txtprdescr.Text = "" : cmbprfamily.Text = "" : Chkactive.Text = ""
        db.Close()

    End Sub

    ''' <summary>
    ''' The hover handlers swap a button's background between two images of lead_hom.ImageList1,
    ''' using the higher index on enter and the lower on leave.
    ''' </summary>
    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        Me.Button5.BackgroundImage = lead_hom.ImageList1.Images(1)
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Me.Button5.BackgroundImage = lead_hom.ImageList1.Images(0)
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        Me.Button3.BackgroundImage = lead_hom.ImageList1.Images(21)
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Me.Button3.BackgroundImage = lead_hom.ImageList1.Images(20)
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        Me.Button7.BackgroundImage = lead_hom.ImageList1.Images(3)
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Me.Button7.BackgroundImage = lead_hom.ImageList1.Images(2)
    End Sub

    ''' <summary>
    ''' The ProductNo list is reloaded only to count the rows. Btnprev is re-enabled because moving
    ''' forward always leaves a row behind.
    ''' </summary>
    Private Sub nextbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextbtn.Click
        Dim ds As New DataSet
        Dim da8 As New OleDbDataAdapter
        Btnprev.Enabled = True
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        da8 = New OleDbDataAdapter("select ProductNo from PRODUCT " & " ORDER BY ProductNo", db)

        da8.Fill(ds, "PRODUCT")
        agentindex = agentindex + 1
        Dim count As Integer
        count = ds.Tables(0).Rows.Count
        ' Past the last row, Next is disabled and the index stays one beyond the end, as described
        ' at agentindex.
        If agentindex > count - 1 Then
            nextbtn.Enabled = False
            MessageBox.Show("This is the last data", "Message")
        Else
            agentdatafnc(agentindex)
        End If
    End Sub
    ''' <summary>
    ''' Re-queries the whole table in ProductNo order on the db set up by the caller and copies the
    ''' row at agentindex into the form. Columns 3 and 4 are not shown. The index must be within the
    ''' rows returned, or Rows throws. The name "Agent_Information" only labels the table inside the
    ''' dataset.
    ''' </summary>
    Sub agentdatafnc(ByVal agentindex)
        Dim ds4 As New DataSet
        adp = New OleDbDataAdapter("select * from PRODUCT ORDER BY ProductNo", db)
        adp.Fill(ds4, "Agent_Information")
        ' With no rows at all, every field is cleared instead of indexing an empty table.
        If ds4.Tables(0).Rows.Count = 0 Then
            txtprno.Text = "" : txtprna.Text = "" : txtprcode.Text = "" : txtprdescr.Text = "" : cmbprfamily.Text = "" : Chkactive.Text = ""
        Else
            txtprno.Text = ds4.Tables(0).Rows(agentindex)(0).ToString
            txtprna.Text = ds4.Tables(0).Rows(agentindex)(1).ToString
            txtprcode.Text = ds4.Tables(0).Rows(agentindex)(2).ToString
            txtprdescr.Text = ds4.Tables(0).Rows(agentindex)(5).ToString
            cmbprfamily.Text = ds4.Tables(0).Rows(agentindex)(6).ToString
            Chkactive.Text = ds4.Tables(0).Rows(agentindex)(7).ToString

        End If
    End Sub
    Private Sub nextbtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextbtn.MouseEnter
        Me.nextbtn.BackgroundImage = lead_hom.ImageList1.Images(17)
    End Sub

    Private Sub nextbtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextbtn.MouseLeave
        Me.nextbtn.BackgroundImage = lead_hom.ImageList1.Images(16)
    End Sub

    ''' <summary>
    ''' Mirrors nextbtn: it re-enables Next, steps back and loads the row, and the count it reads is
    ''' not used in the bound check.
    ''' </summary>
    Private Sub Btnprev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnprev.Click
        Dim ds As New DataSet
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        nextbtn.Enabled = True
        adp = New OleDbDataAdapter("select ProductNo from PRODUCT  " & " ORDER BY ProductNo", db)
        adp.Fill(ds, "PRODUCT")
        agentindex -= 1
        Dim count As Integer
        count = ds.Tables(0).Rows.Count
        ' Only the lower bound is checked here; below zero, Prev is disabled and the index stays
        ' at -1.
        If agentindex < 0 Then
            Btnprev.Enabled = False
            MessageBox.Show("No previous data", "Message")
        Else
            agentdatafnc(agentindex)
        End If
    End Sub

    Private Sub Btnprev_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnprev.MouseEnter
        Me.Btnprev.BackgroundImage = lead_hom.ImageList1.Images(19)
    End Sub

    Private Sub Btnprev_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnprev.MouseLeave
        Me.Btnprev.BackgroundImage = lead_hom.ImageList1.Images(18)
    End Sub

    ''' <summary>
    ''' When any required field is empty, nothing happens: no box is coloured and no message is
    ''' shown.
    ''' </summary>
    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        If txtprna.Text = "" Or txtprcode.Text = "" Or txtprno.Text = "" Then
        Else
            Dim com8 As New OleDbCommand
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            db.Open()
            ' ProductNo is added last because its ? is the last one, in the WHERE clause, and
            ' parameters are bound by position.
            com8 = New OleDbCommand("UPDATE PRODUCT SET ProductName=?,ProductCode=?,ProductDescptn=?,ProductFamily=?,Active=? where ProductNo=?", db)
            com8.Parameters.AddWithValue("@ProductName", txtprna.Text)
            com8.Parameters.AddWithValue("@ProductCode", txtprcode.Text)
            com8.Parameters.AddWithValue("@ProductDescptn", txtprdescr.Text)
            com8.Parameters.AddWithValue("@ProductFamily", cmbprfamily.Text)
            com8.Parameters.AddWithValue("@Active", Chkactive.Text)
            com8.Parameters.AddWithValue("@ProductNo", txtprno.Text)
            Try
                ' ExecuteNonQuery returns the number of rows changed, which is 0 when no row has
                ' this ProductNo. That count goes to obj.tellupdate together with the message for
                ' that case.
                obj.tellupdate(com8.ExecuteNonQuery(), "No saved product has this Product Number.")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                db.Close()
            End Try
        End If
       
    End Sub

    Private Sub Button_change_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseEnter
        Me.Button_change.BackgroundImage = lead_hom.ImageList1.Images(15)
    End Sub

    Private Sub Button_change_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.MouseLeave
        Me.Button_change.BackgroundImage = lead_hom.ImageList1.Images(14)
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        Me.Button4.BackgroundImage = lead_hom.ImageList1.Images(7)
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Me.Button4.BackgroundImage = lead_hom.ImageList1.Images(6)
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Loads the row for the chosen number using the same column positions as agentdatafnc. If
    ''' several rows share the number, the loop leaves the last one on screen. agentindex is not
    ''' changed, so Next and Prev continue from their previous position.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim rdr As OleDbDataReader = Nothing
        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then db.Open()
            Dim com8 As New OleDbCommand
            com8 = New OleDbCommand("select * from PRODUCT" & " where ProductNo=? ORDER BY ProductNo", db)
            com8.Parameters.AddWithValue("@ProductNo", Me.ComboBox1.Text)
            rdr = com8.ExecuteReader
            Do While rdr.Read
                Me.txtprno.Text = rdr.Item(0).ToString
                Me.txtprna.Text = rdr.Item(1).ToString
                Me.txtprcode.Text = rdr.Item(2).ToString
                Me.txtprdescr.Text = rdr.Item(5).ToString
                Me.cmbprfamily.Text = rdr.Item(6).ToString
                Me.Chkactive.Text = rdr.Item(7).ToString
            Loop
            rdr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The reader may already be closed by the line above; calling Close again on a closed
            ' reader is allowed, and this also covers the exception path.
            If rdr IsNot Nothing Then rdr.Close()
            db.Close()
        End Try
    End Sub
   

    ''' <summary>
    ''' Setting e.Handled to True discards the keystroke, so the result of Class3.numericonly for
    ''' the character code decides whether the key reaches the box.
    ''' </summary>
    Private Sub txtprno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtprno.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub txtprno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprno.TextChanged

    End Sub


End Class
