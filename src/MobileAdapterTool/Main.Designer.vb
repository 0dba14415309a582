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
        Me.GroupBox1 = New DevExpress.XtraEditors.GroupControl()
        Me.PathLabelControl = New DevExpress.XtraEditors.LabelControl()
        Me.AssemblyPathEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.File = New DevExpress.XtraBars.BarSubItem()
        Me.barFileChoose = New DevExpress.XtraBars.BarSubItem()
        Me.barFileChooseControl = New DevExpress.XtraBars.BarButtonItem()
        Me.barFileChooseAdapter = New DevExpress.XtraBars.BarButtonItem()
        Me.EighthToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barEdit = New DevExpress.XtraBars.BarSubItem()
        Me.barEditCombine = New DevExpress.XtraBars.BarButtonItem()
        Me.barEditCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.barEditReset = New DevExpress.XtraBars.BarButtonItem()
        Me.barHelp = New DevExpress.XtraBars.BarSubItem()
        Me.barHelpAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.NinthToolButton = New DevExpress.XtraBars.BarButtonItem()
        Me.StatusBar1 = New DevExpress.XtraBars.Bar()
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
        Me.txtMobileClass = New DevExpress.XtraEditors.TextEdit()
        Me.txtControlClass = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label6 = New DevExpress.XtraEditors.LabelControl()
        Me.cboMobile = New System.Windows.Forms.ComboBox()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboControl = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMobile = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCtrl = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChooseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlDLLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdapterDLLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CombineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tc1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tpBrowser = New DevExpress.XtraTab.XtraTabPage()
        Me.cms1 = New System.Windows.Forms.ContextMenuStrip()
        Me.tsmiCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.txmiPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.SourceTextBox = New System.Windows.Forms.RichTextBox()
        Me.tpSafe = New DevExpress.XtraTab.XtraTabPage()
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
        Me.PublicKeyTokenButton = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.PathRepositoryEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AssemblyPathEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobileClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.tc1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tc1.SuspendLayout()
        Me.tpBrowser.SuspendLayout()
        Me.cms1.SuspendLayout()
        Me.tpSafe.SuspendLayout()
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
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.PathLabelControl)
        Me.GroupBox1.Controls.Add(Me.AssemblyPathEdit)
        Me.GroupBox1.Controls.Add(Me.ResetCompatButton)
        Me.GroupBox1.Controls.Add(Me.GacInstallButton)
        Me.GroupBox1.Controls.Add(Me.txtMobileClass)
        Me.GroupBox1.Controls.Add(Me.txtControlClass)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboMobile)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cboControl)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(6, 64)
        Me.GroupBox1.Name = "GroupTemplate"
        Me.GroupBox1.Size = New System.Drawing.Size(629, 102)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.Text = "XML Templates"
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
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.StatusBar1, Me.MainBar})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.DockControl)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.File, Me.barFileChoose, Me.barFileChooseControl, Me.barFileChooseAdapter, Me.BarButtonItem1, Me.barEdit, Me.barEditCombine, Me.barEditCopy, Me.barEditReset, Me.barHelp, Me.barHelpAbout, Me.FirstToolButton, Me.SecondToolButton, Me.ThirdToolButton, Me.FourthToolButton, Me.FifthToolButton, Me.StatusItem, Me.SixthToolButton, Me.SeventhToolButton, Me.EighthToolButton, Me.NinthToolButton, Me.HelpToolButton, Me.PublicKeyTokenButton})
        Me.BarManager1.MaxItemId = 27
        Me.BarManager1.StatusBar = Me.StatusBar1
        '
        'Bar1
        '
        Me.Bar1.BarName = "MainMenu"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.File), New DevExpress.XtraBars.LinkPersistInfo(Me.barEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.barHelp)})
        Me.Bar1.Text = "MainMenu"
        '
        'miEdit
        '
        Me.File.Caption = "File"
        Me.File.Id = 2
        Me.File.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barFileChoose), New DevExpress.XtraBars.LinkPersistInfo(Me.EighthToolButton), New DevExpress.XtraBars.LinkPersistInfo(Me.PublicKeyTokenButton), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1, True)})
        Me.File.Name = "miEdit"
        '
        'miView
        '
        Me.barFileChoose.Caption = "Temp DB Install"
        Me.barFileChoose.Id = 3
        Me.barFileChoose.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barFileChooseControl), New DevExpress.XtraBars.LinkPersistInfo(Me.barFileChooseAdapter)})
        Me.barFileChoose.Name = "miView"
        '
        'miSQLQuery1
        '
        Me.barFileChooseControl.Caption = "Custom Schema"
        Me.barFileChooseControl.Id = 4
        Me.barFileChooseControl.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.barFileChooseControl.Name = "miSQLQuery1"
        '
        'miSQLQuery2
        '
        Me.barFileChooseAdapter.Caption = "Load Data"
        Me.barFileChooseAdapter.Id = 5
        Me.barFileChooseAdapter.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.barFileChooseAdapter.Name = "miSQLQuery2"
        '
        'EighthToolButton
        '
        Me.EighthToolButton.Caption = "Run Updates "
        Me.EighthToolButton.Id = 23
        Me.EighthToolButton.Name = "miRunUpdates"
        '
        'miExit
        '
        Me.BarButtonItem1.Caption = "Exit"
        Me.BarButtonItem1.Id = 6
        Me.BarButtonItem1.Name = "miExit"
        '
        'miRunXslt
        '
        Me.barEdit.Caption = "View"
        Me.barEdit.Id = 7
        Me.barEdit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barEditCombine), New DevExpress.XtraBars.LinkPersistInfo(Me.barEditCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.barEditReset)})
        Me.barEdit.Name = "miRunXslt"
        '
        'miRunXsltUsingTemplate
        '
        Me.barEditCombine.Caption = "Run Xslt Using Template"
        Me.barEditCombine.Id = 8
        Me.barEditCombine.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.barEditCombine.Name = "miRunXsltUsingTemplate"
        '
        'miRunXsltUsingManualFilePath
        '
        Me.barEditCopy.Caption = "Copy"
        Me.barEditCopy.Id = 9
        Me.barEditCopy.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C))
        Me.barEditCopy.Name = "miRunXsltUsingManualFilePath"
        '
        'miImportCustomers
        '
        Me.barEditReset.Caption = "Run Updates"
        Me.barEditReset.Id = 10
        Me.barEditReset.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.barEditReset.Name = "miImportCustomers"
        '
        'miHelp
        '
        Me.barHelp.Caption = "Help"
        Me.barHelp.Id = 11
        Me.barHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barHelpAbout), New DevExpress.XtraBars.LinkPersistInfo(Me.NinthToolButton), New DevExpress.XtraBars.LinkPersistInfo(Me.HelpToolButton)})
        Me.barHelp.Name = "miHelp"
        '
        'miAbout
        '
        Me.barHelpAbout.Caption = "About"
        Me.barHelpAbout.Id = 12
        Me.barHelpAbout.Name = "miAbout"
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
        Me.StatusBar1.BarName = "Status bar"
        Me.StatusBar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar1.DockCol = 0
        Me.StatusBar1.DockRow = 0
        Me.StatusBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem), New DevExpress.XtraBars.LinkPersistInfo(Me.SixthToolButton), New DevExpress.XtraBars.LinkPersistInfo(Me.SeventhToolButton)})
        Me.StatusBar1.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar1.OptionsBar.DrawDragBorder = False
        Me.StatusBar1.OptionsBar.UseWholeRow = True
        Me.StatusBar1.Text = "Status bar"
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
        Me.txtMobileClass.Location = New System.Drawing.Point(431, 50)
        Me.txtMobileClass.Name = "UcbMtTemplateIdType"
        Me.txtMobileClass.Size = New System.Drawing.Size(191, 20)
        Me.txtMobileClass.TabIndex = 33
        '
        'UcbStarTemplateIdType
        '
        Me.txtControlClass.Location = New System.Drawing.Point(431, 25)
        Me.txtControlClass.Name = "UcbStarTemplateIdType"
        Me.txtControlClass.Size = New System.Drawing.Size(191, 20)
        Me.txtControlClass.TabIndex = 32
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
        Me.Label6.Location = New System.Drawing.Point(352, 29)
        Me.Label6.Name = "LabelControl2"
        Me.Label6.Size = New System.Drawing.Size(78, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Star Template ID"
        '
        'UcbMT
        '
        Me.cboMobile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMobile.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboMobile.FormattingEnabled = True
        Me.cboMobile.Location = New System.Drawing.Point(105, 50)
        Me.cboMobile.Name = "UcbMT"
        Me.cboMobile.Size = New System.Drawing.Size(241, 21)
        Me.cboMobile.TabIndex = 28
        '
        'LabelControl6
        '
        Me.Label4.Location = New System.Drawing.Point(7, 54)
        Me.Label4.Name = "LabelControl6"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "MT XML Template"
        '
        'LabelControl3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 29)
        Me.Label3.Name = "LabelControl3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "STAR XML template"
        '
        'UcbStarTemplate
        '
        Me.cboControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboControl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboControl.FormattingEnabled = True
        Me.cboControl.Location = New System.Drawing.Point(105, 25)
        Me.cboControl.Name = "UcbStarTemplate"
        Me.cboControl.Size = New System.Drawing.Size(241, 21)
        Me.cboControl.TabIndex = 25
        '
        'GroupModelItem
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblMobile)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lblCtrl)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(6, 171)
        Me.GroupBox2.Name = "GroupModelItem"
        Me.GroupBox2.Size = New System.Drawing.Size(629, 65)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.Text = "Selected model item"
        '
        'LabelControl10
        '
        Me.lblMobile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMobile.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMobile.Location = New System.Drawing.Point(91, 44)
        Me.lblMobile.Name = "LabelControl10"
        Me.lblMobile.Size = New System.Drawing.Size(533, 13)
        Me.lblMobile.TabIndex = 10
        '
        'LabelControl9
        '
        Me.Label2.Location = New System.Drawing.Point(6, 44)
        Me.Label2.Name = "LabelControl9"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Mobile number"
        '
        'LabelControl8
        '
        Me.lblCtrl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCtrl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCtrl.Location = New System.Drawing.Point(91, 28)
        Me.lblCtrl.Name = "LabelControl8"
        Me.lblCtrl.Size = New System.Drawing.Size(533, 13)
        Me.lblCtrl.TabIndex = 8
        '
        'LabelControl7
        '
        Me.Label1.Location = New System.Drawing.Point(30, 28)
        Me.Label1.Name = "LabelControl7"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Account"
        '
        'MenuStrip3
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 58)
        Me.MenuStrip1.Name = "MenuStrip3"
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.TabIndex = 23
        Me.MenuStrip1.Text = "MenuStrip3"
        Me.MenuStrip1.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChooseToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'TempDbInstallToolStripMenuItem
        '
        Me.ChooseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ControlDLLToolStripMenuItem, Me.AdapterDLLToolStripMenuItem})
        Me.ChooseToolStripMenuItem.Name = "TempDbInstallToolStripMenuItem"
        Me.ChooseToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ChooseToolStripMenuItem.Text = "Temp DB Install"
        '
        'SqlQuery1ToolStripMenuItem
        '
        Me.ControlDLLToolStripMenuItem.Name = "SqlQuery1ToolStripMenuItem"
        Me.ControlDLLToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.ControlDLLToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ControlDLLToolStripMenuItem.Text = "Custom Schema"
        '
        'SqlQuery2ToolStripMenuItem
        '
        Me.AdapterDLLToolStripMenuItem.Name = "SqlQuery2ToolStripMenuItem"
        Me.AdapterDLLToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.AdapterDLLToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AdapterDLLToolStripMenuItem.Text = "Load Data"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CombineToolStripMenuItem, Me.CopyToolStripMenuItem, Me.ResetToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "View"
        '
        'PasteInsertToolStripMenuItem
        '
        Me.CombineToolStripMenuItem.Name = "PasteInsertToolStripMenuItem"
        Me.CombineToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.CombineToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.CombineToolStripMenuItem.Text = "Run Xslt Using Template"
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
        Me.ResetToolStripMenuItem.Name = "RunUpdateToolStripMenuItem"
        Me.ResetToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ResetToolStripMenuItem.Text = "Run Updates"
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
        Me.tc1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tc1.Location = New System.Drawing.Point(6, 241)
        Me.tc1.Name = "SqlXtraTabControl"
        Me.tc1.SelectedTabPage = Me.tpBrowser
        Me.tc1.Size = New System.Drawing.Size(634, 100)
        Me.tc1.TabIndex = 24
        Me.tc1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpBrowser, Me.tpSafe})
        '
        'tabqueryText
        '
        Me.tpBrowser.ContextMenuStrip = Me.cms1
        Me.tpBrowser.Controls.Add(Me.SourceTextBox)
        Me.tpBrowser.Name = "tabqueryText"
        Me.tpBrowser.Size = New System.Drawing.Size(628, 73)
        Me.tpBrowser.Text = "Instructions"
        '
        'ctxtQuery
        '
        Me.cms1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiCopy, Me.txmiPaste, Me.tsmiCut})
        Me.cms1.Name = "ctxtQuery"
        Me.cms1.Size = New System.Drawing.Size(113, 70)
        '
        'tsiCopy
        '
        Me.tsmiCopy.Name = "tsiCopy"
        Me.tsmiCopy.Size = New System.Drawing.Size(112, 22)
        Me.tsmiCopy.Text = "Copy"
        '
        'tsiPaste
        '
        Me.txmiPaste.Name = "tsiPaste"
        Me.txmiPaste.Size = New System.Drawing.Size(112, 22)
        Me.txmiPaste.Text = "Paste"
        '
        'tsiCut
        '
        Me.tsmiCut.Name = "tsiCut"
        Me.tsmiCut.Size = New System.Drawing.Size(112, 22)
        Me.tsmiCut.Text = "Cut"
        '
        'SourceTextBox
        '
        Me.SourceTextBox.ContextMenuStrip = Me.cms1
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
        Me.tpSafe.ContextMenuStrip = Me.cms1
        Me.tpSafe.Controls.Add(Me.TargetTextBox)
        Me.tpSafe.Name = "tabResults"
        Me.tpSafe.Size = New System.Drawing.Size(628, 73)
        Me.tpSafe.Text = "Instuctions after translation"
        '
        'TargetTextBox
        '
        Me.TargetTextBox.ContextMenuStrip = Me.cms1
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
        'PublicKeyTokenButton
        '
        Me.PublicKeyTokenButton.Caption = "Public Key Token"
        Me.PublicKeyTokenButton.Id = 26
        Me.PublicKeyTokenButton.Name = "PublicKeyTokenButton"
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
        Me.Controls.Add(Me.tc1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox2)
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
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AssemblyPathEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobileClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.tc1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tc1.ResumeLayout(False)
        Me.tpBrowser.ResumeLayout(False)
        Me.cms1.ResumeLayout(False)
        Me.tpSafe.ResumeLayout(False)
        CType(Me.CompatBrowserPathEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TargetFileEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveCompatCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveWebConfigCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
