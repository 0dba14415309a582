Namespace MobileAdapterTool
Partial Class Main
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GroupBox1 = New DevExpress.XtraEditors.GroupControl()
        Me.PathLabelControl = New DevExpress.XtraEditors.LabelControl()
        Me.txtMobilePath = New DevExpress.XtraEditors.TextEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barFile = New DevExpress.XtraBars.BarSubItem()
        Me.barFileChoose = New DevExpress.XtraBars.BarSubItem()
        Me.barFileChooseControl = New DevExpress.XtraBars.BarButtonItem()
        Me.barFileChooseAdapter = New DevExpress.XtraBars.BarButtonItem()
        Me.barFileOptions = New DevExpress.XtraBars.BarButtonItem()
        Me.barFileExit = New DevExpress.XtraBars.BarButtonItem()
        Me.barEdit = New DevExpress.XtraBars.BarSubItem()
        Me.barEditCombine = New DevExpress.XtraBars.BarButtonItem()
        Me.barEditCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.barEditReset = New DevExpress.XtraBars.BarButtonItem()
        Me.barHelp = New DevExpress.XtraBars.BarSubItem()
        Me.barHelpAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.btnHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.StatusBar1 = New DevExpress.XtraBars.Bar()
        Me.StatusItem = New DevExpress.XtraBars.BarStaticItem()
        Me.barStatusHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.barStatusAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.MainBar = New DevExpress.XtraBars.Bar()
        Me.barBtnGetControl = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnGetMobile = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnCombine = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnCopy = New DevExpress.XtraBars.BarButtonItem()
        Me.barBtnReset = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnUnInstall = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInstall = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMobileClass = New DevExpress.XtraEditors.TextEdit()
        Me.txtControlClass = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New DevExpress.XtraEditors.LabelControl()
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
        Me.tsmiPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.Compat = New System.Windows.Forms.RichTextBox()
        Me.tpSafe = New DevExpress.XtraTab.XtraTabPage()
        Me.Safe = New System.Windows.Forms.RichTextBox()
        Me.lblCompatBrowser = New System.Windows.Forms.Label()
        Me.lblWebConfig = New System.Windows.Forms.Label()
        Me.txtCompatBrowser = New DevExpress.XtraEditors.TextEdit()
        Me.txtWebConfig = New DevExpress.XtraEditors.TextEdit()
        Me.btnCompatBrowser = New DevExpress.XtraEditors.SimpleButton()
        Me.btnWebConfig = New DevExpress.XtraEditors.SimpleButton()
        Me.chkCompatBrowser = New DevExpress.XtraEditors.CheckEdit()
        Me.chkWebConfig = New DevExpress.XtraEditors.CheckEdit()
        Me.btnInsertWebConfig = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsertCompatBrowser = New DevExpress.XtraEditors.SimpleButton()
        Me.barHelpTips = New DevExpress.XtraBars.BarButtonItem()
        Me.PublicKeyTokenButton = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtMobilePath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtCompatBrowser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWebConfig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCompatBrowser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWebConfig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.PathLabelControl)
        Me.GroupBox1.Controls.Add(Me.txtMobilePath)
        Me.GroupBox1.Controls.Add(Me.btnUnInstall)
        Me.GroupBox1.Controls.Add(Me.btnInstall)
        Me.GroupBox1.Controls.Add(Me.txtMobileClass)
        Me.GroupBox1.Controls.Add(Me.txtControlClass)
        Me.GroupBox1.Controls.Add(Me.Label7)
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
        'txtMobilePath
        '
        Me.txtMobilePath.Location = New System.Drawing.Point(105, 76)
        Me.txtMobilePath.MenuManager = Me.BarManager1
        Me.txtMobilePath.Name = "txtTemplatePath"
        Me.txtMobilePath.Size = New System.Drawing.Size(351, 20)
        Me.txtMobilePath.TabIndex = 72
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.StatusBar1, Me.MainBar})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barFile, Me.barFileChoose, Me.barFileChooseControl, Me.barFileChooseAdapter, Me.barFileExit, Me.barEdit, Me.barEditCombine, Me.barEditCopy, Me.barEditReset, Me.barHelp, Me.barHelpAbout, Me.barBtnGetControl, Me.barBtnGetMobile, Me.barBtnCombine, Me.barBtnCopy, Me.barBtnReset, Me.StatusItem, Me.barStatusHelp, Me.barStatusAbout, Me.barFileOptions, Me.btnHelp, Me.barHelpTips, Me.PublicKeyTokenButton})
        Me.BarManager1.MaxItemId = 27
        Me.BarManager1.StatusBar = Me.StatusBar1
        '
        'Bar1
        '
        Me.Bar1.BarName = "MainMenu"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barFile), New DevExpress.XtraBars.LinkPersistInfo(Me.barEdit), New DevExpress.XtraBars.LinkPersistInfo(Me.barHelp)})
        Me.Bar1.Text = "MainMenu"
        '
        'barFile
        '
        Me.barFile.Caption = "File"
        Me.barFile.Id = 2
        Me.barFile.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barFileChoose), New DevExpress.XtraBars.LinkPersistInfo(Me.barFileOptions), New DevExpress.XtraBars.LinkPersistInfo(Me.PublicKeyTokenButton), New DevExpress.XtraBars.LinkPersistInfo(Me.barFileExit, True)})
        Me.barFile.Name = "miEdit"
        '
        'barFileChoose
        '
        Me.barFileChoose.Caption = "Temp DB Install"
        Me.barFileChoose.Id = 3
        Me.barFileChoose.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barFileChooseControl), New DevExpress.XtraBars.LinkPersistInfo(Me.barFileChooseAdapter)})
        Me.barFileChoose.Name = "miView"
        '
        'barFileChooseControl
        '
        Me.barFileChooseControl.Caption = "Custom Schema"
        Me.barFileChooseControl.Id = 4
        Me.barFileChooseControl.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.barFileChooseControl.Name = "miSQLQuery1"
        '
        'barFileChooseAdapter
        '
        Me.barFileChooseAdapter.Caption = "Load Data"
        Me.barFileChooseAdapter.Id = 5
        Me.barFileChooseAdapter.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F3)
        Me.barFileChooseAdapter.Name = "miSQLQuery2"
        '
        'barFileOptions
        '
        Me.barFileOptions.Caption = "Run Updates "
        Me.barFileOptions.Id = 23
        Me.barFileOptions.Name = "miRunUpdates"
        '
        'barFileExit
        '
        Me.barFileExit.Caption = "Exit"
        Me.barFileExit.Id = 6
        Me.barFileExit.Name = "miExit"
        '
        'barEdit
        '
        Me.barEdit.Caption = "View"
        Me.barEdit.Id = 7
        Me.barEdit.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barEditCombine), New DevExpress.XtraBars.LinkPersistInfo(Me.barEditCopy), New DevExpress.XtraBars.LinkPersistInfo(Me.barEditReset)})
        Me.barEdit.Name = "miRunXslt"
        '
        'barEditCombine
        '
        Me.barEditCombine.Caption = "Run Xslt Using Template"
        Me.barEditCombine.Id = 8
        Me.barEditCombine.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.barEditCombine.Name = "miRunXsltUsingTemplate"
        '
        'barEditCopy
        '
        Me.barEditCopy.Caption = "Copy"
        Me.barEditCopy.Id = 9
        Me.barEditCopy.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C))
        Me.barEditCopy.Name = "miRunXsltUsingManualFilePath"
        '
        'barEditReset
        '
        Me.barEditReset.Caption = "Run Updates"
        Me.barEditReset.Id = 10
        Me.barEditReset.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.barEditReset.Name = "miImportCustomers"
        '
        'barHelp
        '
        Me.barHelp.Caption = "Help"
        Me.barHelp.Id = 11
        Me.barHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barHelpAbout), New DevExpress.XtraBars.LinkPersistInfo(Me.btnHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.barHelpTips)})
        Me.barHelp.Name = "miHelp"
        '
        'barHelpAbout
        '
        Me.barHelpAbout.Caption = "About"
        Me.barHelpAbout.Id = 12
        Me.barHelpAbout.Name = "miAbout"
        '
        'btnHelp
        '
        Me.btnHelp.Caption = "Help"
        Me.btnHelp.Id = 24
        Me.btnHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.btnHelp.Name = "miLogsDirectory"
        '
        'StatusBar1
        '
        Me.StatusBar1.BarName = "Status bar"
        Me.StatusBar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar1.DockCol = 0
        Me.StatusBar1.DockRow = 0
        Me.StatusBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.StatusItem), New DevExpress.XtraBars.LinkPersistInfo(Me.barStatusHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.barStatusAbout)})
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
        'barStatusHelp
        '
        Me.barStatusHelp.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.barStatusHelp.Caption = "Help"
        Me.barStatusHelp.Id = 21
        Me.barStatusHelp.Name = "bbiHelp"
        '
        'barStatusAbout
        '
        Me.barStatusAbout.Caption = "About"
        Me.barStatusAbout.Id = 22
        Me.barStatusAbout.Name = "bbiAbout"
        Me.barStatusAbout.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'MainBar
        '
        Me.MainBar.BarName = "MainToolbar"
        Me.MainBar.DockCol = 0
        Me.MainBar.DockRow = 1
        Me.MainBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.MainBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnGetControl), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnGetMobile, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnCombine, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnCopy, True), New DevExpress.XtraBars.LinkPersistInfo(Me.barBtnReset, True)})
        Me.MainBar.Text = "MainToolbar"
        '
        'barBtnGetControl
        '
        Me.barBtnGetControl.Caption = "Run Updates "
        Me.barBtnGetControl.Id = 13
        Me.barBtnGetControl.Name = "FirstToolButton"
        '
        'barBtnGetMobile
        '
        Me.barBtnGetMobile.Caption = "Drop Null Foreign Keys"
        Me.barBtnGetMobile.Id = 14
        Me.barBtnGetMobile.Name = "SecondToolButton"
        '
        'barBtnCombine
        '
        Me.barBtnCombine.Caption = "Run Xslt Using Template"
        Me.barBtnCombine.Enabled = False
        Me.barBtnCombine.Id = 15
        Me.barBtnCombine.Name = "ThirdToolButton"
        '
        'barBtnCopy
        '
        Me.barBtnCopy.Caption = "Run Xslt Using manual file path"
        Me.barBtnCopy.Enabled = False
        Me.barBtnCopy.Id = 16
        Me.barBtnCopy.Name = "FourthToolButton"
        '
        'barBtnReset
        '
        Me.barBtnReset.Caption = "Open Logs Folder"
        Me.barBtnReset.Id = 17
        Me.barBtnReset.Name = "FifthToolButton"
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
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(640, 58)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 341)
        '
        'btnUnInstall
        '
        Me.btnUnInstall.Location = New System.Drawing.Point(547, 75)
        Me.btnUnInstall.Name = "cmdModel"
        Me.btnUnInstall.Size = New System.Drawing.Size(75, 23)
        Me.btnUnInstall.TabIndex = 71
        Me.btnUnInstall.Text = "CSV Model"
        '
        'btnInstall
        '
        Me.btnInstall.Enabled = False
        Me.btnInstall.Location = New System.Drawing.Point(462, 75)
        Me.btnInstall.Name = "cmdTemplate"
        Me.btnInstall.Size = New System.Drawing.Size(75, 23)
        Me.btnInstall.TabIndex = 70
        Me.btnInstall.Text = "Browse"
        '
        'txtMobileClass
        '
        Me.txtMobileClass.Location = New System.Drawing.Point(431, 50)
        Me.txtMobileClass.Name = "UcbMtTemplateIdType"
        Me.txtMobileClass.Size = New System.Drawing.Size(191, 20)
        Me.txtMobileClass.TabIndex = 33
        '
        'txtControlClass
        '
        Me.txtControlClass.Location = New System.Drawing.Point(431, 25)
        Me.txtControlClass.Name = "UcbStarTemplateIdType"
        Me.txtControlClass.Size = New System.Drawing.Size(191, 20)
        Me.txtControlClass.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(352, 54)
        Me.Label7.Name = "LabelControl1"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Mt Template ID"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(352, 29)
        Me.Label6.Name = "LabelControl2"
        Me.Label6.Size = New System.Drawing.Size(78, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Star Template ID"
        '
        'cboMobile
        '
        Me.cboMobile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMobile.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboMobile.FormattingEnabled = True
        Me.cboMobile.Location = New System.Drawing.Point(105, 50)
        Me.cboMobile.Name = "UcbMT"
        Me.cboMobile.Size = New System.Drawing.Size(241, 21)
        Me.cboMobile.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(7, 54)
        Me.Label4.Name = "LabelControl6"
        Me.Label4.Size = New System.Drawing.Size(87, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "MT XML Template"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 29)
        Me.Label3.Name = "LabelControl3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "STAR XML template"
        '
        'cboControl
        '
        Me.cboControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboControl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboControl.FormattingEnabled = True
        Me.cboControl.Location = New System.Drawing.Point(105, 25)
        Me.cboControl.Name = "UcbStarTemplate"
        Me.cboControl.Size = New System.Drawing.Size(241, 21)
        Me.cboControl.TabIndex = 25
        '
        'GroupBox2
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
        'lblMobile
        '
        Me.lblMobile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMobile.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMobile.Location = New System.Drawing.Point(91, 44)
        Me.lblMobile.Name = "LabelControl10"
        Me.lblMobile.Size = New System.Drawing.Size(533, 13)
        Me.lblMobile.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 44)
        Me.Label2.Name = "LabelControl9"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Mobile number"
        '
        'lblCtrl
        '
        Me.lblCtrl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCtrl.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCtrl.Location = New System.Drawing.Point(91, 28)
        Me.lblCtrl.Name = "LabelControl8"
        Me.lblCtrl.Size = New System.Drawing.Size(533, 13)
        Me.lblCtrl.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(30, 28)
        Me.Label1.Name = "LabelControl7"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Account"
        '
        'MenuStrip1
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
        'ChooseToolStripMenuItem
        '
        Me.ChooseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ControlDLLToolStripMenuItem, Me.AdapterDLLToolStripMenuItem})
        Me.ChooseToolStripMenuItem.Name = "TempDbInstallToolStripMenuItem"
        Me.ChooseToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ChooseToolStripMenuItem.Text = "Temp DB Install"
        '
        'ControlDLLToolStripMenuItem
        '
        Me.ControlDLLToolStripMenuItem.Name = "SqlQuery1ToolStripMenuItem"
        Me.ControlDLLToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.ControlDLLToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ControlDLLToolStripMenuItem.Text = "Custom Schema"
        '
        'AdapterDLLToolStripMenuItem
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
        'CombineToolStripMenuItem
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
        'ResetToolStripMenuItem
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
        'tc1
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
        'tpBrowser
        '
        Me.tpBrowser.ContextMenuStrip = Me.cms1
        Me.tpBrowser.Controls.Add(Me.Compat)
        Me.tpBrowser.Name = "tabqueryText"
        Me.tpBrowser.Size = New System.Drawing.Size(628, 73)
        Me.tpBrowser.Text = "Instructions"
        '
        'cms1
        '
        Me.cms1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiCopy, Me.tsmiPaste, Me.tsmiCut})
        Me.cms1.Name = "ctxtQuery"
        Me.cms1.Size = New System.Drawing.Size(113, 70)
        '
        'tsmiCopy
        '
        Me.tsmiCopy.Name = "tsiCopy"
        Me.tsmiCopy.Size = New System.Drawing.Size(112, 22)
        Me.tsmiCopy.Text = "Copy"
        '
        'tsmiPaste
        '
        Me.tsmiPaste.Name = "tsiPaste"
        Me.tsmiPaste.Size = New System.Drawing.Size(112, 22)
        Me.tsmiPaste.Text = "Paste"
        '
        'tsmiCut
        '
        Me.tsmiCut.Name = "tsiCut"
        Me.tsmiCut.Size = New System.Drawing.Size(112, 22)
        Me.tsmiCut.Text = "Cut"
        '
        'Compat
        '
        Me.Compat.ContextMenuStrip = Me.cms1
        Me.Compat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Compat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Compat.Location = New System.Drawing.Point(0, 0)
        Me.Compat.Name = "txtSQLQuery"
        Me.Compat.Size = New System.Drawing.Size(628, 73)
        Me.Compat.TabIndex = 20
        Me.Compat.Text = ""
        '
        'tpSafe
        '
        Me.tpSafe.ContextMenuStrip = Me.cms1
        Me.tpSafe.Controls.Add(Me.Safe)
        Me.tpSafe.Name = "tabResults"
        Me.tpSafe.Size = New System.Drawing.Size(628, 73)
        Me.tpSafe.Text = "Instuctions after translation"
        '
        'Safe
        '
        Me.Safe.ContextMenuStrip = Me.cms1
        Me.Safe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Safe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Safe.Location = New System.Drawing.Point(0, 0)
        Me.Safe.Name = "txtSQLResults"
        Me.Safe.Size = New System.Drawing.Size(628, 73)
        Me.Safe.TabIndex = 21
        Me.Safe.Text = ""
        '
        'lblCompatBrowser
        '
        Me.lblCompatBrowser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCompatBrowser.AutoSize = True
        Me.lblCompatBrowser.Location = New System.Drawing.Point(4, 353)
        Me.lblCompatBrowser.Name = "Label2"
        Me.lblCompatBrowser.Size = New System.Drawing.Size(109, 13)
        Me.lblCompatBrowser.TabIndex = 29
        Me.lblCompatBrowser.Text = "Select output directory"
        '
        'lblWebConfig
        '
        Me.lblWebConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblWebConfig.AutoSize = True
        Me.lblWebConfig.Location = New System.Drawing.Point(27, 376)
        Me.lblWebConfig.Name = "Label1"
        Me.lblWebConfig.Size = New System.Drawing.Size(86, 13)
        Me.lblWebConfig.TabIndex = 30
        Me.lblWebConfig.Text = "Select output file"
        '
        'txtCompatBrowser
        '
        Me.txtCompatBrowser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCompatBrowser.Location = New System.Drawing.Point(116, 349)
        Me.txtCompatBrowser.MenuManager = Me.BarManager1
        Me.txtCompatBrowser.Name = "txtOutputFile"
        Me.txtCompatBrowser.Size = New System.Drawing.Size(338, 20)
        Me.txtCompatBrowser.TabIndex = 39
        '
        'txtWebConfig
        '
        Me.txtWebConfig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWebConfig.Location = New System.Drawing.Point(116, 372)
        Me.txtWebConfig.MenuManager = Me.BarManager1
        Me.txtWebConfig.Name = "txtOutputDir"
        Me.txtWebConfig.Size = New System.Drawing.Size(338, 20)
        Me.txtWebConfig.TabIndex = 40
        '
        'btnCompatBrowser
        '
        Me.btnCompatBrowser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCompatBrowser.Location = New System.Drawing.Point(458, 349)
        Me.btnCompatBrowser.Name = "cmdOutPutFile"
        Me.btnCompatBrowser.Size = New System.Drawing.Size(24, 20)
        Me.btnCompatBrowser.TabIndex = 41
        Me.btnCompatBrowser.Text = "..."
        '
        'btnWebConfig
        '
        Me.btnWebConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWebConfig.Location = New System.Drawing.Point(458, 372)
        Me.btnWebConfig.Name = "cmdOutputDir"
        Me.btnWebConfig.Size = New System.Drawing.Size(24, 20)
        Me.btnWebConfig.TabIndex = 42
        Me.btnWebConfig.Text = "..."
        '
        'chkCompatBrowser
        '
        Me.chkCompatBrowser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCompatBrowser.EditValue = True
        Me.chkCompatBrowser.Location = New System.Drawing.Point(487, 350)
        Me.chkCompatBrowser.MenuManager = Me.BarManager1
        Me.chkCompatBrowser.Name = "chkIsDefaultFile"
        Me.chkCompatBrowser.Properties.Caption = "Default"
        Me.chkCompatBrowser.Size = New System.Drawing.Size(46, 19)
        Me.chkCompatBrowser.TabIndex = 47
        Me.chkCompatBrowser.ToolTip = "Use default out put file or select desaired file name"
        '
        'chkWebConfig
        '
        Me.chkWebConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkWebConfig.EditValue = True
        Me.chkWebConfig.Location = New System.Drawing.Point(487, 373)
        Me.chkWebConfig.MenuManager = Me.BarManager1
        Me.chkWebConfig.Name = "chkIsDefaultDir"
        Me.chkWebConfig.Properties.Caption = "Default"
        Me.chkWebConfig.Size = New System.Drawing.Size(56, 19)
        Me.chkWebConfig.TabIndex = 52
        Me.chkWebConfig.ToolTip = "Use default out put file or select desaired file name"
        '
        'btnInsertWebConfig
        '
        Me.btnInsertWebConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsertWebConfig.Enabled = False
        Me.btnInsertWebConfig.Location = New System.Drawing.Point(560, 370)
        Me.btnInsertWebConfig.Name = "cmdOK"
        Me.btnInsertWebConfig.Size = New System.Drawing.Size(75, 23)
        Me.btnInsertWebConfig.TabIndex = 57
        Me.btnInsertWebConfig.Text = "OK"
        '
        'btnInsertCompatBrowser
        '
        Me.btnInsertCompatBrowser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsertCompatBrowser.Enabled = False
        Me.btnInsertCompatBrowser.Location = New System.Drawing.Point(560, 347)
        Me.btnInsertCompatBrowser.Name = "cmdCancel"
        Me.btnInsertCompatBrowser.Size = New System.Drawing.Size(75, 23)
        Me.btnInsertCompatBrowser.TabIndex = 58
        Me.btnInsertCompatBrowser.Text = "OK"
        '
        'barHelpTips
        '
        Me.barHelpTips.Caption = "Logs Directory"
        Me.barHelpTips.Id = 25
        Me.barHelpTips.Name = "BarButtonItem1"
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
        Me.Controls.Add(Me.btnInsertCompatBrowser)
        Me.Controls.Add(Me.chkWebConfig)
        Me.Controls.Add(Me.btnInsertWebConfig)
        Me.Controls.Add(Me.chkCompatBrowser)
        Me.Controls.Add(Me.txtWebConfig)
        Me.Controls.Add(Me.btnWebConfig)
        Me.Controls.Add(Me.btnCompatBrowser)
        Me.Controls.Add(Me.txtCompatBrowser)
        Me.Controls.Add(Me.lblWebConfig)
        Me.Controls.Add(Me.lblCompatBrowser)
        Me.Controls.Add(Me.tc1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(648, 450)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oscar to CSV convertor (Version 1)"
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtMobilePath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtCompatBrowser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebConfig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCompatBrowser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWebConfig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
