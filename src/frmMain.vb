''' <summary>
''' Main window of a two-pane text tool: lines in txt1 are expanded into txt2 by adding a phrase
''' before or after each line, and txt2 can then be wrapped in brackets or quotes, trimmed, saved or
''' copied back into txt1. Each pane has its own clear, cut, copy, paste and line-count buttons,
''' while one shared pair of file dialogs serves open and save. The expand step reads its options
''' from modMain fields set by the modal frmExpand, and while modWebServices.Licensed is false it
''' stops after 100 lines.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so focus returns to the input pane after any dialog closes.
        Me.txt1.Focus()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim frm As New frmSplash
        frm.Show()
        ' DoEvents lets the splash window paint before the blocking KeyCheck call runs on the same
        ' thread.
        Application.DoEvents()

        Call modWebServices.KeyCheck()


        Me.OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Me.SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments


    End Sub

#Region " File Handling Routines "

    Private Sub cmdOpen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen1.Click

        Dim r As DialogResult

        r = Me.OpenFileDialog1.ShowDialog(Me)
        If r <> Windows.Forms.DialogResult.OK Then Exit Sub

        Try
            ' The second argument lets the reader pick the encoding from a byte order mark; the
            ' Using block disposes the reader along with the dialog's stream.
            Using sr As New System.IO.StreamReader(Me.OpenFileDialog1.OpenFile, True)
                Me.txt1.Text = sr.ReadToEnd
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Opening File")
        End Try

    End Sub
    Private Sub cmdSave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave1.Click

        Dim r As DialogResult

        r = Me.SaveFileDialog1.ShowDialog(Me)
        If r <> Windows.Forms.DialogResult.OK Then Exit Sub

        Try
            ' Writes the whole pane in one call; the Using block flushes and closes the file, so
            ' text is only complete on disk once it ends.
            Using sw As New System.IO.StreamWriter(Me.SaveFileDialog1.OpenFile)
                sw.Write(Me.txt1.Text)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Saving File")
        End Try

    End Sub
    Private Sub cmdSave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave2.Click

        Dim r As DialogResult

        r = Me.SaveFileDialog1.ShowDialog(Me)
        If r <> Windows.Forms.DialogResult.OK Then Exit Sub

        Try
            Using sw As New System.IO.StreamWriter(Me.SaveFileDialog1.OpenFile)
                sw.Write(Me.txt2.Text)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error Saving File")
        End Try

    End Sub

#End Region

#Region " Edit Routines "

    Private Sub cmdClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear1.Click
        Me.txt1.Clear()
    End Sub
    Private Sub cmdClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear2.Click
        Me.txt2.Clear()
    End Sub

    Private Sub cmdCut1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCut1.Click
        ' Clipboard.SetText rejects an empty string, so the clipboard is only set when there is
        ' text, but the pane is cleared either way.
        If Me.txt1.Text <> "" Then My.Computer.Clipboard.SetText(Me.txt1.Text)
        Me.txt1.Clear()
    End Sub
    Private Sub cmdCut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCut2.Click
        If Me.txt2.Text <> "" Then My.Computer.Clipboard.SetText(Me.txt2.Text)
        Me.txt2.Clear()
    End Sub

    Private Sub cmdCopy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopy1.Click
        If Me.txt1.Text <> "" Then My.Computer.Clipboard.SetText(Me.txt1.Text)
    End Sub
    Private Sub cmdCopy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopy2.Click
        If Me.txt2.Text <> "" Then My.Computer.Clipboard.SetText(Me.txt2.Text)
    End Sub

    Private Sub cmdPaste1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPaste1.Click
        ' Appends at the end of the text, not at the caret, and replaces nothing that is selected.
        Me.txt1.Text &= My.Computer.Clipboard.GetText(TextDataFormat.UnicodeText)
    End Sub
    Private Sub cmdPaste2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPaste2.Click
        Me.txt2.Text &= My.Computer.Clipboard.GetText(TextDataFormat.UnicodeText)
    End Sub

    Private Sub cmdCount1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCount1.Click
        MsgBox(CStr(Me.txt1.GetLineFromCharIndex(Me.txt1.Text.Length - 1) - Me.txt1.GetLineFromCharIndex(0) + 1) & " lines", MsgBoxStyle.Information, "Line Count")
    End Sub
    Private Sub cmdCount2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCount2.Click
        MsgBox(CStr(Me.txt2.GetLineFromCharIndex(Me.txt2.Text.Length - 1) - Me.txt2.GetLineFromCharIndex(0) + 1) & " lines", MsgBoxStyle.Information, "Line Count")
    End Sub

#End Region

#Region " Text Routines "

    Private Sub cmdBrackets2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrackets2.Click

        Dim SplitOn() As String = {Environment.NewLine}
        Dim lines() As String
        Dim line As String
        Dim sb As New System.Text.StringBuilder

        ' RemoveEmptyEntries drops blank lines, so the rebuilt text has no empty lines and always
        ' ends with a newline.
        lines = Me.txt2.Text.Split(SplitOn, StringSplitOptions.RemoveEmptyEntries) 'split the text into lines
        For Each line In lines
            sb.Append("[" & line & "]" & Environment.NewLine)
        Next

        Me.txt2.Text = sb.ToString

    End Sub
    Private Sub cmdQuotes2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuotes2.Click

        Dim SplitOn() As String = {Environment.NewLine}
        Dim lines() As String
        Dim line As String
        Dim sb As New System.Text.StringBuilder

        lines = Me.txt2.Text.Split(SplitOn, StringSplitOptions.RemoveEmptyEntries) 'split the text into lines
        For Each line In lines
            sb.Append(Chr(34) & line & Chr(34) & Environment.NewLine)

        Next

        Me.txt2.Text = sb.ToString

    End Sub
    Private Sub cmdTrim2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrim2.Click

        Dim SplitOn() As String = {Environment.NewLine}
        Dim lines() As String
        Dim line As String
        Dim sb As New System.Text.StringBuilder

        ' Splits only on the Environment.NewLine sequence and drops blank lines, as the bracket
        ' and quote buttons do.
        lines = Me.txt2.Text.Split(SplitOn, StringSplitOptions.RemoveEmptyEntries) 'split the text into lines
        For Each line In lines
            ' Only lines longer than two characters lose their first and last character, then
            ' surrounding spaces: "[ shoes ]" becomes "shoes", while "[]" or "ab" pass through
            ' unchanged.
            If line.Length > 2 Then
                line = Trim(Mid(line, 2, line.Length - 2))
            End If
            sb.Append(line & Environment.NewLine)
        Next

        Me.txt2.Text = sb.ToString

    End Sub

#End Region

#Region " Expand Routines "

    Private Sub cmdExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExpand.Click

        Dim frm As New frmExpand
        Dim SplitOn() As String = {Environment.NewLine}
        Dim lines() As String
        Dim line As String
        Dim sb As New System.Text.StringBuilder
        Dim cnt As Integer

        frm.ShowDialog(Me)
        ' frmExpand hands back its choices through modMain; an empty sText is taken as a cancel,
        ' so nothing is cleared or added.
        If modMain.sText = "" Then Exit Sub 'programme cancelled
        ' Clearing happens only after the dialog is confirmed, and the new lines are still
        ' appended to txt2 below.
        If modMain.bClearBeforeExpand = True Then Me.txt2.Clear()

        cnt = 0
        ' Reads from txt1 but writes to txt2, so the source lines stay as they were.
        lines = Me.txt1.Text.Split(SplitOn, StringSplitOptions.RemoveEmptyEntries) 'split the text into lines
        For Each line In lines
            If modMain.bFront Then 'add TEXT infront / beside of line
                ' With the space option on, a space joins the phrase and the keyword: "buy" before
                ' "shoes" gives "buy shoes"; with it off, "buyshoes".
                sb.Append(modMain.sText & If(modMain.bSpace, " ", "") & line & Environment.NewLine)
            Else 'add text following line
                sb.Append(line & If(modMain.bSpace, " ", "") & modMain.sText & Environment.NewLine)
            End If
            cnt += 1

            If Not modWebServices.Licensed Then
                ' cnt rises after the line is appended, so the 100th line is kept before the loop
                ' stops; 150 input lines give 100 output lines and the message.
                If cnt >= 100 Then
                    MsgBox(100.ToString & " word trial mode limit." & vbCrLf & vbCrLf & "Please activate the program" & vbCrLf & " to unlock this limit.", MsgBoxStyle.Information, "Trial Mode Limitation")
                    Exit For
                End If
            End If
        Next

        ' Appends rather than replaces, so earlier output remains unless the clear option was
        ' chosen.
        Me.txt2.Text &= sb.ToString

    End Sub

#End Region

#Region " txt1 <-> txt2 Routines "

    Private Sub cmdAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAppend.Click
        ' Copies the output pane back into the input pane so it can be expanded again; nothing is
        ' added between the two texts.
        Me.txt1.Text &= Me.txt2.Text
    End Sub
    Private Sub cmdReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReplace.Click
        Me.txt1.Text = Me.txt2.Text
    End Sub

#End Region

#Region " Help Routines "

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ' Opens the page from the help folder beside the executable with whatever program the
        ' system associates with it.
        System.Diagnostics.Process.Start(Application.StartupPath & "\help\index.htm")
    End Sub
    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        Dim frm As New frmAbout
        frm.ShowDialog(Me)
    End Sub
    Private Sub cmdActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdActivate.Click
        Dim frm As New frmActivate
        frm.ShowDialog(Me)
    End Sub

#End Region

End Class
