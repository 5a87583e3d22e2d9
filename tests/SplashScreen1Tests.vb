''' <summary>
''' Shows a splash screen, then checks it is visible and reads the texts of its controls.
''' </summary>
Public Class SplashScreen1Tests
    <Fact>
    Public Sub ShowsWelcomeNameAndVersion()
        Using splash As New SplashScreen1()
            splash.Show()
            Assert.True(splash.Visible)
            Dim texts = splash.Controls.Cast(Of Control)().Select(Function(c) c.Text)
            ' The comparison follows the order of the form's Controls collection, so adding or
            ' reordering controls fails it.
            Assert.Equal({"V0.1           By FenviRia", "Mini EB", "Welcome to"}, texts)
        End Using
    End Sub
End Class
