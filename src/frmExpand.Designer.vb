<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpand
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpand))
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtText = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ddlWhere = New System.Windows.Forms.ComboBox
        Me.cbSpace = New System.Windows.Forms.CheckBox
        Me.cbClearBeforeExpand = New System.Windows.Forms.CheckBox
        Me.lblCE = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(171, 227)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(90, 227)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtText)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 53)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Append the following text"
        '
        'txtText
        '
        Me.txtText.Location = New System.Drawing.Point(17, 19)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(200, 20)
        Me.txtText.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ddlWhere)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 71)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 53)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "To the"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(116, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "of every keyword"
        '
        'ddlWhere
        '
        Me.ddlWhere.FormattingEnabled = True
        Me.ddlWhere.Items.AddRange(New Object() {"Front", "End"})
        Me.ddlWhere.Location = New System.Drawing.Point(17, 19)
        Me.ddlWhere.Name = "ddlWhere"
        Me.ddlWhere.Size = New System.Drawing.Size(93, 21)
        Me.ddlWhere.TabIndex = 1
        '
        'cbSpace
        '
        Me.cbSpace.AutoSize = True
        Me.cbSpace.Checked = True
        Me.cbSpace.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSpace.Location = New System.Drawing.Point(29, 140)
        Me.cbSpace.Name = "cbSpace"
        Me.cbSpace.Size = New System.Drawing.Size(200, 17)
        Me.cbSpace.TabIndex = 2
        Me.cbSpace.Text = "Automatically Insert Space Character"
        Me.cbSpace.UseVisualStyleBackColor = True
        '
        'cbClearBeforeExpand
        '
        Me.cbClearBeforeExpand.AutoSize = True
        Me.cbClearBeforeExpand.Location = New System.Drawing.Point(29, 173)
        Me.cbClearBeforeExpand.Name = "cbClearBeforeExpand"
        Me.cbClearBeforeExpand.Size = New System.Drawing.Size(181, 17)
        Me.cbClearBeforeExpand.TabIndex = 3
        Me.cbClearBeforeExpand.Text = "Clear Existing Expanded List First"
        Me.cbClearBeforeExpand.UseVisualStyleBackColor = True
        '
        'lblCE
        '
        Me.lblCE.AutoSize = True
        Me.lblCE.ForeColor = System.Drawing.Color.DarkGray
        Me.lblCE.Location = New System.Drawing.Point(49, 193)
        Me.lblCE.Name = "lblCE"
        Me.lblCE.Size = New System.Drawing.Size(123, 13)
        Me.lblCE.TabIndex = 2
        Me.lblCE.Text = "(unchecked will append)"
        '
        'frmExpand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(258, 262)
        Me.Controls.Add(Me.lblCE)
        Me.Controls.Add(Me.cbClearBeforeExpand)
        Me.Controls.Add(Me.cbSpace)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExpand"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Expand"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtText As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ddlWhere As System.Windows.Forms.ComboBox
    Friend WithEvents cbSpace As System.Windows.Forms.CheckBox
    Friend WithEvents cbClearBeforeExpand As System.Windows.Forms.CheckBox
    Friend WithEvents lblCE As System.Windows.Forms.Label
End Class
