Namespace MobileAdapterTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox1
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox1))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.OKButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelProductName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelVersion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelCopyright = New DevExpress.XtraEditors.LabelControl()
        Me.LabelCompanyName = New DevExpress.XtraEditors.LabelControl()
        Me.TextBoxDescription = New DevExpress.XtraEditors.LabelControl()
        Me.RegisterLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LicenseStatusLabel = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, -3)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(225, 217)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoPictureBox.TabIndex = 7
        Me.LogoPictureBox.TabStop = False
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(457, 187)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(49, 20)
        Me.OKButton.TabIndex = 12
        Me.OKButton.Text = "&OK"
        '
        'LabelProductName
        '
        Me.LabelProductName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelProductName.Location = New System.Drawing.Point(231, 7)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(275, 14)
        Me.LabelProductName.TabIndex = 14
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelVersion.Location = New System.Drawing.Point(231, 27)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(275, 14)
        Me.LabelVersion.TabIndex = 15
        '
        'LabelCopyright
        '
        Me.LabelCopyright.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelCopyright.Location = New System.Drawing.Point(231, 47)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(275, 14)
        Me.LabelCopyright.TabIndex = 16
        Me.LabelCopyright.Text = "Label3"
        '
        'LabelCompanyName
        '
        Me.LabelCompanyName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelCompanyName.Location = New System.Drawing.Point(231, 67)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        Me.LabelCompanyName.Size = New System.Drawing.Size(275, 14)
        Me.LabelCompanyName.TabIndex = 17
        Me.LabelCompanyName.Text = "Label3"
        '
        'TextBoxDescription
        '
        Me.TextBoxDescription.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.TextBoxDescription.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TextBoxDescription.Location = New System.Drawing.Point(231, 87)
        Me.TextBoxDescription.Name = "TextBoxDescription"
        Me.TextBoxDescription.Size = New System.Drawing.Size(275, 45)
        Me.TextBoxDescription.TabIndex = 18
        '
        'RegisterLabel
        '
        Me.RegisterLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.RegisterLabel.Location = New System.Drawing.Point(231, 142)
        Me.RegisterLabel.Name = "lblRegister"
        Me.RegisterLabel.Size = New System.Drawing.Size(275, 14)
        Me.RegisterLabel.TabIndex = 19
        '
        'LicenseStatusLabel
        '
        Me.LicenseStatusLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LicenseStatusLabel.Location = New System.Drawing.Point(231, 163)
        Me.LicenseStatusLabel.Name = "Label2"
        Me.LicenseStatusLabel.Size = New System.Drawing.Size(275, 14)
        Me.LicenseStatusLabel.TabIndex = 20
        '
        'AboutBox1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 212)
        Me.Controls.Add(Me.LicenseStatusLabel)
        Me.Controls.Add(Me.RegisterLabel)
        Me.Controls.Add(Me.TextBoxDescription)
        Me.Controls.Add(Me.LabelCompanyName)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelProductName)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox1"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AboutBox1"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents OKButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelProductName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelCopyright As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelCompanyName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBoxDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RegisterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LicenseStatusLabel As DevExpress.XtraEditors.LabelControl

End Class
End Namespace
