Option Strict Off
Option Explicit On

Namespace moneyDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._relation_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sex_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._asset_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._build_type_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._build_type_mst2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._da_tax_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._da_type_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._durable_goods_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._emergency_in_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._era_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hc_type_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hh_item_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._house_inv_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._house_rep_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._if_sel_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._leisure_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._li_company_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._li_tax_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._li_type_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loan_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._re_interd_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._repayment_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._setting_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmp_income_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._user_type_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._move_num_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._da_company_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_mar_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_damage_ins_tblsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_fut_inc_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_life_ins_tblsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._future_inc_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._future_pay_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._payment_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._real_estate_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._second_life_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._transfer_fund_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._user_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._all_income_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oth_income_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmp_imcome_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._re_interd_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_mar_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_hou_yc_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_second_life_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_stru_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._hou_yc_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._family_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_mar_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_mar_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_mar_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_house_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_house_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_house_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_house_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_second_life_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_second_life_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_second_life_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arrd_found_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arrd_found_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arrd_found_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arrd_found_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._change1_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._increase_budget_ain_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._all_incomeyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oth_incomeyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tmp_imcomeyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ano_imcomeyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._soc_insyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taxyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._paymentyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loanyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._life_insyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._damage_insyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._durable_goodsyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._leisureyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._second_lifyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_maryear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._houseyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._surpen_faiyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_eduyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._re_interdyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._disurv_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._surpen_fai_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._edu_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_durable_goodsyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_leisureyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_second_lifeyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_child_maryear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arrd_found_dyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._increase_budget_in_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._increase_budget_pay_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bus_bene_dyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bus_bene_cyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_houseyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pension_cal_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._earnings_rate_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._increase_budget_dep_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_ano_incomeyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_re_interdyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_soc_ins_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_soc_insyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_tax_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_taxyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arrd_found_c1year_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arrd_found_c2year_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl1_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl8TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_child_eduyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_loanyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_life_insyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_damage_insyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl1_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl1_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl1_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl1_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl1_6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl1_7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl1_8TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl2_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl2_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl2_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl2_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl2_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl2_6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl2_7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl2_8TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl3_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl3_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl3_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl3_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl3_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl3_6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl3_7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl3_8TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl4_1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl4_2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl4_3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl4_4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl4_5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl4_6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl4_7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl4_8TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fin_asset_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._damage_ins_tblsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._life_ins_tblsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loan_tblsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._yesno_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._yesno_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._surpen_fai_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._repayment_mst1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_loan_tblsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._durable_goods_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._leisure_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_dura_goods_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_dura_goods_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_dura_goods_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_dura_goods_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_leisure_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_leisure_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_leisure_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_leisure_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_re_interd_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_ano_income_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_tmp_income_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_ano_incomeyear_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_re_interdyear_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_tmp_incomeyear_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bus_bene_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bus_bene_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ano_imcome_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._soc_ins_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tax_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._emergency_pat_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._emergency_pat_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._emergency_pat_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._emergency_pat_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._from_to_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_pat_tbl_f1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fin_assetyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._user_hist_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_pat_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_pat_tbl2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_pat_tbl3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_pat_tbl4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_pat_tbl5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_pat_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._house_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ano_income_mstTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._child_edu_tbl_upvalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_chi_edu_tbl_upvalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_tmp_incomeyear_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fam_stru_tbl_chiTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fin_asset_tbl1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._damage_ins_tblssTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._life_ins_tblssTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loan_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_damage_ins_tblssTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_life_ins_tblssTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_loan_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._damage_ins_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._life_ins_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_damage_ins_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eme_life_ins_tblTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
    End Class
End Namespace
