Partial Public Class MainForm
  Inherits Form

  ''' <summary>
  ''' Assigning a WithEvents field moves any Handles-clause handlers onto the new control, so
  ''' replacing one of these controls keeps its event wiring.
  ''' </summary>
  Friend WithEvents StatusLabelOne As ToolStripStatusLabel
  Friend WithEvents StatusLabelTwo As ToolStripStatusLabel
  Friend WithEvents StatusLabelThree As ToolStripStatusLabel
  Friend WithEvents LogTextBox As RichTextBox
  Friend WithEvents AboutMenuItem As ToolStripMenuItem
  Friend WithEvents MenuSeparator As ToolStripSeparator
  Friend WithEvents AccountMenuItem As ToolStripMenuItem
  Friend WithEvents TopPanel As Panel
  Friend WithEvents TitleLabel As Label
  Friend WithEvents HeaderPanel As Panel
  Friend WithEvents OkButton As Button
  ''' <summary>
  ''' Shadows hides the inherited Form.CancelButton property, so CancelButton here means this Button
  ''' field. The Escape key still uses the base property, which has to be set through
  ''' MyBase.CancelButton.
  ''' </summary>
  Friend Shadows WithEvents CancelButton As Button
  Friend WithEvents ContentPanel As Panel
  Friend WithEvents NoteLabel As Label
  Friend WithEvents LeftPanel As Panel
  Friend WithEvents HintLabel As Label
  Friend WithEvents RightPanel As Panel
  Friend WithEvents ApplyButton As Button
  Friend WithEvents ResetButton As Button
  Friend WithEvents FooterPanel As Panel
  Friend WithEvents FooterLabel As Label
  Friend WithEvents ActionButton As Button
  Friend WithEvents PrintButton As Button
  Friend WithEvents SidePanel As Panel
  Friend WithEvents EnableCheckBox As CheckBox
  Friend WithEvents ShowCheckBox As CheckBox
  Friend WithEvents InnerPanel As Panel
  Friend WithEvents SaveButton As Button
  Friend WithEvents ExportButton As Button
  Friend WithEvents DividerPanel As Panel
  Friend WithEvents ErrorLabel As Label
  Friend WithEvents GroupPanel As Panel
  Friend WithEvents FirstRadioButton As RadioButton
  Friend WithEvents RadioPanel As Panel
  Friend WithEvents BrowseButton As Button
  Friend WithEvents ClearButton As Button
  Friend WithEvents ButtonPanel As Panel
  Friend WithEvents CaptionLabel As Label
  Friend WithEvents SecondRadioButton As RadioButton
  Friend WithEvents OptionsPanel As Panel
  Friend WithEvents StatusLabelFour As ToolStripStatusLabel
  Friend WithEvents StatusPanel As Panel
  Friend WithEvents ExitMenuItem As ToolStripMenuItem
End Class
