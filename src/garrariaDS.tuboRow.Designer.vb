Option Strict Off
Option Explicit On

Partial Public Class garrariaDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tuboRow
        Inherits Global.System.Data.DataRow
        
        Private tabletubo As tuboDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property serial() As String
            Get
                Try 
                    Return CType(Me(Me.tabletubo.serialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'serial' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.serialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletubo.modeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'modelo' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.modeloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property var_a() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.var_aColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'var_a' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.var_aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property var_b() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.var_bColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'var_b' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.var_bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property var_c() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.var_cColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'var_c' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.var_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property kv() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.kvColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'kv' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.kvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property mas() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.masColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'mas' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.masColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ma() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.maColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ma' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.maColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fdd() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.fddColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fdd' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.fddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property bsf() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.bsfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'bsf' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.bsfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dpfc() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.dpfcColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dpfc' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.dpfcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property marca() As String
            Get
                Try 
                    Return CType(Me(Me.tabletubo.marcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'marca' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.marcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property equipo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletubo.equipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'equipo' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.equipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sid() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.sidColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sid' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.sidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vara1() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vara1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vara1' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vara1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varb1() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varb1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varb1' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varb1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varc1() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varc1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varc1' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vara2() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vara2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vara2' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vara2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varb2() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varb2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varb2' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varb2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varc2() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varc2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varc2' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vara3() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vara3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vara3' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vara3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varb3() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varb3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varb3' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varb3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varc3() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varc3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varc3' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vara4() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vara4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vara4' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vara4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varb4() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varb4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varb4' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varb4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varc4() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varc4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varc4' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vara5() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vara5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vara5' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vara5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varb5() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varb5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varb5' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varb5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varc5() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varc5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varc5' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vara6() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vara6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vara6' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vara6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varb6() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varb6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varb6' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varb6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property varc6() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.varc6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'varc6' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.varc6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vard1() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vard1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vard1' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vard1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vare1() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vare1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vare1' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vare1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vard2() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vard2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vard2' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vard2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vare2() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vare2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vare2' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vard3() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vard3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vard3' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vard3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vare3() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vare3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vare3' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vare3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vard4() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vard4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vard4' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vard4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vare4() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletubo.vare4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vare4' de la tabla 'tubo' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletubo.vare4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
