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
