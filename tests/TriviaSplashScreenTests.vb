Public Class TriviaSplashScreenTests

    <Fact>
    Public Sub ShowingTheSplashScreenFillsInTitleVersionAndCopyright()
        Using splash As New Trivia_Game_Mod.TriviaSplashScreen()
            ' The checks run after Show, so the texts must be filled in by the time the form is
            ' shown, not only when it is built.
            splash.Show()
            ' Find with True also searches nested containers; indexing with (0) throws if no
            ' control has that name, which fails the test.
            Assert.Equal("TriviaGameMod", splash.Controls.Find("ApplicationTitle", True)(0).Text)
            Assert.Equal("Version 1.00", splash.Controls.Find("Version", True)(0).Text)
            Assert.Equal("Copyright © 2026", splash.Controls.Find("Copyright", True)(0).Text)
        End Using
    End Sub
End Class
