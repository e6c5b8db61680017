Option Strict Off
Option Explicit On

Partial Public Class garrariaDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tuboDataTable
        Inherits Global.System.Data.TypedTableBase(Of tuboRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function AddtuboRow(ByVal nombre As String, ByVal serial As String, ByVal modelo As String, ByVal var_a As Single, ByVal var_b As Single, ByVal var_c As Single, ByVal kv As Single, ByVal mas As Single, ByVal ma As Single, ByVal fdd As Single, ByVal bsf As Single, ByVal dpfc As Single, ByVal marca As String, ByVal equipo As String, ByVal sid As Single, ByVal vara1 As Single, ByVal varb1 As Single, ByVal varc1 As Single, ByVal vara2 As Single, ByVal varb2 As Single, ByVal varc2 As Single, ByVal vara3 As Single, ByVal varb3 As Single, ByVal varc3 As Single, ByVal vara4 As Single, ByVal varb4 As Single, ByVal varc4 As Single, ByVal vara5 As Single, ByVal varb5 As Single, ByVal varc5 As Single, ByVal vara6 As Single, ByVal varb6 As Single, ByVal varc6 As Single, ByVal vard1 As Single, ByVal vare1 As Single, ByVal vard2 As Single, ByVal vare2 As Single, ByVal vard3 As Single, ByVal vare3 As Single, ByVal vard4 As Single, ByVal vare4 As Single, ByVal vard5 As Single, ByVal vare5 As Single, ByVal vard6 As Single, ByVal vare6 As Single) As tuboRow
            Dim rowtuboRow As tuboRow = CType(Me.NewRow,tuboRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nombre, serial, modelo, var_a, var_b, var_c, kv, mas, ma, fdd, bsf, dpfc, marca, equipo, sid, vara1, varb1, varc1, vara2, varb2, varc2, vara3, varb3, varc3, vara4, varb4, varc4, vara5, varb5, varc5, vara6, varb6, varc6, vard1, vare1, vard2, vare2, vard3, vare3, vard4, vare4, vard5, vare5, vard6, vare6}
            rowtuboRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtuboRow)
            Return rowtuboRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tuboDataTable = CType(MyBase.Clone,tuboDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tuboDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnserial = MyBase.Columns("serial")
            Me.columnmodelo = MyBase.Columns("modelo")
            Me.columnvar_a = MyBase.Columns("var_a")
            Me.columnvar_b = MyBase.Columns("var_b")
            Me.columnvar_c = MyBase.Columns("var_c")
            Me.columnkv = MyBase.Columns("kv")
            Me.columnmas = MyBase.Columns("mas")
            Me.columnma = MyBase.Columns("ma")
            Me.columnfdd = MyBase.Columns("fdd")
            Me.columnbsf = MyBase.Columns("bsf")
            Me.columndpfc = MyBase.Columns("dpfc")
            Me.columnmarca = MyBase.Columns("marca")
            Me.columnequipo = MyBase.Columns("equipo")
            Me.columnsid = MyBase.Columns("sid")
            Me.columnvara1 = MyBase.Columns("vara1")
            Me.columnvarb1 = MyBase.Columns("varb1")
            Me.columnvarc1 = MyBase.Columns("varc1")
            Me.columnvara2 = MyBase.Columns("vara2")
            Me.columnvarb2 = MyBase.Columns("varb2")
            Me.columnvarc2 = MyBase.Columns("varc2")
            Me.columnvara3 = MyBase.Columns("vara3")
            Me.columnvarb3 = MyBase.Columns("varb3")
            Me.columnvarc3 = MyBase.Columns("varc3")
            Me.columnvara4 = MyBase.Columns("vara4")
            Me.columnvarb4 = MyBase.Columns("varb4")
            Me.columnvarc4 = MyBase.Columns("varc4")
            Me.columnvara5 = MyBase.Columns("vara5")
            Me.columnvarb5 = MyBase.Columns("varb5")
            Me.columnvarc5 = MyBase.Columns("varc5")
            Me.columnvara6 = MyBase.Columns("vara6")
            Me.columnvarb6 = MyBase.Columns("varb6")
            Me.columnvarc6 = MyBase.Columns("varc6")
            Me.columnvard1 = MyBase.Columns("vard1")
            Me.columnvare1 = MyBase.Columns("vare1")
            Me.columnvard2 = MyBase.Columns("vard2")
            Me.columnvare2 = MyBase.Columns("vare2")
            Me.columnvard3 = MyBase.Columns("vard3")
            Me.columnvare3 = MyBase.Columns("vare3")
            Me.columnvard4 = MyBase.Columns("vard4")
            Me.columnvare4 = MyBase.Columns("vare4")
            Me.columnvard5 = MyBase.Columns("vard5")
            Me.columnvare5 = MyBase.Columns("vare5")
            Me.columnvard6 = MyBase.Columns("vard6")
            Me.columnvare6 = MyBase.Columns("vare6")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columnserial = New Global.System.Data.DataColumn("serial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserial)
            Me.columnmodelo = New Global.System.Data.DataColumn("modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodelo)
            Me.columnvar_a = New Global.System.Data.DataColumn("var_a", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvar_a)
            Me.columnvar_b = New Global.System.Data.DataColumn("var_b", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvar_b)
            Me.columnvar_c = New Global.System.Data.DataColumn("var_c", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvar_c)
            Me.columnkv = New Global.System.Data.DataColumn("kv", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkv)
            Me.columnmas = New Global.System.Data.DataColumn("mas", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmas)
            Me.columnma = New Global.System.Data.DataColumn("ma", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnma)
            Me.columnfdd = New Global.System.Data.DataColumn("fdd", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdd)
            Me.columnbsf = New Global.System.Data.DataColumn("bsf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsf)
            Me.columndpfc = New Global.System.Data.DataColumn("dpfc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndpfc)
            Me.columnmarca = New Global.System.Data.DataColumn("marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarca)
            Me.columnequipo = New Global.System.Data.DataColumn("equipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnequipo)
            Me.columnsid = New Global.System.Data.DataColumn("sid", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsid)
            Me.columnvara1 = New Global.System.Data.DataColumn("vara1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvara1)
            Me.columnvarb1 = New Global.System.Data.DataColumn("varb1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarb1)
            Me.columnvarc1 = New Global.System.Data.DataColumn("varc1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarc1)
            Me.columnvara2 = New Global.System.Data.DataColumn("vara2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvara2)
            Me.columnvarb2 = New Global.System.Data.DataColumn("varb2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarb2)
            Me.columnvarc2 = New Global.System.Data.DataColumn("varc2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarc2)
            Me.columnvara3 = New Global.System.Data.DataColumn("vara3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvara3)
            Me.columnvarb3 = New Global.System.Data.DataColumn("varb3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarb3)
            Me.columnvarc3 = New Global.System.Data.DataColumn("varc3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarc3)
            Me.columnvara4 = New Global.System.Data.DataColumn("vara4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvara4)
            Me.columnvarb4 = New Global.System.Data.DataColumn("varb4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarb4)
            Me.columnvarc4 = New Global.System.Data.DataColumn("varc4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarc4)
            Me.columnvara5 = New Global.System.Data.DataColumn("vara5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvara5)
            Me.columnvarb5 = New Global.System.Data.DataColumn("varb5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarb5)
            Me.columnvarc5 = New Global.System.Data.DataColumn("varc5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarc5)
            Me.columnvara6 = New Global.System.Data.DataColumn("vara6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvara6)
            Me.columnvarb6 = New Global.System.Data.DataColumn("varb6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarb6)
            Me.columnvarc6 = New Global.System.Data.DataColumn("varc6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvarc6)
            Me.columnvard1 = New Global.System.Data.DataColumn("vard1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvard1)
            Me.columnvare1 = New Global.System.Data.DataColumn("vare1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvare1)
            Me.columnvard2 = New Global.System.Data.DataColumn("vard2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvard2)
            Me.columnvare2 = New Global.System.Data.DataColumn("vare2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvare2)
            Me.columnvard3 = New Global.System.Data.DataColumn("vard3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvard3)
            Me.columnvare3 = New Global.System.Data.DataColumn("vare3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvare3)
            Me.columnvard4 = New Global.System.Data.DataColumn("vard4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvard4)
            Me.columnvare4 = New Global.System.Data.DataColumn("vare4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvare4)
            Me.columnvard5 = New Global.System.Data.DataColumn("vard5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvard5)
            Me.columnvare5 = New Global.System.Data.DataColumn("vare5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvare5)
            Me.columnvard6 = New Global.System.Data.DataColumn("vard6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvard6)
            Me.columnvare6 = New Global.System.Data.DataColumn("vare6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvare6)
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = -1
            Me.columnId.AutoIncrementStep = -1
            Me.columnId.AllowDBNull = false
            Me.columnnombre.MaxLength = 255
            Me.columnserial.MaxLength = 255
            Me.columnmodelo.MaxLength = 255
            Me.columnmarca.MaxLength = 255
            Me.columnequipo.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewtuboRow() As tuboRow
            Return CType(Me.NewRow,tuboRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tuboRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tuboRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tuboRowChanged(Me, New tuboRowChangeEvent(CType(e.Row,tuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tuboRowChanging(Me, New tuboRowChangeEvent(CType(e.Row,tuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tuboRowDeleted(Me, New tuboRowChangeEvent(CType(e.Row,tuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tuboRowDeleting(Me, New tuboRowChangeEvent(CType(e.Row,tuboRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovetuboRow(ByVal row As tuboRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As garrariaDS = New garrariaDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tuboDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class turnoDataTable
        Inherits Global.System.Data.TypedTableBase(Of turnoRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnhora_inicio As Global.System.Data.DataColumn
        
        Private columnhora_fin As Global.System.Data.DataColumn
        
        Private columntecnico As Global.System.Data.DataColumn
        
        Private columnequipo As Global.System.Data.DataColumn
        
        Private columnsede As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "turno"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property fechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property hora_inicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhora_inicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property hora_finColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhora_fin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property tecnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntecnico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property equipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnequipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property sedeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsede
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As turnoRow
            Get
                Return CType(Me.Rows(index),turnoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event turnoRowChanging As turnoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event turnoRowChanged As turnoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event turnoRowDeleting As turnoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event turnoRowDeleted As turnoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddturnoRow(ByVal row As turnoRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
