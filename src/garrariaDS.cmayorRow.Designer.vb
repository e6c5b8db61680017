Partial Public Class garrariaDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cmayorRow
        Inherits Global.System.Data.DataRow
        
        Private tablecmayor As cmayorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_41() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,41' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_42() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,42' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_43() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,43' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_44() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,44' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_45() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,45' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_46() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,46' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_47() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,47' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_48() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,48' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_49() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,49' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,5' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_51() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_51Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,51' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_52() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_52Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,52' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_53() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_53Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,53' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_54() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_54Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,54' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_55() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,55' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_56() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_56Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,56' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_57() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_57Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,57' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_57Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_58() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_58Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,58' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_58Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_59() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_59Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,59' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_59Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,6' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_61() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_61Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,61' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_62() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_62Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,62' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_62Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_63() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_63Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,63' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_63Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_64() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_64Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,64' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_65() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,65' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_66() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_66Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,66' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_67() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_67Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,67' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_67Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_68() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_68Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,68' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_68Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_69() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_69Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,69' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_69Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_7() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,7' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_71() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_71Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,71' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_71Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_72() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_72Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,72' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_72Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_73() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_73Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,73' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_73Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_74() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_74Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,74' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_74Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_75() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_75Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,75' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_75Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_76() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_76Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,76' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_76Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_77() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_77Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,77' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_77Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_78() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_78Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,78' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_78Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_79() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_79Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,79' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_79Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _0_8() As String
            Get
                Try 
                    Return CType(Me(Me.tablecmayor._0_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '0,8' de la tabla 'cmayor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecmayor._0_8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
