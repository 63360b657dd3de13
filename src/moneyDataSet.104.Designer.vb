Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tbl1_7DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_chi_edu_tbl1_7Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addeme_chi_edu_tbl1_7Row(ByVal row As eme_chi_edu_tbl1_7Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addeme_chi_edu_tbl1_7Row(ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal emergency_pat_no As Integer, ByVal child_edu_no As Integer, ByVal child_edu_fs_no As String, ByVal sch_status_mno As String, ByVal sch_status_grade As Integer, ByVal childcare_year As Integer, ByVal kind_school_mno As String, ByVal kind_ent_age As Integer, ByVal kind_school_val As Integer, ByVal ele_school_mno As String, ByVal ele_ent_age As Integer, ByVal ele_school_val As Integer, ByVal mid_school_mno As String, ByVal mid_ent_age As Integer, ByVal mid_school_val As Integer, ByVal high_school_mno As String, ByVal high_ent_age As Integer, ByVal high_school_val As Integer, ByVal preuni_school_mno As String, ByVal preuni_ent_age As Integer, ByVal preuni_school_val As Integer, ByVal collenge_mno As String, ByVal study_mno As String, ByVal area_mno As String, ByVal univ_ent_age As Integer, ByVal univ_school_val As Integer, ByVal age As Integer, ByVal all_val As Integer, ByVal upall_val As Integer) As eme_chi_edu_tbl1_7Row
            Dim rowToeme_chi_edu_tbl1_7Row As eme_chi_edu_tbl1_7Row = CType(Me.NewRow,eme_chi_edu_tbl1_7Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, emergency_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcare_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val, mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, univ_school_val, age, all_val, upall_val}
            rowToeme_chi_edu_tbl1_7Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowToeme_chi_edu_tbl1_7Row)
            Return rowToeme_chi_edu_tbl1_7Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As eme_chi_edu_tbl1_7Row
            Return CType(Me.Rows.Find(New Object() {id}),eme_chi_edu_tbl1_7Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eme_chi_edu_tbl1_7DataTable = CType(MyBase.Clone,eme_chi_edu_tbl1_7DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eme_chi_edu_tbl1_7DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columnemergency_pat_no = MyBase.Columns("emergency_pat_no")
            Me.columnchild_edu_no = MyBase.Columns("child_edu_no")
            Me.columnchild_edu_fs_no = MyBase.Columns("child_edu_fs_no")
            Me.columnsch_status_mno = MyBase.Columns("sch_status_mno")
            Me.columnsch_status_grade = MyBase.Columns("sch_status_grade")
            Me.columnchildcare_year = MyBase.Columns("childcare_year")
            Me.columnkind_school_mno = MyBase.Columns("kind_school_mno")
            Me.columnkind_ent_age = MyBase.Columns("kind_ent_age")
            Me.columnkind_school_val = MyBase.Columns("kind_school_val")
            Me.columnele_school_mno = MyBase.Columns("ele_school_mno")
            Me.columnele_ent_age = MyBase.Columns("ele_ent_age")
            Me.columnele_school_val = MyBase.Columns("ele_school_val")
            Me.columnmid_school_mno = MyBase.Columns("mid_school_mno")
            Me.columnmid_ent_age = MyBase.Columns("mid_ent_age")
            Me.columnmid_school_val = MyBase.Columns("mid_school_val")
            Me.columnhigh_school_mno = MyBase.Columns("high_school_mno")
            Me.columnhigh_ent_age = MyBase.Columns("high_ent_age")
            Me.columnhigh_school_val = MyBase.Columns("high_school_val")
            Me.columnpreuni_school_mno = MyBase.Columns("preuni_school_mno")
            Me.columnpreuni_ent_age = MyBase.Columns("preuni_ent_age")
            Me.columnpreuni_school_val = MyBase.Columns("preuni_school_val")
            Me.columncollenge_mno = MyBase.Columns("collenge_mno")
            Me.columnstudy_mno = MyBase.Columns("study_mno")
            Me.columnarea_mno = MyBase.Columns("area_mno")
            Me.columnuniv_ent_age = MyBase.Columns("univ_ent_age")
            Me.columnuniv_school_val = MyBase.Columns("univ_school_val")
            Me.columnage = MyBase.Columns("age")
            Me.columnall_val = MyBase.Columns("all_val")
            Me.columnupall_val = MyBase.Columns("upall_val")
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
        Public Function Neweme_chi_edu_tbl1_7Row() As eme_chi_edu_tbl1_7Row
            Return CType(Me.NewRow,eme_chi_edu_tbl1_7Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eme_chi_edu_tbl1_7Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eme_chi_edu_tbl1_7Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.eme_chi_edu_tbl1_7RowChangedEvent) Is Nothing) Then
                RaiseEvent eme_chi_edu_tbl1_7RowChanged(Me, New eme_chi_edu_tbl1_7RowChangeEvent(CType(e.Row,eme_chi_edu_tbl1_7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.eme_chi_edu_tbl1_7RowChangingEvent) Is Nothing) Then
                RaiseEvent eme_chi_edu_tbl1_7RowChanging(Me, New eme_chi_edu_tbl1_7RowChangeEvent(CType(e.Row,eme_chi_edu_tbl1_7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.eme_chi_edu_tbl1_7RowDeletedEvent) Is Nothing) Then
                RaiseEvent eme_chi_edu_tbl1_7RowDeleted(Me, New eme_chi_edu_tbl1_7RowChangeEvent(CType(e.Row,eme_chi_edu_tbl1_7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.eme_chi_edu_tbl1_7RowDeletingEvent) Is Nothing) Then
                RaiseEvent eme_chi_edu_tbl1_7RowDeleting(Me, New eme_chi_edu_tbl1_7RowChangeEvent(CType(e.Row,eme_chi_edu_tbl1_7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeeme_chi_edu_tbl1_7Row(ByVal row As eme_chi_edu_tbl1_7Row)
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
            attribute2.FixedValue = "eme_chi_edu_tbl1_7DataTable"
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
