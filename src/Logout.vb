' Ends the running session and sends the user back to the login panel, or closes and opens a
' purchase or vendor web page. On load, the form swaps the trial labels for a paid label when the
' login form reports a paid license. The logout handler turns off the main form's timers. It then
' marks every login2 row as logged out in the local Access database and hides the parent form.
' Finally it shrinks the main form to a login strip, refilling the user id when the first row's
' remember flag is set.
Imports System.Math
Imports System.Windows
Imports System.Data
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine.ReportDocument
Imports System
Imports Microsoft.ReportViewer.WinForms
Imports System.IO
Imports System.IO.Directory
Imports System.IO.path
Public Class Logout
    Dim db As New OleDb.OleDbConnection
    Dim com As New OleDb.OleDbCommand
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' The change happens only when the trimmed text is exactly "Paid"; any other value leaves the
    ''' trial labels as they are.
    ''' </summary>
    Private Sub Logout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Trim(frmlogin.lbl_trialsleft.Text) = "Paid" Then
            Label2.Visible = False
            Label6.Visible = False
            Label4.Text = "Paid : "
            Label3.Text = frmlogin.TextBox1.Text
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Hide()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            ' Close runs before the browser starts, so if Process.Start throws, the message box
            ' appears after this form has already closed.
            Close()
            main_form.WindowState = FormWindowState.Minimized
            System.Diagnostics.Process.Start("iexplore.exe", "https://www.2checkout.com/2co/buyer/orderpage?sid=YOUR_SELLER_ID")
        Catch ex As Exception
            MsgBox("No Internet connection found. Please check your internet connection.", , "Zoom Sales")
        End Try
    End Sub

    Private Sub cmd_continue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_continue.Click
        Try
            Close()
            parent_form.WindowState = FormWindowState.Minimized
            System.Diagnostics.Process.Start("iexplore.exe", "http://www.sales-vendor.example/")
        Catch ex As Exception
            MsgBox("No Internet connection found. Please check your internet connection.", , "Zoom Sales")
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            ' The database file is looked up in the current working directory, not the program's
            ' folder, so if the working directory changes, Open fails into the catch below.
            db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" _
                                              & "Data Source=" & Directory.GetCurrentDirectory & "\welvibex.mdb;User Id=;Password=;")
            ' The timers are turned off before the database is opened, so they stay off even if
            ' the update below fails.
            main_form.Timer1.Enabled = False
            timer_en = False
            parent_form.Visible = False

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If


            com = New OleDbCommand("update login2 set loginstatus = false", db)
            com.ExecuteNonQuery()
            parent_form.ShowInTaskbar = False
            parent_form.Hide()
            main_form.Timer_btn.Enabled = False
            main_form.Show()
            ' A fixed size of 195 by 740 pixels narrows the main form to a side strip that shows
            ' only the login panel.
            main_form.Size = New System.Drawing.Size(195, 740)

            main_form.TextBox1.Visible = False
            main_form.panel_login.Visible = False
            main_form.Panel2.Visible = False
            main_form.Panel_image.Visible = True
            main_form.loginpnl.Visible = True
            main_form.GroupPanel1.Visible = False

            main_form.ShowInTaskbar = False
            main_form.BringToFront()
            main_form.c.Hide()

            Dim da As OleDbDataAdapter = New OleDbDataAdapter
            Dim ds As DataSet = New DataSet
            da = New OleDbDataAdapter("select * from login2", db)
            ds.Clear()
            da.Fill(ds)
            ' Column 12 of the first row is read as the remember flag. If login2 is empty, Rows(0)
            ' throws and the catch shows the error message. When the flag is true, column 0 fills
            ' the user id box; otherwise only the password box is cleared.
            If ds.Tables(0).Rows(0).Item(12) = True Then
                main_form.CheckBox1.Checked = True
                main_form.uidtxt.Text = ds.Tables(0).Rows(0).Item(0)

            Else
                main_form.pwdtxt.Text = ""


            End If

            main_form.loginpnl.Visible = True
            main_form.GroupPanel1.Visible = False

            main_form.ShowInTaskbar = False
            main_form.BringToFront()
            main_form.c.Hide()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed and disposed whether or not the update succeeded, and
            ' Me.Close runs after both outcomes.
            db.Close()
            db.Dispose()
        End Try

        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
