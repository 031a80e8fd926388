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
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.PreviewTextBox = New System.Windows.Forms.RichTextBox()
        Me.LogTextBox = New System.Windows.Forms.RichTextBox()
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
        Me.ToolbarPanel = New System.Windows.Forms.Panel()
        Me.ToolbarFirstRadioButton = New System.Windows.Forms.RadioButton()
        Me.ToolbarSecondRadioButton = New System.Windows.Forms.RadioButton()
        Me.ToolbarFooterPanel = New System.Windows.Forms.Panel()
        Me.ToolbarSaveButton = New System.Windows.Forms.Button()
        Me.ReloadButton = New System.Windows.Forms.Button()
        Me.ToolbarContentPanel = New System.Windows.Forms.Panel()
        Me.ToolbarHintLabel = New System.Windows.Forms.Label()
        Me.MainStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.PositionStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelOne = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelTwo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelFour = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelThree = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TopPanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.LeftPanel = New System.Windows.Forms.Panel()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.RightPanel = New System.Windows.Forms.Panel()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ActionButton = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowCheckBox = New System.Windows.Forms.CheckBox()
        Me.InnerPanel = New System.Windows.Forms.Panel()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.DividerPanel = New System.Windows.Forms.Panel()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.GroupPanel = New System.Windows.Forms.Panel()
        Me.FirstRadioButton = New System.Windows.Forms.RadioButton()
        Me.RadioPanel = New System.Windows.Forms.Panel()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.SecondRadioButton = New System.Windows.Forms.RadioButton()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.StatusPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.OtpPanel = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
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
        Me.ToolbarPanel.SuspendLayout()
        Me.MainStatusStrip.SuspendLayout()
        Me.TopPanel.SuspendLayout()
        Me.LeftPanel.SuspendLayout()
        Me.SidePanel.SuspendLayout()
        Me.GroupPanel.SuspendLayout()
        Me.OptionsPanel.SuspendLayout()
        Me.StatusPanel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.OtpPanel.SuspendLayout()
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
        Me.MainSplitContainer.Panel2.Controls.Add(Me.LogTextBox)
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
        Me.TableLayoutPanel4.Controls.Add(Me.ConfirmButton, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PreviewTextBox, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = StringPool.PooledString162()
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(441, 584)
        Me.TableLayoutPanel4.TabIndex = 32
        '
        'ConfirmButton
        '
        Me.ConfirmButton.AutoSize = True
        Me.ConfirmButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConfirmButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ConfirmButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ConfirmButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.ConfirmButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.ForeColor = System.Drawing.Color.Maroon
        Me.ConfirmButton.Location = New System.Drawing.Point(3, 552)
        Me.ConfirmButton.Name = StringPool.PooledString163()
        Me.ConfirmButton.Size = New System.Drawing.Size(435, 29)
        Me.ConfirmButton.TabIndex = 31
        Me.ConfirmButton.Text = StringPool.PooledString164()
        Me.ConfirmButton.UseVisualStyleBackColor = True
        '
        'PreviewTextBox
        '
        Me.PreviewTextBox.BackColor = System.Drawing.Color.White
        Me.PreviewTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewTextBox.ContextMenuStrip = Me.EditorContextMenu
        Me.PreviewTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewTextBox.Font = New System.Drawing.Font(StringPool.PooledString157(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewTextBox.Location = New System.Drawing.Point(3, 3)
        Me.PreviewTextBox.Name = StringPool.PooledString165()
        Me.PreviewTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.PreviewTextBox.Size = New System.Drawing.Size(435, 543)
        Me.PreviewTextBox.TabIndex = 0
        Me.PreviewTextBox.Text = StringPool.PooledString36()
        '
        'LogTextBox
        '
        Me.LogTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LogTextBox.Location = New System.Drawing.Point(136, 39)
        Me.LogTextBox.Name = StringPool.PooledString166()
        Me.LogTextBox.Size = New System.Drawing.Size(228, 131)
        Me.LogTextBox.TabIndex = 34
        Me.LogTextBox.Text = StringPool.PooledString36()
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
        Me.FileMenu.Image = CType(Images.FileImage, System.Drawing.Image)
        Me.FileMenu.Name = StringPool.PooledString171()
        Me.FileMenu.Size = New System.Drawing.Size(53, 24)
        Me.FileMenu.Text = StringPool.PooledString172()
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.Image = CType(Images.OpenImage, System.Drawing.Image)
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
        Me.SaveMenuItem.Image = CType(Images.SaveImage, System.Drawing.Image)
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
        Me.ExitMenuItem.Image = CType(Images.ExitImage, System.Drawing.Image)
        Me.ExitMenuItem.Name = StringPool.PooledString181()
        Me.ExitMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ExitMenuItem.Text = StringPool.PooledString182()
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoMenuItem, Me.CopyMenuItem, Me.CutMenuItem, Me.PasteMenuItem, Me.EditSeparator, Me.SelectAllMenuItem})
        Me.EditMenu.Image = CType(Images.EditImage, System.Drawing.Image)
        Me.EditMenu.Name = StringPool.PooledString183()
        Me.EditMenu.Size = New System.Drawing.Size(55, 24)
        Me.EditMenu.Text = StringPool.PooledString184()
        '
        'UndoMenuItem
        '
        Me.UndoMenuItem.Image = CType(Images.UndoImage, System.Drawing.Image)
        Me.UndoMenuItem.Name = StringPool.PooledString185()
        Me.UndoMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.UndoMenuItem.Text = StringPool.PooledString186()
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Image = CType(Images.CopyImage, System.Drawing.Image)
        Me.CopyMenuItem.Name = StringPool.PooledString187()
        Me.CopyMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CopyMenuItem.Text = StringPool.PooledString188()
        '
        'CutMenuItem
        '
        Me.CutMenuItem.Image = CType(Images.CutImage, System.Drawing.Image)
        Me.CutMenuItem.Name = StringPool.PooledString189()
        Me.CutMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CutMenuItem.Text = StringPool.PooledString190()
        '
        'PasteMenuItem
        '
        Me.PasteMenuItem.Image = CType(Images.PasteImage, System.Drawing.Image)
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
        Me.SelectAllMenuItem.Image = CType(Images.SelectAllImage, System.Drawing.Image)
        Me.SelectAllMenuItem.Name = StringPool.PooledString194()
        Me.SelectAllMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SelectAllMenuItem.Text = StringPool.PooledString195()
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMenuItem, Me.MenuSeparator, Me.OptionsMenuItem, Me.AccountMenuItem})
        Me.HelpMenu.Image = CType(Images.ToolsImage, System.Drawing.Image)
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
        Me.OptionsMenuItem.Image = CType(Images.OptionImage, System.Drawing.Image)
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
        Me.StatusLabel.Image = CType(Images.ZoomImage, System.Drawing.Image)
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
        'ToolbarPanel
        '
        Me.ToolbarPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolbarPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolbarPanel.Controls.Add(Me.ToolbarFirstRadioButton)
        Me.ToolbarPanel.Controls.Add(Me.ToolbarSecondRadioButton)
        Me.ToolbarPanel.Controls.Add(Me.ToolbarFooterPanel)
        Me.ToolbarPanel.Controls.Add(Me.ToolbarSaveButton)
        Me.ToolbarPanel.Controls.Add(Me.ReloadButton)
        Me.ToolbarPanel.Controls.Add(Me.ToolbarContentPanel)
        Me.ToolbarPanel.Controls.Add(Me.ToolbarHintLabel)
        Me.ToolbarPanel.Location = New System.Drawing.Point(271, 353)
        Me.ToolbarPanel.Name = StringPool.PooledString208()
        Me.ToolbarPanel.Size = New System.Drawing.Size(295, 153)
        Me.ToolbarPanel.TabIndex = 46
        Me.ToolbarPanel.Visible = False
        '
        'ToolbarFirstRadioButton
        '
        Me.ToolbarFirstRadioButton.AutoSize = True
        Me.ToolbarFirstRadioButton.Checked = True
        Me.ToolbarFirstRadioButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolbarFirstRadioButton.ForeColor = System.Drawing.Color.Indigo
        Me.ToolbarFirstRadioButton.Location = New System.Drawing.Point(32, 82)
        Me.ToolbarFirstRadioButton.Name = StringPool.PooledString209()
        Me.ToolbarFirstRadioButton.Size = New System.Drawing.Size(138, 22)
        Me.ToolbarFirstRadioButton.TabIndex = 33
        Me.ToolbarFirstRadioButton.TabStop = True
        Me.ToolbarFirstRadioButton.Text = StringPool.PooledString210()
        Me.ToolbarFirstRadioButton.UseVisualStyleBackColor = True
        '
        'ToolbarSecondRadioButton
        '
        Me.ToolbarSecondRadioButton.AutoSize = True
        Me.ToolbarSecondRadioButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolbarSecondRadioButton.ForeColor = System.Drawing.Color.Indigo
        Me.ToolbarSecondRadioButton.Location = New System.Drawing.Point(32, 53)
        Me.ToolbarSecondRadioButton.Name = StringPool.PooledString211()
        Me.ToolbarSecondRadioButton.Size = New System.Drawing.Size(98, 22)
        Me.ToolbarSecondRadioButton.TabIndex = 32
        Me.ToolbarSecondRadioButton.Text = StringPool.PooledString212()
        Me.ToolbarSecondRadioButton.UseVisualStyleBackColor = True
        '
        'ToolbarFooterPanel
        '
        Me.ToolbarFooterPanel.BackColor = System.Drawing.Color.Lavender
        Me.ToolbarFooterPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolbarFooterPanel.Location = New System.Drawing.Point(26, 113)
        Me.ToolbarFooterPanel.Name = StringPool.PooledString213()
        Me.ToolbarFooterPanel.Size = New System.Drawing.Size(247, 1)
        Me.ToolbarFooterPanel.TabIndex = 31
        '
        'ToolbarSaveButton
        '
        Me.ToolbarSaveButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolbarSaveButton.ForeColor = System.Drawing.Color.Maroon
        Me.ToolbarSaveButton.Location = New System.Drawing.Point(145, 123)
        Me.ToolbarSaveButton.Name = StringPool.PooledString215()
        Me.ToolbarSaveButton.Size = New System.Drawing.Size(50, 22)
        Me.ToolbarSaveButton.TabIndex = 30
        Me.ToolbarSaveButton.Text = StringPool.PooledString216()
        Me.ToolbarSaveButton.UseVisualStyleBackColor = True
        '
        'ReloadButton
        '
        Me.ReloadButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReloadButton.ForeColor = System.Drawing.Color.Maroon
        Me.ReloadButton.Location = New System.Drawing.Point(82, 123)
        Me.ReloadButton.Name = StringPool.PooledString217()
        Me.ReloadButton.Size = New System.Drawing.Size(61, 22)
        Me.ReloadButton.TabIndex = 29
        Me.ReloadButton.Text = StringPool.PooledString218()
        Me.ReloadButton.UseVisualStyleBackColor = True
        '
        'ToolbarContentPanel
        '
        Me.ToolbarContentPanel.BackColor = System.Drawing.Color.Lavender
        Me.ToolbarContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolbarContentPanel.Location = New System.Drawing.Point(30, 36)
        Me.ToolbarContentPanel.Name = StringPool.PooledString219()
        Me.ToolbarContentPanel.Size = New System.Drawing.Size(247, 1)
        Me.ToolbarContentPanel.TabIndex = 5
        '
        'ToolbarHintLabel
        '
        Me.ToolbarHintLabel.AutoSize = True
        Me.ToolbarHintLabel.Font = New System.Drawing.Font(StringPool.PooledString159(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolbarHintLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ToolbarHintLabel.Location = New System.Drawing.Point(29, 7)
        Me.ToolbarHintLabel.Name = StringPool.PooledString220()
        Me.ToolbarHintLabel.Size = New System.Drawing.Size(176, 27)
        Me.ToolbarHintLabel.TabIndex = 4
        Me.ToolbarHintLabel.Text = StringPool.PooledString221()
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
        'TopPanel
        '
        Me.TopPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TopPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopPanel.Controls.Add(Me.TitleLabel)
        Me.TopPanel.Controls.Add(Me.HeaderPanel)
        Me.TopPanel.Controls.Add(Me.OkButton)
        Me.TopPanel.Controls.Add(Me.CancelButton)
        Me.TopPanel.Controls.Add(Me.ContentPanel)
        Me.TopPanel.Controls.Add(Me.NoteLabel)
        Me.TopPanel.Location = New System.Drawing.Point(254, 347)
        Me.TopPanel.Name = StringPool.PooledString233()
        Me.TopPanel.Size = New System.Drawing.Size(372, 164)
        Me.TopPanel.TabIndex = 48
        Me.TopPanel.Visible = False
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
        'OkButton
        '
        Me.OkButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.ForeColor = System.Drawing.Color.Maroon
        Me.OkButton.Location = New System.Drawing.Point(191, 132)
        Me.OkButton.Name = StringPool.PooledString237()
        Me.OkButton.Size = New System.Drawing.Size(50, 22)
        Me.OkButton.TabIndex = 30
        Me.OkButton.Text = StringPool.PooledString238()
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.Maroon
        Me.CancelButton.Location = New System.Drawing.Point(128, 132)
        Me.CancelButton.Name = StringPool.PooledString239()
        Me.CancelButton.Size = New System.Drawing.Size(61, 22)
        Me.CancelButton.TabIndex = 29
        Me.CancelButton.Text = StringPool.PooledString240()
        Me.CancelButton.UseVisualStyleBackColor = True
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
        'LeftPanel
        '
        Me.LeftPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LeftPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftPanel.Controls.Add(Me.HintLabel)
        Me.LeftPanel.Controls.Add(Me.RightPanel)
        Me.LeftPanel.Controls.Add(Me.ApplyButton)
        Me.LeftPanel.Controls.Add(Me.ResetButton)
        Me.LeftPanel.Controls.Add(Me.FooterPanel)
        Me.LeftPanel.Controls.Add(Me.FooterLabel)
        Me.LeftPanel.Location = New System.Drawing.Point(274, 362)
        Me.LeftPanel.Name = StringPool.PooledString244()
        Me.LeftPanel.Size = New System.Drawing.Size(289, 135)
        Me.LeftPanel.TabIndex = 49
        Me.LeftPanel.Visible = False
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
        'ActionButton
        '
        Me.ActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActionButton.Enabled = False
        Me.ActionButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton.ForeColor = System.Drawing.Color.Navy
        Me.ActionButton.Location = New System.Drawing.Point(429, 3)
        Me.ActionButton.Name = StringPool.PooledString252()
        Me.ActionButton.Size = New System.Drawing.Size(219, 28)
        Me.ActionButton.TabIndex = 50
        Me.ActionButton.Text = StringPool.PooledString253()
        Me.ActionButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintButton.Enabled = False
        Me.PrintButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.ForeColor = System.Drawing.Color.DarkRed
        Me.PrintButton.Location = New System.Drawing.Point(654, 3)
        Me.PrintButton.Name = StringPool.PooledString254()
        Me.PrintButton.Size = New System.Drawing.Size(212, 28)
        Me.PrintButton.TabIndex = 52
        Me.PrintButton.Text = StringPool.PooledString255()
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'SidePanel
        '
        Me.SidePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SidePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SidePanel.Controls.Add(Me.EnableCheckBox)
        Me.SidePanel.Controls.Add(Me.ShowCheckBox)
        Me.SidePanel.Controls.Add(Me.InnerPanel)
        Me.SidePanel.Controls.Add(Me.SaveButton)
        Me.SidePanel.Controls.Add(Me.ExportButton)
        Me.SidePanel.Controls.Add(Me.DividerPanel)
        Me.SidePanel.Controls.Add(Me.ErrorLabel)
        Me.SidePanel.Location = New System.Drawing.Point(274, 433)
        Me.SidePanel.Name = StringPool.PooledString256()
        Me.SidePanel.Size = New System.Drawing.Size(289, 145)
        Me.SidePanel.TabIndex = 54
        Me.SidePanel.Visible = False
        '
        'EnableCheckBox
        '
        Me.EnableCheckBox.Checked = True
        Me.EnableCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableCheckBox.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableCheckBox.ForeColor = System.Drawing.Color.Indigo
        Me.EnableCheckBox.Location = New System.Drawing.Point(31, 73)
        Me.EnableCheckBox.Name = StringPool.PooledString257()
        Me.EnableCheckBox.Size = New System.Drawing.Size(238, 17)
        Me.EnableCheckBox.TabIndex = 34
        Me.EnableCheckBox.Text = StringPool.PooledString258()
        Me.EnableCheckBox.UseVisualStyleBackColor = True
        '
        'ShowCheckBox
        '
        Me.ShowCheckBox.Checked = True
        Me.ShowCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowCheckBox.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowCheckBox.ForeColor = System.Drawing.Color.Indigo
        Me.ShowCheckBox.Location = New System.Drawing.Point(31, 49)
        Me.ShowCheckBox.Name = StringPool.PooledString259()
        Me.ShowCheckBox.Size = New System.Drawing.Size(238, 17)
        Me.ShowCheckBox.TabIndex = 33
        Me.ShowCheckBox.Text = StringPool.PooledString260()
        Me.ShowCheckBox.UseVisualStyleBackColor = True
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
        'SaveButton
        '
        Me.SaveButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.Color.Maroon
        Me.SaveButton.Location = New System.Drawing.Point(145, 111)
        Me.SaveButton.Name = StringPool.PooledString2()
        Me.SaveButton.Size = New System.Drawing.Size(50, 22)
        Me.SaveButton.TabIndex = 30
        Me.SaveButton.Text = StringPool.PooledString216()
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'ExportButton
        '
        Me.ExportButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.ForeColor = System.Drawing.Color.Maroon
        Me.ExportButton.Location = New System.Drawing.Point(82, 111)
        Me.ExportButton.Name = StringPool.PooledString262()
        Me.ExportButton.Size = New System.Drawing.Size(61, 22)
        Me.ExportButton.TabIndex = 29
        Me.ExportButton.Text = StringPool.PooledString263()
        Me.ExportButton.UseVisualStyleBackColor = True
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
        'GroupPanel
        '
        Me.GroupPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GroupPanel.Controls.Add(Me.FirstRadioButton)
        Me.GroupPanel.Controls.Add(Me.RadioPanel)
        Me.GroupPanel.Controls.Add(Me.BrowseButton)
        Me.GroupPanel.Controls.Add(Me.ClearButton)
        Me.GroupPanel.Controls.Add(Me.ButtonPanel)
        Me.GroupPanel.Controls.Add(Me.CaptionLabel)
        Me.GroupPanel.Controls.Add(Me.SecondRadioButton)
        Me.GroupPanel.Location = New System.Drawing.Point(274, 389)
        Me.GroupPanel.Name = StringPool.PooledString267()
        Me.GroupPanel.Size = New System.Drawing.Size(289, 147)
        Me.GroupPanel.TabIndex = 55
        Me.GroupPanel.Visible = False
        '
        'FirstRadioButton
        '
        Me.FirstRadioButton.AutoSize = True
        Me.FirstRadioButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstRadioButton.ForeColor = System.Drawing.Color.Indigo
        Me.FirstRadioButton.Location = New System.Drawing.Point(38, 47)
        Me.FirstRadioButton.Name = StringPool.PooledString268()
        Me.FirstRadioButton.Size = New System.Drawing.Size(113, 22)
        Me.FirstRadioButton.TabIndex = 32
        Me.FirstRadioButton.Text = StringPool.PooledString269()
        Me.FirstRadioButton.UseVisualStyleBackColor = True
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
        'BrowseButton
        '
        Me.BrowseButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.ForeColor = System.Drawing.Color.Maroon
        Me.BrowseButton.Location = New System.Drawing.Point(145, 115)
        Me.BrowseButton.Name = StringPool.PooledString271()
        Me.BrowseButton.Size = New System.Drawing.Size(50, 22)
        Me.BrowseButton.TabIndex = 30
        Me.BrowseButton.Text = StringPool.PooledString216()
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.Font = New System.Drawing.Font(StringPool.PooledString214(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearButton.ForeColor = System.Drawing.Color.Maroon
        Me.ClearButton.Location = New System.Drawing.Point(82, 115)
        Me.ClearButton.Name = StringPool.PooledString272()
        Me.ClearButton.Size = New System.Drawing.Size(61, 22)
        Me.ClearButton.TabIndex = 29
        Me.ClearButton.Text = StringPool.PooledString218()
        Me.ClearButton.UseVisualStyleBackColor = True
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
        'SecondRadioButton
        '
        Me.SecondRadioButton.AutoSize = True
        Me.SecondRadioButton.Font = New System.Drawing.Font(StringPool.PooledString159(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondRadioButton.ForeColor = System.Drawing.Color.Indigo
        Me.SecondRadioButton.Location = New System.Drawing.Point(38, 76)
        Me.SecondRadioButton.Name = StringPool.PooledString276()
        Me.SecondRadioButton.Size = New System.Drawing.Size(135, 22)
        Me.SecondRadioButton.TabIndex = 1
        Me.SecondRadioButton.Text = StringPool.PooledString277()
        Me.SecondRadioButton.UseVisualStyleBackColor = True
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BackColor = System.Drawing.SystemColors.Control
        Me.OptionsPanel.Controls.Add(Me.MainMenuBar)
        Me.OptionsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsPanel.Location = New System.Drawing.Point(3, 3)
        Me.OptionsPanel.Name = StringPool.PooledString278()
        Me.OptionsPanel.Size = New System.Drawing.Size(420, 28)
        Me.OptionsPanel.TabIndex = 59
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
        Me.TableLayoutPanel2.Controls.Add(Me.PrintButton, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ActionButton, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.OptionsPanel, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = StringPool.PooledString281()
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(869, 34)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'OtpPanel
        '
        Me.OtpPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OtpPanel.Controls.Add(Me.Label6)
        Me.OtpPanel.Controls.Add(Me.Label8)
        Me.OtpPanel.Location = New System.Drawing.Point(331, 305)
        Me.OtpPanel.Name = StringPool.PooledString128()
        Me.OtpPanel.Size = New System.Drawing.Size(212, 48)
        Me.OtpPanel.TabIndex = 83
        Me.OtpPanel.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font(StringPool.PooledString11(), 8.25!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(50, 17)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = StringPool.PooledString129()
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = StringPool.PooledString130()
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
        Me.Controls.Add(Me.OtpPanel)
        Me.Controls.Add(Me.LeftPanel)
        Me.Controls.Add(Me.SidePanel)
        Me.Controls.Add(Me.InfoPanel)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.ToolbarPanel)
        Me.Controls.Add(Me.GroupPanel)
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
        Me.ToolbarPanel.ResumeLayout(False)
        Me.ToolbarPanel.PerformLayout()
        Me.MainStatusStrip.ResumeLayout(False)
        Me.MainStatusStrip.PerformLayout()
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        Me.LeftPanel.ResumeLayout(False)
        Me.LeftPanel.PerformLayout()
        Me.SidePanel.ResumeLayout(False)
        Me.SidePanel.PerformLayout()
        Me.GroupPanel.ResumeLayout(False)
        Me.GroupPanel.PerformLayout()
        Me.OptionsPanel.ResumeLayout(False)
        Me.OptionsPanel.PerformLayout()
        Me.StatusPanel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.OtpPanel.ResumeLayout(False)
        Me.OtpPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
