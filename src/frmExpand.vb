''' <summary>
''' Dialog that shows the shared values bFront, bSpace and bClearBeforeExpand on load, and on OK
''' stores the trimmed text into sText and writes all three back from the controls. Cancel and
''' Escape clear only sText.
''' </summary>
Public Class frmExpand


    Private Sub frmExpand_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.txtText.Focus()
    End Sub

    Private Sub frmExpand_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' List index 0 stands for bFront True and index 1 for False; cmdOK_Click maps it back the
        ' same way.
        If bFront = True Then
            Me.ddlWhere.SelectedIndex = 0
        Else
            Me.ddlWhere.SelectedIndex = 1
        End If

        Me.cbSpace.Checked = bSpace

        ' While unlicensed, the box is forced checked and disabled, so OK always stores True in
        ' bClearBeforeExpand.
        If Licensed = False Then

            Me.cbClearBeforeExpand.Checked = True
            Me.cbClearBeforeExpand.Enabled = False
            lblCE.Text = "(available once activated)"

        Else

            Me.cbClearBeforeExpand.Checked = bClearBeforeExpand
            Me.cbClearBeforeExpand.Enabled = True
            lblCE.Text = "(uncheck to append)"

        End If


    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' Whitespace-only input trims to "", the same value Cancel sets.
        sText = Trim(Me.txtText.Text)
        bFront = (Me.ddlWhere.SelectedIndex = 0)
        bSpace = Me.cbSpace.Checked
        bClearBeforeExpand = Me.cbClearBeforeExpand.Checked

        Me.Close()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' The other three values keep what they held before the dialog opened.
        sText = ""
        Me.Close()

    End Sub

    Private Sub frmExpand_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter and Escape reuse the button handlers.
            cmdOK_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape Then
            cmdCancel_Click(sender, e)
        End If
    End Sub

End Class
