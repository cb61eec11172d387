''' <summary>
''' Builds the connection string from the server, database and optional SQL login the user enters,
''' writes it to SQLSettings.dat beside the exe and also puts it straight into ConnectionString.cs,
''' which reads the file only once, when first used. An empty user ID, after trimming, selects
''' integrated security and leaves the password out. Reset, called by frmActivation before showing
''' the form, blanks every field but the database, which it sets to RPOS_DB. Saving hides the form
''' and shows frmLogin.
''' </summary>
Public Class frmSqlServerSetting

    Public Sub Reset()
        txtServerName.Text = ""
        txtDatabase.Text = "RPOS_DB"
        txtUserID.Text = ""
        txtPassword.Text = ""
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtServerName.Text.Trim() = "" Then
            MsgBox("Server adını daxil edin!", MsgBoxStyle.Exclamation, "SQL Server")
            txtServerName.Focus()
            Return
        End If
        Try
            Dim settings As String = "Data Source=" & txtServerName.Text.Trim() & ";Initial Catalog=" & txtDatabase.Text.Trim() & ";"
            If txtUserID.Text.Trim() = "" Then
                settings &= "Integrated Security=True"
            Else
                settings &= "User ID=" & txtUserID.Text.Trim() & ";Password=" & txtPassword.Text
            End If
            System.IO.File.WriteAllText(Application.StartupPath & "\SQLSettings.dat", settings)
            ConnectionString.cs = settings

            Me.Hide()
            frmLogin.Show()
        Catch ex As Exception
            MsgBox("Xəta: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmSqlServerSetting_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The splash, hidden, is the main form: closing it ends the program.
        frmSplash.Close()
    End Sub
End Class
