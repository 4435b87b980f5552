Imports Graph_King.MyProjectData
Imports Graph_King.MyApplicationData
Imports Graph_King.Desktop.Properties
Partial Public Class ShadowSettingsForm

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click

        Me.Close()


    End Sub

    ''' <summary>
    ''' Loads the selected logo's shadow values into the controls. Each value must fit its control's
    ''' range (offsets and blackness -10 to 10, focus -1 to 10), or setting Value throws.
    ''' </summary>
    Public Sub ApplyShadowSettings()

        ' ACTUAL CONTROLS:

        ' Offset button.
        XOffsetNumeric.Value = Currentuser_As_Desktop().selectedLogo.shadXOff
        ' Offset button.
        YOffsetNumeric.Value = Currentuser_As_Desktop().selectedLogo.shadYOff
        ' Focus button.
        ShadowFocusNumeric.Value = Currentuser_As_Desktop().selectedLogo.shadFocus
        ' transparentness button.
        BlacknessNumeric.Value = Currentuser_As_Desktop().selectedLogo.shadBlackness
        'Show shadow preview checkbox.
        ShadowCheckBox.Checked = Currentuser_As_Desktop().selectedLogo.showShadows


    End Sub

    ''' <summary>
    ''' Writes the control values back to the selected logo. GetShadowType runs only while the
    ''' checkbox is ticked, whatever ShadowEnabled holds.
    ''' </summary>
    Public Sub OnPresetSelected(ByVal sender As Object)

        ' If checkbox checkd then call setting shadow preview.
        Select Case Me.ShadowEnabled
            Case False

                ' Unshade
                If ShadowCheckBox.Checked Then
                    GetShadowType()
                End If

            Case True

                ' Shade
                If ShadowCheckBox.Checked Then
                    GetShadowType()

                End If

        End Select

        ' TEXTBOX CONTROLS:

        ' Needs to have the text converted into a long because it is used as an index for an array.
        Currentuser_As_Desktop().selectedLogo.shadXOff = XOffsetNumeric.Value
        ' A Decimal becomes a whole number with halves going to the even side, e.g. 2.5 becomes 2;
        ' the Single focus is made whole through Long.
        Currentuser_As_Desktop().selectedLogo.shadYOff = YOffsetNumeric.Value
        Currentuser_As_Desktop().selectedLogo.shadFocus = CType(ShadowFocusNumeric.Value, Long)
        Currentuser_As_Desktop().selectedLogo.shadBlackness = BlacknessNumeric.Value
        Currentuser_As_Desktop().selectedLogo.showShadows = ShadowCheckBox.Checked


    End Sub

    Private shadowEnabledValue As Boolean

    Public Property ShadowEnabled() As Boolean

        Get

            Return Me.shadowEnabledValue

        End Get

        Set(ByVal value As Boolean)

            Me.shadowEnabledValue = value
        End Set

    End Property

    ''' <summary>
    ''' Reloads the controls from the logo before clearing ShadowEnabled, so the controls match the
    ''' current logo.
    ''' </summary>
    Private Sub form_ShadowProperties_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)


        ApplyShadowSettings()


        ' THIS BIT USED TO COMMUNICATE WITH THE CANVAS:
        Me.ShadowEnabled = False


    End Sub

    Private Sub PresetsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresetsMenuItem.Click


        ' Create the presets window.
        Dim presets As New ShadowPresets(Me)

        ' Center in this dialog.
        presets.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        presets.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent

        ' Show form.
        presets.ShowDialog()
        presets.Dispose()


    End Sub
End Class
