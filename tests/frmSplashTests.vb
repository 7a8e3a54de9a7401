Imports Keyword_Expander
Imports Xunit

Public Class frmSplashTests
    Inherits MainWindow

    <Fact>
    Public Sub ShowsTheVersionAndCopyrightAtStart()
        ' The splash form is still among the open forms after start-up, and Single requires
        ' exactly one of them.
        Dim splash As frmSplash = Application.OpenForms.OfType(Of frmSplash).Single()
        Assert.Equal("version 1.0.0", splash.Version.Text)
        Assert.Equal("Copyright Privitra Systems", splash.Copyright.Text)
    End Sub

End Class
