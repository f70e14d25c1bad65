<Collection("program")>
Public Class StartTests

    <Fact>
    Public Sub SplashShowsTitleVersionAndCopyright()
        Using splash As New SplashScreen
            splash.Show()
            Assert.Equal("VeldaDex", splash.ApplicationTitle.Text)
            Assert.Equal("Version 1.00", splash.AppVersion.Text)
            Assert.Contains("Copyright", splash.Copyright.Text)
        End Using
    End Sub
End Class
