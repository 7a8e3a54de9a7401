Imports Keyword_Expander
Imports Xunit

Public Class frmAboutTests
    Inherits MainWindow

    <Fact>
    Public Sub ShowsTheTitleVersionAndCopyright()
        Dim shown As String = ""
        ' The answer reads all three labels while About is still open, then clicks OK; Answering
        ' then checks that exactly one form was answered.
        Answering(Sub() Me.main.cmdAbout.PerformClick(),
                  Sub(f)
                      Dim about As frmAbout = CType(f, frmAbout)
                      shown = String.Join("|", about.lblTitle.Text, about.lblVersion.Text, about.lblCopyright.Text)
                      about.cmdOK.PerformClick()
                  End Sub)
        Assert.Equal("Keyword Expander|version 1.0.0|Copyright Privitra Systems", shown)
        ' Closing About must leave the main window usable again.
        Assert.True(Me.main.Enabled)
    End Sub

End Class
