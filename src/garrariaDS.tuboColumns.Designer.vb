Option Strict Off
Option Explicit On

Partial Public Class garrariaDS
    Inherits Global.System.Data.DataSet
    Partial Public Class tuboDataTable
        Inherits Global.System.Data.TypedTableBase(Of tuboRow)
        Private columnId As Global.System.Data.DataColumn
        Private columnnombre As Global.System.Data.DataColumn
        Private columnserial As Global.System.Data.DataColumn
        Private columnmodelo As Global.System.Data.DataColumn
        Private columnvar_a As Global.System.Data.DataColumn
        Private columnvar_b As Global.System.Data.DataColumn
        Private columnvar_c As Global.System.Data.DataColumn
        Private columnkv As Global.System.Data.DataColumn
        Private columnmas As Global.System.Data.DataColumn
        Private columnma As Global.System.Data.DataColumn
        Private columnfdd As Global.System.Data.DataColumn
        Private columnbsf As Global.System.Data.DataColumn
        Private columndpfc As Global.System.Data.DataColumn
        Private columnmarca As Global.System.Data.DataColumn
        Private columnequipo As Global.System.Data.DataColumn
        Private columnsid As Global.System.Data.DataColumn
        Private columnvara1 As Global.System.Data.DataColumn
        Private columnvarb1 As Global.System.Data.DataColumn
        Private columnvarc1 As Global.System.Data.DataColumn
        Private columnvara2 As Global.System.Data.DataColumn
        Private columnvarb2 As Global.System.Data.DataColumn
        Private columnvarc2 As Global.System.Data.DataColumn
        Private columnvara3 As Global.System.Data.DataColumn
        Private columnvarb3 As Global.System.Data.DataColumn
        Private columnvarc3 As Global.System.Data.DataColumn
        Private columnvara4 As Global.System.Data.DataColumn
        Private columnvarb4 As Global.System.Data.DataColumn
        Private columnvarc4 As Global.System.Data.DataColumn
        Private columnvara5 As Global.System.Data.DataColumn
        Private columnvarb5 As Global.System.Data.DataColumn
        Private columnvarc5 As Global.System.Data.DataColumn
        Private columnvara6 As Global.System.Data.DataColumn
        Private columnvarb6 As Global.System.Data.DataColumn
        Private columnvarc6 As Global.System.Data.DataColumn
        Private columnvard1 As Global.System.Data.DataColumn
        Private columnvare1 As Global.System.Data.DataColumn
        Private columnvard2 As Global.System.Data.DataColumn
        Private columnvare2 As Global.System.Data.DataColumn
        Private columnvard3 As Global.System.Data.DataColumn
        Private columnvare3 As Global.System.Data.DataColumn
        Private columnvard4 As Global.System.Data.DataColumn
        Private columnvare4 As Global.System.Data.DataColumn
        Private columnvard5 As Global.System.Data.DataColumn
        Private columnvare5 As Global.System.Data.DataColumn
        Private columnvard6 As Global.System.Data.DataColumn
        Private columnvare6 As Global.System.Data.DataColumn
        Public Event tuboRowChanging As tuboRowChangeEventHandler
        Public Event tuboRowChanged As tuboRowChangeEventHandler
        Public Event tuboRowDeleting As tuboRowChangeEventHandler
        Public Event tuboRowDeleted As tuboRowChangeEventHandler
        Public Sub New()
            MyBase.New
            Me.TableName = "tubo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As tuboRow
            Get
                Return CType(Me.Rows(index),tuboRow)
            End Get
        End Property
        Public Sub AddtuboRow(ByVal row As tuboRow)
            Me.Rows.Add(row)
        End Sub
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        Public ReadOnly Property nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre
            End Get
        End Property
        Public ReadOnly Property serialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserial
            End Get
        End Property
        Public ReadOnly Property modeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelo
            End Get
        End Property
        Public ReadOnly Property var_aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvar_a
            End Get
        End Property
        Public ReadOnly Property var_bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvar_b
            End Get
        End Property
        Public ReadOnly Property var_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvar_c
            End Get
        End Property
        Public ReadOnly Property kvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkv
            End Get
        End Property
        Public ReadOnly Property masColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmas
            End Get
        End Property
        Public ReadOnly Property maColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnma
            End Get
        End Property
        Public ReadOnly Property fddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdd
            End Get
        End Property
        Public ReadOnly Property bsfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsf
            End Get
        End Property
        Public ReadOnly Property dpfcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndpfc
            End Get
        End Property
        Public ReadOnly Property marcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarca
            End Get
        End Property
        Public ReadOnly Property equipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnequipo
            End Get
        End Property
        Public ReadOnly Property sidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsid
            End Get
        End Property
        Public ReadOnly Property vara1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvara1
            End Get
        End Property
        Public ReadOnly Property varb1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarb1
            End Get
        End Property
        Public ReadOnly Property varc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarc1
            End Get
        End Property
        Public ReadOnly Property vara2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvara2
            End Get
        End Property
        Public ReadOnly Property varb2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarb2
            End Get
        End Property
        Public ReadOnly Property varc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarc2
            End Get
        End Property
        Public ReadOnly Property vara3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvara3
            End Get
        End Property
        Public ReadOnly Property varb3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarb3
            End Get
        End Property
        Public ReadOnly Property varc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarc3
            End Get
        End Property
        Public ReadOnly Property vara4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvara4
            End Get
        End Property
        Public ReadOnly Property varb4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarb4
            End Get
        End Property
        Public ReadOnly Property varc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarc4
            End Get
        End Property
        Public ReadOnly Property vara5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvara5
            End Get
        End Property
        Public ReadOnly Property varb5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarb5
            End Get
        End Property
        Public ReadOnly Property varc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarc5
            End Get
        End Property
        Public ReadOnly Property vara6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvara6
            End Get
        End Property
        Public ReadOnly Property varb6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarb6
            End Get
        End Property
        Public ReadOnly Property varc6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvarc6
            End Get
        End Property
        Public ReadOnly Property vard1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvard1
            End Get
        End Property
        Public ReadOnly Property vare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvare1
            End Get
        End Property
        Public ReadOnly Property vard2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvard2
            End Get
        End Property
        Public ReadOnly Property vare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvare2
            End Get
        End Property
        Public ReadOnly Property vard3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvard3
            End Get
        End Property
        Public ReadOnly Property vare3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvare3
            End Get
        End Property
        Public ReadOnly Property vard4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvard4
            End Get
        End Property
        Public ReadOnly Property vare4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvare4
            End Get
        End Property
        Public ReadOnly Property vard5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvard5
            End Get
        End Property
        Public ReadOnly Property vare5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvare5
            End Get
        End Property
        Public ReadOnly Property vard6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvard6
            End Get
        End Property
        Public ReadOnly Property vare6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvare6
            End Get
        End Property
    End Class
    Partial Public Class tuboRow
        Inherits Global.System.Data.DataRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletubo = CType(Me.Table,tuboDataTable)
        End Sub
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tabletubo.IdColumn),Integer)
            End Get
            Set
                Me(Me.tabletubo.IdColumn) = value
            End Set
        End Property
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tabletubo.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.nombreColumn) = value
            End Set
        End Property
        Public Property vard5() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vard5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vard5' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vard5Column) = value
            End Set
        End Property
        Public Property vare5() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vare5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vare5' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vare5Column) = value
            End Set
        End Property
        Public Property vard6() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vard6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vard6' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vard6Column) = value
            End Set
        End Property
        Public Property vare6() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vare6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vare6' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vare6Column) = value
            End Set
        End Property
    End Class
End Class
