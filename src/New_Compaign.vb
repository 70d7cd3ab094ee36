' Keeps a campaign form in step with the CAMPAIGN table of the Access file welvibex.mdb, which is
' looked up in the current working directory. Most handlers assign a new Jet OLE DB connection to
' the shared db field, run one query, and copy the fourteen columns by position into the form's
' controls, or copy the controls into positional parameters. Load proposes the next campaign
' number and fills ComboBox1, and picking an entry there loads that row. Button12 inserts a row,
' Button_change updates one, Button13 blanks the form for a new entry, and Button16 and Button14
' step forward and back through rows in CampaignNo order using agentindex. The column order of
' SELECT *, the control order in the readers and the parameter order in the INSERT and UPDATE must
' all agree, because "?" parameters bind by position.
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Web.Mail
Imports System.Data.OleDb
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Public Class New_Compaign
    ''' <summary>
    ''' Shared connection that most handlers replace with a fresh one; Button12_Click_1 and
    ''' agentdatafnc use whichever connection was last assigned here.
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
    Dim str As String
    ''' <summary>
    ''' Helper instance. setdata, getdata and Button13 take the campaign dataset from its
    ''' returndataset, and Button_change passes it the affected-row count through tellupdate.
    ''' </summary>
    Dim obj As New Class3
    Dim yes As Boolean
    ''' <summary>
    ''' The loops in Load and metdata declare their own j, so they never read or write this field.
    ''' </summary>
    Dim j As Integer = Nothing
    ''' <summary>
    ''' setdata runs first and sets up its own connection, so Txtcampno already holds the proposed
    ''' next number before the combo list is built.
    ''' </summary>
    Private Sub New_Compaign_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call setdata()
        ' Panel4 stays hidden until Button12 finds a required field empty.
        Panel4.Visible = False
        ' The path comes from the working directory at call time, so a change of current directory
        ' changes which file is opened.
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        Dim da As New OleDbDataAdapter
        Dim ds As New DataSet
        db.Open()
        Try

            da = New OleDbDataAdapter("select CampaignNo from CAMPAIGN order by CampaignNo ", db)

            da.Fill(ds, "CAMPAIGN")

            Dim count As Integer = ds.Tables(0).Rows.Count
            ' Adds each CampaignNo as text in ascending order, so the list order matches the ORDER
            ' BY.
            For j As Integer = 0 To count - 1
                Me.ComboBox1.Items.Add(ds.Tables(0).Rows(j)(0).ToString())
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the record whose CampaignNo equals the selected text. If several rows match, the loop
    ''' leaves the last one in the controls. If none match, the controls keep their earlier values.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Try
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            db.Open()
            Dim com As New OleDbCommand
            Dim dr As OleDbDataReader

            com = New OleDbCommand("select * from CAMPAIGN where CampaignNo=? ORDER BY CampaignNo", db)
            ' OLE DB ignores the parameter name "?" and binds parameters in the order they are
            ' added.
            com.Parameters.AddWithValue("?", Me.ComboBox1.Text)

            dr = com.ExecuteReader
            While dr.Read
                ' Indexes 0 to 13 follow the table's column order, which agentdatafnc and the
                ' INSERT column list also assume.
                Me.Txtcampno.Text = dr(0).ToString
                Me.Txtcampowner.Text = dr(1).ToString
                Me.Txtcampname.Text = dr(2).ToString
                Me.Cmbtype.Text = dr(3).ToString
                Me.Cmbstatus.Text = dr(4).ToString
                Me.DateTime1.Text = dr(5).ToString
                Me.DateTime2.Text = dr(6).ToString
                Me.Cmbactive.Text = dr(7).ToString
                Me.txtdescr.Text = dr(8).ToString
                Me.Txtnumsent.Text = dr(9).ToString
                Me.Txtexres.Text = dr(10).ToString
                Me.Txtexrev.Text = dr(11).ToString
                Me.Txtbugcost.Text = dr(12).ToString
                Me.Txtactcost.Text = dr(13).ToString
            End While
            dr.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            db.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Has no Handles clause. Clicks on Button10 are handled by Button10_Click_1.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the edited fields over the stored row. Unlike Button12, it returns with no message or
    ''' highlighting when a required field is blank.
    ''' </summary>
    Private Sub Button_change_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        If Cmbtype.Text = "" Or Txtcampname.Text = "" Or Cmbstatus.Text = "" Or Txtcampno.Text = "" Then
            Exit Sub
        End If
        Dim com As New OleDbCommand
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        ' The thirteen SET values come first and the WHERE key comes last, so CampaignNo is added
        ' as the final parameter. The INSERT puts it first.
        com = New OleDbCommand("UPDATE CAMPAIGN SET CampaignOwner=?,CampaignName=?,Type=?,Status=?,StartDate=?,EndDate=?,Active=?,Description=?,NumSent=?,ExpectedResponse=?,ExpectedRevenue=?,BudgeCost=?,ActualCost=? where CampaignNo=?", db)
        com.Parameters.AddWithValue("?", Me.Txtcampowner.Text)
        com.Parameters.AddWithValue("?", Me.Txtcampname.Text)
        com.Parameters.AddWithValue("?", Me.Cmbtype.Text)
        com.Parameters.AddWithValue("?", Me.Cmbstatus.Text)
        com.Parameters.AddWithValue("?", Me.DateTime1.Text)
        com.Parameters.AddWithValue("?", Me.DateTime2.Text)
        com.Parameters.AddWithValue("?", Me.Cmbactive.Text)
        com.Parameters.AddWithValue("?", Me.txtdescr.Text)
        com.Parameters.AddWithValue("?", Me.Txtnumsent.Text)
        com.Parameters.AddWithValue("?", Me.Txtexres.Text)
        com.Parameters.AddWithValue("?", Me.Txtexrev.Text)
        com.Parameters.AddWithValue("?", Me.Txtbugcost.Text)
        com.Parameters.AddWithValue("?", Me.Txtactcost.Text)
        com.Parameters.AddWithValue("?", Me.Txtcampno.Text)
        ' tellupdate receives the affected-row count, which is 0 when no row has this CampaignNo.
        ' Finally closes the connection even when the update throws, and the exception still
        ' reaches the caller.
        Try
            obj.tellupdate(com.ExecuteNonQuery(), "No saved campaign has this Campaign Number.")
        Finally
            db.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Re-enables buttons on newcomp, shows the grid on new_Compaign_Home, and hides this form
    ''' instead of closing it, so its field values stay in place.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        newcomp.Button10.Enabled = True
        new_Compaign_Home.DataGridView1.Visible = True
        newcomp.Button_change.Enabled = True
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Proposes the next campaign number in Txtcampno. db is opened and closed around returndataset
    ''' but is not passed to it; the call gets only the SQL text.
    ''' </summary>
    Public Sub setdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Me.str = "select *  from CAMPAIGN order by CampaignNo"

        Me.ds2 = obj.returndataset(Me.str)
        db.Close()
        Dim totalrows As Integer = Me.ds2.Tables(0).Rows.Count
        If (totalrows = 0) Then
            ' An empty table proposes 1. The integer is converted implicitly to the text "1".
            Me.Txtcampno.Text = 1
        Else
            ' The next campaign number is the first column of the last row, in CampaignNo order,
            ' plus one. For example, if that row holds "7", the box shows 8. Integer.Parse throws if
            ' that cell is not a whole number.
            totalrows = Integer.Parse(CStr(Me.ds2.Tables(0).Rows(totalrows - 1)(0))) + 1
            Me.Txtcampno.Text = totalrows.ToString()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the ComboBox1 list. It clears the items first, so a call after an insert doesn't
    ''' add the older numbers a second time.
    ''' </summary>
    Public Sub metdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        Me.ComboBox1.Items.Clear()
        Try
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            da = New OleDbDataAdapter("select CampaignNo from CAMPAIGN order by CampaignNo ", db)
            ds.Clear()
            ds.Reset()
            da.Fill(ds, "CAMPAIGN")
            Dim count As Integer = ds.Tables(0).Rows.Count
            For j As Integer = 0 To count - 1
                Me.ComboBox1.Items.Add(ds.Tables(0).Rows(j)(0).ToString())
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the form as a new CAMPAIGN row. If any of the four required fields is blank, each
    ''' blank one turns red and each filled one turns white. For example, a blank type with a filled
    ''' name gives a red Cmbtype and a white Txtcampname. Panel4 is then shown and nothing is saved.
    ''' </summary>
    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Cmbtype.Text = "" Or Txtcampname.Text = "" Or Cmbstatus.Text = "" Or Txtcampno.Text = "" Then
            If Me.Cmbtype.Text = "" Then
                Me.Cmbtype.BackColor = Color.Red
            Else
                Me.Cmbtype.BackColor = Color.White
            End If
            If Me.Txtcampname.Text = "" Then
                Me.Txtcampname.BackColor = Color.Red
            Else
                Me.Txtcampname.BackColor = Color.White
            End If
            If Me.Txtcampno.Text = "" Then
                Me.Txtcampno.BackColor = Color.Red
            Else
                Me.Txtcampno.BackColor = Color.White
            End If
            If Me.Cmbstatus.Text = "" Then
                Me.Cmbstatus.BackColor = Color.Red
            Else
                Me.Cmbstatus.BackColor = Color.White
            End If
            Panel4.Visible = True
            Exit Sub
        Else
            Me.Cmbtype.BackColor = Color.White
            Me.Txtcampno.BackColor = Color.White
            Me.Txtcampname.BackColor = Color.White
            Me.Cmbstatus.BackColor = Color.White
            ' Opens the connection last assigned to db by an earlier handler.
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            Dim adapter As New OleDbDataAdapter
            adapter = New OleDbDataAdapter("select * from CAMPAIGN", db)
            Dim campaignData As New DataSet()
            adapter.Fill(campaignData)
            Me.BindingContext(campaignData).Position = 1
            Dim data As Integer = Me.BindingContext(campaignData).Count
            ' Any stored row whose first column equals the entered number stops the save with a
            ' message and puts focus on the number box, so no insert runs.
            If campaignData.Tables(0).Rows.Count > 0 Then
                For i = 0 To campaignData.Tables(0).Rows.Count - 1
                    If Me.Txtcampno.Text = campaignData.Tables(0).Rows(i)(0) Then
                        MessageBox.Show("This Campaign Number  already exists, use a different Campaign Number.", "Message", MessageBoxButtons.OK)
                        Me.Txtcampno.Focus()
                        Exit Sub
                    End If
                Next
            End If

            Me.BindingContext(campaignData).Position = Me.BindingContext(campaignData).Count
            Dim total As Integer = campaignData.Tables(0).Rows.Count
            total = total + 1
            Dim com1 As New OleDbCommand
            ' The connection is closed and a fresh one opened before the insert.
            db.Close()
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            ' Column and parameter order match one for one, with CampaignNo first.
            com1 = New OleDbCommand("insert into CAMPAIGN(CampaignNo,CampaignOwner,CampaignName,Type,Status,StartDate,EndDate,Active,Description,NumSent,ExpectedResponse,ExpectedRevenue,BudgeCost,ActualCost) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?)", db)
            com1.Parameters.AddWithValue("?", Me.Txtcampno.Text)
            com1.Parameters.AddWithValue("?", Me.Txtcampowner.Text)
            com1.Parameters.AddWithValue("?", Me.Txtcampname.Text)
            com1.Parameters.AddWithValue("?", Me.Cmbtype.Text)
            com1.Parameters.AddWithValue("?", Me.Cmbstatus.Text)
            com1.Parameters.AddWithValue("?", Me.DateTime1.Text)
            com1.Parameters.AddWithValue("?", Me.DateTime2.Text)
            com1.Parameters.AddWithValue("?", Me.Cmbactive.Text)
            com1.Parameters.AddWithValue("?", Me.txtdescr.Text)
            com1.Parameters.AddWithValue("?", Me.Txtnumsent.Text)
            com1.Parameters.AddWithValue("?", Me.Txtexres.Text)
            com1.Parameters.AddWithValue("?", Me.Txtexrev.Text)
            com1.Parameters.AddWithValue("?", Me.Txtbugcost.Text)
            com1.Parameters.AddWithValue("?", Me.Txtactcost.Text)
            ' After the insert, every row of CAMPAIGNHOME is deleted. These are two separate
            ' statements, so if the delete fails the new CAMPAIGN row stays in place. On either
            ' failure the connection is closed and the exception is rethrown, so the success
            ' message and the field clearing below don't run.
            Try
                com1.ExecuteNonQuery()
                com1 = New OleDbCommand("delete from CAMPAIGNHOME ", db)
                com1.ExecuteNonQuery()
            Catch
                db.Close()
                Throw
            End Try
            MessageBox.Show("Data successfully saved", "Message")
            Panel4.Visible = False
            ' Clears every field except Txtcampno and the two date controls. setdata below then
            ' replaces Txtcampno with the next number.
            Me.Cmbtype.Text = ""
            Me.Txtcampname.Text = ""
            Me.Cmbstatus.Text = ""
            Me.Txtcampowner.Text = ""
            Me.Cmbactive.Text = ""
            Me.txtdescr.Text = ""
            Me.Txtnumsent.Text = ""
            Me.Txtexres.Text = ""
            Me.Txtexrev.Text = ""
            Me.Txtbugcost.Text = ""
            Me.Txtactcost.Text = ""
            db.Close()
        End If
        ' Reached only after a successful save, because the validation and duplicate branches exit
        ' earlier. It proposes the next number and reloads the combo so the new row appears there.
        Call setdata()
        Call metdata()

    End Sub
  
    ''' <summary>
    ''' Performs the same steps as setdata and leaves the same proposed number in Txtcampno.
    ''' </summary>
    Public Sub getdata()
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Me.str = "select *  from CAMPAIGN order by CampaignNo"

        Me.ds2 = obj.returndataset(Me.str)
        db.Close()
        Dim totalrows As Integer = Me.ds2.Tables(0).Rows.Count
        If (totalrows = 0) Then
            Me.Txtcampno.Text = 1
        Else
            totalrows = Integer.Parse(CStr(Me.ds2.Tables(0).Rows(totalrows - 1)(0))) + 1
            Me.Txtcampno.Text = totalrows.ToString()
        End If
    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
   
    End Sub
    ''' <summary>
    ''' Has no Handles clause. It creates a new Compaign_Home instance, shows it with Panel_grid
    ''' visible, and hides this form.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ch As New Compaign_Home
        ch.BringToFront()
        ch.Visible = True
        ch.Panel_grid.Visible = True
        Me.Visible = False
    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    
    ''' <summary>
    ''' Refreshes Compaign_Home through getdata and re-enables buttons on newcomp. It then blanks
    ''' all fourteen fields, including the campaign number and dates, and hides the form.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Compaign_Home.getdata()
        new_Compaign_Home.DataGridView1.Visible = True
        newcomp.Button12.Enabled = True
        newcomp.Button10.Enabled = True
        Me.Txtcampno.Text = ""
        Me.Txtcampowner.Text = ""
        Me.Txtcampname.Text = ""
        Me.Cmbtype.Text = ""
        Me.Cmbstatus.Text = ""
        Me.DateTime1.Text = ""
        Me.DateTime2.Text = ""
        Me.Cmbactive.Text = ""
        Me.txtdescr.Text = ""
        Me.Txtnumsent.Text = ""
        Me.Txtexres.Text = ""
        Me.Txtexrev.Text = ""
        Me.Txtbugcost.Text = ""
        Me.Txtactcost.Text = ""
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Each hover pair swaps the button background between two adjacent ImageList1 entries on
    ''' lead_hom: the higher index on enter and the one below it on leave, here 21 and 20.
    ''' </summary>
    Private Sub Button12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseEnter
        Button12.BackgroundImage = lead_hom.ImageList1.Images(21)
    End Sub

    Private Sub Button12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseLeave
        Button12.BackgroundImage = lead_hom.ImageList1.Images(20)
    End Sub
    ''' <summary>
    ''' Prepares the form for a new entry. It proposes the next number the same way setdata does,
    ''' then blanks the other thirteen fields.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
        If db.State = ConnectionState.Closed Then
            db.Open()
        End If
        Me.str = "select *  from CAMPAIGN order by CampaignNo"

        Me.ds2 = obj.returndataset(Me.str)
        db.Close()
        Dim totalrows As Integer = Me.ds2.Tables(0).Rows.Count
        If (totalrows = 0) Then
            Me.Txtcampno.Text = 1
        Else
            totalrows = Integer.Parse(CStr(Me.ds2.Tables(0).Rows(totalrows - 1)(0))) + 1
            Me.Txtcampno.Text = totalrows.ToString()
        End If
        Me.Txtcampowner.Text = ""
        Me.Txtcampname.Text = ""
        Me.Cmbtype.Text = ""
        Me.Cmbstatus.Text = ""
        Me.DateTime1.Text = ""
        Me.DateTime2.Text = ""
        Me.Cmbactive.Text = ""
        Me.txtdescr.Text = ""
        Me.Txtnumsent.Text = ""
        Me.Txtexres.Text = ""
        Me.Txtexrev.Text = ""
        Me.Txtbugcost.Text = ""
        Me.Txtactcost.Text = ""
    End Sub

    Private Sub Button13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseEnter
        Button13.BackgroundImage = lead_hom.ImageList1.Images(1)
    End Sub

    Private Sub Button13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseLeave
        Button13.BackgroundImage = lead_hom.ImageList1.Images(0)
    End Sub

    Private Sub Button15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.MouseEnter
        Button15.BackgroundImage = lead_hom.ImageList1.Images(3)
    End Sub

    Private Sub Button15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.MouseLeave
        Button15.BackgroundImage = lead_hom.ImageList1.Images(2)
    End Sub
    ''' <summary>
    ''' adp is shared by agentdatafnc and Button14; Button16 declares a local adp that hides this
    ''' one. agentindex is a zero-based position in the rows ordered by CampaignNo. It starts at 0
    ''' and no other handler resets it, so choosing from ComboBox1 doesn't move it.
    ''' </summary>
    Dim adp As New OleDbDataAdapter
    Dim agentindex As Integer = 0
    ''' <summary>
    ''' Steps forward one row and re-enables Button14. With 3 rows and agentindex at 2, it becomes
    ''' 3, which is past the last index 2, so Button16 is disabled and a message shows. The index
    ''' stays at 3, so the next Previous click brings it back to 2.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim ds As New DataSet
        Dim adp As New OleDbDataAdapter

        Button14.Enabled = True
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        db.Open()
        adp = New OleDbDataAdapter("select CampaignNo from CAMPAIGN " & "" & " ORDER BY CampaignNo", db)


        adp.Fill(ds, "CAMPAIGN")
        ' agentdatafnc then uses this closed connection. Its adapter's Fill opens the connection
        ' for the query and closes it again.
        db.Close()
        agentindex = agentindex + 1
        Dim data As Integer = ds.Tables(0).Rows.Count
        If agentindex > data - 1 Then
            Button16.Enabled = False
            MessageBox.Show("This is the last data", "Message")


        Else

            Call agentdatafnc(agentindex)
        End If
    End Sub
    ''' <summary>
    ''' Loads the whole table in CampaignNo order and copies the fourteen columns of the row at the
    ''' given position. The untyped parameter hides the agentindex field. An empty table blanks the
    ''' fields. The callers keep the position between 0 and the row count minus 1, since Rows throws
    ''' outside that range.
    ''' </summary>
    Sub agentdatafnc(ByVal agentindex)

        Dim ds As New DataSet
        adp = New OleDbDataAdapter("select * from CAMPAIGN ORDER BY CampaignNo", db)
        adp.Fill(ds, "Agent_Information")
        If ds.Tables(0).Rows.Count = 0 Then
            Me.Txtcampno.Text = ""
            Me.Txtcampowner.Text = ""
            Me.Txtcampname.Text = ""
            Me.Cmbtype.Text = ""
            Me.Cmbstatus.Text = ""
            Me.DateTime1.Text = ""
            Me.DateTime2.Text = ""
            Me.Cmbactive.Text = ""
            Me.txtdescr.Text = ""
            Me.Txtnumsent.Text = ""
            Me.Txtexres.Text = ""
            Me.Txtexrev.Text = ""
            Me.Txtbugcost.Text = ""
            Me.Txtactcost.Text = ""
        Else

            ' The same column positions as the ComboBox1 reader, so both paths fill each control
            ' from the same field.
            Me.Txtcampno.Text = ds.Tables(0).Rows(agentindex)(0).ToString()
            Me.Txtcampowner.Text = ds.Tables(0).Rows(agentindex)(1).ToString()
            Me.Txtcampname.Text = ds.Tables(0).Rows(agentindex)(2).ToString()
            Me.Cmbtype.Text = ds.Tables(0).Rows(agentindex)(3).ToString()
            Me.Cmbstatus.Text = ds.Tables(0).Rows(agentindex)(4).ToString()
            Me.DateTime1.Text = ds.Tables(0).Rows(agentindex)(5).ToString()
            Me.DateTime2.Text = ds.Tables(0).Rows(agentindex)(6).ToString()
            Me.Cmbactive.Text = ds.Tables(0).Rows(agentindex)(7).ToString()
            Me.txtdescr.Text = ds.Tables(0).Rows(agentindex)(8).ToString()
            Me.Txtnumsent.Text = ds.Tables(0).Rows(agentindex)(9).ToString()
            Me.Txtexres.Text = ds.Tables(0).Rows(agentindex)(10).ToString()

            Me.Txtexrev.Text = ds.Tables(0).Rows(agentindex)(11).ToString()
            Me.Txtbugcost.Text = ds.Tables(0).Rows(agentindex)(12).ToString()
            Me.Txtactcost.Text = ds.Tables(0).Rows(agentindex)(13).ToString()

        End If
    End Sub
    Private Sub Button16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.MouseEnter
        Button16.BackgroundImage = lead_hom.ImageList1.Images(17)
    End Sub

    Private Sub Button16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.MouseLeave
        Button16.BackgroundImage = lead_hom.ImageList1.Images(16)
    End Sub
    ''' <summary>
    ''' Steps back one row and re-enables Button16. At index 0 it becomes -1, so Button14 is
    ''' disabled and a message shows. The index stays at -1, so the next Button16 click makes it 0
    ''' and shows the first row.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim ds As New DataSet
        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")

        db.Open()
        Button16.Enabled = True

        ' The connection is left open here, and agentdatafnc then fills through it.
        adp = New OleDbDataAdapter("select CampaignNo from CAMPAIGN  " & "" & " ORDER BY CampaignNo", db)


        adp.Fill(ds, "CAMPAIGN")
        agentindex = agentindex - 1
        Dim data As Integer = ds.Tables(0).Rows.Count
        If agentindex < 0 Then
            Button14.Enabled = False

            MessageBox.Show("No previous data", "Message")


        Else

            Call agentdatafnc(agentindex)
        End If
    End Sub

    Private Sub Button14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.MouseEnter
        Button14.BackgroundImage = lead_hom.ImageList1.Images(19)
    End Sub

    Private Sub Button14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.MouseLeave
        Button14.BackgroundImage = lead_hom.ImageList1.Images(18)
    End Sub

    Private Sub Button_change_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.MouseEnter
        Button_change.BackgroundImage = lead_hom.ImageList1.Images(15)
    End Sub

    Private Sub Button_change_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.MouseLeave
        Button_change.BackgroundImage = lead_hom.ImageList1.Images(14)
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        Button10.BackgroundImage = lead_hom.ImageList1.Images(7)
    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Button10.BackgroundImage = lead_hom.ImageList1.Images(6)
    End Sub

    ''' <summary>
    ''' Setting Handled to the result of Class3.numericonly for the character code discards the
    ''' keystroke whenever that result is True. The same filter is applied to the other number boxes
    ''' below.
    ''' </summary>
    Private Sub Txtnumsent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtnumsent.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txtexres_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtexres.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txtexrev_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtexrev.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txtbugcost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtbugcost.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    Private Sub Txtactcost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtactcost.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub

    ''' <summary>
    ''' The number typed here becomes the CampaignNo cell that setdata later reads with
    ''' Integer.Parse when it proposes the next number.
    ''' </summary>
    Private Sub Txtcampno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txtcampno.KeyPress
        e.Handled = Class3.numericonly(Asc(e.KeyChar))
    End Sub
End Class
