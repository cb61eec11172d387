Public Class frmActivation

    Private Sub btnActivate_Click(sender As Object, e As EventArgs) Handles btnActivate.Click
        If txtLicenseKey.Text.Trim() = "" Then
            MsgBox("Lisenziya açarını daxil edin!", MsgBoxStyle.Exclamation, "Lisenziya")
            txtLicenseKey.Focus()
            Return
        End If

        ' The splash has already said why a key is refused.
        If Not frmSplash.SyncLicenseWithServer(txtLicenseKey.Text.Trim()) Then Return

        Me.Hide()
        If Not System.IO.File.Exists(Application.StartupPath & "\SQLSettings.dat") Then
            frmSqlServerSetting.Reset()
            frmSqlServerSetting.Show()
        Else
            frmLogin.Show()
        End If
    End Sub

    Private Sub frmActivation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The splash, hidden, is the main form: closing it ends the program.
        frmSplash.Close()
    End Sub
End Class
