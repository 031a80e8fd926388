Partial Public Class MainForm
  Inherits Form

  ''' <summary>
  ''' StatusLabelThree and StatusLabelFour are rewritten by HandleTextChanged on every change to the
  ''' input box.
  ''' </summary>
  Friend WithEvents StatusLabelOne As ToolStripStatusLabel
  Friend WithEvents StatusLabelTwo As ToolStripStatusLabel
  Friend WithEvents StatusLabelThree As ToolStripStatusLabel
  ''' <summary>
  ''' Scratch box behind the output panel. The append branch of the open panel loads files into it,
  ''' and the HTML export builds its markup in it.
  ''' </summary>
  Friend WithEvents BufferTextBox As RichTextBox
  Friend WithEvents AboutMenuItem As ToolStripMenuItem
  Friend WithEvents MenuSeparator As ToolStripSeparator
  Friend WithEvents AccountMenuItem As ToolStripMenuItem
  Friend WithEvents AboutPanel As Panel
  Friend WithEvents TitleLabel As Label
  Friend WithEvents HeaderPanel As Panel
  Friend WithEvents AboutCloseButton As Button
  Friend WithEvents AccountInfoButton As Button
  Friend WithEvents ContentPanel As Panel
  Friend WithEvents NoteLabel As Label
  ''' <summary>
  ''' Shown by OpenDocument while a file loads. Its height is cut to 38 so that only its top part
  ''' shows, then restored afterwards.
  ''' </summary>
  Friend WithEvents LoadingPanel As Panel
  Friend WithEvents HintLabel As Label
  Friend WithEvents RightPanel As Panel
  Friend WithEvents ApplyButton As Button
  Friend WithEvents ResetButton As Button
  Friend WithEvents FooterPanel As Panel
  Friend WithEvents FooterLabel As Label
  Friend WithEvents ClearButton As Button
  Friend WithEvents ExportButton As Button
  Friend WithEvents ClearPanel As Panel
  ''' <summary>
  ''' Both clear options start checked, so by default the clear panel empties both boxes.
  ''' </summary>
  Friend WithEvents ClearOutputCheckBox As CheckBox
  Friend WithEvents ClearInputCheckBox As CheckBox
  Friend WithEvents InnerPanel As Panel
  Friend WithEvents ClearCloseButton As Button
  Friend WithEvents ClearOkButton As Button
  Friend WithEvents DividerPanel As Panel
  Friend WithEvents ErrorLabel As Label
  Friend WithEvents ExportPanel As Panel
  ''' <summary>
  ''' RtfRadioButton is not checked by default. When neither export option is checked,
  ''' HandlePreviewClick takes its HTML branch.
  ''' </summary>
  Friend WithEvents RtfRadioButton As RadioButton
  Friend WithEvents RadioPanel As Panel
  Friend WithEvents ExportCloseButton As Button
  Friend WithEvents ExportOkButton As Button
  Friend WithEvents ButtonPanel As Panel
  Friend WithEvents CaptionLabel As Label
  Friend WithEvents HtmlRadioButton As RadioButton
  Friend WithEvents MenuPanel As Panel
  Friend WithEvents StatusLabelFour As ToolStripStatusLabel
  Friend WithEvents StatusPanel As Panel
  ''' <summary>
  ''' Handled by HandleExitClick, which ends the program with End, so FormClosing and its
  ''' confirmations do not run for it.
  ''' </summary>
  Friend WithEvents ExitMenuItem As ToolStripMenuItem
End Class
