Option Strict Off
Option Explicit On

Partial Public Class garrariaDS
    Inherits Global.System.Data.DataSet
    Partial Public Class gDataTable
        Inherits Global.System.Data.TypedTableBase(Of gRow)
        Public Event gRowChanging As gRowChangeEventHandler
        Public Sub New()
            MyBase.New
            Me.TableName = "g"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As gRow
            Get
                Return CType(Me.Rows(index),gRow)
            End Get
        End Property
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
    End Class
    Partial Public Class gRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableg = CType(Me.Table,gDataTable)
        End Sub
        Public Property compresion() As String
            Get
                Try 
                    Return CType(Me(Me.tableg.compresionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'compresion' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg.compresionColumn) = value
            End Set
        End Property
        Public Property _0_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,3' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_3Column) = value
            End Set
        End Property
        Public Property _0_31() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,31' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_31Column) = value
            End Set
        End Property
        Public Property _0_32() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,32' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_32Column) = value
            End Set
        End Property
        Public Property _0_33() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,33' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_33Column) = value
            End Set
        End Property
        Public Property _0_75() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_75Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,75' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_75Column) = value
            End Set
        End Property
        Public Property _0_76() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_76Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,76' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_76Column) = value
            End Set
        End Property
        Public Property _0_77() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_77Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,77' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_77Column) = value
            End Set
        End Property
        Public Property _0_78() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_78Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,78' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_78Column) = value
            End Set
        End Property
        Public Property _0_79() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_79Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,79' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_79Column) = value
            End Set
        End Property
        Public Property _0_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableg._0_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,8' de la tabla 'g' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableg._0_8Column) = value
            End Set
        End Property
    End Class
End Class
