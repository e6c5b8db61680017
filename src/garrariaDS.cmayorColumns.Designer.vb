Option Strict Off
Option Explicit On

Partial Public Class garrariaDS
    Inherits Global.System.Data.DataSet
    Partial Public Class cmayorDataTable
        Inherits Global.System.Data.TypedTableBase(Of cmayorRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "cmayor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Public ReadOnly Property compresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompresion
            End Get
        End Property
        Public ReadOnly Property _0_3Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_3
            End Get
        End Property
        Public ReadOnly Property _0_31Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_31
            End Get
        End Property
        Public ReadOnly Property _0_32Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_32
            End Get
        End Property
        Public ReadOnly Property _0_33Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_33
            End Get
        End Property
        Public ReadOnly Property _0_34Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_34
            End Get
        End Property
        Public ReadOnly Property _0_35Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_35
            End Get
        End Property
        Public ReadOnly Property _0_36Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_36
            End Get
        End Property
        Public ReadOnly Property _0_37Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_37
            End Get
        End Property
        Public ReadOnly Property _0_38Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_38
            End Get
        End Property
        Public ReadOnly Property _0_39Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_39
            End Get
        End Property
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
        Public ReadOnly Property _0_8Column() As Global.System.Data.DataColumn
            Get
                Return Me._column0_8
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cmayorDataTable = CType(MyBase.Clone,cmayorDataTable)
            cln.InitVars
            Return cln
        End Function
        Friend Sub InitVars()
            Me.columncompresion = MyBase.Columns("compresion")
            Me._column0_3 = MyBase.Columns("0,3")
            Me._column0_31 = MyBase.Columns("0,31")
            Me._column0_32 = MyBase.Columns("0,32")
            Me._column0_33 = MyBase.Columns("0,33")
            Me._column0_34 = MyBase.Columns("0,34")
            Me._column0_35 = MyBase.Columns("0,35")
            Me._column0_36 = MyBase.Columns("0,36")
            Me._column0_37 = MyBase.Columns("0,37")
            Me._column0_38 = MyBase.Columns("0,38")
            Me._column0_39 = MyBase.Columns("0,39")
            Me._column0_4 = MyBase.Columns("0,4")
            Me._column0_41 = MyBase.Columns("0,41")
            Me._column0_42 = MyBase.Columns("0,42")
            Me._column0_43 = MyBase.Columns("0,43")
            Me._column0_44 = MyBase.Columns("0,44")
            Me._column0_45 = MyBase.Columns("0,45")
            Me._column0_46 = MyBase.Columns("0,46")
            Me._column0_47 = MyBase.Columns("0,47")
            Me._column0_48 = MyBase.Columns("0,48")
            Me._column0_49 = MyBase.Columns("0,49")
            Me._column0_5 = MyBase.Columns("0,5")
            Me._column0_51 = MyBase.Columns("0,51")
            Me._column0_52 = MyBase.Columns("0,52")
            Me._column0_53 = MyBase.Columns("0,53")
            Me._column0_54 = MyBase.Columns("0,54")
            Me._column0_55 = MyBase.Columns("0,55")
            Me._column0_56 = MyBase.Columns("0,56")
            Me._column0_57 = MyBase.Columns("0,57")
            Me._column0_58 = MyBase.Columns("0,58")
            Me._column0_59 = MyBase.Columns("0,59")
            Me._column0_6 = MyBase.Columns("0,6")
            Me._column0_61 = MyBase.Columns("0,61")
            Me._column0_62 = MyBase.Columns("0,62")
            Me._column0_63 = MyBase.Columns("0,63")
            Me._column0_64 = MyBase.Columns("0,64")
            Me._column0_65 = MyBase.Columns("0,65")
            Me._column0_66 = MyBase.Columns("0,66")
            Me._column0_67 = MyBase.Columns("0,67")
            Me._column0_68 = MyBase.Columns("0,68")
            Me._column0_69 = MyBase.Columns("0,69")
            Me._column0_7 = MyBase.Columns("0,7")
            Me._column0_71 = MyBase.Columns("0,71")
            Me._column0_72 = MyBase.Columns("0,72")
            Me._column0_73 = MyBase.Columns("0,73")
            Me._column0_74 = MyBase.Columns("0,74")
            Me._column0_75 = MyBase.Columns("0,75")
            Me._column0_76 = MyBase.Columns("0,76")
            Me._column0_77 = MyBase.Columns("0,77")
            Me._column0_78 = MyBase.Columns("0,78")
            Me._column0_79 = MyBase.Columns("0,79")
            Me._column0_8 = MyBase.Columns("0,8")
        End Sub
    End Class
    Partial Public Class cmayorRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecmayor = CType(Me.Table,cmayorDataTable)
        End Sub
        Public Property compresion() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor.compresionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'compresion' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor.compresionColumn) = value
            End Set
        End Property
        Public Property _0_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,3' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_3Column) = value
            End Set
        End Property
        Public Property _0_31() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,31' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_31Column) = value
            End Set
        End Property
        Public Property _0_32() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,32' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_32Column) = value
            End Set
        End Property
        Public Property _0_33() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,33' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_33Column) = value
            End Set
        End Property
        Public Property _0_34() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,34' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_34Column) = value
            End Set
        End Property
        Public Property _0_35() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,35' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_35Column) = value
            End Set
        End Property
        Public Property _0_36() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,36' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_36Column) = value
            End Set
        End Property
        Public Property _0_37() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,37' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_37Column) = value
            End Set
        End Property
        Public Property _0_38() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,38' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_38Column) = value
            End Set
        End Property
        Public Property _0_39() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,39' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_39Column) = value
            End Set
        End Property
        Public Property _0_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,4' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_4Column) = value
            End Set
        End Property
    End Class
    Partial Public Class cmenorDataTable
        Inherits Global.System.Data.TypedTableBase(Of cmenorRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "cmenor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As cmenorRow
            Get
                Return CType(Me.Rows(index),cmenorRow)
            End Get
        End Property
        Public Sub AddcmenorRow(ByVal row As cmenorRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    Partial Public Class cmenorRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
End Class
