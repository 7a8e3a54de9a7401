Imports Keyword_Expander
Imports Xunit

Public Class frmExpandTests
    Inherits MainWindow

    ''' <summary>An answer that fills the Expand dialog and presses OK or Cancel.</summary>
    Private Shared Function Fill(ByVal phrase As String, ByVal front As Boolean, ByVal space As Boolean, Optional ByVal button As String = "OK") As Action(Of Form)
        ' Sets the phrase, the position (index 0 puts the phrase in front, 1 behind) and the space
        ' option, then presses the named button through Press, which matches button text with any
        ' "&" removed.
        Return Sub(f)
                   Dim dialog As frmExpand = CType(f, frmExpand)
                   dialog.txtText.Text = phrase
                   dialog.ddlWhere.SelectedIndex = If(front, 0, 1)
                   dialog.cbSpace.Checked = space
                   Press(dialog, button)
               End Sub
    End Function

    <Fact>
    Public Sub JoinsWithASpaceOnlyWhenTheOptionIsOn()
        Me.main.txt1.Text = "shoes"
        ' With the space option off, phrase and keyword are joined directly, so "buy" and "shoes"
        ' give "buyshoes", and each result line ends in a newline.
        Answering(Sub() Me.main.cmdExpand.PerformClick(), Fill("buy", True, False))
        Assert.Equal("buyshoes" & NL, Me.main.txt2.Text)
        ' A second expansion replaces the earlier result rather than adding to it, so txt2 then
        ' holds only "buy shoes".
        Answering(Sub() Me.main.cmdExpand.PerformClick(), Fill("buy", True, True))
        Assert.Equal("buy shoes" & NL, Me.main.txt2.Text)
        Assert.True(Me.main.Enabled)
    End Sub

    <Fact>
    Public Sub ReplacesTheExpandedListWithEveryKeywordButBlankLines()
        ' The empty middle line must be skipped, and the "old" line already in txt2 must be
        ' dropped.
        Me.main.txt1.Text = "shoes" & NL & NL & "boots"
        Me.main.txt2.Text = "old" & NL
        Answering(Sub() Me.main.cmdExpand.PerformClick(), Fill("online", False, True))
        Assert.Equal("shoes online" & NL & "boots online" & NL, Me.main.txt2.Text)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheExpandedListAsItWas()
        Me.main.txt1.Text = "shoes"
        Me.main.txt2.Text = "old" & NL
        ' Cancel must leave txt2 untouched and hand control back to the main window.
        Answering(Sub() Me.main.cmdExpand.PerformClick(), Fill("buy", True, True, "Cancel"))
        Assert.Equal("old" & NL, Me.main.txt2.Text)
        Assert.True(Me.main.Enabled)
    End Sub

    <Fact>
    Public Sub StopsAtTheTrialLimitWithTheClearOptionForcedOn()
        Dim messages As New List(Of String)
        Dim clearEnabled As Boolean = True
        Dim clearChecked As Boolean = False
        Dim clearNote As String = ""
        ' 150 keywords, k1 to k150, one per line, which is more than the trial limit allows.
        Me.main.txt1.Text = String.Join(NL, Enumerable.Range(1, 150).Select(Function(i) "k" & i))
        Dim answer As Action(Of Form) = Fill("buy", True, True)
        Answering(Sub() Me.main.cmdExpand.PerformClick(),
                  Sub(f)
                      Dim dialog As frmExpand = CType(f, frmExpand)
                      ' These are read before the answer presses OK: in trial mode the
                      ' clear-before-expand option is checked and disabled, so it can't be turned
                      ' off.
                      clearEnabled = dialog.cbClearBeforeExpand.Enabled
                      clearChecked = dialog.cbClearBeforeExpand.Checked
                      clearNote = dialog.lblCE.Text
                      answer(f)
                  End Sub, Note(messages))
        Assert.False(clearEnabled)
        Assert.True(clearChecked)
        Assert.Equal("(available once activated)", clearNote)
        ' Only the first 100 keywords are expanded, "buy k1" through "buy k100", and a single
        ' message box reports the limit.
        Assert.Equal(String.Concat(Enumerable.Range(1, 100).Select(Function(i) "buy k" & i & NL)), Me.main.txt2.Text)
        Assert.StartsWith("100 word trial mode limit.", Assert.Single(messages))
    End Sub

End Class
