Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Drawing.Printing


Partial Public Class MainForm
    Inherits Form

    '------------------------------------
    'define the default global variables
    '------------------------------------
    Public SourceLines() As String
    ''' <summary>
    ''' These arrays are declared without bounds, so each one is Nothing until it is assigned, and
    ''' indexing it or reading its Length before then throws. Because they are Public, any code
    ''' holding a reference to the form can replace them.
    ''' </summary>
    Public TargetLines() As String
    Public SourceTokens() As String
    Public TargetTokens() As String

    ''' <summary>
    ''' The current file's location is kept across calls, together with the append flag and the open
    ''' stream below.
    ''' </summary>
    Private _filePath As String
    Private _fileName As String
    Private _isAppendMode As Boolean
    ''' <summary>
    ''' The stream is held as a field, so a file opened through it stays open until something closes
    ''' or disposes it.
    ''' </summary>
    Private _fileStream As FileStream

    ''' <summary>
    ''' Declaring a control WithEvents lets methods bind to its events through Handles clauses.
    ''' Assigning a new object to the field moves those handlers to that object.
    ''' </summary>
    Friend WithEvents _modeStatusLabel As ToolStripStatusLabel
    Friend WithEvents _linesStatusLabel As ToolStripStatusLabel
    Friend WithEvents _tempTextBox As RichTextBox
    Friend WithEvents _aboutSeparator As ToolStripSeparator
    Friend WithEvents _activateMenuItem As ToolStripMenuItem
    Friend WithEvents _feedbackPanel As Panel
    Friend WithEvents _feedbackHintLabel As Label
    Friend WithEvents _feedbackContentPanel As Panel
    Friend WithEvents _feedbackCloseButton As Button
    Friend WithEvents _feedbackButton As Button
    Friend WithEvents _feedbackSubmitPanel As Panel
    Friend WithEvents _feedbackTitleLabel As Label
    Friend WithEvents _exitPanel As Panel
    Friend WithEvents _exitHintLabel As Label
    Friend WithEvents _exitConfirmPanel As Panel
    Friend WithEvents _exitCancelButton As Button
    Friend WithEvents _exitButton As Button
    Friend WithEvents _exitInfoPanel As Panel
    Friend WithEvents _exitMessageLabel As Label
    Friend WithEvents _openAsButton As Button
    Friend WithEvents _resetPanel As Panel
    Friend WithEvents _targetCheckBox As CheckBox
    Friend WithEvents _sourceCheckBox As CheckBox
    Friend WithEvents _checkBoxPanel As Panel
    Friend WithEvents _firstActionButton As Button
    Friend WithEvents _secondActionButton As Button
    Friend WithEvents _actionPanel As Panel
    Friend WithEvents _actionHintLabel As Label
    Friend WithEvents _browserPanel As Panel
    Friend WithEvents _wordRadioButton As RadioButton
    Friend WithEvents _wordPanel As Panel
    Friend WithEvents _wordButton As Button
    Friend WithEvents _wordCloseButton As Button
    Friend WithEvents _wordInfoPanel As Panel
    Friend WithEvents _wordInfoLabel As Label
    Friend WithEvents _browserRadioButton As RadioButton
    Friend WithEvents _browserInfoPanel As Panel
    Friend WithEvents _wordStatusLabel As ToolStripStatusLabel
    Friend WithEvents _layoutTable1 As TableLayoutPanel
    Friend WithEvents _bottomPanel As Panel
    Friend WithEvents _bottomLayoutPanel As TableLayoutPanel
    Friend WithEvents _buttonLayoutPanel As TableLayoutPanel
    Friend WithEvents _footerLayoutPanel As TableLayoutPanel
    ''' <summary>
    ''' This array is not declared WithEvents, so its buttons cannot use Handles clauses. Any
    ''' handlers for them must be attached with AddHandler.
    ''' </summary>
    Private _buttons() As Button
    Private _components As System.ComponentModel.IContainer
    Friend WithEvents _iconList As ImageList
    Friend WithEvents _saveDialog As SaveFileDialog
    Friend WithEvents _openDialog As OpenFileDialog
    Friend WithEvents _refreshTimer As Timer
    Friend WithEvents _feedbackTimer As Timer
    Friend WithEvents _autoSaveTimer As Timer
    Friend WithEvents _printDialog As PrintDialog
    ''' <summary>
    ''' Declaring the print document WithEvents lets the form handle its page events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents _printDocument As PrintDocument
    Friend WithEvents _helpProvider As HelpProvider
    Friend WithEvents _fontDialog As FontDialog

    Private _engine As ConversionEngine

    ''' <summary>
    ''' With Declare Auto, the runtime chooses the ANSI or Unicode entry point and marshals the
    ''' string to match. The call sets the caption of the window with the given handle and returns
    ''' False when it fails.
    ''' </summary>
    Private Declare Auto Function SetWindowText Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal lpString As String) As Boolean
End Class
