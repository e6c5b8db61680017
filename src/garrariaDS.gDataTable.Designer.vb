Option Strict Off
Option Explicit On

Partial Public Class garrariaDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class gDataTable
        Inherits Global.System.Data.TypedTableBase(Of gRow)
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event gRowChanged As gRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event gRowDeleting As gRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event gRowDeleted As gRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddgRow(ByVal row As gRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddgRow( _
                    ByVal compresion As String,  _
                    ByVal _0_3 As String,  _
                    ByVal _0_31 As String,  _
                    ByVal _0_32 As String,  _
                    ByVal _0_33 As String,  _
                    ByVal _0_34 As String,  _
                    ByVal _0_35 As String,  _
                    ByVal _0_36 As String,  _
                    ByVal _0_37 As String,  _
                    ByVal _0_38 As String,  _
                    ByVal _0_39 As String,  _
                    ByVal _0_4 As String,  _
                    ByVal _0_41 As String,  _
                    ByVal _0_42 As String,  _
                    ByVal _0_43 As String,  _
                    ByVal _0_44 As String,  _
                    ByVal _0_45 As String,  _
                    ByVal _0_46 As String,  _
                    ByVal _0_47 As String,  _
                    ByVal _0_48 As String,  _
                    ByVal _0_49 As String,  _
                    ByVal _0_5 As String,  _
                    ByVal _0_51 As String,  _
                    ByVal _0_52 As String,  _
                    ByVal _0_53 As String,  _
                    ByVal _0_54 As String,  _
                    ByVal _0_55 As String,  _
                    ByVal _0_56 As String,  _
                    ByVal _0_57 As String,  _
                    ByVal _0_58 As String,  _
                    ByVal _0_59 As String,  _
                    ByVal _0_6 As String,  _
                    ByVal _0_61 As String,  _
                    ByVal _0_62 As String,  _
                    ByVal _0_63 As String,  _
                    ByVal _0_64 As String,  _
                    ByVal _0_65 As String,  _
                    ByVal _0_66 As String,  _
                    ByVal _0_67 As String,  _
                    ByVal _0_68 As String,  _
                    ByVal _0_69 As String,  _
                    ByVal _0_7 As String,  _
                    ByVal _0_71 As String,  _
                    ByVal _0_72 As String,  _
                    ByVal _0_73 As String,  _
                    ByVal _0_74 As String,  _
                    ByVal _0_75 As String,  _
                    ByVal _0_76 As String,  _
                    ByVal _0_77 As String,  _
                    ByVal _0_78 As String,  _
                    ByVal _0_79 As String,  _
                    ByVal _0_8 As String) As gRow
            Dim rowgRow As gRow = CType(Me.NewRow,gRow)
            Dim columnValuesArray() As Object = New Object() {compresion, _0_3, _0_31, _0_32, _0_33, _0_34, _0_35, _0_36, _0_37, _0_38, _0_39, _0_4, _0_41, _0_42, _0_43, _0_44, _0_45, _0_46, _0_47, _0_48, _0_49, _0_5, _0_51, _0_52, _0_53, _0_54, _0_55, _0_56, _0_57, _0_58, _0_59, _0_6, _0_61, _0_62, _0_63, _0_64, _0_65, _0_66, _0_67, _0_68, _0_69, _0_7, _0_71, _0_72, _0_73, _0_74, _0_75, _0_76, _0_77, _0_78, _0_79, _0_8}
            rowgRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowgRow)
            Return rowgRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As gDataTable = CType(MyBase.Clone,gDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New gDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
    
End Class
