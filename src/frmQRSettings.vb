Imports System.Data.SqlClient

Public Class frmQRSettings


    Private Sub frmQRSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Shows the session values. The save handler writes back whatever these three boxes hold.
        txtStoreID.Text = StoreID
        txtApiUrl.Text = API_URL
        txtApiKey.Text = X_API_KEY

    End Sub

    Private Sub btnSaveConfig_Click(sender As Object, e As EventArgs) Handles btnSaveConfig.Click
        Try
            ' The three updates share one connection and one transaction, so a failure partway
            ' saves none of the keys.
            Using connection As New SqlConnection(ConnectionString.cs)
                connection.Open()
                Dim transaction As SqlTransaction = connection.BeginTransaction()
                ' A missing ConfigKey row updates nothing and raises no error; no row is inserted.
                Using command As New SqlCommand("UPDATE R_SystemConfig SET ConfigValue = @v WHERE ConfigKey = 'StoreID'", connection, transaction)
                    command.Parameters.AddWithValue("@v", txtStoreID.Text)
                    command.ExecuteNonQuery()
                End Using

                Using command As New SqlCommand("UPDATE R_SystemConfig SET ConfigValue = @v WHERE ConfigKey = 'API_URL'", connection, transaction)
                    command.Parameters.AddWithValue("@v", txtApiUrl.Text)
                    command.ExecuteNonQuery()
                End Using
                Using command As New SqlCommand("UPDATE R_SystemConfig SET ConfigValue = @v WHERE ConfigKey = 'X_API_KEY'", connection, transaction)
                    command.Parameters.AddWithValue("@v", txtApiKey.Text)
                    command.ExecuteNonQuery()
                End Using
                transaction.Commit()
                ' --- MODUL YADDAŞININ YENİLƏNMƏSİ ---
                ' İstifadəçi form açıq ikən ayarları dəyişsə, modul dərhal bunu bilir
                StoreID = txtStoreID.Text
                API_URL = txtApiUrl.Text
                X_API_KEY = txtApiKey.Text

                MsgBox("Ayarlar uğurla təmizləndi!", MsgBoxStyle.Information, "Sistem")
                Me.Close()
            End Using
        Catch ex As Exception
            ' The form stays open, and the session values keep their old contents because they are
            ' assigned only after all three updates succeed.
            MsgBox("Xəta: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
