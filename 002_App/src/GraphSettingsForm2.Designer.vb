<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraphSettingsForm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ChkIsCricketGraph = New System.Windows.Forms.CheckBox
        Me.BtnStarColour = New System.Windows.Forms.Button
        Me.BtnStarCircleColour = New System.Windows.Forms.Button
        Me.RdoBaseOfBar = New System.Windows.Forms.RadioButton
        Me.RdoTopOfBar = New System.Windows.Forms.RadioButton
        Me.BtnHide = New System.Windows.Forms.Button
        Me.BtnClose = New System.Windows.Forms.Button
        Me.ColourDialog = New System.Windows.Forms.ColorDialog
        Me.SuspendLayout()
        '
        'ChkIsCricketGraph
        '
        Me.ChkIsCricketGraph.Location = New System.Drawing.Point(12, 12)
        Me.ChkIsCricketGraph.Name = "ChkIsCricketGraph"
        Me.ChkIsCricketGraph.Size = New System.Drawing.Size(248, 20)
        Me.ChkIsCricketGraph.Text = "Cricket graph (not out stars)"
        '
        'BtnStarColour
        '
        Me.BtnStarColour.Location = New System.Drawing.Point(12, 40)
        Me.BtnStarColour.Name = "BtnStarColour"
        Me.BtnStarColour.Size = New System.Drawing.Size(120, 23)
        Me.BtnStarColour.Text = "Star colour..."
        '
        'BtnStarCircleColour
        '
        Me.BtnStarCircleColour.Location = New System.Drawing.Point(140, 40)
        Me.BtnStarCircleColour.Name = "BtnStarCircleColour"
        Me.BtnStarCircleColour.Size = New System.Drawing.Size(120, 23)
        Me.BtnStarCircleColour.Text = "Star circle colour..."
        '
        'RdoBaseOfBar
        '
        Me.RdoBaseOfBar.Location = New System.Drawing.Point(12, 72)
        Me.RdoBaseOfBar.Name = "RdoBaseOfBar"
        Me.RdoBaseOfBar.Size = New System.Drawing.Size(248, 20)
        Me.RdoBaseOfBar.Text = "Star at the base of the bar"
        '
        'RdoTopOfBar
        '
        Me.RdoTopOfBar.Location = New System.Drawing.Point(12, 96)
        Me.RdoTopOfBar.Name = "RdoTopOfBar"
        Me.RdoTopOfBar.Size = New System.Drawing.Size(248, 20)
        Me.RdoTopOfBar.Text = "Star at the top of the bar"
        '
        'BtnHide
        '
        Me.BtnHide.Location = New System.Drawing.Point(12, 128)
        Me.BtnHide.Name = "BtnHide"
        Me.BtnHide.Size = New System.Drawing.Size(120, 23)
        Me.BtnHide.Text = "Hide"
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(140, 128)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(120, 23)
        Me.BtnClose.Text = "Close"
        '
        'GraphSettingsForm2
        '
        Me.ClientSize = New System.Drawing.Size(272, 163)
        Me.Controls.Add(Me.ChkIsCricketGraph)
        Me.Controls.Add(Me.BtnStarColour)
        Me.Controls.Add(Me.BtnStarCircleColour)
        Me.Controls.Add(Me.RdoBaseOfBar)
        Me.Controls.Add(Me.RdoTopOfBar)
        Me.Controls.Add(Me.BtnHide)
        Me.Controls.Add(Me.BtnClose)
        Me.KeyPreview = True
        Me.Name = "GraphSettingsForm2"
        Me.Text = "Graph settings"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnHide As System.Windows.Forms.Button
    Friend WithEvents ChkIsCricketGraph As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GeneralTab As System.Windows.Forms.TabPage
    Friend WithEvents StarTab As System.Windows.Forms.TabPage
    Friend WithEvents NudPupBoxFontSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents StarColourLabel As System.Windows.Forms.Label
    Friend WithEvents CricketTitleLabel As System.Windows.Forms.Label
    Friend WithEvents CboFontForPupBox As System.Windows.Forms.ComboBox
    Friend WithEvents PnlMain As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpF1MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnStarColour As System.Windows.Forms.Button
    Friend WithEvents NudCircleAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents NudStarAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnStarCircleColour As System.Windows.Forms.Button
    Friend WithEvents ColourDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents GrpBoxCricket As System.Windows.Forms.GroupBox
    Friend WithEvents OffsetLabel As System.Windows.Forms.Label
    Friend WithEvents StarAlphaLabel As System.Windows.Forms.Label
    Friend WithEvents CircleAlphaLabel As System.Windows.Forms.Label
    Friend WithEvents PnlNotOut As System.Windows.Forms.Panel
    Friend WithEvents PnlNotOutStrControls As System.Windows.Forms.Panel
    Friend WithEvents NudNotOutStarWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NotOutOffsetLabel As System.Windows.Forms.Label
    Friend WithEvents NudNotOutOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents RdoBaseOfBar As System.Windows.Forms.RadioButton
    Friend WithEvents RdoTopOfBar As System.Windows.Forms.RadioButton
    Friend WithEvents BarWidthLabel As System.Windows.Forms.Label
    Friend WithEvents BarOffsetLabel As System.Windows.Forms.Label
End Class
