<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AxisLabelForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StartMonthLabel As System.Windows.Forms.Label
    Friend WithEvents StartMonthBox As System.Windows.Forms.ComboBox
    Friend WithEvents StartDayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartDayWordLabel As System.Windows.Forms.Label
    Friend WithEvents StartDayWordBox As System.Windows.Forms.ComboBox
    Friend WithEvents ValueLabel6 As System.Windows.Forms.Label
    Friend WithEvents StartLabel As System.Windows.Forms.Label
    Friend WithEvents UnitBox As System.Windows.Forms.ComboBox
    Friend WithEvents StartOnFirstDayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents EnterButton As System.Windows.Forms.Button
    Friend WithEvents GapLabel As System.Windows.Forms.Label
    Friend WithEvents StartValueLabel As System.Windows.Forms.Label
    Friend WithEvents StartValueBox As System.Windows.Forms.TextBox
    Friend WithEvents GapValueBox As System.Windows.Forms.TextBox
    Friend WithEvents PreStringLabel As System.Windows.Forms.Label
    Friend WithEvents PreStringBox As System.Windows.Forms.TextBox
    Friend WithEvents RemoveMinusSignCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PostStringBox As System.Windows.Forms.TextBox
    Friend WithEvents PostStringLabel As System.Windows.Forms.Label
    Friend WithEvents LeftOrRightGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TopOrBottomGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AxisSideBox As System.Windows.Forms.ComboBox
    Friend WithEvents AxisSideLabel As System.Windows.Forms.Label
    Friend WithEvents ExampleLabel As System.Windows.Forms.Label
    Friend WithEvents ClearAxisMarkersButton As System.Windows.Forms.Button
    Friend WithEvents SetDateFormatButton As System.Windows.Forms.Button
    Friend WithEvents ExampleExplanationLabel As System.Windows.Forms.Label
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents TipsButton As System.Windows.Forms.Button
    Friend WithEvents NoTextLabel As System.Windows.Forms.Label
    Friend WithEvents NoTextForMarksCheck As System.Windows.Forms.CheckBox
End Class
