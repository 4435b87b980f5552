''' <summary>
''' A few shadow presets for the shadow dialog. Picking one sets the dialog's offsets, focus,
''' blackness and shadow box, hands them on through its OnPresetSelected, and closes.
''' </summary>
Public Class ShadowPresets
    Inherits System.Windows.Forms.Form

    ' Name, X offset, Y offset, focus, blackness, shadow shown.
    Private Shared ReadOnly Presets(,) As Object = { _
        {"No shadow", 0, 0, 0, 0, False}, _
        {"Soft", 3, 3, 4, -3, True}, _
        {"Sharp", 4, 4, 0, 5, True}, _
        {"Glow", 0, 0, 8, 2, True}}

    Private ReadOnly _shadowForm As ShadowSettingsForm
    Friend WithEvents PresetList As New ListBox

    Public Sub New(ByVal shadowForm As ShadowSettingsForm)
        _shadowForm = shadowForm
        Me.Text = "Shadow presets"
        Me.ClientSize = New Size(200, 100)
        PresetList.Dock = DockStyle.Fill
        For i As Integer = 0 To Presets.GetUpperBound(0)
            PresetList.Items.Add(Presets(i, 0))
        Next
        Me.Controls.Add(PresetList)
    End Sub

    Private Sub PresetList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PresetList.SelectedIndexChanged
        Dim i As Integer = PresetList.SelectedIndex
        _shadowForm.XOffsetNumeric.Value = Presets(i, 1)
        _shadowForm.YOffsetNumeric.Value = Presets(i, 2)
        _shadowForm.ShadowFocusNumeric.Value = Presets(i, 3)
        _shadowForm.BlacknessNumeric.Value = Presets(i, 4)
        _shadowForm.ShadowCheckBox.Checked = Presets(i, 5)
        _shadowForm.OnPresetSelected(Me)
        Me.Close()
    End Sub

End Class
