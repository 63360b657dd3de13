Namespace moneyDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._relation_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._relation_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._relation_mstTableAdapter.Connection
                End If
                If ((Not (Me._sex_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sex_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sex_mstTableAdapter.Connection
                End If
                If ((Not (Me._asset_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._asset_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._asset_mstTableAdapter.Connection
                End If
                If ((Not (Me._build_type_mst1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._build_type_mst1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._build_type_mst1TableAdapter.Connection
                End If
                If ((Not (Me._build_type_mst2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._build_type_mst2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._build_type_mst2TableAdapter.Connection
                End If
                If ((Not (Me._da_tax_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._da_tax_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._da_tax_mstTableAdapter.Connection
                End If
                If ((Not (Me._da_type_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._da_type_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._da_type_mstTableAdapter.Connection
                End If
                If ((Not (Me._durable_goods_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._durable_goods_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._durable_goods_mstTableAdapter.Connection
                End If
                If ((Not (Me._emergency_in_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._emergency_in_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._emergency_in_mstTableAdapter.Connection
                End If
                If ((Not (Me._era_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._era_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._era_mstTableAdapter.Connection
                End If
                If ((Not (Me._hc_type_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._hc_type_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._hc_type_mstTableAdapter.Connection
                End If
                If ((Not (Me._hh_item_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._hh_item_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._hh_item_mstTableAdapter.Connection
                End If
                If ((Not (Me._house_inv_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._house_inv_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._house_inv_mstTableAdapter.Connection
                End If
                If ((Not (Me._house_rep_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._house_rep_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._house_rep_mstTableAdapter.Connection
                End If
                If ((Not (Me._if_sel_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._if_sel_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._if_sel_mstTableAdapter.Connection
                End If
                If ((Not (Me._leisure_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._leisure_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._leisure_mstTableAdapter.Connection
                End If
                If ((Not (Me._li_company_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._li_company_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._li_company_mstTableAdapter.Connection
                End If
                If ((Not (Me._li_tax_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._li_tax_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._li_tax_mstTableAdapter.Connection
                End If
                If ((Not (Me._li_type_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._li_type_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._li_type_mstTableAdapter.Connection
                End If
                If ((Not (Me._loan_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loan_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loan_mstTableAdapter.Connection
                End If
                If ((Not (Me._re_interd_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._re_interd_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._re_interd_mstTableAdapter.Connection
                End If
                If ((Not (Me._repayment_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._repayment_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._repayment_mstTableAdapter.Connection
                End If
                If ((Not (Me._setting_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._setting_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._setting_mstTableAdapter.Connection
                End If
                If ((Not (Me._tmp_income_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmp_income_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmp_income_mstTableAdapter.Connection
                End If
                If ((Not (Me._user_type_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._user_type_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._user_type_mstTableAdapter.Connection
                End If
                If ((Not (Me._move_num_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._move_num_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._move_num_mstTableAdapter.Connection
                End If
                If ((Not (Me._da_company_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._da_company_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._da_company_mstTableAdapter.Connection
                End If
                If ((Not (Me._child_mar_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_mar_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_mar_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_damage_ins_tblsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_damage_ins_tblsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_damage_ins_tblsTableAdapter.Connection
                End If
                If ((Not (Me._eme_fut_inc_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_fut_inc_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_fut_inc_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_life_ins_tblsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_life_ins_tblsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_life_ins_tblsTableAdapter.Connection
                End If
                If ((Not (Me._future_inc_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._future_inc_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._future_inc_tblTableAdapter.Connection
                End If
                If ((Not (Me._future_pay_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._future_pay_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._future_pay_tblTableAdapter.Connection
                End If
                If ((Not (Me._payment_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._payment_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._payment_tblTableAdapter.Connection
                End If
                If ((Not (Me._real_estate_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._real_estate_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._real_estate_tblTableAdapter.Connection
                End If
                If ((Not (Me._second_life_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._second_life_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._second_life_tblTableAdapter.Connection
                End If
                If ((Not (Me._transfer_fund_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._transfer_fund_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._transfer_fund_tblTableAdapter.Connection
                End If
                If ((Not (Me._user_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._user_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._user_tblTableAdapter.Connection
                End If
                If ((Not (Me._all_income_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._all_income_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._all_income_tblTableAdapter.Connection
                End If
                If ((Not (Me._oth_income_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oth_income_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oth_income_tblTableAdapter.Connection
                End If
                If ((Not (Me._tmp_imcome_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmp_imcome_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmp_imcome_tblTableAdapter.Connection
                End If
                If ((Not (Me._re_interd_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._re_interd_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._re_interd_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_mar_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_mar_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_mar_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_hou_yc_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_hou_yc_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_hou_yc_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_second_life_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_second_life_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_second_life_tblTableAdapter.Connection
                End If
                If ((Not (Me._fam_stru_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_stru_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_stru_tblTableAdapter.Connection
                End If
                If ((Not (Me._hou_yc_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._hou_yc_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._hou_yc_tblTableAdapter.Connection
                End If
                If ((Not (Me._family_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._family_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._family_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_mar_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_mar_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_mar_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_mar_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_mar_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_mar_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_mar_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_mar_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_mar_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._eme_house_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_house_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_house_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_house_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_house_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_house_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._eme_house_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_house_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_house_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._eme_house_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_house_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_house_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._eme_second_life_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_second_life_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_second_life_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._eme_second_life_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_second_life_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_second_life_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._eme_second_life_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_second_life_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_second_life_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._arrd_found_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arrd_found_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._arrd_found_tblTableAdapter.Connection
                End If
                If ((Not (Me._arrd_found_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arrd_found_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._arrd_found_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._arrd_found_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arrd_found_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._arrd_found_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._arrd_found_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arrd_found_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._arrd_found_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._change1_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._change1_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._change1_mstTableAdapter.Connection
                End If
                If ((Not (Me._increase_budget_ain_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._increase_budget_ain_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._increase_budget_ain_tblTableAdapter.Connection
                End If
                If ((Not (Me._all_incomeyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._all_incomeyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._all_incomeyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._oth_incomeyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oth_incomeyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oth_incomeyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._tmp_imcomeyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tmp_imcomeyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tmp_imcomeyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._ano_imcomeyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ano_imcomeyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ano_imcomeyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._soc_insyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._soc_insyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._soc_insyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._taxyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taxyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taxyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._paymentyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._paymentyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._paymentyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._loanyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loanyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loanyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._life_insyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._life_insyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._life_insyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._damage_insyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._damage_insyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._damage_insyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._durable_goodsyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._durable_goodsyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._durable_goodsyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._leisureyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._leisureyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._leisureyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._second_lifyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._second_lifyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._second_lifyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._child_maryear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_maryear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_maryear_tblTableAdapter.Connection
                End If
                If ((Not (Me._houseyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._houseyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._houseyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._surpen_faiyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._surpen_faiyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._surpen_faiyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._child_eduyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_eduyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_eduyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._re_interdyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._re_interdyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._re_interdyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._disurv_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._disurv_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._disurv_mstTableAdapter.Connection
                End If
                If ((Not (Me._surpen_fai_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._surpen_fai_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._surpen_fai_tblTableAdapter.Connection
                End If
                If ((Not (Me._edu_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._edu_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._edu_mstTableAdapter.Connection
                End If
                If ((Not (Me._eme_durable_goodsyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_durable_goodsyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_durable_goodsyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_leisureyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_leisureyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_leisureyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_second_lifeyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_second_lifeyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_second_lifeyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_child_maryear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_child_maryear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_child_maryear_tblTableAdapter.Connection
                End If
                If ((Not (Me._arrd_found_dyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arrd_found_dyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._arrd_found_dyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tblTableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._increase_budget_in_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._increase_budget_in_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._increase_budget_in_tblTableAdapter.Connection
                End If
                If ((Not (Me._increase_budget_pay_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._increase_budget_pay_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._increase_budget_pay_tblTableAdapter.Connection
                End If
                If ((Not (Me._bus_bene_dyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bus_bene_dyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bus_bene_dyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._bus_bene_cyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bus_bene_cyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bus_bene_cyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_houseyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_houseyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_houseyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._pension_cal_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pension_cal_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pension_cal_tblTableAdapter.Connection
                End If
                If ((Not (Me._earnings_rate_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._earnings_rate_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._earnings_rate_tblTableAdapter.Connection
                End If
                If ((Not (Me._increase_budget_dep_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._increase_budget_dep_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._increase_budget_dep_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_ano_incomeyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_ano_incomeyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_ano_incomeyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_re_interdyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_re_interdyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_re_interdyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_soc_ins_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_soc_ins_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_soc_ins_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_soc_insyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_soc_insyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_soc_insyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_tax_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_tax_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_tax_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_taxyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_taxyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_taxyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._arrd_found_c1year_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arrd_found_c1year_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._arrd_found_c1year_tblTableAdapter.Connection
                End If
                If ((Not (Me._arrd_found_c2year_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arrd_found_c2year_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._arrd_found_c2year_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl1_1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl1_1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl1_1TableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl4TableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl5TableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl6TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl6TableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl6TableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl7TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl7TableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl7TableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl8TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl8TableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl8TableAdapter.Connection
                End If
                If ((Not (Me._eme_child_eduyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_child_eduyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_child_eduyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_loanyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_loanyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_loanyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_life_insyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_life_insyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_life_insyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_damage_insyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_damage_insyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_damage_insyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl1_2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl1_2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl1_2TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl1_3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl1_3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl1_3TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl1_4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl1_4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl1_4TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl1_5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl1_5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl1_5TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl1_6TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl1_6TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl1_6TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl1_7TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl1_7TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl1_7TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl1_8TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl1_8TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl1_8TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl2_1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl2_1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl2_1TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl2_2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl2_2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl2_2TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl2_3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl2_3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl2_3TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl2_4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl2_4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl2_4TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl2_5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl2_5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl2_5TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl2_6TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl2_6TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl2_6TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl2_7TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl2_7TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl2_7TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl2_8TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl2_8TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl2_8TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl3_1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl3_1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl3_1TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl3_2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl3_2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl3_2TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl3_3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl3_3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl3_3TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl3_4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl3_4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl3_4TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl3_5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl3_5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl3_5TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl3_6TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl3_6TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl3_6TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl3_7TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl3_7TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl3_7TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl3_8TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl3_8TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl3_8TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl4_1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl4_1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl4_1TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl4_2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl4_2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl4_2TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl4_3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl4_3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl4_3TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl4_4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl4_4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl4_4TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl4_5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl4_5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl4_5TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl4_6TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl4_6TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl4_6TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl4_7TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl4_7TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl4_7TableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl4_8TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl4_8TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl4_8TableAdapter.Connection
                End If
                If ((Not (Me._fin_asset_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fin_asset_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fin_asset_tblTableAdapter.Connection
                End If
                If ((Not (Me._damage_ins_tblsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._damage_ins_tblsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._damage_ins_tblsTableAdapter.Connection
                End If
                If ((Not (Me._life_ins_tblsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._life_ins_tblsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._life_ins_tblsTableAdapter.Connection
                End If
                If ((Not (Me._loan_tblsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loan_tblsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loan_tblsTableAdapter.Connection
                End If
                If ((Not (Me._yesno_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._yesno_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._yesno_mstTableAdapter.Connection
                End If
                If ((Not (Me._yesno_mst1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._yesno_mst1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._yesno_mst1TableAdapter.Connection
                End If
                If ((Not (Me._surpen_fai_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._surpen_fai_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._surpen_fai_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._repayment_mst1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._repayment_mst1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._repayment_mst1TableAdapter.Connection
                End If
                If ((Not (Me._eme_loan_tblsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_loan_tblsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_loan_tblsTableAdapter.Connection
                End If
                If ((Not (Me._durable_goods_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._durable_goods_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._durable_goods_tblTableAdapter.Connection
                End If
                If ((Not (Me._leisure_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._leisure_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._leisure_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_dura_goods_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_dura_goods_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_dura_goods_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_dura_goods_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_dura_goods_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_dura_goods_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._eme_dura_goods_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_dura_goods_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_dura_goods_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._eme_dura_goods_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_dura_goods_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_dura_goods_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._eme_leisure_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_leisure_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_leisure_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_leisure_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_leisure_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_leisure_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._eme_leisure_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_leisure_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_leisure_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._eme_leisure_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_leisure_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_leisure_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._eme_re_interd_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_re_interd_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_re_interd_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_ano_income_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_ano_income_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_ano_income_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_tmp_income_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_tmp_income_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_tmp_income_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_ano_incomeyear_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_ano_incomeyear_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_ano_incomeyear_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._eme_re_interdyear_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_re_interdyear_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_re_interdyear_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._eme_tmp_incomeyear_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_tmp_incomeyear_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_tmp_incomeyear_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._bus_bene_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bus_bene_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bus_bene_tblTableAdapter.Connection
                End If
                If ((Not (Me._bus_bene_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bus_bene_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._bus_bene_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._ano_imcome_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ano_imcome_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ano_imcome_tblTableAdapter.Connection
                End If
                If ((Not (Me._soc_ins_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._soc_ins_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._soc_ins_tblTableAdapter.Connection
                End If
                If ((Not (Me._tax_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tax_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tax_tblTableAdapter.Connection
                End If
                If ((Not (Me._emergency_pat_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._emergency_pat_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._emergency_pat_tblTableAdapter.Connection
                End If
                If ((Not (Me._emergency_pat_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._emergency_pat_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._emergency_pat_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._emergency_pat_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._emergency_pat_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._emergency_pat_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._emergency_pat_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._emergency_pat_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._emergency_pat_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._from_to_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._from_to_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._from_to_tblTableAdapter.Connection
                End If
                If ((Not (Me._fam_pat_tbl_f1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_pat_tbl_f1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_pat_tbl_f1TableAdapter.Connection
                End If
                If ((Not (Me._fin_assetyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fin_assetyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fin_assetyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._user_hist_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._user_hist_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._user_hist_tblTableAdapter.Connection
                End If
                If ((Not (Me._fam_pat_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_pat_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_pat_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._fam_pat_tbl2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_pat_tbl2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_pat_tbl2TableAdapter.Connection
                End If
                If ((Not (Me._fam_pat_tbl3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_pat_tbl3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_pat_tbl3TableAdapter.Connection
                End If
                If ((Not (Me._fam_pat_tbl4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_pat_tbl4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_pat_tbl4TableAdapter.Connection
                End If
                If ((Not (Me._fam_pat_tbl5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_pat_tbl5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_pat_tbl5TableAdapter.Connection
                End If
                If ((Not (Me._fam_pat_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_pat_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_pat_tblTableAdapter.Connection
                End If
                If ((Not (Me._house_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._house_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._house_tblTableAdapter.Connection
                End If
                If ((Not (Me._ano_income_mstTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ano_income_mstTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ano_income_mstTableAdapter.Connection
                End If
                If ((Not (Me._child_edu_tbl_upvalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._child_edu_tbl_upvalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._child_edu_tbl_upvalTableAdapter.Connection
                End If
                If ((Not (Me._eme_chi_edu_tbl_upvalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_chi_edu_tbl_upvalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_chi_edu_tbl_upvalTableAdapter.Connection
                End If
                If ((Not (Me._eme_tmp_incomeyear_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_tmp_incomeyear_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_tmp_incomeyear_tblTableAdapter.Connection
                End If
                If ((Not (Me._fam_stru_tbl_chiTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fam_stru_tbl_chiTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fam_stru_tbl_chiTableAdapter.Connection
                End If
                If ((Not (Me._fin_asset_tbl1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fin_asset_tbl1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._fin_asset_tbl1TableAdapter.Connection
                End If
                If ((Not (Me._damage_ins_tblssTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._damage_ins_tblssTableAdapter.Connection) Is Nothing)) Then
                    Return Me._damage_ins_tblssTableAdapter.Connection
                End If
                If ((Not (Me._life_ins_tblssTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._life_ins_tblssTableAdapter.Connection) Is Nothing)) Then
                    Return Me._life_ins_tblssTableAdapter.Connection
                End If
                If ((Not (Me._loan_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loan_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loan_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_damage_ins_tblssTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_damage_ins_tblssTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_damage_ins_tblssTableAdapter.Connection
                End If
                If ((Not (Me._eme_life_ins_tblssTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_life_ins_tblssTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_life_ins_tblssTableAdapter.Connection
                End If
                If ((Not (Me._eme_loan_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_loan_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_loan_tblTableAdapter.Connection
                End If
                If ((Not (Me._damage_ins_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._damage_ins_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._damage_ins_tblTableAdapter.Connection
                End If
                If ((Not (Me._life_ins_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._life_ins_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._life_ins_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_damage_ins_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_damage_ins_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_damage_ins_tblTableAdapter.Connection
                End If
                If ((Not (Me._eme_life_ins_tblTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eme_life_ins_tblTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eme_life_ins_tblTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
    End Class
    
End Namespace
