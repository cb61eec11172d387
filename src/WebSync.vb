' Posts one dish record to a web endpoint as form fields, embedding the dish image as Base64 text.
' The image path is resolved under the application's startup folder, and a missing or unreadable
' image leaves the description empty instead of stopping the upload. Failures are reported to the
' user in message boxes rather than thrown to the caller.
Imports System.Net
Imports System.Text
Imports System.IO

Public Module WebSync
    Public Sub SendToWeb(dishName As String, price As String, category As String, hotelName As String, imagePath As String, storeId As String)
        Try
            Dim base64 As String = ""
            ' Leading slashes are stripped so Path.Combine treats the path as relative, because a
            ' rooted second argument would replace the startup folder; for example "\img\a.jpg"
            ' becomes "img\a.jpg".
            Dim cleanPath As String = If(imagePath, "").TrimStart("\"c).TrimStart("/"c)
            Dim fullPath As String = Path.Combine(Application.StartupPath, cleanPath)

            If Not String.IsNullOrEmpty(imagePath) AndAlso File.Exists(fullPath) Then
                Try
                    base64 = Convert.ToBase64String(File.ReadAllBytes(fullPath))
                Catch ex As Exception
                End Try
            End If

            Using client As New WebClient()
                client.Encoding = Encoding.UTF8
                client.Headers.Add("Accept", "application/json")
                client.Headers.Add("X-API-KEY", X_API_KEY)

                Dim data As New Specialized.NameValueCollection

                data("hotel_name") = hotelName

                data("dish") = dishName
                ' A comma decimal separator becomes a dot, so "12,50" is sent as "12.50".
                data("price") = price.Replace(",", ".")
                data("category") = category
                ' The image travels in the description field; it is empty when no readable file
                ' was found.
                data("description") = base64

                data("store_id") = storeId

                Dim res As Byte() = client.UploadValues(API_URL, "POST", data)
                Dim responseStr As String = Encoding.UTF8.GetString(res)

                ' This is a plain substring test on the raw body, so any response containing
                ' "false" or "error" anywhere is shown as a server error.
                If responseStr.Contains("false") Or responseStr.Contains("error") Then
                    MsgBox("Server xətası: " & responseStr, vbCritical)
                End If
            End Using
        Catch ex As Exception
            ' This also catches the WebException that UploadValues raises for HTTP error statuses,
            ' and a null price failing at the Replace call.
            MsgBox("Bağlantı xətası: " & ex.Message, vbCritical)
        End Try
    End Sub
End Module
