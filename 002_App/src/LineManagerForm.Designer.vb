<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LineManagerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If (disposing) Then
            If (Not (Me.components) Is Nothing) Then
                Me.components.Dispose()
            End If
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LineManagerForm))
        Me.Dgv2 = New System.Windows.Forms.DataGridView
        Me.BtnClose = New System.Windows.Forms.Button
        Me.BtnHide = New System.Windows.Forms.Button
        Me.BtnAllLines = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BtnNoneLines = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.HelpF1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LineExampAndName = New System.Windows.Forms.DataGridViewImageColumn
        Me.ShowLineChks = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Line = New System.Windows.Forms.DataGridViewButtonColumn
        Me.BtnDown = New System.Windows.Forms.Button
        Me.BtnUp = New System.Windows.Forms.Button
        Me.MoveDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoveUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.Dgv2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Dgv2
        '
        Me.Dgv2.AllowUserToAddRows = False
        Me.Dgv2.AllowUserToDeleteRows = False
        Me.Dgv2.AllowUserToResizeColumns = False
        Me.Dgv2.AllowUserToResizeRows = False
        Me.Dgv2.BackgroundColor = System.Drawing.Color.White
        Me.Dgv2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dgv2.ColumnHeadersHeight = 22
        Me.Dgv2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Dgv2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LineExampAndName, Me.ShowLineChks, Me.Line})
        Me.Dgv2.Location = New System.Drawing.Point(8, 24)
        Me.Dgv2.MultiSelect = False
        Me.Dgv2.Name = "dgv2"
        Me.Dgv2.RowHeadersVisible = False
        Me.Dgv2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.Dgv2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Dgv2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Dgv2.Size = New System.Drawing.Size(275, 240)
        Me.Dgv2.TabIndex = 3
        Me.Dgv2.VirtualMode = True
        '
        'BtnClose
        '
        Me.BtnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnClose.Location = New System.Drawing.Point(176, 296)
        Me.BtnClose.Name = "btnClose"
        Me.BtnClose.Size = New System.Drawing.Size(92, 22)
        Me.BtnClose.TabIndex = 2
        Me.BtnClose.Text = "&Close"
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'BtnHide
        '
        Me.BtnHide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnHide.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnHide.Location = New System.Drawing.Point(176, 272)
        Me.BtnHide.Name = "btnHide"
        Me.BtnHide.Size = New System.Drawing.Size(92, 22)
        Me.BtnHide.TabIndex = 1
        Me.BtnHide.Text = "&Hide"
        Me.BtnHide.UseVisualStyleBackColor = True
        '
        'BtnAllLines
        '
        Me.BtnAllLines.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAllLines.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.BtnAllLines.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAllLines.Location = New System.Drawing.Point(8, 272)
        Me.BtnAllLines.Name = "btnAllLines"
        Me.BtnAllLines.Size = New System.Drawing.Size(68, 22)
        Me.BtnAllLines.TabIndex = 4
        Me.BtnAllLines.Text = "&All Lines"
        Me.BtnAllLines.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnNoneLines)
        Me.GroupBox1.Controls.Add(Me.BtnAllLines)
        Me.GroupBox1.Controls.Add(Me.BtnHide)
        Me.GroupBox1.Controls.Add(Me.Dgv2)
        Me.GroupBox1.Controls.Add(Me.BtnDown)
        Me.GroupBox1.Controls.Add(Me.BtnUp)
        Me.GroupBox1.Controls.Add(Me.BtnClose)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(313, 324)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'BtnNoneLines
        '
        Me.BtnNoneLines.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNoneLines.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.BtnNoneLines.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNoneLines.Location = New System.Drawing.Point(8, 296)
        Me.BtnNoneLines.Name = "btnNoneLines"
        Me.BtnNoneLines.Size = New System.Drawing.Size(60, 22)
        Me.BtnNoneLines.TabIndex = 5
        Me.BtnNoneLines.Text = "&None"
        Me.BtnNoneLines.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.DefaultDropDownDirection = System.Windows.Forms.ToolStripDropDownDirection.AboveRight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpF1ToolStripMenuItem, Me.MoveDownToolStripMenuItem, Me.MoveUpToolStripMenuItem, Me.AllToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(329, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpF1ToolStripMenuItem
        '
        Me.HelpF1ToolStripMenuItem.Name = "HelpF1ToolStripMenuItem"
        Me.HelpF1ToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.HelpF1ToolStripMenuItem.Text = "Help (F1)"
        '
        'LineExampAndName
        '
        Me.LineExampAndName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.[Fill]
        Me.LineExampAndName.Frozen = True
        Me.LineExampAndName.HeaderText = "Line type + title"
        Me.LineExampAndName.Name = "lineExampAndName"
        Me.LineExampAndName.ReadOnly = True
        Me.LineExampAndName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LineExampAndName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ShowLineChks
        '
        Me.ShowLineChks.FalseValue = "0"
        Me.ShowLineChks.Frozen = True
        Me.ShowLineChks.HeaderText = "Show"
        Me.ShowLineChks.IndeterminateValue = "#,##0"
        Me.ShowLineChks.Name = "showLineChks"
        Me.ShowLineChks.ThreeState = True
        Me.ShowLineChks.TrueValue = "1"
        '
        'Line
        '
        Me.Line.Frozen = True
        Me.Line.HeaderText = "More..."
        Me.Line.Name = "Line"
        '
        'BtnDown
        '
        Me.BtnDown.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnDown.Location = New System.Drawing.Point(275, 294)
        Me.BtnDown.Name = "btnDown"
        Me.BtnDown.Size = New System.Drawing.Size(30, 26)
        Me.BtnDown.TabIndex = 10
        Me.BtnDown.UseVisualStyleBackColor = True
        Me.BtnDown.Visible = False
        '
        'BtnUp
        '
        Me.BtnUp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnUp.Location = New System.Drawing.Point(275, 268)
        Me.BtnUp.Name = "btnUp"
        Me.BtnUp.Size = New System.Drawing.Size(30, 26)
        Me.BtnUp.TabIndex = 11
        Me.BtnUp.UseVisualStyleBackColor = True
        Me.BtnUp.Visible = False
        '
        'MoveDownToolStripMenuItem
        '
        Me.MoveDownToolStripMenuItem.Name = "MoveDownToolStripMenuItem"
        Me.MoveDownToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.MoveDownToolStripMenuItem.Text = "Move down"
        '
        'MoveUpToolStripMenuItem
        '
        Me.MoveUpToolStripMenuItem.Name = "MoveUpToolStripMenuItem"
        Me.MoveUpToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.MoveUpToolStripMenuItem.Text = "Move up"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.AllToolStripMenuItem.Text = "All Lines"
        '
        'LineManagerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(329, 365)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(250, 25)
        Me.Name = "LineManagerForm"
        Me.ShowIcon = False
        Me.Text = "Lines"
        CType(Me.Dgv2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dgv2 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnClose As Button
    Friend WithEvents BtnHide As Button
    Friend WithEvents BtnAllLines As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents BtnNoneLines As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents HelpF1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LineExampAndName As DataGridViewImageColumn
    Friend WithEvents ShowLineChks As DataGridViewCheckBoxColumn
    Friend WithEvents Line As DataGridViewButtonColumn
    Friend WithEvents BtnDown As Button
    Friend WithEvents BtnUp As Button
    Friend WithEvents MoveDownToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MoveUpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem As ToolStripMenuItem
End Class
