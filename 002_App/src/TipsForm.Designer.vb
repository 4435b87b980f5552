<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipsForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
	 Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents HomePageLink As System.Windows.Forms.LinkLabel
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents ShowAtStartupCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents TopicTree As System.Windows.Forms.TreeView
    Friend WithEvents ActionButton As System.Windows.Forms.Button
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.CloseButton = New System.Windows.Forms.Button
        Me.HomePageLink = New System.Windows.Forms.LinkLabel
        Me.InfoLabel = New System.Windows.Forms.Label
        Me.ShowAtStartupCheckBox = New System.Windows.Forms.CheckBox
        Me.DetailLabel = New System.Windows.Forms.Label
        Me.TopicTree = New System.Windows.Forms.TreeView
        Me.ActionButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(328, 384)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.Text = "&Close"
        '
        'HomePageLink
        '
        Me.HomePageLink.Location = New System.Drawing.Point(144, 32)
        Me.HomePageLink.Name = "HomePageLink"
        Me.HomePageLink.Size = New System.Drawing.Size(128, 16)
        Me.HomePageLink.TabIndex = 3
        Me.HomePageLink.TabStop = True
        Me.HomePageLink.Text = "GraphViz Homepage"
        '
        'InfoLabel
        '
        Me.InfoLabel.Location = New System.Drawing.Point(24, 8)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(392, 16)
        Me.InfoLabel.TabIndex = 4
        Me.InfoLabel.Text = "LGL library uses GraphViz (Graph Visualization Software) from AT&&T, that provid" & _
            "as the graphs layout."
        '
        'ShowAtStartupCheckBox
        '
        Me.ShowAtStartupCheckBox.Location = New System.Drawing.Point(24, 72)
        Me.ShowAtStartupCheckBox.Name = "ShowAtStartupCheckBox"
        Me.ShowAtStartupCheckBox.Size = New System.Drawing.Size(168, 16)
        Me.ShowAtStartupCheckBox.TabIndex = 6
        Me.ShowAtStartupCheckBox.Text = "Show this form at startup"
        '
        'DetailLabel
        '
        Me.DetailLabel.Location = New System.Drawing.Point(24, 32)
        Me.DetailLabel.Name = "DetailLabel"
        Me.DetailLabel.Size = New System.Drawing.Size(120, 16)
        Me.DetailLabel.TabIndex = 7
        Me.DetailLabel.Text = "Go to GraphViz web site:"
        '
        'TopicTree
        '
        Me.TopicTree.Location = New System.Drawing.Point(24, 96)
        Me.TopicTree.Name = "TopicTree"
        Me.TopicTree.Size = New System.Drawing.Size(376, 280)
        Me.TopicTree.TabIndex = 8
        '
        'ActionButton
        '
        Me.ActionButton.Location = New System.Drawing.Point(24, 384)
        Me.ActionButton.Name = "ActionButton"
        Me.ActionButton.Size = New System.Drawing.Size(168, 24)
        Me.ActionButton.TabIndex = 9
        Me.ActionButton.Text = "Launch sample application"
        '
        'TipsForm
        '
        Me.AcceptButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(420, 414)
        Me.Controls.Add(Me.ActionButton)
        Me.Controls.Add(Me.TopicTree)
        Me.Controls.Add(Me.DetailLabel)
        Me.Controls.Add(Me.ShowAtStartupCheckBox)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.HomePageLink)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TipsForm"
        Me.ShowInTaskbar = False
        Me.Text = "Welcome!"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
