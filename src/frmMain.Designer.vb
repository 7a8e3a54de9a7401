<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.cmdExpand = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdReplace = New System.Windows.Forms.ToolStripButton()
        Me.cmdAppend = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdHelp = New System.Windows.Forms.ToolStripButton()
        Me.cmdAbout = New System.Windows.Forms.ToolStripButton()
        Me.cmdActivate = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.cmdOpen1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdSave1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdCut1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdCopy1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdPaste1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdCount1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdClear1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.cmdSave2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdClear2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdCut2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdCopy2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdPaste2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdCount2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.cmdBrackets2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdQuotes2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdTrim2 = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, -1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(593, 467)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Controls.Add(Me.txt1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(248, 461)
        Me.Panel2.TabIndex = 4
        '
        'txt1
        '
        Me.txt1.AcceptsReturn = True
        Me.txt1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txt1.Location = New System.Drawing.Point(0, 41)
        Me.txt1.MaxLength = 16000000
        Me.txt1.Multiline = True
        Me.txt1.Name = "txt1"
        Me.txt1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt1.Size = New System.Drawing.Size(247, 420)
        Me.txt1.TabIndex = 1
        Me.txt1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Keywords"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton1, Me.cmdExpand, Me.ToolStripSeparator2, Me.cmdReplace, Me.cmdAppend, Me.ToolStripSeparator4, Me.cmdHelp, Me.cmdAbout, Me.cmdActivate})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(254, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(84, 467)
        Me.ToolStrip2.TabIndex = 2
        Me.ToolStrip2.Text = "tsMain"
        '
        'cmdExpand
        '
        Me.cmdExpand.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.cmdExpand.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cmdExpand.Image = CType(resources.GetObject("cmdExpand.Image"), System.Drawing.Image)
        Me.cmdExpand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdExpand.Name = "cmdExpand"
        Me.cmdExpand.Size = New System.Drawing.Size(82, 17)
        Me.cmdExpand.Text = "> E&xpand >"
        Me.cmdExpand.ToolTipText = "Expand keywords"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(82, 6)
        '
        'cmdReplace
        '
        Me.cmdReplace.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.cmdReplace.Image = CType(resources.GetObject("cmdReplace.Image"), System.Drawing.Image)
        Me.cmdReplace.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdReplace.Name = "cmdReplace"
        Me.cmdReplace.Size = New System.Drawing.Size(82, 17)
        Me.cmdReplace.Text = "< &Replace <"
        Me.cmdReplace.ToolTipText = "Replace keywords list with expanded list"
        '
        'cmdAppend
        '
        Me.cmdAppend.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.cmdAppend.Image = CType(resources.GetObject("cmdAppend.Image"), System.Drawing.Image)
        Me.cmdAppend.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdAppend.Name = "cmdAppend"
        Me.cmdAppend.Size = New System.Drawing.Size(82, 17)
        Me.cmdAppend.Text = "< &Append <"
        Me.cmdAppend.ToolTipText = "Add expanded list to existing keywords list"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(82, 6)
        '
        'cmdHelp
        '
        Me.cmdHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdHelp.Image = CType(resources.GetObject("cmdHelp.Image"), System.Drawing.Image)
        Me.cmdHelp.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(82, 20)
        Me.cmdHelp.Text = "Help"
        '
        'cmdAbout
        '
        Me.cmdAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdAbout.Image = CType(resources.GetObject("cmdAbout.Image"), System.Drawing.Image)
        Me.cmdAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(82, 20)
        Me.cmdAbout.ToolTipText = "About"
        '
        'cmdActivate
        '
        Me.cmdActivate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdActivate.Image = CType(resources.GetObject("cmdActivate.Image"), System.Drawing.Image)
        Me.cmdActivate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdActivate.Name = "cmdActivate"
        Me.cmdActivate.Size = New System.Drawing.Size(82, 20)
        Me.cmdActivate.ToolTipText = "Activate / License User"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.ToolStrip3)
        Me.Panel1.Controls.Add(Me.txt2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(341, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(249, 461)
        Me.Panel1.TabIndex = 3
        '
        'txt2
        '
        Me.txt2.AcceptsReturn = True
        Me.txt2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt2.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txt2.Location = New System.Drawing.Point(0, 41)
        Me.txt2.MaxLength = 16000000
        Me.txt2.Multiline = True
        Me.txt2.Name = "txt2"
        Me.txt2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txt2.Size = New System.Drawing.Size(248, 420)
        Me.txt2.TabIndex = 1
        Me.txt2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Expanded Keywords"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdOpen1, Me.cmdSave1, Me.ToolStripSeparator3, Me.cmdClear1, Me.cmdCut1, Me.cmdCopy1, Me.cmdPaste1, Me.ToolStripSeparator5, Me.cmdCount1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(248, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'cmdOpen1
        '
        Me.cmdOpen1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdOpen1.Image = CType(resources.GetObject("cmdOpen1.Image"), System.Drawing.Image)
        Me.cmdOpen1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdOpen1.Name = "cmdOpen1"
        Me.cmdOpen1.Size = New System.Drawing.Size(23, 22)
        Me.cmdOpen1.Text = "Open"
        Me.cmdOpen1.ToolTipText = "Open List"
        '
        'cmdSave1
        '
        Me.cmdSave1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSave1.Image = CType(resources.GetObject("cmdSave1.Image"), System.Drawing.Image)
        Me.cmdSave1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSave1.Name = "cmdSave1"
        Me.cmdSave1.Size = New System.Drawing.Size(23, 22)
        Me.cmdSave1.Text = "Save"
        Me.cmdSave1.ToolTipText = "Save List"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'cmdCut1
        '
        Me.cmdCut1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCut1.Image = CType(resources.GetObject("cmdCut1.Image"), System.Drawing.Image)
        Me.cmdCut1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCut1.Name = "cmdCut1"
        Me.cmdCut1.Size = New System.Drawing.Size(23, 22)
        Me.cmdCut1.Text = "Cut"
        Me.cmdCut1.ToolTipText = "Cut List"
        '
        'cmdCopy1
        '
        Me.cmdCopy1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCopy1.Image = CType(resources.GetObject("cmdCopy1.Image"), System.Drawing.Image)
        Me.cmdCopy1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCopy1.Name = "cmdCopy1"
        Me.cmdCopy1.Size = New System.Drawing.Size(23, 22)
        Me.cmdCopy1.Text = "Copy"
        Me.cmdCopy1.ToolTipText = "Copy List"
        '
        'cmdPaste1
        '
        Me.cmdPaste1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdPaste1.Image = CType(resources.GetObject("cmdPaste1.Image"), System.Drawing.Image)
        Me.cmdPaste1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdPaste1.Name = "cmdPaste1"
        Me.cmdPaste1.Size = New System.Drawing.Size(23, 22)
        Me.cmdPaste1.Text = "Paste"
        Me.cmdPaste1.ToolTipText = "Paste List"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'cmdCount1
        '
        Me.cmdCount1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCount1.Image = CType(resources.GetObject("cmdCount1.Image"), System.Drawing.Image)
        Me.cmdCount1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCount1.Name = "cmdCount1"
        Me.cmdCount1.Size = New System.Drawing.Size(23, 22)
        Me.cmdCount1.Text = "Line Count"
        '
        'cmdClear1
        '
        Me.cmdClear1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdClear1.Image = CType(resources.GetObject("cmdClear1.Image"), System.Drawing.Image)
        Me.cmdClear1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdClear1.Name = "cmdClear1"
        Me.cmdClear1.Size = New System.Drawing.Size(23, 22)
        Me.cmdClear1.Text = "Clear"
        Me.cmdClear1.ToolTipText = "Clear List"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdSave2, Me.ToolStripSeparator6, Me.cmdClear2, Me.cmdCut2, Me.cmdCopy2, Me.cmdPaste2, Me.ToolStripSeparator7, Me.cmdCount2, Me.ToolStripSeparator1, Me.cmdBrackets2, Me.cmdQuotes2, Me.cmdTrim2})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(249, 25)
        Me.ToolStrip3.TabIndex = 4
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'cmdSave2
        '
        Me.cmdSave2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSave2.Image = CType(resources.GetObject("cmdSave2.Image"), System.Drawing.Image)
        Me.cmdSave2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSave2.Name = "cmdSave2"
        Me.cmdSave2.Size = New System.Drawing.Size(23, 22)
        Me.cmdSave2.Text = "Save"
        Me.cmdSave2.ToolTipText = "Save List"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'cmdClear2
        '
        Me.cmdClear2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdClear2.Image = CType(resources.GetObject("cmdClear2.Image"), System.Drawing.Image)
        Me.cmdClear2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdClear2.Name = "cmdClear2"
        Me.cmdClear2.Size = New System.Drawing.Size(23, 22)
        Me.cmdClear2.Text = "Clear"
        Me.cmdClear2.ToolTipText = "Clear List"
        '
        'cmdCut2
        '
        Me.cmdCut2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCut2.Image = CType(resources.GetObject("cmdCut2.Image"), System.Drawing.Image)
        Me.cmdCut2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCut2.Name = "cmdCut2"
        Me.cmdCut2.Size = New System.Drawing.Size(23, 22)
        Me.cmdCut2.Text = "Cut"
        Me.cmdCut2.ToolTipText = "Cut List"
        '
        'cmdCopy2
        '
        Me.cmdCopy2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCopy2.Image = CType(resources.GetObject("cmdCopy2.Image"), System.Drawing.Image)
        Me.cmdCopy2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCopy2.Name = "cmdCopy2"
        Me.cmdCopy2.Size = New System.Drawing.Size(23, 22)
        Me.cmdCopy2.Text = "Copy"
        Me.cmdCopy2.ToolTipText = "Copy List"
        '
        'cmdPaste2
        '
        Me.cmdPaste2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdPaste2.Image = CType(resources.GetObject("cmdPaste2.Image"), System.Drawing.Image)
        Me.cmdPaste2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdPaste2.Name = "cmdPaste2"
        Me.cmdPaste2.Size = New System.Drawing.Size(23, 22)
        Me.cmdPaste2.Text = "Paste"
        Me.cmdPaste2.ToolTipText = "Paste List"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'cmdCount2
        '
        Me.cmdCount2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCount2.Image = CType(resources.GetObject("cmdCount2.Image"), System.Drawing.Image)
        Me.cmdCount2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCount2.Name = "cmdCount2"
        Me.cmdCount2.Size = New System.Drawing.Size(23, 22)
        Me.cmdCount2.Text = "Line Count"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(82, 20)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(82, 20)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "txt"
        Me.OpenFileDialog1.Filter = "Text Files|*.txt"
        Me.OpenFileDialog1.Title = "Open Keyword List"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.FileName = "Keyword List"
        Me.SaveFileDialog1.Filter = "Text Files|*.txt"
        Me.SaveFileDialog1.Title = "Save Keyword List"
        '
        'cmdBrackets2
        '
        Me.cmdBrackets2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.cmdBrackets2.Image = CType(resources.GetObject("cmdBrackets2.Image"), System.Drawing.Image)
        Me.cmdBrackets2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdBrackets2.Name = "cmdBrackets2"
        Me.cmdBrackets2.Size = New System.Drawing.Size(23, 22)
        Me.cmdBrackets2.Text = "[]"
        Me.cmdBrackets2.ToolTipText = "Add Brackets"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'cmdQuotes2
        '
        Me.cmdQuotes2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.cmdQuotes2.Image = CType(resources.GetObject("cmdQuotes2.Image"), System.Drawing.Image)
        Me.cmdQuotes2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdQuotes2.Name = "cmdQuotes2"
        Me.cmdQuotes2.Size = New System.Drawing.Size(23, 22)
        Me.cmdQuotes2.Text = """"""
        Me.cmdQuotes2.ToolTipText = "Add Quotes"
        '
        'cmdTrim2
        '
        Me.cmdTrim2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdTrim2.Image = CType(resources.GetObject("cmdTrim2.Image"), System.Drawing.Image)
        Me.cmdTrim2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdTrim2.Name = "cmdTrim2"
        Me.cmdTrim2.Size = New System.Drawing.Size(23, 22)
        Me.cmdTrim2.ToolTipText = "Trim 1 Character (from each end)"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 466)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(460, 250)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Keyword Expander"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdAppend As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdReplace As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdExpand As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdAbout As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdActivate As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdOpen1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSave1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdCut1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdCopy1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdPaste1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdCount1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdClear1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdSave2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdClear2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdCut2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdCopy2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdPaste2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdCount2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdBrackets2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdQuotes2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdTrim2 As System.Windows.Forms.ToolStripButton
End Class
