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

        Friend Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item() As BarItem
    End Class

    Public Class BarShortcut
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub

        Friend ReadOnly Property Key() As Keys
    End Class

    ''' <summary>
    ''' One entry of a bar or a sub menu; beginGroup puts a separator before it.
    ''' </summary>
    Public Class LinkPersistInfo
        Friend ReadOnly Item As BarItem
        Friend ReadOnly BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem, Optional ByVal beginGroup As Boolean = False)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    ''' <summary>
    ''' An item is shown by one strip item (a link) for each place it is linked into, with the item
    ''' as the link's Tag; every change of the item's state shows at once on all its links.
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
        ''' Runs for a click on any link and for the shortcut; a disabled or hidden item ignores
        ''' both, whatever the strip item does.
        ''' </summary>
        Friend Sub PerformClick(ByVal sender As Object, ByVal e As EventArgs)
            If CanClick Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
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
        ''' A menu link shows the shortcut as text only: the form dispatches the key, not the strip.
        ''' </summary>
        Friend Overrides Sub UpdateLink(ByVal link As ToolStripItem)
            MyBase.UpdateLink(link)
            Dim menuItem As ToolStripMenuItem = TryCast(link, ToolStripMenuItem)
            If menuItem IsNot Nothing AndAlso _itemShortcut IsNot Nothing Then
                menuItem.ShortcutKeyDisplayString = New KeysConverter().ConvertToString(_itemShortcut.Key)
            End If
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo() As New List(Of LinkPersistInfo)
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public ReadOnly Property Appearance() As New AppearanceObject()
        Public Property TextAlignment() As StringAlignment

        ''' <summary>
        ''' The link is one line high, so a caption of several lines shows on one, its breaks as spaces.
        ''' </summary>
        Friend Overrides Sub UpdateLink(ByVal link As ToolStripItem)
            MyBase.UpdateLink(link)
            link.Text = Caption.Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbCr, " ")
            If Appearance.Options.UseForeColor Then link.ForeColor = Appearance.ForeColor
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
        Public Property BarName() As String = ""
        Public Property Text() As String = ""
        Public Property DockCol() As Integer
        Public Property DockRow() As Integer
        Public Property DockStyle() As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle() As BarCanDockStyle = BarCanDockStyle.Top Or BarCanDockStyle.Bottom
        Public ReadOnly Property LinksPersistInfo() As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar() As New BarOptions()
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

        Private _form As Control
        Private _built As Boolean

        Public ReadOnly Property Bars() As New List(Of Bar)
        Public ReadOnly Property DockControls() As New List(Of BarDockControl)
        Public ReadOnly Property Items() As New List(Of BarItem)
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

        ''' <summary>
        ''' The bar named MainMenu becomes a menu strip, the StatusBar a status strip and any other
        ''' bar a tool strip. A later child of a dock control is docked above an earlier one, so the
        ''' rows go in from the last to the first.
        ''' </summary>
        Private Sub EndInit() Implements ISupportInitialize.EndInit
            If _built OrElse _form Is Nothing Then Return
            _built = True
            Dim ordered As New List(Of Bar)(Bars)
            ordered.Sort(Function(a, b) b.DockRow.CompareTo(a.DockRow))
            For Each bar As Bar In ordered
                Dim strip As ToolStrip
                If bar Is StatusBar Then
                    strip = CreateStatusStrip(bar)
                ElseIf bar.BarName = "MainMenu" Then
                    strip = New MenuStrip()
                    AddLinks(strip.Items, bar.LinksPersistInfo, True)
                Else
                    strip = New ToolStrip()
                    If Not bar.OptionsBar.DrawDragBorder Then strip.GripStyle = ToolStripGripStyle.Hidden
                    AddLinks(strip.Items, bar.LinksPersistInfo, False)
                End If
                strip.Text = bar.Text
                strip.Dock = System.Windows.Forms.DockStyle.Top
                Dim bottom As Boolean = bar Is StatusBar OrElse bar.DockStyle = BarDockStyle.Bottom
                FindDockControl(If(bottom, System.Windows.Forms.DockStyle.Bottom, System.Windows.Forms.DockStyle.Top)).Controls.Add(strip)
            Next
        End Sub

        Private Function FindDockControl(ByVal side As DockStyle) As BarDockControl
            For Each dockControl As BarDockControl In DockControls
                If dockControl.Dock = side Then Return dockControl
            Next
            Dim created As New BarDockControl()
            created.Dock = side
            DockControls.Add(created)
            _form.Controls.Add(created)
            Return created
        End Function

        ''' <summary>
        ''' A status strip lays out in order, so right-aligned links go last.
        ''' </summary>
        Private Function CreateStatusStrip(ByVal bar As Bar) As StatusStrip
            Dim strip As New StatusStrip()
            AddLinks(strip.Items, bar.LinksPersistInfo.FindAll(Function(info) info.Item.Alignment <> BarItemLinkAlignment.Right), False)
            AddLinks(strip.Items, bar.LinksPersistInfo.FindAll(Function(info) info.Item.Alignment = BarItemLinkAlignment.Right), False)
            AddHandler strip.SizeChanged, AddressOf FitStaticLinks
            Return strip
        End Function

        ''' <summary>
        ''' Mono's status strip neither stretches a spring item nor clips a text wider than the strip
        ''' (it hides that item), so a static item takes the width that the other links leave.
        ''' </summary>
        Private Shared Sub FitStaticLinks(ByVal sender As Object, ByVal e As EventArgs)
            Dim strip As StatusStrip = DirectCast(sender, StatusStrip)
            Dim free As Integer = strip.DisplayRectangle.Width
            For Each link As ToolStripItem In strip.Items
                If link.Available AndAlso Not TypeOf link.Tag Is BarStaticItem Then free -= link.Width + link.Margin.Horizontal
            Next
            For Each link As ToolStripItem In strip.Items
                If TypeOf link.Tag Is BarStaticItem Then link.Width = Math.Max(0, free - link.Margin.Horizontal)
            Next
        End Sub

        Private Sub AddLinks(ByVal target As ToolStripItemCollection, ByVal links As List(Of LinkPersistInfo), ByVal asMenu As Boolean)
            For Each info As LinkPersistInfo In links
                If info.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(CreateLink(info.Item, asMenu))
            Next
        End Sub

        Private Function CreateLink(ByVal item As BarItem, ByVal asMenu As Boolean) As ToolStripItem
            Dim link As ToolStripItem
            If TypeOf item Is BarSubItem Then
                Dim dropDown As ToolStripDropDownItem
                If asMenu Then
                    dropDown = New ToolStripMenuItem()
                Else
                    dropDown = New ToolStripDropDownButton()
                End If
                AddLinks(dropDown.DropDownItems, DirectCast(item, BarSubItem).LinksPersistInfo, True)
                link = dropDown
            ElseIf TypeOf item Is BarStaticItem Then
                link = New ToolStripStatusLabel() With {.AutoSize = False}
            ElseIf asMenu Then
                link = New ToolStripMenuItem()
            Else
                link = New ToolStripButton()
            End If
            link.Tag = item
            AddHandler link.Click, AddressOf item.PerformClick
            item.Links.Add(link)
            item.UpdateLink(link)
            Return link
        End Function

        ''' <summary>
        ''' Asked by the form before any control or menu strip sees the key: the first enabled,
        ''' visible button with this shortcut runs its handler, and the key goes no further.
        ''' </summary>
        Friend Function ProcessShortcut(ByVal keyData As Keys) As Boolean
            For Each item As BarItem In Items
                Dim button As BarButtonItem = TryCast(item, BarButtonItem)
                If button IsNot Nothing AndAlso button.CanClick AndAlso button.ItemShortcut IsNot Nothing AndAlso button.ItemShortcut.Key = keyData Then
                    button.PerformClick(Me, EventArgs.Empty)
                    Return True
                End If
            Next
            Return False
        End Function
    End Class

End Namespace
