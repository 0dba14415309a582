' Stand-in for DevExpress XtraEditors (commercial toolkit, not served by any registry): a small
' working replacement on System.Windows.Forms.

Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    ''' <summary>
    ''' Offers each key to its BarManager before any control or menu strip sees it, so that a bar
    ''' item's shortcut runs its handler once and nothing else takes the same key.
    ''' </summary>
    Public Class XtraForm
        Inherits Form

        Friend ShortcutManager As BarManager

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            If ShortcutManager IsNot Nothing AndAlso ShortcutManager.ProcessShortcut(keyData) Then Return True
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ''' <summary>
        ''' Mono's Application.Exit raises FormClosing but never FormClosed, so the form raises it
        ''' here when the program exits, as it is raised on .NET.
        ''' </summary>
        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            MyBase.OnFormClosing(e)
            If e.CloseReason = CloseReason.ApplicationExitCall AndAlso Not e.Cancel Then OnFormClosed(New FormClosedEventArgs(e.CloseReason))
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    ''' <summary>
    ''' Sizes itself to its text unless AutoSizeMode is None, which keeps the size that was set;
    ''' a label of fixed size wraps its text.
    ''' </summary>
    Public Class LabelControl
        Inherits Label

        Private _autoSizeMode As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance() As New AppearanceObject()

        Public Property AutoSizeMode() As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = value <> LabelAutoSizeMode.None
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A text box whose EditValueChanged follows every change of its text.
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox

        Private _toolTip As String = ""
        Private _toolTipTitle As String = ""
        Private _tip As System.Windows.Forms.ToolTip

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public ReadOnly Property Properties() As RepositoryItemTextEdit
        Public Property MenuManager() As BarManager

        Public Property ToolTip() As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                _tip = ShowTip(_tip, Me, _toolTip, _toolTipTitle)
            End Set
        End Property

        Public Property ToolTipTitle() As String
            Get
                Return _toolTipTitle
            End Get
            Set(ByVal value As String)
                _toolTipTitle = value
                _tip = ShowTip(_tip, Me, _toolTip, _toolTipTitle)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _tip IsNot Nothing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' A check box whose EditValue is its Checked state; its events fire on every change, by code
    ''' or by the user.
    ''' </summary>
    Public Class CheckEdit
        Inherits CheckBox

        Private _raisedState As CheckState
        Private _toolTip As String = ""
        Private _tip As System.Windows.Forms.ToolTip

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub

        Public ReadOnly Property Properties() As RepositoryItemCheckEdit
        Public Property MenuManager() As BarManager

        Public Property EditValue() As Object
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = value IsNot Nothing AndAlso Not Convert.IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property

        Public Property ToolTip() As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                _tip = ShowTip(_tip, Me, _toolTip, "")
            End Set
        End Property

        ''' <summary>
        ''' Mono raises only CheckedChanged when code sets Checked, .NET raises both, so
        ''' CheckStateChanged is raised from here too, once for each new state.
        ''' </summary>
        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            OnCheckStateChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnCheckStateChanged(ByVal e As EventArgs)
            If CheckState = _raisedState Then Return
            _raisedState = CheckState
            MyBase.OnCheckStateChanged(e)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _tip IsNot Nothing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Friend Module EditorToolTips
        ''' <summary>
        ''' Gives the control its own tip component on first use, since a title belongs to the
        ''' component and not to one control.
        ''' </summary>
        Friend Function ShowTip(ByVal tip As System.Windows.Forms.ToolTip, ByVal control As Control, ByVal text As String, ByVal title As String) As System.Windows.Forms.ToolTip
            If tip Is Nothing Then tip = New System.Windows.Forms.ToolTip()
            tip.ToolTipTitle = title
            tip.SetToolTip(control, text)
            Return tip
        End Function
    End Module

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' The settings of a text edit; AutoHeight lets its owner fit its height to the font.
    ''' </summary>
    Public Class RepositoryItemTextEdit
        Implements ISupportInitialize

        Private ReadOnly _owner As TextEdit
        Private _autoHeight As Boolean = True

        Public Sub New()
        End Sub

        Friend Sub New(ByVal owner As TextEdit)
            _owner = owner
        End Sub

        Public Property Name() As String

        Public Property AutoHeight() As Boolean
            Get
                Return _autoHeight
            End Get
            Set(ByVal value As Boolean)
                _autoHeight = value
                If _owner IsNot Nothing Then _owner.AutoSize = value
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' The settings of a check edit; Caption is the text beside its box.
    ''' </summary>
    Public Class RepositoryItemCheckEdit
        Implements ISupportInitialize

        Private ReadOnly _owner As CheckEdit

        Friend Sub New(ByVal owner As CheckEdit)
            _owner = owner
        End Sub

        Public Property Caption() As String
            Get
                Return _owner.Text
            End Get
            Set(ByVal value As String)
                _owner.Text = value
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
