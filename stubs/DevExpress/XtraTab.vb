' Stand-in for DevExpress XtraTab (commercial toolkit, not served by any registry): a small working
' replacement on System.Windows.Forms.

Namespace DevExpress.XtraTab

    ''' <summary>
    ''' The designer names the selected page before it adds the pages, so a page that is not yet
    ''' added is selected at EndInit.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _pendingPage As XtraTabPage

        Public Property SelectedTabPage() As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                _pendingPage = value
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then
                    SelectedTab = value
                    _pendingPage = Nothing
                End If
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            If _pendingPage IsNot Nothing Then SelectedTabPage = _pendingPage
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class

End Namespace
