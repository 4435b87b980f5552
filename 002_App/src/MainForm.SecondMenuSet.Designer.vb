Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents FileMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend SearchMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewSeparator As System.Windows.Forms.ToolStripSeparator
    Friend SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend CloseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyButton2 As System.Windows.Forms.ToolStripButton
    Friend PasteSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PasteButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents FormatSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolsSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshButton As System.Windows.Forms.ToolStripButton
    Friend ZoomComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents SaveButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents FontComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents StatusTextLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RecentFilesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectAllMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DuplicateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpTopicsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckUpdatesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArchiveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SyncMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomInMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomOutMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenMenuItem2 As System.Windows.Forms.ToolStripMenuItem
End Class
