' Stand-in for DevExpress XtraGrid views (not available here): BaseView, GridView (columns, per-view filter,
' sort, grouping, summaries, focused row), BandedGridView, the option bags and RowClickEventArgs.
Namespace Global.DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class BaseView
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Friend ctl As DevExpress.XtraGrid.GridControl
        Public Property Name As String = ""

        Public Property GridControl As DevExpress.XtraGrid.GridControl
            Get
                Return ctl
            End Get
            Set(value As DevExpress.XtraGrid.GridControl)
                ctl = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            If ctl IsNot Nothing Then ctl.MarkDirty()
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Grid

    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)

    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DevExpress.Utils.DefaultBoolean
        Public Property AllowDeleteRows As DevExpress.Utils.DefaultBoolean
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowMergedGrouping As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class GridOptionsFind
        Public Property AlwaysVisible As Boolean
    End Class

    Public Class GridOptionsPrint
        Public Property RtfPageHeader As String = ""
    End Class

    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowFilterPanelMode As DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
    End Class

    ' One line of the view as shown: a data row (Kind 0), a group row (1) or the footer (2).
    Friend Class GridLine
        Public Kind As Integer
        Public Level As Integer
        Public Item As Object
        Public Text As String
        Public Texts As String()
        Public Values As Object()
    End Class

    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.BaseView
        Private filterText As String = ""
        Friend FocusedItem As Object
        Friend Shown As New List(Of DevExpress.XtraGrid.Columns.GridColumn)
        Friend Items As New List(Of Object)
        Friend Lines As New List(Of GridLine)
        Friend Props As System.ComponentModel.PropertyDescriptorCollection

        Public Sub New()
            Columns = New DevExpress.XtraGrid.Columns.GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As DevExpress.XtraGrid.Columns.GridColumnCollection
        Public Property GroupCount As Integer
        Public ReadOnly Property GroupSummary As New List(Of DevExpress.XtraGrid.GridSummaryItem)
        Public ReadOnly Property SortInfo As New List(Of DevExpress.XtraGrid.Columns.GridColumnSortInfo)
        Public Property CustomizationFormBounds As Rectangle
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsView As New GridOptionsView

        Public Event Click As EventHandler
        Public Event RowClick As RowClickEventHandler

        ' Criteria of the form [col] = 'v' And [col2] = 'w' ('' inside a literal is one quote); kept on the
        ' view, so views sharing one data source filter independently. The first remaining row gets the focus.
        Public Property ActiveFilterString As String
            Get
                Return filterText
            End Get
            Set(value As String)
                filterText = If(value, "")
                If ctl IsNot Nothing Then ctl.Rebuild(True)
            End Set
        End Property

        ' Re-reads the rows of the bound list (no database query).
        Public Sub RefreshData()
            If ctl IsNot Nothing Then ctl.Rebuild(False)
        End Sub

        ' Value of a field of the focused data row; Nothing when no data row is focused.
        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            If ctl IsNot Nothing Then ctl.EnsureBuilt()
            If FocusedItem Is Nothing OrElse Props Is Nothing Then Return Nothing
            Dim p = Props.Find(fieldName, True)
            Return If(p Is Nothing, Nothing, p.GetValue(FocusedItem))
        End Function

        Friend Sub RaiseClicks(e As MouseEventArgs, row As Integer)
            If row >= 0 Then RaiseEvent RowClick(Me, New RowClickEventArgs(e, row))
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Private Function GetVal(item As Object, field As String) As Object
            Dim p = If(Props Is Nothing, Nothing, Props.Find(field, True))
            Return If(p Is Nothing, Nothing, p.GetValue(item))
        End Function

        Private Shared Function Cmp(a As Object, b As Object) As Integer
            Dim na = a Is Nothing OrElse IsDBNull(a), nb = b Is Nothing OrElse IsDBNull(b)
            If na OrElse nb Then Return If(na, 0, 1) - If(nb, 0, 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return CType(a, IComparable).CompareTo(b)
            Return String.CompareOrdinal(a.ToString(), b.ToString())
        End Function

        ' Builds the lines shown: rows of the list passing the filter, sorted by SortInfo, grouped by its first
        ' GroupCount columns (group rows carry the group summaries), then the footer when ShowFooter is set.
        Friend Sub Build(list As IList, props As System.ComponentModel.PropertyDescriptorCollection)
            Me.Props = props
            Dim groups = SortInfo.Take(GroupCount).Select(Function(s) s.Column).ToList()
            Shown = Columns.Where(Function(c) c.Visible AndAlso Not groups.Contains(c)).OrderBy(Function(c) c.VisibleIndex).ToList()
            ' Only [field] = 'text' terms are picked out, all of them ANDed and compared as
            ' strings; Or, <>, Like, unquoted numbers and any other criteria syntax are skipped
            ' without error in this stub, unlike DevExpress, which parses the full criteria
            ' language.
            Dim conds = System.Text.RegularExpressions.Regex.Matches(filterText, "\[([^\]]+)\]\s*=\s*'((?:[^']|'')*)'").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) New String() {m.Groups(1).Value, m.Groups(2).Value.Replace("''", "'")}).ToList()
            Dim rows = list.Cast(Of Object)().Where(Function(it) conds.All(Function(c)
                                                                             Dim v = GetVal(it, c(0))
                                                                             Return v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso v.ToString() = c(1)
                                                                         End Function))
            Dim cmpr = Comparer(Of Object).Create(AddressOf Cmp)
            Dim q As IOrderedEnumerable(Of Object) = Nothing
            For Each s In SortInfo
                Dim f = s.Column.FieldName, desc = s.SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                Dim key As Func(Of Object, Object) = Function(it) GetVal(it, f)
                If q Is Nothing Then
                    q = If(desc, rows.OrderByDescending(key, cmpr), rows.OrderBy(key, cmpr))
                Else
                    q = If(desc, q.ThenByDescending(key, cmpr), q.ThenBy(key, cmpr))
                End If
            Next
            Items = If(q Is Nothing, rows, q).ToList()
            Lines = New List(Of GridLine)
            Dim keys = Items.Select(Function(it) groups.Select(Function(g) GetVal(it, g.FieldName)).ToArray()).ToList()
            For i = 0 To Items.Count - 1
                For lv = 0 To groups.Count - 1
                    Dim l = lv
                    Dim sameTo = Function(j As Integer) Enumerable.Range(0, l + 1).All(Function(k) Equals(keys(i)(k), keys(j)(k)))
                    If i > 0 AndAlso sameTo(i - 1) Then Continue For
                    Dim n = 1
                    While i + n < Items.Count AndAlso sameTo(i + n) : n += 1 : End While
                    Dim part = Items.Skip(i).Take(n).ToList()
                    Dim t = groups(lv).HeaderText & ": " & groups(lv).FormatValue(keys(i)(lv))
                    ' Every group summary is appended to the group row text whatever its
                    ' ShowInGroupColumnFooter, unlike DevExpress, which shows an item with that
                    ' column set in the group footer under that column.
                    For Each gs In GroupSummary
                        Dim st = gs.Text(part, props)
                        If st <> "" Then t &= " " & st
                    Next
                    Lines.Add(New GridLine With {.Kind = 1, .Level = lv, .Text = t})
                Next
                Dim it = Items(i)
                Dim vals = Shown.Select(Function(c) GetVal(it, c.FieldName)).ToArray()
                Lines.Add(New GridLine With {.Kind = 0, .Level = groups.Count, .Item = it, .Values = vals, .Texts = Shown.Select(Function(c, k) c.FormatValue(vals(k))).ToArray()})
            Next
            If OptionsView.ShowFooter Then
                Lines.Add(New GridLine With {.Kind = 2, .Texts = Shown.Select(Function(c) String.Join(" ", c.Summary.Select(Function(s) s.Text(Items, props)).Where(Function(x) x <> ""))).ToArray()})
            End If
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.BandedGrid

    ''' <summary>
    ''' Has no Bands collection and lays its columns out exactly like GridView in this stub, unlike
    ''' DevExpress, where the banded view arranges its columns under bands.
    ''' </summary>
    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView
    End Class

End Namespace
