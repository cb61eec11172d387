Imports RestaurantPOS10.My

''' <summary>The forms that the splash shows: licence activation and the first-run database setting.</summary>
Public Class StartFormsTests

    ''' <summary>
    ''' This is the file, beside the program, where the SQL setting form stores its connection
    ''' string. The test deletes it afterwards.
    ''' </summary>
    Private Shared ReadOnly SettingsFile As String = System.Windows.Forms.Application.StartupPath & "\SQLSettings.dat"

    <Fact>
    Public Sub ActivationRefusesAnEmptyKeyAndAKeyNoServerConfirms()
        ' The splash is captured before the activation closes, since reading a disposed default
        ' instance through MyProject.Forms gives a new form.
        Dim splash As RestaurantPOS10.frmSplash = MyProject.Forms.frmSplash
        Dim activation As RestaurantPOS10.frmActivation = MyProject.Forms.frmActivation
        activation.Show()

        ' A key of spaces only counts as empty and gives the single prompt message.
        activation.txtLicenseKey.Text = "  "
        Dim texts As List(Of String) = CatchMessages(Sub() activation.btnActivate.PerformClick())
        Assert.Equal({"Lisenziya açarını daxil edin!"}, texts)

        ' A key that no server confirms gives one message starting with the server-error prefix.
        ' The form stays open and the key is not written to the License settings.
        activation.txtLicenseKey.Text = "ABCD-1234"
        texts = CatchMessages(Sub() activation.btnActivate.PerformClick())
        Assert.Single(texts)
        Assert.StartsWith("Server xətası: ", texts(0))
        Assert.True(activation.Visible)
        ' GetSetting returns the "" default when no key is stored under RestaurantPOS/License/Key.
        Assert.NotEqual("ABCD-1234", GetSetting("RestaurantPOS", "License", "Key", ""))

        ' Closing it ends the program: the hidden splash, the main form, is closed with it.
        activation.Close()
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub SqlServerSettingRefusesAnEmptyServerAndSavesTheSettings()
        Dim setting As RestaurantPOS10.frmSqlServerSetting = MyProject.Forms.frmSqlServerSetting
        ' Saving replaces the shared connection string, so the old one is kept and put back in
        ' Finally.
        Dim oldCs As String = RestaurantPOS10.ConnectionString.cs
        Try
            setting.txtServerName.Text = "old"
            setting.txtDatabase.Text = "other"
            ' Reset clears the server name and puts RPOS_DB back as the database.
            setting.Reset()
            Assert.Equal("", setting.txtServerName.Text)
            Assert.Equal("RPOS_DB", setting.txtDatabase.Text)
            setting.Show()

            Dim texts As List(Of String) = CatchMessages(Sub() setting.btnSave.PerformClick())
            Assert.Equal({"Server adını daxil edin!"}, texts)
            ' An empty server name is refused before any file is written.
            Assert.False(IO.File.Exists(SettingsFile))

            setting.txtServerName.Text = "127.0.0.1,14330"
            setting.txtUserID.Text = "sa"
            setting.txtPassword.Text = "pw"
            setting.btnSave.PerformClick()

            ' The fields are joined as Data Source, Initial Catalog, User ID and Password with no
            ' trailing semicolon. The same text goes to the file and to ConnectionString.cs.
            Dim expected As String = "Data Source=127.0.0.1,14330;Initial Catalog=RPOS_DB;User ID=sa;Password=pw"
            Assert.Equal(expected, IO.File.ReadAllText(SettingsFile))
            Assert.Equal(expected, RestaurantPOS10.ConnectionString.cs)
            Assert.False(setting.Visible)
            Assert.True(MyProject.Forms.frmLogin.Visible)
        Finally
            ' The file, the connection string and the login form are restored here so later tests
            ' start from the same state.
            IO.File.Delete(SettingsFile)
            RestaurantPOS10.ConnectionString.cs = oldCs
            MyProject.Forms.frmLogin.Hide()
        End Try
    End Sub
End Class
