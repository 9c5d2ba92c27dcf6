''' <summary>
''' Shows the splash form and checks the text of its three labels, each found by name anywhere in
''' its control tree.
''' </summary>
Public Class SplashScreenTests

    <Fact>
    Public Sub ShowsTitleVersionAndCopyright()
        Using splash As New clickerGame.SplashScreen1()
            splash.Show()
            Dim labelText = Function(name As String) splash.Controls.Find(name, True)(0).Text
            Assert.Equal("Funny Clicker Game", labelText("ApplicationTitle"))
            Dim version = GetType(clickerGame.SplashScreen1).Assembly.GetName().Version
            Assert.Equal("Version " & version.Major & "." & version.Minor, labelText("Version"))
            Assert.Equal("Copyright Brinevan", labelText("Copyright"))
        End Using
    End Sub

End Class
