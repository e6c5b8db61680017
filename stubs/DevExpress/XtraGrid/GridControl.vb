' Stand-in for DevExpress XtraGrid GridControl (not available here): shows its main GridView in a DataGridView,
' binds through the form's CurrencyManager (focused row follows the position both ways) and exports the view.
Namespace Global.DevExpress.XtraGrid

    Public Class GridControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize
        Friend ReadOnly Grid As New DataGridView
        Private src As Object, member As String = ""
        Private cm As CurrencyManager
        Private main As DevExpress.XtraGrid.Views.Base.BaseView
        Private dirty As Boolean = True, pending As Boolean, busy As Boolean
        Public ReadOnly Property ViewCollection As New List(Of DevExpress.XtraGrid.Views.Base.BaseView)
        Public Property MenuManager As Object

        Public Sub New()
            With Grid
                ' The grid is always read-only here, so OptionsColumn.AllowEdit has no effect;
                ' DevExpress columns are editable in place by default.
                .Dock = DockStyle.Fill : .ReadOnly = True : .AllowUserToAddRows = False : .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False : .RowHeadersVisible = False : .MultiSelect = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect : .BackgroundColor = Color.White
            End With
            Controls.Add(Grid)
            AddHandler Grid.CurrentCellChanged, AddressOf GridCurrentChanged
            AddHandler Grid.MouseClick, AddressOf GridMouseClick
            AddHandler Grid.RowPostPaint, AddressOf GridRowPostPaint
        End Sub

        Public Property DataSource As Object
            Get
                Return src
            End Get
            Set(value As Object)
                src = value : Unbind() : Rebuild(False)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return member
            End Get
            Set(value As String)
                member = If(value, "") : Unbind() : Rebuild(False)
            End Set
        End Property

        Public Property MainView As DevExpress.XtraGrid.Views.Base.BaseView
            Get
                Return main
            End Get
            Set(value As DevExpress.XtraGrid.Views.Base.BaseView)
                main = value
                If value IsNot Nothing Then value.ctl = Me
                MarkDirty()
            End Set
        End Property

        Private ReadOnly Property View As DevExpress.XtraGrid.Views.Grid.GridView
            Get
                Return TryCast(main, DevExpress.XtraGrid.Views.Grid.GridView)
            End Get
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            MarkDirty()
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            EnsureBuilt()
            If View IsNot Nothing Then GridExport.ToXlsx(View, filePath)
        End Sub

        Public Sub ExportToPdf(filePath As String)
            EnsureBuilt()
            If View IsNot Nothing Then GridExport.ToPdf(View, filePath)
        End Sub

        Public Sub ShowRibbonPrintPreview()
            EnsureBuilt()
            If View IsNot Nothing Then GridExport.Preview(View, FindForm())
        End Sub

        Friend Sub MarkDirty()
            dirty = True
            If IsHandleCreated AndAlso Not pending Then
                pending = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  pending = False
                                                  EnsureBuilt()
                                              End Sub))
            End If
        End Sub

        Friend Sub EnsureBuilt()
            If dirty Then Rebuild(False)
        End Sub

        Private Sub Unbind()
            If cm Is Nothing Then Return
            RemoveHandler cm.PositionChanged, AddressOf SourcePositionChanged
            RemoveHandler cm.ListChanged, AddressOf SourceListChanged
            cm = Nothing
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Unbind() : MarkDirty()
        End Sub

        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then EnsureBuilt() : ShowFocus()
        End Sub

        Private Sub SourceListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
            If Not busy Then MarkDirty()
        End Sub

        Private Sub SourcePositionChanged(sender As Object, e As EventArgs)
            If busy OrElse dirty OrElse View Is Nothing OrElse cm.Position < 0 OrElse cm.Position >= cm.Count Then Return
            If View.Items.Contains(cm.Current) Then SetFocus(cm.Current, False)
        End Sub

        ' Re-reads the bound list into the view and the DataGridView; resetFocus focuses the first row.
        Friend Sub Rebuild(resetFocus As Boolean)
            dirty = False
            Dim v = View
            If v Is Nothing Then Return
            If cm Is Nothing AndAlso src IsNot Nothing AndAlso BindingContext IsNot Nothing Then
                cm = TryCast(BindingContext(src, member), CurrencyManager)
                If cm IsNot Nothing Then
                    AddHandler cm.PositionChanged, AddressOf SourcePositionChanged
                    AddHandler cm.ListChanged, AddressOf SourceListChanged
                End If
            End If
            v.Build(If(cm Is Nothing, New ArrayList, cm.List), If(cm Is Nothing, Nothing, cm.GetItemProperties()))
            busy = True
            Grid.CurrentCell = Nothing
            Grid.Rows.Clear() : Grid.Columns.Clear()
            Grid.AutoSizeColumnsMode = If(v.OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            For k = 0 To v.Shown.Count - 1
                Dim c = v.Shown(k), gc = Grid.Columns(Grid.Columns.Add("c" & k, c.HeaderText))
                ' Headers never sort on click here, unlike DevExpress, where clicking a column
                ' header sorts by that column by default.
                gc.Width = c.Width : gc.SortMode = DataGridViewColumnSortMode.NotSortable
                If c.AppearanceCell.Options.UseFont AndAlso c.AppearanceCell.Font IsNot Nothing Then gc.DefaultCellStyle.Font = c.AppearanceCell.Font
            Next
            If Grid.Columns.Count > 0 Then
                For Each ln In v.Lines
                    Dim r = Grid.Rows(Grid.Rows.Add(If(ln.Kind = 1, New Object() {}, ln.Texts)))
                    r.Tag = ln
                    If ln.Kind <> 0 Then r.DefaultCellStyle.Font = New Font(Grid.Font, FontStyle.Bold) : r.DefaultCellStyle.BackColor = Color.Gainsboro
                Next
            End If
            busy = False
            Dim f = v.FocusedItem
            If resetFocus OrElse Not v.Items.Contains(f) Then
                f = If(Not resetFocus AndAlso cm IsNot Nothing AndAlso cm.Position >= 0 AndAlso cm.Position < cm.Count AndAlso v.Items.Contains(cm.Current), cm.Current, v.Items.FirstOrDefault())
            End If
            SetFocus(f, resetFocus OrElse Not Equals(f, v.FocusedItem))
        End Sub

        ' Focuses a data row of the view (Nothing: none), shows it in the grid and, when push is set,
        ' moves the CurrencyManager to it so controls bound to the same source follow.
        Private Sub SetFocus(item As Object, push As Boolean)
            View.FocusedItem = item
            ShowFocus()
            If push AndAlso item IsNot Nothing AndAlso cm IsNot Nothing Then
                Dim p = cm.List.IndexOf(item)
                busy = True
                If p >= 0 AndAlso p <> cm.Position Then cm.Position = p
                busy = False
            End If
        End Sub

        Private Sub ShowFocus()
            Dim v = View
            If v Is Nothing OrElse v.FocusedItem Is Nothing OrElse Grid.Columns.Count = 0 Then Return
            Dim r = v.Lines.FindIndex(Function(l) l.Kind = 0 AndAlso Equals(l.Item, v.FocusedItem))
            If r < 0 OrElse r >= Grid.Rows.Count Then Return
            busy = True
            Try
                Grid.CurrentCell = Grid.Rows(r).Cells(0)
            Catch ex As InvalidOperationException
            End Try
            busy = False
        End Sub

        Private Function LineAt(row As Integer) As DevExpress.XtraGrid.Views.Grid.GridLine
            If row < 0 OrElse row >= Grid.Rows.Count Then Return Nothing
            Return TryCast(Grid.Rows(row).Tag, DevExpress.XtraGrid.Views.Grid.GridLine)
        End Function

        Private Sub GridCurrentChanged(sender As Object, e As EventArgs)
            If busy OrElse Not Grid.Focused OrElse Grid.CurrentCell Is Nothing OrElse View Is Nothing Then Return
            Dim ln = LineAt(Grid.CurrentCell.RowIndex)
            SetFocus(If(ln IsNot Nothing AndAlso ln.Kind = 0, ln.Item, Nothing), True)
        End Sub

        ' A click focuses the clicked row first, then raises RowClick (on a row) and Click on the view and the control.
        Private Sub GridMouseClick(sender As Object, e As MouseEventArgs)
            If View Is Nothing Then Return
            Dim row = Grid.HitTest(e.X, e.Y).RowIndex
            Dim ln = LineAt(row)
            If ln IsNot Nothing Then SetFocus(If(ln.Kind = 0, ln.Item, Nothing), True)
            View.RaiseClicks(e, If(ln Is Nothing, -1, row))
            OnClick(e)
        End Sub

        ' Group rows: their text is drawn across the whole row, indented by level.
        Private Sub GridRowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs)
            Dim ln = LineAt(e.RowIndex)
            ' Group rows are only painted as text here and cannot be collapsed or expanded, unlike
            ' DevExpress group rows.
            If ln Is Nothing OrElse ln.Kind <> 1 Then Return
            Dim b = e.RowBounds
            TextRenderer.DrawText(e.Graphics, ln.Text, Grid.Rows(e.RowIndex).DefaultCellStyle.Font, New Rectangle(b.X + 4 + ln.Level * 16, b.Y, b.Width, b.Height), Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Sub
    End Class

End Namespace
