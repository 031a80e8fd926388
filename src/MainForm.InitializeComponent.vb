Option Explicit On
Imports Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.EditorContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.InputTextBox = New System.Windows.Forms.RichTextBox()
        Me.ConvertButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.OutputTextBox = New System.Windows.Forms.RichTextBox()
        Me.BufferTextBox = New System.Windows.Forms.RichTextBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me._components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me._components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me._components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me._components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.MainMenuBar = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ConvertMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.InfoTitleLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.InfoBrowseButton = New System.Windows.Forms.Button()
        Me.OpenPanel = New System.Windows.Forms.Panel()
        Me.ReplaceRadioButton = New System.Windows.Forms.RadioButton()
        Me.AppendRadioButton = New System.Windows.Forms.RadioButton()
        Me.OpenFooterPanel = New System.Windows.Forms.Panel()
        Me.OpenCloseButton = New System.Windows.Forms.Button()
        Me.OpenOkButton = New System.Windows.Forms.Button()
        Me.OpenContentPanel = New System.Windows.Forms.Panel()
        Me.OpenHintLabel = New System.Windows.Forms.Label()
        Me.MainStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.PositionStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelOne = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelTwo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelFour = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelThree = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AboutPanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.AboutCloseButton = New System.Windows.Forms.Button()
        Me.AccountInfoButton = New System.Windows.Forms.Button()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.LoadingPanel = New System.Windows.Forms.Panel()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.RightPanel = New System.Windows.Forms.Panel()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.ClearPanel = New System.Windows.Forms.Panel()
        Me.ClearOutputCheckBox = New System.Windows.Forms.CheckBox()
        Me.ClearInputCheckBox = New System.Windows.Forms.CheckBox()
        Me.InnerPanel = New System.Windows.Forms.Panel()
        Me.ClearCloseButton = New System.Windows.Forms.Button()
        Me.ClearOkButton = New System.Windows.Forms.Button()
        Me.DividerPanel = New System.Windows.Forms.Panel()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.ExportPanel = New System.Windows.Forms.Panel()
        Me.RtfRadioButton = New System.Windows.Forms.RadioButton()
        Me.RadioPanel = New System.Windows.Forms.Panel()
        Me.ExportCloseButton = New System.Windows.Forms.Button()
        Me.ExportOkButton = New System.Windows.Forms.Button()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.HtmlRadioButton = New System.Windows.Forms.RadioButton()
        Me.MenuPanel = New System.Windows.Forms.Panel()
        Me.StatusPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.WaitPanel = New System.Windows.Forms.Panel()
        Me.WaitLabel = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EditorContextMenu.SuspendLayout()
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.MainMenuBar.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.OpenPanel.SuspendLayout()
        Me.MainStatusStrip.SuspendLayout()
        Me.AboutPanel.SuspendLayout()
        Me.LoadingPanel.SuspendLayout()
        Me.ClearPanel.SuspendLayout()
        Me.ExportPanel.SuspendLayout()
        Me.MenuPanel.SuspendLayout()
        Me.StatusPanel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.WaitPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'EditorContextMenu
        '
        Me.EditorContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportMenuItem, Me.ImportMenuItem, Me.SettingsMenuItem, Me.HelpSeparator, Me.HelpMenuItem})
        Me.EditorContextMenu.Name = StringPool.PooledString145()
        Me.EditorContextMenu.Size = New System.Drawing.Size(123, 98)
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.Name = StringPool.PooledString146()
        Me.ExportMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ExportMenuItem.Text = StringPool.PooledString147()
        '
        'ImportMenuItem
        '
        Me.ImportMenuItem.Name = StringPool.PooledString148()
        Me.ImportMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ImportMenuItem.Text = StringPool.PooledString149()
        '
        'SettingsMenuItem
        '
        Me.SettingsMenuItem.Name = StringPool.PooledString150()
        Me.SettingsMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SettingsMenuItem.Text = StringPool.PooledString151()
        '
        'HelpSeparator
        '
        Me.HelpSeparator.Name = StringPool.PooledString152()
        Me.HelpSeparator.Size = New System.Drawing.Size(119, 6)
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Name = StringPool.PooledString153()
        Me.HelpMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.HelpMenuItem.Text = StringPool.PooledString154()
        '
        'MainSplitContainer
        '
        Me.MainSplitContainer.BackColor = System.Drawing.SystemColors.Control
        Me.MainSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplitContainer.IsSplitterFixed = True
        Me.MainSplitContainer.Location = New System.Drawing.Point(3, 43)
        Me.MainSplitContainer.Name = StringPool.PooledString155()
        '
        'MainSplitContainer.Panel1
        '
        Me.MainSplitContainer.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.MainSplitContainer.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.MainSplitContainer.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'MainSplitContainer.Panel2
        '
        Me.MainSplitContainer.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainSplitContainer.Panel2.Controls.Add(Me.TableLayoutPanel4)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.BufferTextBox)
        Me.MainSplitContainer.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainSplitContainer.Size = New System.Drawing.Size(869, 584)
        Me.MainSplitContainer.SplitterDistance = 423
        Me.MainSplitContainer.SplitterWidth = 5
        Me.MainSplitContainer.TabIndex = 4
        Me.MainSplitContainer.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.InputTextBox, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ConvertButton, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = StringPool.PooledString156()
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(423, 584)
        Me.TableLayoutPanel3.TabIndex = 32
        '
        'InputTextBox
        '
        Me.InputTextBox.BackColor = System.Drawing.Color.White
        Me.InputTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputTextBox.ContextMenuStrip = Me.EditorContextMenu
        Me.InputTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputTextBox.Font = New System.Drawing.Font(StringPool.PooledString157(), 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox.Location = New System.Drawing.Point(3, 3)
        Me.InputTextBox.Name = StringPool.PooledString158()
        Me.InputTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.InputTextBox.Size = New System.Drawing.Size(417, 543)
        Me.InputTextBox.TabIndex = 0
        Me.InputTextBox.Text = StringPool.PooledString36()
        '
        'ConvertButton
        '
        Me.ConvertButton.AutoSize = True
        Me.ConvertButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConvertButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ConvertButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ConvertButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.ConvertButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConvertButton.ForeColor = System.Drawing.Color.Navy
        Me.ConvertButton.Location = New System.Drawing.Point(3, 552)
        Me.ConvertButton.Name = StringPool.PooledString160()
        Me.ConvertButton.Size = New System.Drawing.Size(417, 29)
        Me.ConvertButton.TabIndex = 31
        Me.ConvertButton.TabStop = False
        Me.ConvertButton.Text = StringPool.PooledString161()
        Me.ConvertButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.SaveButton, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.OutputTextBox, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = StringPool.PooledString162()
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(441, 584)
        Me.TableLayoutPanel4.TabIndex = 32
        '
        'SaveButton
        '
        Me.SaveButton.AutoSize = True
        Me.SaveButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SaveButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SaveButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.SaveButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.SaveButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.Color.Maroon
        Me.SaveButton.Location = New System.Drawing.Point(3, 552)
        Me.SaveButton.Name = StringPool.PooledString163()
        Me.SaveButton.Size = New System.Drawing.Size(435, 29)
        Me.SaveButton.TabIndex = 31
        Me.SaveButton.Text = StringPool.PooledString164()
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'OutputTextBox
        '
        Me.OutputTextBox.BackColor = System.Drawing.Color.White
        Me.OutputTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutputTextBox.ContextMenuStrip = Me.EditorContextMenu
        Me.OutputTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OutputTextBox.Font = New System.Drawing.Font(StringPool.PooledString157(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTextBox.Location = New System.Drawing.Point(3, 3)
        Me.OutputTextBox.Name = StringPool.PooledString165()
        Me.OutputTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.OutputTextBox.Size = New System.Drawing.Size(435, 543)
        Me.OutputTextBox.TabIndex = 0
        Me.OutputTextBox.Text = StringPool.PooledString36()
        '
        'BufferTextBox
        '
        Me.BufferTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BufferTextBox.Location = New System.Drawing.Point(136, 39)
        Me.BufferTextBox.Name = StringPool.PooledString166()
        Me.BufferTextBox.Size = New System.Drawing.Size(228, 131)
        Me.BufferTextBox.TabIndex = 34
        Me.BufferTextBox.Text = StringPool.PooledString36()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject(StringPool.PooledString167()), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(1, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(2, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(3, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(4, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(5, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(6, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(7, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(8, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(9, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(10, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(11, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(12, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(13, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(14, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(15, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(16, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(17, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(18, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(19, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(20, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(21, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(22, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(23, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(24, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(25, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(26, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(27, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(28, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(29, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(30, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(31, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(32, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(33, StringPool.PooledString36())
        Me.ImageList1.Images.SetKeyName(34, StringPool.PooledString36())
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 7500
        '
        'Timer2
        '
        Me.Timer2.Interval = 10000
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1000
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = StringPool.PooledString168()
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font(StringPool.PooledString157(), 8.25!)
        Me.FontDialog1.ShowApply = True
        '
        'MainMenuBar
        '
        Me.MainMenuBar.BackColor = System.Drawing.SystemColors.Control
        Me.MainMenuBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainMenuBar.Font = New System.Drawing.Font(StringPool.PooledString169(), 9.0!)
        Me.MainMenuBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MainMenuBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.HelpMenu})
        Me.MainMenuBar.Location = New System.Drawing.Point(0, 0)
        Me.MainMenuBar.Name = StringPool.PooledString170()
        Me.MainMenuBar.Size = New System.Drawing.Size(420, 28)
        Me.MainMenuBar.TabIndex = 26
        Me.MainMenuBar.Text = StringPool.PooledString170()
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenMenuItem, Me.OpenSeparator, Me.ConvertMenu, Me.SaveMenuItem, Me.ExitSeparator, Me.ExitMenuItem})
        Me.FileMenu.Image = Images.FileImage
        Me.FileMenu.Name = StringPool.PooledString171()
        Me.FileMenu.Size = New System.Drawing.Size(53, 24)
        Me.FileMenu.Text = StringPool.PooledString172()
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.Image = Images.OpenImage
        Me.OpenMenuItem.Name = StringPool.PooledString173()
        Me.OpenMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.OpenMenuItem.Text = StringPool.PooledString174()
        '
        'OpenSeparator
        '
        Me.OpenSeparator.Name = StringPool.PooledString175()
        Me.OpenSeparator.Size = New System.Drawing.Size(232, 6)
        '
        'ConvertMenu
        '
        Me.ConvertMenu.Name = StringPool.PooledString176()
        Me.ConvertMenu.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ConvertMenu.Size = New System.Drawing.Size(235, 22)
        Me.ConvertMenu.Text = StringPool.PooledString177()
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.Image = Images.SaveImage
        Me.SaveMenuItem.Name = StringPool.PooledString178()
        Me.SaveMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SaveMenuItem.Text = StringPool.PooledString179()
        '
        'ExitSeparator
        '
        Me.ExitSeparator.Name = StringPool.PooledString180()
        Me.ExitSeparator.Size = New System.Drawing.Size(232, 6)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Image = Images.ExitImage
        Me.ExitMenuItem.Name = StringPool.PooledString181()
        Me.ExitMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ExitMenuItem.Text = StringPool.PooledString182()
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoMenuItem, Me.CopyMenuItem, Me.CutMenuItem, Me.PasteMenuItem, Me.EditSeparator, Me.SelectAllMenuItem})
        Me.EditMenu.Image = Images.EditImage
        Me.EditMenu.Name = StringPool.PooledString183()
        Me.EditMenu.Size = New System.Drawing.Size(55, 24)
        Me.EditMenu.Text = StringPool.PooledString184()
        '
        'UndoMenuItem
        '
        Me.UndoMenuItem.Image = Images.UndoImage
        Me.UndoMenuItem.Name = StringPool.PooledString185()
        Me.UndoMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.UndoMenuItem.Text = StringPool.PooledString186()
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Image = Images.CopyImage
        Me.CopyMenuItem.Name = StringPool.PooledString187()
        Me.CopyMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CopyMenuItem.Text = StringPool.PooledString188()
        '
        'CutMenuItem
        '
        Me.CutMenuItem.Image = Images.CutImage
        Me.CutMenuItem.Name = StringPool.PooledString189()
        Me.CutMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CutMenuItem.Text = StringPool.PooledString190()
        '
        'PasteMenuItem
        '
        Me.PasteMenuItem.Image = Images.PasteImage
        Me.PasteMenuItem.Name = StringPool.PooledString191()
        Me.PasteMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PasteMenuItem.Text = StringPool.PooledString192()
        '
        'EditSeparator
        '
        Me.EditSeparator.Name = StringPool.PooledString193()
        Me.EditSeparator.Size = New System.Drawing.Size(161, 6)
        '
        'SelectAllMenuItem
        '
        Me.SelectAllMenuItem.Image = Images.SelectAllImage
        Me.SelectAllMenuItem.Name = StringPool.PooledString194()
        Me.SelectAllMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SelectAllMenuItem.Text = StringPool.PooledString195()
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMenuItem, Me.MenuSeparator, Me.OptionsMenuItem, Me.AccountMenuItem})
        Me.HelpMenu.Image = Images.ToolsImage
        Me.HelpMenu.Name = StringPool.PooledString196()
        Me.HelpMenu.Size = New System.Drawing.Size(60, 24)
        Me.HelpMenu.Text = StringPool.PooledString197()
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Name = StringPool.PooledString198()
        Me.AboutMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.AboutMenuItem.Text = StringPool.PooledString35()
        '
        'MenuSeparator
        '
        Me.MenuSeparator.Name = StringPool.PooledString199()
        Me.MenuSeparator.Size = New System.Drawing.Size(151, 6)
        '
        'OptionsMenuItem
        '
        Me.OptionsMenuItem.Image = Images.OptionImage
        Me.OptionsMenuItem.Name = StringPool.PooledString200()
        Me.OptionsMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.OptionsMenuItem.Text = StringPool.PooledString201()
        '
        'AccountMenuItem
        '
        Me.AccountMenuItem.Name = StringPool.PooledString202()
        Me.AccountMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.AccountMenuItem.Text = StringPool.PooledString203()
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.White
        Me.InfoPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InfoPanel.Controls.Add(Me.InfoTitleLabel)
        Me.InfoPanel.Controls.Add(Me.StatusLabel)
        Me.InfoPanel.Controls.Add(Me.InfoBrowseButton)
        Me.InfoPanel.Location = New System.Drawing.Point(333, 377)
        Me.InfoPanel.Name = StringPool.PooledString6()
        Me.InfoPanel.Size = New System.Drawing.Size(171, 104)
        Me.InfoPanel.TabIndex = 30
        Me.InfoPanel.Visible = False
        '
        'InfoTitleLabel
        '
        Me.InfoTitleLabel.Font = New System.Drawing.Font(StringPool.PooledString157(), 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoTitleLabel.Location = New System.Drawing.Point(1, 4)
        Me.InfoTitleLabel.Name = StringPool.PooledString204()
        Me.InfoTitleLabel.Size = New System.Drawing.Size(167, 32)
        Me.InfoTitleLabel.TabIndex = 30
        Me.InfoTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusLabel
        '
        Me.StatusLabel.Image = Images.ZoomImage
        Me.StatusLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatusLabel.Location = New System.Drawing.Point(17, 38)
        Me.StatusLabel.Name = StringPool.PooledString205()
        Me.StatusLabel.Size = New System.Drawing.Size(138, 24)
        Me.StatusLabel.TabIndex = 29
        '
        'InfoBrowseButton
        '
        Me.InfoBrowseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBrowseButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBrowseButton.ForeColor = System.Drawing.Color.Navy
        Me.InfoBrowseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.InfoBrowseButton.Location = New System.Drawing.Point(17, 65)
        Me.InfoBrowseButton.Name = StringPool.PooledString206()
        Me.InfoBrowseButton.Size = New System.Drawing.Size(134, 29)
        Me.InfoBrowseButton.TabIndex = 27
        Me.InfoBrowseButton.Text = StringPool.PooledString207()
        Me.InfoBrowseButton.UseVisualStyleBackColor = True
        '
        'OpenPanel
        '
        Me.OpenPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OpenPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OpenPanel.Controls.Add(Me.ReplaceRadioButton)
        Me.OpenPanel.Controls.Add(Me.AppendRadioButton)
        Me.OpenPanel.Controls.Add(Me.OpenFooterPanel)
        Me.OpenPanel.Controls.Add(Me.OpenCloseButton)
        Me.OpenPanel.Controls.Add(Me.OpenOkButton)
        Me.OpenPanel.Controls.Add(Me.OpenContentPanel)
        Me.OpenPanel.Controls.Add(Me.OpenHintLabel)
        Me.OpenPanel.Location = New System.Drawing.Point(271, 353)
        Me.OpenPanel.Name = StringPool.PooledString208()
        Me.OpenPanel.Size = New System.Drawing.Size(295, 153)
        Me.OpenPanel.TabIndex = 46
        Me.OpenPanel.Visible = False
        '
        'ReplaceRadioButton
        '
        Me.ReplaceRadioButton.AutoSize = True
        Me.ReplaceRadioButton.Checked = True
        Me.ReplaceRadioButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceRadioButton.ForeColor = System.Drawing.Color.Indigo
        Me.ReplaceRadioButton.Location = New System.Drawing.Point(32, 82)
        Me.ReplaceRadioButton.Name = StringPool.PooledString209()
        Me.ReplaceRadioButton.Size = New System.Drawing.Size(138, 22)
        Me.ReplaceRadioButton.TabIndex = 33
        Me.ReplaceRadioButton.TabStop = True
        Me.ReplaceRadioButton.Text = StringPool.PooledString210()
        Me.ReplaceRadioButton.UseVisualStyleBackColor = True
        '
        'AppendRadioButton
        '
        Me.AppendRadioButton.AutoSize = True
        Me.AppendRadioButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppendRadioButton.ForeColor = System.Drawing.Color.Indigo
        Me.AppendRadioButton.Location = New System.Drawing.Point(32, 53)
        Me.AppendRadioButton.Name = StringPool.PooledString211()
        Me.AppendRadioButton.Size = New System.Drawing.Size(98, 22)
        Me.AppendRadioButton.TabIndex = 32
        Me.AppendRadioButton.Text = StringPool.PooledString212()
        Me.AppendRadioButton.UseVisualStyleBackColor = True
        '
        'OpenFooterPanel
        '
        Me.OpenFooterPanel.BackColor = System.Drawing.Color.Lavender
        Me.OpenFooterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OpenFooterPanel.Location = New System.Drawing.Point(26, 113)
        Me.OpenFooterPanel.Name = StringPool.PooledString213()
        Me.OpenFooterPanel.Size = New System.Drawing.Size(247, 1)
        Me.OpenFooterPanel.TabIndex = 31
        '
        'OpenCloseButton
        '
        Me.OpenCloseButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenCloseButton.ForeColor = System.Drawing.Color.Maroon
        Me.OpenCloseButton.Location = New System.Drawing.Point(145, 123)
        Me.OpenCloseButton.Name = StringPool.PooledString215()
        Me.OpenCloseButton.Size = New System.Drawing.Size(50, 22)
        Me.OpenCloseButton.TabIndex = 30
        Me.OpenCloseButton.Text = StringPool.PooledString216()
        Me.OpenCloseButton.UseVisualStyleBackColor = True
        '
        'OpenOkButton
        '
        Me.OpenOkButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenOkButton.ForeColor = System.Drawing.Color.Maroon
        Me.OpenOkButton.Location = New System.Drawing.Point(82, 123)
        Me.OpenOkButton.Name = StringPool.PooledString217()
        Me.OpenOkButton.Size = New System.Drawing.Size(61, 22)
        Me.OpenOkButton.TabIndex = 29
        Me.OpenOkButton.Text = StringPool.PooledString218()
        Me.OpenOkButton.UseVisualStyleBackColor = True
        '
        'OpenContentPanel
        '
        Me.OpenContentPanel.BackColor = System.Drawing.Color.Lavender
        Me.OpenContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OpenContentPanel.Location = New System.Drawing.Point(30, 36)
        Me.OpenContentPanel.Name = StringPool.PooledString219()
        Me.OpenContentPanel.Size = New System.Drawing.Size(247, 1)
        Me.OpenContentPanel.TabIndex = 5
        '
        'OpenHintLabel
        '
        Me.OpenHintLabel.AutoSize = True
        Me.OpenHintLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenHintLabel.ForeColor = System.Drawing.Color.Maroon
        Me.OpenHintLabel.Location = New System.Drawing.Point(29, 7)
        Me.OpenHintLabel.Name = StringPool.PooledString220()
        Me.OpenHintLabel.Size = New System.Drawing.Size(176, 27)
        Me.OpenHintLabel.TabIndex = 4
        Me.OpenHintLabel.Text = StringPool.PooledString221()
        '
        'MainStatusStrip
        '
        Me.MainStatusStrip.AutoSize = False
        Me.MainStatusStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainStatusStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PositionStatusLabel, Me.StatusLabelOne, Me.StatusLabelTwo, Me.StatusLabelFour, Me.StatusLabelThree})
        Me.MainStatusStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainStatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainStatusStrip.Name = StringPool.PooledString222()
        Me.MainStatusStrip.Size = New System.Drawing.Size(869, 22)
        Me.MainStatusStrip.SizingGrip = False
        Me.MainStatusStrip.TabIndex = 47
        Me.MainStatusStrip.Text = StringPool.PooledString222()
        '
        'PositionStatusLabel
        '
        Me.PositionStatusLabel.AutoSize = False
        Me.PositionStatusLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.PositionStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.PositionStatusLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionStatusLabel.Name = StringPool.PooledString223()
        Me.PositionStatusLabel.Size = New System.Drawing.Size(350, 20)
        Me.PositionStatusLabel.Text = StringPool.PooledString224()
        Me.PositionStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabelOne
        '
        Me.StatusLabelOne.AutoSize = False
        Me.StatusLabelOne.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.StatusLabelOne.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StatusLabelOne.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabelOne.Name = StringPool.PooledString225()
        Me.StatusLabelOne.Size = New System.Drawing.Size(112, 20)
        Me.StatusLabelOne.Text = StringPool.PooledString226()
        Me.StatusLabelOne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabelTwo
        '
        Me.StatusLabelTwo.AutoSize = False
        Me.StatusLabelTwo.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.StatusLabelTwo.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StatusLabelTwo.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabelTwo.Name = StringPool.PooledString227()
        Me.StatusLabelTwo.Size = New System.Drawing.Size(112, 20)
        Me.StatusLabelTwo.Text = StringPool.PooledString228()
        Me.StatusLabelTwo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabelFour
        '
        Me.StatusLabelFour.AutoSize = False
        Me.StatusLabelFour.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.StatusLabelFour.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StatusLabelFour.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabelFour.Name = StringPool.PooledString229()
        Me.StatusLabelFour.Size = New System.Drawing.Size(110, 20)
        Me.StatusLabelFour.Text = StringPool.PooledString230()
        Me.StatusLabelFour.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabelThree
        '
        Me.StatusLabelThree.AutoSize = False
        Me.StatusLabelThree.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.StatusLabelThree.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StatusLabelThree.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabelThree.Name = StringPool.PooledString231()
        Me.StatusLabelThree.Size = New System.Drawing.Size(120, 20)
        Me.StatusLabelThree.Text = StringPool.PooledString232()
        Me.StatusLabelThree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AboutPanel
        '
        Me.AboutPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AboutPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AboutPanel.Controls.Add(Me.TitleLabel)
        Me.AboutPanel.Controls.Add(Me.HeaderPanel)
        Me.AboutPanel.Controls.Add(Me.AboutCloseButton)
        Me.AboutPanel.Controls.Add(Me.AccountInfoButton)
        Me.AboutPanel.Controls.Add(Me.ContentPanel)
        Me.AboutPanel.Controls.Add(Me.NoteLabel)
        Me.AboutPanel.Location = New System.Drawing.Point(254, 347)
        Me.AboutPanel.Name = StringPool.PooledString233()
        Me.AboutPanel.Size = New System.Drawing.Size(372, 164)
        Me.AboutPanel.TabIndex = 48
        Me.AboutPanel.Visible = False
        '
        'TitleLabel
        '
        Me.TitleLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.Navy
        Me.TitleLabel.Location = New System.Drawing.Point(29, 46)
        Me.TitleLabel.Name = StringPool.PooledString234()
        Me.TitleLabel.Size = New System.Drawing.Size(284, 70)
        Me.TitleLabel.TabIndex = 32
        Me.TitleLabel.Text = StringPool.PooledString235()
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.Lavender
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Location = New System.Drawing.Point(27, 128)
        Me.HeaderPanel.Name = StringPool.PooledString236()
        Me.HeaderPanel.Size = New System.Drawing.Size(312, 1)
        Me.HeaderPanel.TabIndex = 31
        '
        'AboutCloseButton
        '
        Me.AboutCloseButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutCloseButton.ForeColor = System.Drawing.Color.Maroon
        Me.AboutCloseButton.Location = New System.Drawing.Point(191, 132)
        Me.AboutCloseButton.Name = StringPool.PooledString237()
        Me.AboutCloseButton.Size = New System.Drawing.Size(50, 22)
        Me.AboutCloseButton.TabIndex = 30
        Me.AboutCloseButton.Text = StringPool.PooledString238()
        Me.AboutCloseButton.UseVisualStyleBackColor = True
        '
        'AccountInfoButton
        '
        Me.AccountInfoButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountInfoButton.ForeColor = System.Drawing.Color.Maroon
        Me.AccountInfoButton.Location = New System.Drawing.Point(128, 132)
        Me.AccountInfoButton.Name = StringPool.PooledString239()
        Me.AccountInfoButton.Size = New System.Drawing.Size(61, 22)
        Me.AccountInfoButton.TabIndex = 29
        Me.AccountInfoButton.Text = StringPool.PooledString240()
        Me.AccountInfoButton.UseVisualStyleBackColor = True
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.Lavender
        Me.ContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ContentPanel.Location = New System.Drawing.Point(30, 36)
        Me.ContentPanel.Name = StringPool.PooledString241()
        Me.ContentPanel.Size = New System.Drawing.Size(313, 1)
        Me.ContentPanel.TabIndex = 5
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Navy
        Me.NoteLabel.Location = New System.Drawing.Point(29, 7)
        Me.NoteLabel.Name = StringPool.PooledString242()
        Me.NoteLabel.Size = New System.Drawing.Size(313, 27)
        Me.NoteLabel.TabIndex = 4
        Me.NoteLabel.Text = StringPool.PooledString243()
        '
        'LoadingPanel
        '
        Me.LoadingPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LoadingPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoadingPanel.Controls.Add(Me.HintLabel)
        Me.LoadingPanel.Controls.Add(Me.RightPanel)
        Me.LoadingPanel.Controls.Add(Me.ApplyButton)
        Me.LoadingPanel.Controls.Add(Me.ResetButton)
        Me.LoadingPanel.Controls.Add(Me.FooterPanel)
        Me.LoadingPanel.Controls.Add(Me.FooterLabel)
        Me.LoadingPanel.Location = New System.Drawing.Point(274, 362)
        Me.LoadingPanel.Name = StringPool.PooledString244()
        Me.LoadingPanel.Size = New System.Drawing.Size(289, 135)
        Me.LoadingPanel.TabIndex = 49
        Me.LoadingPanel.Visible = False
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HintLabel.ForeColor = System.Drawing.Color.Indigo
        Me.HintLabel.Location = New System.Drawing.Point(30, 51)
        Me.HintLabel.Name = StringPool.PooledString32()
        Me.HintLabel.Size = New System.Drawing.Size(153, 20)
        Me.HintLabel.TabIndex = 32
        Me.HintLabel.Text = StringPool.PooledString245()
        '
        'RightPanel
        '
        Me.RightPanel.BackColor = System.Drawing.Color.Lavender
        Me.RightPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RightPanel.Location = New System.Drawing.Point(26, 85)
        Me.RightPanel.Name = StringPool.PooledString246()
        Me.RightPanel.Size = New System.Drawing.Size(247, 1)
        Me.RightPanel.TabIndex = 31
        '
        'ApplyButton
        '
        Me.ApplyButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyButton.ForeColor = System.Drawing.Color.Maroon
        Me.ApplyButton.Location = New System.Drawing.Point(145, 95)
        Me.ApplyButton.Name = StringPool.PooledString247()
        Me.ApplyButton.Size = New System.Drawing.Size(50, 22)
        Me.ApplyButton.TabIndex = 30
        Me.ApplyButton.Text = StringPool.PooledString238()
        Me.ApplyButton.UseVisualStyleBackColor = True
        '
        'ResetButton
        '
        Me.ResetButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.ForeColor = System.Drawing.Color.Maroon
        Me.ResetButton.Location = New System.Drawing.Point(82, 95)
        Me.ResetButton.Name = StringPool.PooledString248()
        Me.ResetButton.Size = New System.Drawing.Size(61, 22)
        Me.ResetButton.TabIndex = 29
        Me.ResetButton.Text = StringPool.PooledString240()
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'FooterPanel
        '
        Me.FooterPanel.BackColor = System.Drawing.Color.Lavender
        Me.FooterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FooterPanel.Location = New System.Drawing.Point(30, 36)
        Me.FooterPanel.Name = StringPool.PooledString249()
        Me.FooterPanel.Size = New System.Drawing.Size(247, 1)
        Me.FooterPanel.TabIndex = 5
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.ForeColor = System.Drawing.Color.Navy
        Me.FooterLabel.Location = New System.Drawing.Point(29, 7)
        Me.FooterLabel.Name = StringPool.PooledString250()
        Me.FooterLabel.Size = New System.Drawing.Size(50, 27)
        Me.FooterLabel.TabIndex = 4
        Me.FooterLabel.Text = StringPool.PooledString251()
        '
        'ClearButton
        '
        Me.ClearButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClearButton.Enabled = False
        Me.ClearButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.ForeColor = System.Drawing.Color.Navy
        Me.ClearButton.Location = New System.Drawing.Point(429, 3)
        Me.ClearButton.Name = StringPool.PooledString252()
        Me.ClearButton.Size = New System.Drawing.Size(219, 28)
        Me.ClearButton.TabIndex = 50
        Me.ClearButton.Text = StringPool.PooledString253()
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'ExportButton
        '
        Me.ExportButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExportButton.Enabled = False
        Me.ExportButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.ForeColor = System.Drawing.Color.DarkRed
        Me.ExportButton.Location = New System.Drawing.Point(654, 3)
        Me.ExportButton.Name = StringPool.PooledString254()
        Me.ExportButton.Size = New System.Drawing.Size(212, 28)
        Me.ExportButton.TabIndex = 52
        Me.ExportButton.Text = StringPool.PooledString255()
        Me.ExportButton.UseVisualStyleBackColor = True
        '
        'ClearPanel
        '
        Me.ClearPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClearPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClearPanel.Controls.Add(Me.ClearOutputCheckBox)
        Me.ClearPanel.Controls.Add(Me.ClearInputCheckBox)
        Me.ClearPanel.Controls.Add(Me.InnerPanel)
        Me.ClearPanel.Controls.Add(Me.ClearCloseButton)
        Me.ClearPanel.Controls.Add(Me.ClearOkButton)
        Me.ClearPanel.Controls.Add(Me.DividerPanel)
        Me.ClearPanel.Controls.Add(Me.ErrorLabel)
        Me.ClearPanel.Location = New System.Drawing.Point(274, 433)
        Me.ClearPanel.Name = StringPool.PooledString256()
        Me.ClearPanel.Size = New System.Drawing.Size(289, 145)
        Me.ClearPanel.TabIndex = 54
        Me.ClearPanel.Visible = False
        '
        'ClearOutputCheckBox
        '
        Me.ClearOutputCheckBox.Checked = True
        Me.ClearOutputCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ClearOutputCheckBox.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearOutputCheckBox.ForeColor = System.Drawing.Color.Indigo
        Me.ClearOutputCheckBox.Location = New System.Drawing.Point(31, 73)
        Me.ClearOutputCheckBox.Name = StringPool.PooledString257()
        Me.ClearOutputCheckBox.Size = New System.Drawing.Size(238, 17)
        Me.ClearOutputCheckBox.TabIndex = 34
        Me.ClearOutputCheckBox.Text = StringPool.PooledString258()
        Me.ClearOutputCheckBox.UseVisualStyleBackColor = True
        '
        'ClearInputCheckBox
        '
        Me.ClearInputCheckBox.Checked = True
        Me.ClearInputCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ClearInputCheckBox.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearInputCheckBox.ForeColor = System.Drawing.Color.Indigo
        Me.ClearInputCheckBox.Location = New System.Drawing.Point(31, 49)
        Me.ClearInputCheckBox.Name = StringPool.PooledString259()
        Me.ClearInputCheckBox.Size = New System.Drawing.Size(238, 17)
        Me.ClearInputCheckBox.TabIndex = 33
        Me.ClearInputCheckBox.Text = StringPool.PooledString260()
        Me.ClearInputCheckBox.UseVisualStyleBackColor = True
        '
        'InnerPanel
        '
        Me.InnerPanel.BackColor = System.Drawing.Color.Lavender
        Me.InnerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InnerPanel.Location = New System.Drawing.Point(26, 101)
        Me.InnerPanel.Name = StringPool.PooledString261()
        Me.InnerPanel.Size = New System.Drawing.Size(247, 1)
        Me.InnerPanel.TabIndex = 31
        '
        'ClearCloseButton
        '
        Me.ClearCloseButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearCloseButton.ForeColor = System.Drawing.Color.Maroon
        Me.ClearCloseButton.Location = New System.Drawing.Point(145, 111)
        Me.ClearCloseButton.Name = StringPool.PooledString2()
        Me.ClearCloseButton.Size = New System.Drawing.Size(50, 22)
        Me.ClearCloseButton.TabIndex = 30
        Me.ClearCloseButton.Text = StringPool.PooledString216()
        Me.ClearCloseButton.UseVisualStyleBackColor = True
        '
        'ClearOkButton
        '
        Me.ClearOkButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearOkButton.ForeColor = System.Drawing.Color.Maroon
        Me.ClearOkButton.Location = New System.Drawing.Point(82, 111)
        Me.ClearOkButton.Name = StringPool.PooledString262()
        Me.ClearOkButton.Size = New System.Drawing.Size(61, 22)
        Me.ClearOkButton.TabIndex = 29
        Me.ClearOkButton.Text = StringPool.PooledString263()
        Me.ClearOkButton.UseVisualStyleBackColor = True
        '
        'DividerPanel
        '
        Me.DividerPanel.BackColor = System.Drawing.Color.Lavender
        Me.DividerPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DividerPanel.Location = New System.Drawing.Point(30, 36)
        Me.DividerPanel.Name = StringPool.PooledString264()
        Me.DividerPanel.Size = New System.Drawing.Size(247, 1)
        Me.DividerPanel.TabIndex = 5
        '
        'ErrorLabel
        '
        Me.ErrorLabel.AutoSize = True
        Me.ErrorLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLabel.ForeColor = System.Drawing.Color.Navy
        Me.ErrorLabel.Location = New System.Drawing.Point(29, 7)
        Me.ErrorLabel.Name = StringPool.PooledString265()
        Me.ErrorLabel.Size = New System.Drawing.Size(171, 27)
        Me.ErrorLabel.TabIndex = 4
        Me.ErrorLabel.Text = StringPool.PooledString266()
        '
        'ExportPanel
        '
        Me.ExportPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ExportPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExportPanel.Controls.Add(Me.RtfRadioButton)
        Me.ExportPanel.Controls.Add(Me.RadioPanel)
        Me.ExportPanel.Controls.Add(Me.ExportCloseButton)
        Me.ExportPanel.Controls.Add(Me.ExportOkButton)
        Me.ExportPanel.Controls.Add(Me.ButtonPanel)
        Me.ExportPanel.Controls.Add(Me.CaptionLabel)
        Me.ExportPanel.Controls.Add(Me.HtmlRadioButton)
        Me.ExportPanel.Location = New System.Drawing.Point(274, 389)
        Me.ExportPanel.Name = StringPool.PooledString267()
        Me.ExportPanel.Size = New System.Drawing.Size(289, 147)
        Me.ExportPanel.TabIndex = 55
        Me.ExportPanel.Visible = False
        '
        'RtfRadioButton
        '
        Me.RtfRadioButton.AutoSize = True
        Me.RtfRadioButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtfRadioButton.ForeColor = System.Drawing.Color.Indigo
        Me.RtfRadioButton.Location = New System.Drawing.Point(38, 47)
        Me.RtfRadioButton.Name = StringPool.PooledString268()
        Me.RtfRadioButton.Size = New System.Drawing.Size(113, 22)
        Me.RtfRadioButton.TabIndex = 32
        Me.RtfRadioButton.Text = StringPool.PooledString269()
        Me.RtfRadioButton.UseVisualStyleBackColor = True
        '
        'RadioPanel
        '
        Me.RadioPanel.BackColor = System.Drawing.Color.Lavender
        Me.RadioPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RadioPanel.Location = New System.Drawing.Point(26, 111)
        Me.RadioPanel.Name = StringPool.PooledString270()
        Me.RadioPanel.Size = New System.Drawing.Size(247, 1)
        Me.RadioPanel.TabIndex = 31
        '
        'ExportCloseButton
        '
        Me.ExportCloseButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportCloseButton.ForeColor = System.Drawing.Color.Maroon
        Me.ExportCloseButton.Location = New System.Drawing.Point(145, 115)
        Me.ExportCloseButton.Name = StringPool.PooledString271()
        Me.ExportCloseButton.Size = New System.Drawing.Size(50, 22)
        Me.ExportCloseButton.TabIndex = 30
        Me.ExportCloseButton.Text = StringPool.PooledString216()
        Me.ExportCloseButton.UseVisualStyleBackColor = True
        '
        'ExportOkButton
        '
        Me.ExportOkButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportOkButton.ForeColor = System.Drawing.Color.Maroon
        Me.ExportOkButton.Location = New System.Drawing.Point(82, 115)
        Me.ExportOkButton.Name = StringPool.PooledString272()
        Me.ExportOkButton.Size = New System.Drawing.Size(61, 22)
        Me.ExportOkButton.TabIndex = 29
        Me.ExportOkButton.Text = StringPool.PooledString218()
        Me.ExportOkButton.UseVisualStyleBackColor = True
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.Lavender
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Location = New System.Drawing.Point(30, 36)
        Me.ButtonPanel.Name = StringPool.PooledString273()
        Me.ButtonPanel.Size = New System.Drawing.Size(247, 1)
        Me.ButtonPanel.TabIndex = 5
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.ForeColor = System.Drawing.Color.Navy
        Me.CaptionLabel.Location = New System.Drawing.Point(29, 7)
        Me.CaptionLabel.Name = StringPool.PooledString274()
        Me.CaptionLabel.Size = New System.Drawing.Size(87, 27)
        Me.CaptionLabel.TabIndex = 4
        Me.CaptionLabel.Text = StringPool.PooledString275()
        '
        'HtmlRadioButton
        '
        Me.HtmlRadioButton.AutoSize = True
        Me.HtmlRadioButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HtmlRadioButton.ForeColor = System.Drawing.Color.Indigo
        Me.HtmlRadioButton.Location = New System.Drawing.Point(38, 76)
        Me.HtmlRadioButton.Name = StringPool.PooledString276()
        Me.HtmlRadioButton.Size = New System.Drawing.Size(135, 22)
        Me.HtmlRadioButton.TabIndex = 1
        Me.HtmlRadioButton.Text = StringPool.PooledString277()
        Me.HtmlRadioButton.UseVisualStyleBackColor = True
        '
        'MenuPanel
        '
        Me.MenuPanel.BackColor = System.Drawing.SystemColors.Control
        Me.MenuPanel.Controls.Add(Me.MainMenuBar)
        Me.MenuPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuPanel.Location = New System.Drawing.Point(3, 3)
        Me.MenuPanel.Name = StringPool.PooledString278()
        Me.MenuPanel.Size = New System.Drawing.Size(420, 28)
        Me.MenuPanel.TabIndex = 59
        '
        'StatusPanel
        '
        Me.StatusPanel.BackColor = System.Drawing.Color.Transparent
        Me.StatusPanel.Controls.Add(Me.MainStatusStrip)
        Me.StatusPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusPanel.Location = New System.Drawing.Point(3, 633)
        Me.StatusPanel.Name = StringPool.PooledString279()
        Me.StatusPanel.Size = New System.Drawing.Size(869, 22)
        Me.StatusPanel.TabIndex = 60
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MainSplitContainer, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.StatusPanel, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = StringPool.PooledString1()
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(875, 658)
        Me.TableLayoutPanel1.TabIndex = 61
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = StringPool.PooledString280()
        Me.Panel8.Size = New System.Drawing.Size(869, 34)
        Me.Panel8.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.91827!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.84135!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ExportButton, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ClearButton, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MenuPanel, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = StringPool.PooledString281()
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(869, 34)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'WaitPanel
        '
        Me.WaitPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WaitPanel.Controls.Add(Me.WaitLabel)
        Me.WaitPanel.Controls.Add(Me.Label8)
        Me.WaitPanel.Location = New System.Drawing.Point(331, 305)
        Me.WaitPanel.Name = StringPool.PooledString128()
        Me.WaitPanel.Size = New System.Drawing.Size(212, 48)
        Me.WaitPanel.TabIndex = 83
        Me.WaitPanel.Visible = False
        '
        'WaitLabel
        '
        Me.WaitLabel.AutoSize = True
        Me.WaitLabel.BackColor = System.Drawing.Color.Transparent
        Me.WaitLabel.Font = New System.Drawing.Font(StringPool.PooledString11(), 8.25!)
        Me.WaitLabel.ForeColor = System.Drawing.Color.Black
        Me.WaitLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.WaitLabel.Location = New System.Drawing.Point(50, 17)
        Me.WaitLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.WaitLabel.Name = StringPool.PooledString129()
        Me.WaitLabel.Size = New System.Drawing.Size(79, 13)
        Me.WaitLabel.TabIndex = 60
        Me.WaitLabel.Text = StringPool.PooledString130()
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Image = CType(resources.GetObject(StringPool.PooledString131()), System.Drawing.Image)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(3, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label8.Name = StringPool.PooledString16()
        Me.Label8.Size = New System.Drawing.Size(40, 39)
        Me.Label8.TabIndex = 59
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(875, 658)
        Me.Controls.Add(Me.WaitPanel)
        Me.Controls.Add(Me.LoadingPanel)
        Me.Controls.Add(Me.ClearPanel)
        Me.Controls.Add(Me.InfoPanel)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.AboutPanel)
        Me.Controls.Add(Me.OpenPanel)
        Me.Controls.Add(Me.ExportPanel)
        Me.Font = New System.Drawing.Font(StringPool.PooledString159(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(StringPool.PooledString282()), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MainMenuBar
        Me.Name = StringPool.PooledString283()
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringPool.PooledString284()
        Me.EditorContextMenu.ResumeLayout(False)
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.MainMenuBar.ResumeLayout(False)
        Me.MainMenuBar.PerformLayout()
        Me.InfoPanel.ResumeLayout(False)
        Me.OpenPanel.ResumeLayout(False)
        Me.OpenPanel.PerformLayout()
        Me.MainStatusStrip.ResumeLayout(False)
        Me.MainStatusStrip.PerformLayout()
        Me.AboutPanel.ResumeLayout(False)
        Me.AboutPanel.PerformLayout()
        Me.LoadingPanel.ResumeLayout(False)
        Me.LoadingPanel.PerformLayout()
        Me.ClearPanel.ResumeLayout(False)
        Me.ClearPanel.PerformLayout()
        Me.ExportPanel.ResumeLayout(False)
        Me.ExportPanel.PerformLayout()
        Me.MenuPanel.ResumeLayout(False)
        Me.MenuPanel.PerformLayout()
        Me.StatusPanel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.WaitPanel.ResumeLayout(False)
        Me.WaitPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
