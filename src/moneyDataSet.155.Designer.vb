Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class emergency_pat_tbl1DataTable
        Inherits Global.System.Data.TypedTableBase(Of emergency_pat_tbl1Row)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnfamily_no As Global.System.Data.DataColumn
        
        Private columnfami_pat_no As Global.System.Data.DataColumn
        
        Private columnemergency_pat_no As Global.System.Data.DataColumn
        
        Private columnemergency_patern As Global.System.Data.DataColumn
        
        Private columndurable_goods_exist As Global.System.Data.DataColumn
        
        Private columndurable_goods_val As Global.System.Data.DataColumn
        
        Private columnleisure_exist As Global.System.Data.DataColumn
        
        Private columnleisure_val As Global.System.Data.DataColumn
        
        Private columnsecond_life_exist As Global.System.Data.DataColumn
        
        Private columnsecond_life_val As Global.System.Data.DataColumn
        
        Private columnhousing_all As Global.System.Data.DataColumn
        
        Private columneducation_all As Global.System.Data.DataColumn
        
        Private columnhelp_all As Global.System.Data.DataColumn
        
        Private columndurable_goods_all As Global.System.Data.DataColumn
        
        Private columnleisure_all As Global.System.Data.DataColumn
        
        Private columncare_all As Global.System.Data.DataColumn
        
        Private columnarrd_found_c1_chk As Global.System.Data.DataColumn
        
        Private columnarrd_found_c2_chk As Global.System.Data.DataColumn
        
        Private columnchild_mar_chk As Global.System.Data.DataColumn
        
        Private columnarrd_found_chk As Global.System.Data.DataColumn
        
        Private columndurable_goods_chk As Global.System.Data.DataColumn
        
        Private columnhouse_chk As Global.System.Data.DataColumn
        
        Private columnleisure_chk As Global.System.Data.DataColumn
        
        Private columnsecond_life_chk As Global.System.Data.DataColumn
        
        Private columnchild_edu_chk As Global.System.Data.DataColumn
        
        Private columnsecond_life_all As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event emergency_pat_tbl1RowChanging As emergency_pat_tbl1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event emergency_pat_tbl1RowChanged As emergency_pat_tbl1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event emergency_pat_tbl1RowDeleting As emergency_pat_tbl1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event emergency_pat_tbl1RowDeleted As emergency_pat_tbl1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columnemergency_pat_no = MyBase.Columns("emergency_pat_no")
            Me.columnemergency_patern = MyBase.Columns("emergency_patern")
            Me.columndurable_goods_exist = MyBase.Columns("durable_goods_exist")
            Me.columndurable_goods_val = MyBase.Columns("durable_goods_val")
            Me.columnleisure_exist = MyBase.Columns("leisure_exist")
            Me.columnleisure_val = MyBase.Columns("leisure_val")
            Me.columnsecond_life_exist = MyBase.Columns("second_life_exist")
            Me.columnsecond_life_val = MyBase.Columns("second_life_val")
            Me.columnhousing_all = MyBase.Columns("housing_all")
            Me.columneducation_all = MyBase.Columns("education_all")
            Me.columnhelp_all = MyBase.Columns("help_all")
            Me.columndurable_goods_all = MyBase.Columns("durable_goods_all")
            Me.columnleisure_all = MyBase.Columns("leisure_all")
            Me.columncare_all = MyBase.Columns("care_all")
            Me.columnarrd_found_c1_chk = MyBase.Columns("arrd_found_c1_chk")
            Me.columnarrd_found_c2_chk = MyBase.Columns("arrd_found_c2_chk")
            Me.columnchild_mar_chk = MyBase.Columns("child_mar_chk")
            Me.columnarrd_found_chk = MyBase.Columns("arrd_found_chk")
            Me.columndurable_goods_chk = MyBase.Columns("durable_goods_chk")
            Me.columnhouse_chk = MyBase.Columns("house_chk")
            Me.columnleisure_chk = MyBase.Columns("leisure_chk")
            Me.columnsecond_life_chk = MyBase.Columns("second_life_chk")
            Me.columnchild_edu_chk = MyBase.Columns("child_edu_chk")
            Me.columnsecond_life_all = MyBase.Columns("second_life_all")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnfamily_no = New Global.System.Data.DataColumn("family_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamily_no)
            Me.columnfami_pat_no = New Global.System.Data.DataColumn("fami_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfami_pat_no)
            Me.columnemergency_pat_no = New Global.System.Data.DataColumn("emergency_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergency_pat_no)
            Me.columnemergency_patern = New Global.System.Data.DataColumn("emergency_patern", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergency_patern)
            Me.columndurable_goods_exist = New Global.System.Data.DataColumn("durable_goods_exist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndurable_goods_exist)
            Me.columndurable_goods_val = New Global.System.Data.DataColumn("durable_goods_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndurable_goods_val)
            Me.columnleisure_exist = New Global.System.Data.DataColumn("leisure_exist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleisure_exist)
            Me.columnleisure_val = New Global.System.Data.DataColumn("leisure_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleisure_val)
            Me.columnsecond_life_exist = New Global.System.Data.DataColumn("second_life_exist", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsecond_life_exist)
            Me.columnsecond_life_val = New Global.System.Data.DataColumn("second_life_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsecond_life_val)
            Me.columnhousing_all = New Global.System.Data.DataColumn("housing_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousing_all)
            Me.columneducation_all = New Global.System.Data.DataColumn("education_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneducation_all)
            Me.columnhelp_all = New Global.System.Data.DataColumn("help_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhelp_all)
            Me.columndurable_goods_all = New Global.System.Data.DataColumn("durable_goods_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndurable_goods_all)
            Me.columnleisure_all = New Global.System.Data.DataColumn("leisure_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleisure_all)
            Me.columncare_all = New Global.System.Data.DataColumn("care_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncare_all)
            Me.columnarrd_found_c1_chk = New Global.System.Data.DataColumn("arrd_found_c1_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarrd_found_c1_chk)
            Me.columnarrd_found_c2_chk = New Global.System.Data.DataColumn("arrd_found_c2_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarrd_found_c2_chk)
            Me.columnchild_mar_chk = New Global.System.Data.DataColumn("child_mar_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchild_mar_chk)
            Me.columnarrd_found_chk = New Global.System.Data.DataColumn("arrd_found_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarrd_found_chk)
            Me.columndurable_goods_chk = New Global.System.Data.DataColumn("durable_goods_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndurable_goods_chk)
            Me.columnhouse_chk = New Global.System.Data.DataColumn("house_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhouse_chk)
            Me.columnleisure_chk = New Global.System.Data.DataColumn("leisure_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnleisure_chk)
            Me.columnsecond_life_chk = New Global.System.Data.DataColumn("second_life_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsecond_life_chk)
            Me.columnchild_edu_chk = New Global.System.Data.DataColumn("child_edu_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchild_edu_chk)
            Me.columnsecond_life_all = New Global.System.Data.DataColumn("second_life_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsecond_life_all)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnemergency_patern.MaxLength = 100
            Me.columndurable_goods_exist.MaxLength = 100
            Me.columnleisure_exist.MaxLength = 100
            Me.columnsecond_life_exist.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newemergency_pat_tbl1Row() As emergency_pat_tbl1Row
            Return CType(Me.NewRow,emergency_pat_tbl1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New emergency_pat_tbl1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(emergency_pat_tbl1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent emergency_pat_tbl1RowChanged(Me, New emergency_pat_tbl1RowChangeEvent(CType(e.Row,emergency_pat_tbl1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent emergency_pat_tbl1RowChanging(Me, New emergency_pat_tbl1RowChangeEvent(CType(e.Row,emergency_pat_tbl1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent emergency_pat_tbl1RowDeleted(Me, New emergency_pat_tbl1RowChangeEvent(CType(e.Row,emergency_pat_tbl1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent emergency_pat_tbl1RowDeleting(Me, New emergency_pat_tbl1RowChangeEvent(CType(e.Row,emergency_pat_tbl1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeemergency_pat_tbl1Row(ByVal row As emergency_pat_tbl1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As moneyDataSet = New moneyDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "emergency_pat_tbl1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class emergency_pat_tbl2DataTable
        Inherits Global.System.Data.TypedTableBase(Of emergency_pat_tbl2Row)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnfamily_no As Global.System.Data.DataColumn
        
        Private columnfami_pat_no As Global.System.Data.DataColumn
        
        Private columnemergency_pat_no As Global.System.Data.DataColumn
        
        Private columnemergency_patern As Global.System.Data.DataColumn
        
        Private columndurable_goods_exist As Global.System.Data.DataColumn
        
        Private columndurable_goods_val As Global.System.Data.DataColumn
        
        Private columnleisure_exist As Global.System.Data.DataColumn
        
        Private columnleisure_val As Global.System.Data.DataColumn
        
        Private columnsecond_life_exist As Global.System.Data.DataColumn
        
        Private columnsecond_life_val As Global.System.Data.DataColumn
        
        Private columnhousing_all As Global.System.Data.DataColumn
        
        Private columneducation_all As Global.System.Data.DataColumn
        
        Private columnhelp_all As Global.System.Data.DataColumn
        
        Private columndurable_goods_all As Global.System.Data.DataColumn
        
        Private columnleisure_all As Global.System.Data.DataColumn
        
        Private columncare_all As Global.System.Data.DataColumn
        
        Private columnarrd_found_c1_chk As Global.System.Data.DataColumn
        
        Private columnarrd_found_c2_chk As Global.System.Data.DataColumn
        
        Private columnarrd_found_chk As Global.System.Data.DataColumn
        
        Private columnchild_mar_chk As Global.System.Data.DataColumn
        
        Private columndurable_goods_chk As Global.System.Data.DataColumn
        
        Private columnhouse_chk As Global.System.Data.DataColumn
        
        Private columnleisure_chk As Global.System.Data.DataColumn
        
        Private columnsecond_life_chk As Global.System.Data.DataColumn
        
        Private columnchild_edu_chk As Global.System.Data.DataColumn
        
        Private columnsecond_life_all As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "emergency_pat_tbl2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property family_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamily_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fami_pat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfami_pat_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emergency_pat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemergency_pat_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emergency_paternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemergency_patern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property durable_goods_existColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndurable_goods_exist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property durable_goods_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndurable_goods_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property leisure_existColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleisure_exist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property leisure_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleisure_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property second_life_existColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsecond_life_exist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property second_life_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsecond_life_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property housing_allColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhousing_all
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property education_allColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneducation_all
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property help_allColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhelp_all
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property durable_goods_allColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndurable_goods_all
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property leisure_allColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleisure_all
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property care_allColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncare_all
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property arrd_found_c1_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarrd_found_c1_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property arrd_found_c2_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarrd_found_c2_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property arrd_found_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarrd_found_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property child_mar_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchild_mar_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property durable_goods_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndurable_goods_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property house_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhouse_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property leisure_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnleisure_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property second_life_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsecond_life_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property child_edu_chkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchild_edu_chk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property second_life_allColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsecond_life_all
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As emergency_pat_tbl2Row
            Get
                Return CType(Me.Rows(index),emergency_pat_tbl2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event emergency_pat_tbl2RowChanging As emergency_pat_tbl2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event emergency_pat_tbl2RowChanged As emergency_pat_tbl2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event emergency_pat_tbl2RowDeleting As emergency_pat_tbl2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event emergency_pat_tbl2RowDeleted As emergency_pat_tbl2RowChangeEventHandler
        
    End Class
    
End Class
