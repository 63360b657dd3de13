Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tbl2_6DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_chi_edu_tbl2_6Row)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnfamily_no As Global.System.Data.DataColumn
        
        Private columnfami_pat_no As Global.System.Data.DataColumn
        
        Private columnemergency_pat_no As Global.System.Data.DataColumn
        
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
        
        Private columnage As Global.System.Data.DataColumn
        
        Private columnall_val As Global.System.Data.DataColumn
        
        Private columnupall_val As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_6RowChanging As eme_chi_edu_tbl2_6RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_6RowChanged As eme_chi_edu_tbl2_6RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_6RowDeleting As eme_chi_edu_tbl2_6RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_6RowDeleted As eme_chi_edu_tbl2_6RowChangeEventHandler
        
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
            Me.columnchild_edu_no = New Global.System.Data.DataColumn("child_edu_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchild_edu_no)
            Me.columnchild_edu_fs_no = New Global.System.Data.DataColumn("child_edu_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchild_edu_fs_no)
            Me.columnsch_status_mno = New Global.System.Data.DataColumn("sch_status_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsch_status_mno)
            Me.columnsch_status_grade = New Global.System.Data.DataColumn("sch_status_grade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsch_status_grade)
            Me.columnchildcare_year = New Global.System.Data.DataColumn("childcare_year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchildcare_year)
            Me.columnkind_school_mno = New Global.System.Data.DataColumn("kind_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_school_mno)
            Me.columnkind_ent_age = New Global.System.Data.DataColumn("kind_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_ent_age)
            Me.columnkind_school_val = New Global.System.Data.DataColumn("kind_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_school_val)
            Me.columnele_school_mno = New Global.System.Data.DataColumn("ele_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele_school_mno)
            Me.columnele_ent_age = New Global.System.Data.DataColumn("ele_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele_ent_age)
            Me.columnele_school_val = New Global.System.Data.DataColumn("ele_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele_school_val)
            Me.columnmid_school_mno = New Global.System.Data.DataColumn("mid_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid_school_mno)
            Me.columnmid_ent_age = New Global.System.Data.DataColumn("mid_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid_ent_age)
            Me.columnmid_school_val = New Global.System.Data.DataColumn("mid_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid_school_val)
            Me.columnhigh_school_mno = New Global.System.Data.DataColumn("high_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh_school_mno)
            Me.columnhigh_ent_age = New Global.System.Data.DataColumn("high_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh_ent_age)
            Me.columnhigh_school_val = New Global.System.Data.DataColumn("high_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh_school_val)
            Me.columnpreuni_school_mno = New Global.System.Data.DataColumn("preuni_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni_school_mno)
            Me.columnpreuni_ent_age = New Global.System.Data.DataColumn("preuni_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni_ent_age)
            Me.columnpreuni_school_val = New Global.System.Data.DataColumn("preuni_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni_school_val)
            Me.columncollenge_mno = New Global.System.Data.DataColumn("collenge_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncollenge_mno)
            Me.columnstudy_mno = New Global.System.Data.DataColumn("study_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstudy_mno)
            Me.columnarea_mno = New Global.System.Data.DataColumn("area_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarea_mno)
            Me.columnuniv_ent_age = New Global.System.Data.DataColumn("univ_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniv_ent_age)
            Me.columnuniv_school_val = New Global.System.Data.DataColumn("univ_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniv_school_val)
            Me.columnage = New Global.System.Data.DataColumn("age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage)
            Me.columnall_val = New Global.System.Data.DataColumn("all_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_val)
            Me.columnupall_val = New Global.System.Data.DataColumn("upall_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupall_val)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnchild_edu_fs_no.MaxLength = 100
            Me.columnsch_status_mno.MaxLength = 100
            Me.columnkind_school_mno.MaxLength = 100
            Me.columnele_school_mno.MaxLength = 100
            Me.columnmid_school_mno.MaxLength = 100
            Me.columnhigh_school_mno.MaxLength = 100
            Me.columnpreuni_school_mno.MaxLength = 100
            Me.columncollenge_mno.MaxLength = 100
            Me.columnstudy_mno.MaxLength = 100
            Me.columnarea_mno.MaxLength = 100
            Me.columnage.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Neweme_chi_edu_tbl2_6Row() As eme_chi_edu_tbl2_6Row
            Return CType(Me.NewRow,eme_chi_edu_tbl2_6Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eme_chi_edu_tbl2_6Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eme_chi_edu_tbl2_6Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent eme_chi_edu_tbl2_6RowChanged(Me, New eme_chi_edu_tbl2_6RowChangeEvent(CType(e.Row,eme_chi_edu_tbl2_6Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent eme_chi_edu_tbl2_6RowChanging(Me, New eme_chi_edu_tbl2_6RowChangeEvent(CType(e.Row,eme_chi_edu_tbl2_6Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent eme_chi_edu_tbl2_6RowDeleted(Me, New eme_chi_edu_tbl2_6RowChangeEvent(CType(e.Row,eme_chi_edu_tbl2_6Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent eme_chi_edu_tbl2_6RowDeleting(Me, New eme_chi_edu_tbl2_6RowChangeEvent(CType(e.Row,eme_chi_edu_tbl2_6Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeeme_chi_edu_tbl2_6Row(ByVal row As eme_chi_edu_tbl2_6Row)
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
            attribute2.FixedValue = "eme_chi_edu_tbl2_6DataTable"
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
    Partial Public Class eme_chi_edu_tbl2_7DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_chi_edu_tbl2_7Row)

        Private columnid As Global.System.Data.DataColumn

        Private columnfamily_no As Global.System.Data.DataColumn

        Private columnfami_pat_no As Global.System.Data.DataColumn

        Private columnemergency_pat_no As Global.System.Data.DataColumn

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

        Private columnage As Global.System.Data.DataColumn

        Private columnall_val As Global.System.Data.DataColumn

        Private columnupall_val As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eme_chi_edu_tbl2_7"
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sch_status_gradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_status_grade
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property childcare_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchildcare_year
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_school_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_ent_age
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_school_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ele_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnele_school_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ele_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnele_ent_age
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ele_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnele_school_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mid_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmid_school_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mid_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmid_ent_age
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mid_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmid_school_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property high_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhigh_school_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property high_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhigh_ent_age
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property high_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhigh_school_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property preuni_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreuni_school_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property preuni_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreuni_ent_age
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property preuni_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreuni_school_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property collenge_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncollenge_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property study_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstudy_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property area_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarea_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property univ_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniv_ent_age
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property univ_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniv_school_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property all_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnall_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property upall_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupall_val
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eme_chi_edu_tbl2_7Row
            Get
                Return CType(Me.Rows(index),eme_chi_edu_tbl2_7Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_7RowChanging As eme_chi_edu_tbl2_7RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_7RowChanged As eme_chi_edu_tbl2_7RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_7RowDeleting As eme_chi_edu_tbl2_7RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_7RowDeleted As eme_chi_edu_tbl2_7RowChangeEventHandler

    End Class

End Class
