Imports System.Data.SqlClient
Imports RestaurantPOS10.My

''' <summary>Login against Registration, the session values from R_SystemConfig, and their settings form.</summary>
Public Class LoginAndQRSettingsTests

    Private Shared Sub Execute(sql As String, ParamArray values() As Object)
        Using connection As New SqlConnection(RestaurantPOS10.ConnectionString.cs)
            connection.Open()
            Using command As New SqlCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Reads one R_SystemConfig value straight from the table. This checks what btnSaveConfig wrote
    ''' to the database, apart from the session values it also updates.
    ''' </summary>
    Private Shared Function ConfigValue(key As String) As String
        Using connection As New SqlConnection(RestaurantPOS10.ConnectionString.cs)
            connection.Open()
            Using command As New SqlCommand("SELECT ConfigValue FROM R_SystemConfig WHERE ConfigKey = @k", connection)
                command.Parameters.AddWithValue("@k", key)
                Return CStr(command.ExecuteScalar())
            End Using
        End Using
    End Function

    <Fact>
    Public Sub LoginChecksRegistrationThenOpensTheQRSettingsWithTheSessionValues()
        UseDatabase()
        ' Deleting first lets the insert that follows succeed when a row from an earlier run is
        ' still there, and leaves exactly one "kassir" row for the login to match.
        Execute("DELETE FROM Registration WHERE UserID = @p0", "kassir")
        Execute("INSERT INTO Registration (UserID, UserType, Password, Name, JoiningDate, Active) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                "kassir", "Admin", "s3cret", "Kassir", New DateTime(2026, 1, 5), "Yes")
        ' These UPDATEs only take effect if the StoreID, API_URL and X_API_KEY rows already exist.
        ' Their values are what a successful login should copy into the session and into the
        ' settings boxes.
        Execute("UPDATE R_SystemConfig SET ConfigValue = @p0 WHERE ConfigKey = 'StoreID'", "store-7")
        Execute("UPDATE R_SystemConfig SET ConfigValue = @p0 WHERE ConfigKey = 'API_URL'", "http://127.0.0.1:1/sync.php")
        Execute("UPDATE R_SystemConfig SET ConfigValue = @p0 WHERE ConfigKey = 'X_API_KEY'", "key-7")

        ' MyProject.Forms gives the default instances that the program's own navigation uses, so
        ' the test checks the same frmQRSettings that the login opens.
        Dim login As RestaurantPOS10.frmLogin = MyProject.Forms.frmLogin
        login.Show()
        login.txtUserID.Text = "kassir"
        login.txtPassword.Text = ""
        ' A blank password is expected to produce exactly one validation message, and a wrong
        ' password a different single message.
        Assert.Equal({"İstifadəçi adını və şifrəni daxil edin!"}, CatchMessages(Sub() login.btnLogin.PerformClick()))
        login.txtPassword.Text = "wrong"
        Assert.Equal({"İstifadəçi adı və ya şifrə yanlışdır!"}, CatchMessages(Sub() login.btnLogin.PerformClick()))
        ' After both failed attempts the login stays on screen and the settings form has not been
        ' shown.
        Assert.True(login.Visible)
        Assert.False(MyProject.Forms.frmQRSettings.Visible)

        login.txtPassword.Text = "s3cret"
        ' A correct password shows no message box at all.
        Assert.Empty(CatchMessages(Sub() login.btnLogin.PerformClick()))
        Dim settings As RestaurantPOS10.frmQRSettings = MyProject.Forms.frmQRSettings
        Assert.False(login.Visible)
        Assert.True(settings.Visible)
        Assert.Equal("store-7", RestaurantPOS10.StoreID)
        Assert.Equal("store-7", settings.txtStoreID.Text)
        Assert.Equal("http://127.0.0.1:1/sync.php", settings.txtApiUrl.Text)
        Assert.Equal("key-7", settings.txtApiKey.Text)

        ' Closing the settings ends the program, through the login and the hidden splash.
        Dim splash As RestaurantPOS10.frmSplash = MyProject.Forms.frmSplash
        ' The splash reference is taken before closing because reading a disposed default instance
        ' through MyProject.Forms gives a new form, so IsDisposed can only be checked on the
        ' captured references.
        settings.Close()
        Assert.True(login.IsDisposed)
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub QRSettingsSaveIntoTheDatabaseAndTheSessionValues()
        ' The working connection string is kept so it can be restored after the failing save
        ' attempt.
        Dim cs As String = UseDatabase()
        Dim settings As New RestaurantPOS10.frmQRSettings()
        settings.Show()
        ' The user types into the value boxes; the caption boxes beside them stay as they are.
        Assert.All({settings.TextBox1, settings.TextBox2, settings.TextBox3}, Sub(t) Assert.True(t.ReadOnly))
        settings.txtStoreID.Text = "store-9"
        settings.txtApiUrl.Text = "http://127.0.0.1:2/sync.php"
        settings.txtApiKey.Text = "key-9"

        ' With the database unreachable nothing is saved and the session values keep their contents.
        RestaurantPOS10.StoreID = "before"
        ' This connection string is expected to fail. Connect Timeout=2 keeps the wait to about
        ' two seconds instead of the default.
        RestaurantPOS10.ConnectionString.cs = "Data Source=127.0.0.1,1;Initial Catalog=RPOS_DB;User ID=sa;Password=sa;Connect Timeout=2"
        Dim texts As List(Of String) = CatchMessages(Sub() settings.btnSaveConfig.PerformClick())
        ' A failed save gives one message that starts with the error prefix. StoreID keeps
        ' "before", which shows the session values change only after the database write succeeds.
        Assert.Single(texts)
        Assert.StartsWith("Xəta: ", texts(0))
        Assert.Equal("before", RestaurantPOS10.StoreID)
        Assert.True(settings.Visible)

        RestaurantPOS10.ConnectionString.cs = cs
        ' Once the string is restored, the save gives its one success message. Both the table and
        ' the session then hold the typed values, and the form closes itself.
        Assert.Equal({"Ayarlar uğurla təmizləndi!"}, CatchMessages(Sub() settings.btnSaveConfig.PerformClick()))
        Assert.Equal("store-9", ConfigValue("StoreID"))
        Assert.Equal("http://127.0.0.1:2/sync.php", ConfigValue("API_URL"))
        Assert.Equal("key-9", ConfigValue("X_API_KEY"))
        Assert.Equal("store-9", RestaurantPOS10.StoreID)
        Assert.Equal("http://127.0.0.1:2/sync.php", RestaurantPOS10.API_URL)
        Assert.Equal("key-9", RestaurantPOS10.X_API_KEY)
        Assert.True(settings.IsDisposed)
    End Sub
End Class
