' Declares the tool's main window as a DevExpress XtraForm, holding every control, menu item and
' bar item in a Friend WithEvents field so that handlers can attach through Handles clauses.
' Alongside the controls, the class keeps licensing state from an EncryptedLicenseProvider, a
' cached value and a current path. Creating an instance runs the field initializers first, so the
' license is requested before the constructor body calls InitializeComponent to build the
' controls. Dispose releases the component container before handing cleanup to the base form.
Imports System.IO
Imports System.Text
Imports Licensing
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace MobileAdapterTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a control to a WithEvents field is what connects any Handles-clause handlers, and
    ''' assigning a different control moves those handlers to it. Friend scope lets other code in
    ''' the same assembly reach these controls.
    ''' </summary>
    Friend WithEvents GroupBox1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtMobileClass As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtControlClass As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboMobile As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboControl As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblMobile As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCtrl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChooseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlDLLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdapterDLLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CombineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The tab control groups the browser and safe pages, each of which hosts one of the two
    ''' RichTextBoxes declared below; cms1 is a separate context menu offering copy, cut and paste.
    ''' </summary>
    Friend WithEvents tc1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Compat As System.Windows.Forms.RichTextBox
    Friend WithEvents Safe As System.Windows.Forms.RichTextBox
    Friend WithEvents cms1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tpBrowser As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpSafe As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The BarManager owns both the main bar and the status bar together with their items. The four
    ''' dock controls further down mark the form edges where those bars can sit.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barFile As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barFileChoose As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barFileChooseControl As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barFileChooseAdapter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barFileExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barEdit As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barEditCombine As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barEditCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barEditReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents barHelpAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StatusBar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barBtnGetControl As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnGetMobile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnCombine As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barBtnReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents barStatusHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barStatusAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barFileOptions As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblWebConfig As System.Windows.Forms.Label
    Friend WithEvents lblCompatBrowser As System.Windows.Forms.Label
    Friend WithEvents txtWebConfig As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCompatBrowser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCompatBrowser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnWebConfig As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkCompatBrowser As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWebConfig As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnInsertCompatBrowser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInsertWebConfig As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtMobilePath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnUnInstall As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInstall As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents barHelpTips As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' One provider is created per form instance. Its GetLicense call on the next line runs during
    ''' construction, before InitializeComponent, because VB runs instance field initializers
    ''' straight after the implicit base constructor call.
    ''' </summary>
    Dim _licenseProvider As New EncryptedLicenseProvider
    ''' <summary>
    ''' The key is read from string table entry 899 rather than written as a literal, and the
    ''' license is requested with the default activation flags once per form instance.
    ''' </summary>
    Dim _license As EncryptedLicense = _licenseProvider.GetLicense(StringTable.GetString(899), ActivationFlags.Default)
    ''' <summary>
    ''' Starts as False, as every Boolean field does, so the license counts as unchecked until some
    ''' code sets this flag.
    ''' </summary>
    Dim _licenseChecked As Boolean
    ''' <summary>
    ''' Declared as Object even though it is initialised from a string table lookup, so code must
    ''' cast it back before treating it as text.
    ''' </summary>
    Private _cachedValue As Object = StringTable.GetString(11298)
    ''' <summary>
    ''' Holds Nothing until assigned, so any use must allow for an unset path.
    ''' </summary>
    Private _currentPath As String

#Region "Init"

#Region "  Init Form  "

    ''' <summary>
    ''' Builds the designer's controls; the license fields above are already set by the time this
    ''' runs.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

#End Region

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's cleanup run even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call. When disposing is False
            ' the call comes from finalization, where managed objects must not be touched, and the
            ' Nothing check covers a container that was never created.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Passes the same disposing flag on, so the base XtraForm frees its own handles and
            ' child controls in step with this class.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
