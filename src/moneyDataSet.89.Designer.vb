Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_chi_edu_tblRow)
        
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
            Me.columnkind1_val = New Global.System.Data.DataColumn("kind1_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind1_val)
            Me.columnkind2_val = New Global.System.Data.DataColumn("kind2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind2_val)
            Me.columnkind3_val = New Global.System.Data.DataColumn("kind3_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind3_val)
            Me.columnkind4_val = New Global.System.Data.DataColumn("kind4_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind4_val)
            Me.columnkind5_val = New Global.System.Data.DataColumn("kind5_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind5_val)
            Me.columnkind6_val = New Global.System.Data.DataColumn("kind6_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind6_val)
            Me.columnele1_val = New Global.System.Data.DataColumn("ele1_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele1_val)
            Me.columnele2_val = New Global.System.Data.DataColumn("ele2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele2_val)
            Me.columnele4_val = New Global.System.Data.DataColumn("ele4_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele4_val)
            Me.columnele5_val = New Global.System.Data.DataColumn("ele5_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele5_val)
            Me.columnele6_val = New Global.System.Data.DataColumn("ele6_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele6_val)
            Me.columnmid1_val = New Global.System.Data.DataColumn("mid1_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid1_val)
            Me.columnmid2_val = New Global.System.Data.DataColumn("mid2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid2_val)
            Me.columnmid3_val = New Global.System.Data.DataColumn("mid3_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid3_val)
            Me.columnhigh1_val = New Global.System.Data.DataColumn("high1_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh1_val)
            Me.columnhigh2_val = New Global.System.Data.DataColumn("high2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh2_val)
            Me.columnhigh3_val = New Global.System.Data.DataColumn("high3_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh3_val)
            Me.columnpreuni1_val = New Global.System.Data.DataColumn("preuni1_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni1_val)
            Me.columnpreuni2_val = New Global.System.Data.DataColumn("preuni2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni2_val)
            Me.columnpreuni3_val = New Global.System.Data.DataColumn("preuni3_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni3_val)
            Me.columnpreuni4_val = New Global.System.Data.DataColumn("preuni4_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni4_val)
            Me.columnpreuni5_val = New Global.System.Data.DataColumn("preuni5_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni5_val)
            Me.columnpreuni6_val = New Global.System.Data.DataColumn("preuni6_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni6_val)
            Me.columnuni1_val = New Global.System.Data.DataColumn("uni1_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni1_val)
            Me.columnuni2_val = New Global.System.Data.DataColumn("uni2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni2_val)
            Me.columnuni3_val = New Global.System.Data.DataColumn("uni3_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni3_val)
            Me.columnuni4_val = New Global.System.Data.DataColumn("uni4_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni4_val)
            Me.columnuni5_val = New Global.System.Data.DataColumn("uni5_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni5_val)
            Me.columnuni6_val = New Global.System.Data.DataColumn("uni6_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni6_val)
            Me.columnall_val = New Global.System.Data.DataColumn("all_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_val)
            Me.columnupall_val = New Global.System.Data.DataColumn("upall_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupall_val)
            Me.columnkind1_upval = New Global.System.Data.DataColumn("kind1_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind1_upval)
            Me.columnkind2_upval = New Global.System.Data.DataColumn("kind2_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind2_upval)
            Me.columnkind3_upval = New Global.System.Data.DataColumn("kind3_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind3_upval)
            Me.columnkind4_upval = New Global.System.Data.DataColumn("kind4_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind4_upval)
            Me.columnkind5_upval = New Global.System.Data.DataColumn("kind5_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind5_upval)
            Me.columnkind6_upval = New Global.System.Data.DataColumn("kind6_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind6_upval)
            Me.columnele1_upval = New Global.System.Data.DataColumn("ele1_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele1_upval)
            Me.columnele2_upval = New Global.System.Data.DataColumn("ele2_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele2_upval)
            Me.columnele3_upval = New Global.System.Data.DataColumn("ele3_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele3_upval)
            Me.columnele4_upval = New Global.System.Data.DataColumn("ele4_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele4_upval)
            Me.columnele5_upval = New Global.System.Data.DataColumn("ele5_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele5_upval)
            Me.columnele6_upval = New Global.System.Data.DataColumn("ele6_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele6_upval)
            Me.columnmid1_upval = New Global.System.Data.DataColumn("mid1_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid1_upval)
            Me.columnmid2_upval = New Global.System.Data.DataColumn("mid2_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid2_upval)
            Me.columnmid3_upval = New Global.System.Data.DataColumn("mid3_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid3_upval)
            Me.columnhigh1_upval = New Global.System.Data.DataColumn("high1_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh1_upval)
            Me.columnhigh2_upval = New Global.System.Data.DataColumn("high2_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh2_upval)
            Me.columnhigh3_upval = New Global.System.Data.DataColumn("high3_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh3_upval)
            Me.columnpreuni1_upval = New Global.System.Data.DataColumn("preuni1_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni1_upval)
            Me.columnpreuni2_upval = New Global.System.Data.DataColumn("preuni2_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni2_upval)
            Me.columnpreuni3_upval = New Global.System.Data.DataColumn("preuni3_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni3_upval)
            Me.columnpreuni4_upval = New Global.System.Data.DataColumn("preuni4_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni4_upval)
            Me.columnpreuni5_upval = New Global.System.Data.DataColumn("preuni5_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni5_upval)
            Me.columnpreuni6_upval = New Global.System.Data.DataColumn("preuni6_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni6_upval)
            Me.columnuni1_upval = New Global.System.Data.DataColumn("uni1_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni1_upval)
            Me.columnuni2_upval = New Global.System.Data.DataColumn("uni2_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni2_upval)
            Me.columnuni3_upval = New Global.System.Data.DataColumn("uni3_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni3_upval)
            Me.columnuni4_upval = New Global.System.Data.DataColumn("uni4_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni4_upval)
            Me.columnuni5_upval = New Global.System.Data.DataColumn("uni5_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni5_upval)
            Me.columnuni6_upval = New Global.System.Data.DataColumn("uni6_upval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuni6_upval)
            Me.columnele3_val = New Global.System.Data.DataColumn("ele3_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele3_val)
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Neweme_chi_edu_tblRow() As eme_chi_edu_tblRow
            Return CType(Me.NewRow,eme_chi_edu_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eme_chi_edu_tblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eme_chi_edu_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent eme_chi_edu_tblRowChanged(Me, New eme_chi_edu_tblRowChangeEvent(CType(e.Row,eme_chi_edu_tblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent eme_chi_edu_tblRowChanging(Me, New eme_chi_edu_tblRowChangeEvent(CType(e.Row,eme_chi_edu_tblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent eme_chi_edu_tblRowDeleted(Me, New eme_chi_edu_tblRowChangeEvent(CType(e.Row,eme_chi_edu_tblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent eme_chi_edu_tblRowDeleting(Me, New eme_chi_edu_tblRowChangeEvent(CType(e.Row,eme_chi_edu_tblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeeme_chi_edu_tblRow(ByVal row As eme_chi_edu_tblRow)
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
            attribute2.FixedValue = "eme_chi_edu_tblDataTable"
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
    Partial Public Class eme_chi_edu_tbl1_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_chi_edu_tbl1_1Row)
        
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
        
        Private columnage As Global.System.Data.DataColumn
        
        Private columnemergency_pat_no As Global.System.Data.DataColumn
        
        Private columnall_val As Global.System.Data.DataColumn
        
        Private columnupall_val As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eme_chi_edu_tbl1_1"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl1_1RowChanging As eme_chi_edu_tbl1_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl1_1RowChanged As eme_chi_edu_tbl1_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl1_1RowDeleting As eme_chi_edu_tbl1_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl1_1RowDeleted As eme_chi_edu_tbl1_1RowChangeEventHandler
        
    End Class
    
End Class
