<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GraphImportForm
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

    Friend WithEvents TxtBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RdoYYYY As System.Windows.Forms.RadioButton
    Friend WithEvents RdoXYYY As System.Windows.Forms.RadioButton
    Friend WithEvents RdoXYXY As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RdoMonthThenDay As System.Windows.Forms.RadioButton
    Friend WithEvents RdoDayThenMonth As System.Windows.Forms.RadioButton
    Friend WithEvents LnkLblInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents RdoYYYFlipped As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RdoLineGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoAreaGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoStackGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoSeriesGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoPieGraph As System.Windows.Forms.RadioButton
    Friend WithEvents RdoBarGraph As System.Windows.Forms.RadioButton
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnImport As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
