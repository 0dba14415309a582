' Stand-in for DevExpress XtraBars (commercial toolkit, not served by any registry): a small working
' replacement on System.Windows.Forms. At EndInit the BarManager turns its bars into a MenuStrip,
' ToolStrips and a StatusStrip inside the form's BarDockControls.

Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Top
        Bottom
    End Enum

    <Flags()>
    Public Enum BarCanDockStyle
        Top = 4
        Bottom = 16
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Private ReadOnly _item As BarItem

        Friend Sub New(ByVal item As BarItem)
            _item = item
        End Sub

        Public ReadOnly Property Item() As BarItem
            Get
                Return _item
            End Get
        End Property
    End Class

    Public Class BarShortcut
        Private ReadOnly _key As Keys

        Public Sub New(ByVal key As Keys)
            _key = key
        End Sub

        Friend ReadOnly Property Key() As Keys
            Get
                Return _key
            End Get
        End Property

        Friend ReadOnly Property DisplayText() As String
            Get
                Return New KeysConverter().ConvertToString(_key)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One entry of a bar or a sub menu; beginGroup puts a separator before it.
    ''' </summary>
    Public Class LinkPersistInfo
        Friend ReadOnly Item As BarItem
        Friend ReadOnly BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem)
            Me.New(item, False)
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    ''' <summary>
    ''' An item shown by one strip item (a link) per place it is linked into; every change of its
    ''' state is copied to all its links at once. Each link's Tag is the item.
    ''' </summary>
    Public MustInherit Class BarItem
        Friend ReadOnly Links As New List(Of ToolStripItem)
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility
        Private _alignment As BarItemLinkAlignment

        Public Event ItemClick As ItemClickEventHandler

        Public Property Id() As Integer
        Public Property Name() As String

        Public Property Caption() As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                UpdateLinks()
            End Set
        End Property

        Public Property Enabled() As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                UpdateLinks()
            End Set
        End Property

        Public Property Visibility() As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(ByVal value As BarItemVisibility)
                _visibility = value
                UpdateLinks()
            End Set
        End Property

        Public Property Alignment() As BarItemLinkAlignment
            Get
                Return _alignment
            End Get
            Set(ByVal value As BarItemLinkAlignment)
                _alignment = value
                UpdateLinks()
            End Set
        End Property

        Friend ReadOnly Property CanClick() As Boolean
            Get
                Return _enabled AndAlso _visibility <> BarItemVisibility.Never
            End Get
        End Property

        Friend Sub UpdateLinks()
            For Each link As ToolStripItem In Links
                UpdateLink(link)
            Next
        End Sub

        Friend Overridable Sub UpdateLink(ByVal link As ToolStripItem)
            link.Text = _caption
            link.Enabled = _enabled
            link.Visible = _visibility <> BarItemVisibility.Never
            link.Alignment = If(_alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
        End Sub

        ''' <summary>
        ''' Raised for a click on any link and for the shortcut; a disabled or hidden item ignores
        ''' both, whatever the strip item does.
        ''' </summary>
        Friend Sub PerformClick()
            If CanClick Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Sub OnLinkClick(ByVal sender As Object, ByVal e As EventArgs)
            PerformClick()
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Private _itemShortcut As BarShortcut

        Public Property ItemShortcut() As BarShortcut
            Get
                Return _itemShortcut
            End Get
            Set(ByVal value As BarShortcut)
                _itemShortcut = value
                UpdateLinks()
            End Set
        End Property

        ''' <summary>
        ''' A menu link shows the shortcut only as text: the form dispatches the key, never the strip.
        ''' </summary>
        Friend Overrides Sub UpdateLink(ByVal link As ToolStripItem)
            MyBase.UpdateLink(link)
            Dim menuItem As ToolStripMenuItem = TryCast(link, ToolStripMenuItem)
            If menuItem IsNot Nothing AndAlso _itemShortcut IsNot Nothing Then
                menuItem.ShortcutKeyDisplayString = _itemShortcut.DisplayText
            End If
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Private ReadOnly _linksPersistInfo As New List(Of LinkPersistInfo)

        Public ReadOnly Property LinksPersistInfo() As List(Of LinkPersistInfo)
            Get
                Return _linksPersistInfo
            End Get
        End Property
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Private ReadOnly _appearance As New AppearanceObject()

        Public ReadOnly Property Appearance() As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property TextAlignment() As StringAlignment

        Friend Overrides Sub UpdateLink(ByVal link As ToolStripItem)
            MyBase.UpdateLink(link)
            If _appearance.Options.UseForeColor Then link.ForeColor = _appearance.ForeColor
            Select Case TextAlignment
                Case StringAlignment.Center
                    link.TextAlign = ContentAlignment.MiddleCenter
                Case StringAlignment.Far
                    link.TextAlign = ContentAlignment.MiddleRight
                Case Else
                    link.TextAlign = ContentAlignment.MiddleLeft
            End Select
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization() As Boolean = True
        Public Property DrawDragBorder() As Boolean = True
        Public Property UseWholeRow() As Boolean
    End Class

    Public Class Bar
        Private ReadOnly _linksPersistInfo As New List(Of LinkPersistInfo)
        Private ReadOnly _optionsBar As New BarOptions()

        Public Property BarName() As String = ""
        Public Property Text() As String = ""
        Public Property DockCol() As Integer
        Public Property DockRow() As Integer
        Public Property DockStyle() As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle() As BarCanDockStyle = BarCanDockStyle.Top Or BarCanDockStyle.Bottom

        Public ReadOnly Property LinksPersistInfo() As List(Of LinkPersistInfo)
            Get
                Return _linksPersistInfo
            End Get
        End Property

        Public ReadOnly Property OptionsBar() As BarOptions
            Get
                Return _optionsBar
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds the strips docked on one side of the form and keeps its height to theirs, so that it
    ''' covers none of the form's other controls.
    ''' </summary>
    Public Class BarDockControl
        Inherits Control

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Dock <> System.Windows.Forms.DockStyle.Top AndAlso Dock <> System.Windows.Forms.DockStyle.Bottom Then Return
            Dim total As Integer = 0
            For Each child As Control In Controls
                total += child.Height
            Next
            If Height <> total Then Height = total
        End Sub
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _bars As New List(Of Bar)
        Private ReadOnly _dockControls As New List(Of BarDockControl)
        Private ReadOnly _items As New List(Of BarItem)
        Private _form As Control
        Private _built As Boolean

        Public ReadOnly Property Bars() As List(Of Bar)
            Get
                Return _bars
            End Get
        End Property

        Public ReadOnly Property DockControls() As List(Of BarDockControl)
            Get
                Return _dockControls
            End Get
        End Property

        Public ReadOnly Property Items() As List(Of BarItem)
            Get
                Return _items
            End Get
        End Property

        Public Property MaxItemId() As Integer
        Public Property StatusBar() As Bar

        Public Property Form() As Control
            Get
                Return _form
            End Get
            Set(ByVal value As Control)
                _form = value
                Dim owner As XtraForm = TryCast(value, XtraForm)
                If owner IsNot Nothing Then owner.ShortcutManager = Me
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            If _built OrElse _form Is Nothing Then Return
            _built = True
            ' A later child of a dock control is docked above an earlier one, so the rows go in
            ' from the last to the first.
            Dim ordered As New List(Of Bar)(_bars)
            ordered.Sort(Function(a, b) b.DockRow.CompareTo(a.DockRow))
            For Each bar As Bar In ordered
                Dim bottom As Boolean = bar Is StatusBar OrElse bar.DockStyle = BarDockStyle.Bottom
                Dim strip As ToolStrip = CreateStrip(bar)
                strip.Dock = System.Windows.Forms.DockStyle.Top
                FindDockControl(If(bottom, System.Windows.Forms.DockStyle.Bottom, System.Windows.Forms.DockStyle.Top)).Controls.Add(strip)
            Next
        End Sub

        Private Function FindDockControl(ByVal side As DockStyle) As BarDockControl
            For Each dockControl As BarDockControl In _dockControls
                If dockControl.Dock = side Then Return dockControl
            Next
            Dim created As New BarDockControl()
            created.Dock = side
            _dockControls.Add(created)
            _form.Controls.Add(created)
            Return created
        End Function

        Private Function CreateStrip(ByVal bar As Bar) As ToolStrip
            Dim strip As ToolStrip
            If bar Is StatusBar Then
                ' A status strip lays out in order, so right-aligned links go last, after a spring
                ' that takes the free width unless a static item on the left springs already.
                strip = New StatusStrip()
                Dim left As New List(Of LinkPersistInfo)
                Dim right As New List(Of LinkPersistInfo)
                Dim springs As Boolean = False
                For Each info As LinkPersistInfo In bar.LinksPersistInfo
                    If info.Item.Alignment = BarItemLinkAlignment.Right Then
                        right.Add(info)
                    Else
                        left.Add(info)
                        springs = springs OrElse TypeOf info.Item Is BarStaticItem
                    End If
                Next
                AddLinks(strip.Items, left, False)
                If right.Count > 0 AndAlso Not springs Then strip.Items.Add(New ToolStripStatusLabel() With {.Spring = True})
                AddLinks(strip.Items, right, False)
            Else
                If bar.BarName = "MainMenu" Then
                    strip = New MenuStrip()
                Else
                    strip = New ToolStrip()
                    If Not bar.OptionsBar.DrawDragBorder Then strip.GripStyle = ToolStripGripStyle.Hidden
                End If
                AddLinks(strip.Items, bar.LinksPersistInfo, TypeOf strip Is MenuStrip)
            End If
            strip.Text = bar.Text
            Return strip
        End Function

        Private Sub AddLinks(ByVal target As ToolStripItemCollection, ByVal links As List(Of LinkPersistInfo), ByVal asMenu As Boolean)
            For Each info As LinkPersistInfo In links
                If info.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(CreateLink(info.Item, asMenu))
            Next
        End Sub

        Private Function CreateLink(ByVal item As BarItem, ByVal asMenu As Boolean) As ToolStripItem
            Dim link As ToolStripItem
            Dim subItem As BarSubItem = TryCast(item, BarSubItem)
            If subItem IsNot Nothing Then
                Dim dropDown As ToolStripDropDownItem
                If asMenu Then
                    dropDown = New ToolStripMenuItem()
                Else
                    dropDown = New ToolStripDropDownButton()
                End If
                AddLinks(dropDown.DropDownItems, subItem.LinksPersistInfo, True)
                link = dropDown
            ElseIf TypeOf item Is BarStaticItem Then
                link = New ToolStripStatusLabel() With {.Spring = True}
            ElseIf asMenu Then
                link = New ToolStripMenuItem()
            Else
                link = New ToolStripButton()
            End If
            link.Tag = item
            AddHandler link.Click, AddressOf item.OnLinkClick
            item.Links.Add(link)
            item.UpdateLink(link)
            Return link
        End Function

        ''' <summary>
        ''' Called by the form before any control or menu sees the key: the first enabled, visible
        ''' button whose shortcut it is runs its handler, and the key goes no further.
        ''' </summary>
        Friend Function ProcessShortcut(ByVal keyData As Keys) As Boolean
            For Each item As BarItem In _items
                Dim button As BarButtonItem = TryCast(item, BarButtonItem)
                If button IsNot Nothing AndAlso button.CanClick AndAlso button.ItemShortcut IsNot Nothing AndAlso button.ItemShortcut.Key = keyData Then
                    button.PerformClick()
                    Return True
                End If
            Next
            Return False
        End Function
    End Class

End Namespace
