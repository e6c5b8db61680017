' Stand-in for DevExpress XtraEditors (not available here): TextBox-based editors (TextEdit,
' ButtonEdit, DateEdit, TimeEdit), ToggleSwitch (a CheckBox) and SimpleButton (a Button).
Namespace Global.DevExpress.XtraEditors
    Public Class BaseEdit
        Inherits System.Windows.Forms.Control
        Private _props As Repository.RepositoryItem
        Public Property MenuManager As Object
        Public ReadOnly Property Properties As Repository.RepositoryItem
            Get
                If _props Is Nothing Then _props = CreateProperties()
                Return _props
            End Get
        End Property
        Protected Overridable Function CreateProperties() As Repository.RepositoryItem
            Return New Repository.RepositoryItem()
        End Function
        Public Overridable Property EditValue As Object
    End Class

    ' A bordered TextBox; its TextChanged and Click are raised as the editor's own.
    Public Class TextEdit
        Inherits BaseEdit
        Friend ReadOnly Box As New TextBox With {.Dock = DockStyle.Fill}
        Public Sub New()
            Size = New Size(100, 20)
            Controls.Add(Box)
            AddHandler Box.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler Box.Click, Sub(s, e) OnClick(e)
            AddHandler Box.KeyPress, AddressOf BoxKeyPress
        End Sub
        Public Shadows ReadOnly Property Properties As Repository.RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, Repository.RepositoryItemTextEdit)
            End Get
        End Property
        Protected Overrides Function CreateProperties() As Repository.RepositoryItem
            Return New Repository.RepositoryItemTextEdit()
        End Function
        Public Overrides Property Text As String
            Get
                Return If(Box Is Nothing, "", Box.Text)
            End Get
            Set(value As String)
                If Box IsNot Nothing Then Box.Text = value
            End Set
        End Property
        ''' <summary>
        ''' EditValue here is always the text as a string, so an assigned number or other object
        ''' comes back as its ToString; DevExpress keeps the assigned object itself.
        ''' </summary>
        Public Overrides Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property
        ' Numeric masks take digits only; simple masks take a digit where the mask has 0 or 9
        ' and fill in the mask's literal characters.
        Private Sub BoxKeyPress(sender As Object, e As KeyPressEventArgs)
            If Char.IsControl(e.KeyChar) Then Return
            Dim m = Properties.Mask
            ' Only digits pass a numeric mask here, so a minus sign or decimal separator is
            ' refused, though DevExpress numeric masks accept them; DateTime, RegEx and Regular
            ' masks are not enforced at all.
            If m.MaskType = Mask.MaskType.Numeric Then
                e.Handled = Not Char.IsDigit(e.KeyChar)
            ElseIf m.MaskType = Mask.MaskType.Simple Then
                Dim pos = Box.SelectionStart
                ' Every mask character other than 0 and 9 is treated as a literal here, so
                ' DevExpress simple-mask placeholders such as L or A get typed in instead of
                ' taking input.
                Do While pos < m.EditMask.Length AndAlso Not "09".Contains(m.EditMask(pos))
                    If m.EditMask(pos) = e.KeyChar Then Return
                    Box.SelectedText = m.EditMask(pos) : pos += 1
                Loop
                e.Handled = pos >= m.EditMask.Length OrElse Not Char.IsDigit(e.KeyChar)
            End If
        End Sub
    End Class

    ' A TextEdit with the Properties.Buttons shown at its right; a click raises ButtonClick.
    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler
        Private ReadOnly _buttons As New List(Of Label)
        Public Shadows ReadOnly Property Properties As Repository.RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, Repository.RepositoryItemButtonEdit)
            End Get
        End Property
        Protected Overrides Function CreateProperties() As Repository.RepositoryItem
            Dim p = NewProperties()
            AddHandler p.Buttons.Changed, AddressOf ShowButtons
            Return p
        End Function
        Protected Overridable Function NewProperties() As Repository.RepositoryItemButtonEdit
            Return New Repository.RepositoryItemButtonEdit()
        End Function
        Private Sub ShowButtons(sender As Object, e As EventArgs)
            For Each b In _buttons : Controls.Remove(b) : b.Dispose() : Next
            _buttons.Clear()
            For Each eb In Properties.Buttons
                Dim edb = eb
                Dim b As New Label With {.Dock = DockStyle.Right, .Width = 20, .BorderStyle = BorderStyle.FixedSingle,
                    .TextAlign = ContentAlignment.MiddleCenter, .BackColor = SystemColors.Control,
                    .Text = If(eb.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "...", "▼")}
                AddHandler b.Click, Sub() OnButtonClick(New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(edb))
                _buttons.Add(b) : Controls.Add(b)
            Next
            Box.BringToFront()
        End Sub
        Protected Overridable Sub OnButtonClick(e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub
        ' Shows a control in a drop-down under the editor.
        Friend Function ShowPopup(c As Control) As ToolStripDropDown
            Dim dd As New ToolStripDropDown With {.Padding = Padding.Empty}
            dd.Items.Add(New ToolStripControlHost(c) With {.Padding = Padding.Empty, .Margin = Padding.Empty})
            AddHandler dd.Closed, Sub() dd.Dispose()
            dd.Show(Me, New Point(0, Height))
            Return dd
        End Function
    End Class

    ' Date editor: DateTime is the typed date, or today while nothing is entered.
    Public Class DateEdit
        Inherits ButtonEdit
        Public Shadows ReadOnly Property Properties As Repository.RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, Repository.RepositoryItemDateEdit)
            End Get
        End Property
        Protected Overrides Function NewProperties() As Repository.RepositoryItemButtonEdit
            Return New Repository.RepositoryItemDateEdit()
        End Function
        Public Overrides Property EditValue As Object
            Get
                Dim d As Date
                If Date.TryParse(Text, d) Then Return d
                Return Nothing
            End Get
            Set(value As Object)
                ' ToShortDateString drops the time of day, whereas DevExpress keeps the whole
                ' assigned DateTime in EditValue.
                Text = If(value Is Nothing, "", CDate(value).ToShortDateString())
            End Set
        End Property
        Public Property DateTime As Date
            Get
                Dim v = EditValue
                ' DevExpress returns DateTime.MinValue here for an empty editor, not today.
                Return If(v Is Nothing, Date.Today, CDate(v))
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub OnButtonClick(e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
            Dim cal As New DevExpress.XtraEditors.Controls.CalendarControl With {.DateTime = DateTime, .Font = Font}, dd As ToolStripDropDown = Nothing
            AddHandler cal.DateTimeChanged, Sub()
                                                DateTime = cal.DateTime
                                                dd.Close()
                                            End Sub
            dd = ShowPopup(cal)
            MyBase.OnButtonClick(e)
        End Sub
    End Class

    ' Time editor (short-time text): Time is today at the typed time, or today's midnight while
    ' nothing is entered; its button drops down an up/down time picker.
    Public Class TimeEdit
        Inherits ButtonEdit
        Public Shadows ReadOnly Property Properties As Repository.RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, Repository.RepositoryItemTimeEdit)
            End Get
        End Property
        Protected Overrides Function NewProperties() As Repository.RepositoryItemButtonEdit
            Return New Repository.RepositoryItemTimeEdit()
        End Function
        Public Overrides Property EditValue As Object
            Get
                Dim d As Date
                If Date.TryParse(Text, d) Then Return Date.Today.Add(d.TimeOfDay)
                Return Nothing
            End Get
            Set(value As Object)
                ' ToShortTimeString drops the seconds and the getter puts the time on today's
                ' date, so the assigned date part is lost, unlike in DevExpress.
                Text = If(value Is Nothing, "", CDate(value).ToShortTimeString())
            End Set
        End Property
        Public Property Time As Date
            Get
                Dim v = EditValue
                Return If(v Is Nothing, Date.Today, CDate(v))
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub OnButtonClick(e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
            Dim p As New DateTimePicker With {.Format = DateTimePickerFormat.Time, .ShowUpDown = True, .Value = Time}
            AddHandler p.ValueChanged, Sub() Time = p.Value
            ShowPopup(p)
            MyBase.OnButtonClick(e)
        End Sub
    End Class

    ' On/off switch: a CheckBox showing Properties.OnText/OffText; Toggled is raised on change.
    Public Class ToggleSwitch
        Inherits System.Windows.Forms.CheckBox
        Public Event Toggled As EventHandler
        Public Property MenuManager As Object
        Public ReadOnly Property Properties As New Repository.RepositoryItemToggleSwitch
        Public Sub New()
            AddHandler Properties.Changed, Sub() ShowState()
            ShowState()
        End Sub
        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = CBool(value)
            End Set
        End Property
        Private Sub ShowState()
            Text = If(Checked, Properties.OnText, Properties.OffText)
        End Sub
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            ShowState()
            RaiseEvent Toggled(Me, EventArgs.Empty)
        End Sub
    End Class

    ' A Button with DevExpress-style Appearance.Font and ImageOptions.Image.
    Public Class SimpleButton
        Inherits System.Windows.Forms.Button
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
        Protected Overrides Sub OnCreateControl()
            ' Appearance and ImageOptions are read only once, when the control is created; later
            ' changes are not shown, unlike in DevExpress.
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
            If ImageOptions.Image IsNot Nothing Then
                Image = ImageOptions.Image : ImageAlign = ContentAlignment.MiddleLeft
                TextImageRelation = TextImageRelation.ImageBeforeText
            End If
            MyBase.OnCreateControl()
        End Sub
    End Class
End Namespace
