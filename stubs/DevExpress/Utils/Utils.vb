' Stand-in for DevExpress Utils (not available here): shared enums, appearance/format/image option
' objects and the change-notifying collection the other DevExpress stand-ins build on.
Namespace Global.DevExpress.Utils
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    ' Raised by stand-in model objects (items, pages, groups, collections) when they change.
    Friend Interface IDxChanged
        Event Changed As EventHandler
    End Interface

    ' Collection with AddRange, raising Changed on every change.
    Public Class DxCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Implements IDxChanged
        Friend Event Changed As EventHandler Implements IDxChanged.Changed
        Public Sub AddRange(items As IEnumerable(Of T))
            For Each i In items : Add(i) : Next
        End Sub
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : OnChanged()
        End Sub
    End Class

    ' Keeps a host control's subscriptions to model objects; old child controls are disposed one
    ' rebuild later, so a control may be rebuilt from inside its own Click handler.
    Friend Class DxWatcher
        Private ReadOnly _cb As EventHandler, _list As New List(Of IDxChanged), _trash As New List(Of Control)
        Sub New(cb As EventHandler)
            _cb = cb
        End Sub
        Sub Watch(o As Object)
            Dim n = TryCast(o, IDxChanged)
            If n IsNot Nothing AndAlso Not _list.Contains(n) Then AddHandler n.Changed, _cb : _list.Add(n)
        End Sub
        Sub Reset(ParamArray hosts As Control())
            For Each n In _list : RemoveHandler n.Changed, _cb : Next
            _list.Clear()
            For Each c In _trash : c.Dispose() : Next
            _trash.Clear()
            For Each h In hosts
                For Each c In h.Controls.Cast(Of Control)().ToArray()
                    h.Controls.Remove(c) : _trash.Add(c)
                Next
            Next
        End Sub
    End Class

    Public Class ImageOptions
        Implements IDxChanged
        Friend Event Changed As EventHandler Implements IDxChanged.Changed
        Private _img, _large As Image
        Public Property Image As Image
            Get
                Return _img
            End Get
            Set(value As Image)
                _img = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property LargeImage As Image
            Get
                Return _large
            End Get
            Set(value As Image)
                _large = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType
    End Class
End Namespace
