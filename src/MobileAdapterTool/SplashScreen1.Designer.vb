Namespace MobileAdapterTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class SplashScreen1
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen1))
        Me.SplashTimer = New System.Windows.Forms.Timer(Me.components)
        Me.VersionLabel = New System.Windows.Forms.Label
        Me.CopyrightLabel = New System.Windows.Forms.Label
        Me.ApplicationTitleLabel = New System.Windows.Forms.Label
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.GoButton = New DevExpress.XtraEditors.SimpleButton
        Me.RegisterLabel = New DevExpress.XtraEditors.LabelControl
        Me.DetailLabel = New DevExpress.XtraEditors.LabelControl
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplashTimer
        '
        Me.SplashTimer.Interval = 2000
        '
        'VersionLabel
        '
        Me.VersionLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.Location = New System.Drawing.Point(296, 148)
        Me.VersionLabel.Name = "Version"
        Me.VersionLabel.Size = New System.Drawing.Size(226, 23)
        Me.VersionLabel.TabIndex = 4
        Me.VersionLabel.Text = "Version"
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CopyrightLabel.BackColor = System.Drawing.Color.Transparent
        Me.CopyrightLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyrightLabel.Location = New System.Drawing.Point(296, 210)
        Me.CopyrightLabel.Name = "Copyright"
        Me.CopyrightLabel.Size = New System.Drawing.Size(226, 16)
        Me.CopyrightLabel.TabIndex = 5
        Me.CopyrightLabel.Text = "Copyright"
        '
        'ApplicationTitleLabel
        '
        Me.ApplicationTitleLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ApplicationTitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationTitleLabel.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplicationTitleLabel.Location = New System.Drawing.Point(296, 28)
        Me.ApplicationTitleLabel.Name = "ApplicationTitle"
        Me.ApplicationTitleLabel.Size = New System.Drawing.Size(226, 113)
        Me.ApplicationTitleLabel.TabIndex = 3
        Me.ApplicationTitleLabel.Text = "Application Title"
        Me.ApplicationTitleLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 1)
        Me.LogoPictureBox.Name = "PictureBox1"
        Me.LogoPictureBox.Size = New System.Drawing.Size(291, 260)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoPictureBox.TabIndex = 6
        Me.LogoPictureBox.TabStop = False
        '
        'GoButton
        '
        Me.GoButton.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GoButton.Location = New System.Drawing.Point(462, 229)
        Me.GoButton.Name = "btnGo"
        Me.GoButton.Size = New System.Drawing.Size(60, 25)
        Me.GoButton.TabIndex = 7
        Me.GoButton.Text = "Go"
        '
        'RegisterLabel
        '
        Me.RegisterLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.RegisterLabel.Location = New System.Drawing.Point(296, 175)
        Me.RegisterLabel.Name = "lblRegister"
        Me.RegisterLabel.Size = New System.Drawing.Size(226, 14)
        Me.RegisterLabel.TabIndex = 8
        '
        'DetailLabel
        '
        Me.DetailLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.DetailLabel.Location = New System.Drawing.Point(296, 193)
        Me.DetailLabel.Name = "Label2"
        Me.DetailLabel.Size = New System.Drawing.Size(226, 14)
        Me.DetailLabel.TabIndex = 9
        '
        'SplashScreen1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.DetailLabel)
        Me.Controls.Add(Me.RegisterLabel)
        Me.Controls.Add(Me.GoButton)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.CopyrightLabel)
        Me.Controls.Add(Me.ApplicationTitleLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplashTimer As System.Windows.Forms.Timer
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents CopyrightLabel As System.Windows.Forms.Label
    Friend WithEvents ApplicationTitleLabel As System.Windows.Forms.Label
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GoButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RegisterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailLabel As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
