Namespace MobileAdapterTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton
        Me.OptionsGroup = New DevExpress.XtraEditors.GroupControl
        Me.ColorsCheckBox = New DevExpress.XtraEditors.CheckEdit
        Me.BrowsePathButton = New DevExpress.XtraEditors.SimpleButton
        Me.DefaultPathText = New DevExpress.XtraEditors.TextEdit
        Me.UseDefaultPathCheck = New DevExpress.XtraEditors.CheckEdit
        Me.SplashScreenCheck = New DevExpress.XtraEditors.CheckEdit
        Me.GacUtilCheck = New DevExpress.XtraEditors.CheckEdit
        Me.GacUtilText = New DevExpress.XtraEditors.TextEdit
        Me.FindGacUtilButton = New DevExpress.XtraEditors.SimpleButton
        CType(Me.OptionsGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.ColorsCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultPathText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UseDefaultPathCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplashScreenCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GacUtilCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GacUtilText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.OkButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkButton.Location = New System.Drawing.Point(393, 150)
        Me.OkButton.Name = "btnOK"
        Me.OkButton.Size = New System.Drawing.Size(75, 23)
        Me.OkButton.TabIndex = 1
        Me.OkButton.Text = "OK"
        '
        'btnCancel
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(312, 150)
        Me.CancelButton.Name = "btnCancel"
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "Cancel"
        '
        'GroupControl1
        '
        Me.OptionsGroup.Controls.Add(Me.FindGacUtilButton)
        Me.OptionsGroup.Controls.Add(Me.GacUtilText)
        Me.OptionsGroup.Controls.Add(Me.GacUtilCheck)
        Me.OptionsGroup.Controls.Add(Me.ColorsCheckBox)
        Me.OptionsGroup.Controls.Add(Me.BrowsePathButton)
        Me.OptionsGroup.Controls.Add(Me.DefaultPathText)
        Me.OptionsGroup.Controls.Add(Me.UseDefaultPathCheck)
        Me.OptionsGroup.Controls.Add(Me.SplashScreenCheck)
        Me.OptionsGroup.Location = New System.Drawing.Point(4, 5)
        Me.OptionsGroup.Name = "GroupControl1"
        Me.OptionsGroup.Size = New System.Drawing.Size(459, 139)
        Me.OptionsGroup.TabIndex = 3
        Me.OptionsGroup.Text = "Options"
        '
        'chkColors
        '
        Me.ColorsCheckBox.EditValue = True
        Me.ColorsCheckBox.Location = New System.Drawing.Point(3, 78)
        Me.ColorsCheckBox.Name = "chkColors"
        Me.ColorsCheckBox.Properties.Caption = "Color code window levels"
        Me.ColorsCheckBox.Size = New System.Drawing.Size(138, 19)
        Me.ColorsCheckBox.TabIndex = 11
        '
        'btnGetDefaultPath
        '
        Me.BrowsePathButton.Location = New System.Drawing.Point(428, 50)
        Me.BrowsePathButton.Name = "btnGetDefaultPath"
        Me.BrowsePathButton.Size = New System.Drawing.Size(25, 23)
        Me.BrowsePathButton.TabIndex = 10
        Me.BrowsePathButton.Text = "..."
        Me.BrowsePathButton.Visible = False
        '
        'txtDefaultPath
        '
        Me.DefaultPathText.Location = New System.Drawing.Point(111, 51)
        Me.DefaultPathText.Name = "txtDefaultPath"
        Me.DefaultPathText.Size = New System.Drawing.Size(312, 20)
        Me.DefaultPathText.TabIndex = 9
        Me.DefaultPathText.Visible = False
        '
        'chkUseDefaultPath
        '
        Me.UseDefaultPathCheck.EditValue = True
        Me.UseDefaultPathCheck.Location = New System.Drawing.Point(3, 52)
        Me.UseDefaultPathCheck.Name = "chkUseDefaultPath"
        Me.UseDefaultPathCheck.Properties.Caption = "Use Default path"
        Me.UseDefaultPathCheck.Size = New System.Drawing.Size(107, 19)
        Me.UseDefaultPathCheck.TabIndex = 8
        '
        'chkSplashScreen
        '
        Me.SplashScreenCheck.EditValue = True
        Me.SplashScreenCheck.Location = New System.Drawing.Point(3, 30)
        Me.SplashScreenCheck.Name = "chkSplashScreen"
        Me.SplashScreenCheck.Properties.Caption = "Show Splash Screen at Startup"
        Me.SplashScreenCheck.Size = New System.Drawing.Size(177, 19)
        Me.SplashScreenCheck.TabIndex = 7
        '
        'chkGacUtil
        '
        Me.GacUtilCheck.Location = New System.Drawing.Point(3, 103)
        Me.GacUtilCheck.Name = "chkGacUtil"
        Me.GacUtilCheck.Properties.Caption = "GACUtil"
        Me.GacUtilCheck.Size = New System.Drawing.Size(75, 19)
        Me.GacUtilCheck.TabIndex = 12
        '
        'txtGacUtil
        '
        Me.GacUtilText.Location = New System.Drawing.Point(111, 105)
        Me.GacUtilText.Name = "txtGacUtil"
        Me.GacUtilText.Size = New System.Drawing.Size(312, 20)
        Me.GacUtilText.TabIndex = 13
        '
        'btnFindGacUtil
        '
        Me.FindGacUtilButton.Location = New System.Drawing.Point(430, 105)
        Me.FindGacUtilButton.Name = "btnFindGacUtil"
        Me.FindGacUtilButton.Size = New System.Drawing.Size(25, 23)
        Me.FindGacUtilButton.TabIndex = 14
        Me.FindGacUtilButton.Text = "..."
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        MyBase.CancelButton = Me.CancelButton
        Me.ClientSize = New System.Drawing.Size(471, 177)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Settings"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        CType(Me.OptionsGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsGroup.ResumeLayout(False)
        CType(Me.ColorsCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultPathText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UseDefaultPathCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplashScreenCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GacUtilCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GacUtilText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ColorsCheckBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BrowsePathButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DefaultPathText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UseDefaultPathCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SplashScreenCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FindGacUtilButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GacUtilText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GacUtilCheck As DevExpress.XtraEditors.CheckEdit
End Class
End Namespace
