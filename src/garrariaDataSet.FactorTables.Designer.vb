Option Strict Off
Option Explicit On

' garrariaDataSet: what the cmayor, cmenor and g fragments (garrariaDataSet.Designer.vb, .2, .3, .4)
' lack: table constructors, cmayor's columns, g's fields and events, the row classes and the
' row-change event types.
Partial Public Class garrariaDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class cmayorDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "cmayor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            For Each name As String In New String() { _
                    "compresion", "0,3", "0,31", "0,32", "0,33", "0,34", "0,35", "0,36", "0,37", "0,38", "0,39", _
                    "0,4", "0,41", "0,42", "0,43", "0,44", "0,45", "0,46", "0,47", "0,48", "0,49", "0,5", _
                    "0,51", "0,52", "0,53", "0,54", "0,55", "0,56", "0,57", "0,58", "0,59", "0,6", "0,61", _
                    "0,62", "0,63", "0,64", "0,65", "0,66", "0,67", "0,68", "0,69", "0,7", "0,71", "0,72", _
                    "0,73", "0,74", "0,75", "0,76", "0,77", "0,78", "0,79", "0,8" _
                    }
                MyBase.Columns.Add(name, GetType(String)).MaxLength = 255
            Next
            Me.InitVars
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cmayorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cmayorRow)
        End Function
    End Class

    Partial Public Class cmayorRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class cmenorDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "cmenor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property _0_4Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_4
            End Get
        End Property

        Public ReadOnly Property _0_41Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_41
            End Get
        End Property

        Public ReadOnly Property _0_42Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_42
            End Get
        End Property

        Public ReadOnly Property _0_43Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_43
            End Get
        End Property

        Public ReadOnly Property _0_44Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_44
            End Get
        End Property

        Public ReadOnly Property _0_45Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_45
            End Get
        End Property

        Public ReadOnly Property _0_46Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_46
            End Get
        End Property

        Public ReadOnly Property _0_47Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_47
            End Get
        End Property

        Public ReadOnly Property _0_48Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_48
            End Get
        End Property

        Public ReadOnly Property _0_49Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_49
            End Get
        End Property

        Public ReadOnly Property _0_5Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_5
            End Get
        End Property

        Public ReadOnly Property _0_51Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_51
            End Get
        End Property

        Public ReadOnly Property _0_52Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_52
            End Get
        End Property

        Public ReadOnly Property _0_53Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_53
            End Get
        End Property

        Public ReadOnly Property _0_54Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_54
            End Get
        End Property

        Public ReadOnly Property _0_55Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_55
            End Get
        End Property

        Public ReadOnly Property _0_56Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_56
            End Get
        End Property

        Public ReadOnly Property _0_57Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_57
            End Get
        End Property

        Public ReadOnly Property _0_58Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_58
            End Get
        End Property

        Public ReadOnly Property _0_59Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_59
            End Get
        End Property

        Public ReadOnly Property _0_6Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_6
            End Get
        End Property

        Public ReadOnly Property _0_61Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_61
            End Get
        End Property

        Public ReadOnly Property _0_62Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_62
            End Get
        End Property

        Public ReadOnly Property _0_63Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_63
            End Get
        End Property

        Public ReadOnly Property _0_64Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_64
            End Get
        End Property

        Public ReadOnly Property _0_65Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_65
            End Get
        End Property

        Public ReadOnly Property _0_66Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_66
            End Get
        End Property

        Public ReadOnly Property _0_67Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_67
            End Get
        End Property

        Public ReadOnly Property _0_68Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_68
            End Get
        End Property

        Public ReadOnly Property _0_69Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_69
            End Get
        End Property

        Public ReadOnly Property _0_7Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_7
            End Get
        End Property

        Public ReadOnly Property _0_71Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_71
            End Get
        End Property

        Public ReadOnly Property _0_72Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_72
            End Get
        End Property

        Public ReadOnly Property _0_73Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_73
            End Get
        End Property

        Public ReadOnly Property _0_74Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_74
            End Get
        End Property

        Public ReadOnly Property _0_75Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_75
            End Get
        End Property

        Public ReadOnly Property _0_76Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_76
            End Get
        End Property

        Public ReadOnly Property _0_77Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_77
            End Get
        End Property

        Public ReadOnly Property _0_78Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_78
            End Get
        End Property

        Public ReadOnly Property _0_79Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_79
            End Get
        End Property
    End Class

    Partial Public Class cmenorRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecmenor = CType(Me.Table, cmenorDataTable)
        End Sub
    End Class

    Partial Public Class gDataTable

        Private columncompresion As Global.System.Data.DataColumn
        Private _column0_3 As Global.System.Data.DataColumn
        Private _column0_31 As Global.System.Data.DataColumn
        Private _column0_32 As Global.System.Data.DataColumn
        Private _column0_33 As Global.System.Data.DataColumn
        Private _column0_34 As Global.System.Data.DataColumn
        Private _column0_35 As Global.System.Data.DataColumn
        Private _column0_36 As Global.System.Data.DataColumn
        Private _column0_37 As Global.System.Data.DataColumn
        Private _column0_38 As Global.System.Data.DataColumn
        Private _column0_39 As Global.System.Data.DataColumn
        Private _column0_4 As Global.System.Data.DataColumn
        Private _column0_41 As Global.System.Data.DataColumn
        Private _column0_42 As Global.System.Data.DataColumn
        Private _column0_43 As Global.System.Data.DataColumn
        Private _column0_44 As Global.System.Data.DataColumn
        Private _column0_45 As Global.System.Data.DataColumn
        Private _column0_46 As Global.System.Data.DataColumn
        Private _column0_47 As Global.System.Data.DataColumn
        Private _column0_48 As Global.System.Data.DataColumn
        Private _column0_49 As Global.System.Data.DataColumn
        Private _column0_5 As Global.System.Data.DataColumn
        Private _column0_51 As Global.System.Data.DataColumn
        Private _column0_52 As Global.System.Data.DataColumn
        Private _column0_53 As Global.System.Data.DataColumn
        Private _column0_54 As Global.System.Data.DataColumn
        Private _column0_55 As Global.System.Data.DataColumn
        Private _column0_56 As Global.System.Data.DataColumn
        Private _column0_57 As Global.System.Data.DataColumn
        Private _column0_58 As Global.System.Data.DataColumn
        Private _column0_59 As Global.System.Data.DataColumn
        Private _column0_6 As Global.System.Data.DataColumn
        Private _column0_61 As Global.System.Data.DataColumn
        Private _column0_62 As Global.System.Data.DataColumn
        Private _column0_63 As Global.System.Data.DataColumn
        Private _column0_64 As Global.System.Data.DataColumn
        Private _column0_65 As Global.System.Data.DataColumn
        Private _column0_66 As Global.System.Data.DataColumn
        Private _column0_67 As Global.System.Data.DataColumn
        Private _column0_68 As Global.System.Data.DataColumn
        Private _column0_69 As Global.System.Data.DataColumn
        Private _column0_7 As Global.System.Data.DataColumn
        Private _column0_71 As Global.System.Data.DataColumn
        Private _column0_72 As Global.System.Data.DataColumn
        Private _column0_73 As Global.System.Data.DataColumn
        Private _column0_74 As Global.System.Data.DataColumn
        Private _column0_75 As Global.System.Data.DataColumn
        Private _column0_76 As Global.System.Data.DataColumn
        Private _column0_77 As Global.System.Data.DataColumn
        Private _column0_78 As Global.System.Data.DataColumn
        Private _column0_79 As Global.System.Data.DataColumn
        Private _column0_8 As Global.System.Data.DataColumn

        Public Event gRowChanging As gRowChangeEventHandler

        Public Event gRowChanged As gRowChangeEventHandler

        Public Event gRowDeleting As gRowChangeEventHandler

        Public Event gRowDeleted As gRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "g"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class gRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Delegate Sub cmayorRowChangeEventHandler(ByVal sender As Object, ByVal e As cmayorRowChangeEvent)

    Public Class cmayorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cmayorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cmayorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cmayorRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub cmenorRowChangeEventHandler(ByVal sender As Object, ByVal e As cmenorRowChangeEvent)

    Public Class cmenorRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cmenorRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cmenorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As cmenorRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub gRowChangeEventHandler(ByVal sender As Object, ByVal e As gRowChangeEvent)

    Public Class gRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As gRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As gRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As gRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
