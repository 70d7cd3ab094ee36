Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Public Class addnewuser
    ''' <summary>
    ''' Connection to welvibex.mdb in the current working directory. Each handler opens it just
    ''' around its own query and closes it afterwards.
    ''' </summary>
    Dim db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Directory.GetCurrentDirectory & "\welvibex.mdb;" & _
    "User Id=;" & "Password=;")
    ''' <summary>
    ''' userN is the number shown on the label, which is the row count at load plus 2. userTemp
    ''' starts as that row count and rises by one per successful save.
    ''' </summary>
    Dim userN As Integer
    Dim userTemp As Integer

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbprofile.SelectedIndexChanged

    End Sub

    Private Sub addnewuser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cmddb As New OleDbCommand("SELECT count(*) from multiuser", db)

        db.Open()
        Dim num As OleDbDataReader = cmddb.ExecuteReader()

        num.Read()
        ' Example: with 1 existing row, the label shows "#3" and userTemp becomes 1.
        userN = CInt(num(0)) + 2
        chkactive.Checked = True
        lbluserN.Text = "#" & userN
        userTemp = CInt(num(0))
        num.Close()
        db.Close()
        lblmessage.Visible = False
    End Sub
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim cmddb As OleDbCommand
        Try
            If txt_password.Text = txtconfirm.Text Then
                ' The username must be an email address: letters, digits, underscore, hyphen or
                ' dot before "@", then a bracketed dotted-number prefix or dotted host labels,
                ' ending in 2–4 letters or 1–3 digits.
                Dim re As Regex = New Regex("^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")
                If re.IsMatch(txt_username.Text) Then

                Else
                    MsgBox("Please Enter Your valid email address (example : me@domain.com)", , "ZoomSales")
                    txt_username.Focus()
                    Exit Sub
                End If
                ' Positional "?" parameters bind in the order they are added, so the seven
                ' AddWithValue calls must follow the column order of multiuser.
                cmddb = New OleDbCommand("INSERT INTO multiuser values(?,?,?,?,?,?,?)", db)
                cmddb.Parameters.AddWithValue("?", txt_username.Text)
                cmddb.Parameters.AddWithValue("?", txtname.Text)
                ' The password is kept as a salted PBKDF2 hash, Base64 salt and hash joined by ":".
                Dim hash As New System.Security.Cryptography.Rfc2898DeriveBytes(txt_password.Text, 16, 10000)
                ' Passing 16 makes the class generate a random 16-byte salt; 10000 iterations then
                ' derive a 32-byte key.
                cmddb.Parameters.AddWithValue("?", Convert.ToBase64String(hash.Salt) & ":" & Convert.ToBase64String(hash.GetBytes(32)))
                cmddb.Parameters.AddWithValue("?", txtcountry.Text)
                ' If no item is selected, SelectedItem.ToString throws; the Catch below shows that
                ' error and nothing is inserted.
                cmddb.Parameters.AddWithValue("?", cmbprofile.SelectedItem.ToString)
                cmddb.Parameters.AddWithValue("?", cmbrole.SelectedItem.ToString)
                cmddb.Parameters.AddWithValue("?", chkactive.Checked)

                ' Inserts only while userTemp is below 4. Example: at 3 the fourth row is saved
                ' and the form locks; at 4 it is refused.
                If userTemp < 4 Then
                    db.Open()
                    cmddb.ExecuteNonQuery()
                    txtname.Text = ""
                    txt_username.Text = ""
                    txt_password.Text = ""
                    txtconfirm.Text = ""
                    txtcountry.Text = ""
                    If chkactive.Checked = False Then
                        chkactive.Checked = True
                    End If
                    txtname.Focus()
                    userN = userN + 1
                    lbluserN.Text = "#" & userN
                    db.Close()
                    If userTemp = 3 Then
                        GroupBox1.Visible = False
                        lblmessage.Visible = True
                        lblmessage.Text = "No more user can be created"
                        btnsave.Visible = False
                    End If
                    ' The increment comes after the userTemp = 3 check, so the form locks on the
                    ' save that fills the last slot.
                    userTemp = userTemp + 1

                Else
                    lblmessage.Visible = True
                    lblmessage.Text = "No more user can be created"
                    GroupBox1.Visible = False
                    Exit Sub

                End If


            Else
                MsgBox("Your passwords does not match", , "ZoomSales")

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs even after an exception, so the connection is never left open.
            db.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides rather than closes the form, so the instance keeps its counters if shown again.
        Me.Hide()
        info.BringToFront()
    End Sub
End Class
