Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fam_pat_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of fam_pat_tblRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addfam_pat_tblRow(ByVal row As fam_pat_tblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addfam_pat_tblRow( _
                    ByVal family_no As Integer,  _
                    ByVal fami_pat_no As Integer,  _
                    ByVal pat_name As String,  _
                    ByVal pat_detail As String,  _
                    ByVal base_date As String,  _
                    ByVal update_date As String,  _
                    ByVal closing_month As String,  _
                    ByVal all_income As Integer,  _
                    ByVal all_pay As Integer,  _
                    ByVal insert_date As String,  _
                    ByVal fin_all As Integer,  _
                    ByVal real_state_all As Integer,  _
                    ByVal loan_all As Integer,  _
                    ByVal li_ins_all As Decimal,  _
                    ByVal da_ins_all As Decimal,  _
                    ByVal ins_all As Decimal,  _
                    ByVal all_inc_all As Integer,  _
                    ByVal oth_inc_all As Integer,  _
                    ByVal disp_inc_all As Integer,  _
                    ByVal re_int_all As Integer,  _
                    ByVal tmp_inc_all As Integer,  _
                    ByVal ano_inc_all As Integer,  _
                    ByVal soc_ins_all As Integer,  _
                    ByVal tax_all As Integer,  _
                    ByVal payment_all As Integer,  _
                    ByVal housing_all As Integer,  _
                    ByVal education_all As Integer,  _
                    ByVal help_all As Integer,  _
                    ByVal durable_goods_all As Integer,  _
                    ByVal lesure_all As Integer,  _
                    ByVal second_life_all As Integer,  _
                    ByVal li_ins_yearall As Decimal,  _
                    ByVal da_ins_yearall As Decimal,  _
                    ByVal ins_yearall As Decimal,  _
                    ByVal all_inc_yearall As Integer,  _
                    ByVal oth_inc_yearall As Integer,  _
                    ByVal re_int_yearall As Integer,  _
                    ByVal tmp_inc_yearall As Integer,  _
                    ByVal ano_inc_yearall As Integer,  _
                    ByVal soc_ins_yearall As Integer,  _
                    ByVal tax_yearall As Integer,  _
                    ByVal disp_inc_yearall As Integer,  _
                    ByVal eme_re_int_yearall As Integer,  _
                    ByVal eme_re_int_all As Integer,  _
                    ByVal eme_tmp_yearall As Integer,  _
                    ByVal eme_tmp_all As Integer,  _
                    ByVal eme_ano_yearall As Integer,  _
                    ByVal eme_ano_all As Integer,  _
                    ByVal eme_soc_ins_yearall As Integer,  _
                    ByVal eme_soc_ins_all As Integer,  _
                    ByVal eme_tax_yearall As Integer,  _
                    ByVal eme_tax_all As Integer,  _
                    ByVal eme_loan_all As Integer,  _
                    ByVal eme_life_ins_yearall As Decimal,  _
                    ByVal eme_life_ins_all As Decimal,  _
                    ByVal eme_damege_ins_yearall As Decimal,  _
                    ByVal eme_damega_ins_all As Decimal,  _
                    ByVal eme_disp_yearall As Integer,  _
                    ByVal eme_disp_all As Integer,  _
                    ByVal eme_ins_yearall As Decimal,  _
                    ByVal eme_ins_all As Decimal,  _
                    ByVal payment_alls As Integer,  _
                    ByVal all_income_chk As Boolean,  _
                    ByVal ano_income_chk As Boolean,  _
                    ByVal child_mar_chk As Boolean,  _
                    ByVal damage_ins_chk As Boolean,  _
                    ByVal durable_goods_chk As Boolean,  _
                    ByVal eme_damage_ins_chk As Boolean,  _
                    ByVal eme_life_ins_chk As Boolean,  _
                    ByVal eme_loan_chk As Boolean,  _
                    ByVal financal_asset_chk As Boolean,  _
                    ByVal house_chk As Boolean,  _
                    ByVal life_ins_chk As Boolean,  _
                    ByVal leisure_chk As Boolean,  _
                    ByVal loan_chk As Boolean,  _
                    ByVal oth_income_chk As Boolean,  _
                    ByVal payment_chk As Boolean,  _
                    ByVal re_interd_chk As Boolean,  _
                    ByVal second_life_chk As Boolean,  _
                    ByVal soc_ins_chk As Boolean,  _
                    ByVal surpen_fai_chk As Boolean,  _
                    ByVal tax_chk As Boolean,  _
                    ByVal tmp_income_chk As Boolean,  _
                    ByVal real_estate_chk As Boolean,  _
                    ByVal bus_bene_chk As Boolean,  _
                    ByVal eme_re_interd_chk As Boolean,  _
                    ByVal eme_soc_ins_chk As Boolean,  _
                    ByVal eme_tax_chk As Boolean,  _
                    ByVal eme_tmp_income_chk As Boolean,  _
                    ByVal eme_ano_income_chk As Boolean,  _
                    ByVal child_edu_chk As Boolean) As fam_pat_tblRow
            Dim rowfam_pat_tblRow As fam_pat_tblRow = CType(Me.NewRow,fam_pat_tblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_month, all_income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, all_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, payment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_ins_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_damege_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, payment_alls, all_income_chk, ano_income_chk, child_mar_chk, damage_ins_chk, durable_goods_chk, eme_damage_ins_chk, eme_life_ins_chk, eme_loan_chk, financal_asset_chk, house_chk, life_ins_chk, leisure_chk, loan_chk, oth_income_chk, payment_chk, re_interd_chk, second_life_chk, soc_ins_chk, surpen_fai_chk, tax_chk, tmp_income_chk, real_estate_chk, bus_bene_chk, eme_re_interd_chk, eme_soc_ins_chk, eme_tax_chk, eme_tmp_income_chk, eme_ano_income_chk, child_edu_chk}
            rowfam_pat_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfam_pat_tblRow)
            Return rowfam_pat_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As fam_pat_tblRow
            Return CType(Me.Rows.Find(New Object() {id}),fam_pat_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As fam_pat_tblDataTable = CType(MyBase.Clone,fam_pat_tblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New fam_pat_tblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columnpat_name = MyBase.Columns("pat_name")
            Me.columnpat_detail = MyBase.Columns("pat_detail")
            Me.columnbase_date = MyBase.Columns("base_date")
            Me.columnupdate_date = MyBase.Columns("update_date")
            Me.columnclosing_month = MyBase.Columns("closing_month")
            Me.columnall_income = MyBase.Columns("all_income")
            Me.columnall_pay = MyBase.Columns("all_pay")
            Me.columninsert_date = MyBase.Columns("insert_date")
            Me.columnfin_all = MyBase.Columns("fin_all")
            Me.columnreal_state_all = MyBase.Columns("real_state_all")
            Me.columnloan_all = MyBase.Columns("loan_all")
            Me.columnli_ins_all = MyBase.Columns("li_ins_all")
            Me.columnda_ins_all = MyBase.Columns("da_ins_all")
            Me.columnins_all = MyBase.Columns("ins_all")
            Me.columnall_inc_all = MyBase.Columns("all_inc_all")
            Me.columnoth_inc_all = MyBase.Columns("oth_inc_all")
            Me.columndisp_inc_all = MyBase.Columns("disp_inc_all")
            Me.columnre_int_all = MyBase.Columns("re_int_all")
            Me.columntmp_inc_all = MyBase.Columns("tmp_inc_all")
            Me.columnano_inc_all = MyBase.Columns("ano_inc_all")
            Me.columnsoc_ins_all = MyBase.Columns("soc_ins_all")
            Me.columntax_all = MyBase.Columns("tax_all")
            Me.columnpayment_all = MyBase.Columns("payment_all")
            Me.columnhousing_all = MyBase.Columns("housing_all")
            Me.columneducation_all = MyBase.Columns("education_all")
            Me.columnhelp_all = MyBase.Columns("help_all")
            Me.columndurable_goods_all = MyBase.Columns("durable_goods_all")
            Me.columnlesure_all = MyBase.Columns("lesure_all")
            Me.columnsecond_life_all = MyBase.Columns("second_life_all")
            Me.columnli_ins_yearall = MyBase.Columns("li_ins_yearall")
            Me.columnda_ins_yearall = MyBase.Columns("da_ins_yearall")
            Me.columnins_yearall = MyBase.Columns("ins_yearall")
            Me.columnall_inc_yearall = MyBase.Columns("all_inc_yearall")
            Me.columnoth_inc_yearall = MyBase.Columns("oth_inc_yearall")
            Me.columnre_int_yearall = MyBase.Columns("re_int_yearall")
            Me.columntmp_inc_yearall = MyBase.Columns("tmp_inc_yearall")
            Me.columnano_inc_yearall = MyBase.Columns("ano_inc_yearall")
            Me.columnsoc_ins_yearall = MyBase.Columns("soc_ins_yearall")
            Me.columntax_yearall = MyBase.Columns("tax_yearall")
            Me.columndisp_inc_yearall = MyBase.Columns("disp_inc_yearall")
            Me.columneme_re_int_yearall = MyBase.Columns("eme_re_int_yearall")
            Me.columneme_re_int_all = MyBase.Columns("eme_re_int_all")
            Me.columneme_tmp_yearall = MyBase.Columns("eme_tmp_yearall")
            Me.columneme_tmp_all = MyBase.Columns("eme_tmp_all")
            Me.columneme_ano_yearall = MyBase.Columns("eme_ano_yearall")
            Me.columneme_ano_all = MyBase.Columns("eme_ano_all")
            Me.columneme_soc_ins_yearall = MyBase.Columns("eme_soc_ins_yearall")
            Me.columneme_soc_ins_all = MyBase.Columns("eme_soc_ins_all")
            Me.columneme_tax_yearall = MyBase.Columns("eme_tax_yearall")
            Me.columneme_tax_all = MyBase.Columns("eme_tax_all")
            Me.columneme_loan_all = MyBase.Columns("eme_loan_all")
            Me.columneme_life_ins_yearall = MyBase.Columns("eme_life_ins_yearall")
            Me.columneme_life_ins_all = MyBase.Columns("eme_life_ins_all")
            Me.columneme_damege_ins_yearall = MyBase.Columns("eme_damege_ins_yearall")
            Me.columneme_damega_ins_all = MyBase.Columns("eme_damega_ins_all")
            Me.columneme_disp_yearall = MyBase.Columns("eme_disp_yearall")
            Me.columneme_disp_all = MyBase.Columns("eme_disp_all")
            Me.columneme_ins_yearall = MyBase.Columns("eme_ins_yearall")
            Me.columneme_ins_all = MyBase.Columns("eme_ins_all")
            Me.columnpayment_alls = MyBase.Columns("payment_alls")
            Me.columnall_income_chk = MyBase.Columns("all_income_chk")
            Me.columnano_income_chk = MyBase.Columns("ano_income_chk")
            Me.columnchild_mar_chk = MyBase.Columns("child_mar_chk")
            Me.columndamage_ins_chk = MyBase.Columns("damage_ins_chk")
            Me.columndurable_goods_chk = MyBase.Columns("durable_goods_chk")
            Me.columneme_damage_ins_chk = MyBase.Columns("eme_damage_ins_chk")
            Me.columneme_life_ins_chk = MyBase.Columns("eme_life_ins_chk")
            Me.columneme_loan_chk = MyBase.Columns("eme_loan_chk")
            Me.columnfinancal_asset_chk = MyBase.Columns("financal_asset_chk")
            Me.columnhouse_chk = MyBase.Columns("house_chk")
            Me.columnlife_ins_chk = MyBase.Columns("life_ins_chk")
            Me.columnleisure_chk = MyBase.Columns("leisure_chk")
            Me.columnloan_chk = MyBase.Columns("loan_chk")
            Me.columnoth_income_chk = MyBase.Columns("oth_income_chk")
            Me.columnpayment_chk = MyBase.Columns("payment_chk")
            Me.columnre_interd_chk = MyBase.Columns("re_interd_chk")
            Me.columnsecond_life_chk = MyBase.Columns("second_life_chk")
            Me.columnsoc_ins_chk = MyBase.Columns("soc_ins_chk")
            Me.columnsurpen_fai_chk = MyBase.Columns("surpen_fai_chk")
            Me.columntax_chk = MyBase.Columns("tax_chk")
            Me.columntmp_income_chk = MyBase.Columns("tmp_income_chk")
            Me.columnreal_estate_chk = MyBase.Columns("real_estate_chk")
            Me.columnbus_bene_chk = MyBase.Columns("bus_bene_chk")
            Me.columneme_re_interd_chk = MyBase.Columns("eme_re_interd_chk")
            Me.columneme_soc_ins_chk = MyBase.Columns("eme_soc_ins_chk")
            Me.columneme_tax_chk = MyBase.Columns("eme_tax_chk")
            Me.columneme_tmp_income_chk = MyBase.Columns("eme_tmp_income_chk")
            Me.columneme_ano_income_chk = MyBase.Columns("eme_ano_income_chk")
            Me.columnchild_edu_chk = MyBase.Columns("child_edu_chk")
        End Sub
        
    End Class
    
End Class
