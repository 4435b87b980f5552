<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class LegendOptionsForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LegendOptionsForm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ChkTransPTxt = New System.Windows.Forms.CheckBox()
        Me.PnlItalics = New System.Windows.Forms.Panel()
        Me.PnlUnderLine = New System.Windows.Forms.Panel()
        Me.ChkUnderline = New System.Windows.Forms.CheckBox()
        Me.ChkItalic = New System.Windows.Forms.CheckBox()
        Me.PnlBold = New System.Windows.Forms.Panel()
        Me.ChkBold = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CboFontName = New System.Windows.Forms.ComboBox()
        Me.NudFontSize = New System.Windows.Forms.NumericUpDown()
        Me.NudWidOfLinExampSq = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BtnHide = New System.Windows.Forms.Button()
        Me.NudAlpha = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TipHelper = New System.Windows.Forms.ToolTip(Me.components)
        Me.NudHorizLegOffSet = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NudHeiOfLegExmp = New System.Windows.Forms.NumericUpDown()
        Me.LblHeiRatioOrLineExmpPenWid = New System.Windows.Forms.Label()
        Me.NudFontSizeLeg = New System.Windows.Forms.NumericUpDown()
        Me.NudFontAlpha = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CboFontNameLeg = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnFontColour = New System.Windows.Forms.Button()
        Me.DlgColour = New System.Windows.Forms.ColorDialog()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NudLeftRightGap = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NudUpDownGap = New System.Windows.Forms.NumericUpDown()
        Me.ChkSetFontColourToLineColour = New System.Windows.Forms.CheckBox()
        Me.RdoSetLegExSquare = New System.Windows.Forms.RadioButton()
        Me.RdoSetLegExPieSlice = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.LblFontError = New System.Windows.Forms.Label()
        Me.Nuds2sGap = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NudGapExampSqToTxt = New System.Windows.Forms.NumericUpDown()
        Me.GrpBoxLegExampleSqOrSlice = New System.Windows.Forms.GroupBox()
        Me.ChkShowLineShpIfAny = New System.Windows.Forms.CheckBox()
        Me.NudRatioOfBandWid = New System.Windows.Forms.NumericUpDown()
        Me.LblRatioOfBandWid = New System.Windows.Forms.Label()
        Me.GrpBoxVerBandOpts = New System.Windows.Forms.GroupBox()
        Me.ChkVertBandFitWidth = New System.Windows.Forms.CheckBox()
        Me.BoldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnderlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontOpacToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewItemsAsEnteredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.BtnColour = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NudLegBorderWid = New System.Windows.Forms.NumericUpDown()
        Me.NudLegBorderOpacity = New System.Windows.Forms.NumericUpDown()
        Me.BtnLegBorderColour = New System.Windows.Forms.Button()
        Me.ChkShowLegBorder = New System.Windows.Forms.CheckBox()
        Me.NudLegendOpacity = New System.Windows.Forms.NumericUpDown()
        Me.BtnLegColour = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NudLegRotateAngle = New System.Windows.Forms.NumericUpDown()
        Me.LegendGrid = New System.Windows.Forms.DataGridView()
        Me.BtnMoveSelectionUp = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ChkItalicLeg = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ChkUlineLeg = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ChkBoldLeg = New System.Windows.Forms.CheckBox()
        Me.LegendImages = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ChkShowBackGround = New System.Windows.Forms.CheckBox()
        Me.BtnMoveSelectionBottom = New System.Windows.Forms.Button()
        Me.BtnMoveSelectionTop = New System.Windows.Forms.Button()
        Me.BtnMoveSelectionDown = New System.Windows.Forms.Button()
        Me.BtnSelectAll = New System.Windows.Forms.Button()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnSelectNone = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboLegendArrangement = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LinePic = New System.Windows.Forms.DataGridViewImageColumn()
        Me.LegItemTxt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShowInLeg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MoveUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Nuds2sGap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudWidOfLinExampSq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudHorizLegOffSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudHeiOfLegExmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudFontSizeLeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudFontAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NudLeftRightGap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudUpDownGap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.NudGapExampSqToTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBoxLegExampleSqOrSlice.SuspendLayout()
        CType(Me.NudRatioOfBandWid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBoxVerBandOpts.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(739, 526)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.ChkTransPTxt)
        Me.TabPage1.Controls.Add(Me.PnlItalics)
        Me.TabPage1.Controls.Add(Me.PnlUnderLine)
        Me.TabPage1.Controls.Add(Me.ChkUnderline)
        Me.TabPage1.Controls.Add(Me.ChkItalic)
        Me.TabPage1.Controls.Add(Me.PnlBold)
        Me.TabPage1.Controls.Add(Me.ChkBold)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.CboFontName)
        Me.TabPage1.Controls.Add(Me.NudFontSize)
        Me.TabPage1.Controls.Add(Me.NudWidOfLinExampSq)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.BtnHide)
        Me.TabPage1.Controls.Add(Me.NudAlpha)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(731, 500)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Title And General "
        '
        'ChkTransPTxt
        '
        Me.ChkTransPTxt.AutoSize = True
        Me.ChkTransPTxt.Checked = True
        Me.ChkTransPTxt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransPTxt.Location = New System.Drawing.Point(427, 121)
        Me.ChkTransPTxt.Name = "chkTransPTxt"
        Me.ChkTransPTxt.Size = New System.Drawing.Size(91, 17)
        Me.ChkTransPTxt.TabIndex = 4
        Me.ChkTransPTxt.Text = "Transp/Del =>"
        Me.TipHelper.SetToolTip(Me.ChkTransPTxt, resources.GetString("chkTransPTxt.ToolTip"))
        Me.ChkTransPTxt.UseVisualStyleBackColor = True
        '
        'PnlItalics
        '
        Me.PnlItalics.BackColor = System.Drawing.Color.Transparent
        Me.PnlItalics.BackgroundImage = Global.App.My.Resources.Resources.Graph__22_
        Me.PnlItalics.Location = New System.Drawing.Point(380, 119)
        Me.PnlItalics.Name = "pnlItalics"
        Me.PnlItalics.Size = New System.Drawing.Size(24, 24)
        Me.PnlItalics.TabIndex = 21
        Me.TipHelper.SetToolTip(Me.PnlItalics, "Italics (Slanted Font Characters)")
        '
        'PnlUnderLine
        '
        Me.PnlUnderLine.BackColor = System.Drawing.Color.Transparent
        Me.PnlUnderLine.BackgroundImage = Global.App.My.Resources.Resources.Underline21
        Me.PnlUnderLine.Location = New System.Drawing.Point(350, 120)
        Me.PnlUnderLine.Name = "pnlUnderLine"
        Me.PnlUnderLine.Size = New System.Drawing.Size(24, 24)
        Me.PnlUnderLine.TabIndex = 20
        Me.TipHelper.SetToolTip(Me.PnlUnderLine, "Underline")
        '
        'ChkUnderline
        '
        Me.ChkUnderline.Appearance = System.Windows.Forms.Appearance.Button
        Me.ChkUnderline.AutoCheck = False
        Me.ChkUnderline.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ChkUnderline.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ChkUnderline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChkUnderline.Location = New System.Drawing.Point(349, 119)
        Me.ChkUnderline.Name = "chkUnderline"
        Me.ChkUnderline.Size = New System.Drawing.Size(25, 25)
        Me.ChkUnderline.TabIndex = 16
        Me.TipHelper.SetToolTip(Me.ChkUnderline, "Underline")
        Me.ChkUnderline.UseVisualStyleBackColor = True
        '
        'ChkItalic
        '
        Me.ChkItalic.Appearance = System.Windows.Forms.Appearance.Button
        Me.ChkItalic.AutoCheck = False
        Me.ChkItalic.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ChkItalic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.ChkItalic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChkItalic.Location = New System.Drawing.Point(379, 118)
        Me.ChkItalic.Name = "chkItalic"
        Me.ChkItalic.Size = New System.Drawing.Size(25, 25)
        Me.ChkItalic.TabIndex = 17
        Me.TipHelper.SetToolTip(Me.ChkItalic, "Italics")
        Me.ChkItalic.UseVisualStyleBackColor = True
        '
        'PnlBold
        '
        Me.PnlBold.BackColor = System.Drawing.Color.Transparent
        Me.PnlBold.BackgroundImage = Global.App.My.Resources.Resources.Bold1
        Me.PnlBold.Location = New System.Drawing.Point(320, 120)
        Me.PnlBold.Name = "pnlBold"
        Me.PnlBold.Size = New System.Drawing.Size(24, 24)
        Me.PnlBold.TabIndex = 15
        Me.TipHelper.SetToolTip(Me.PnlBold, "Bold")
        '
        'ChkBold
        '
        Me.ChkBold.Appearance = System.Windows.Forms.Appearance.Button
        Me.ChkBold.AutoCheck = False
        Me.ChkBold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChkBold.Location = New System.Drawing.Point(319, 119)
        Me.ChkBold.Name = "chkBold"
        Me.ChkBold.Size = New System.Drawing.Size(25, 25)
        Me.ChkBold.TabIndex = 3
        Me.TipHelper.SetToolTip(Me.ChkBold, "Bold")
        Me.ChkBold.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(280, 123)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Style :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(509, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Opacity % :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(426, 124)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = ".Font:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Font:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(557, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Size:"
        '
        'CboFontName
        '
        Me.CboFontName.FormattingEnabled = True
        Me.CboFontName.Location = New System.Drawing.Point(316, 95)
        Me.CboFontName.Name = "cboFontName"
        Me.CboFontName.Size = New System.Drawing.Size(187, 21)
        Me.CboFontName.TabIndex = 10
        Me.TipHelper.SetToolTip(Me.CboFontName, "Font Family, eg, Arial, Verdana, Times New Roman ... ")
        '
        'NudFontSize
        '
        Me.NudFontSize.DecimalPlaces = 1
        Me.NudFontSize.Location = New System.Drawing.Point(593, 95)
        Me.NudFontSize.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudFontSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudFontSize.Name = "nudFontSize"
        Me.NudFontSize.Size = New System.Drawing.Size(52, 20)
        Me.NudFontSize.TabIndex = 8
        Me.TipHelper.SetToolTip(Me.NudFontSize, "Percentage Font Size (can push font out of Title area)")
        Me.NudFontSize.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'NudWidOfLinExampSq
        '
        Me.NudWidOfLinExampSq.Location = New System.Drawing.Point(250, 225)
        Me.NudWidOfLinExampSq.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NudWidOfLinExampSq.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudWidOfLinExampSq.Name = "nudWidOfLinExampSq"
        Me.NudWidOfLinExampSq.Size = New System.Drawing.Size(48, 20)
        Me.NudWidOfLinExampSq.TabIndex = 33
        Me.NudWidOfLinExampSq.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(126, 227)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 24)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Width of line or square: "
        '
        'BtnHide
        '
        Me.BtnHide.Location = New System.Drawing.Point(262, 15)
        Me.BtnHide.Name = "btnHide"
        Me.BtnHide.Size = New System.Drawing.Size(32, 23)
        Me.BtnHide.TabIndex = 29
        Me.BtnHide.Text = "Hide"
        Me.BtnHide.UseVisualStyleBackColor = True
        '
        'NudAlpha
        '
        Me.NudAlpha.Location = New System.Drawing.Point(571, 122)
        Me.NudAlpha.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NudAlpha.Name = "nudAlpha"
        Me.NudAlpha.Size = New System.Drawing.Size(48, 20)
        Me.NudAlpha.TabIndex = 7
        Me.TipHelper.SetToolTip(Me.NudAlpha, "Font Transparency (0% = Invisible, 100% = Solid/Opaque)")
        Me.NudAlpha.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(731, 500)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Legend Styling"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NudHorizLegOffSet
        '
        Me.NudHorizLegOffSet.Location = New System.Drawing.Point(604, 225)
        Me.NudHorizLegOffSet.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NudHorizLegOffSet.Minimum = New Decimal(New Integer() {255, 0, 0, -2147483648})
        Me.NudHorizLegOffSet.Name = "nudHorizLegOffSet"
        Me.NudHorizLegOffSet.Size = New System.Drawing.Size(50, 20)
        Me.NudHorizLegOffSet.TabIndex = 37
        Me.NudHorizLegOffSet.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(433, 227)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(152, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Line Sample Y Offset Adjuster: "
        '
        'NudHeiOfLegExmp
        '
        Me.NudHeiOfLegExmp.Location = New System.Drawing.Point(161, 251)
        Me.NudHeiOfLegExmp.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudHeiOfLegExmp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudHeiOfLegExmp.Name = "nudHeiOfLegExmp"
        Me.NudHeiOfLegExmp.Size = New System.Drawing.Size(50, 20)
        Me.NudHeiOfLegExmp.TabIndex = 35
        Me.NudHeiOfLegExmp.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'LblHeiRatioOrLineExmpPenWid
        '
        Me.LblHeiRatioOrLineExmpPenWid.AutoSize = True
        Me.LblHeiRatioOrLineExmpPenWid.Location = New System.Drawing.Point(6, 253)
        Me.LblHeiRatioOrLineExmpPenWid.Name = "lblHeiRatioOrLineExmpPenWid"
        Me.LblHeiRatioOrLineExmpPenWid.Size = New System.Drawing.Size(151, 13)
        Me.LblHeiRatioOrLineExmpPenWid.TabIndex = 34
        Me.LblHeiRatioOrLineExmpPenWid.Text = "Height Ratio of Line Sample :"
        '
        'NudFontSizeLeg
        '
        Me.NudFontSizeLeg.DecimalPlaces = 1
        Me.NudFontSizeLeg.Location = New System.Drawing.Point(295, 16)
        Me.NudFontSizeLeg.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NudFontSizeLeg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudFontSizeLeg.Name = "nudFontSizeLeg"
        Me.NudFontSizeLeg.Size = New System.Drawing.Size(58, 20)
        Me.NudFontSizeLeg.TabIndex = 8
        Me.NudFontSizeLeg.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'NudFontAlpha
        '
        Me.NudFontAlpha.Location = New System.Drawing.Point(441, 18)
        Me.NudFontAlpha.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NudFontAlpha.Minimum = New Decimal(New Integer() {0, 0, 0, -2147483648})
        Me.NudFontAlpha.Name = "nudFontAlpha"
        Me.NudFontAlpha.Size = New System.Drawing.Size(47, 20)
        Me.NudFontAlpha.TabIndex = 7
        Me.NudFontAlpha.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(360, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Lettering Size %"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Font:"
        '
        'CboFontNameLeg
        '
        Me.CboFontNameLeg.FormattingEnabled = True
        Me.CboFontNameLeg.Location = New System.Drawing.Point(48, 17)
        Me.CboFontNameLeg.Name = "cboFontNameLeg"
        Me.CboFontNameLeg.Size = New System.Drawing.Size(183, 21)
        Me.CboFontNameLeg.TabIndex = 3
        Me.CboFontNameLeg.Text = "Tahoma"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = new System.Drawing.Point(238, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Font Size"
        '
        'BtnFontColour
        '
        Me.BtnFontColour.Location = New System.Drawing.Point(495, 15)
        Me.BtnFontColour.Name = "btnFontColour"
        Me.BtnFontColour.Size = New System.Drawing.Size(115, 23)
        Me.BtnFontColour.TabIndex = 19
        Me.BtnFontColour.Text = "Font Colour....."
        Me.BtnFontColour.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.ChkSetFontColourToLineColour)
        Me.TabPage3.Controls.Add(Me.RdoSetLegExSquare)
        Me.TabPage3.Controls.Add(Me.RdoSetLegExPieSlice)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(731, 500)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "GridLines & Legend Layout"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NudLeftRightGap)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.NudUpDownGap)
        Me.GroupBox2.Location = New System.Drawing.Point(457, 299)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 63)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Legend and Plot central points Separators "
        '
        'NudLeftRightGap
        '
        Me.NudLeftRightGap.Location = New System.Drawing.Point(110, 31)
        Me.NudLeftRightGap.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NudLeftRightGap.Name = "nudLeftRightGap"
        Me.NudLeftRightGap.Size = New System.Drawing.Size(60, 20)
        Me.NudLeftRightGap.TabIndex = 3
        Me.TipHelper.SetToolTip(Me.NudLeftRightGap, "Horizontal Space allocated between Legend Left edge and nearest edge of Plot Are" & _
        "a")
        Me.NudLeftRightGap.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(107, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Vertical Gap : "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Hor. Gap :"
        '
        'NudUpDownGap
        '
        Me.NudUpDownGap.Location = New System.Drawing.Point(13, 31)
        Me.NudUpDownGap.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NudUpDownGap.Name = "nudUpDownGap"
        Me.NudUpDownGap.Size = New System.Drawing.Size(61, 20)
        Me.NudUpDownGap.TabIndex = 1
        Me.TipHelper.SetToolTip(Me.NudUpDownGap, "Vertical distance between legend top edge and nearest plot area edge. ")
        Me.NudUpDownGap.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ChkSetFontColourToLineColour
        '
        Me.ChkSetFontColourToLineColour.Location = New System.Drawing.Point(7, 12)
        Me.ChkSetFontColourToLineColour.Name = "chkSetFontColourToLineColour"
        Me.ChkSetFontColourToLineColour.Size = New System.Drawing.Size(262, 31)
        Me.ChkSetFontColourToLineColour.TabIndex = 16
        Me.ChkSetFontColourToLineColour.Text = "Set font colour(s) to equal line colour. (Applies the line colour to the associa" & _
        "ted Legend Text)."
        Me.TipHelper.SetToolTip(Me.ChkSetFontColourToLineColour, "Applies the line colour to the associated Legend Text). ")
        Me.ChkSetFontColourToLineColour.UseVisualStyleBackColor = True
        '
        'RdoSetLegExSquare
        '
        Me.RdoSetLegExSquare.AutoSize = True
        Me.RdoSetLegExSquare.Checked = True
        Me.RdoSetLegExSquare.Location = New System.Drawing.Point(5, 56)
        Me.RdoSetLegExSquare.Name = "rdoSetLegExSquare"
        Me.RdoSetLegExSquare.Size = New System.Drawing.Size(126, 17)
        Me.RdoSetLegExSquare.TabIndex = 26
        Me.RdoSetLegExSquare.TabStop = True
        Me.RdoSetLegExSquare.Text = "Square Marker Style"
        Me.RdoSetLegExSquare.UseVisualStyleBackColor = True
        '
        'RdoSetLegExPieSlice
        '
        Me.RdoSetLegExPieSlice.AutoSize = True
        Me.RdoSetLegExPieSlice.Location = New System.Drawing.Point(5, 33)
        Me.RdoSetLegExPieSlice.Name = "rdoSetLegExPieSlice"
        Me.RdoSetLegExPieSlice.Size = New System.Drawing.Size(296, 17)
        Me.RdoSetLegExPieSlice.TabIndex = 25
        Me.RdoSetLegExPieSlice.Text = "Line Marker Style"
        Me.RdoSetLegExPieSlice.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.ChkSetFontColourToLineColour)
        Me.GroupBox3.Location = New System.Drawing.Point(457, 367)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(272, 80)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.LblFontError)
        Me.TabPage4.Controls.Add(Me.NudHorizLegOffSet)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.NudHeiOfLegExmp)
        Me.TabPage4.Controls.Add(Me.LblHeiRatioOrLineExmpPenWid)
        Me.TabPage4.Controls.Add(Me.NudGapExampSqToTxt)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.GrpBoxLegExampleSqOrSlice)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.NudFontSizeLeg)
        Me.TabPage4.Controls.Add(Me.NudFontAlpha)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.CboFontNameLeg)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.BtnFontColour)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(731, 500)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Legend Text Styling"
        '
        'LblFontError
        '
        Me.LblFontError.ForeColor = System.Drawing.Color.Red
        Me.LblFontError.Location = New System.Drawing.Point(15, 75)
        Me.LblFontError.Name = "lblFontError"
        Me.LblFontError.Size = New System.Drawing.Size(421, 13)
        Me.LblFontError.TabIndex = 38
        '
        'NudGapExampSqToTxt
        '
        Me.NudGapExampSqToTxt.Location = New System.Drawing.Point(253, 251)
        Me.NudGapExampSqToTxt.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NudGapExampSqToTxt.Name = "nudGapExampSqToTxt"
        Me.NudGapExampSqToTxt.Size = New System.Drawing.Size(48, 20)
        Me.NudGapExampSqToTxt.TabIndex = 31
        Me.TipHelper.SetToolTip(Me.NudGapExampSqToTxt, "Horizontal Gap Width between left of Legend Example element and start point of Le" & _
        "gend Text")
        Me.NudGapExampSqToTxt.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(208, 253)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Space"
        '
        'GrpBoxLegExampleSqOrSlice
        '
        Me.GrpBoxLegExampleSqOrSlice.BackColor = System.Drawing.Color.Transparent
        Me.GrpBoxLegExampleSqOrSlice.Controls.Add(Me.ChkShowLineShpIfAny)
        Me.GrpBoxLegExampleSqOrSlice.Controls.Add(Me.NudRatioOfBandWid)
        Me.GrpBoxLegExampleSqOrSlice.Controls.Add(Me.LblRatioOfBandWid)
        Me.GrpBoxLegExampleSqOrSlice.Controls.Add(Me.GrpBoxVerBandOpts)
        Me.GrpBoxLegExampleSqOrSlice.Location = New System.Drawing.Point(14, 302)
        Me.GrpBoxLegExampleSqOrSlice.Name = "grpBoxLegExampleSqOrSlice"
        Me.GrpBoxLegExampleSqOrSlice.Size = New System.Drawing.Size(472, 161)
        Me.GrpBoxLegExampleSqOrSlice.TabIndex = 0
        Me.GrpBoxLegExampleSqOrSlice.TabStop = False
        Me.GrpBoxLegExampleSqOrSlice.Text = "Example Element Content Operations "
        '
        'ChkShowLineShpIfAny
        '
        Me.ChkShowLineShpIfAny.AutoSize = True
        Me.ChkShowLineShpIfAny.Checked = True
        Me.ChkShowLineShpIfAny.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkShowLineShpIfAny.Location = New System.Drawing.Point(13, 127)
        Me.ChkShowLineShpIfAny.Name = "chkShowLineShpIfAny"
        Me.ChkShowLineShpIfAny.Size = New System.Drawing.Size(271, 17)
        Me.ChkShowLineShpIfAny.TabIndex = 31
        Me.ChkShowLineShpIfAny.Text = "Show Line Example marker shape if class type is a line"
        Me.ChkShowLineShpIfAny.UseVisualStyleBackColor = True
        '
        'NudRatioOfBandWid
        '
        Me.NudRatioOfBandWid.DecimalPlaces = 1
        Me.NudRatioOfBandWid.Increment = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.NudRatioOfBandWid.Location = New System.Drawing.Point(123, 39)
        Me.NudRatioOfBandWid.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NudRatioOfBandWid.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NudRatioOfBandWid.Name = "nudRatioOfBandWid"
        Me.NudRatioOfBandWid.Size = New System.Drawing.Size(56, 20)
        Me.NudRatioOfBandWid.TabIndex = 29
        Me.NudRatioOfBandWid.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'LblRatioOfBandWid
        '
        Me.LblRatioOfBandWid.AutoSize = True
        Me.LblRatioOfBandWid.Location = New System.Drawing.Point(10, 41)
        Me.LblRatioOfBandWid.Name = "lblRatioOfBandWid"
        Me.LblRatioOfBandWid.Size = New System.Drawing.Size(107, 13)
        Me.LblRatioOfBandWid.TabIndex = 28
        Me.LblRatioOfBandWid.Text = "Ratio of Band Wdth :"
        '
        'GrpBoxVerBandOpts
        '
        Me.GrpBoxVerBandOpts.BackColor = System.Drawing.Color.Transparent
        Me.GrpBoxVerBandOpts.Controls.Add(Me.ChkVertBandFitWidth)
        Me.GrpBoxVerBandOpts.Location = New System.Drawing.Point(10, 64)
        Me.GrpBoxVerBandOpts.Name = "grpBoxVerBandOpts"
        Me.GrpBoxVerBandOpts.Size = New System.Drawing.Size(235, 57)
        Me.GrpBoxVerBandOpts.TabIndex = 27
        Me.GrpBoxVerBandOpts.TabStop = False
        Me.GrpBoxVerBandOpts.Text = "Options for Vertical Bands :"
        '
        'ChkVertBandFitWidth
        '
        Me.ChkVertBandFitWidth.AutoSize = True
        Me.ChkVertBandFitWidth.BackColor = System.Drawing.Color.Transparent
        Me.ChkVertBandFitWidth.Checked = True
        Me.ChkVertBandFitWidth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkVertBandFitWidth.Location = New System.Drawing.Point(13, 26)
        Me.ChkVertBandFitWidth.Name = "chkVertBandFitWidth"
        Me.ChkVertBandFitWidth.Size = New System.Drawing.Size(100, 17)
        Me.ChkVertBandFitWidth.TabIndex = 0
        Me.ChkVertBandFitWidth.Text = "Fit Band Width"
        Me.ChkVertBandFitWidth.UseVisualStyleBackColor = False
        '
        'BoldToolStripMenuItem
        '
        Me.BoldToolStripMenuItem.CheckOnClick = True
        Me.BoldToolStripMenuItem.Name = "BoldToolStripMenuItem"
        Me.BoldToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.BoldToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.BoldToolStripMenuItem.Text = "Bold"
        '
        'ItalicToolStripMenuItem
        '
        Me.ItalicToolStripMenuItem.CheckOnClick = True
        Me.ItalicToolStripMenuItem.Name = "ItalicToolStripMenuItem"
        Me.ItalicToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.ItalicToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ItalicToolStripMenuItem.Text = "Italic"
        '
        'UnderlineToolStripMenuItem
        '
        Me.UnderlineToolStripMenuItem.CheckOnClick = True
        Me.UnderlineToolStripMenuItem.Name = "UnderlineToolStripMenuItem"
        Me.UnderlineToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UnderlineToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.UnderlineToolStripMenuItem.Text = "Underline"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(45, 19)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'FontSizeToolStripMenuItem
        '
        Me.FontSizeToolStripMenuItem.Name = "FontSizeToolStripMenuItem"
        Me.FontSizeToolStripMenuItem.Size = New System.Drawing.Size(67, 19)
        Me.FontSizeToolStripMenuItem.Text = "Font Size"
        '
        'FontOpacToolStripMenuItem
        '
        Me.FontOpacToolStripMenuItem.Name = "FontOpacToolStripMenuItem"
        Me.FontOpacToolStripMenuItem.Size = New System.Drawing.Size(76, 19)
        Me.FontOpacToolStripMenuItem.Text = "Font Opac"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(47, 19)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'AddNewItemsAsEnteredToolStripMenuItem
        '
        Me.AddNewItemsAsEnteredToolStripMenuItem.Name = "AddNewItemsAsEnteredToolStripMenuItem"
        Me.AddNewItemsAsEnteredToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.AddNewItemsAsEnteredToolStripMenuItem.Text = "Add New Line Item To Legend (or Entries on Paste)"
        '
        'LegendOptionsForm
        '
        Me.ClientSize = New System.Drawing.Size(739, 550)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "ae"
        Me.Text = "Legend"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Nuds2sGap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudWidOfLinExampSq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudHorizLegOffSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudHeiOfLegExmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudFontSizeLeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudFontAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NudLeftRightGap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudUpDownGap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.NudGapExampSqToTxt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBoxLegExampleSqOrSlice.ResumeLayout(False)
        Me.GrpBoxLegExampleSqOrSlice.PerformLayout()
        CType(Me.NudRatioOfBandWid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBoxVerBandOpts.ResumeLayout(False)
        Me.GrpBoxVerBandOpts.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents ChkTransPTxt As System.Windows.Forms.CheckBox
    Friend WithEvents PnlItalics As System.Windows.Forms.Panel
    Friend WithEvents PnlUnderLine As System.Windows.Forms.Panel
    Friend WithEvents ChkUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents ChkItalic As System.Windows.Forms.CheckBox
    Friend WithEvents PnlBold As System.Windows.Forms.Panel
    Friend WithEvents ChkBold As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CboFontName As System.Windows.Forms.ComboBox
    Friend WithEvents NudFontSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnColour As System.Windows.Forms.Button
    Friend WithEvents NudAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudFontSizeLeg As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudFontAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CboFontNameLeg As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnFontColour As System.Windows.Forms.Button
    Friend WithEvents DlgColour As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NudLeftRightGap As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NudUpDownGap As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NudLegBorderWid As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudLegBorderOpacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnLegBorderColour As System.Windows.Forms.Button
    Friend WithEvents ChkShowLegBorder As System.Windows.Forms.CheckBox
    Friend WithEvents NudLegendOpacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnLegColour As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChkSetFontColourToLineColour As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NudLegRotateAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents LegendGrid As System.Windows.Forms.DataGridView
    Friend WithEvents BtnMoveSelectionUp As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ChkItalicLeg As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ChkUlineLeg As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ChkBoldLeg As System.Windows.Forms.CheckBox
    Friend WithEvents LegendImages As System.Windows.Forms.ImageList
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkShowBackGround As System.Windows.Forms.CheckBox
    Friend WithEvents BtnMoveSelectionBottom As System.Windows.Forms.Button
    Friend WithEvents BtnMoveSelectionTop As System.Windows.Forms.Button
    Friend WithEvents BtnMoveSelectionDown As System.Windows.Forms.Button
    Friend WithEvents BtnSelectAll As System.Windows.Forms.Button
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnSelectNone As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboLegendArrangement As System.Windows.Forms.ComboBox
    Friend WithEvents BtnHide As System.Windows.Forms.Button
    Friend WithEvents NudWidOfLinExampSq As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewItemsAsEnteredToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TipHelper As System.Windows.Forms.ToolTip
    Friend WithEvents Nuds2sGap As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GrpBoxLegExampleSqOrSlice As System.Windows.Forms.GroupBox
    Friend WithEvents RdoSetLegExSquare As System.Windows.Forms.RadioButton
    Friend WithEvents RdoSetLegExPieSlice As System.Windows.Forms.RadioButton
    Friend WithEvents NudGapExampSqToTxt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LblFontError As System.Windows.Forms.Label
    Friend WithEvents NudHorizLegOffSet As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NudHeiOfLegExmp As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblHeiRatioOrLineExmpPenWid As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BoldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnderlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontOpacToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinePic As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents LegItemTxt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShowInLeg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ChkShowLineShpIfAny As System.Windows.Forms.CheckBox
    Friend WithEvents MoveUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NudRatioOfBandWid As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblRatioOfBandWid As System.Windows.Forms.Label
    Friend WithEvents GrpBoxVerBandOpts As System.Windows.Forms.GroupBox
    Friend WithEvents ChkVertBandFitWidth As System.Windows.Forms.CheckBox

End Class
