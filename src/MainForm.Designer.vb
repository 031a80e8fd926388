Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents MainMenuBar As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InputTextBox As RichTextBox
    Friend WithEvents OutputTextBox As RichTextBox
    Friend WithEvents EditorContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents ImportMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As ToolStripMenuItem
    Friend WithEvents HelpMenuItem As ToolStripMenuItem
    Friend WithEvents HelpSeparator As ToolStripSeparator
    Friend WithEvents FileMenu As ToolStripMenuItem
    Friend WithEvents OpenMenuItem As ToolStripMenuItem
    Friend WithEvents OpenSeparator As ToolStripSeparator
    Friend WithEvents SaveMenuItem As ToolStripMenuItem
    Friend WithEvents ExitSeparator As ToolStripSeparator
    Friend WithEvents InfoPanel As Panel
    Friend WithEvents InfoTitleLabel As Label
    Friend WithEvents StatusLabel As Label
    Friend WithEvents InfoBrowseButton As Button
    Friend WithEvents OpenPanel As Panel
    Friend WithEvents ReplaceRadioButton As RadioButton
    Friend WithEvents AppendRadioButton As RadioButton
    Friend WithEvents OpenFooterPanel As Panel
    Friend WithEvents OpenCloseButton As Button
    Friend WithEvents OpenOkButton As Button
    Friend WithEvents OpenContentPanel As Panel
    Friend WithEvents OpenHintLabel As Label
    Friend WithEvents MainStatusStrip As StatusStrip
    Friend WithEvents PositionStatusLabel As ToolStripStatusLabel
    Friend WithEvents _languageStatusLabel As ToolStripStatusLabel
End Class
