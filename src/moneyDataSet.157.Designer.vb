Partial Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class emergency_pat_tbl3DataTable
        Inherits Global.System.Data.TypedTableBase(Of emergency_pat_tbl3Row)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As emergency_pat_tbl3Row
            Get
                Return CType(Me.Rows(index),emergency_pat_tbl3Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addemergency_pat_tbl3Row(ByVal row As emergency_pat_tbl3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addemergency_pat_tbl3Row(ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal emergency_pat_no As Integer, ByVal emergency_patern As String, ByVal durable_goods_exist As String, ByVal durable_goods_val As Integer, ByVal leisure_exist As String, ByVal leisure_val As Integer, ByVal second_life_exist As String, ByVal second_life_val As Integer, ByVal housing_all As Integer, ByVal education_all As Integer, ByVal help_all As Integer, ByVal durable_goods_all As Integer, ByVal leisure_all As Integer, ByVal care_all As Integer, ByVal arrd_found_c1_chk As Boolean, ByVal arrd_found_c2_chk As Boolean, ByVal arrd_found_chk As Boolean, ByVal child_mar_chk As Boolean, ByVal durable_goods_chk As Boolean, ByVal house_chk As Boolean, ByVal leisure_chk As Boolean, ByVal second_life_chk As Boolean, ByVal child_edu_chk As Boolean) As emergency_pat_tbl3Row
            Dim rowemergency_pat_tbl3Row As emergency_pat_tbl3Row = CType(Me.NewRow,emergency_pat_tbl3Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_goods_exist, durable_goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, housing_all, education_all, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_found_c2_chk, arrd_found_chk, child_mar_chk, durable_goods_chk, house_chk, leisure_chk, second_life_chk, child_edu_chk}
            rowemergency_pat_tbl3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowemergency_pat_tbl3Row)
            Return rowemergency_pat_tbl3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As emergency_pat_tbl3Row
            Return CType(Me.Rows.Find(New Object() {id}),emergency_pat_tbl3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As emergency_pat_tbl3DataTable = CType(MyBase.Clone,emergency_pat_tbl3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New emergency_pat_tbl3DataTable()
        End Function
        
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
            Me.columnarrd_found_chk = MyBase.Columns("arrd_found_chk")
            Me.columnchild_mar_chk = MyBase.Columns("child_mar_chk")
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
            Me.columnarrd_found_chk = New Global.System.Data.DataColumn("arrd_found_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarrd_found_chk)
            Me.columnchild_mar_chk = New Global.System.Data.DataColumn("child_mar_chk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchild_mar_chk)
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
        Public Function Newemergency_pat_tbl3Row() As emergency_pat_tbl3Row
            Return CType(Me.NewRow,emergency_pat_tbl3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New emergency_pat_tbl3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(emergency_pat_tbl3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent emergency_pat_tbl3RowChanged(Me, New emergency_pat_tbl3RowChangeEvent(CType(e.Row,emergency_pat_tbl3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent emergency_pat_tbl3RowChanging(Me, New emergency_pat_tbl3RowChangeEvent(CType(e.Row,emergency_pat_tbl3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent emergency_pat_tbl3RowDeleted(Me, New emergency_pat_tbl3RowChangeEvent(CType(e.Row,emergency_pat_tbl3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent emergency_pat_tbl3RowDeleting(Me, New emergency_pat_tbl3RowChangeEvent(CType(e.Row,emergency_pat_tbl3Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeemergency_pat_tbl3Row(ByVal row As emergency_pat_tbl3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As moneyDataSet = New moneyDataSet()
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
            attribute2.FixedValue = "emergency_pat_tbl3DataTable"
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
    
End Class
