<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShadowSettingsForm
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
        Me.ShadowCheckBox = New System.Windows.Forms.CheckBox()
        Me.XOffsetNumeric = New System.Windows.Forms.NumericUpDown()
        Me.YOffsetNumeric = New System.Windows.Forms.NumericUpDown()
        Me.ShadowFocusNumeric = New System.Windows.Forms.NumericUpDown()
        Me.BlacknessNumeric = New System.Windows.Forms.NumericUpDown()
        Me.ShadowGroupBox = New System.Windows.Forms.GroupBox()
        Me.FocusCaptionLabel = New System.Windows.Forms.Label()
        Me.BlacknessCaptionLabel = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.LogoNoteLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.MainMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.HelpF1MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PresetsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoLinkLabel = New System.Windows.Forms.LinkLabel()
        CType(Me.XOffsetNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YOffsetNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShadowFocusNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlacknessNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ShadowGroupBox.SuspendLayout()
        Me.MainMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ShadowCheckBox
        '
        Me.ShadowCheckBox.AutoSize = True
        Me.ShadowCheckBox.Location = New System.Drawing.Point(7, 20)
        Me.ShadowCheckBox.Name = "ShadowCheckBox"
        Me.ShadowCheckBox.Size = New System.Drawing.Size(104, 17)
        Me.ShadowCheckBox.TabIndex = 0
        Me.ShadowCheckBox.Text = "Show drop shadow"
        Me.ShadowCheckBox.UseVisualStyleBackColor = True
        '
        'XOffsetNumeric
        '
        Me.XOffsetNumeric.Location = New System.Drawing.Point(27, 39)
        Me.XOffsetNumeric.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.XOffsetNumeric.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.XOffsetNumeric.Name = "XOffsetNumeric"
        Me.XOffsetNumeric.Size = New System.Drawing.Size(50, 20)
        Me.XOffsetNumeric.TabIndex = 1
        Me.XOffsetNumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YOffsetNumeric
        '
        Me.YOffsetNumeric.Location = New System.Drawing.Point(27, 69)
        Me.YOffsetNumeric.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.YOffsetNumeric.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.YOffsetNumeric.Name = "YOffsetNumeric"
        Me.YOffsetNumeric.Size = New System.Drawing.Size(50, 20)
        Me.YOffsetNumeric.TabIndex = 2
        Me.YOffsetNumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShadowFocusNumeric
        '
        Me.ShadowFocusNumeric.Location = New System.Drawing.Point(27, 99)
        Me.ShadowFocusNumeric.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShadowFocusNumeric.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.ShadowFocusNumeric.Name = "ShadowFocusNumeric"
        Me.ShadowFocusNumeric.Size = New System.Drawing.Size(50, 20)
        Me.ShadowFocusNumeric.TabIndex = 3
        Me.ShadowFocusNumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BlacknessNumeric
        '
        Me.BlacknessNumeric.Location = New System.Drawing.Point(27, 129)
        Me.BlacknessNumeric.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.BlacknessNumeric.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.BlacknessNumeric.Name = "BlacknessNumeric"
        Me.BlacknessNumeric.Size = New System.Drawing.Size(50, 20)
        Me.BlacknessNumeric.TabIndex = 4
        Me.BlacknessNumeric.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShadowGroupBox
        '
        Me.ShadowGroupBox.Controls.Add(Me.FocusCaptionLabel)
        Me.ShadowGroupBox.Controls.Add(Me.BlacknessCaptionLabel)
        Me.ShadowGroupBox.Controls.Add(Me.ShadowCheckBox)
        Me.ShadowGroupBox.Controls.Add(Me.ShadowFocusNumeric)
        Me.ShadowGroupBox.Controls.Add(Me.BlacknessNumeric)
        Me.ShadowGroupBox.Controls.Add(Me.XOffsetNumeric)
        Me.ShadowGroupBox.Controls.Add(Me.YOffsetNumeric)
        Me.ShadowGroupBox.Location = New System.Drawing.Point(12, 69)
        Me.ShadowGroupBox.Name = "ShadowGroupBox"
        Me.ShadowGroupBox.Size = New System.Drawing.Size(191, 189)
        Me.ShadowGroupBox.TabIndex = 5
        Me.ShadowGroupBox.TabStop = False
        Me.ShadowGroupBox.Text = "Drop shadow preferences"
        '
        'FocusCaptionLabel
        '
        Me.FocusCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FocusCaptionLabel.Location = New System.Drawing.Point(79, 95)
        Me.FocusCaptionLabel.Name = "FocusCaptionLabel"
        Me.FocusCaptionLabel.Size = New System.Drawing.Size(106, 33)
        Me.FocusCaptionLabel.TabIndex = 7
        Me.FocusCaptionLabel.Text = "Shadow focus"
        Me.FocusCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BlacknessCaptionLabel
        '
        Me.BlacknessCaptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlacknessCaptionLabel.Location = New System.Drawing.Point(79, 128)
        Me.BlacknessCaptionLabel.Name = "BlacknessCaptionLabel"
        Me.BlacknessCaptionLabel.Size = New System.Drawing.Size(106, 32)
        Me.BlacknessCaptionLabel.TabIndex = 6
        Me.BlacknessCaptionLabel.Text = "Shadow blackness (-ve for more trans.)"
        Me.BlacknessCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(73, 264)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(50, 20)
        Me.OkButton.TabIndex = 6
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'LogoNoteLabel
        '
        Me.LogoNoteLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.LogoNoteLabel.Location = New System.Drawing.Point(12, 30)
        Me.LogoNoteLabel.Name = "LogoNoteLabel"
        Me.LogoNoteLabel.Size = New System.Drawing.Size(191, 36)
        Me.LogoNoteLabel.TabIndex = 7
        Me.LogoNoteLabel.Text = "The 'Graph_King' logo has the Drop Shadow (or Glow Effects) built in. These prefe" & _
            "rences will not effect the Logo."
        '
        'TitleLabel
        '
        Me.TitleLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.TitleLabel.Location = New System.Drawing.Point(12, 6)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(191, 24)
        Me.TitleLabel.TabIndex = 8
        Me.TitleLabel.Text = "Drop Shadow Preferences"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainMenuStrip
        '
        Me.MainMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpF1MenuItem, Me.PresetsMenuItem})
        Me.MainMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainMenuStrip.Name = "MainMenuStrip"
        Me.MainMenuStrip.Size = New System.Drawing.Size(217, 24)
        Me.MainMenuStrip.TabIndex = 9
        Me.MainMenuStrip.Text = "MenuStrip1"
        '
        'HelpF1MenuItem
        '
        Me.HelpF1MenuItem.Name = "HelpF1MenuItem"
        Me.HelpF1MenuItem.ShortcutKeys = CType(System.Windows.Forms.Keys.F1, System.Windows.Forms.Keys)
        Me.HelpF1MenuItem.Size = New System.Drawing.Size(71, 20)
        Me.HelpF1MenuItem.Text = "Help/F1"
        '
        'PresetsMenuItem
        '
        Me.PresetsMenuItem.Name = "PresetsMenuItem"
        Me.PresetsMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.PresetsMenuItem.Text = "Presets"
        '
        'InfoLinkLabel
        '
        Me.InfoLinkLabel.LinkArea = New System.Windows.Forms.LinkArea(28, 8)
        Me.InfoLinkLabel.Location = New System.Drawing.Point(10, 287)
        Me.InfoLinkLabel.Name = "InfoLinkLabel"
        Me.InfoLinkLabel.Size = New System.Drawing.Size(195, 22)
        Me.InfoLinkLabel.TabIndex = 10
        Me.InfoLinkLabel.TabStop = True
        Me.InfoLinkLabel.Text = "http://www.faqsites.example/Graph_King/faq.htm#1.4"
        Me.InfoLinkLabel.UseCompatibleTextRendering = True
        '
        'ShadowSettingsForm
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(217, 307)
        Me.Controls.Add(Me.MainMenuStrip)
        Me.Controls.Add(Me.InfoLinkLabel)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.LogoNoteLabel)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.ShadowGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        MyBase.MainMenuStrip = Me.MainMenuStrip
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ShadowSettingsForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Drop Shadow Preferences"
        CType(Me.XOffsetNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YOffsetNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShadowFocusNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlacknessNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ShadowGroupBox.ResumeLayout(False)
        Me.ShadowGroupBox.PerformLayout()
        Me.MainMenuStrip.ResumeLayout(False)
        Me.MainMenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShadowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents XOffsetNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents YOffsetNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShadowFocusNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents BlacknessNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents ShadowGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FocusCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents BlacknessCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents LogoNoteLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents MainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpF1MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresetsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoLinkLabel As System.Windows.Forms.LinkLabel
End Class
