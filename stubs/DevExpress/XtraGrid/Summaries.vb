' Stand-in for DevExpress XtraGrid summary items (not available here): group and column footer summaries.
Namespace Global.DevExpress.XtraGrid

    Public MustInherit Class GridSummaryItem
        Public Property SummaryType As DevExpress.Data.SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String

        ' The summary over the given rows, written with DisplayFormat ("" when there is no value).
        Friend Function Text(items As IEnumerable(Of Object), props As System.ComponentModel.PropertyDescriptorCollection) As String
            Dim p = If(props Is Nothing, Nothing, props.Find(FieldName, True))
            Dim nums = items.Select(Function(i) If(p Is Nothing, Nothing, p.GetValue(i))).Where(Function(x) x IsNot Nothing AndAlso Not IsDBNull(x) AndAlso IsNumeric(x)).Select(Function(x) CDbl(x)).ToList()
            Dim r As Object = Nothing
            ' Only Count and Average yield a value; every other SummaryItemType, such as Sum, Min
            ' or Max, gives an empty text in this stub, unlike DevExpress, which computes them.
            Select Case SummaryType
                Case DevExpress.Data.SummaryItemType.Count : r = items.Count()
                Case DevExpress.Data.SummaryItemType.Average : If nums.Count > 0 Then r = nums.Average()
            End Select
            If r Is Nothing Then Return ""
            Return String.Format(If(String.IsNullOrEmpty(DisplayFormat), "{0}", DisplayFormat), r)
        End Function
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Property ShowInGroupColumnFooter As DevExpress.XtraGrid.Columns.GridColumn
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As DevExpress.XtraGrid.Columns.GridColumn, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.ShowInGroupColumnFooter = showInGroupColumnFooter : Me.DisplayFormat = displayFormat
        End Sub
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.DisplayFormat = displayFormat
        End Sub
    End Class

End Namespace
