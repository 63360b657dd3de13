Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class child_edu_tbl1DataTable
        Inherits Global.System.Data.TypedTableBase(Of child_edu_tbl1Row)
        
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
        Public ReadOnly Property upall_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupall_val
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As child_edu_tbl1Row
            Get
                Return CType(Me.Rows(index),child_edu_tbl1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addchild_edu_tbl1Row(ByVal row As child_edu_tbl1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addchild_edu_tbl1Row(ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal child_edu_no As Integer, ByVal child_edu_fs_no As String, ByVal sch_status_mno As String, ByVal sch_status_grade As Integer, ByVal childcare_year As Integer, ByVal kind_school_mno As String, ByVal kind_ent_age As Integer, ByVal kind_school_val As Integer, ByVal ele_school_mno As String, ByVal ele_ent_age As Integer, ByVal ele_school_val As Integer, ByVal mid_school_mno As String, ByVal mid_ent_age As Integer, ByVal mid_school_val As Integer, ByVal high_school_mno As String, ByVal high_ent_age As Integer, ByVal high_school_val As Integer, ByVal preuni_school_mno As String, ByVal preuni_ent_age As Integer, ByVal preuni_school_val As Integer, ByVal collenge_mno As String, ByVal study_mno As String, ByVal area_mno As String, ByVal univ_ent_age As Integer, ByVal univ_school_val As Integer, ByVal age As Integer, ByVal upall_val As Integer, ByVal all_val As Integer) As child_edu_tbl1Row
            Dim rowchild_edu_tbl1Row As child_edu_tbl1Row = CType(Me.NewRow,child_edu_tbl1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcare_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val, mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, univ_school_val, age, upall_val, all_val}
            rowchild_edu_tbl1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowchild_edu_tbl1Row)
            Return rowchild_edu_tbl1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As child_edu_tbl1Row
            Return CType(Me.Rows.Find(New Object() {id}),child_edu_tbl1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As child_edu_tbl1DataTable = CType(MyBase.Clone,child_edu_tbl1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New child_edu_tbl1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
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
            Me.columnupall_val = MyBase.Columns("upall_val")
            Me.columnall_val = MyBase.Columns("all_val")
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
            Me.columnupall_val = New Global.System.Data.DataColumn("upall_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupall_val)
            Me.columnall_val = New Global.System.Data.DataColumn("all_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_val)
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
        Public Function Newchild_edu_tbl1Row() As child_edu_tbl1Row
            Return CType(Me.NewRow,child_edu_tbl1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New child_edu_tbl1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(child_edu_tbl1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.child_edu_tbl1RowChangedEvent) Is Nothing) Then
                RaiseEvent child_edu_tbl1RowChanged(Me, New child_edu_tbl1RowChangeEvent(CType(e.Row,child_edu_tbl1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.child_edu_tbl1RowChangingEvent) Is Nothing) Then
                RaiseEvent child_edu_tbl1RowChanging(Me, New child_edu_tbl1RowChangeEvent(CType(e.Row,child_edu_tbl1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.child_edu_tbl1RowDeletedEvent) Is Nothing) Then
                RaiseEvent child_edu_tbl1RowDeleted(Me, New child_edu_tbl1RowChangeEvent(CType(e.Row,child_edu_tbl1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.child_edu_tbl1RowDeletingEvent) Is Nothing) Then
                RaiseEvent child_edu_tbl1RowDeleting(Me, New child_edu_tbl1RowChangeEvent(CType(e.Row,child_edu_tbl1Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
