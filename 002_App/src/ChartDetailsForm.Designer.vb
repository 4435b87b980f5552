<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartDetailsForm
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
        Me.BtnClose = New System.Windows.Forms.Button
        Me.TabCtrlFrmEditDetails = New System.Windows.Forms.TabControl
        Me.BtnHide = New System.Windows.Forms.Button
        Me.TabAxisLineValues = New System.Windows.Forms.TabPage
        Me.BtnSidePenColour = New System.Windows.Forms.Button
        Me.NudSidePenWid = New System.Windows.Forms.NumericUpDown
        Me.NudSidePenAlpha = New System.Windows.Forms.NumericUpDown
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ChkBottomSideShow = New System.Windows.Forms.CheckBox
        Me.ChkRightSideShow = New System.Windows.Forms.CheckBox
        Me.ChkTopSideShow = New System.Windows.Forms.CheckBox
        Me.ChkLeftSideShow = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.DlgColour = New System.Windows.Forms.ColorDialog
        Me.TabAvgeLine = New System.Windows.Forms.TabPage
        Me.NudAvgeLineWid = New System.Windows.Forms.NumericUpDown
        Me.NudAvgeLineAlpha = New System.Windows.Forms.NumericUpDown
        Me.BtnAvgeLineColour = New System.Windows.Forms.Button
        Me.ChkShowAvgeLine = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.NudAvgeLineCurveAmt = New System.Windows.Forms.NumericUpDown
        Me.TabBarSliceShading = New System.Windows.Forms.TabPage
        Me.NudAlphaBarSlice1 = New System.Windows.Forms.NumericUpDown
        Me.NudAlphaBarSlice2 = New System.Windows.Forms.NumericUpDown
        Me.CboBarSliceGradDirection = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.NudContrastBar2 = New System.Windows.Forms.NumericUpDown
        Me.NudContrastBar1 = New System.Windows.Forms.NumericUpDown
        Me.TabBarSliceBorder = New System.Windows.Forms.TabPage
        Me.ChkLockAlphaVals = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LnkLblFlipOpacity = New System.Windows.Forms.LinkLabel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ChkLockContrastVals = New System.Windows.Forms.CheckBox
        Me.LnkLblFlipContrast = New System.Windows.Forms.LinkLabel
        Me.PresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TubularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GlassyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PnlExampleBarOrPie = New System.Windows.Forms.Panel
        Me.LnkLblReset = New System.Windows.Forms.LinkLabel
        Me.CenteredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleBorderedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DiagonalShadingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColourPresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GreensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CboRecord = New System.Windows.Forms.ComboBox
        Me.LblForCboRecord = New System.Windows.Forms.Label
        Me.TabAxisLocation = New System.Windows.Forms.TabPage
        Me.NudAxisLeft = New System.Windows.Forms.NumericUpDown
        Me.NudAxisRight = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.NudAxisBottom = New System.Windows.Forms.NumericUpDown
        Me.NudAxisTop = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PnlAxisLoc = New System.Windows.Forms.Panel
        Me.LnkLblRoundAxisDown = New System.Windows.Forms.LinkLabel
        Me.PnlPieLoc = New System.Windows.Forms.Panel
        Me.NudPieLeftVal = New System.Windows.Forms.NumericUpDown
        Me.NudPieAngleVal = New System.Windows.Forms.NumericUpDown
        Me.NudPieWidVal = New System.Windows.Forms.NumericUpDown
        Me.NudPieTopVal = New System.Windows.Forms.NumericUpDown
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LnkLblPieCentreLbl = New System.Windows.Forms.LinkLabel
        Me.LnkLblRndDwnPieNuds = New System.Windows.Forms.LinkLabel
        Me.LnkLblSetAllMarginsThisAmt = New System.Windows.Forms.LinkLabel
        Me.PresetsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShadingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TlstrCboShadingPresets = New System.Windows.Forms.ToolStripComboBox
        Me.ColourSchemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TlStrCboColourSchemes = New System.Windows.Forms.ToolStripComboBox
        Me.PnlGradientDetailsHolder = New System.Windows.Forms.Panel
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TbPgBarWidth = New System.Windows.Forms.TabPage
        Me.SelectCboToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RightClickToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PnlCboRecord = New System.Windows.Forms.Panel
        Me.PnlHideCloseBtns = New System.Windows.Forms.Panel
        Me.SetMarkerColourAndOpacityValuesToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllMarkersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllCrossLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllMarkersAndAllCrossLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PnlAxisLinesAndPosn = New System.Windows.Forms.Panel
        Me.GrpBoxAxisLocation = New System.Windows.Forms.GroupBox
        Me.PnlAvgeLine = New System.Windows.Forms.Panel
        Me.PnlShading = New System.Windows.Forms.Panel
        Me.GrpBoxShading = New System.Windows.Forms.GroupBox
        Me.RdoHatchFill = New System.Windows.Forms.RadioButton
        Me.RdoColour = New System.Windows.Forms.RadioButton
        Me.BtnSetAllBarsToThisColour = New System.Windows.Forms.Button
        Me.GrpBoxBorder = New System.Windows.Forms.GroupBox
        Me.ChkShowBorderOfBarOrSlice = New System.Windows.Forms.CheckBox
        Me.BtnColourOfBorderOfSliceOrBar = New System.Windows.Forms.Button
        Me.NudBarSliceBorderContrast = New System.Windows.Forms.NumericUpDown
        Me.NudPieSliceBorderLineWidth = New System.Windows.Forms.NumericUpDown
        Me.NudBarSliceBorderAlpha = New System.Windows.Forms.NumericUpDown
        Me.ChkSetBorderColourToBarOrSliceColour = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GrpBarWidth = New System.Windows.Forms.GroupBox
        Me.PnlBarWidth = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.NudBarWid = New System.Windows.Forms.NumericUpDown
        Me.PnlBorderAndBarWidth = New System.Windows.Forms.Panel
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero = New System.Windows.Forms.GroupBox
        Me.ChkLeftMrksXEqZero = New System.Windows.Forms.CheckBox
        Me.ChkBotMrksYEqZero = New System.Windows.Forms.CheckBox
        Me.LblXEqualsZeroOffGraph = New System.Windows.Forms.Label
        Me.LblYEqZeroOffGraph = New System.Windows.Forms.Label
        Me.PnlSeriesBarDetails = New System.Windows.Forms.Panel
        Me.NudBarWidBySerWid = New System.Windows.Forms.NumericUpDown
        Me.NudGapSerBoxToBox = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RdoFirstBarTop = New System.Windows.Forms.RadioButton
        Me.RdoFirstBarBottom = New System.Windows.Forms.RadioButton
        Me.GrpBoxWidOfSeriesBar = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.NudBarWidByBarWid = New System.Windows.Forms.NumericUpDown
        Me.LnkLblBarWid100PerCent = New System.Windows.Forms.LinkLabel
        Me.PnlGroup2GroupGapPlusFrontBar = New System.Windows.Forms.Panel
        Me.GrpBoxBarShape = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.NudBarShape = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.NudBarLidContrast = New System.Windows.Forms.NumericUpDown
        Me.NudBarLidOpac = New System.Windows.Forms.NumericUpDown
        Me.GrpBox3DAxis = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.NudAxisDepth = New System.Windows.Forms.NumericUpDown
        Me.NudAxAngle = New System.Windows.Forms.NumericUpDown
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.NudLeftWallOpac = New System.Windows.Forms.NumericUpDown
        Me.ChkFillLeftWall = New System.Windows.Forms.CheckBox
        Me.BtnLeftWallColour = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.NudFloorOpac = New System.Windows.Forms.NumericUpDown
        Me.BtnFloorColour = New System.Windows.Forms.Button
        Me.ChkFillFloor = New System.Windows.Forms.CheckBox
        Me.Chk3D = New System.Windows.Forms.CheckBox
        Me.TbCtrlAxisAndBackColour = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabInteriorExteriorColour = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ChkLockExteriorAndInterior = New System.Windows.Forms.CheckBox
        Me.ChkShowExteriorColour = New System.Windows.Forms.CheckBox
        Me.BtnInteriorColour = New System.Windows.Forms.Button
        Me.ChkShowInteriorColour = New System.Windows.Forms.CheckBox
        Me.NudExteriorOpac = New System.Windows.Forms.NumericUpDown
        Me.BtnExteriorColour = New System.Windows.Forms.Button
        Me.NudInteriorOpac = New System.Windows.Forms.NumericUpDown
        Me.LnkLblPresetFor3d = New System.Windows.Forms.LinkLabel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.TabAvgeLine.SuspendLayout()
        Me.TabBarSliceShading.SuspendLayout()
        Me.TabBarSliceBorder.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabAxisLocation.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TbPgBarWidth.SuspendLayout()
        Me.PnlCboRecord.SuspendLayout()
        Me.PnlHideCloseBtns.SuspendLayout()
        Me.PnlAxisLinesAndPosn.SuspendLayout()
        Me.GrpBoxAxisLocation.SuspendLayout()
        Me.PnlAvgeLine.SuspendLayout()
        Me.PnlShading.SuspendLayout()
        Me.GrpBoxShading.SuspendLayout()
        Me.GrpBoxBorder.SuspendLayout()
        Me.GrpBarWidth.SuspendLayout()
        Me.PnlBarWidth.SuspendLayout()
        Me.PnlBorderAndBarWidth.SuspendLayout()
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.SuspendLayout()
        Me.PnlSeriesBarDetails.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GrpBoxWidOfSeriesBar.SuspendLayout()
        Me.GrpBoxBarShape.SuspendLayout()
        Me.GrpBox3DAxis.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TbCtrlAxisAndBackColour.SuspendLayout()
        Me.TabInteriorExteriorColour.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Honeydew
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(5, 2)
        Me.BtnClose.Name = "btnClose"
        Me.BtnClose.Size = New System.Drawing.Size(93, 20)
        Me.BtnClose.TabIndex = 5
        Me.BtnClose.Text = "&Close Window"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'tabCtrlFrmEditDetails
        '
        Me.TabCtrlFrmEditDetails.Location = New System.Drawing.Point(-3, 24)
        Me.TabCtrlFrmEditDetails.Name = "tabCtrlFrmEditDetails"
        Me.TabCtrlFrmEditDetails.SelectedIndex = 0
        Me.TabCtrlFrmEditDetails.Size = New System.Drawing.Size(661, 404)
        Me.TabCtrlFrmEditDetails.TabIndex = 4
        '
        'btnHide
        '
        Me.BtnHide.BackColor = System.Drawing.Color.Honeydew
        Me.BtnHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHide.Location = New System.Drawing.Point(265, 2)
        Me.BtnHide.Name = "btnHide"
        Me.BtnHide.Size = New System.Drawing.Size(93, 20)
        Me.BtnHide.TabIndex = 3
        Me.BtnHide.Text = "&Hide Window"
        Me.BtnHide.UseVisualStyleBackColor = False
        '
        'tabAxisLineValues
        '
        Me.TabAxisLineValues.Location = New System.Drawing.Point(4, 22)
        Me.TabAxisLineValues.Name = "tabAxisLineValues"
        Me.TabAxisLineValues.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAxisLineValues.Size = New System.Drawing.Size(637, 378)
        Me.TabAxisLineValues.TabIndex = 10
        Me.TabAxisLineValues.Text = "Grids aEng Markers"
        Me.TabAxisLineValues.UseVisualStyleBackColor = True
        '
        'btnSidePenColour
        '
        Me.BtnSidePenColour.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.BtnSidePenColour.Location = New System.Drawing.Point(536, 46)
        Me.BtnSidePenColour.Name = "btnSidePenColour"
        Me.BtnSidePenColour.Size = New System.Drawing.Size(84, 45)
        Me.BtnSidePenColour.TabIndex = 41
        Me.BtnSidePenColour.Text = "Colour"
        Me.BtnSidePenColour.UseVisualStyleBackColor = False
        '
        'nudSidePenWid
        '
        Me.NudSidePenWid.DecimalPlaces = 1
        Me.NudSidePenWid.Location = New System.Drawing.Point(427, 10)
        Me.NudSidePenWid.Name = "nudSidePenWid"
        Me.NudSidePenWid.Size = New System.Drawing.Size(71, 20)
        Me.NudSidePenWid.TabIndex = 40
        Me.NudSidePenWid.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'nudSidePenAlpha
        '
        Me.NudSidePenAlpha.Location = New System.Drawing.Point(427, 46)
        Me.NudSidePenAlpha.Name = "nudSidePenAlpha"
        Me.NudSidePenAlpha.Size = New System.Drawing.Size(71, 20)
        Me.NudSidePenAlpha.TabIndex = 42
        Me.NudSidePenAlpha.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Honeydew
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PresetsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 4)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(643, 24)
        Me.MenuStrip1.TabIndex = 55
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChkBottomSideShow)
        Me.GroupBox1.Controls.Add(Me.ChkRightSideShow)
        Me.GroupBox1.Controls.Add(Me.ChkTopSideShow)
        Me.GroupBox1.Controls.Add(Me.ChkLeftSideShow)
        Me.GroupBox1.Controls.Add(Me.NudSidePenAlpha)
        Me.GroupBox1.Controls.Add(Me.BtnSidePenColour)
        Me.GroupBox1.Controls.Add(Me.NudSidePenWid)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(622, 89)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        '
        'chkBottomSideShow
        '
        Me.ChkBottomSideShow.AutoSize = True
        Me.ChkBottomSideShow.Checked = True
        Me.ChkBottomSideShow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBottomSideShow.Location = New System.Drawing.Point(123, 51)
        Me.ChkBottomSideShow.Name = "chkBottomSideShow"
        Me.ChkBottomSideShow.Size = New System.Drawing.Size(79, 17)
        Me.ChkBottomSideShow.TabIndex = 37
        Me.ChkBottomSideShow.Text = "Show Side"
        Me.ChkBottomSideShow.UseVisualStyleBackColor = True
        '
        'chkRightSideShow
        '
        Me.ChkRightSideShow.AutoSize = True
        Me.ChkRightSideShow.Checked = True
        Me.ChkRightSideShow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkRightSideShow.Location = New System.Drawing.Point(427, 68)
        Me.ChkRightSideShow.Name = "chkRightSideShow"
        Me.ChkRightSideShow.Size = New System.Drawing.Size(79, 17)
        Me.ChkRightSideShow.TabIndex = 39
        Me.ChkRightSideShow.Text = "Show Side"
        Me.ChkRightSideShow.UseVisualStyleBackColor = True
        '
        'chkTopSideShow
        '
        Me.ChkTopSideShow.AutoSize = True
        Me.ChkTopSideShow.Checked = True
        Me.ChkTopSideShow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTopSideShow.Location = New System.Drawing.Point(123, 16)
        Me.ChkTopSideShow.Name = "chkTopSideShow"
        Me.ChkTopSideShow.Size = New System.Drawing.Size(79, 17)
        Me.ChkTopSideShow.TabIndex = 36
        Me.ChkTopSideShow.Text = "Show Side"
        Me.ChkTopSideShow.UseVisualStyleBackColor = True
        '
        'chkLeftSideShow
        '
        Me.ChkLeftSideShow.AutoSize = True
        Me.ChkLeftSideShow.Checked = True
        Me.ChkLeftSideShow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLeftSideShow.Location = New System.Drawing.Point(427, 30)
        Me.ChkLeftSideShow.Name = "chkLeftSideShow"
        Me.ChkLeftSideShow.Size = New System.Drawing.Size(79, 17)
        Me.ChkLeftSideShow.TabIndex = 38
        Me.ChkLeftSideShow.Text = "Show Side"
        Me.ChkLeftSideShow.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Side pen wid"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Side pen colour etc"
        '
        'tabAvgeLine
        '
        Me.TabAvgeLine.Controls.Add(Me.NudAvgeLineWid)
        Me.TabAvgeLine.Controls.Add(Me.NudAvgeLineAlpha)
        Me.TabAvgeLine.Controls.Add(Me.BtnAvgeLineColour)
        Me.TabAvgeLine.Controls.Add(Me.ChkShowAvgeLine)
        Me.TabAvgeLine.Controls.Add(Me.Label8)
        Me.TabAvgeLine.Controls.Add(Me.Label7)
        Me.TabAvgeLine.Controls.Add(Me.Label9)
        Me.TabAvgeLine.Controls.Add(Me.NudAvgeLineCurveAmt)
        Me.TabAvgeLine.Location = New System.Drawing.Point(4, 22)
        Me.TabAvgeLine.Name = "tabAvgeLine"
        Me.TabAvgeLine.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAvgeLine.Size = New System.Drawing.Size(637, 378)
        Me.TabAvgeLine.TabIndex = 9
        Me.TabAvgeLine.Text = "Average Line"
        Me.TabAvgeLine.UseVisualStyleBackColor = True
        '
        'nudAvgeLineWid
        '
        Me.NudAvgeLineWid.DecimalPlaces = 1
        Me.NudAvgeLineWid.Location = New System.Drawing.Point(547, 11)
        Me.NudAvgeLineWid.Name = "nudAvgeLineWid"
        Me.NudAvgeLineWid.Size = New System.Drawing.Size(70, 20)
        Me.NudAvgeLineWid.TabIndex = 16
        '
        'nudAvgeLineAlpha
        '
        Me.NudAvgeLineAlpha.Location = New System.Drawing.Point(137, 47)
        Me.NudAvgeLineAlpha.Name = "nudAvgeLineAlpha"
        Me.NudAvgeLineAlpha.Size = New System.Drawing.Size(71, 20)
        Me.NudAvgeLineAlpha.TabIndex = 18
        Me.NudAvgeLineAlpha.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'btnAvgeLineColour
        '
        Me.BtnAvgeLineColour.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.BtnAvgeLineColour.Location = New System.Drawing.Point(460, 37)
        Me.BtnAvgeLineColour.Name = "btnAvgeLineColour"
        Me.BtnAvgeLineColour.Size = New System.Drawing.Size(84, 45)
        Me.BtnAvgeLineColour.TabIndex = 17
        Me.BtnAvgeLineColour.Text = "Colour"
        Me.BtnAvgeLineColour.UseVisualStyleBackColor = False
        '
        'chkShowAvgeLine
        '
        Me.ChkShowAvgeLine.AutoSize = True
        Me.ChkShowAvgeLine.Location = New System.Drawing.Point(333, 11)
        Me.ChkShowAvgeLine.Name = "chkShowAvgeLine"
        Me.ChkShowAvgeLine.Size = New System.Drawing.Size(123, 17)
        Me.ChkShowAvgeLine.TabIndex = 15
        Me.ChkShowAvgeLine.Text = "Show Average Line"
        Me.ChkShowAvgeLine.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(38, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Line colour and alpha"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(503, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "LineWid"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Line to connect midpos of"
        '
        'nudAvgeLineCurveAmt
        '
        Me.NudAvgeLineCurveAmt.Location = New System.Drawing.Point(154, 13)
        Me.NudAvgeLineCurveAmt.Name = "nudAvgeLineCurveAmt"
        Me.NudAvgeLineCurveAmt.Size = New System.Drawing.Size(54, 20)
        Me.NudAvgeLineCurveAmt.TabIndex = 0
        Me.NudAvgeLineCurveAmt.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'tabBarSliceShading
        '
        Me.TabBarSliceShading.Controls.Add(Me.NudAlphaBarSlice1)
        Me.TabBarSliceShading.Controls.Add(Me.NudAlphaBarSlice2)
        Me.TabBarSliceShading.Controls.Add(Me.CboBarSliceGradDirection)
        Me.TabBarSliceShading.Controls.Add(Me.Label17)
        Me.TabBarSliceShading.Controls.Add(Me.NudContrastBar2)
        Me.TabBarSliceShading.Controls.Add(Me.NudContrastBar1)
        Me.TabBarSliceShading.Location = New System.Drawing.Point(4, 22)
        Me.TabBarSliceShading.Name = "tabBarSliceShading"
        Me.TabBarSliceShading.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBarSliceShading.Size = New System.Drawing.Size(637, 378)
        Me.TabBarSliceShading.TabIndex = 7
        Me.TabBarSliceShading.Text = "Bar Slice Shading"
        Me.TabBarSliceShading.UseVisualStyleBackColor = True
        '
        'nudAlphaBarSlice1
        '
        Me.NudAlphaBarSlice1.Location = New System.Drawing.Point(249, 36)
        Me.NudAlphaBarSlice1.Name = "nudAlphaBarSlice1"
        Me.NudAlphaBarSlice1.Size = New System.Drawing.Size(66, 20)
        Me.NudAlphaBarSlice1.TabIndex = 10
        Me.NudAlphaBarSlice1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'nudAlphaBarSlice2
        '
        Me.NudAlphaBarSlice2.Location = New System.Drawing.Point(429, 36)
        Me.NudAlphaBarSlice2.Name = "nudAlphaBarSlice2"
        Me.NudAlphaBarSlice2.Size = New System.Drawing.Size(66, 20)
        Me.NudAlphaBarSlice2.TabIndex = 12
        Me.NudAlphaBarSlice2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cboBarSliceGradDirection
        '
        Me.CboBarSliceGradDirection.FormattingEnabled = True
        Me.CboBarSliceGradDirection.Items.AddRange(New Object() {"Midpoint towards right", "Midpoint towards left"})
        Me.CboBarSliceGradDirection.Location = New System.Drawing.Point(522, 71)
        Me.CboBarSliceGradDirection.Name = "cboBarSliceGradDirection"
        Me.CboBarSliceGradDirection.Size = New System.Drawing.Size(112, 21)
        Me.CboBarSliceGradDirection.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(320, 73)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(192, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Direction ofstart to end of gradients"
        '
        'nudContrastBar2
        '
        Me.NudContrastBar2.Location = New System.Drawing.Point(410, 11)
        Me.NudContrastBar2.Name = "nudContrastBar2"
        Me.NudContrastBar2.Size = New System.Drawing.Size(85, 20)
        Me.NudContrastBar2.TabIndex = 2
        Me.NudContrastBar2.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nudContrastBar1
        '
        Me.NudContrastBar1.Location = New System.Drawing.Point(230, 11)
        Me.NudContrastBar1.Name = "nudContrastBar1"
        Me.NudContrastBar1.Size = New System.Drawing.Size(93, 20)
        Me.NudContrastBar1.TabIndex = 0
        Me.NudContrastBar1.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'tabBarSliceBorder
        '
        Me.TabBarSliceBorder.Controls.Add(Me.ChkLockAlphaVals)
        Me.TabBarSliceBorder.Controls.Add(Me.GroupBox2)
        Me.TabBarSliceBorder.Controls.Add(Me.GroupBox4)
        Me.TabBarSliceBorder.Location = New System.Drawing.Point(4, 22)
        Me.TabBarSliceBorder.Name = "tabBarSliceBorder"
        Me.TabBarSliceBorder.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBarSliceBorder.Size = New System.Drawing.Size(637, 378)
        Me.TabBarSliceBorder.TabIndex = 8
        Me.TabBarSliceBorder.Text = "Bar Slice Border"
        Me.TabBarSliceBorder.UseVisualStyleBackColor = True
        '
        'chkLockAlphaVals
        '
        Me.ChkLockAlphaVals.AutoSize = True
        Me.ChkLockAlphaVals.Checked = True
        Me.ChkLockAlphaVals.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLockAlphaVals.Location = New System.Drawing.Point(500, 63)
        Me.ChkLockAlphaVals.Name = "chkLockAlphaVals"
        Me.ChkLockAlphaVals.Size = New System.Drawing.Size(97, 17)
        Me.ChkLockAlphaVals.TabIndex = 25
        Me.ChkLockAlphaVals.Text = "Lock Opacitys"
        Me.ChkLockAlphaVals.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LnkLblFlipOpacity)
        Me.GroupBox2.Controls.Add(Me.NudBarSliceBorderAlpha)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 89)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(619, 46)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opacity on left and right (end) sides"
        '
        'lnkLblFlipOpacity
        '
        Me.LnkLblFlipOpacity.AutoSize = True
        Me.LnkLblFlipOpacity.Location = New System.Drawing.Point(438, 20)
        Me.LnkLblFlipOpacity.Name = "lnkLblFlipOpacity"
        Me.LnkLblFlipOpacity.Size = New System.Drawing.Size(100, 13)
        Me.LnkLblFlipOpacity.TabIndex = 23
        Me.LnkLblFlipOpacity.TabStop = True
        Me.LnkLblFlipOpacity.Text = "Flip Opacity Amounts"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ChkLockContrastVals)
        Me.GroupBox4.Controls.Add(Me.LnkLblFlipContrast)
        Me.GroupBox4.Controls.Add(Me.NudBarSliceBorderContrast)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 35)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(619, 48)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Contrast on left and right sides"
        '
        'chkLockContrastVals
        '
        Me.ChkLockContrastVals.AutoSize = True
        Me.ChkLockContrastVals.Checked = True
        Me.ChkLockContrastVals.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLockContrastVals.Location = New System.Drawing.Point(142, 4)
        Me.ChkLockContrastVals.Name = "chkLockContrastVals"
        Me.ChkLockContrastVals.Size = New System.Drawing.Size(143, 17)
        Me.ChkLockContrastVals.TabIndex = 24
        Me.ChkLockContrastVals.Text = "Lock Contrast on both sides"
        Me.ChkLockContrastVals.UseVisualStyleBackColor = True
        '
        'lnkLblFlipContrast
        '
        Me.LnkLblFlipContrast.AutoSize = True
        Me.LnkLblFlipContrast.Location = New System.Drawing.Point(6, 20)
        Me.LnkLblFlipContrast.Name = "lnkLblFlipContrast"
        Me.LnkLblFlipContrast.Size = New System.Drawing.Size(107, 13)
        Me.LnkLblFlipContrast.TabIndex = 23
        Me.LnkLblFlipContrast.TabStop = True
        Me.LnkLblFlipContrast.Text = "Flip Contrast around"
        '
        'PresetsToolStripMenuItem
        '
        Me.PresetsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TubularToolStripMenuItem, Me.GlassyToolStripMenuItem})
        Me.PresetsToolStripMenuItem.Name = "PresetsToolStripMenuItem"
        Me.PresetsToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.PresetsToolStripMenuItem.Text = "Presets"
        '
        'TubularToolStripMenuItem
        '
        Me.TubularToolStripMenuItem.Name = "TubularToolStripMenuItem"
        Me.TubularToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.TubularToolStripMenuItem.Text = "Tubular (3D Preset)"
        '
        'GlassyToolStripMenuItem
        '
        Me.GlassyToolStripMenuItem.Name = "GlassyToolStripMenuItem"
        Me.GlassyToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GlassyToolStripMenuItem.Text = "Glassy"
        '
        'pnlExampleBarOrPie
        '
        Me.PnlExampleBarOrPie.BackColor = System.Drawing.Color.Transparent
        Me.PnlExampleBarOrPie.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PnlExampleBarOrPie.Location = New System.Drawing.Point(157, 32)
        Me.PnlExampleBarOrPie.Name = "pnlExampleBarOrPie"
        Me.PnlExampleBarOrPie.Size = New System.Drawing.Size(518, 73)
        Me.PnlExampleBarOrPie.TabIndex = 53
        '
        'lnkLblReset
        '
        Me.LnkLblReset.AutoSize = True
        Me.LnkLblReset.Location = New System.Drawing.Point(534, 3)
        Me.LnkLblReset.Name = "lnkLblReset"
        Me.LnkLblReset.Size = New System.Drawing.Size(115, 13)
        Me.LnkLblReset.TabIndex = 52
        Me.LnkLblReset.TabStop = True
        Me.LnkLblReset.Text = "Set above amts to gr01"
        '
        'CenteredToolStripMenuItem
        '
        Me.CenteredToolStripMenuItem.Name = "CenteredToolStripMenuItem"
        Me.CenteredToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.CenteredToolStripMenuItem.Text = "Centered"
        '
        'SimpleBorderedToolStripMenuItem
        '
        Me.SimpleBorderedToolStripMenuItem.Name = "SimpleBorderedToolStripMenuItem"
        Me.SimpleBorderedToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SimpleBorderedToolStripMenuItem.Text = "Simple Bordered"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem1.Text = "Radial Gradients"
        '
        'DiagonalShadingToolStripMenuItem
        '
        Me.DiagonalShadingToolStripMenuItem.Name = "DiagonalShadingToolStripMenuItem"
        Me.DiagonalShadingToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.DiagonalShadingToolStripMenuItem.Text = "Diagonal Shading"
        '
        'ColourPresetsToolStripMenuItem
        '
        Me.ColourPresetsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GreensToolStripMenuItem})
        Me.ColourPresetsToolStripMenuItem.Name = "ColourPresetsToolStripMenuItem"
        Me.ColourPresetsToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ColourPresetsToolStripMenuItem.Text = "Colour Presets"
        '
        'GreensToolStripMenuItem
        '
        Me.GreensToolStripMenuItem.Name = "GreensToolStripMenuItem"
        Me.GreensToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.GreensToolStripMenuItem.Text = "Greens"
        '
        'cboRecord
        '
        Me.CboRecord.FormattingEnabled = True
        Me.CboRecord.Location = New System.Drawing.Point(124, 5)
        Me.CboRecord.Name = "cboRecord"
        Me.CboRecord.Size = New System.Drawing.Size(91, 21)
        Me.CboRecord.TabIndex = 50
        '
        'lblForCboRecord
        '
        Me.LblForCboRecord.AutoSize = True
        Me.LblForCboRecord.Location = New System.Drawing.Point(4, 10)
        Me.LblForCboRecord.Name = "lblForCboRecord"
        Me.LblForCboRecord.Size = New System.Drawing.Size(113, 13)
        Me.LblForCboRecord.TabIndex = 49
        Me.LblForCboRecord.Text = "Select series numbers"
        '
        'tabAxisLocation
        '
        Me.TabAxisLocation.BackColor = System.Drawing.SystemColors.Control
        Me.TabAxisLocation.Controls.Add(Me.NudAxisLeft)
        Me.TabAxisLocation.Controls.Add(Me.NudAxisRight)
        Me.TabAxisLocation.Controls.Add(Me.Label3)
        Me.TabAxisLocation.Controls.Add(Me.NudAxisBottom)
        Me.TabAxisLocation.Controls.Add(Me.NudAxisTop)
        Me.TabAxisLocation.Controls.Add(Me.Label4)
        Me.TabAxisLocation.Controls.Add(Me.Label11)
        Me.TabAxisLocation.Controls.Add(Me.Label10)
        Me.TabAxisLocation.Controls.Add(Me.PnlAxisLoc)
        Me.TabAxisLocation.Location = New System.Drawing.Point(4, 22)
        Me.TabAxisLocation.Name = "tabAxisLocation"
        Me.TabAxisLocation.Size = New System.Drawing.Size(637, 378)
        Me.TabAxisLocation.TabIndex = 6
        Me.TabAxisLocation.Text = "Axis Location"
        '
        'nudAxisLeft
        '
        Me.NudAxisLeft.BackColor = System.Drawing.SystemColors.Control
        Me.NudAxisLeft.Location = New System.Drawing.Point(466, 58)
        Me.NudAxisLeft.Name = "nudAxisLeft"
        Me.NudAxisLeft.Size = New System.Drawing.Size(70, 20)
        Me.NudAxisLeft.TabIndex = 9
        '
        'nudAxisRight
        '
        Me.NudAxisRight.BackColor = System.Drawing.SystemColors.Control
        Me.NudAxisRight.Location = New System.Drawing.Point(596, 58)
        Me.NudAxisRight.Name = "nudAxisRight"
        Me.NudAxisRight.Size = New System.Drawing.Size(70, 20)
        Me.NudAxisRight.TabIndex = 10
        Me.NudAxisRight.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(560, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Right"
        '
        'nudAxisBottom
        '
        Me.NudAxisBottom.BackColor = System.Drawing.SystemColors.Control
        Me.NudAxisBottom.Location = New System.Drawing.Point(236, 298)
        Me.NudAxisBottom.Name = "nudAxisBottom"
        Me.NudAxisBottom.Size = New System.Drawing.Size(70, 20)
        Me.NudAxisBottom.TabIndex = 9
        '
        'nudAxisTop
        '
        Me.NudAxisTop.BackColor = System.Drawing.SystemColors.Control
        Me.NudAxisTop.Location = New System.Drawing.Point(236, 138)
        Me.NudAxisTop.Name = "nudAxisTop"
        Me.NudAxisTop.Size = New System.Drawing.Size(70, 20)
        Me.NudAxisTop.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(119, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(295, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Put Level in this box then resize with  arrows keys or mouse drag"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(482, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Pie Location Options"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(119, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Grid Area Options"
        '
        'pnlAxisLoc
        '
        Me.PnlAxisLoc.BackColor = System.Drawing.Color.Transparent
        Me.PnlAxisLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlAxisLoc.Location = New System.Drawing.Point(123, 97)
        Me.PnlAxisLoc.Name = "pnlAxisLoc"
        Me.PnlAxisLoc.Size = New System.Drawing.Size(420, 220)
        Me.PnlAxisLoc.TabIndex = 10
        '
        'lnkLblRoundAxisDown
        '
        Me.LnkLblRoundAxisDown.AutoSize = True
        Me.LnkLblRoundAxisDown.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LnkLblRoundAxisDown.Location = New System.Drawing.Point(2, 66)
        Me.LnkLblRoundAxisDown.Name = "lnkLblRoundAxisDown"
        Me.LnkLblRoundAxisDown.Size = New System.Drawing.Size(127, 13)
        Me.LnkLblRoundAxisDown.TabIndex = 9
        Me.LnkLblRoundAxisDown.TabStop = True
        Me.LnkLblRoundAxisDown.Text = "Round Axis values Down"
        '
        'pnlPieLoc
        '
        Me.PnlPieLoc.BackColor = System.Drawing.Color.Transparent
        Me.PnlPieLoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlPieLoc.Location = New System.Drawing.Point(463, 97)
        Me.PnlPieLoc.Name = "pnlPieLoc"
        Me.PnlPieLoc.Size = New System.Drawing.Size(204, 203)
        Me.PnlPieLoc.TabIndex = 12
        '
        'nudPieLeftVal
        '
        Me.NudPieLeftVal.BackColor = System.Drawing.SystemColors.Control
        Me.NudPieLeftVal.Location = New System.Drawing.Point(463, 209)
        Me.NudPieLeftVal.Name = "nudPieLeftVal"
        Me.NudPieLeftVal.Size = New System.Drawing.Size(70, 20)
        Me.NudPieLeftVal.TabIndex = 4
        '
        'nudPieAngleVal
        '
        Me.NudPieAngleVal.BackColor = System.Drawing.SystemColors.Control
        Me.NudPieAngleVal.Location = New System.Drawing.Point(593, 209)
        Me.NudPieAngleVal.Name = "nudPieAngleVal"
        Me.NudPieAngleVal.Size = New System.Drawing.Size(70, 20)
        Me.NudPieAngleVal.TabIndex = 5
        '
        'nudPieWidVal
        '
        Me.NudPieWidVal.BackColor = System.Drawing.SystemColors.Control
        Me.NudPieWidVal.Location = New System.Drawing.Point(463, 258)
        Me.NudPieWidVal.Name = "nudPieWidVal"
        Me.NudPieWidVal.Size = New System.Drawing.Size(70, 20)
        Me.NudPieWidVal.TabIndex = 6
        '
        'nudPieTopVal
        '
        Me.NudPieTopVal.BackColor = System.Drawing.SystemColors.Control
        Me.NudPieTopVal.Location = New System.Drawing.Point(592, 257)
        Me.NudPieTopVal.Name = "nudPieTopVal"
        Me.NudPieTopVal.Size = New System.Drawing.Size(70, 20)
        Me.NudPieTopVal.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(413, 223)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Left val:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(522, 212)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Pie Angle = "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(513, 242)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Pie width val:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(548, 260)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Top = "
        '
        'lnkLblPieCentreLbl
        '
        Me.LnkLblPieCentreLbl.AutoSize = True
        Me.LnkLblPieCentreLbl.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LnkLblPieCentreLbl.Location = New System.Drawing.Point(517, 297)
        Me.LnkLblPieCentreLbl.Name = "lnkLblPieCentreLbl"
        Me.LnkLblPieCentreLbl.Size = New System.Drawing.Size(119, 26)
        Me.LnkLblPieCentreLbl.TabIndex = 20
        Me.LnkLblPieCentreLbl.TabStop = True
        Me.LnkLblPieCentreLbl.Text = "Move to centre of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "graph area"
        '
        'lnkLblRndDwnPieNuds
        '
        Me.LnkLblRndDwnPieNuds.AutoSize = True
        Me.LnkLblRndDwnPieNuds.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LnkLblRndDwnPieNuds.Location = New System.Drawing.Point(409, 72)
        Me.LnkLblRndDwnPieNuds.Name = "lnkLblRndDwnPieNuds"
        Me.LnkLblRndDwnPieNuds.Size = New System.Drawing.Size(156, 13)
        Me.LnkLblRndDwnPieNuds.TabIndex = 16
        Me.LnkLblRndDwnPieNuds.TabStop = True
        Me.LnkLblRndDwnPieNuds.Text = "Round pie setting values down"
        '
        'lnkLblSetAllMarginsThisAmt
        '
        Me.LnkLblSetAllMarginsThisAmt.AutoSize = True
        Me.LnkLblSetAllMarginsThisAmt.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LnkLblSetAllMarginsThisAmt.Location = New System.Drawing.Point(491, 48)
        Me.LnkLblSetAllMarginsThisAmt.Name = "lnkLblSetAllMarginsThisAmt"
        Me.LnkLblSetAllMarginsThisAmt.Size = New System.Drawing.Size(148, 13)
        Me.LnkLblSetAllMarginsThisAmt.TabIndex = 16
        Me.LnkLblSetAllMarginsThisAmt.TabStop = True
        Me.LnkLblSetAllMarginsThisAmt.Text = "Set Left, Bottom and Right to"
        '
        'PresetsToolStripMenuItem1
        '
        Me.PresetsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShadingToolStripMenuItem, Me.CenteredToolStripMenuItem, Me.ColourSchemesToolStripMenuItem})
        Me.PresetsToolStripMenuItem1.Name = "PresetsToolStripMenuItem1"
        Me.PresetsToolStripMenuItem1.Size = New System.Drawing.Size(49, 20)
        Me.PresetsToolStripMenuItem1.Text = "Presets"
        Me.PresetsToolStripMenuItem1.Visible = False
        '
        'ShadingToolStripMenuItem
        '
        Me.ShadingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlstrCboShadingPresets, Me.SimpleBorderedToolStripMenuItem, Me.ToolStripMenuItem1, Me.DiagonalShadingToolStripMenuItem})
        Me.ShadingToolStripMenuItem.Name = "ShadingToolStripMenuItem"
        Me.ShadingToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ShadingToolStripMenuItem.Text = "Shading"
        '
        'tlstrCboShadingPresets
        '
        Me.TlstrCboShadingPresets.Name = "tlstrCboShadingPresets"
        Me.TlstrCboShadingPresets.Size = New System.Drawing.Size(121, 23)
        '
        'ColourSchemesToolStripMenuItem
        '
        Me.ColourSchemesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TlStrCboColourSchemes, Me.ColourPresetsToolStripMenuItem})
        Me.ColourSchemesToolStripMenuItem.Name = "ColourSchemesToolStripMenuItem"
        Me.ColourSchemesToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ColourSchemesToolStripMenuItem.Text = "Colour Schemes"
        '
        'tlStrCboColourSchemes
        '
        Me.TlStrCboColourSchemes.Name = "tlStrCboColourSchemes"
        Me.TlStrCboColourSchemes.Size = New System.Drawing.Size(121, 23)
        '
        'pnlGradientDetailsHolder
        '
        Me.PnlGradientDetailsHolder.Location = New System.Drawing.Point(101, 271)
        Me.PnlGradientDetailsHolder.Name = "pnlGradientDetailsHolder"
        Me.PnlGradientDetailsHolder.Size = New System.Drawing.Size(292, 249)
        Me.PnlGradientDetailsHolder.TabIndex = 0
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'tbPgBarWidth
        '
        Me.TbPgBarWidth.Controls.Add(Me.LnkLblRoundAxisDown)
        Me.TbPgBarWidth.Location = New System.Drawing.Point(4, 22)
        Me.TbPgBarWidth.Name = "tbPgBarWidth"
        Me.TbPgBarWidth.Padding = New System.Windows.Forms.Padding(3)
        Me.TbPgBarWidth.Size = New System.Drawing.Size(637, 378)
        Me.TbPgBarWidth.TabIndex = 11
        Me.TbPgBarWidth.Text = "Bar Width Tab"
        Me.TbPgBarWidth.UseVisualStyleBackColor = True
        '
        'SelectCboToolStripMenuItem
        '
        Me.SelectCboToolStripMenuItem.Name = "SelectCboToolStripMenuItem"
        Me.SelectCboToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SelectCboToolStripMenuItem.Text = "Select Cbo"
        '
        'RightClickToolStripMenuItem
        '
        Me.RightClickToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllRecordsToolStripMenuItem})
        Me.RightClickToolStripMenuItem.Name = "RightClickToolStripMenuItem"
        Me.RightClickToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.RightClickToolStripMenuItem.Text = "Right Click"
        '
        'SelectAllRecordsToolStripMenuItem
        '
        Me.SelectAllRecordsToolStripMenuItem.Name = "SelectAllRecordsToolStripMenuItem"
        Me.SelectAllRecordsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.SelectAllRecordsToolStripMenuItem.Text = "Select All"
        '
        'pnlCboRecord
        '
        Me.PnlCboRecord.Controls.Add(Me.LblForCboRecord)
        Me.PnlCboRecord.Controls.Add(Me.CboRecord)
        Me.PnlCboRecord.Location = New System.Drawing.Point(316, 404)
        Me.PnlCboRecord.Name = "pnlCboRecord"
        Me.PnlCboRecord.Size = New System.Drawing.Size(336, 31)
        Me.PnlCboRecord.TabIndex = 52
        '
        'pnlHideCloseBtns
        '
        Me.PnlHideCloseBtns.Controls.Add(Me.BtnClose)
        Me.PnlHideCloseBtns.Controls.Add(Me.BtnHide)
        Me.PnlHideCloseBtns.Location = New System.Drawing.Point(201, 408)
        Me.PnlHideCloseBtns.Name = "pnlHideCloseBtns"
        Me.PnlHideCloseBtns.Size = New System.Drawing.Size(364, 24)
        Me.PnlHideCloseBtns.TabIndex = 50
        '
        'SetMarkerColourAndOpacityValuesToToolStripMenuItem
        '
        Me.SetMarkerColourAndOpacityValuesToToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllMarkersToolStripMenuItem, Me.AllCrossLinesToolStripMenuItem, Me.AllMarkersAndAllCrossLinesToolStripMenuItem})
        Me.SetMarkerColourAndOpacityValuesToToolStripMenuItem.Name = "SetMarkerColourAndOpacityValuesToToolStripMenuItem"
        Me.SetMarkerColourAndOpacityValuesToToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SetMarkerColourAndOpacityValuesToToolStripMenuItem.Text = "Set marker colour and opacity values to"
        '
        'AllMarkersToolStripMenuItem
        '
        Me.AllMarkersToolStripMenuItem.Name = "AllMarkersToolStripMenuItem"
        Me.AllMarkersToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AllMarkersToolStripMenuItem.Text = "All markers"
        '
        'AllCrossLinesToolStripMenuItem
        '
        Me.AllCrossLinesToolStripMenuItem.Name = "AllCrossLinesToolStripMenuItem"
        Me.AllCrossLinesToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AllCrossLinesToolStripMenuItem.Text = "All cross-lines"
        '
        'AllMarkersAndAllCrossLinesToolStripMenuItem
        '
        Me.AllMarkersAndAllCrossLinesToolStripMenuItem.Name = "AllMarkersAndAllCrossLinesToolStripMenuItem"
        Me.AllMarkersAndAllCrossLinesToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.AllMarkersAndAllCrossLinesToolStripMenuItem.Text = "All markers and all cross-lines"
        '
        'pnlAxisLinesAndPosn
        '
        Me.PnlAxisLinesAndPosn.Controls.Add(Me.GrpBoxAxisLocation)
        Me.PnlAxisLinesAndPosn.Controls.Add(Me.TabCtrlFrmEditDetails)
        Me.PnlAxisLinesAndPosn.Location = New System.Drawing.Point(312, 86)
        Me.PnlAxisLinesAndPosn.Name = "pnlAxisLinesAndPosn"
        Me.PnlAxisLinesAndPosn.Size = New System.Drawing.Size(659, 313)
        Me.PnlAxisLinesAndPosn.TabIndex = 49
        '
        'grpBoxAxisLocation
        '
        Me.GrpBoxAxisLocation.Controls.Add(Me.PnlAvgeLine)
        Me.GrpBoxAxisLocation.Controls.Add(Me.PnlShading)
        Me.GrpBoxAxisLocation.Controls.Add(Me.GrpBoxBorder)
        Me.GrpBoxAxisLocation.Controls.Add(Me.GrpBoxXAxOnYEqZeroOrYAxXisZero)
        Me.GrpBoxAxisLocation.Location = New System.Drawing.Point(21, 39)
        Me.GrpBoxAxisLocation.Name = "grpBoxAxisLocation"
        Me.GrpBoxAxisLocation.Size = New System.Drawing.Size(1, 7)
        Me.GrpBoxAxisLocation.TabIndex = 1
        Me.GrpBoxAxisLocation.TabStop = False
        '
        'pnlAvgeLine
        '
        Me.PnlAvgeLine.Location = New System.Drawing.Point(270, 37)
        Me.PnlAvgeLine.Name = "pnlAvgeLine"
        Me.PnlAvgeLine.Size = New System.Drawing.Size(74, 134)
        Me.PnlAvgeLine.TabIndex = 4
        '
        'pnlShading
        '
        Me.PnlShading.Controls.Add(Me.GrpBoxShading)
        Me.PnlShading.Location = New System.Drawing.Point(30, 181)
        Me.PnlShading.Name = "pnlShading"
        Me.PnlShading.Size = New System.Drawing.Size(637, 96)
        Me.PnlShading.TabIndex = 3
        '
        'grpBoxShading
        '
        Me.GrpBoxShading.Controls.Add(Me.RdoHatchFill)
        Me.GrpBoxShading.Controls.Add(Me.RdoColour)
        Me.GrpBoxShading.Controls.Add(Me.BtnSetAllBarsToThisColour)
        Me.GrpBoxShading.Location = New System.Drawing.Point(15, 10)
        Me.GrpBoxShading.Name = "grpBoxShading"
        Me.GrpBoxShading.Size = New System.Drawing.Size(618, 80)
        Me.GrpBoxShading.TabIndex = 31
        Me.GrpBoxShading.TabStop = False
        '
        'rdoHatchFill
        '
        Me.RdoHatchFill.AutoSize = True
        Me.RdoHatchFill.Location = New System.Drawing.Point(135, 14)
        Me.RdoHatchFill.Name = "rdoHatchFill"
        Me.RdoHatchFill.Size = New System.Drawing.Size(75, 17)
        Me.RdoHatchFill.TabIndex = 32
        Me.RdoHatchFill.Text = "Hatch fill"
        Me.RdoHatchFill.UseVisualStyleBackColor = True
        '
        'rdoColour
        '
        Me.RdoColour.AutoSize = True
        Me.RdoColour.Checked = True
        Me.RdoColour.Location = New System.Drawing.Point(9, 14)
        Me.RdoColour.Name = "rdoColour"
        Me.RdoColour.Size = New System.Drawing.Size(120, 17)
        Me.RdoColour.TabIndex = 32
        Me.RdoColour.TabStop = True
        Me.RdoColour.Text = "Gradient coloured "
        Me.RdoColour.UseVisualStyleBackColor = True
        '
        'btnSetAllBarsToThisColour
        '
        Me.BtnSetAllBarsToThisColour.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSetAllBarsToThisColour.Location = New System.Drawing.Point(262, 11)
        Me.BtnSetAllBarsToThisColour.Name = "btnSetAllBarsToThisColour"
        Me.BtnSetAllBarsToThisColour.Size = New System.Drawing.Size(88, 55)
        Me.BtnSetAllBarsToThisColour.TabIndex = 29
        Me.BtnSetAllBarsToThisColour.Text = "Set all records to this colour"
        Me.BtnSetAllBarsToThisColour.UseVisualStyleBackColor = False
        '
        'grpBoxBorder
        '
        Me.GrpBoxBorder.BackColor = System.Drawing.Color.Transparent
        Me.GrpBoxBorder.Controls.Add(Me.ChkShowBorderOfBarOrSlice)
        Me.GrpBoxBorder.Controls.Add(Me.BtnColourOfBorderOfSliceOrBar)
        Me.GrpBoxBorder.Controls.Add(Me.NudBarSliceBorderContrast)
        Me.GrpBoxBorder.Controls.Add(Me.NudPieSliceBorderLineWidth)
        Me.GrpBoxBorder.Controls.Add(Me.NudBarSliceBorderAlpha)
        Me.GrpBoxBorder.Controls.Add(Me.ChkSetBorderColourToBarOrSliceColour)
        Me.GrpBoxBorder.Controls.Add(Me.Label15)
        Me.GrpBoxBorder.Controls.Add(Me.Label18)
        Me.GrpBoxBorder.Controls.Add(Me.Label16)
        Me.GrpBoxBorder.Location = New System.Drawing.Point(21, 283)
        Me.GrpBoxBorder.Name = "grpBoxBorder"
        Me.GrpBoxBorder.Size = New System.Drawing.Size(1, 7)
        Me.GrpBoxBorder.TabIndex = 37
        Me.GrpBoxBorder.TabStop = False
        '
        'chkShowBorderOfBarOrSlice
        '
        Me.ChkShowBorderOfBarOrSlice.AutoSize = True
        Me.ChkShowBorderOfBarOrSlice.Location = New System.Drawing.Point(25, 16)
        Me.ChkShowBorderOfBarOrSlice.Name = "chkShowBorderOfBarOrSlice"
        Me.ChkShowBorderOfBarOrSlice.Size = New System.Drawing.Size(120, 17)
        Me.ChkShowBorderOfBarOrSlice.TabIndex = 37
        Me.ChkShowBorderOfBarOrSlice.Text = "Show border of bar"
        Me.ChkShowBorderOfBarOrSlice.UseVisualStyleBackColor = True
        '
        'btnColourOfBorderOfSliceOrBar
        '
        Me.BtnColourOfBorderOfSliceOrBar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnColourOfBorderOfSliceOrBar.Location = New System.Drawing.Point(297, 38)
        Me.BtnColourOfBorderOfSliceOrBar.Name = "btnColourOfBorderOfSliceOrBar"
        Me.BtnColourOfBorderOfSliceOrBar.Size = New System.Drawing.Size(88, 55)
        Me.BtnColourOfBorderOfSliceOrBar.TabIndex = 34
        Me.BtnColourOfBorderOfSliceOrBar.Text = "Colour"
        Me.BtnColourOfBorderOfSliceOrBar.UseVisualStyleBackColor = False
        '
        'nudBarSliceBorderContrast
        '
        Me.NudBarSliceBorderContrast.Location = New System.Drawing.Point(447, 58)
        Me.NudBarSliceBorderContrast.Name = "nudBarSliceBorderContrast"
        Me.NudBarSliceBorderContrast.Size = New System.Drawing.Size(83, 20)
        Me.NudBarSliceBorderContrast.TabIndex = 30
        Me.NudBarSliceBorderContrast.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'nudPieSliceBorderLineWidth
        '
        Me.NudPieSliceBorderLineWidth.DecimalPlaces = 1
        Me.NudPieSliceBorderLineWidth.Location = New System.Drawing.Point(197, 19)
        Me.NudPieSliceBorderLineWidth.Name = "nudPieSliceBorderLineWidth"
        Me.NudPieSliceBorderLineWidth.Size = New System.Drawing.Size(64, 20)
        Me.NudPieSliceBorderLineWidth.TabIndex = 31
        Me.NudPieSliceBorderLineWidth.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'nudBarSliceBorderAlpha
        '
        Me.NudBarSliceBorderAlpha.DecimalPlaces = 1
        Me.NudBarSliceBorderAlpha.Location = New System.Drawing.Point(155, 55)
        Me.NudBarSliceBorderAlpha.Name = "nudBarSliceBorderAlpha"
        Me.NudBarSliceBorderAlpha.Size = New System.Drawing.Size(62, 20)
        Me.NudBarSliceBorderAlpha.TabIndex = 33
        Me.NudBarSliceBorderAlpha.Value = New Decimal(New Integer() {50, 0, 0, 65536})
        '
        'chkSetBorderColourToBarOrSliceColour
        '
        Me.ChkSetBorderColourToBarOrSliceColour.AutoSize = True
        Me.ChkSetBorderColourToBarOrSliceColour.Location = New System.Drawing.Point(25, 38)
        Me.ChkSetBorderColourToBarOrSliceColour.Name = "chkSetBorderColourToBarOrSliceColour"
        Me.ChkSetBorderColourToBarOrSliceColour.Size = New System.Drawing.Size(156, 17)
        Me.ChkSetBorderColourToBarOrSliceColour.TabIndex = 34
        Me.ChkSetBorderColourToBarOrSliceColour.Text = "Use border as Bar's colour"
        Me.ChkSetBorderColourToBarOrSliceColour.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(378, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "End contrast"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(92, 38)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Side opacity"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(122, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Liine size value"
        '
        'grpBarWidth
        '
        Me.GrpBarWidth.Controls.Add(Me.PnlBarWidth)
        Me.GrpBarWidth.Location = New System.Drawing.Point(7, 12)
        Me.GrpBarWidth.Name = "grpBarWidth"
        Me.GrpBarWidth.Size = New System.Drawing.Size(640, 360)
        Me.GrpBarWidth.TabIndex = 12
        Me.GrpBarWidth.TabStop = False
        '
        'pnlBarWidth
        '
        Me.PnlBarWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlBarWidth.Controls.Add(Me.Label19)
        Me.PnlBarWidth.Controls.Add(Me.Label1)
        Me.PnlBarWidth.Controls.Add(Me.NudBarWid)
        Me.PnlBarWidth.Controls.Add(Me.PnlBorderAndBarWidth)
        Me.PnlBarWidth.Location = New System.Drawing.Point(153, 10)
        Me.PnlBarWidth.Name = "pnlBarWidth"
        Me.PnlBarWidth.Size = New System.Drawing.Size(337, 179)
        Me.PnlBarWidth.TabIndex = 33
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(189, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(118, 26)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "With of the wid of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "series records posn"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Bar width"
        '
        'nudBarWid
        '
        Me.NudBarWid.DecimalPlaces = 1
        Me.NudBarWid.Location = New System.Drawing.Point(8, 51)
        Me.NudBarWid.Name = "nudBarWid"
        Me.NudBarWid.Size = New System.Drawing.Size(71, 20)
        Me.NudBarWid.TabIndex = 23
        Me.NudBarWid.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'pnlBorderAndBarWidth
        '
        Me.PnlBorderAndBarWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlBorderAndBarWidth.Controls.Add(Me.GrpBoxXAxOnYEqZeroOrYAxXisZero)
        Me.PnlBorderAndBarWidth.Location = New System.Drawing.Point(3, 89)
        Me.PnlBorderAndBarWidth.Name = "pnlBorderAndBarWidth"
        Me.PnlBorderAndBarWidth.Size = New System.Drawing.Size(155, 87)
        Me.PnlBorderAndBarWidth.TabIndex = 28
        '
        'grpBoxXAxOnYEqZeroOrYAxXisZero
        '
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.BackColor = System.Drawing.Color.Transparent
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.Controls.Add(Me.ChkLeftMrksXEqZero)
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.Controls.Add(Me.ChkBotMrksYEqZero)
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.Controls.Add(Me.LblXEqualsZeroOffGraph)
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.Controls.Add(Me.LblYEqZeroOffGraph)
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.Location = New System.Drawing.Point(0, 1)
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.Name = "grpBoxXAxOnYEqZeroOrYAxXisZero"
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.Size = New System.Drawing.Size(152, 79)
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.TabIndex = 32
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.TabStop = False
        '
        'chkLeftMrksXEqZero
        '
        Me.ChkLeftMrksXEqZero.Location = New System.Drawing.Point(11, 61)
        Me.ChkLeftMrksXEqZero.Name = "chkLeftMrksXEqZero"
        Me.ChkLeftMrksXEqZero.Size = New System.Drawing.Size(140, 15)
        Me.ChkLeftMrksXEqZero.TabIndex = 31
        Me.ChkLeftMrksXEqZero.Text = "Left markers when x=0"
        Me.ChkLeftMrksXEqZero.UseVisualStyleBackColor = True
        '
        'chkBotMrksYEqZero
        '
        Me.ChkBotMrksYEqZero.Location = New System.Drawing.Point(11, 15)
        Me.ChkBotMrksYEqZero.Name = "chkBotMrksYEqZero"
        Me.ChkBotMrksYEqZero.Size = New System.Drawing.Size(122, 31)
        Me.ChkBotMrksYEqZero.TabIndex = 30
        Me.ChkBotMrksYEqZero.Text = "Bottom markers when y=0"
        Me.ChkBotMrksYEqZero.UseVisualStyleBackColor = True
        '
        'lblXEqualsZeroOffGraph
        '
        Me.LblXEqualsZeroOffGraph.AutoSize = True
        Me.LblXEqualsZeroOffGraph.BackColor = System.Drawing.Color.Transparent
        Me.LblXEqualsZeroOffGraph.Location = New System.Drawing.Point(30, 45)
        Me.LblXEqualsZeroOffGraph.Name = "lblXEqualsZeroOffGraph"
        Me.LblXEqualsZeroOffGraph.Size = New System.Drawing.Size(81, 13)
        Me.LblXEqualsZeroOffGraph.TabIndex = 23
        Me.LblXEqualsZeroOffGraph.Text = "Off graph area"
        '
        'lblYEqZeroOffGraph
        '
        Me.LblYEqZeroOffGraph.AutoSize = True
        Me.LblYEqZeroOffGraph.BackColor = System.Drawing.Color.Transparent
        Me.LblYEqZeroOffGraph.Location = New System.Drawing.Point(46, -1)
        Me.LblYEqZeroOffGraph.Name = "lblYEqZeroOffGraph"
        Me.LblYEqZeroOffGraph.Size = New System.Drawing.Size(81, 13)
        Me.LblYEqZeroOffGraph.TabIndex = 21
        Me.LblYEqZeroOffGraph.Text = "Off graph settings"
        '
        'pnlSeriesBarDetails
        '
        Me.PnlSeriesBarDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlSeriesBarDetails.Controls.Add(Me.NudBarWidBySerWid)
        Me.PnlSeriesBarDetails.Controls.Add(Me.NudGapSerBoxToBox)
        Me.PnlSeriesBarDetails.Controls.Add(Me.Label20)
        Me.PnlSeriesBarDetails.Controls.Add(Me.Label21)
        Me.PnlSeriesBarDetails.Controls.Add(Me.GroupBox3)
        Me.PnlSeriesBarDetails.Controls.Add(Me.GrpBoxWidOfSeriesBar)
        Me.PnlSeriesBarDetails.Location = New System.Drawing.Point(4, 34)
        Me.PnlSeriesBarDetails.Name = "pnlSeriesBarDetails"
        Me.PnlSeriesBarDetails.Size = New System.Drawing.Size(504, 209)
        Me.PnlSeriesBarDetails.TabIndex = 43
        '
        'nudBarWidBySerWid
        '
        Me.NudBarWidBySerWid.DecimalPlaces = 1
        Me.NudBarWidBySerWid.Location = New System.Drawing.Point(354, 50)
        Me.NudBarWidBySerWid.Name = "nudBarWidBySerWid"
        Me.NudBarWidBySerWid.Size = New System.Drawing.Size(64, 20)
        Me.NudBarWidBySerWid.TabIndex = 35
        Me.NudBarWidBySerWid.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        '
        'nudGapSerBoxToBox
        '
        Me.NudGapSerBoxToBox.DecimalPlaces = 1
        Me.NudGapSerBoxToBox.Location = New System.Drawing.Point(220, 50)
        Me.NudGapSerBoxToBox.Name = "nudGapSerBoxToBox"
        Me.NudGapSerBoxToBox.Size = New System.Drawing.Size(59, 20)
        Me.NudGapSerBoxToBox.TabIndex = 34
        Me.NudGapSerBoxToBox.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(218, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Gap between"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(337, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 13)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Bar wid % of Series"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RdoFirstBarTop)
        Me.GroupBox3.Controls.Add(Me.RdoFirstBarBottom)
        Me.GroupBox3.Location = New System.Drawing.Point(33, 113)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(153, 80)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "First bar posn"
        '
        'rdoFirstBarTop
        '
        Me.RdoFirstBarTop.AutoSize = True
        Me.RdoFirstBarTop.Location = New System.Drawing.Point(12, 48)
        Me.RdoFirstBarTop.Name = "rdoFirstBarTop"
        Me.RdoFirstBarTop.Size = New System.Drawing.Size(47, 17)
        Me.RdoFirstBarTop.TabIndex = 30
        Me.RdoFirstBarTop.TabStop = True
        Me.RdoFirstBarTop.Text = "Top"
        Me.RdoFirstBarTop.UseVisualStyleBackColor = True
        '
        'rdoFirstBarBottom
        '
        Me.RdoFirstBarBottom.AutoSize = True
        Me.RdoFirstBarBottom.Location = New System.Drawing.Point(12, 21)
        Me.RdoFirstBarBottom.Name = "rdoFirstBarBottom"
        Me.RdoFirstBarBottom.Size = New System.Drawing.Size(55, 17)
        Me.RdoFirstBarBottom.TabIndex = 29
        Me.RdoFirstBarBottom.TabStop = True
        Me.RdoFirstBarBottom.Text = "Below"
        Me.RdoFirstBarBottom.UseVisualStyleBackColor = True
        '
        'grpBoxWidOfSeriesBar
        '
        Me.GrpBoxWidOfSeriesBar.Controls.Add(Me.Label22)
        Me.GrpBoxWidOfSeriesBar.Controls.Add(Me.NudBarWidByBarWid)
        Me.GrpBoxWidOfSeriesBar.Controls.Add(Me.LnkLblBarWid100PerCent)
        Me.GrpBoxWidOfSeriesBar.Location = New System.Drawing.Point(33, 7)
        Me.GrpBoxWidOfSeriesBar.Name = "grpBoxWidOfSeriesBar"
        Me.GrpBoxWidOfSeriesBar.Size = New System.Drawing.Size(425, 80)
        Me.GrpBoxWidOfSeriesBar.TabIndex = 26
        Me.GrpBoxWidOfSeriesBar.TabStop = False
        Me.GrpBoxWidOfSeriesBar.Text = "Barwid of bars as percent of series bar wid"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.DarkRed
        Me.Label22.Location = New System.Drawing.Point(9, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(323, 26)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Each bar wid of series bars width is:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ">" & _
            ">> NEXT USE TO NON-RECTANGULAR USE BAR GRAPH SERIES TO GET BAR"
        '
        'nudBarWidByBarWid
        '
        Me.NudBarWidByBarWid.DecimalPlaces = 1
        Me.NudBarWidByBarWid.Location = New System.Drawing.Point(276, 49)
        Me.NudBarWidByBarWid.Name = "nudBarWidByBarWid"
        Me.NudBarWidByBarWid.Size = New System.Drawing.Size(64, 20)
        Me.NudBarWidByBarWid.TabIndex = 27
        Me.NudBarWidByBarWid.Value = New Decimal(New Integer() {100, 0, 0, 65536})
        '
        'lnkLblBarWid100PerCent
        '
        Me.LnkLblBarWid100PerCent.AutoSize = True
        Me.LnkLblBarWid100PerCent.LinkColor = System.Drawing.Color.DodgerBlue
        Me.LnkLblBarWid100PerCent.Location = New System.Drawing.Point(15, 53)
        Me.LnkLblBarWid100PerCent.Name = "lnkLblBarWid100PerCent"
        Me.LnkLblBarWid100PerCent.Size = New System.Drawing.Size(238, 13)
        Me.LnkLblBarWid100PerCent.TabIndex = 28
        Me.LnkLblBarWid100PerCent.TabStop = True
        Me.LnkLblBarWid100PerCent.Text = "(Series record wid=bar wid for single record serie"
        '
        'pnlGroup2GroupGapPlusFrontBar
        '
        Me.PnlGroup2GroupGapPlusFrontBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlGroup2GroupGapPlusFrontBar.Location = New System.Drawing.Point(514, 34)
        Me.PnlGroup2GroupGapPlusFrontBar.Name = "pnlGroup2GroupGapPlusFrontBar"
        Me.PnlGroup2GroupGapPlusFrontBar.Size = New System.Drawing.Size(195, 209)
        Me.PnlGroup2GroupGapPlusFrontBar.TabIndex = 43
        '
        'grpBoxBarShape
        '
        Me.GrpBoxBarShape.Controls.Add(Me.Label23)
        Me.GrpBoxBarShape.Controls.Add(Me.NudBarShape)
        Me.GrpBoxBarShape.Controls.Add(Me.Label26)
        Me.GrpBoxBarShape.Controls.Add(Me.Label25)
        Me.GrpBoxBarShape.Controls.Add(Me.NudBarLidContrast)
        Me.GrpBoxBarShape.Controls.Add(Me.NudBarLidOpac)
        Me.GrpBoxBarShape.Location = New System.Drawing.Point(4, 285)
        Me.GrpBoxBarShape.Name = "grpBoxBarShape"
        Me.GrpBoxBarShape.Size = New System.Drawing.Size(450, 79)
        Me.GrpBoxBarShape.TabIndex = 40
        Me.GrpBoxBarShape.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(3, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Top lid height amt:"
        '
        'nudBarShape
        '
        Me.NudBarShape.DecimalPlaces = 1
        Me.NudBarShape.Location = New System.Drawing.Point(104, 39)
        Me.NudBarShape.Name = "nudBarShape"
        Me.NudBarShape.Size = New System.Drawing.Size(55, 20)
        Me.NudBarShape.TabIndex = 42
        Me.NudBarShape.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(193, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 26)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "Relative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contrast"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(119, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 26)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "Rel Opac" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of lid"
        '
        'nudBarLidContrast
        '
        Me.NudBarLidContrast.Location = New System.Drawing.Point(189, 51)
        Me.NudBarLidContrast.Name = "nudBarLidContrast"
        Me.NudBarLidContrast.Size = New System.Drawing.Size(60, 20)
        Me.NudBarLidContrast.TabIndex = 41
        Me.NudBarLidContrast.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'nudBarLidOpac
        '
        Me.NudBarLidOpac.Location = New System.Drawing.Point(117, 51)
        Me.NudBarLidOpac.Name = "nudBarLidOpac"
        Me.NudBarLidOpac.Size = New System.Drawing.Size(60, 20)
        Me.NudBarLidOpac.TabIndex = 38
        Me.NudBarLidOpac.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'grpBox3DAxis
        '
        Me.GrpBox3DAxis.Controls.Add(Me.Label27)
        Me.GrpBox3DAxis.Controls.Add(Me.Label2)
        Me.GrpBox3DAxis.Controls.Add(Me.NudAxisDepth)
        Me.GrpBox3DAxis.Controls.Add(Me.NudAxAngle)
        Me.GrpBox3DAxis.Location = New System.Drawing.Point(471, 285)
        Me.GrpBox3DAxis.Name = "grpBox3DAxis"
        Me.GrpBox3DAxis.Size = New System.Drawing.Size(188, 79)
        Me.GrpBox3DAxis.TabIndex = 37
        Me.GrpBox3DAxis.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 47)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 13)
        Me.Label27.TabIndex = 39
        Me.Label27.Text = "Angle:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "3D depth"
        '
        'nudAxisDepth
        '
        Me.NudAxisDepth.DecimalPlaces = 1
        Me.NudAxisDepth.Location = New System.Drawing.Point(61, 14)
        Me.NudAxisDepth.Name = "nudAxisDepth"
        Me.NudAxisDepth.Size = New System.Drawing.Size(61, 20)
        Me.NudAxisDepth.TabIndex = 31
        '
        'nudAxAngle
        '
        Me.NudAxAngle.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NudAxAngle.Location = New System.Drawing.Point(61, 39)
        Me.NudAxAngle.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.NudAxAngle.Minimum = New Decimal(New Integer() {360, 0, 0, -2147483648})
        Me.NudAxAngle.Name = "nudAxAngle"
        Me.NudAxAngle.Size = New System.Drawing.Size(61, 20)
        Me.NudAxAngle.TabIndex = 32
        Me.NudAxAngle.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.NudLeftWallOpac)
        Me.GroupBox5.Controls.Add(Me.ChkFillLeftWall)
        Me.GroupBox5.Controls.Add(Me.BtnLeftWallColour)
        Me.GroupBox5.Location = New System.Drawing.Point(627, 21)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(177, 102)
        Me.GroupBox5.TabIndex = 37
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Left Wall"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 13)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "Opacity:"
        '
        'nudLeftWallOpac
        '
        Me.NudLeftWallOpac.Location = New System.Drawing.Point(49, 16)
        Me.NudLeftWallOpac.Name = "nudLeftWallOpac"
        Me.NudLeftWallOpac.Size = New System.Drawing.Size(106, 20)
        Me.NudLeftWallOpac.TabIndex = 25
        Me.NudLeftWallOpac.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'chkFillLeftWall
        '
        Me.ChkFillLeftWall.AutoSize = True
        Me.ChkFillLeftWall.Checked = True
        Me.ChkFillLeftWall.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkFillLeftWall.Location = New System.Drawing.Point(14, 39)
        Me.ChkFillLeftWall.Name = "chkFillLeftWall"
        Me.ChkFillLeftWall.Size = New System.Drawing.Size(77, 17)
        Me.ChkFillLeftWall.TabIndex = 23
        Me.ChkFillLeftWall.Text = "Show wall"
        Me.ChkFillLeftWall.UseVisualStyleBackColor = True
        '
        'btnLeftWallColour
        '
        Me.BtnLeftWallColour.BackColor = System.Drawing.SystemColors.Control
        Me.BtnLeftWallColour.Location = New System.Drawing.Point(95, 39)
        Me.BtnLeftWallColour.Name = "btnLeftWallColour"
        Me.BtnLeftWallColour.Size = New System.Drawing.Size(63, 46)
        Me.BtnLeftWallColour.TabIndex = 21
        Me.BtnLeftWallColour.Text = "Colour"
        Me.BtnLeftWallColour.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.NudFloorOpac)
        Me.GroupBox6.Controls.Add(Me.BtnFloorColour)
        Me.GroupBox6.Controls.Add(Me.ChkFillFloor)
        Me.GroupBox6.Location = New System.Drawing.Point(290, 11)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(206, 103)
        Me.GroupBox6.TabIndex = 37
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Floor"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "Opacity:"
        '
        'nudFloorOpac
        '
        Me.NudFloorOpac.Location = New System.Drawing.Point(61, 15)
        Me.NudFloorOpac.Name = "nudFloorOpac"
        Me.NudFloorOpac.Size = New System.Drawing.Size(128, 20)
        Me.NudFloorOpac.TabIndex = 25
        Me.NudFloorOpac.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'btnFloorColour
        '
        Me.BtnFloorColour.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFloorColour.Location = New System.Drawing.Point(110, 41)
        Me.BtnFloorColour.Name = "btnFloorColour"
        Me.BtnFloorColour.Size = New System.Drawing.Size(85, 45)
        Me.BtnFloorColour.TabIndex = 21
        Me.BtnFloorColour.Text = "Colour"
        Me.BtnFloorColour.UseVisualStyleBackColor = False
        '
        'chkFillFloor
        '
        Me.ChkFillFloor.AutoSize = True
        Me.ChkFillFloor.Checked = True
        Me.ChkFillFloor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkFillFloor.Location = New System.Drawing.Point(14, 46)
        Me.ChkFillFloor.Name = "chkFillFloor"
        Me.ChkFillFloor.Size = New System.Drawing.Size(73, 17)
        Me.ChkFillFloor.TabIndex = 23
        Me.ChkFillFloor.Text = "Show floor"
        Me.ChkFillFloor.UseVisualStyleBackColor = True
        '
        'chk3D
        '
        Me.Chk3D.AutoSize = True
        Me.Chk3D.Checked = True
        Me.Chk3D.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk3D.Location = New System.Drawing.Point(13, 4)
        Me.Chk3D.Name = "chk3D"
        Me.Chk3D.Size = New System.Drawing.Size(215, 17)
        Me.Chk3D.TabIndex = 21
        Me.Chk3D.Text = "Show axis and back areas in 3 dimensions"
        Me.Chk3D.UseVisualStyleBackColor = True
        '
        'tbCtrlAxisAndBackColour
        '
        Me.TbCtrlAxisAndBackColour.Controls.Add(Me.TabPage1)
        Me.TbCtrlAxisAndBackColour.Controls.Add(Me.TabInteriorExteriorColour)
        Me.TbCtrlAxisAndBackColour.Controls.Add(Me.TabPage3)
        Me.TbCtrlAxisAndBackColour.Location = New System.Drawing.Point(0, 11)
        Me.TbCtrlAxisAndBackColour.Name = "tbCtrlAxisAndBackColour"
        Me.TbCtrlAxisAndBackColour.SelectedIndex = 0
        Me.TbCtrlAxisAndBackColour.Size = New System.Drawing.Size(655, 348)
        Me.TbCtrlAxisAndBackColour.TabIndex = 51
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(647, 322)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Orientate/dep"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'tabInteriorExteriorColour
        '
        Me.TabInteriorExteriorColour.Location = New System.Drawing.Point(4, 4)
        Me.TabInteriorExteriorColour.Name = "tabInteriorExteriorColour"
        Me.TabInteriorExteriorColour.Padding = New System.Windows.Forms.Padding(3)
        Me.TabInteriorExteriorColour.Size = New System.Drawing.Size(647, 322)
        Me.TabInteriorExteriorColour.TabIndex = 1
        Me.TabInteriorExteriorColour.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(647, 322)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Walls/Floor"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(337, 1)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(207, 103)
        Me.GroupBox8.TabIndex = 37
        Me.GroupBox8.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ChkLockExteriorAndInterior)
        Me.GroupBox7.Controls.Add(Me.ChkShowExteriorColour)
        Me.GroupBox7.Controls.Add(Me.BtnInteriorColour)
        Me.GroupBox7.Controls.Add(Me.ChkShowInteriorColour)
        Me.GroupBox7.Controls.Add(Me.NudExteriorOpac)
        Me.GroupBox7.Controls.Add(Me.BtnExteriorColour)
        Me.GroupBox7.Controls.Add(Me.NudInteriorOpac)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(343, 82)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Interior/Exterior"
        '
        'chkLockExteriorAndInterior
        '
        Me.ChkLockExteriorAndInterior.AutoSize = True
        Me.ChkLockExteriorAndInterior.Checked = True
        Me.ChkLockExteriorAndInterior.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkLockExteriorAndInterior.Location = New System.Drawing.Point(122, 1)
        Me.ChkLockExteriorAndInterior.Name = "chkLockExteriorAndInterior"
        Me.ChkLockExteriorAndInterior.Size = New System.Drawing.Size(193, 17)
        Me.ChkLockExteriorAndInterior.TabIndex = 30
        Me.ChkLockExteriorAndInterior.Text = "Lock exterior and interior colours etc"
        Me.ChkLockExteriorAndInterior.UseVisualStyleBackColor = True
        '
        'chkShowExteriorColour
        '
        Me.ChkShowExteriorColour.AutoSize = True
        Me.ChkShowExteriorColour.Checked = True
        Me.ChkShowExteriorColour.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkShowExteriorColour.Location = New System.Drawing.Point(7, 4)
        Me.ChkShowExteriorColour.Name = "chkShowExteriorColour"
        Me.ChkShowExteriorColour.Size = New System.Drawing.Size(102, 17)
        Me.ChkShowExteriorColour.TabIndex = 31
        Me.ChkShowExteriorColour.Text = "Exterior colour"
        Me.ChkShowExteriorColour.UseVisualStyleBackColor = True
        '
        'btnInteriorColour
        '
        Me.BtnInteriorColour.BackColor = System.Drawing.SystemColors.Control
        Me.BtnInteriorColour.Location = New System.Drawing.Point(7, 33)
        Me.BtnInteriorColour.Name = "btnInteriorColour"
        Me.BtnInteriorColour.Size = New System.Drawing.Size(110, 45)
        Me.BtnInteriorColour.TabIndex = 29
        Me.BtnInteriorColour.Text = "Colour"
        Me.BtnInteriorColour.UseVisualStyleBackColor = False
        '
        'chkShowInteriorColour
        '
        Me.ChkShowInteriorColour.AutoSize = True
        Me.ChkShowInteriorColour.Checked = True
        Me.ChkShowInteriorColour.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkShowInteriorColour.Location = New System.Drawing.Point(122, 3)
        Me.ChkShowInteriorColour.Name = "chkShowInteriorColour"
        Me.ChkShowInteriorColour.Size = New System.Drawing.Size(101, 17)
        Me.ChkShowInteriorColour.TabIndex = 31
        Me.ChkShowInteriorColour.Text = "Interior colour"
        Me.ChkShowInteriorColour.UseVisualStyleBackColor = True
        '
        'nudExteriorOpac
        '
        Me.NudExteriorOpac.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NudExteriorOpac.Location = New System.Drawing.Point(236, 35)
        Me.NudExteriorOpac.Name = "nudExteriorOpac"
        Me.NudExteriorOpac.Size = New System.Drawing.Size(89, 20)
        Me.NudExteriorOpac.TabIndex = 24
        Me.NudExteriorOpac.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'btnExteriorColour
        '
        Me.BtnExteriorColour.BackColor = System.Drawing.SystemColors.Control
        Me.BtnExteriorColour.Location = New System.Drawing.Point(233, 33)
        Me.BtnExteriorColour.Name = "btnExteriorColour"
        Me.BtnExteriorColour.Size = New System.Drawing.Size(91, 45)
        Me.BtnExteriorColour.TabIndex = 26
        Me.BtnExteriorColour.Text = "Colour"
        Me.BtnExteriorColour.UseVisualStyleBackColor = False
        '
        'nudInteriorOpac
        '
        Me.NudInteriorOpac.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NudInteriorOpac.Location = New System.Drawing.Point(118, 34)
        Me.NudInteriorOpac.Name = "nudInteriorOpac"
        Me.NudInteriorOpac.Size = New System.Drawing.Size(90, 20)
        Me.NudInteriorOpac.TabIndex = 24
        Me.NudInteriorOpac.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'lnkLblPresetFor3d
        '
        Me.LnkLblPresetFor3d.AutoSize = True
        Me.LnkLblPresetFor3d.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LnkLblPresetFor3d.Location = New System.Drawing.Point(94, 387)
        Me.LnkLblPresetFor3d.Name = "lnkLblPresetFor3d"
        Me.LnkLblPresetFor3d.Size = New System.Drawing.Size(105, 13)
        Me.LnkLblPresetFor3d.TabIndex = 39
        Me.LnkLblPresetFor3d.TabStop = True
        Me.LnkLblPresetFor3d.Text = "Use Preset for 3D"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(99, 306)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 13)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Lid: "
        Me.Label31.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(75, 316)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Bar:"
        Me.Label30.Visible = False
        '
        'frmEditDetails
        '
        Me.ClientSize = New System.Drawing.Size(661, 469)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.PnlPieLoc)
        Me.Controls.Add(Me.BtnFloorColour)
        Me.Controls.Add(Me.PnlAxisLinesAndPosn)
        Me.Controls.Add(Me.PnlSeriesBarDetails)
        Me.Controls.Add(Me.ChkFillFloor)
        Me.Controls.Add(Me.PnlGroup2GroupGapPlusFrontBar)
        Me.Controls.Add(Me.ChkFillLeftWall)
        Me.Controls.Add(Me.GrpBoxBarShape)
        Me.Controls.Add(Me.GrpBox3DAxis)
        Me.Controls.Add(Me.GrpBarWidth)
        Me.Controls.Add(Me.BtnLeftWallColour)
        Me.Controls.Add(Me.Chk3D)
        Me.Controls.Add(Me.PnlExampleBarOrPie)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.LnkLblPresetFor3d)
        Me.Controls.Add(Me.TbCtrlAxisAndBackColour)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmEditDetails"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Graph King Form Editing Details"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabAvgeLine.ResumeLayout(False)
        Me.TabAvgeLine.PerformLayout()
        Me.TabBarSliceShading.ResumeLayout(False)
        Me.TabBarSliceShading.PerformLayout()
        Me.TabBarSliceBorder.ResumeLayout(False)
        Me.TabBarSliceBorder.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabAxisLocation.ResumeLayout(False)
        Me.TabAxisLocation.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TbPgBarWidth.ResumeLayout(False)
        Me.TbPgBarWidth.PerformLayout()
        Me.PnlCboRecord.ResumeLayout(False)
        Me.PnlCboRecord.PerformLayout()
        Me.PnlHideCloseBtns.ResumeLayout(False)
        Me.PnlAxisLinesAndPosn.ResumeLayout(False)
        Me.GrpBoxAxisLocation.ResumeLayout(False)
        Me.PnlAvgeLine.ResumeLayout(False)
        Me.PnlShading.ResumeLayout(False)
        Me.GrpBoxShading.ResumeLayout(False)
        Me.GrpBoxShading.PerformLayout()
        Me.GrpBoxBorder.ResumeLayout(False)
        Me.GrpBoxBorder.PerformLayout()
        Me.GrpBarWidth.ResumeLayout(False)
        Me.PnlBarWidth.ResumeLayout(False)
        Me.PnlBarWidth.PerformLayout()
        Me.PnlBorderAndBarWidth.ResumeLayout(False)
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.ResumeLayout(False)
        Me.GrpBoxXAxOnYEqZeroOrYAxXisZero.PerformLayout()
        Me.PnlSeriesBarDetails.ResumeLayout(False)
        Me.PnlSeriesBarDetails.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GrpBoxWidOfSeriesBar.ResumeLayout(False)
        Me.GrpBoxWidOfSeriesBar.PerformLayout()
        Me.GrpBoxBarShape.ResumeLayout(False)
        Me.GrpBoxBarShape.PerformLayout()
        Me.GrpBox3DAxis.ResumeLayout(False)
        Me.GrpBox3DAxis.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TbCtrlAxisAndBackColour.ResumeLayout(False)
        Me.TabInteriorExteriorColour.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents TabCtrlFrmEditDetails As System.Windows.Forms.TabControl
    Friend WithEvents BtnHide As System.Windows.Forms.Button
    Friend WithEvents TabAxisLineValues As System.Windows.Forms.TabPage
    Friend WithEvents BtnSidePenColour As System.Windows.Forms.Button
    Friend WithEvents NudSidePenWid As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudSidePenAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkBottomSideShow As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRightSideShow As System.Windows.Forms.CheckBox
    Friend WithEvents ChkTopSideShow As System.Windows.Forms.CheckBox
    Friend WithEvents ChkLeftSideShow As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DlgColour As System.Windows.Forms.ColorDialog
    Friend WithEvents TabAvgeLine As System.Windows.Forms.TabPage
    Friend WithEvents NudAvgeLineWid As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudAvgeLineAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnAvgeLineColour As System.Windows.Forms.Button
    Friend WithEvents ChkShowAvgeLine As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NudAvgeLineCurveAmt As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabBarSliceShading As System.Windows.Forms.TabPage
    Friend WithEvents NudAlphaBarSlice1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudAlphaBarSlice2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CboBarSliceGradDirection As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NudContrastBar2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudContrastBar1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabBarSliceBorder As System.Windows.Forms.TabPage
    Friend WithEvents ChkLockAlphaVals As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LnkLblFlipOpacity As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkLockContrastVals As System.Windows.Forms.CheckBox
    Friend WithEvents LnkLblFlipContrast As System.Windows.Forms.LinkLabel
    Friend WithEvents PresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TubularToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlassyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PnlExampleBarOrPie As System.Windows.Forms.Panel
    Friend WithEvents LnkLblReset As System.Windows.Forms.LinkLabel
    Friend WithEvents CenteredToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleBorderedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagonalShadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColourPresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreensToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CboRecord As System.Windows.Forms.ComboBox
    Friend WithEvents LblForCboRecord As System.Windows.Forms.Label
    Friend WithEvents TabAxisLocation As System.Windows.Forms.TabPage
    Friend WithEvents NudAxisLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudAxisRight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NudAxisBottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudAxisTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PnlAxisLoc As System.Windows.Forms.Panel
    Friend WithEvents LnkLblRoundAxisDown As System.Windows.Forms.LinkLabel
    Friend WithEvents PnlPieLoc As System.Windows.Forms.Panel
    Friend WithEvents NudPieLeftVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudPieAngleVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudPieWidVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudPieTopVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LnkLblPieCentreLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkLblRndDwnPieNuds As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkLblSetAllMarginsThisAmt As System.Windows.Forms.LinkLabel
    Friend WithEvents PresetsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TlstrCboShadingPresets As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ColourSchemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TlStrCboColourSchemes As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents PnlGradientDetailsHolder As System.Windows.Forms.Panel
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TbPgBarWidth As System.Windows.Forms.TabPage
    Friend WithEvents SelectCboToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClickToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllRecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PnlCboRecord As System.Windows.Forms.Panel
    Friend WithEvents PnlHideCloseBtns As System.Windows.Forms.Panel
    Friend WithEvents SetMarkerColourAndOpacityValuesToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllMarkersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllCrossLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllMarkersAndAllCrossLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PnlAxisLinesAndPosn As System.Windows.Forms.Panel
    Friend WithEvents GrpBoxAxisLocation As System.Windows.Forms.GroupBox
    Friend WithEvents PnlAvgeLine As System.Windows.Forms.Panel
    Friend WithEvents PnlShading As System.Windows.Forms.Panel
    Friend WithEvents GrpBoxShading As System.Windows.Forms.GroupBox
    Friend WithEvents RdoHatchFill As System.Windows.Forms.RadioButton
    Friend WithEvents RdoColour As System.Windows.Forms.RadioButton
    Friend WithEvents BtnSetAllBarsToThisColour As System.Windows.Forms.Button
    Friend WithEvents GrpBoxBorder As System.Windows.Forms.GroupBox
    Friend WithEvents ChkShowBorderOfBarOrSlice As System.Windows.Forms.CheckBox
    Friend WithEvents BtnColourOfBorderOfSliceOrBar As System.Windows.Forms.Button
    Friend WithEvents NudBarSliceBorderContrast As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudPieSliceBorderLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudBarSliceBorderAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChkSetBorderColourToBarOrSliceColour As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GrpBarWidth As System.Windows.Forms.GroupBox
    Friend WithEvents PnlBarWidth As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NudBarWid As System.Windows.Forms.NumericUpDown
    Friend WithEvents PnlBorderAndBarWidth As System.Windows.Forms.Panel
    Friend WithEvents GrpBoxXAxOnYEqZeroOrYAxXisZero As System.Windows.Forms.GroupBox
    Friend WithEvents ChkLeftMrksXEqZero As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBotMrksYEqZero As System.Windows.Forms.CheckBox
    Friend WithEvents LblXEqualsZeroOffGraph As System.Windows.Forms.Label
    Friend WithEvents LblYEqZeroOffGraph As System.Windows.Forms.Label
    Friend WithEvents PnlSeriesBarDetails As System.Windows.Forms.Panel
    Friend WithEvents NudBarWidBySerWid As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudGapSerBoxToBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RdoFirstBarTop As System.Windows.Forms.RadioButton
    Friend WithEvents RdoFirstBarBottom As System.Windows.Forms.RadioButton
    Friend WithEvents GrpBoxWidOfSeriesBar As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents NudBarWidByBarWid As System.Windows.Forms.NumericUpDown
    Friend WithEvents LnkLblBarWid100PerCent As System.Windows.Forms.LinkLabel
    Friend WithEvents PnlGroup2GroupGapPlusFrontBar As System.Windows.Forms.Panel
    Friend WithEvents GrpBoxBarShape As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NudBarShape As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents NudBarLidContrast As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudBarLidOpac As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrpBox3DAxis As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NudAxisDepth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudAxAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents NudLeftWallOpac As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChkFillLeftWall As System.Windows.Forms.CheckBox
    Friend WithEvents BtnLeftWallColour As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents NudFloorOpac As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnFloorColour As System.Windows.Forms.Button
    Friend WithEvents ChkFillFloor As System.Windows.Forms.CheckBox
    Friend WithEvents Chk3D As System.Windows.Forms.CheckBox
    Friend WithEvents TbCtrlAxisAndBackColour As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabInteriorExteriorColour As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkLockExteriorAndInterior As System.Windows.Forms.CheckBox
    Friend WithEvents ChkShowExteriorColour As System.Windows.Forms.CheckBox
    Friend WithEvents BtnInteriorColour As System.Windows.Forms.Button
    Friend WithEvents ChkShowInteriorColour As System.Windows.Forms.CheckBox
    Friend WithEvents NudExteriorOpac As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnExteriorColour As System.Windows.Forms.Button
    Friend WithEvents NudInteriorOpac As System.Windows.Forms.NumericUpDown
    Friend WithEvents LnkLblPresetFor3d As System.Windows.Forms.LinkLabel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
End Class
