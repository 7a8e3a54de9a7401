Option Strict On
Option Explicit On

Module modMain
    Friend sText As String
    Friend bFront As Boolean = False
    Friend bSpace As Boolean = True
    Friend bClearBeforeExpand As Boolean = False

    <STAThread()> Friend Sub Main()

        ' Runs before the main form exists. If the user accepts a download, VersionCheck ends the
        ' process and Application.Run is never reached.
        VersionCheck()
        Application.EnableVisualStyles()
        Application.Run(frmMain)
    End Sub
End Module
