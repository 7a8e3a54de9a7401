Imports System.IO
Imports Keyword_Expander
Imports Xunit

Public Class modWebServicesTests
    Implements IDisposable

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ATamperedKeyFileLeavesTheProgramInTrialModeAndIsDeleted(ByVal isReadOnly As Boolean)
        ' A key file whose name and numbers don't validate; at start-up the program must refuse
        ' it, stay in trial mode and delete it.
        File.WriteAllText(modWebServices.KeyFilePath, """Someone"",1234567,1,2,3")
        ' The read-only run checks that the file is deleted even when it is marked read-only.
        If isReadOnly Then File.SetAttributes(modWebServices.KeyFilePath, FileAttributes.ReadOnly)
        Dim main As New frmMain
        main.Show()
        Assert.True(main.Visible)
        Assert.False(modWebServices.Licensed)
        Assert.Equal("Trial Mode", modWebServices.LicensedTo)
        Assert.False(File.Exists(modWebServices.KeyFilePath))
    End Sub

    <Fact>
    Public Sub ValidateKeyRefusesAnEmptyNameKeyZeroAndAWrongKey()
        ' An empty name, a zero key and a key that doesn't match the name are each refused.
        Assert.False(modWebServices.ValidateKey("", 1234567))
        Assert.False(modWebServices.ValidateKey("Someone", 0))
        Assert.False(modWebServices.ValidateKey("Someone", 1234567))
    End Sub

    ''' <summary>Needs the web service stand-in that the README's test command starts.</summary>
    <Fact>
    Public Sub VersionCheckOffersANewerVersionOnlyWhenTheVersionsDiffer()
        Dim data As String = Environment.GetEnvironmentVariable("STUB_VERSIONS")
        Dim messages As New List(Of String)
        ' Points the program's web-service URL setting at the local service, which rereads the
        ' STUB_VERSIONS file on every call, so rewriting that file between checks changes the
        ' answer.
        Global.Keyword_Expander.My.MySettings.Default("Keyword_Expander_com_galriro_www_WebServices") = Environment.GetEnvironmentVariable("STUB_URL")
        File.WriteAllText(data, "KWE1|9.9.9|http://www.vendor-site.example/|||")
        ' Version 9.9.9 differs from the running 1.0.0, so a single Yes/No box offers the
        ' download, and Note answers No.
        Answering(AddressOf modWebServices.VersionCheck, Note(messages, "No"))
        Assert.Equal({"There is a newer version available.  Would you like to download it?"}, messages)
        File.WriteAllText(data, "KWE1|1.0.0|http://www.vendor-site.example/|||")
        ' With matching versions no answer is given, so Answering checks that no form opened.
        Answering(AddressOf modWebServices.VersionCheck)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Removes any key file a test left behind, so later tests start unlicensed.
        File.Delete(modWebServices.KeyFilePath)
        CloseAll()
    End Sub

End Class
