Imports System.ComponentModel
Imports App.Resources


Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ListContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreeContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkerOne = New System.ComponentModel.BackgroundWorker()
        Me.WorkerTwo = New System.ComponentModel.BackgroundWorker()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.LayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.FilesStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FilteredEmailsLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.EmailsPanel = New System.Windows.Forms.Panel()
        Me.NavigationTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ClearEmailsButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.FilterButton = New System.Windows.Forms.Button()
        Me.SavePanel = New System.Windows.Forms.Panel()
        Me.HideSaveButton = New System.Windows.Forms.Button()
        Me.CancelSaveButton = New System.Windows.Forms.Button()
        Me.SaveEmailsButton = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TdvRadio = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.CsvRadio = New System.Windows.Forms.RadioButton()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListPanel = New System.Windows.Forms.Panel()
        Me.MainSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.MainTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.FilesPanel = New System.Windows.Forms.Panel()
        Me.SecondTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.AddFolderButton = New System.Windows.Forms.Button()
        Me.AddFilesButton = New System.Windows.Forms.Button()
        Me.ActionButton = New System.Windows.Forms.Button()
        Me.ClearSelectedFilesButton = New System.Windows.Forms.Button()
        Me.ClearFilesButton = New System.Windows.Forms.Button()
        Me.ProcessingPanel = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ProcessStatusLabel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ItemListView = New System.Windows.Forms.ListView()
        Me.NameColumn = New System.Windows.Forms.ColumnHeader()
        Me.SizeColumn = New System.Windows.Forms.ColumnHeader()
        Me.DateColumn = New System.Windows.Forms.ColumnHeader()
        Me.PreviewListView = New System.Windows.Forms.ListView()
        Me.TypeColumn = New System.Windows.Forms.ColumnHeader()
        Me.PathColumn = New System.Windows.Forms.ColumnHeader()
        Me.OwnerColumn = New System.Windows.Forms.ColumnHeader()
        Me.AttributeColumn = New System.Windows.Forms.ColumnHeader()
        Me.ModifiedColumn = New System.Windows.Forms.ColumnHeader()
        Me.AccessColumn = New System.Windows.Forms.ColumnHeader()
        Me.SecurityColumn = New System.Windows.Forms.ColumnHeader()
        Me.FlagColumn = New System.Windows.Forms.ColumnHeader()
        Me.CommentColumnHeader = New System.Windows.Forms.ColumnHeader()
        Me.EmailsTextBox = New System.Windows.Forms.RichTextBox()
        Me.ButtonLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ScanWorker = New System.ComponentModel.BackgroundWorker()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ListContextMenu.SuspendLayout()
        Me.TreeContextMenu.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.LayoutPanel.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.EmailsPanel.SuspendLayout()
        Me.NavigationTableLayout.SuspendLayout()
        Me.SavePanel.SuspendLayout()
        Me.ButtonPanel.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.ListPanel.SuspendLayout()
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        Me.MainTableLayout.SuspendLayout()
        Me.FilesPanel.SuspendLayout()
        Me.SecondTableLayout.SuspendLayout()
        Me.ProcessingPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Multiselect = True
        Me.OpenFileDialog.Title = StringTable.GetText161()
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 3000
        '
        'ListContextMenu
        '
        Me.ListContextMenu.Font = New System.Drawing.Font(StringTable.GetText162(), 9.0!)
        Me.ListContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.OpenMenuItem, Me.SaveMenuItem})
        Me.ListContextMenu.Name = StringTable.GetText163()
        Me.ListContextMenu.ShowImageMargin = False
        Me.ListContextMenu.Size = New System.Drawing.Size(150, 70)
        '
        'FileMenuItem
        '
        Me.FileMenuItem.Name = StringTable.GetText164()
        Me.FileMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.FileMenuItem.Text = StringTable.GetText165()
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.Name = StringTable.GetText166()
        Me.OpenMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.OpenMenuItem.Text = StringTable.GetText167()
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.Name = StringTable.GetText168()
        Me.SaveMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SaveMenuItem.Text = StringTable.GetText169()
        '
        'TreeContextMenu
        '
        Me.TreeContextMenu.Font = New System.Drawing.Font(StringTable.GetText162(), 8.25!)
        Me.TreeContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteMenuItem, Me.RenameMenuItem, Me.CopyMenuItem, Me.PasteMenuItem, Me.SelectAllMenuItem, Me.ExitMenuItem})
        Me.TreeContextMenu.Name = StringTable.GetText163()
        Me.TreeContextMenu.ShowImageMargin = False
        Me.TreeContextMenu.Size = New System.Drawing.Size(147, 136)
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = StringTable.GetText170()
        Me.DeleteMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.DeleteMenuItem.Text = StringTable.GetText165()
        '
        'RenameMenuItem
        '
        Me.RenameMenuItem.Name = StringTable.GetText171()
        Me.RenameMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.RenameMenuItem.Text = StringTable.GetText167()
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Name = StringTable.GetText172()
        Me.CopyMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.CopyMenuItem.Text = StringTable.GetText173()
        '
        'PasteMenuItem
        '
        Me.PasteMenuItem.Name = StringTable.GetText174()
        Me.PasteMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PasteMenuItem.Text = StringTable.GetText175()
        '
        'SelectAllMenuItem
        '
        Me.SelectAllMenuItem.Name = StringTable.GetText176()
        Me.SelectAllMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SelectAllMenuItem.Text = StringTable.GetText169()
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = StringTable.GetText177()
        Me.ExitMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitMenuItem.Text = StringTable.GetText178()
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.LayoutPanel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(1, 1)
        Me.MainPanel.Name = StringTable.GetText179()
        Me.MainPanel.Size = New System.Drawing.Size(892, 641)
        Me.MainPanel.TabIndex = 116
        '
        'LayoutPanel
        '
        Me.LayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.LayoutPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.LayoutPanel.ColumnCount = 1
        Me.LayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel.Controls.Add(Me.StatusStrip, 0, 4)
        Me.LayoutPanel.Controls.Add(Me.EmailsPanel, 0, 3)
        Me.LayoutPanel.Controls.Add(Me.ButtonPanel, 0, 1)
        Me.LayoutPanel.Controls.Add(Me.MainMenu, 0, 0)
        Me.LayoutPanel.Controls.Add(Me.ListPanel, 0, 2)
        Me.LayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.LayoutPanel.Name = StringTable.GetText180()
        Me.LayoutPanel.RowCount = 5
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.LayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.LayoutPanel.Size = New System.Drawing.Size(892, 641)
        Me.LayoutPanel.TabIndex = 115
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilesStatusLabel, Me.StatusLabel6, Me.FilteredEmailsLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(1, 620)
        Me.StatusStrip.Name = StringTable.GetText181()
        Me.StatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip.Size = New System.Drawing.Size(890, 20)
        Me.StatusStrip.SizingGrip = False
        Me.StatusStrip.TabIndex = 119
        Me.StatusStrip.Text = StringTable.GetText181()
        '
        'FilesStatusLabel
        '
        Me.FilesStatusLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.FilesStatusLabel.Font = New System.Drawing.Font(StringTable.GetText182(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesStatusLabel.Name = StringTable.GetText183()
        Me.FilesStatusLabel.Size = New System.Drawing.Size(4, 15)
        Me.FilesStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusLabel6
        '
        Me.StatusLabel6.AutoSize = False
        Me.StatusLabel6.Font = New System.Drawing.Font(StringTable.GetText182(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel6.Name = StringTable.GetText184()
        Me.StatusLabel6.Size = New System.Drawing.Size(50, 15)
        Me.StatusLabel6.Text = StringTable.GetText185()
        Me.StatusLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FilteredEmailsLabel
        '
        Me.FilteredEmailsLabel.AutoSize = False
        Me.FilteredEmailsLabel.Font = New System.Drawing.Font(StringTable.GetText182(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilteredEmailsLabel.Name = StringTable.GetText186()
        Me.FilteredEmailsLabel.Size = New System.Drawing.Size(100, 15)
        Me.FilteredEmailsLabel.Text = StringTable.GetText187()
        Me.FilteredEmailsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmailsPanel
        '
        Me.EmailsPanel.Controls.Add(Me.NavigationTableLayout)
        Me.EmailsPanel.Controls.Add(Me.SavePanel)
        Me.EmailsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmailsPanel.Location = New System.Drawing.Point(4, 562)
        Me.EmailsPanel.Name = StringTable.GetText188()
        Me.EmailsPanel.Size = New System.Drawing.Size(884, 54)
        Me.EmailsPanel.TabIndex = 118
        '
        'NavigationTableLayout
        '
        Me.NavigationTableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.NavigationTableLayout.ColumnCount = 4
        Me.NavigationTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.NavigationTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.NavigationTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.NavigationTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.NavigationTableLayout.Controls.Add(Me.ClearEmailsButton, 0, 0)
        Me.NavigationTableLayout.Controls.Add(Me.SaveButton, 0, 0)
        Me.NavigationTableLayout.Controls.Add(Me.SettingsButton, 0, 0)
        Me.NavigationTableLayout.Controls.Add(Me.FilterButton, 0, 0)
        Me.NavigationTableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationTableLayout.Location = New System.Drawing.Point(0, 0)
        Me.NavigationTableLayout.Name = StringTable.GetText189()
        Me.NavigationTableLayout.RowCount = 1
        Me.NavigationTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.NavigationTableLayout.Size = New System.Drawing.Size(884, 54)
        Me.NavigationTableLayout.TabIndex = 112
        '
        'ClearEmailsButton
        '
        Me.ClearEmailsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClearEmailsButton.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearEmailsButton.ForeColor = System.Drawing.Color.Indigo
        Me.ClearEmailsButton.Image = CType(resources.GetObject(StringTable.GetText190()), System.Drawing.Image)
        Me.ClearEmailsButton.Location = New System.Drawing.Point(444, 4)
        Me.ClearEmailsButton.Name = StringTable.GetText191()
        Me.ClearEmailsButton.Size = New System.Drawing.Size(213, 46)
        Me.ClearEmailsButton.TabIndex = 16
        Me.ClearEmailsButton.Text = StringTable.GetText150()
        Me.ClearEmailsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ClearEmailsButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.AutoEllipsis = True
        Me.SaveButton.BackColor = System.Drawing.SystemColors.Control
        Me.SaveButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SaveButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SaveButton.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.SaveButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SaveButton.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.ForeColor = System.Drawing.Color.Indigo
        Me.SaveButton.Image = CType(resources.GetObject(StringTable.GetText192()), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(664, 4)
        Me.SaveButton.Name = StringTable.GetText193()
        Me.SaveButton.Size = New System.Drawing.Size(216, 46)
        Me.SaveButton.TabIndex = 13
        Me.SaveButton.Tag = StringTable.GetText36()
        Me.SaveButton.Text = StringTable.GetText194()
        Me.SaveButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.SaveButton.UseMnemonic = False
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'SettingsButton
        '
        Me.SettingsButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SettingsButton.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsButton.ForeColor = System.Drawing.Color.Indigo
        Me.SettingsButton.Image = CType(resources.GetObject(StringTable.GetText195()), System.Drawing.Image)
        Me.SettingsButton.Location = New System.Drawing.Point(4, 4)
        Me.SettingsButton.Name = StringTable.GetText196()
        Me.SettingsButton.Size = New System.Drawing.Size(213, 46)
        Me.SettingsButton.TabIndex = 12
        Me.SettingsButton.Text = StringTable.GetText197()
        Me.SettingsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.SettingsButton.UseVisualStyleBackColor = True
        '
        'FilterButton
        '
        Me.FilterButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilterButton.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilterButton.ForeColor = System.Drawing.Color.Indigo
        Me.FilterButton.Image = CType(resources.GetObject(StringTable.GetText198()), System.Drawing.Image)
        Me.FilterButton.Location = New System.Drawing.Point(224, 4)
        Me.FilterButton.Name = StringTable.GetText199()
        Me.FilterButton.Size = New System.Drawing.Size(213, 46)
        Me.FilterButton.TabIndex = 10
        Me.FilterButton.Text = StringTable.GetText200()
        Me.FilterButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.FilterButton.UseVisualStyleBackColor = True
        '
        'SavePanel
        '
        Me.SavePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SavePanel.Controls.Add(Me.HideSaveButton)
        Me.SavePanel.Controls.Add(Me.CancelSaveButton)
        Me.SavePanel.Controls.Add(Me.SaveEmailsButton)
        Me.SavePanel.Controls.Add(Me.Label9)
        Me.SavePanel.Controls.Add(Me.TdvRadio)
        Me.SavePanel.Controls.Add(Me.Panel14)
        Me.SavePanel.Controls.Add(Me.CsvRadio)
        Me.SavePanel.Controls.Add(Me.Panel15)
        Me.SavePanel.Controls.Add(Me.Panel16)
        Me.SavePanel.Controls.Add(Me.Panel17)
        Me.SavePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavePanel.Location = New System.Drawing.Point(0, 0)
        Me.SavePanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.SavePanel.Name = StringTable.GetText201()
        Me.SavePanel.Size = New System.Drawing.Size(884, 54)
        Me.SavePanel.TabIndex = 112
        Me.SavePanel.Visible = False
        '
        'HideSaveButton
        '
        Me.HideSaveButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideSaveButton.Image = CType(resources.GetObject(StringTable.GetText202()), System.Drawing.Image)
        Me.HideSaveButton.Location = New System.Drawing.Point(497, 7)
        Me.HideSaveButton.Name = StringTable.GetText203()
        Me.HideSaveButton.Size = New System.Drawing.Size(42, 43)
        Me.HideSaveButton.TabIndex = 79
        Me.HideSaveButton.UseVisualStyleBackColor = True
        '
        'CancelSaveButton
        '
        Me.CancelSaveButton.Font = New System.Drawing.Font(StringTable.GetText29(), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelSaveButton.ForeColor = System.Drawing.Color.DarkRed
        Me.CancelSaveButton.Location = New System.Drawing.Point(374, 30)
        Me.CancelSaveButton.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CancelSaveButton.Name = StringTable.GetText204()
        Me.CancelSaveButton.Size = New System.Drawing.Size(119, 21)
        Me.CancelSaveButton.TabIndex = 73
        Me.CancelSaveButton.Text = StringTable.GetText205()
        Me.CancelSaveButton.UseVisualStyleBackColor = True
        '
        'SaveEmailsButton
        '
        Me.SaveEmailsButton.Font = New System.Drawing.Font(StringTable.GetText29(), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveEmailsButton.ForeColor = System.Drawing.Color.DarkRed
        Me.SaveEmailsButton.Location = New System.Drawing.Point(374, 8)
        Me.SaveEmailsButton.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.SaveEmailsButton.Name = StringTable.GetText206()
        Me.SaveEmailsButton.Size = New System.Drawing.Size(119, 21)
        Me.SaveEmailsButton.TabIndex = 73
        Me.SaveEmailsButton.Text = StringTable.GetText207()
        Me.SaveEmailsButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font(StringTable.GetText182(), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.IndianRed
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(0, 6)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = StringTable.GetText208()
        Me.Label9.Size = New System.Drawing.Size(201, 16)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = StringTable.GetText209()
        '
        'TdvRadio
        '
        Me.TdvRadio.AutoSize = True
        Me.TdvRadio.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TdvRadio.Location = New System.Drawing.Point(188, 29)
        Me.TdvRadio.Name = StringTable.GetText210()
        Me.TdvRadio.Size = New System.Drawing.Size(143, 17)
        Me.TdvRadio.TabIndex = 7
        Me.TdvRadio.Text = StringTable.GetText211()
        Me.TdvRadio.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(1, 0)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel14.Name = StringTable.GetText212()
        Me.Panel14.Size = New System.Drawing.Size(882, 1)
        Me.Panel14.TabIndex = 71
        '
        'CsvRadio
        '
        Me.CsvRadio.AutoSize = True
        Me.CsvRadio.Checked = True
        Me.CsvRadio.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CsvRadio.Location = New System.Drawing.Point(4, 28)
        Me.CsvRadio.Name = StringTable.GetText213()
        Me.CsvRadio.Size = New System.Drawing.Size(178, 17)
        Me.CsvRadio.TabIndex = 5
        Me.CsvRadio.TabStop = True
        Me.CsvRadio.Text = StringTable.GetText214()
        Me.CsvRadio.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(1, 53)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel15.Name = StringTable.GetText215()
        Me.Panel15.Size = New System.Drawing.Size(882, 1)
        Me.Panel15.TabIndex = 70
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel16.Location = New System.Drawing.Point(883, 0)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel16.Name = StringTable.GetText216()
        Me.Panel16.Size = New System.Drawing.Size(1, 54)
        Me.Panel16.TabIndex = 66
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel17.Name = StringTable.GetText217()
        Me.Panel17.Size = New System.Drawing.Size(1, 54)
        Me.Panel17.TabIndex = 65
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.Transparent
        Me.ButtonPanel.Controls.Add(Me.StatusLabel)
        Me.ButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPanel.Location = New System.Drawing.Point(1, 24)
        Me.ButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonPanel.Name = StringTable.GetText218()
        Me.ButtonPanel.Size = New System.Drawing.Size(890, 23)
        Me.ButtonPanel.TabIndex = 48
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusLabel.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.SlateGray
        Me.StatusLabel.Location = New System.Drawing.Point(0, 0)
        Me.StatusLabel.Name = StringTable.GetText219()
        Me.StatusLabel.Size = New System.Drawing.Size(890, 23)
        Me.StatusLabel.TabIndex = 72
        Me.StatusLabel.Text = StringTable.GetText220()
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.Color.Transparent
        Me.MainMenu.Font = New System.Drawing.Font(StringTable.GetText162(), 9.0!)
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewMenuItem, Me.OptionsMenuItem, Me.LogMenuItem})
        Me.MainMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenu.Location = New System.Drawing.Point(1, 1)
        Me.MainMenu.Name = StringTable.GetText221()
        Me.MainMenu.Size = New System.Drawing.Size(890, 22)
        Me.MainMenu.TabIndex = 5
        Me.MainMenu.Text = StringTable.GetText222()
        '
        'ViewMenuItem
        '
        Me.ViewMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolsMenuItem, Me.HelpMenuItem, Me.MenuSeparator, Me.AboutMenuItem})
        Me.ViewMenuItem.Name = StringTable.GetText223()
        Me.ViewMenuItem.Size = New System.Drawing.Size(37, 18)
        Me.ViewMenuItem.Text = StringTable.GetText224()
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.Image = CType(resources.GetObject(StringTable.GetText225()), System.Drawing.Image)
        Me.ToolsMenuItem.Name = StringTable.GetText226()
        Me.ToolsMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ToolsMenuItem.Text = StringTable.GetText227()
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Image = CType(resources.GetObject(StringTable.GetText228()), System.Drawing.Image)
        Me.HelpMenuItem.Name = StringTable.GetText229()
        Me.HelpMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.HelpMenuItem.Text = StringTable.GetText230()
        '
        'MenuSeparator
        '
        Me.MenuSeparator.Name = StringTable.GetText231()
        Me.MenuSeparator.Size = New System.Drawing.Size(184, 6)
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Image = CType(resources.GetObject(StringTable.GetText232()), System.Drawing.Image)
        Me.AboutMenuItem.Name = StringTable.GetText233()
        Me.AboutMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AboutMenuItem.Text = StringTable.GetText234()
        '
        'OptionsMenuItem
        '
        Me.OptionsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReportMenuItem})
        Me.OptionsMenuItem.Name = StringTable.GetText235()
        Me.OptionsMenuItem.Size = New System.Drawing.Size(46, 18)
        Me.OptionsMenuItem.Text = StringTable.GetText236()
        '
        'ReportMenuItem
        '
        Me.ReportMenuItem.Image = CType(resources.GetObject(StringTable.GetText237()), System.Drawing.Image)
        Me.ReportMenuItem.Name = StringTable.GetText238()
        Me.ReportMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ReportMenuItem.Text = StringTable.GetText239()
        '
        'LogMenuItem
        '
        Me.LogMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateMenuItem, Me.ExportMenuItem, Me.MenuSeparatorTwo, Me.ImportMenuItem})
        Me.LogMenuItem.Name = StringTable.GetText240()
        Me.LogMenuItem.Size = New System.Drawing.Size(44, 18)
        Me.LogMenuItem.Text = StringTable.GetText241()
        '
        'UpdateMenuItem
        '
        Me.UpdateMenuItem.Image = CType(resources.GetObject(StringTable.GetText242()), System.Drawing.Image)
        Me.UpdateMenuItem.Name = StringTable.GetText243()
        Me.UpdateMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UpdateMenuItem.Text = StringTable.GetText241()
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.Image = CType(resources.GetObject(StringTable.GetText244()), System.Drawing.Image)
        Me.ExportMenuItem.Name = StringTable.GetText245()
        Me.ExportMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExportMenuItem.Text = StringTable.GetText246()
        '
        'MenuSeparatorTwo
        '
        Me.MenuSeparatorTwo.Name = StringTable.GetText247()
        Me.MenuSeparatorTwo.Size = New System.Drawing.Size(149, 6)
        '
        'ImportMenuItem
        '
        Me.ImportMenuItem.Name = StringTable.GetText248()
        Me.ImportMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ImportMenuItem.Text = StringTable.GetText35()
        '
        'ListPanel
        '
        Me.ListPanel.BackColor = System.Drawing.Color.DimGray
        Me.ListPanel.Controls.Add(Me.MainSplitContainer)
        Me.ListPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListPanel.Location = New System.Drawing.Point(4, 51)
        Me.ListPanel.Name = StringTable.GetText249()
        Me.ListPanel.Size = New System.Drawing.Size(884, 504)
        Me.ListPanel.TabIndex = 49
        '
        'MainSplitContainer
        '
        Me.MainSplitContainer.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.MainSplitContainer.Name = StringTable.GetText250()
        Me.MainSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'MainSplitContainer.Panel1
        '
        Me.MainSplitContainer.Panel1.Controls.Add(Me.MainTableLayout)
        '
        'MainSplitContainer.Panel2
        '
        Me.MainSplitContainer.Panel2.Controls.Add(Me.PreviewListView)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.EmailsTextBox)
        Me.MainSplitContainer.Size = New System.Drawing.Size(884, 504)
        Me.MainSplitContainer.SplitterDistance = 245
        Me.MainSplitContainer.TabIndex = 77
        '
        'MainTableLayout
        '
        Me.MainTableLayout.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainTableLayout.ColumnCount = 1
        Me.MainTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.MainTableLayout.Controls.Add(Me.FilesPanel, 0, 1)
        Me.MainTableLayout.Controls.Add(Me.ItemListView, 0, 0)
        Me.MainTableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTableLayout.Location = New System.Drawing.Point(0, 0)
        Me.MainTableLayout.Name = StringTable.GetText14()
        Me.MainTableLayout.RowCount = 2
        Me.MainTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 76.95313!))
        Me.MainTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.04688!))
        Me.MainTableLayout.Size = New System.Drawing.Size(884, 245)
        Me.MainTableLayout.TabIndex = 77
        '
        'FilesPanel
        '
        Me.FilesPanel.Controls.Add(Me.SecondTableLayout)
        Me.FilesPanel.Controls.Add(Me.ProcessingPanel)
        Me.FilesPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilesPanel.Location = New System.Drawing.Point(3, 191)
        Me.FilesPanel.Name = StringTable.GetText251()
        Me.FilesPanel.Size = New System.Drawing.Size(878, 51)
        Me.FilesPanel.TabIndex = 77
        '
        'SecondTableLayout
        '
        Me.SecondTableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.SecondTableLayout.ColumnCount = 5
        Me.SecondTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.33607!))
        Me.SecondTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.56557!))
        Me.SecondTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.54777!))
        Me.SecondTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.59236!))
        Me.SecondTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 252.0!))
        Me.SecondTableLayout.Controls.Add(Me.AddFolderButton, 0, 0)
        Me.SecondTableLayout.Controls.Add(Me.AddFilesButton, 0, 0)
        Me.SecondTableLayout.Controls.Add(Me.ActionButton, 4, 0)
        Me.SecondTableLayout.Controls.Add(Me.ClearSelectedFilesButton, 2, 0)
        Me.SecondTableLayout.Controls.Add(Me.ClearFilesButton, 3, 0)
        Me.SecondTableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondTableLayout.Location = New System.Drawing.Point(0, 0)
        Me.SecondTableLayout.Name = StringTable.GetText252()
        Me.SecondTableLayout.RowCount = 1
        Me.SecondTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SecondTableLayout.Size = New System.Drawing.Size(878, 51)
        Me.SecondTableLayout.TabIndex = 112
        '
        'AddFolderButton
        '
        Me.AddFolderButton.BackColor = System.Drawing.SystemColors.Control
        Me.AddFolderButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddFolderButton.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.AddFolderButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddFolderButton.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFolderButton.ForeColor = System.Drawing.Color.Indigo
        Me.AddFolderButton.Image = CType(resources.GetObject(StringTable.GetText253()), System.Drawing.Image)
        Me.AddFolderButton.Location = New System.Drawing.Point(143, 4)
        Me.AddFolderButton.Name = StringTable.GetText254()
        Me.AddFolderButton.Size = New System.Drawing.Size(140, 43)
        Me.AddFolderButton.TabIndex = 11
        Me.AddFolderButton.Text = StringTable.GetText255()
        Me.AddFolderButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.AddFolderButton.UseVisualStyleBackColor = True
        '
        'AddFilesButton
        '
        Me.AddFilesButton.AutoEllipsis = True
        Me.AddFilesButton.BackColor = System.Drawing.SystemColors.Control
        Me.AddFilesButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.AddFilesButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddFilesButton.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.AddFilesButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddFilesButton.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFilesButton.ForeColor = System.Drawing.Color.Indigo
        Me.AddFilesButton.Image = CType(resources.GetObject(StringTable.GetText256()), System.Drawing.Image)
        Me.AddFilesButton.Location = New System.Drawing.Point(4, 4)
        Me.AddFilesButton.Name = StringTable.GetText257()
        Me.AddFilesButton.Size = New System.Drawing.Size(132, 43)
        Me.AddFilesButton.TabIndex = 10
        Me.AddFilesButton.Tag = StringTable.GetText36()
        Me.AddFilesButton.Text = StringTable.GetText161()
        Me.AddFilesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.AddFilesButton.UseMnemonic = False
        Me.AddFilesButton.UseVisualStyleBackColor = True
        '
        'ActionButton
        '
        Me.ActionButton.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ActionButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.ActionButton.Font = New System.Drawing.Font(StringTable.GetText162(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ActionButton.Image = CType(resources.GetObject(StringTable.GetText258()), System.Drawing.Image)
        Me.ActionButton.Location = New System.Drawing.Point(624, 2)
        Me.ActionButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ActionButton.Name = StringTable.GetText259()
        Me.ActionButton.Size = New System.Drawing.Size(252, 47)
        Me.ActionButton.TabIndex = 1
        Me.ActionButton.Text = StringTable.GetText260()
        Me.ActionButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ActionButton.UseMnemonic = False
        Me.ActionButton.UseVisualStyleBackColor = False
        '
        'ClearSelectedFilesButton
        '
        Me.ClearSelectedFilesButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClearSelectedFilesButton.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearSelectedFilesButton.ForeColor = System.Drawing.Color.Indigo
        Me.ClearSelectedFilesButton.Image = CType(resources.GetObject(StringTable.GetText261()), System.Drawing.Image)
        Me.ClearSelectedFilesButton.Location = New System.Drawing.Point(290, 4)
        Me.ClearSelectedFilesButton.Name = StringTable.GetText262()
        Me.ClearSelectedFilesButton.Size = New System.Drawing.Size(164, 43)
        Me.ClearSelectedFilesButton.TabIndex = 14
        Me.ClearSelectedFilesButton.Text = StringTable.GetText200()
        Me.ClearSelectedFilesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ClearSelectedFilesButton.UseVisualStyleBackColor = True
        '
        'ClearFilesButton
        '
        Me.ClearFilesButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClearFilesButton.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearFilesButton.ForeColor = System.Drawing.Color.Indigo
        Me.ClearFilesButton.Image = CType(resources.GetObject(StringTable.GetText263()), System.Drawing.Image)
        Me.ClearFilesButton.Location = New System.Drawing.Point(461, 4)
        Me.ClearFilesButton.Name = StringTable.GetText264()
        Me.ClearFilesButton.Size = New System.Drawing.Size(158, 43)
        Me.ClearFilesButton.TabIndex = 14
        Me.ClearFilesButton.Text = StringTable.GetText265()
        Me.ClearFilesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ClearFilesButton.UseVisualStyleBackColor = True
        '
        'ProcessingPanel
        '
        Me.ProcessingPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ProcessingPanel.Controls.Add(Me.Panel10)
        Me.ProcessingPanel.Controls.Add(Me.Button4)
        Me.ProcessingPanel.Controls.Add(Me.Panel68)
        Me.ProcessingPanel.Controls.Add(Me.Panel69)
        Me.ProcessingPanel.Controls.Add(Me.Panel70)
        Me.ProcessingPanel.Controls.Add(Me.Panel71)
        Me.ProcessingPanel.Controls.Add(Me.Label8)
        Me.ProcessingPanel.Controls.Add(Me.ProcessStatusLabel)
        Me.ProcessingPanel.Controls.Add(Me.Label7)
        Me.ProcessingPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProcessingPanel.Location = New System.Drawing.Point(0, 0)
        Me.ProcessingPanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ProcessingPanel.Name = StringTable.GetText266()
        Me.ProcessingPanel.Size = New System.Drawing.Size(878, 51)
        Me.ProcessingPanel.TabIndex = 112
        Me.ProcessingPanel.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkGray
        Me.Panel10.Location = New System.Drawing.Point(219, 6)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel10.Name = StringTable.GetText267()
        Me.Panel10.Size = New System.Drawing.Size(1, 32)
        Me.Panel10.TabIndex = 72
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font(StringTable.GetText29(), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.DarkRed
        Me.Button4.Location = New System.Drawing.Point(120, 5)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Button4.Name = StringTable.GetText268()
        Me.Button4.Size = New System.Drawing.Size(87, 33)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = StringTable.GetText269()
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel68.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel68.Location = New System.Drawing.Point(1, 0)
        Me.Panel68.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel68.Name = StringTable.GetText270()
        Me.Panel68.Size = New System.Drawing.Size(876, 1)
        Me.Panel68.TabIndex = 71
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel69.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel69.Location = New System.Drawing.Point(1, 50)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel69.Name = StringTable.GetText271()
        Me.Panel69.Size = New System.Drawing.Size(876, 1)
        Me.Panel69.TabIndex = 70
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel70.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel70.Location = New System.Drawing.Point(877, 0)
        Me.Panel70.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel70.Name = StringTable.GetText272()
        Me.Panel70.Size = New System.Drawing.Size(1, 51)
        Me.Panel70.TabIndex = 66
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel71.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel71.Location = New System.Drawing.Point(0, 0)
        Me.Panel71.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel71.Name = StringTable.GetText273()
        Me.Panel71.Size = New System.Drawing.Size(1, 51)
        Me.Panel71.TabIndex = 65
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font(StringTable.GetText182(), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.IndianRed
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(4, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = StringTable.GetText274()
        Me.Label8.Size = New System.Drawing.Size(133, 16)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = StringTable.GetText275()
        '
        'ProcessStatusLabel
        '
        Me.ProcessStatusLabel.AutoSize = True
        Me.ProcessStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProcessStatusLabel.Font = New System.Drawing.Font(StringTable.GetText182(), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessStatusLabel.ForeColor = System.Drawing.Color.IndianRed
        Me.ProcessStatusLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ProcessStatusLabel.Location = New System.Drawing.Point(237, 10)
        Me.ProcessStatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ProcessStatusLabel.Name = StringTable.GetText276()
        Me.ProcessStatusLabel.Size = New System.Drawing.Size(84, 14)
        Me.ProcessStatusLabel.TabIndex = 23
        Me.ProcessStatusLabel.Text = StringTable.GetText94()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font(StringTable.GetText182(), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.IndianRed
        Me.Label7.Image = CType(resources.GetObject(StringTable.GetText277()), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(1, 22)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = StringTable.GetText278()
        Me.Label7.Size = New System.Drawing.Size(115, 16)
        Me.Label7.TabIndex = 23
        '
        'ItemListView
        '
        Me.ItemListView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.SizeColumn, Me.DateColumn})
        Me.ItemListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemListView.Font = New System.Drawing.Font(StringTable.GetText162(), 9.0!)
        Me.ItemListView.FullRowSelect = True
        Me.ItemListView.GridLines = True
        Me.ItemListView.HideSelection = False
        Me.ItemListView.Location = New System.Drawing.Point(0, 0)
        Me.ItemListView.Margin = New System.Windows.Forms.Padding(0)
        Me.ItemListView.Name = StringTable.GetText279()
        Me.ItemListView.Size = New System.Drawing.Size(884, 188)
        Me.ItemListView.TabIndex = 76
        Me.ItemListView.UseCompatibleStateImageBehavior = False
        Me.ItemListView.View = System.Windows.Forms.View.Details
        '
        'NameColumn
        '
        Me.NameColumn.Text = StringTable.GetText280()
        Me.NameColumn.Width = 250
        '
        'SizeColumn
        '
        Me.SizeColumn.Text = StringTable.GetText281()
        Me.SizeColumn.Width = 275
        '
        'DateColumn
        '
        Me.DateColumn.Text = StringTable.GetText282()
        Me.DateColumn.Width = 202
        '
        'PreviewListView
        '
        Me.PreviewListView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PreviewListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.TypeColumn, Me.PathColumn, Me.OwnerColumn, Me.AttributeColumn, Me.ModifiedColumn, Me.AccessColumn, Me.SecurityColumn, Me.FlagColumn, Me.CommentColumnHeader})
        Me.PreviewListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewListView.Font = New System.Drawing.Font(StringTable.GetText162(), 9.0!)
        Me.PreviewListView.FullRowSelect = True
        Me.PreviewListView.GridLines = True
        Me.PreviewListView.HideSelection = False
        Me.PreviewListView.Location = New System.Drawing.Point(0, 0)
        Me.PreviewListView.Margin = New System.Windows.Forms.Padding(0)
        Me.PreviewListView.Name = StringTable.GetText283()
        Me.PreviewListView.Size = New System.Drawing.Size(884, 255)
        Me.PreviewListView.TabIndex = 76
        Me.PreviewListView.UseCompatibleStateImageBehavior = False
        Me.PreviewListView.View = System.Windows.Forms.View.Details
        '
        'TypeColumn
        '
        Me.TypeColumn.Text = StringTable.GetText280()
        Me.TypeColumn.Width = 156
        '
        'PathColumn
        '
        Me.PathColumn.Text = StringTable.GetText284()
        Me.PathColumn.Width = 75
        '
        'OwnerColumn
        '
        Me.OwnerColumn.Text = StringTable.GetText285()
        Me.OwnerColumn.Width = 97
        '
        'AttributeColumn
        '
        Me.AttributeColumn.Text = StringTable.GetText286()
        Me.AttributeColumn.Width = 85
        '
        'ModifiedColumn
        '
        Me.ModifiedColumn.Text = StringTable.GetText287()
        Me.ModifiedColumn.Width = 99
        '
        'AccessColumn
        '
        Me.AccessColumn.Text = StringTable.GetText288()
        Me.AccessColumn.Width = 64
        '
        'SecurityColumn
        '
        Me.SecurityColumn.Text = StringTable.GetText289()
        Me.SecurityColumn.Width = 87
        '
        'FlagColumn
        '
        Me.FlagColumn.Text = StringTable.GetText290()
        Me.FlagColumn.Width = 89
        '
        'CommentColumnHeader
        '
        Me.CommentColumnHeader.Text = StringTable.GetText291()
        Me.CommentColumnHeader.Width = 98
        '
        'EmailsTextBox
        '
        Me.EmailsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EmailsTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EmailsTextBox.Location = New System.Drawing.Point(0, 0)
        Me.EmailsTextBox.Name = StringTable.GetText292()
        Me.EmailsTextBox.Size = New System.Drawing.Size(884, 255)
        Me.EmailsTextBox.TabIndex = 112
        Me.EmailsTextBox.Text = StringTable.GetText36()
        '
        'ButtonLayoutPanel
        '
        Me.ButtonLayoutPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.ButtonLayoutPanel.ColumnCount = 1
        Me.ButtonLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ButtonLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.ButtonLayoutPanel.Name = StringTable.GetText293()
        Me.ButtonLayoutPanel.RowCount = 3
        Me.ButtonLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayoutPanel.Size = New System.Drawing.Size(200, 100)
        Me.ButtonLayoutPanel.TabIndex = 0
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(894, 643)
        Me.Controls.Add(Me.MainPanel)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font(StringTable.GetText29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(StringTable.GetText294()), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximizeBox = False
        Me.Name = StringTable.GetText295()
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetText296()
        Me.ListContextMenu.ResumeLayout(False)
        Me.TreeContextMenu.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.LayoutPanel.ResumeLayout(False)
        Me.LayoutPanel.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.EmailsPanel.ResumeLayout(False)
        Me.NavigationTableLayout.ResumeLayout(False)
        Me.SavePanel.ResumeLayout(False)
        Me.SavePanel.PerformLayout()
        Me.ButtonPanel.ResumeLayout(False)
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.ListPanel.ResumeLayout(False)
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.ResumeLayout(False)
        Me.MainTableLayout.ResumeLayout(False)
        Me.FilesPanel.ResumeLayout(False)
        Me.SecondTableLayout.ResumeLayout(False)
        Me.ProcessingPanel.ResumeLayout(False)
        Me.ProcessingPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
