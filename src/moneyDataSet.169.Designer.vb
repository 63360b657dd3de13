Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ano_income_mstDataTable
        Inherits Global.System.Data.TypedTableBase(Of ano_income_mstRow)
        
        Private columnano_income_mno As Global.System.Data.DataColumn
        
        Private columnano_income As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ano_income_mst"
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
        Public ReadOnly Property ano_income_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnano_income_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ano_incomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnano_income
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ano_income_mstRow
            Get
                Return CType(Me.Rows(index),ano_income_mstRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ano_income_mstRowChanging As ano_income_mstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ano_income_mstRowChanged As ano_income_mstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ano_income_mstRowDeleting As ano_income_mstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ano_income_mstRowDeleted As ano_income_mstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addano_income_mstRow(ByVal row As ano_income_mstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addano_income_mstRow(ByVal ano_income As String) As ano_income_mstRow
            Dim rowano_income_mstRow As ano_income_mstRow = CType(Me.NewRow,ano_income_mstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ano_income}
            rowano_income_mstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowano_income_mstRow)
            Return rowano_income_mstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByano_income_mno(ByVal ano_income_mno As Long) As ano_income_mstRow
            Return CType(Me.Rows.Find(New Object() {ano_income_mno}),ano_income_mstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ano_income_mstDataTable = CType(MyBase.Clone,ano_income_mstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ano_income_mstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnano_income_mno = MyBase.Columns("ano_income_mno")
            Me.columnano_income = MyBase.Columns("ano_income")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnano_income_mno = New Global.System.Data.DataColumn("ano_income_mno", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnano_income_mno)
            Me.columnano_income = New Global.System.Data.DataColumn("ano_income", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnano_income)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnano_income_mno}, true))
            Me.columnano_income_mno.AutoIncrement = true
            Me.columnano_income_mno.AutoIncrementSeed = -1
            Me.columnano_income_mno.AutoIncrementStep = -1
            Me.columnano_income_mno.AllowDBNull = false
            Me.columnano_income_mno.ReadOnly = true
            Me.columnano_income_mno.Unique = true
            Me.columnano_income.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newano_income_mstRow() As ano_income_mstRow
            Return CType(Me.NewRow,ano_income_mstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ano_income_mstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ano_income_mstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ano_income_mstRowChangedEvent) Is Nothing) Then
                RaiseEvent ano_income_mstRowChanged(Me, New ano_income_mstRowChangeEvent(CType(e.Row,ano_income_mstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ano_income_mstRowChangingEvent) Is Nothing) Then
                RaiseEvent ano_income_mstRowChanging(Me, New ano_income_mstRowChangeEvent(CType(e.Row,ano_income_mstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ano_income_mstRowDeletedEvent) Is Nothing) Then
                RaiseEvent ano_income_mstRowDeleted(Me, New ano_income_mstRowChangeEvent(CType(e.Row,ano_income_mstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ano_income_mstRowDeletingEvent) Is Nothing) Then
                RaiseEvent ano_income_mstRowDeleting(Me, New ano_income_mstRowChangeEvent(CType(e.Row,ano_income_mstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeano_income_mstRow(ByVal row As ano_income_mstRow)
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
            attribute2.FixedValue = "ano_income_mstDataTable"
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
    Partial Public Class child_edu_tbl_upvalDataTable
        Inherits Global.System.Data.TypedTableBase(Of child_edu_tbl_upvalRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnfamily_no As Global.System.Data.DataColumn
        
        Private columnfami_pat_no As Global.System.Data.DataColumn
        
        Private columnchild_edu_no As Global.System.Data.DataColumn
        
        Private columnchild_edu_fs_no As Global.System.Data.DataColumn
        
        Private columnsch_status_mno As Global.System.Data.DataColumn
        
        Private columnsch_status_grade As Global.System.Data.DataColumn
        
        Private columnchildcare_year As Global.System.Data.DataColumn
        
        Private columnkind_school_mno As Global.System.Data.DataColumn
        
        Private columnkind_ent_age As Global.System.Data.DataColumn
        
        Private columnkind_school_val As Global.System.Data.DataColumn
        
        Private columnele_school_mno As Global.System.Data.DataColumn
        
        Private columnele_ent_age As Global.System.Data.DataColumn
        
        Private columnele_school_val As Global.System.Data.DataColumn
        
        Private columnmid_school_mno As Global.System.Data.DataColumn
        
        Private columnmid_ent_age As Global.System.Data.DataColumn
        
        Private columnmid_school_val As Global.System.Data.DataColumn
        
        Private columnhigh_school_mno As Global.System.Data.DataColumn
        
        Private columnhigh_ent_age As Global.System.Data.DataColumn
        
        Private columnhigh_school_val As Global.System.Data.DataColumn
        
        Private columnpreuni_school_mno As Global.System.Data.DataColumn
        
        Private columnpreuni_ent_age As Global.System.Data.DataColumn
        
        Private columnpreuni_school_val As Global.System.Data.DataColumn
        
        Private columncollenge_mno As Global.System.Data.DataColumn
        
        Private columnstudy_mno As Global.System.Data.DataColumn
        
        Private columnarea_mno As Global.System.Data.DataColumn
        
        Private columnuniv_ent_age As Global.System.Data.DataColumn
        
        Private columnuniv_school_val As Global.System.Data.DataColumn
        
        Private columnele1_val As Global.System.Data.DataColumn
        
        Private columnele2_val As Global.System.Data.DataColumn
        
        Private columnele3_val As Global.System.Data.DataColumn
        
        Private columnele4_val As Global.System.Data.DataColumn
        
        Private columnele5_val As Global.System.Data.DataColumn
        
        Private columnele6_val As Global.System.Data.DataColumn
        
        Private columnmid1_val As Global.System.Data.DataColumn
        
        Private columnmid2_val As Global.System.Data.DataColumn
        
        Private columnmid3_val As Global.System.Data.DataColumn
        
        Private columnhigh1_val As Global.System.Data.DataColumn
        
        Private columnhigh2_val As Global.System.Data.DataColumn
        
        Private columnhigh3_val As Global.System.Data.DataColumn
        
        Private columnuni1_val As Global.System.Data.DataColumn
        
        Private columnuni2_val As Global.System.Data.DataColumn
        
        Private columnuni3_val As Global.System.Data.DataColumn
        
        Private columnuni4_val As Global.System.Data.DataColumn
        
        Private columnuni5_val As Global.System.Data.DataColumn
        
        Private columnuni6_val As Global.System.Data.DataColumn
        
        Private columnkind1_val As Global.System.Data.DataColumn
        
        Private columnkind2_val As Global.System.Data.DataColumn
        
        Private columnkind3_val As Global.System.Data.DataColumn
        
        Private columnpreuni1_val As Global.System.Data.DataColumn
        
        Private columnpreuni2_val As Global.System.Data.DataColumn
        
        Private columnpreuni3_val As Global.System.Data.DataColumn
        
        Private columnpreuni4_val As Global.System.Data.DataColumn
        
        Private columnpreuni5_val As Global.System.Data.DataColumn
        
        Private columnpreuni6_val As Global.System.Data.DataColumn
        
        Private columnkind4_val As Global.System.Data.DataColumn
        
        Private columnkind5_val As Global.System.Data.DataColumn
        
        Private columnkind6_val As Global.System.Data.DataColumn
        
        Private columnall_val As Global.System.Data.DataColumn
        
        Private columnupall_val As Global.System.Data.DataColumn
        
        Private columnkind1_upval As Global.System.Data.DataColumn
        
        Private columnkind2_upval As Global.System.Data.DataColumn
        
        Private columnkind3_upval As Global.System.Data.DataColumn
        
        Private columnkind4_upval As Global.System.Data.DataColumn
        
        Private columnkind5_upval As Global.System.Data.DataColumn
        
        Private columnkind6_upval As Global.System.Data.DataColumn
        
        Private columnele1_upval As Global.System.Data.DataColumn
        
        Private columnele2_upval As Global.System.Data.DataColumn
        
        Private columnele3_upval As Global.System.Data.DataColumn
        
        Private columnele4_upval As Global.System.Data.DataColumn
        
        Private columnele5_upval As Global.System.Data.DataColumn
        
        Private columnele6_upval As Global.System.Data.DataColumn
        
        Private columnmid1_upval As Global.System.Data.DataColumn
        
        Private columnmid2_upval As Global.System.Data.DataColumn
        
        Private columnmid3_upval As Global.System.Data.DataColumn
        
        Private columnhigh1_upval As Global.System.Data.DataColumn
        
        Private columnhigh2_upval As Global.System.Data.DataColumn
        
        Private columnhigh3_upval As Global.System.Data.DataColumn
        
        Private columnpreuni1_upval As Global.System.Data.DataColumn
        
        Private columnpreuni2_upval As Global.System.Data.DataColumn
        
        Private columnpreuni3_upval As Global.System.Data.DataColumn
        
        Private columnpreuni4_upval As Global.System.Data.DataColumn
        
        Private columnpreuni5_upval As Global.System.Data.DataColumn
        
        Private columnpreuni6_upval As Global.System.Data.DataColumn
        
        Private columnuni1_upval As Global.System.Data.DataColumn
        
        Private columnuni2_upval As Global.System.Data.DataColumn
        
        Private columnuni3_upval As Global.System.Data.DataColumn
        
        Private columnuni4_upval As Global.System.Data.DataColumn
        
        Private columnuni5_upval As Global.System.Data.DataColumn
        
        Private columnuni6_upval As Global.System.Data.DataColumn
        
        Private columnage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "child_edu_tbl_upval"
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
        Public ReadOnly Property child_edu_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchild_edu_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property child_edu_fs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchild_edu_fs_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sch_status_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_status_mno
            End Get
        End Property
        
    End Class
    
End Class
