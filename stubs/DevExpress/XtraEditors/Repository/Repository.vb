' Stand-in for DevExpress XtraEditors.Repository (not available here): the editors' settings
' objects ("Properties"), which the designers initialise through ISupportInitialize.
Namespace Global.DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize, DevExpress.Utils.IDxChanged
        Friend Event Changed As EventHandler Implements DevExpress.Utils.IDxChanged.Changed
        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public Property EditValueChangedFiringMode As DevExpress.XtraEditors.Controls.EditValueChangedFiringMode
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' The body is empty here, so changes made between BeginInit and EndInit are not held back;
        ''' DevExpress locks the item's updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MaxValue As Decimal
        Public Property MinValue As Decimal
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem
        Private _on As String = "On", _off As String = "Off"
        Public Property OnText As String
            Get
                Return _on
            End Get
            Set(value As String)
                _on = value : OnChanged()
            End Set
        End Property
        Public Property OffText As String
            Get
                Return _off
            End Get
            Set(value As String)
                _off = value : OnChanged()
            End Set
        End Property
    End Class
End Namespace
