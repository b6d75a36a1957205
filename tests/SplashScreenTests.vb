Public Class SplashScreenTests

    <Fact>
    Public Sub ShowsTitleVersionAndCopyrightOfTheAssembly()
        ' The Using block disposes the splash form when the checks finish, including when an
        ' assertion fails.
        Using splash As New Year11DynamicData.SplashScreen()
            splash.Show()
            Assert.Equal("Year 11 Dynamic Data", splash.ApplicationTitle.Text)
            Assert.Equal("Version 1.00", splash.Version.Text)
            Assert.Equal("Copyright © 2026", splash.Copyright.Text)
        End Using
    End Sub

End Class
