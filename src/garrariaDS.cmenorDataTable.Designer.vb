Option Strict Off
Option Explicit On

Partial Public Class garrariaDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cmenorDataTable
        Inherits Global.System.Data.TypedTableBase(Of cmenorRow)
        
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
        Public Event cmenorRowChanging As cmenorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event cmenorRowChanged As cmenorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event cmenorRowDeleting As cmenorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event cmenorRowDeleted As cmenorRowChangeEventHandler
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columncompresion = New Global.System.Data.DataColumn("compresion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompresion)
            Me._column0_3 = New Global.System.Data.DataColumn("0,3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_3.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_3")
            Me._column0_3.ExtendedProperties.Add("Generator_UserColumnName", "0,3")
            MyBase.Columns.Add(Me._column0_3)
            Me._column0_31 = New Global.System.Data.DataColumn("0,31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_31.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_31")
            Me._column0_31.ExtendedProperties.Add("Generator_UserColumnName", "0,31")
            MyBase.Columns.Add(Me._column0_31)
            Me._column0_32 = New Global.System.Data.DataColumn("0,32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_32.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_32")
            Me._column0_32.ExtendedProperties.Add("Generator_UserColumnName", "0,32")
            MyBase.Columns.Add(Me._column0_32)
            Me._column0_33 = New Global.System.Data.DataColumn("0,33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_33.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_33")
            Me._column0_33.ExtendedProperties.Add("Generator_UserColumnName", "0,33")
            MyBase.Columns.Add(Me._column0_33)
            Me._column0_34 = New Global.System.Data.DataColumn("0,34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_34.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_34")
            Me._column0_34.ExtendedProperties.Add("Generator_UserColumnName", "0,34")
            MyBase.Columns.Add(Me._column0_34)
            Me._column0_35 = New Global.System.Data.DataColumn("0,35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_35.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_35")
            Me._column0_35.ExtendedProperties.Add("Generator_UserColumnName", "0,35")
            MyBase.Columns.Add(Me._column0_35)
            Me._column0_36 = New Global.System.Data.DataColumn("0,36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_36.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_36")
            Me._column0_36.ExtendedProperties.Add("Generator_UserColumnName", "0,36")
            MyBase.Columns.Add(Me._column0_36)
            Me._column0_37 = New Global.System.Data.DataColumn("0,37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_37.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_37")
            Me._column0_37.ExtendedProperties.Add("Generator_UserColumnName", "0,37")
            MyBase.Columns.Add(Me._column0_37)
            Me._column0_38 = New Global.System.Data.DataColumn("0,38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_38.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_38")
            Me._column0_38.ExtendedProperties.Add("Generator_UserColumnName", "0,38")
            MyBase.Columns.Add(Me._column0_38)
            Me._column0_39 = New Global.System.Data.DataColumn("0,39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_39.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_39")
            Me._column0_39.ExtendedProperties.Add("Generator_UserColumnName", "0,39")
            MyBase.Columns.Add(Me._column0_39)
            Me._column0_4 = New Global.System.Data.DataColumn("0,4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_4.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_4")
            Me._column0_4.ExtendedProperties.Add("Generator_UserColumnName", "0,4")
            MyBase.Columns.Add(Me._column0_4)
            Me._column0_41 = New Global.System.Data.DataColumn("0,41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_41.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_41")
            Me._column0_41.ExtendedProperties.Add("Generator_UserColumnName", "0,41")
            MyBase.Columns.Add(Me._column0_41)
            Me._column0_42 = New Global.System.Data.DataColumn("0,42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_42.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_42")
            Me._column0_42.ExtendedProperties.Add("Generator_UserColumnName", "0,42")
            MyBase.Columns.Add(Me._column0_42)
            Me._column0_43 = New Global.System.Data.DataColumn("0,43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_43.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_43")
            Me._column0_43.ExtendedProperties.Add("Generator_UserColumnName", "0,43")
            MyBase.Columns.Add(Me._column0_43)
            Me._column0_44 = New Global.System.Data.DataColumn("0,44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_44.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_44")
            Me._column0_44.ExtendedProperties.Add("Generator_UserColumnName", "0,44")
            MyBase.Columns.Add(Me._column0_44)
            Me._column0_45 = New Global.System.Data.DataColumn("0,45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_45.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_45")
            Me._column0_45.ExtendedProperties.Add("Generator_UserColumnName", "0,45")
            MyBase.Columns.Add(Me._column0_45)
            Me._column0_46 = New Global.System.Data.DataColumn("0,46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_46.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_46")
            Me._column0_46.ExtendedProperties.Add("Generator_UserColumnName", "0,46")
            MyBase.Columns.Add(Me._column0_46)
            Me._column0_47 = New Global.System.Data.DataColumn("0,47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_47.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_47")
            Me._column0_47.ExtendedProperties.Add("Generator_UserColumnName", "0,47")
            MyBase.Columns.Add(Me._column0_47)
            Me._column0_48 = New Global.System.Data.DataColumn("0,48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_48.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_48")
            Me._column0_48.ExtendedProperties.Add("Generator_UserColumnName", "0,48")
            MyBase.Columns.Add(Me._column0_48)
            Me._column0_49 = New Global.System.Data.DataColumn("0,49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_49.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_49")
            Me._column0_49.ExtendedProperties.Add("Generator_UserColumnName", "0,49")
            MyBase.Columns.Add(Me._column0_49)
            Me._column0_5 = New Global.System.Data.DataColumn("0,5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_5.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_5")
            Me._column0_5.ExtendedProperties.Add("Generator_UserColumnName", "0,5")
            MyBase.Columns.Add(Me._column0_5)
            Me._column0_51 = New Global.System.Data.DataColumn("0,51", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_51.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_51")
            Me._column0_51.ExtendedProperties.Add("Generator_UserColumnName", "0,51")
            MyBase.Columns.Add(Me._column0_51)
            Me._column0_52 = New Global.System.Data.DataColumn("0,52", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_52.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_52")
            Me._column0_52.ExtendedProperties.Add("Generator_UserColumnName", "0,52")
            MyBase.Columns.Add(Me._column0_52)
            Me._column0_53 = New Global.System.Data.DataColumn("0,53", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_53.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_53")
            Me._column0_53.ExtendedProperties.Add("Generator_UserColumnName", "0,53")
            MyBase.Columns.Add(Me._column0_53)
            Me._column0_54 = New Global.System.Data.DataColumn("0,54", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_54.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_54")
            Me._column0_54.ExtendedProperties.Add("Generator_UserColumnName", "0,54")
            MyBase.Columns.Add(Me._column0_54)
            Me._column0_55 = New Global.System.Data.DataColumn("0,55", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_55.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_55")
            Me._column0_55.ExtendedProperties.Add("Generator_UserColumnName", "0,55")
            MyBase.Columns.Add(Me._column0_55)
            Me._column0_56 = New Global.System.Data.DataColumn("0,56", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_56.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_56")
            Me._column0_56.ExtendedProperties.Add("Generator_UserColumnName", "0,56")
            MyBase.Columns.Add(Me._column0_56)
            Me._column0_57 = New Global.System.Data.DataColumn("0,57", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_57.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_57")
            Me._column0_57.ExtendedProperties.Add("Generator_UserColumnName", "0,57")
            MyBase.Columns.Add(Me._column0_57)
            Me._column0_58 = New Global.System.Data.DataColumn("0,58", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_58.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_58")
            Me._column0_58.ExtendedProperties.Add("Generator_UserColumnName", "0,58")
            MyBase.Columns.Add(Me._column0_58)
            Me._column0_59 = New Global.System.Data.DataColumn("0,59", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_59.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_59")
            Me._column0_59.ExtendedProperties.Add("Generator_UserColumnName", "0,59")
            MyBase.Columns.Add(Me._column0_59)
            Me._column0_6 = New Global.System.Data.DataColumn("0,6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_6.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_6")
            Me._column0_6.ExtendedProperties.Add("Generator_UserColumnName", "0,6")
            MyBase.Columns.Add(Me._column0_6)
            Me._column0_61 = New Global.System.Data.DataColumn("0,61", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_61.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_61")
            Me._column0_61.ExtendedProperties.Add("Generator_UserColumnName", "0,61")
            MyBase.Columns.Add(Me._column0_61)
            Me._column0_62 = New Global.System.Data.DataColumn("0,62", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_62.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_62")
            Me._column0_62.ExtendedProperties.Add("Generator_UserColumnName", "0,62")
            MyBase.Columns.Add(Me._column0_62)
            Me._column0_63 = New Global.System.Data.DataColumn("0,63", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_63.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_63")
            Me._column0_63.ExtendedProperties.Add("Generator_UserColumnName", "0,63")
            MyBase.Columns.Add(Me._column0_63)
            Me._column0_64 = New Global.System.Data.DataColumn("0,64", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_64.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_64")
            Me._column0_64.ExtendedProperties.Add("Generator_UserColumnName", "0,64")
            MyBase.Columns.Add(Me._column0_64)
            Me._column0_65 = New Global.System.Data.DataColumn("0,65", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_65.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_65")
            Me._column0_65.ExtendedProperties.Add("Generator_UserColumnName", "0,65")
            MyBase.Columns.Add(Me._column0_65)
            Me._column0_66 = New Global.System.Data.DataColumn("0,66", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_66.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_66")
            Me._column0_66.ExtendedProperties.Add("Generator_UserColumnName", "0,66")
            MyBase.Columns.Add(Me._column0_66)
            Me._column0_67 = New Global.System.Data.DataColumn("0,67", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_67.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_67")
            Me._column0_67.ExtendedProperties.Add("Generator_UserColumnName", "0,67")
            MyBase.Columns.Add(Me._column0_67)
            Me._column0_68 = New Global.System.Data.DataColumn("0,68", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_68.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_68")
            Me._column0_68.ExtendedProperties.Add("Generator_UserColumnName", "0,68")
            MyBase.Columns.Add(Me._column0_68)
            Me._column0_69 = New Global.System.Data.DataColumn("0,69", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_69.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_69")
            Me._column0_69.ExtendedProperties.Add("Generator_UserColumnName", "0,69")
            MyBase.Columns.Add(Me._column0_69)
            Me._column0_7 = New Global.System.Data.DataColumn("0,7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_7.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_7")
            Me._column0_7.ExtendedProperties.Add("Generator_UserColumnName", "0,7")
            MyBase.Columns.Add(Me._column0_7)
            Me._column0_71 = New Global.System.Data.DataColumn("0,71", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_71.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_71")
            Me._column0_71.ExtendedProperties.Add("Generator_UserColumnName", "0,71")
            MyBase.Columns.Add(Me._column0_71)
            Me._column0_72 = New Global.System.Data.DataColumn("0,72", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_72.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_72")
            Me._column0_72.ExtendedProperties.Add("Generator_UserColumnName", "0,72")
            MyBase.Columns.Add(Me._column0_72)
            Me._column0_73 = New Global.System.Data.DataColumn("0,73", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_73.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_73")
            Me._column0_73.ExtendedProperties.Add("Generator_UserColumnName", "0,73")
            MyBase.Columns.Add(Me._column0_73)
            Me._column0_74 = New Global.System.Data.DataColumn("0,74", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_74.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_74")
            Me._column0_74.ExtendedProperties.Add("Generator_UserColumnName", "0,74")
            MyBase.Columns.Add(Me._column0_74)
            Me._column0_75 = New Global.System.Data.DataColumn("0,75", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_75.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_75")
            Me._column0_75.ExtendedProperties.Add("Generator_UserColumnName", "0,75")
            MyBase.Columns.Add(Me._column0_75)
            Me._column0_76 = New Global.System.Data.DataColumn("0,76", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_76.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_76")
            Me._column0_76.ExtendedProperties.Add("Generator_UserColumnName", "0,76")
            MyBase.Columns.Add(Me._column0_76)
            Me._column0_77 = New Global.System.Data.DataColumn("0,77", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_77.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_77")
            Me._column0_77.ExtendedProperties.Add("Generator_UserColumnName", "0,77")
            MyBase.Columns.Add(Me._column0_77)
            Me._column0_78 = New Global.System.Data.DataColumn("0,78", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_78.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_78")
            Me._column0_78.ExtendedProperties.Add("Generator_UserColumnName", "0,78")
            MyBase.Columns.Add(Me._column0_78)
            Me._column0_79 = New Global.System.Data.DataColumn("0,79", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_79.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_79")
            Me._column0_79.ExtendedProperties.Add("Generator_UserColumnName", "0,79")
            MyBase.Columns.Add(Me._column0_79)
            Me._column0_8 = New Global.System.Data.DataColumn("0,8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column0_8.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column0_8")
            Me._column0_8.ExtendedProperties.Add("Generator_UserColumnName", "0,8")
            MyBase.Columns.Add(Me._column0_8)
            Me.columncompresion.MaxLength = 255
            Me._column0_3.MaxLength = 255
            Me._column0_31.MaxLength = 255
            Me._column0_32.MaxLength = 255
            Me._column0_33.MaxLength = 255
            Me._column0_34.MaxLength = 255
            Me._column0_35.MaxLength = 255
            Me._column0_36.MaxLength = 255
            Me._column0_37.MaxLength = 255
            Me._column0_38.MaxLength = 255
            Me._column0_39.MaxLength = 255
            Me._column0_4.MaxLength = 255
            Me._column0_41.MaxLength = 255
            Me._column0_42.MaxLength = 255
            Me._column0_43.MaxLength = 255
            Me._column0_44.MaxLength = 255
            Me._column0_45.MaxLength = 255
            Me._column0_46.MaxLength = 255
            Me._column0_47.MaxLength = 255
            Me._column0_48.MaxLength = 255
            Me._column0_49.MaxLength = 255
            Me._column0_5.MaxLength = 255
            Me._column0_51.MaxLength = 255
            Me._column0_52.MaxLength = 255
            Me._column0_53.MaxLength = 255
            Me._column0_54.MaxLength = 255
            Me._column0_55.MaxLength = 255
            Me._column0_56.MaxLength = 255
            Me._column0_57.MaxLength = 255
            Me._column0_58.MaxLength = 255
            Me._column0_59.MaxLength = 255
            Me._column0_6.MaxLength = 255
            Me._column0_61.MaxLength = 255
            Me._column0_62.MaxLength = 255
            Me._column0_63.MaxLength = 255
            Me._column0_64.MaxLength = 255
            Me._column0_65.MaxLength = 255
            Me._column0_66.MaxLength = 255
            Me._column0_67.MaxLength = 255
            Me._column0_68.MaxLength = 255
            Me._column0_69.MaxLength = 255
            Me._column0_7.MaxLength = 255
            Me._column0_71.MaxLength = 255
            Me._column0_72.MaxLength = 255
            Me._column0_73.MaxLength = 255
            Me._column0_74.MaxLength = 255
            Me._column0_75.MaxLength = 255
            Me._column0_76.MaxLength = 255
            Me._column0_77.MaxLength = 255
            Me._column0_78.MaxLength = 255
            Me._column0_79.MaxLength = 255
            Me._column0_8.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewcmenorRow() As cmenorRow
            Return CType(Me.NewRow,cmenorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cmenorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cmenorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cmenorRowChangedEvent) Is Nothing) Then
                RaiseEvent cmenorRowChanged(Me, New cmenorRowChangeEvent(CType(e.Row,cmenorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cmenorRowChangingEvent) Is Nothing) Then
                RaiseEvent cmenorRowChanging(Me, New cmenorRowChangeEvent(CType(e.Row,cmenorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cmenorRowDeletedEvent) Is Nothing) Then
                RaiseEvent cmenorRowDeleted(Me, New cmenorRowChangeEvent(CType(e.Row,cmenorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cmenorRowDeletingEvent) Is Nothing) Then
                RaiseEvent cmenorRowDeleting(Me, New cmenorRowChangeEvent(CType(e.Row,cmenorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovecmenorRow(ByVal row As cmenorRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
