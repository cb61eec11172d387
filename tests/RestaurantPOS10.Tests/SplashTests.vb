''' <summary>
''' Shows a new splash and pumps the message loop every 5 ms, for at most 30 seconds, until the
''' splash hides itself. No message box may appear, the progress bar must end at 100 and the default
''' activation form must be visible. The test then hides that form and disposes the splash.
''' </summary>
Public Class SplashTests

    <Fact>
    Public Sub WithNoStoredLicenceTheSplashEndsOnActivation()
        Dim splash As New RestaurantPOS10.frmSplash()
        ' The update and licence hosts can't be reached: both checks go on silently.
        Dim texts As List(Of String) = CatchMessages(
            Sub()
                splash.Show()
                Dim until As DateTime = DateTime.Now.AddSeconds(30)
                While splash.Visible AndAlso DateTime.Now < until
                    Application.DoEvents()
                    Threading.Thread.Sleep(5)
                End While
            End Sub)
        Assert.Empty(texts)
        Assert.False(splash.Visible)
        Assert.Equal(100, splash.ProgressBar1.Value)
        Assert.True(RestaurantPOS10.My.MyProject.Forms.frmActivation.Visible)
        RestaurantPOS10.My.MyProject.Forms.frmActivation.Hide()
        splash.Dispose()
    End Sub
End Class
