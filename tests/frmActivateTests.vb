Imports System.IO
Imports Keyword_Expander
Imports Xunit

Public Class frmActivateTests
    Inherits MainWindow

    <Fact>
    Public Sub RefusesAWrongKeyAndEmptyFieldsInTrialMode()
        Dim messages As New List(Of String)
        Dim shown As String = ""
        ' One dialog answer and two message-box answers: each OK click, first with a wrong key and
        ' then with empty fields, opens an Activation Failed box, which Note records and dismisses
        ' before the dialog is cancelled.
        Answering(Sub() Me.main.cmdActivate.PerformClick(),
                  Sub(f)
                      Dim dialog As frmActivate = CType(f, frmActivate)
                      ' In trial mode the dialog shows the not-licensed notice and the web-site
                      ' link and hides the already-activated notice, giving "True,True,False".
                      shown = String.Join(",", dialog.lblNotLicensed.Visible, dialog.llWebSite.Visible, dialog.lblAlreadyActivated.Visible)
                      dialog.txtName.Text = "Someone"
                      dialog.txtKey.Text = "12345"
                      dialog.cmdOK.PerformClick()
                      dialog.txtName.Text = ""
                      dialog.txtKey.Text = ""
                      dialog.cmdOK.PerformClick()
                      dialog.cmdCancel.PerformClick()
                  End Sub, Note(messages), Note(messages))
        Assert.Equal("True,True,False", shown)
        Assert.Equal(2, messages.Count)
        Assert.All(messages, Sub(m) Assert.StartsWith("Activation Failed", m))
        ' A refused key must neither license the program nor write the key file.
        Assert.False(modWebServices.Licensed)
        Assert.Equal("Trial Mode", modWebServices.LicensedTo)
        Assert.False(File.Exists(modWebServices.KeyFilePath))
    End Sub

End Class
