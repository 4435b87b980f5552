Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents ToolsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RecentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend PrintSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomInMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetZoomMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PanelMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutSeparator As System.Windows.Forms.ToolStripSeparator
    Friend OptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AutoSaveTimer As System.Windows.Forms.Timer
    Friend WithEvents UndoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusTextLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplaceMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CutButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindButton As System.Windows.Forms.ToolStripButton
    Friend HelpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpButton As System.Windows.Forms.ToolStripButton
End Class
