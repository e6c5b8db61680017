' Stand-in for DevExpress XtraGrid columns (not available here): grid columns, their options, display format and sort infos.
Namespace Global.DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Inherits System.ComponentModel.Component
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)

        ' Header text: the caption, or the field name when no caption was given.
        Friend ReadOnly Property HeaderText As String
            Get
                Return If(String.IsNullOrEmpty(Caption), FieldName, Caption)
            End Get
        End Property

        ' Cell text of a value with the column's display format.
        Friend Function FormatValue(v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            ' FormatType is ignored here, so the format string applies to any IFormattable value;
            ' in DevExpress, FormatType None leaves the format string unused.
            If Not String.IsNullOrEmpty(DisplayFormat.FormatString) AndAlso TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(DisplayFormat.FormatString, Nothing)
            Return v.ToString()
        End Function
    End Class

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
    End Class

    Public Class GridColumnSortInfo
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
        Public ReadOnly Property View As DevExpress.XtraGrid.Views.Grid.GridView
        Friend Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView)
            Me.View = view
        End Sub
    End Class

End Namespace
