' Stand-in for DevExpress XtraBars.Ribbon (not available here): RibbonForm, and a RibbonControl
' that docks at the top and shows page tabs, each page's visible groups and one button per
' visible item link; clicking a button raises the item's ItemClick (only while it is enabled).
Namespace Global.DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits System.Windows.Forms.Form
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar

        Protected Overrides Sub OnLoad(e As EventArgs)
            BlankWhenEmpty(Me)
            MyBase.OnLoad(e)
        End Sub

        ' On .NET a text bound to a list with no rows shows empty; Mono's Binding keeps the last
        ' value (or the designer text), and the forms test those labels for "" (no shift, no tube,
        ' no code). This gives the bound text properties of the form, and the text of its combo
        ' boxes bound through DataSource, the .NET behaviour. Login (a plain Form) calls it itself.
        Friend Shared Sub BlankWhenEmpty(parent As Control)
            For Each c As Control In parent.Controls
                Dim cb = TryCast(c, ComboBox)
                If cb IsNot Nothing AndAlso cb.DataSource IsNot Nothing Then
                    Dim cm = TryCast(cb.BindingContext(cb.DataSource), CurrencyManager)
                    Dim blankList As EventHandler = Sub(s, ev) If cm.Count = 0 AndAlso cb.Text <> "" Then cb.Text = ""
                    AddHandler cm.ListChanged, Sub(s, ev) blankList(s, ev)
                    blankList(Nothing, EventArgs.Empty)
                End If
                For Each b As Binding In c.DataBindings
                    Dim bm = TryCast(b.BindingManagerBase, CurrencyManager)
                    Dim p = System.ComponentModel.TypeDescriptor.GetProperties(c)(b.PropertyName)
                    If bm Is Nothing OrElse p Is Nothing OrElse p.PropertyType IsNot GetType(String) Then Continue For
                    Dim ctl = c
                    Dim blank As EventHandler = Sub(s, ev) If bm.Count = 0 Then p.SetValue(ctl, "")
                    AddHandler bm.ItemChanged, Sub(s, ev) blank(s, ev)
                    AddHandler bm.CurrentChanged, blank
                    AddHandler bm.ListChanged, Sub(s, ev) blank(s, ev)
                    ' Once the form is up: blanking a label during Load lets Mono draw hidden siblings over its group boxes.
                    c.FindForm().BeginInvoke(blank, Nothing, EventArgs.Empty)
                Next
                BlankWhenEmpty(c)
            Next
        End Sub
    End Class

    Public Class RibbonExpandCollapseItem
        Inherits BarButtonItem
    End Class

    Public Class RibbonPageGroup
        Inherits System.ComponentModel.Component
        Implements DevExpress.Utils.IDxChanged
        Friend Event Changed As EventHandler Implements DevExpress.Utils.IDxChanged.Changed
        Private _text As String = "", _visible As Boolean = True
        Public Property Name As String
        Public ReadOnly Property ItemLinks As New DevExpress.Utils.DxCollection(Of BarItem)
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : RaiseEvent Changed(Me, EventArgs.Empty)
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

    Public Class RibbonPage
        Inherits System.ComponentModel.Component
        Implements DevExpress.Utils.IDxChanged
        Friend Event Changed As EventHandler Implements DevExpress.Utils.IDxChanged.Changed
        Private _text As String = "", _visible As Boolean = True
        Public Property Name As String
        Public ReadOnly Property Groups As New DevExpress.Utils.DxCollection(Of RibbonPageGroup)
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : RaiseEvent Changed(Me, EventArgs.Empty)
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

    Public Class RibbonPageCategory
        Inherits System.ComponentModel.Component
        Implements DevExpress.Utils.IDxChanged
        Friend Event Changed As EventHandler Implements DevExpress.Utils.IDxChanged.Changed
        Private _text As String = "", _visible As Boolean = True
        Public Property Name As String
        Public ReadOnly Property Pages As New DevExpress.Utils.DxCollection(Of RibbonPage)
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : RaiseEvent Changed(Me, EventArgs.Empty)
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

    Public Class RibbonControl
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize
        Public ReadOnly Property Items As New DevExpress.Utils.DxCollection(Of BarItem)
        Public ReadOnly Property Pages As New DevExpress.Utils.DxCollection(Of RibbonPage)
        Public ReadOnly Property PageCategories As New DevExpress.Utils.DxCollection(Of RibbonPageCategory)
        Public ReadOnly Property RepositoryItems As New DevExpress.Utils.DxCollection(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        ''' <summary>
        ''' ExpandCollapseItem is created but never drawn, so this ribbon cannot be collapsed; in
        ''' DevExpress it is the button that minimizes and restores the ribbon.
        ''' </summary>
        Public ReadOnly Property ExpandCollapseItem As New RibbonExpandCollapseItem
        Public Property MaxItemId As Integer
        Private ReadOnly _tabs As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 26, .Padding = New Padding(4, 2, 0, 0)}
        Private ReadOnly _body As New Panel With {.Dock = DockStyle.Fill, .BackColor = Color.White, .AutoScroll = True}
        Private ReadOnly _w As DevExpress.Utils.DxWatcher
        Private _init As Integer, _selected As RibbonPage

        Public Sub New()
            _w = New DevExpress.Utils.DxWatcher(AddressOf ModelChanged)
            Dock = DockStyle.Top
            Height = 120
            Controls.Add(_body) : Controls.Add(_tabs)
            Rebuild()
        End Sub

        ''' <summary>
        ''' No SelectedPageChanging or SelectedPageChanged event is raised in this stub, unlike
        ''' DevExpress's RibbonControl, which raises both when the page changes.
        ''' </summary>
        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(value As RibbonPage)
                _selected = value : Rebuild()
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            _init -= 1 : Rebuild()
        End Sub

        Private Sub ModelChanged(sender As Object, e As EventArgs)
            Rebuild()
        End Sub

        Private Function VisiblePages() As List(Of RibbonPage)
            Dim l = Pages.Where(Function(p) p.Visible).ToList()
            ' Pages of visible categories are added after the ordinary pages as plain tabs;
            ' DevExpress shows them as contextual tabs under the category's caption.
            For Each c In PageCategories.Where(Function(x) x.Visible)
                l.AddRange(c.Pages.Where(Function(p) p.Visible))
            Next
            Return l
        End Function

        Private Sub Rebuild()
            If _init > 0 OrElse IsDisposed Then Return
            _w.Reset(_tabs, _body)
            _w.Watch(Pages) : _w.Watch(PageCategories)
            For Each c In PageCategories
                _w.Watch(c) : _w.Watch(c.Pages)
            Next
            For Each p In Pages.Concat(PageCategories.SelectMany(Function(c) c.Pages))
                _w.Watch(p) : _w.Watch(p.Groups)
                For Each g In p.Groups
                    _w.Watch(g) : _w.Watch(g.ItemLinks)
                    For Each i In g.ItemLinks : _w.Watch(i) : Next
                Next
            Next
            Dim vis = VisiblePages()
            If Not vis.Contains(_selected) Then _selected = vis.FirstOrDefault()
            For Each p In vis
                Dim page = p
                Dim tab As New Button With {.Text = p.Text, .AutoSize = True, .FlatStyle = FlatStyle.Flat,
                    .BackColor = If(p Is _selected, Color.White, SystemColors.Control)}
                tab.FlatAppearance.BorderSize = If(p Is _selected, 1, 0)
                AddHandler tab.Click, Sub() SelectedPage = page
                _tabs.Controls.Add(tab)
            Next
            If _selected Is Nothing Then Return
            Dim x = 2, h = Math.Max(_body.Height - 4 - SystemInformation.HorizontalScrollBarHeight, 40)
            For Each g In _selected.Groups.Where(Function(gr) gr.Visible)
                Dim box As New GroupBox With {.Text = g.Text, .Location = New Point(x, 0), .Height = h}
                Dim bx = 6
                ' Only Never hides an item here, so OnlyInCustomizing items appear as buttons;
                ' DevExpress shows those only while the ribbon is being customized.
                For Each i In g.ItemLinks.Where(Function(it) it.Visibility <> BarItemVisibility.Never)
                    Dim item = i
                    Dim b As New Button With {.Text = i.Caption, .Enabled = i.Enabled, .Location = New Point(bx, 16),
                        .Height = h - 22, .FlatStyle = FlatStyle.Flat, .Tag = i}
                    b.FlatAppearance.BorderSize = 0 : b.FlatAppearance.MouseOverBackColor = Color.LightSteelBlue
                    b.Width = Math.Max(56, TextRenderer.MeasureText(i.Caption, Font).Width + 14)
                    Dim img = If(i.ImageOptions.LargeImage, i.ImageOptions.Image)
                    If img IsNot Nothing Then b.Image = img : b.TextImageRelation = TextImageRelation.ImageAboveText
                    AddHandler b.Click, Sub() item.PerformClick()
                    box.Controls.Add(b)
                    bx += b.Width + 2
                Next
                box.Width = Math.Max(bx + 4, TextRenderer.MeasureText(g.Text, Font).Width + 16)
                _body.Controls.Add(box)
                x += box.Width + 2
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If _body IsNot Nothing AndAlso _body.Controls.Count > 0 AndAlso _body.Controls(0).Height <> Math.Max(_body.Height - 4 - SystemInformation.HorizontalScrollBarHeight, 40) Then Rebuild()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _w.Reset()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' Status bar docked at the bottom, showing the captions of its visible item links.
    Public Class RibbonStatusBar
        Inherits System.Windows.Forms.Control
        Public ReadOnly Property ItemLinks As New DevExpress.Utils.DxCollection(Of BarItem)
        Public Property Ribbon As RibbonControl
        Private ReadOnly _w As DevExpress.Utils.DxWatcher
        Private ReadOnly _flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}

        Public Sub New()
            _w = New DevExpress.Utils.DxWatcher(AddressOf Rebuild)
            Dock = DockStyle.Bottom
            Height = 24
            Controls.Add(_flow)
            Rebuild(Nothing, Nothing)
        End Sub

        Private Sub Rebuild(sender As Object, e As EventArgs)
            If IsDisposed Then Return
            _w.Reset(_flow)
            _w.Watch(ItemLinks)
            For Each i In ItemLinks
                _w.Watch(i)
                ' As in the ribbon, only Never hides an item here, while DevExpress keeps
                ' OnlyInCustomizing items hidden at run time.
                If i.Visibility = BarItemVisibility.Never Then Continue For
                Dim item = i
                Dim l As New Label With {.Text = i.Caption, .AutoSize = True, .Enabled = i.Enabled, .Tag = i,
                    .Margin = New Padding(6, 4, 6, 0)}
                AddHandler l.Click, Sub() item.PerformClick()
                _flow.Controls.Add(l)
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _w.Reset()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
