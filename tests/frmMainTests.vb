Imports System.IO
Imports System.Text
Imports Keyword_Expander
Imports Xunit

Public Class frmMainTests
    Inherits MainWindow

    <Fact>
    Public Sub StartsInTrialModeAfterTheLicenceCheck()
        ' The base constructor deleted the key file before showing the window, so start-up finds
        ' no key and falls back to trial mode.
        Assert.True(Me.main.Visible)
        Assert.Equal("Keyword Expander", Me.main.Text)
        Assert.False(modWebServices.Licensed)
        Assert.Equal("Trial Mode", modWebServices.LicensedTo)
    End Sub

    <Fact>
    Public Sub OpensAKeywordListWithAByteOrderMark()
        Dim path As String = IO.Path.GetTempFileName()
        ' Written with a UTF-8 byte-order mark; the loaded text must not begin with that mark.
        File.WriteAllText(path, "shoes" & NL & "boots", New UTF8Encoding(True))
        ' Choose types the path into the open dialog's editable combo box and presses Open.
        Answering(Sub() Me.main.cmdOpen1.PerformClick(), Choose(path, "Open"))
        Assert.Equal("shoes" & NL & "boots", Me.main.txt1.Text)
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub SavesEachList()
        ' Fresh names, so no earlier file exists to be overwritten and the save dialog needs no
        ' further answer.
        Dim left As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Dim right As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Me.main.txt1.Text = "shoes" & NL
        Me.main.txt2.Text = "buy shoes" & NL
        Answering(Sub() Me.main.cmdSave1.PerformClick(), Choose(left, "Save"))
        Answering(Sub() Me.main.cmdSave2.PerformClick(), Choose(right, "Save"))
        Assert.Equal("shoes" & NL, File.ReadAllText(left))
        Assert.Equal("buy shoes" & NL, File.ReadAllText(right))
        File.Delete(left)
        File.Delete(right)
    End Sub

    <Fact>
    Public Sub ClearsCutsCopiesAndPastesEachList()
        ' Runs the same sequence on the keyword list and on the expanded list, each with its own
        ' buttons.
        For Each list In {New With {.txt = Me.main.txt1, .clear = Me.main.cmdClear1, .cut = Me.main.cmdCut1, .copy = Me.main.cmdCopy1, .paste = Me.main.cmdPaste1},
                          New With {.txt = Me.main.txt2, .clear = Me.main.cmdClear2, .cut = Me.main.cmdCut2, .copy = Me.main.cmdCopy2, .paste = Me.main.cmdPaste2}}
            list.txt.Text = "shoes" & NL
            list.cut.PerformClick()
            Assert.Equal("", list.txt.Text)
            ' With nothing selected, Cut moves the whole text to the clipboard.
            Assert.Equal("shoes" & NL, Clipboard.GetText())
            list.txt.Text = "boots" & NL
            ' Paste puts the clipboard text after the existing text, giving "boots" then "shoes".
            list.paste.PerformClick()
            Assert.Equal("boots" & NL & "shoes" & NL, list.txt.Text)
            list.copy.PerformClick()
            Assert.Equal("boots" & NL & "shoes" & NL, Clipboard.GetText())
            Assert.Equal("boots" & NL & "shoes" & NL, list.txt.Text)
            list.clear.PerformClick()
            Assert.Equal("", list.txt.Text)
            ' An empty list cuts and copies nothing, and the program goes on.
            list.cut.PerformClick()
            list.copy.PerformClick()
            ' The clipboard still holds the earlier copy, so cutting and copying an empty list
            ' left it unchanged.
            Assert.Equal("boots" & NL & "shoes" & NL, Clipboard.GetText())
        Next
    End Sub

    <Fact>
    Public Sub CountsTheLinesOfEachList()
        Dim messages As New List(Of String)
        ' One list has no final newline and the other has one; both must count as 3 lines, so a
        ' trailing newline adds no empty line.
        Me.main.txt1.Text = "a" & NL & "b" & NL & "c"
        Me.main.txt2.Text = "a" & NL & "b" & NL & "c" & NL
        Answering(Sub() Me.main.cmdCount1.PerformClick(), Note(messages))
        Answering(Sub() Me.main.cmdCount2.PerformClick(), Note(messages))
        Assert.Equal({"3 lines", "3 lines"}, messages)
    End Sub

    <Fact>
    Public Sub BracketsQuotesAndTrimsTheExpandedList()
        Me.main.txt2.Text = "[red shoes]" & NL & NL & "ab"
        ' Trim strips the square brackets, drops the blank line and ends every line with a
        ' newline.
        Me.main.cmdTrim2.PerformClick()
        Assert.Equal("red shoes" & NL & "ab" & NL, Me.main.txt2.Text)
        ' Quotes wraps each line in double quotes; Brackets then wraps each quoted line in square
        ' brackets.
        Me.main.cmdQuotes2.PerformClick()
        Assert.Equal("""red shoes""" & NL & """ab""" & NL, Me.main.txt2.Text)
        Me.main.cmdBrackets2.PerformClick()
        Assert.Equal("[""red shoes""]" & NL & "[""ab""]" & NL, Me.main.txt2.Text)
    End Sub

    <Fact>
    Public Sub AppendsAndReplacesTheKeywordList()
        Me.main.txt1.Text = "shoes" & NL
        Me.main.txt2.Text = "buy shoes" & NL
        ' Append adds the expanded list below the keyword list; Replace then swaps the keyword
        ' list for the expanded list.
        Me.main.cmdAppend.PerformClick()
        Assert.Equal("shoes" & NL & "buy shoes" & NL, Me.main.txt1.Text)
        Me.main.cmdReplace.PerformClick()
        Assert.Equal("buy shoes" & NL, Me.main.txt1.Text)
    End Sub

    ''' <summary>
    ''' The check looks in the folder of the program's assembly, where the help folder must sit.
    ''' </summary>
    <Fact>
    Public Sub ShipsTheHelpPageBesideTheProgram()
        ' cmdHelp_Click opens this page with the desktop, which Mono here can't do.
        Assert.True(File.Exists(IO.Path.GetDirectoryName(New Uri(GetType(frmMain).Assembly.CodeBase).LocalPath) & "\help\index.htm"))
    End Sub

End Class
