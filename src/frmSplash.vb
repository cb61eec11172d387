Imports System.Management

''' <summary>
''' Shows a startup splash whose timer advances a progress bar and then opens the activation, SQL
''' settings or login form. On the first tick it checks for an update and decides license validity.
''' The license is checked online using the processor ID, and any exception falls back to an expiry
''' value cached in the registry. SyncLicenseWithServer is public so other forms can send a license
''' key; on success it saves that key and the expiry.
''' </summary>
Public Class frmSplash

    ''' <summary>
    ''' Set once on the first tick and read only when the bar reaches 100.
    ''' </summary>
    Private isLicenseValid As Boolean = False

    Private apiKey As String = "YOUR_API_KEY"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Stopping the timer first keeps the blocking network calls and message boxes of the
            ' first tick from being re-entered by further ticks. It is restarted only while
            ' progress is below 100.
            Timer1.Enabled = False
            Me.Label3.Visible = Not Me.Label3.Visible

            ' The value is 0 only before the first increment, so the update and license checks run
            ' once.
            If ProgressBar1.Value = 0 Then
                Call CheckUpdate()
                Me.isLicenseValid = CheckFullLicenseStatus()
            End If

            If ProgressBar1.Value < 100 Then
                ' Steps of 2 from 0 reach exactly 100 on the 50th tick, so the Else branch runs on
                ' the 51st.
                Me.ProgressBar1.Value += 2
                Me.Label3.Text = "Sistem yoxlanılır..."
                Timer1.Enabled = True
            Else
                Timer1.Enabled = False

                If Not Me.isLicenseValid Then
                    frmActivation.Show()
                Else

                    Dim pathToSQL As String = Application.StartupPath & "\SQLSettings.dat"

                    ' With no settings file, the user goes to SQL setup and the early Return keeps
                    ' the login form from also opening.
                    If Not System.IO.File.Exists(pathToSQL) Then
                        frmSqlServerSetting.Reset()
                        frmSqlServerSetting.Show()
                        Me.Hide()
                        Return
                    End If
                    frmLogin.Show()
                End If
                Me.Hide()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Xəta!")
        End Try
    End Sub

    Sub CheckUpdate()
        Try

            Dim currentVersion As String = "11.2"

            Dim versionInfoUrl As String = "https://pelsavex.example/updates/version.txt"

            Using client As New System.Net.WebClient()

                ' The versions are compared as trimmed text, so any difference counts as an
                ' update.
                Dim onlineVersion As String = client.DownloadString(versionInfoUrl).Trim()

                If onlineVersion <> currentVersion Then
                    If MsgBox("Proqramın yeni versiyası (" & onlineVersion & ") mövcuddur. Yenilənmə yüklənsin?",
                              MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Yenilənmə Tapıldı") = MsgBoxResult.Yes Then

                        ' If the updater is missing, a message is shown and startup continues
                        ' normally.
                        If System.IO.File.Exists(Application.StartupPath & "\Updater.exe") Then
                            System.Diagnostics.Process.Start(Application.StartupPath & "\Updater.exe")
                            Application.Exit()
                            End
                        Else
                            MsgBox("Updater.exe tapılmadı! Zəhmət olmasa adminlə əlaqə saxlayın.", MsgBoxStyle.Critical)
                        End If
                    End If
                End If

            End Using
        Catch
            ' İnternet yoxdursa və ya server yoxdursa, yeniləmə yoxlanmır və proqram davam edir
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Centers Panel1 in the client area, for example (800 / 2) - (300 / 2) = 250 for the X
        ' position.
        Panel1.Location = New Point((Me.ClientSize.Width / 2) - (Me.Panel1.Size.Width / 2), (Me.ClientSize.Height / 2) - (Me.Panel1.Size.Height / 2))
        txtHardwareID.Text = GetHWID()
    End Sub

    Private Function CheckFullLicenseStatus() As Boolean

        Try

            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

            Dim hwid As String = GetHWID()

            Dim url As String = $"https://qr.pelsavex.example/api/check-license?hwid={hwid}&key={apiKey}"

            Using client As New System.Net.WebClient()
                client.Headers.Add("user-agent", "Mozilla/4.0")
                ' Upper-casing makes the status match case-insensitive, so the expiry text saved
                ' below is upper-case too.
                Dim response As String = client.DownloadString(url).ToUpper()

                ' BLOCKED is checked before ACTIVE and ends the process at once.
                If response.Contains("""STATUS"":""BLOCKED""") Then

                    MsgBox("Lisenziyanın Müddəti Bitdiyi üçün, Girişiniz Məhdudlaşdırılıb. Texniki Dəstək: Əlaqə: +99400 000 00 00.", MsgBoxStyle.Critical, "Lisenziya Xəbərdarlığı")
                    Application.Exit() : End : Return False
                ElseIf response.Contains("""STATUS"":""ACTIVE""") Then

                    ' Takes the text after the first EXPIRY":" marker up to the next double quote.
                    ' If the marker is missing, index (1) throws and the Catch falls back to the
                    ' local check.
                    Dim expiry As String = response.Split(New String() {"EXPIRY"":"""}, StringSplitOptions.None)(1).Split(New Char() {""""c})(0)
                    SaveSetting("RestaurantPOS", "License", "Expiry", expiry)
                    Return True
                End If
            End Using
        Catch ex As Exception
            ' İnternet yoxdursa və ya server xətası varsa, lokal yoxlama
            Return CheckLocalLicense()
        End Try
        ' Reached when the server answers with neither status. The cached expiry is not consulted
        ' in that case.
        Return False
    End Function

    Private Function CheckLocalLicense() As Boolean
        Try
            Dim storedExpiry As String = GetSetting("RestaurantPOS", "License", "Expiry", "")

            ' An empty value means no expiry was ever saved by a successful online check.
            If storedExpiry = "" Then Return False

            ' A value that does not parse throws and is caught below as unlicensed.
            Dim expiryDate As DateTime = DateTime.Parse(storedExpiry)

            ' Only the dates are compared, so the license stays valid through the whole expiry
            ' day.
            If DateTime.Now.Date <= expiryDate.Date Then
                Return True
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function

    Public Function SyncLicenseWithServer(Optional ByVal manualKey As String = "") As Boolean
        Try

            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12

            ' A key passed in takes priority over the stored key, and a fixed default is used when
            ' neither exists.
            Dim licKey As String = If(manualKey <> "", manualKey, GetSetting("RestaurantPOS", "License", "Key", "Yoxdur"))
            Dim hwid As String = GetHWID()

            Dim url As String = $"https://qr.pelsavex.example/api/check-license?hwid={hwid}&key={apiKey}&license_key={licKey}"

            Using client As New System.Net.WebClient()

                Dim response As String = client.DownloadString(url).ToUpper()

                ' Nothing is saved unless the status is ACTIVE, so a rejected key never replaces
                ' the stored one. Errors here show a message instead of falling back to the local
                ' check.
                If response.Contains("""STATUS"":""ACTIVE""") Then
                    Dim expiryStr As String = response.Split(New String() {"EXPIRY"":"""}, StringSplitOptions.None)(1).Split(New Char() {""""c})(0)
                    SaveSetting("RestaurantPOS", "License", "Expiry", expiryStr)
                    SaveSetting("RestaurantPOS", "License", "Key", licKey)
                    Return True
                End If
            End Using
        Catch ex As Exception

            MsgBox("Server xətası: " & ex.Message)
        End Try
        Return False
    End Function

    Private Function GetHWID() As String
        Dim hwid As String = ""
        Try

            ' Only the first processor's ID is used. If there are no results the ID stays empty,
            ' and a query error gives UNKNOWN_ID.
            Dim searcher As New System.Management.ManagementObjectSearcher("Select ProcessorID From Win32_Processor")
            Dim moc As System.Management.ManagementObjectCollection = searcher.Get()
            For Each mo As System.Management.ManagementObject In moc
                hwid = mo("ProcessorID").ToString()
                Exit For
            Next
        Catch
            hwid = "UNKNOWN_ID"
        End Try
        Return hwid
    End Function

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
