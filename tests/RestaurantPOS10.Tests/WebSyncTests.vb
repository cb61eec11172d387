''' <summary>
''' Checks that WebSync.SendToWeb posts dishes to the QR-menu server named by environment variables.
''' Each test first calls UseQrMenu, which resets the shared SessionConfig URL and key, so one
''' test's changed key never carries into another. Each test counts the record file's lines before
''' sending and compares only the lines added after, so earlier runs' records don't matter.
''' </summary>
Public Class WebSyncTests

    ''' <summary>Points the session values at the QR-menu stand-in that .ci/run starts; returns its record file.</summary>
    Private Shared Function UseQrMenu() As String
        Dim url As String = Environment.GetEnvironmentVariable("RPOS_QRMENU_URL")
        Assert.False(String.IsNullOrEmpty(url), "RPOS_QRMENU_URL is not set: start stubs/QrMenu (see README)")
        RestaurantPOS10.SessionConfig.API_URL = url
        RestaurantPOS10.SessionConfig.X_API_KEY = Environment.GetEnvironmentVariable("RPOS_QRMENU_KEY")
        Return Environment.GetEnvironmentVariable("RPOS_QRMENU_LOG")
    End Function

    ''' <summary>
    ''' A missing file yields an empty array, so the count taken before the first send is zero.
    ''' </summary>
    Private Shared Function Records(file As String) As String()
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    <Fact>
    Public Sub TwoDishesReachTheQrMenuWithTheirFields()
        Dim log As String = UseQrMenu()
        ' The image path later given to SendToWeb points into this folder under the startup path.
        IO.Directory.CreateDirectory(Application.StartupPath & "/images")
        ' These bytes are "+/+/AQ==" in base64, whose characters the form encoding must carry through.
        IO.File.WriteAllBytes(Application.StartupPath & "/images/x.png", New Byte() {&HFB, &HFF, &HBF, &H1})
        Dim before As Integer = Records(log).Length

        Dim messages = TestEnv.CatchMessages(
            Sub()
                ' The comma-decimal price "12,50" must reach the record as "12.50", and an empty
                ' image path as an empty description.
                RestaurantPOS10.WebSync.SendToWeb("Plov", "12,50", "Main", "Hotel A", "\images\x.png", "7")
                RestaurantPOS10.WebSync.SendToWeb("Tea", "3", "Drinks", "Hotel A", "", "7")
            End Sub)

        ' An empty list means neither send showed a message.
        Assert.Empty(messages)
        Assert.Equal(New String() {
            "{""hotel_name"":""Hotel A"",""dish"":""Plov"",""price"":""12.50"",""category"":""Main"",""description"":""+/+/AQ=="",""store_id"":""7""}",
            "{""hotel_name"":""Hotel A"",""dish"":""Tea"",""price"":""3"",""category"":""Drinks"",""description"":"""",""store_id"":""7""}"},
            Records(log).Skip(before).ToArray())
    End Sub

    <Fact>
    Public Sub AWrongKeyBringsTheServersErrorReplyToTheMessage()
        Dim log As String = UseQrMenu()
        ' Appending to the key guarantees a mismatch, whatever the configured key is.
        RestaurantPOS10.SessionConfig.X_API_KEY &= "-wrong"
        Dim before As Integer = Records(log).Length

        Dim messages = TestEnv.CatchMessages(
            Sub() RestaurantPOS10.WebSync.SendToWeb("Plov", "12,50", "Main", "Hotel A", "", "7"))

        Assert.Single(messages)
        Assert.StartsWith("Server xətası: {""status"":""error""", messages(0))
        ' An unchanged count shows that the rejected request added no record.
        Assert.Equal(before, Records(log).Length)
    End Sub
End Class
