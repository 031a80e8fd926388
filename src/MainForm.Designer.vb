Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents _mainSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents _mainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents _editMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _undoMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _copyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _cutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _editSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _selectAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _helpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _helpOnlineMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _mangalTextBox As RichTextBox
    Friend WithEvents _krutiTextBox As RichTextBox
    Friend WithEvents _contextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _startConversionButton As System.Windows.Forms.Button
    Friend WithEvents _openFileButton As Button
    Friend WithEvents _contextCutMenuItem As ToolStripMenuItem
    Friend WithEvents _contextCopyMenuItem As ToolStripMenuItem
    Friend WithEvents _contextPasteMenuItem As ToolStripMenuItem
    Friend WithEvents _contextSelectAllMenuItem As ToolStripMenuItem
    Friend WithEvents _contextSeparator As ToolStripSeparator
    Friend WithEvents _fileMenu As ToolStripMenuItem
    Friend WithEvents _openMenuItem As ToolStripMenuItem
    Friend WithEvents _fileSeparator1 As ToolStripSeparator
    Friend WithEvents _saveMenuItem As ToolStripMenuItem
    Friend WithEvents _fileSeparator2 As ToolStripSeparator
    Friend WithEvents _exitMenuItem As ToolStripMenuItem
    Friend WithEvents _topPanel As Panel
    Friend WithEvents _statusHintLabel As Label
    Friend WithEvents _sourceHintLabel As Label
    Friend WithEvents _editButton As Button
    Friend WithEvents _openPanel As Panel
    Friend WithEvents _clearRadioButton As RadioButton
    Friend WithEvents _appendRadioButton As RadioButton
    Friend WithEvents _optionsPanel As Panel
    Friend WithEvents _cancelButton As Button
    Friend WithEvents _appendFileButton As Button
    Friend WithEvents _appendPanel As Panel
    Friend WithEvents _targetHintLabel As Label
    Friend WithEvents _statusBar As StatusStrip
    Friend WithEvents _statusLabel As ToolStripStatusLabel
    Friend WithEvents _languageStatusLabel As ToolStripStatusLabel
End Class
