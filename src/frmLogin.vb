Imports System.Data.SqlClient

Public Class frmLogin

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        ' Only the user ID is trimmed, so a password of spaces passes this check and goes to the
        ' query exactly as typed.
        If txtUserID.Text.Trim() = "" Or txtPassword.Text = "" Then
            MsgBox("İstifadəçi adını və şifrəni daxil edin!", MsgBoxStyle.Exclamation, "Giriş")
            Return
        End If
        Try
            Using connection As New SqlConnection(ConnectionString.cs)
                connection.Open()
                Using command As New SqlCommand("SELECT COUNT(*) FROM Registration WHERE UserID = @u AND Password = @p", connection)
                    command.Parameters.AddWithValue("@u", txtUserID.Text.Trim())
                    command.Parameters.AddWithValue("@p", txtPassword.Text)
                    ' Any count above zero lets the user in, and whether the match ignores case is
                    ' left to the database.
                    If CInt(command.ExecuteScalar()) = 0 Then
                        MsgBox("İstifadəçi adı və ya şifrə yanlışdır!", MsgBoxStyle.Critical, "Giriş")
                        Return
                    End If
                End Using
            End Using
            ' Session values load only after a match and inside the Try, so a failure here shows
            ' the error box and leaves this form visible.
            LoadSessionValues()

            Me.Hide()
            ' When the QR settings form closes, this hidden form closes too, and its FormClosed
            ' handler then closes the splash.
            AddHandler frmQRSettings.FormClosed, AddressOf QRSettings_FormClosed
            frmQRSettings.Show()
        Catch ex As Exception
            MsgBox("Xəta: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub QRSettings_FormClosed(sender As Object, e As FormClosedEventArgs)
        Me.Close()
    End Sub

    Private Sub frmLogin_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The splash, hidden, is the main form: closing it ends the program.
        frmSplash.Close()
    End Sub
End Class
