' Stand-in for DevExpress XtraNavBar (not available here): a NavBarControl listing its groups
' and their visible item links; clicking a link raises the item's LinkClicked.
Namespace Global.DevExpress.XtraNavBar
    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarLinkEventArgs
        Inherits System.EventArgs
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Class NavBarItem
        Inherits System.ComponentModel.Component
        Implements DevExpress.Utils.IDxChanged
        Friend Event Changed As EventHandler Implements DevExpress.Utils.IDxChanged.Changed
        Public Event LinkClicked As NavBarLinkEventHandler
        Private _caption As String = "", _visible As Boolean = True, _enabled As Boolean = True
        Public Property Name As String
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Friend Sub RaiseLinkClicked(link As NavBarItemLink)
            If Visible AndAlso Enabled Then RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavBarItem
        Public Sub PerformClick()
            Item.RaiseLinkClicked(Me)
        End Sub
    End Class

    Public Class NavBarItemLinkCollection
        Inherits DevExpress.Utils.DxCollection(Of NavBarItemLink)
        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            Add(l)
            Return l
        End Function
    End Class

    Public Class NavBarGroup
        Inherits System.ComponentModel.Component
        Implements DevExpress.Utils.IDxChanged
        Friend Event Changed As EventHandler Implements DevExpress.Utils.IDxChanged.Changed
        Private _caption As String = "", _visible As Boolean = True
        Public Property Name As String
        Public Property Expanded As Boolean = True
        Public ReadOnly Property ItemLinks As New NavBarItemLinkCollection
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class NavBarControl
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property Groups As New DevExpress.Utils.DxCollection(Of NavBarGroup)
        Public ReadOnly Property Items As New DevExpress.Utils.DxCollection(Of NavBarItem)
        Public Property ActiveGroup As NavBarGroup
        Private ReadOnly _w As DevExpress.Utils.DxWatcher
        Private ReadOnly _flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown,
            .WrapContents = False, .AutoScroll = True, .BackColor = Color.White}
        Private _init As Integer

        Public Sub New()
            _w = New DevExpress.Utils.DxWatcher(AddressOf Rebuild)
            Size = New Size(160, 300)
            Controls.Add(_flow)
            Rebuild(Nothing, Nothing)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            _init -= 1 : Rebuild(Nothing, Nothing)
        End Sub

        Private Sub Rebuild(sender As Object, e As EventArgs)
            If _init > 0 OrElse IsDisposed Then Return
            _w.Reset(_flow)
            _w.Watch(Groups)
            For Each g In Groups
                _w.Watch(g) : _w.Watch(g.ItemLinks)
                If Not g.Visible Then Continue For
                _flow.Controls.Add(New Label With {.Text = g.Caption, .AutoSize = False, .Width = Width - 8, .Height = 22,
                    .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font(Font, FontStyle.Bold), .BackColor = SystemColors.Control})
                ' The links are listed whatever the group's Expanded value, unlike DevExpress,
                ' where a collapsed group hides its links.
                For Each l In g.ItemLinks
                    _w.Watch(l.Item)
                    If Not l.Item.Visible Then Continue For
                    Dim link = l
                    Dim ll As New LinkLabel With {.Text = l.Item.Caption, .AutoSize = True, .Enabled = l.Item.Enabled,
                        .Tag = l.Item, .Margin = New Padding(12, 4, 3, 4)}
                    AddHandler ll.LinkClicked, Sub() link.PerformClick()
                    _flow.Controls.Add(ll)
                Next
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _w.Reset()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
