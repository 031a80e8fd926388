Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MainMenuBar As System.Windows.Forms.MenuStrip
    Friend WithEvents MainFileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MainEditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputTextBox As RichTextBox
    Friend WithEvents PreviewTextBox As RichTextBox
    Friend WithEvents EditorContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As Button
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents ImportMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As ToolStripMenuItem
    Friend WithEvents HelpMenuItem As ToolStripMenuItem
    Friend WithEvents HelpSeparator As ToolStripSeparator
    Friend WithEvents AboutMenuItem As ToolStripMenuItem
    Friend WithEvents ExitMenuItem As ToolStripMenuItem
    Friend WithEvents ExitSeparator As ToolStripSeparator
    Friend WithEvents UndoMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsSeparator As ToolStripSeparator
    Friend WithEvents InfoPanel As Panel
    Friend WithEvents InfoTitleLabel As Label
    Friend WithEvents StatusLabel As Label
    Friend WithEvents InfoBrowseButton As Button
    Friend WithEvents ToolbarPanel As Panel
    Friend WithEvents ToolbarFirstRadioButton As RadioButton
    Friend WithEvents ToolbarSecondRadioButton As RadioButton
    Friend WithEvents ToolbarFooterPanel As Panel
    Friend WithEvents ToolbarSaveButton As Button
    Friend WithEvents ReloadButton As Button
    Friend WithEvents ToolbarContentPanel As Panel
    Friend WithEvents ToolbarHintLabel As Label
    Friend WithEvents MainStatusStrip As StatusStrip
    Friend WithEvents PositionStatusLabel As ToolStripStatusLabel
    Friend WithEvents _languageStatusLabel As ToolStripStatusLabel
End Class
