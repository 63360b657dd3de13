Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class child_edu_tbl_upvalDataTable
        Inherits Global.System.Data.TypedTableBase(Of child_edu_tbl_upvalRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event child_edu_tbl_upvalRowDeleting As child_edu_tbl_upvalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event child_edu_tbl_upvalRowDeleted As child_edu_tbl_upvalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addchild_edu_tbl_upvalRow(ByVal row As child_edu_tbl_upvalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addchild_edu_tbl_upvalRow( _
                    ByVal family_no As Integer,  _
                    ByVal fami_pat_no As Integer,  _
                    ByVal child_edu_no As Integer,  _
                    ByVal child_edu_fs_no As String,  _
                    ByVal sch_status_mno As String,  _
                    ByVal sch_status_grade As Integer,  _
                    ByVal childcare_year As Integer,  _
                    ByVal kind_school_mno As String,  _
                    ByVal kind_ent_age As Integer,  _
                    ByVal kind_school_val As Integer,  _
                    ByVal ele_school_mno As String,  _
                    ByVal ele_ent_age As Integer,  _
                    ByVal ele_school_val As Integer,  _
                    ByVal mid_school_mno As String,  _
                    ByVal mid_ent_age As Integer,  _
                    ByVal mid_school_val As Integer,  _
                    ByVal high_school_mno As String,  _
                    ByVal high_ent_age As Integer,  _
                    ByVal high_school_val As Integer,  _
                    ByVal preuni_school_mno As String,  _
                    ByVal preuni_ent_age As Integer,  _
                    ByVal preuni_school_val As Integer,  _
                    ByVal collenge_mno As String,  _
                    ByVal study_mno As String,  _
                    ByVal area_mno As String,  _
                    ByVal univ_ent_age As Integer,  _
                    ByVal univ_school_val As Integer,  _
                    ByVal ele1_val As Decimal,  _
                    ByVal ele2_val As Decimal,  _
                    ByVal ele3_val As Decimal,  _
                    ByVal ele4_val As Decimal,  _
                    ByVal ele5_val As Decimal,  _
                    ByVal ele6_val As Decimal,  _
                    ByVal mid1_val As Decimal,  _
                    ByVal mid2_val As Decimal,  _
                    ByVal mid3_val As Decimal,  _
                    ByVal high1_val As Decimal,  _
                    ByVal high2_val As Decimal,  _
                    ByVal high3_val As Decimal,  _
                    ByVal uni1_val As Decimal,  _
                    ByVal uni2_val As Decimal,  _
                    ByVal uni3_val As Decimal,  _
                    ByVal uni4_val As Decimal,  _
                    ByVal uni5_val As Decimal,  _
                    ByVal uni6_val As Decimal,  _
                    ByVal kind1_val As Decimal,  _
                    ByVal kind2_val As Decimal,  _
                    ByVal kind3_val As Decimal,  _
                    ByVal preuni1_val As Decimal,  _
                    ByVal preuni2_val As Decimal,  _
                    ByVal preuni3_val As Decimal,  _
                    ByVal preuni4_val As Decimal,  _
                    ByVal preuni5_val As Decimal,  _
                    ByVal preuni6_val As Decimal,  _
                    ByVal kind4_val As Decimal,  _
                    ByVal kind5_val As Decimal,  _
                    ByVal kind6_val As Decimal,  _
                    ByVal all_val As Decimal,  _
                    ByVal upall_val As Decimal,  _
                    ByVal kind1_upval As Decimal,  _
                    ByVal kind2_upval As Decimal,  _
                    ByVal kind3_upval As Decimal,  _
                    ByVal kind4_upval As Decimal,  _
                    ByVal kind5_upval As Decimal,  _
                    ByVal kind6_upval As Decimal,  _
                    ByVal ele1_upval As Decimal,  _
                    ByVal ele2_upval As Decimal,  _
                    ByVal ele3_upval As Decimal,  _
                    ByVal ele4_upval As Decimal,  _
                    ByVal ele5_upval As Decimal,  _
                    ByVal ele6_upval As Decimal,  _
                    ByVal mid1_upval As Decimal,  _
                    ByVal mid2_upval As Decimal,  _
                    ByVal mid3_upval As Decimal,  _
                    ByVal high1_upval As Decimal,  _
                    ByVal high2_upval As Decimal,  _
                    ByVal high3_upval As Decimal,  _
                    ByVal preuni1_upval As Decimal,  _
                    ByVal preuni2_upval As Decimal,  _
                    ByVal preuni3_upval As Decimal,  _
                    ByVal preuni4_upval As Decimal,  _
                    ByVal preuni5_upval As Decimal,  _
                    ByVal preuni6_upval As Decimal,  _
                    ByVal uni1_upval As Decimal,  _
                    ByVal uni2_upval As Decimal,  _
                    ByVal uni3_upval As Decimal,  _
                    ByVal uni4_upval As Decimal,  _
                    ByVal uni5_upval As Decimal,  _
                    ByVal uni6_upval As Decimal,  _
                    ByVal age As Integer) As child_edu_tbl_upvalRow
            Dim child_edu_tbl_upvalRow As child_edu_tbl_upvalRow = CType(Me.NewRow,child_edu_tbl_upvalRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcare_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val, mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, univ_school_val, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, mid1_val, mid2_val, mid3_val, high1_val, high2_val, high3_val, uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val, kind1_val, kind2_val, kind3_val, preuni1_val, preuni2_val, preuni3_val, preuni4_val, preuni5_val, preuni6_val, kind4_val, kind5_val, kind6_val, all_val, upall_val, kind1_upval, kind2_upval, kind3_upval, kind4_upval, kind5_upval, kind6_upval, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, mid1_upval, mid2_upval, mid3_upval, high1_upval, high2_upval, high3_upval, preuni1_upval, preuni2_upval, preuni3_upval, preuni4_upval, preuni5_upval, preuni6_upval, uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval, age}
            child_edu_tbl_upvalRow.ItemArray = columnValuesArray
            Me.Rows.Add(child_edu_tbl_upvalRow)
            Return child_edu_tbl_upvalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As child_edu_tbl_upvalRow
            Return CType(Me.Rows.Find(New Object() {id}),child_edu_tbl_upvalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As child_edu_tbl_upvalDataTable = CType(MyBase.Clone,child_edu_tbl_upvalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New child_edu_tbl_upvalDataTable()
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
            Me.columnele1_val = MyBase.Columns("ele1_val")
            Me.columnele2_val = MyBase.Columns("ele2_val")
            Me.columnele3_val = MyBase.Columns("ele3_val")
            Me.columnele4_val = MyBase.Columns("ele4_val")
            Me.columnele5_val = MyBase.Columns("ele5_val")
            Me.columnele6_val = MyBase.Columns("ele6_val")
            Me.columnmid1_val = MyBase.Columns("mid1_val")
            Me.columnmid2_val = MyBase.Columns("mid2_val")
            Me.columnmid3_val = MyBase.Columns("mid3_val")
            Me.columnhigh1_val = MyBase.Columns("high1_val")
            Me.columnhigh2_val = MyBase.Columns("high2_val")
            Me.columnhigh3_val = MyBase.Columns("high3_val")
            Me.columnuni1_val = MyBase.Columns("uni1_val")
            Me.columnuni2_val = MyBase.Columns("uni2_val")
            Me.columnuni3_val = MyBase.Columns("uni3_val")
            Me.columnuni4_val = MyBase.Columns("uni4_val")
            Me.columnuni5_val = MyBase.Columns("uni5_val")
            Me.columnuni6_val = MyBase.Columns("uni6_val")
            Me.columnkind1_val = MyBase.Columns("kind1_val")
            Me.columnkind2_val = MyBase.Columns("kind2_val")
            Me.columnkind3_val = MyBase.Columns("kind3_val")
            Me.columnpreuni1_val = MyBase.Columns("preuni1_val")
            Me.columnpreuni2_val = MyBase.Columns("preuni2_val")
            Me.columnpreuni3_val = MyBase.Columns("preuni3_val")
            Me.columnpreuni4_val = MyBase.Columns("preuni4_val")
            Me.columnpreuni5_val = MyBase.Columns("preuni5_val")
            Me.columnpreuni6_val = MyBase.Columns("preuni6_val")
            Me.columnkind4_val = MyBase.Columns("kind4_val")
            Me.columnkind5_val = MyBase.Columns("kind5_val")
            Me.columnkind6_val = MyBase.Columns("kind6_val")
            Me.columnall_val = MyBase.Columns("all_val")
            Me.columnupall_val = MyBase.Columns("upall_val")
            Me.columnkind1_upval = MyBase.Columns("kind1_upval")
            Me.columnkind2_upval = MyBase.Columns("kind2_upval")
            Me.columnkind3_upval = MyBase.Columns("kind3_upval")
            Me.columnkind4_upval = MyBase.Columns("kind4_upval")
            Me.columnkind5_upval = MyBase.Columns("kind5_upval")
            Me.columnkind6_upval = MyBase.Columns("kind6_upval")
            Me.columnele1_upval = MyBase.Columns("ele1_upval")
            Me.columnele2_upval = MyBase.Columns("ele2_upval")
            Me.columnele3_upval = MyBase.Columns("ele3_upval")
            Me.columnele4_upval = MyBase.Columns("ele4_upval")
            Me.columnele5_upval = MyBase.Columns("ele5_upval")
            Me.columnele6_upval = MyBase.Columns("ele6_upval")
            Me.columnmid1_upval = MyBase.Columns("mid1_upval")
            Me.columnmid2_upval = MyBase.Columns("mid2_upval")
            Me.columnmid3_upval = MyBase.Columns("mid3_upval")
            Me.columnhigh1_upval = MyBase.Columns("high1_upval")
            Me.columnhigh2_upval = MyBase.Columns("high2_upval")
            Me.columnhigh3_upval = MyBase.Columns("high3_upval")
            Me.columnpreuni1_upval = MyBase.Columns("preuni1_upval")
            Me.columnpreuni2_upval = MyBase.Columns("preuni2_upval")
            Me.columnpreuni3_upval = MyBase.Columns("preuni3_upval")
            Me.columnpreuni4_upval = MyBase.Columns("preuni4_upval")
            Me.columnpreuni5_upval = MyBase.Columns("preuni5_upval")
            Me.columnpreuni6_upval = MyBase.Columns("preuni6_upval")
            Me.columnuni1_upval = MyBase.Columns("uni1_upval")
            Me.columnuni2_upval = MyBase.Columns("uni2_upval")
            Me.columnuni3_upval = MyBase.Columns("uni3_upval")
            Me.columnuni4_upval = MyBase.Columns("uni4_upval")
            Me.columnuni5_upval = MyBase.Columns("uni5_upval")
            Me.columnuni6_upval = MyBase.Columns("uni6_upval")
            Me.columnage = MyBase.Columns("age")
        End Sub
        
    End Class
    
End Class
