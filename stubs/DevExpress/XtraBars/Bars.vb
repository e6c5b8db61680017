' Stand-in for DevExpress XtraBars (not available here): bar items, their ItemClick event and
' the link/persist types the designers use. Items are shown by RibbonControl/RibbonStatusBar.
Namespace Global.DevExpress.XtraBars
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarItemPaintStyle
        [Default]
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits System.EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarItem
        Inherits System.ComponentModel.Component
        Implements DevExpress.Utils.IDxChanged
        Friend Event Changed As EventHandler Implements DevExpress.Utils.IDxChanged.Changed
        Public Event ItemClick As ItemClickEventHandler
        Private _caption As String = "", _enabled As Boolean = True, _vis As BarItemVisibility
        Public Property Id As Integer
        Public Property Name As String
        ''' <summary>
        ''' PaintStyle is only stored here: the ribbon always shows the caption and any image, while
        ''' DevExpress uses it to choose between caption, glyph or both.
        ''' </summary>
        Public Property PaintStyle As BarItemPaintStyle
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
        Public ReadOnly Property LinksPersistInfo As New DevExpress.Utils.DxCollection(Of LinkPersistInfo)
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : OnChanged()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : OnChanged()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _vis
            End Get
            Set(value As BarItemVisibility)
                _vis = value : OnChanged()
            End Set
        End Property
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        ' A click reaches ItemClick only while the item is enabled and not hidden.
        Public Sub PerformClick()
            If Enabled AndAlso Visibility <> BarItemVisibility.Never Then OnItemClick(New ItemClickEventArgs(Me))
        End Sub
        Protected Overridable Sub OnItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        ''' <summary>
        ''' Clicking does not flip Checked in this stub; a DevExpress BarCheckItem toggles Checked
        ''' on each click.
        ''' </summary>
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value : OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Drawn here as a plain captioned button; DevExpress hosts the Edit editor inside the item.
    ''' </summary>
    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property EditValue As Object
    End Class
End Namespace
