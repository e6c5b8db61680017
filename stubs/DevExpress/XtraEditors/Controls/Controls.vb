' Stand-in for DevExpress XtraEditors.Controls (not available here): editor buttons, the firing
' mode enum and CalendarControl (a MonthCalendar with DateTime/EditValue).
Namespace Global.DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Ellipsis = 0
        Combo = 3
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Property Kind As ButtonPredefines
    End Class

    Public Class EditorButtonCollection
        Inherits DevExpress.Utils.DxCollection(Of EditorButton)
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ButtonPressedEventArgs
        Inherits System.EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    ' Month calendar drawn by itself: a header with previous/next month arrows, the weekday
    ' names and six weeks of days; a click on a day selects it (DateTime, EditValue).
    Public Class CalendarControl
        Inherits System.Windows.Forms.Control
        Public Event DateTimeChanged As EventHandler
        Public ReadOnly Property CalendarTimeProperties As New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
        Private _date As Date = Date.Today, _month As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Private Const HeadH = 24
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            Size = New Size(242, 227)
        End Sub
        Public Property DateTime As Date
            Get
                Return _date
            End Get
            Set(value As Date)
                _date = value : _month = New Date(value.Year, value.Month, 1)
                Invalidate()
                RaiseEvent DateTimeChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return _date
            End Get
            Set(value As Object)
                If TypeOf value Is Date Then DateTime = CDate(value)
            End Set
        End Property
        Private ReadOnly Property CellSize As SizeF
            Get
                Return New SizeF(Width / 7.0F, (Height - HeadH) / 7.0F)
            End Get
        End Property
        Private Function FirstShown() As Date
            Dim f = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek
            Return _month.AddDays(-((_month.DayOfWeek - f + 7) Mod 7))
        End Function
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, c = CellSize, first = FirstShown()
            Dim dtf = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            Dim center As New StringFormat(StringFormatFlags.NoWrap) With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            g.FillRectangle(Brushes.SteelBlue, 0, 0, Width, HeadH)
            g.DrawString("◀", Font, Brushes.White, New RectangleF(0, 0, HeadH, HeadH), center)
            g.DrawString("▶", Font, Brushes.White, New RectangleF(Width - HeadH, 0, HeadH, HeadH), center)
            Using bold As New Font(Font, FontStyle.Bold)
                g.DrawString(_month.ToString("MMMM yyyy"), bold, Brushes.White, New RectangleF(0, 0, Width, HeadH), center)
                For col = 0 To 6
                    g.DrawString(dtf.AbbreviatedDayNames((col + dtf.FirstDayOfWeek) Mod 7), bold, Brushes.DimGray,
                                 New RectangleF(col * c.Width, HeadH, c.Width, c.Height), center)
                Next
            End Using
            For i = 0 To 41
                Dim d = first.AddDays(i), r As New RectangleF((i Mod 7) * c.Width, HeadH + (i \ 7 + 1) * c.Height, c.Width, c.Height)
                If d = _date.Date Then g.FillRectangle(Brushes.LightSteelBlue, r)
                If d = Date.Today Then g.DrawRectangle(Pens.SteelBlue, r.X, r.Y, r.Width - 1, r.Height - 1)
                g.DrawString(d.Day.ToString(), Font, If(d.Month = _month.Month, Brushes.Black, Brushes.Silver), r, center)
            Next
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim c = CellSize
            ' Only the arrow areas at the two ends of the header react; a click on the month
            ' caption does nothing here, whereas the DevExpress calendar switches to a view of
            ' months.
            If e.Y < HeadH Then
                If e.X < HeadH Then _month = _month.AddMonths(-1) : Invalidate()
                If e.X > Width - HeadH Then _month = _month.AddMonths(1) : Invalidate()
            ElseIf e.Y >= HeadH + c.Height Then
                Dim i = Math.Min(5, CInt(Math.Floor((e.Y - HeadH) / c.Height)) - 1) * 7 + Math.Min(6, CInt(Math.Floor(e.X / c.Width)))
                DateTime = FirstShown().AddDays(i)
            End If
        End Sub
    End Class
End Namespace
