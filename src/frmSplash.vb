Option Strict On
Public NotInheritable Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the same Application.ProductVersion string that VersionCheck compares with the
        ' server's.
        Me.Version.Text = "version " & Application.ProductVersion
        Me.Copyright.Text = My.Application.Info.Copyright
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disposing the form on the first tick closes the splash.
        Me.Dispose()
    End Sub
End Class
