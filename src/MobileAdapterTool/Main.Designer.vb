Namespace MobileAdapterTool
Partial Class Main
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.PathRepositoryEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GroupTemplate = New DevExpress.XtraEditors.GroupControl()
        Me.PathLabelControl = New DevExpress.XtraEditors.LabelControl()
        Me.AssemblyPathEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.miEdit = New DevExpress.XtraBars.BarSubItem()
        Me.miView = New DevExpress.XtraBars.BarSubItem()
        Me.miSQLQuery1 = New DevExpress.XtraBars.BarButtonItem()
        Me.miSQLQuery2 = New DevExpress.XtraBars.BarButtonItem()
        Me.EighthToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.miExit = New DevExpress.XtraBars.BarButtonItem()
        Me.miRunXslt = New DevExpress.XtraBars.BarSubItem()
        Me.miRunXsltUsingTemplate = New DevExpress.XtraBars.BarButtonItem()
        Me.miRunXsltUsingManualFilePath = New DevExpress.XtraBars.BarButtonItem()
        Me.miImportCustomers = New DevExpress.XtraBars.BarButtonItem()
        Me.miHelp = New DevExpress.XtraBars.BarSubItem()
        Me.miAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.NinthToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.StatusItem = New DevExpress.XtraBars.BarStaticItem()
        Me.SixthToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.SeventhToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.MainBar = New DevExpress.XtraBars.Bar()
        Me.FirstToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.SecondToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.ThirdToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.FourthToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.FifthToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.DockControl = New DevExpress.XtraBars.BarDockControl()
        Me.ResetCompatButton = New DevExpress.XtraEditors.SimpleButton()
        Me.GacInstallButton = New DevExpress.XtraEditors.SimpleButton()
        Me.UcbMtTemplateIdType = New DevExpress.XtraEditors.TextEdit()
        Me.UcbStarTemplateIdType = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.UcbMT = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.UcbStarTemplate = New System.Windows.Forms.ComboBox()
        Me.GroupModelItem = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TempDbInstallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SqlQuery1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SqlQuery2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteInsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SqlXtraTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabqueryText = New DevExpress.XtraTab.XtraTabPage()
        Me.ctxtQuery = New System.Windows.Forms.ContextMenuStrip()
        Me.tsiCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsiCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.SourceTextBox = New System.Windows.Forms.RichTextBox()
        Me.tabResults = New DevExpress.XtraTab.XtraTabPage()
        Me.TargetTextBox = New System.Windows.Forms.RichTextBox()
        Me.SecondLabel = New System.Windows.Forms.Label()
        Me.FirstLabel = New System.Windows.Forms.Label()
        Me.CompatBrowserPathEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TargetFileEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BrowseCompatButton = New DevExpress.XtraEditors.SimpleButton()
        Me.BrowseWebConfigButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveCompatCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.SaveWebConfigCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.ChangeWebConfigButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ChangeCompatButton = New DevExpress.XtraEditors.SimpleButton()
        Me.HelpToolButton = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.PathRepositoryEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupTemplate.SuspendLayout()
        CType(Me.AssemblyPathEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcbMtTemplateIdType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcbStarTemplateIdType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupModelItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupModelItem.SuspendLayout()
        Me.MenuStrip3.SuspendLayout()
        CType(Me.SqlXtraTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SqlXtraTabControl.SuspendLayout()
        Me.tabqueryText.SuspendLayout()
        Me.ctxtQuery.SuspendLayout()
        Me.tabResults.SuspendLayout()
        CType(Me.CompatBrowserPathEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TargetFileEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveCompatCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveWebConfigCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PathRepositoryEdit
        '
        Me.PathRepositoryEdit.AutoHeight = False
        Me.PathRepositoryEdit.Name = "RepositoryItemTextEdit1"
        '
        'GroupTemplate
        '
        Me.GroupTemplate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupTemplate.Controls.Add(Me.PathLabelControl)
        Me.GroupTemplate.Controls.Add(Me.AssemblyPathEdit)
        Me.GroupTemplate.Controls.Add(Me.ResetCompatButton)
        Me.GroupTemplate.Controls.Add(Me.GacInstallButton)
        Me.GroupTemplate.Controls.Add(Me.UcbMtTemplateIdType)
        Me.GroupTemplate.Controls.Add(Me.UcbStarTemplateIdType)
        Me.GroupTemplate.Controls.Add(Me.LabelControl1)
        Me.GroupTemplate.Controls.Add(Me.LabelControl2)
        Me.GroupTemplate.Controls.Add(Me.UcbMT)
        Me.GroupTemplate.Controls.Add(Me.LabelControl6)
        Me.GroupTemplate.Controls.Add(Me.LabelControl3)
        Me.GroupTemplate.Controls.Add(Me.UcbStarTemplate)
        Me.GroupTemplate.Enabled = False
        Me.GroupTemplate.Location = New System.Drawing.Point(6, 64)
        Me.GroupTemplate.Name = "GroupTemplate"
        Me.GroupTemplate.Size = New System.Drawing.Size(629, 102)
        Me.GroupTemplate.TabIndex = 21
        Me.GroupTemplate.Text = "XML Templates"
        '
        'PathLabelControl
        '
        Me.PathLabelControl.Location = New System.Drawing.Point(32, 80)
        Me.PathLabelControl.Name = "LabelControl4"
        Me.PathLabelControl.Size = New System.Drawing.Size(62, 13)
        Me.PathLabelControl.TabIndex = 73
        Me.PathLabelControl.Text = "HBB template"
        '
        'AssemblyPathEdit
        '
        Me.AssemblyPathEdit.Location = New System.Drawing.Point(105, 76)
        Me.AssemblyPathEdit.MenuManager = Me.BarManager1
        Me.AssemblyPathEdit.Name = "txtTemplatePath"
        Me.AssemblyPathEdit.Size = New System.Drawing.Size(351, 20)
        Me.AssemblyPathEdit.TabIndex = 72
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3, Me.MainBar})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.DockControl)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.miEdit, Me.miView, Me.miSQLQuery1, Me.miSQLQuery2, Me.miExit, Me.miRunXslt, Me.miRunXsltUsingTemplate, Me.miRunXsltUsingManualFilePath, Me.miImportCustomers, Me.miHelp, Me.miAbout, Me.FirstToolButton, Me.SecondToolButton, Me.ThirdToolButton, Me.FourthToolButton, Me.FifthToolButton, Me.StatusItem, Me.SixthToolButton, Me.SeventhToolButton, Me.EighthToolButton, Me.NinthToolButton, Me.HelpToolButton})
        Me.BarManager1.MaxItemId = 26
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "MainMenu"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.miRunXslt), New DevExpress.XtraBars.LinkPersistInfo(Me.miHelp)})
        Me.Bar1.Text = "MainMenu"
        '
        'miEdit
        '
        Me.miEdit.Caption = "File"
        Me.miEdit.Id = 2
        Me.miEdit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miView), New DevExpress.XtraBars.LinkPersistInfo(Me.EighthToolButton), New DevExpress.XtraBars.LinkPersistInfo(Me.miExit, True)})
        Me.miEdit.Name = "miEdit"
        '
        'miView
        '
        Me.miView.Caption = "Temp DB Install"
        Me.miView.Id = 3
        Me.miView.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miSQLQuery1), New DevExpress.XtraBars.LinkPersistInfo(Me.miSQLQuery2)})
        Me.miView.Name = "miView"
        '
        'miSQLQuery1
        '
        Me.miSQLQuery1.Caption = "Custom Schema"
        Me.miSQLQuery1.Id = 4
        Me.miSQLQuery1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.miSQLQuery1.Name = "miSQLQuery1"
        '
        'miSQLQuery2
        '
        Me.miSQLQuery2.Caption = "Load Data"
        Me.miSQLQuery2.Id = 5
        Me.miSQLQuery2.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.miSQLQuery2.Name = "miSQLQuery2"
        '
        'EighthToolButton
        '
        Me.EighthToolButton.Caption = "Run Updates "
        Me.EighthToolButton.Id = 23
        Me.EighthToolButton.Name = "miRunUpdates"
        '
        'miExit
        '
        Me.miExit.Caption = "Exit"
        Me.miExit.Id = 6
        Me.miExit.Name = "miExit"
        '
        'miRunXslt
        '
        Me.miRunXslt.Caption = "View"
        Me.miRunXslt.Id = 7
        Me.miRunXslt.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miRunXsltUsingTemplate), New DevExpress.XtraBars.LinkPersistInfo(Me.miRunXsltUsingManualFilePath), New DevExpress.XtraBars.LinkPersistInfo(Me.miImportCustomers)})
        Me.miRunXslt.Name = "miRunXslt"
        '
        'miRunXsltUsingTemplate
        '
        Me.miRunXsltUsingTemplate.Caption = "Run Xslt Using Template"
        Me.miRunXsltUsingTemplate.Id = 8
        Me.miRunXsltUsingTemplate.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.miRunXsltUsingTemplate.Name = "miRunXsltUsingTemplate"
        '
        'miRunXsltUsingManualFilePath
        '
        Me.miRunXsltUsingManualFilePath.Caption = "Copy"
        Me.miRunXsltUsingManualFilePath.Id = 9
        Me.miRunXsltUsingManualFilePath.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C))
        Me.miRunXsltUsingManualFilePath.Name = "miRunXsltUsingManualFilePath"
        '
        'miImportCustomers
        '
        Me.miImportCustomers.Caption = "Run Updates"
        Me.miImportCustomers.Id = 10
        Me.miImportCustomers.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.miImportCustomers.Name = "miImportCustomers"
        '
        'miHelp
        '
        Me.miHelp.Caption = "Help"
        Me.miHelp.Id = 11
        Me.miHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.miAbout), New DevExpress.XtraBars.LinkPersistInfo(Me.NinthToolButton), New DevExpress.XtraBars.LinkPersistInfo(Me.HelpToolButton)})
        Me.miHelp.Name = "miHelp"
        '
        'miAbout
        '
        Me.miAbout.Caption = "About"
        Me.miAbout.Id = 12
        Me.miAbout.Name = "miAbout"
        '
        'NinthToolButton
        '
        Me.NinthToolButton.Caption = "Help"
        Me.NinthToolButton.Id = 24
        Me.NinthToolButton.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.NinthToolButton.Name = "miLogsDirectory"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem), New DevExpress.XtraBars.LinkPersistInfo(Me.SixthToolButton), New DevExpress.XtraBars.LinkPersistInfo(Me.SeventhToolButton)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'StatusItem
        '
        Me.StatusItem.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StatusItem.Appearance.Options.UseForeColor = True
        Me.StatusItem.Id = 19
        Me.StatusItem.Name = "lblStatusBarInfo"
        Me.StatusItem.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'SixthToolButton
        '
        Me.SixthToolButton.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.SixthToolButton.Caption = "Help"
        Me.SixthToolButton.Id = 21
        Me.SixthToolButton.Name = "bbiHelp"
        '
        'SeventhToolButton
        '
        Me.SeventhToolButton.Caption = "About"
        Me.SeventhToolButton.Id = 22
        Me.SeventhToolButton.Name = "bbiAbout"
        Me.SeventhToolButton.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'MainBar
        '
        Me.MainBar.BarName = "MainToolbar"
        Me.MainBar.DockCol = 0
        Me.MainBar.DockRow = 1
        Me.MainBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.MainBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FirstToolButton), New DevExpress.XtraBars.LinkPersistInfo(Me.SecondToolButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ThirdToolButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.FourthToolButton, True), New DevExpress.XtraBars.LinkPersistInfo(Me.FifthToolButton, True)})
        Me.MainBar.Text = "MainToolbar"
        '
        'FirstToolButton
        '
        Me.FirstToolButton.Caption = "Run Updates "
        Me.FirstToolButton.Id = 13
        Me.FirstToolButton.Name = "FirstToolButton"
        '
        'SecondToolButton
        '
        Me.SecondToolButton.Caption = "Drop Null Foreign Keys"
        Me.SecondToolButton.Id = 14
        Me.SecondToolButton.Name = "SecondToolButton"
        '
        'ThirdToolButton
        '
        Me.ThirdToolButton.Caption = "Run Xslt Using Template"
        Me.ThirdToolButton.Enabled = False
        Me.ThirdToolButton.Id = 15
        Me.ThirdToolButton.Name = "ThirdToolButton"
        '
        'FourthToolButton
        '
        Me.FourthToolButton.Caption = "Run Xslt Using manual file path"
        Me.FourthToolButton.Enabled = False
        Me.FourthToolButton.Id = 16
        Me.FourthToolButton.Name = "FourthToolButton"
        '
        'FifthToolButton
        '
        Me.FifthToolButton.Caption = "Open Logs Folder"
        Me.FifthToolButton.Id = 17
        Me.FifthToolButton.Name = "FifthToolButton"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(640, 58)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 399)
        Me.barDockControlBottom.Size = New System.Drawing.Size(640, 24)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 58)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 341)
        '
        'DockControl
        '
        Me.DockControl.CausesValidation = False
        Me.DockControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockControl.Location = New System.Drawing.Point(640, 58)
        Me.DockControl.Size = New System.Drawing.Size(0, 341)
        '
        'ResetCompatButton
        '
        Me.ResetCompatButton.Location = New System.Drawing.Point(547, 75)
        Me.ResetCompatButton.Name = "cmdModel"
        Me.ResetCompatButton.Size = New System.Drawing.Size(75, 23)
        Me.ResetCompatButton.TabIndex = 71
        Me.ResetCompatButton.Text = "CSV Model"
        '
        'GacInstallButton
        '
        Me.GacInstallButton.Enabled = False
        Me.GacInstallButton.Location = New System.Drawing.Point(462, 75)
        Me.GacInstallButton.Name = "cmdTemplate"
        Me.GacInstallButton.Size = New System.Drawing.Size(75, 23)
        Me.GacInstallButton.TabIndex = 70
        Me.GacInstallButton.Text = "Browse"
        '
        'UcbMtTemplateIdType
        '
        Me.UcbMtTemplateIdType.Location = New System.Drawing.Point(431, 50)
        Me.UcbMtTemplateIdType.Name = "UcbMtTemplateIdType"
        Me.UcbMtTemplateIdType.Size = New System.Drawing.Size(191, 20)
        Me.UcbMtTemplateIdType.TabIndex = 33
        '
        'UcbStarTemplateIdType
        '
        Me.UcbStarTemplateIdType.Location = New System.Drawing.Point(431, 25)
        Me.UcbStarTemplateIdType.Name = "UcbStarTemplateIdType"
        Me.UcbStarTemplateIdType.Size = New System.Drawing.Size(191, 20)
        Me.UcbStarTemplateIdType.TabIndex = 32
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(352, 54)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl1.TabIndex = 31
        Me.LabelControl1.Text = "Mt Template ID"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(352, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "Star Template ID"
        '
        'UcbMT
        '
        Me.UcbMT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcbMT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.UcbMT.FormattingEnabled = True
        Me.UcbMT.Location = New System.Drawing.Point(105, 50)
        Me.UcbMT.Name = "UcbMT"
        Me.UcbMT.Size = New System.Drawing.Size(241, 21)
        Me.UcbMT.TabIndex = 28
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(7, 54)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl6.TabIndex = 27
        Me.LabelControl6.Text = "MT XML Template"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(8, 29)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "STAR XML template"
        '
        'UcbStarTemplate
        '
        Me.UcbStarTemplate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UcbStarTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.UcbStarTemplate.FormattingEnabled = True
        Me.UcbStarTemplate.Location = New System.Drawing.Point(105, 25)
        Me.UcbStarTemplate.Name = "UcbStarTemplate"
        Me.UcbStarTemplate.Size = New System.Drawing.Size(241, 21)
        Me.UcbStarTemplate.TabIndex = 25
        '
        'GroupModelItem
        '
        Me.GroupModelItem.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupModelItem.Controls.Add(Me.LabelControl10)
        Me.GroupModelItem.Controls.Add(Me.LabelControl9)
        Me.GroupModelItem.Controls.Add(Me.LabelControl8)
        Me.GroupModelItem.Controls.Add(Me.LabelControl7)
        Me.GroupModelItem.Enabled = False
        Me.GroupModelItem.Location = New System.Drawing.Point(6, 171)
        Me.GroupModelItem.Name = "GroupModelItem"
        Me.GroupModelItem.Size = New System.Drawing.Size(629, 65)
        Me.GroupModelItem.TabIndex = 22
        Me.GroupModelItem.Text = "Selected model item"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(91, 44)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(533, 13)
        Me.LabelControl10.TabIndex = 10
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(6, 44)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl9.TabIndex = 9
        Me.LabelControl9.Text = "Mobile number"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(91, 28)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(533, 13)
        Me.LabelControl8.TabIndex = 8
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(30, 28)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl7.TabIndex = 7
        Me.LabelControl7.Text = "Account"
        '
        'MenuStrip3
        '
        Me.MenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip3.Location = New System.Drawing.Point(0, 58)
        Me.MenuStrip3.Name = "MenuStrip3"
        Me.MenuStrip3.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip3.TabIndex = 23
        Me.MenuStrip3.Text = "MenuStrip3"
        Me.MenuStrip3.Visible = False
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TempDbInstallToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.EditToolStripMenuItem.Text = "File"
        '
        'TempDbInstallToolStripMenuItem
        '
        Me.TempDbInstallToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SqlQuery1ToolStripMenuItem, Me.SqlQuery2ToolStripMenuItem})
        Me.TempDbInstallToolStripMenuItem.Name = "TempDbInstallToolStripMenuItem"
        Me.TempDbInstallToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.TempDbInstallToolStripMenuItem.Text = "Temp DB Install"
        '
        'SqlQuery1ToolStripMenuItem
        '
        Me.SqlQuery1ToolStripMenuItem.Name = "SqlQuery1ToolStripMenuItem"
        Me.SqlQuery1ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.SqlQuery1ToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SqlQuery1ToolStripMenuItem.Text = "Custom Schema"
        '
        'SqlQuery2ToolStripMenuItem
        '
        Me.SqlQuery2ToolStripMenuItem.Name = "SqlQuery2ToolStripMenuItem"
        Me.SqlQuery2ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.SqlQuery2ToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SqlQuery2ToolStripMenuItem.Text = "Load Data"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteInsertToolStripMenuItem, Me.CopyToolStripMenuItem, Me.RunUpdateToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.OptionsToolStripMenuItem.Text = "View"
        '
        'PasteInsertToolStripMenuItem
        '
        Me.PasteInsertToolStripMenuItem.Name = "PasteInsertToolStripMenuItem"
        Me.PasteInsertToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.PasteInsertToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.PasteInsertToolStripMenuItem.Text = "Run Xslt Using Template"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'RunUpdateToolStripMenuItem
        '
        Me.RunUpdateToolStripMenuItem.Name = "RunUpdateToolStripMenuItem"
        Me.RunUpdateToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.RunUpdateToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.RunUpdateToolStripMenuItem.Text = "Run Updates"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'SqlXtraTabControl
        '
        Me.SqlXtraTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SqlXtraTabControl.Location = New System.Drawing.Point(6, 241)
        Me.SqlXtraTabControl.Name = "SqlXtraTabControl"
        Me.SqlXtraTabControl.SelectedTabPage = Me.tabqueryText
        Me.SqlXtraTabControl.Size = New System.Drawing.Size(634, 100)
        Me.SqlXtraTabControl.TabIndex = 24
        Me.SqlXtraTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabqueryText, Me.tabResults})
        '
        'tabqueryText
        '
        Me.tabqueryText.ContextMenuStrip = Me.ctxtQuery
        Me.tabqueryText.Controls.Add(Me.SourceTextBox)
        Me.tabqueryText.Name = "tabqueryText"
        Me.tabqueryText.Size = New System.Drawing.Size(628, 73)
        Me.tabqueryText.Text = "Instructions"
        '
        'ctxtQuery
        '
        Me.ctxtQuery.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsiCopy, Me.tsiPaste, Me.tsiCut})
        Me.ctxtQuery.Name = "ctxtQuery"
        Me.ctxtQuery.Size = New System.Drawing.Size(113, 70)
        '
        'tsiCopy
        '
        Me.tsiCopy.Name = "tsiCopy"
        Me.tsiCopy.Size = New System.Drawing.Size(112, 22)
        Me.tsiCopy.Text = "Copy"
        '
        'tsiPaste
        '
        Me.tsiPaste.Name = "tsiPaste"
        Me.tsiPaste.Size = New System.Drawing.Size(112, 22)
        Me.tsiPaste.Text = "Paste"
        '
        'tsiCut
        '
        Me.tsiCut.Name = "tsiCut"
        Me.tsiCut.Size = New System.Drawing.Size(112, 22)
        Me.tsiCut.Text = "Cut"
        '
        'SourceTextBox
        '
        Me.SourceTextBox.ContextMenuStrip = Me.ctxtQuery
        Me.SourceTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SourceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SourceTextBox.Location = New System.Drawing.Point(0, 0)
        Me.SourceTextBox.Name = "txtSQLQuery"
        Me.SourceTextBox.Size = New System.Drawing.Size(628, 73)
        Me.SourceTextBox.TabIndex = 20
        Me.SourceTextBox.Text = ""
        '
        'tabResults
        '
        Me.tabResults.ContextMenuStrip = Me.ctxtQuery
        Me.tabResults.Controls.Add(Me.TargetTextBox)
        Me.tabResults.Name = "tabResults"
        Me.tabResults.Size = New System.Drawing.Size(628, 73)
        Me.tabResults.Text = "Instuctions after translation"
        '
        'TargetTextBox
        '
        Me.TargetTextBox.ContextMenuStrip = Me.ctxtQuery
        Me.TargetTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TargetTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetTextBox.Location = New System.Drawing.Point(0, 0)
        Me.TargetTextBox.Name = "txtSQLResults"
        Me.TargetTextBox.Size = New System.Drawing.Size(628, 73)
        Me.TargetTextBox.TabIndex = 21
        Me.TargetTextBox.Text = ""
        '
        'SecondLabel
        '
        Me.SecondLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SecondLabel.AutoSize = True
        Me.SecondLabel.Location = New System.Drawing.Point(4, 353)
        Me.SecondLabel.Name = "Label2"
        Me.SecondLabel.Size = New System.Drawing.Size(109, 13)
        Me.SecondLabel.TabIndex = 29
        Me.SecondLabel.Text = "Select output directory"
        '
        'FirstLabel
        '
        Me.FirstLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FirstLabel.AutoSize = True
        Me.FirstLabel.Location = New System.Drawing.Point(27, 376)
        Me.FirstLabel.Name = "Label1"
        Me.FirstLabel.Size = New System.Drawing.Size(86, 13)
        Me.FirstLabel.TabIndex = 30
        Me.FirstLabel.Text = "Select output file"
        '
        'CompatBrowserPathEdit
        '
        Me.CompatBrowserPathEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CompatBrowserPathEdit.Location = New System.Drawing.Point(116, 349)
        Me.CompatBrowserPathEdit.MenuManager = Me.BarManager1
        Me.CompatBrowserPathEdit.Name = "txtOutputFile"
        Me.CompatBrowserPathEdit.Size = New System.Drawing.Size(338, 20)
        Me.CompatBrowserPathEdit.TabIndex = 39
        '
        'TargetFileEdit
        '
        Me.TargetFileEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TargetFileEdit.Location = New System.Drawing.Point(116, 372)
        Me.TargetFileEdit.MenuManager = Me.BarManager1
        Me.TargetFileEdit.Name = "txtOutputDir"
        Me.TargetFileEdit.Size = New System.Drawing.Size(338, 20)
        Me.TargetFileEdit.TabIndex = 40
        '
        'BrowseCompatButton
        '
        Me.BrowseCompatButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrowseCompatButton.Location = New System.Drawing.Point(458, 349)
        Me.BrowseCompatButton.Name = "cmdOutPutFile"
        Me.BrowseCompatButton.Size = New System.Drawing.Size(24, 20)
        Me.BrowseCompatButton.TabIndex = 41
        Me.BrowseCompatButton.Text = "..."
        '
        'BrowseWebConfigButton
        '
        Me.BrowseWebConfigButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrowseWebConfigButton.Location = New System.Drawing.Point(458, 372)
        Me.BrowseWebConfigButton.Name = "cmdOutputDir"
        Me.BrowseWebConfigButton.Size = New System.Drawing.Size(24, 20)
        Me.BrowseWebConfigButton.TabIndex = 42
        Me.BrowseWebConfigButton.Text = "..."
        '
        'SaveCompatCheck
        '
        Me.SaveCompatCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveCompatCheck.EditValue = True
        Me.SaveCompatCheck.Location = New System.Drawing.Point(487, 350)
        Me.SaveCompatCheck.MenuManager = Me.BarManager1
        Me.SaveCompatCheck.Name = "chkIsDefaultFile"
        Me.SaveCompatCheck.Properties.Caption = "Default"
        Me.SaveCompatCheck.Size = New System.Drawing.Size(46, 19)
        Me.SaveCompatCheck.TabIndex = 47
        Me.SaveCompatCheck.ToolTip = "Use default out put file or select desaired file name"
        '
        'SaveWebConfigCheck
        '
        Me.SaveWebConfigCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveWebConfigCheck.EditValue = True
        Me.SaveWebConfigCheck.Location = New System.Drawing.Point(487, 373)
        Me.SaveWebConfigCheck.MenuManager = Me.BarManager1
        Me.SaveWebConfigCheck.Name = "chkIsDefaultDir"
        Me.SaveWebConfigCheck.Properties.Caption = "Default"
        Me.SaveWebConfigCheck.Size = New System.Drawing.Size(56, 19)
        Me.SaveWebConfigCheck.TabIndex = 52
        Me.SaveWebConfigCheck.ToolTip = "Use default out put file or select desaired file name"
        '
        'ChangeWebConfigButton
        '
        Me.ChangeWebConfigButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChangeWebConfigButton.Enabled = False
        Me.ChangeWebConfigButton.Location = New System.Drawing.Point(560, 370)
        Me.ChangeWebConfigButton.Name = "cmdOK"
        Me.ChangeWebConfigButton.Size = New System.Drawing.Size(75, 23)
        Me.ChangeWebConfigButton.TabIndex = 57
        Me.ChangeWebConfigButton.Text = "OK"
        '
        'ChangeCompatButton
        '
        Me.ChangeCompatButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChangeCompatButton.Enabled = False
        Me.ChangeCompatButton.Location = New System.Drawing.Point(560, 347)
        Me.ChangeCompatButton.Name = "cmdCancel"
        Me.ChangeCompatButton.Size = New System.Drawing.Size(75, 23)
        Me.ChangeCompatButton.TabIndex = 58
        Me.ChangeCompatButton.Text = "OK"
        '
        'HelpToolButton
        '
        Me.HelpToolButton.Caption = "Logs Directory"
        Me.HelpToolButton.Id = 25
        Me.HelpToolButton.Name = "BarButtonItem1"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 423)
        Me.Controls.Add(Me.ChangeCompatButton)
        Me.Controls.Add(Me.SaveWebConfigCheck)
        Me.Controls.Add(Me.ChangeWebConfigButton)
        Me.Controls.Add(Me.SaveCompatCheck)
        Me.Controls.Add(Me.TargetFileEdit)
        Me.Controls.Add(Me.BrowseWebConfigButton)
        Me.Controls.Add(Me.BrowseCompatButton)
        Me.Controls.Add(Me.CompatBrowserPathEdit)
        Me.Controls.Add(Me.FirstLabel)
        Me.Controls.Add(Me.SecondLabel)
        Me.Controls.Add(Me.SqlXtraTabControl)
        Me.Controls.Add(Me.GroupTemplate)
        Me.Controls.Add(Me.MenuStrip3)
        Me.Controls.Add(Me.GroupModelItem)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.DockControl)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(648, 450)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oscar to CSV convertor (Version 1)"
        CType(Me.PathRepositoryEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupTemplate.ResumeLayout(False)
        Me.GroupTemplate.PerformLayout()
        CType(Me.AssemblyPathEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcbMtTemplateIdType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcbStarTemplateIdType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupModelItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupModelItem.ResumeLayout(False)
        Me.GroupModelItem.PerformLayout()
        Me.MenuStrip3.ResumeLayout(False)
        Me.MenuStrip3.PerformLayout()
        CType(Me.SqlXtraTabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SqlXtraTabControl.ResumeLayout(False)
        Me.tabqueryText.ResumeLayout(False)
        Me.ctxtQuery.ResumeLayout(False)
        Me.tabResults.ResumeLayout(False)
        CType(Me.CompatBrowserPathEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TargetFileEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCompatCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveWebConfigCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
