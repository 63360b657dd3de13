Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("relation_mst")) Is Nothing) Then
                MyBase.Tables.Add(New relation_mstDataTable(ds.Tables("relation_mst")))
            End If
            If (Not (ds.Tables("sex_mst")) Is Nothing) Then
                MyBase.Tables.Add(New sex_mstDataTable(ds.Tables("sex_mst")))
            End If
            If (Not (ds.Tables("asset_mst")) Is Nothing) Then
                MyBase.Tables.Add(New asset_mstDataTable(ds.Tables("asset_mst")))
            End If
            If (Not (ds.Tables("build_type_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New build_type_mst1DataTable(ds.Tables("build_type_mst1")))
            End If
            If (Not (ds.Tables("build_type_mst2")) Is Nothing) Then
                MyBase.Tables.Add(New build_type_mst2DataTable(ds.Tables("build_type_mst2")))
            End If
            If (Not (ds.Tables("da_tax_mst")) Is Nothing) Then
                MyBase.Tables.Add(New da_tax_mstDataTable(ds.Tables("da_tax_mst")))
            End If
            If (Not (ds.Tables("da_type_mst")) Is Nothing) Then
                MyBase.Tables.Add(New da_type_mstDataTable(ds.Tables("da_type_mst")))
            End If
            If (Not (ds.Tables("durable_goods_mst")) Is Nothing) Then
                MyBase.Tables.Add(New durable_goods_mstDataTable(ds.Tables("durable_goods_mst")))
            End If
            If (Not (ds.Tables("emergency_in_mst")) Is Nothing) Then
                MyBase.Tables.Add(New emergency_in_mstDataTable(ds.Tables("emergency_in_mst")))
            End If
            If (Not (ds.Tables("era_mst")) Is Nothing) Then
                MyBase.Tables.Add(New era_mstDataTable(ds.Tables("era_mst")))
            End If
            If (Not (ds.Tables("hc_type_mst")) Is Nothing) Then
                MyBase.Tables.Add(New hc_type_mstDataTable(ds.Tables("hc_type_mst")))
            End If
            If (Not (ds.Tables("hh_item_mst")) Is Nothing) Then
                MyBase.Tables.Add(New hh_item_mstDataTable(ds.Tables("hh_item_mst")))
            End If
            If (Not (ds.Tables("house_inv_mst")) Is Nothing) Then
                MyBase.Tables.Add(New house_inv_mstDataTable(ds.Tables("house_inv_mst")))
            End If
            If (Not (ds.Tables("house_rep_mst")) Is Nothing) Then
                MyBase.Tables.Add(New house_rep_mstDataTable(ds.Tables("house_rep_mst")))
            End If
            If (Not (ds.Tables("if_sel_mst")) Is Nothing) Then
                MyBase.Tables.Add(New if_sel_mstDataTable(ds.Tables("if_sel_mst")))
            End If
            If (Not (ds.Tables("leisure_mst")) Is Nothing) Then
                MyBase.Tables.Add(New leisure_mstDataTable(ds.Tables("leisure_mst")))
            End If
            If (Not (ds.Tables("li_company_mst")) Is Nothing) Then
                MyBase.Tables.Add(New li_company_mstDataTable(ds.Tables("li_company_mst")))
            End If
            If (Not (ds.Tables("li_tax_mst")) Is Nothing) Then
                MyBase.Tables.Add(New li_tax_mstDataTable(ds.Tables("li_tax_mst")))
            End If
            If (Not (ds.Tables("li_type_mst")) Is Nothing) Then
                MyBase.Tables.Add(New li_type_mstDataTable(ds.Tables("li_type_mst")))
            End If
            If (Not (ds.Tables("loan_mst")) Is Nothing) Then
                MyBase.Tables.Add(New loan_mstDataTable(ds.Tables("loan_mst")))
            End If
            If (Not (ds.Tables("re_interd_mst")) Is Nothing) Then
                MyBase.Tables.Add(New re_interd_mstDataTable(ds.Tables("re_interd_mst")))
            End If
            If (Not (ds.Tables("repayment_mst")) Is Nothing) Then
                MyBase.Tables.Add(New repayment_mstDataTable(ds.Tables("repayment_mst")))
            End If
            If (Not (ds.Tables("setting_mst")) Is Nothing) Then
                MyBase.Tables.Add(New setting_mstDataTable(ds.Tables("setting_mst")))
            End If
            If (Not (ds.Tables("tmp_income_mst")) Is Nothing) Then
                MyBase.Tables.Add(New tmp_income_mstDataTable(ds.Tables("tmp_income_mst")))
            End If
            If (Not (ds.Tables("user_type_mst")) Is Nothing) Then
                MyBase.Tables.Add(New user_type_mstDataTable(ds.Tables("user_type_mst")))
            End If
            If (Not (ds.Tables("move_num_mst")) Is Nothing) Then
                MyBase.Tables.Add(New move_num_mstDataTable(ds.Tables("move_num_mst")))
            End If
            If (Not (ds.Tables("da_company_mst")) Is Nothing) Then
                MyBase.Tables.Add(New da_company_mstDataTable(ds.Tables("da_company_mst")))
            End If
            If (Not (ds.Tables("child_mar_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New child_mar_tblDataTable(ds.Tables("child_mar_tbl")))
            End If
            If (Not (ds.Tables("eme_damage_ins_tbls")) Is Nothing) Then
                MyBase.Tables.Add(New eme_damage_ins_tblsDataTable(ds.Tables("eme_damage_ins_tbls")))
            End If
            If (Not (ds.Tables("eme_fut_inc_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_fut_inc_tblDataTable(ds.Tables("eme_fut_inc_tbl")))
            End If
            If (Not (ds.Tables("eme_life_ins_tbls")) Is Nothing) Then
                MyBase.Tables.Add(New eme_life_ins_tblsDataTable(ds.Tables("eme_life_ins_tbls")))
            End If
            If (Not (ds.Tables("future_inc_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New future_inc_tblDataTable(ds.Tables("future_inc_tbl")))
            End If
            If (Not (ds.Tables("future_pay_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New future_pay_tblDataTable(ds.Tables("future_pay_tbl")))
            End If
            If (Not (ds.Tables("payment_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New payment_tblDataTable(ds.Tables("payment_tbl")))
            End If
            If (Not (ds.Tables("real_estate_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New real_estate_tblDataTable(ds.Tables("real_estate_tbl")))
            End If
            If (Not (ds.Tables("second_life_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New second_life_tblDataTable(ds.Tables("second_life_tbl")))
            End If
            If (Not (ds.Tables("transfer_fund_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New transfer_fund_tblDataTable(ds.Tables("transfer_fund_tbl")))
            End If
            If (Not (ds.Tables("user_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New user_tblDataTable(ds.Tables("user_tbl")))
            End If
            If (Not (ds.Tables("all_income_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New all_income_tblDataTable(ds.Tables("all_income_tbl")))
            End If
            If (Not (ds.Tables("oth_income_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New oth_income_tblDataTable(ds.Tables("oth_income_tbl")))
            End If
            If (Not (ds.Tables("tmp_imcome_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New tmp_imcome_tblDataTable(ds.Tables("tmp_imcome_tbl")))
            End If
            If (Not (ds.Tables("re_interd_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New re_interd_tblDataTable(ds.Tables("re_interd_tbl")))
            End If
            If (Not (ds.Tables("eme_chi_mar_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_mar_tblDataTable(ds.Tables("eme_chi_mar_tbl")))
            End If
            If (Not (ds.Tables("eme_hou_yc_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_hou_yc_tblDataTable(ds.Tables("eme_hou_yc_tbl")))
            End If
            If (Not (ds.Tables("eme_second_life_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_second_life_tblDataTable(ds.Tables("eme_second_life_tbl")))
            End If
            If (Not (ds.Tables("fam_stru_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New fam_stru_tblDataTable(ds.Tables("fam_stru_tbl")))
            End If
            If (Not (ds.Tables("hou_yc_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New hou_yc_tblDataTable(ds.Tables("hou_yc_tbl")))
            End If
            If (Not (ds.Tables("family_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New family_tblDataTable(ds.Tables("family_tbl")))
            End If
            If (Not (ds.Tables("eme_chi_mar_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_mar_tbl1DataTable(ds.Tables("eme_chi_mar_tbl1")))
            End If
            If (Not (ds.Tables("eme_chi_mar_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_mar_tbl2DataTable(ds.Tables("eme_chi_mar_tbl2")))
            End If
            If (Not (ds.Tables("eme_chi_mar_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_mar_tbl3DataTable(ds.Tables("eme_chi_mar_tbl3")))
            End If
            If (Not (ds.Tables("eme_house_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_house_tblDataTable(ds.Tables("eme_house_tbl")))
            End If
            If (Not (ds.Tables("eme_house_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_house_tbl1DataTable(ds.Tables("eme_house_tbl1")))
            End If
            If (Not (ds.Tables("eme_house_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_house_tbl2DataTable(ds.Tables("eme_house_tbl2")))
            End If
            If (Not (ds.Tables("eme_house_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_house_tbl3DataTable(ds.Tables("eme_house_tbl3")))
            End If
            If (Not (ds.Tables("eme_second_life_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_second_life_tbl1DataTable(ds.Tables("eme_second_life_tbl1")))
            End If
            If (Not (ds.Tables("eme_second_life_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_second_life_tbl2DataTable(ds.Tables("eme_second_life_tbl2")))
            End If
            If (Not (ds.Tables("eme_second_life_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_second_life_tbl3DataTable(ds.Tables("eme_second_life_tbl3")))
            End If
            If (Not (ds.Tables("arrd_found_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New arrd_found_tblDataTable(ds.Tables("arrd_found_tbl")))
            End If
            If (Not (ds.Tables("arrd_found_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New arrd_found_tbl1DataTable(ds.Tables("arrd_found_tbl1")))
            End If
            If (Not (ds.Tables("arrd_found_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New arrd_found_tbl2DataTable(ds.Tables("arrd_found_tbl2")))
            End If
            If (Not (ds.Tables("arrd_found_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New arrd_found_tbl3DataTable(ds.Tables("arrd_found_tbl3")))
            End If
            If (Not (ds.Tables("change1_mst")) Is Nothing) Then
                MyBase.Tables.Add(New change1_mstDataTable(ds.Tables("change1_mst")))
            End If
            If (Not (ds.Tables("increase_budget_ain_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New increase_budget_ain_tblDataTable(ds.Tables("increase_budget_ain_tbl")))
            End If
            If (Not (ds.Tables("all_incomeyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New all_incomeyear_tblDataTable(ds.Tables("all_incomeyear_tbl")))
            End If
            If (Not (ds.Tables("oth_incomeyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New oth_incomeyear_tblDataTable(ds.Tables("oth_incomeyear_tbl")))
            End If
            If (Not (ds.Tables("tmp_imcomeyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New tmp_imcomeyear_tblDataTable(ds.Tables("tmp_imcomeyear_tbl")))
            End If
            If (Not (ds.Tables("ano_imcomeyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ano_imcomeyear_tblDataTable(ds.Tables("ano_imcomeyear_tbl")))
            End If
            If (Not (ds.Tables("soc_insyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New soc_insyear_tblDataTable(ds.Tables("soc_insyear_tbl")))
            End If
            If (Not (ds.Tables("taxyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New taxyear_tblDataTable(ds.Tables("taxyear_tbl")))
            End If
            If (Not (ds.Tables("paymentyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New paymentyear_tblDataTable(ds.Tables("paymentyear_tbl")))
            End If
            If (Not (ds.Tables("loanyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New loanyear_tblDataTable(ds.Tables("loanyear_tbl")))
            End If
            If (Not (ds.Tables("life_insyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New life_insyear_tblDataTable(ds.Tables("life_insyear_tbl")))
            End If
            If (Not (ds.Tables("damage_insyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New damage_insyear_tblDataTable(ds.Tables("damage_insyear_tbl")))
            End If
            If (Not (ds.Tables("durable_goodsyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New durable_goodsyear_tblDataTable(ds.Tables("durable_goodsyear_tbl")))
            End If
            If (Not (ds.Tables("leisureyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New leisureyear_tblDataTable(ds.Tables("leisureyear_tbl")))
            End If
            If (Not (ds.Tables("second_lifyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New second_lifyear_tblDataTable(ds.Tables("second_lifyear_tbl")))
            End If
            If (Not (ds.Tables("child_maryear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New child_maryear_tblDataTable(ds.Tables("child_maryear_tbl")))
            End If
            If (Not (ds.Tables("houseyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New houseyear_tblDataTable(ds.Tables("houseyear_tbl")))
            End If
            If (Not (ds.Tables("surpen_faiyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New surpen_faiyear_tblDataTable(ds.Tables("surpen_faiyear_tbl")))
            End If
            If (Not (ds.Tables("child_eduyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New child_eduyear_tblDataTable(ds.Tables("child_eduyear_tbl")))
            End If
            If (Not (ds.Tables("re_interdyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New re_interdyear_tblDataTable(ds.Tables("re_interdyear_tbl")))
            End If
            If (Not (ds.Tables("disurv_mst")) Is Nothing) Then
                MyBase.Tables.Add(New disurv_mstDataTable(ds.Tables("disurv_mst")))
            End If
            If (Not (ds.Tables("surpen_fai_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New surpen_fai_tblDataTable(ds.Tables("surpen_fai_tbl")))
            End If
            If (Not (ds.Tables("edu_mst")) Is Nothing) Then
                MyBase.Tables.Add(New edu_mstDataTable(ds.Tables("edu_mst")))
            End If
            If (Not (ds.Tables("eme_durable_goodsyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_durable_goodsyear_tblDataTable(ds.Tables("eme_durable_goodsyear_tbl")))
            End If
            If (Not (ds.Tables("eme_leisureyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_leisureyear_tblDataTable(ds.Tables("eme_leisureyear_tbl")))
            End If
            If (Not (ds.Tables("eme_second_lifeyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_second_lifeyear_tblDataTable(ds.Tables("eme_second_lifeyear_tbl")))
            End If
            If (Not (ds.Tables("eme_child_maryear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_child_maryear_tblDataTable(ds.Tables("eme_child_maryear_tbl")))
            End If
            If (Not (ds.Tables("arrd_found_dyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New arrd_found_dyear_tblDataTable(ds.Tables("arrd_found_dyear_tbl")))
            End If
            If (Not (ds.Tables("child_edu_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tblDataTable(ds.Tables("child_edu_tbl")))
            End If
            If (Not (ds.Tables("child_edu_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl1DataTable(ds.Tables("child_edu_tbl1")))
            End If
            If (Not (ds.Tables("increase_budget_in_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New increase_budget_in_tblDataTable(ds.Tables("increase_budget_in_tbl")))
            End If
            If (Not (ds.Tables("increase_budget_pay_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New increase_budget_pay_tblDataTable(ds.Tables("increase_budget_pay_tbl")))
            End If
            If (Not (ds.Tables("bus_bene_dyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New bus_bene_dyear_tblDataTable(ds.Tables("bus_bene_dyear_tbl")))
            End If
            If (Not (ds.Tables("bus_bene_cyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New bus_bene_cyear_tblDataTable(ds.Tables("bus_bene_cyear_tbl")))
            End If
            If (Not (ds.Tables("eme_houseyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_houseyear_tblDataTable(ds.Tables("eme_houseyear_tbl")))
            End If
            If (Not (ds.Tables("pension_cal_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New pension_cal_tblDataTable(ds.Tables("pension_cal_tbl")))
            End If
            If (Not (ds.Tables("earnings_rate_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New earnings_rate_tblDataTable(ds.Tables("earnings_rate_tbl")))
            End If
            If (Not (ds.Tables("increase_budget_dep_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New increase_budget_dep_tblDataTable(ds.Tables("increase_budget_dep_tbl")))
            End If
            If (Not (ds.Tables("eme_ano_incomeyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_ano_incomeyear_tblDataTable(ds.Tables("eme_ano_incomeyear_tbl")))
            End If
            If (Not (ds.Tables("eme_re_interdyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_re_interdyear_tblDataTable(ds.Tables("eme_re_interdyear_tbl")))
            End If
            If (Not (ds.Tables("eme_soc_ins_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_soc_ins_tblDataTable(ds.Tables("eme_soc_ins_tbl")))
            End If
            If (Not (ds.Tables("eme_soc_insyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_soc_insyear_tblDataTable(ds.Tables("eme_soc_insyear_tbl")))
            End If
            If (Not (ds.Tables("eme_tax_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_tax_tblDataTable(ds.Tables("eme_tax_tbl")))
            End If
            If (Not (ds.Tables("eme_taxyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_taxyear_tblDataTable(ds.Tables("eme_taxyear_tbl")))
            End If
            If (Not (ds.Tables("arrd_found_c1year_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New arrd_found_c1year_tblDataTable(ds.Tables("arrd_found_c1year_tbl")))
            End If
            If (Not (ds.Tables("arrd_found_c2year_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New arrd_found_c2year_tblDataTable(ds.Tables("arrd_found_c2year_tbl")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tblDataTable(ds.Tables("eme_chi_edu_tbl")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl1_1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl1_1DataTable(ds.Tables("eme_chi_edu_tbl1_1")))
            End If
            If (Not (ds.Tables("child_edu_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl2DataTable(ds.Tables("child_edu_tbl2")))
            End If
            If (Not (ds.Tables("child_edu_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl3DataTable(ds.Tables("child_edu_tbl3")))
            End If
            If (Not (ds.Tables("child_edu_tbl4")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl4DataTable(ds.Tables("child_edu_tbl4")))
            End If
            If (Not (ds.Tables("child_edu_tbl5")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl5DataTable(ds.Tables("child_edu_tbl5")))
            End If
            If (Not (ds.Tables("child_edu_tbl6")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl6DataTable(ds.Tables("child_edu_tbl6")))
            End If
            If (Not (ds.Tables("child_edu_tbl7")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl7DataTable(ds.Tables("child_edu_tbl7")))
            End If
            If (Not (ds.Tables("child_edu_tbl8")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl8DataTable(ds.Tables("child_edu_tbl8")))
            End If
            If (Not (ds.Tables("eme_child_eduyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_child_eduyear_tblDataTable(ds.Tables("eme_child_eduyear_tbl")))
            End If
            If (Not (ds.Tables("eme_loanyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_loanyear_tblDataTable(ds.Tables("eme_loanyear_tbl")))
            End If
            If (Not (ds.Tables("eme_life_insyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_life_insyear_tblDataTable(ds.Tables("eme_life_insyear_tbl")))
            End If
            If (Not (ds.Tables("eme_damage_insyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_damage_insyear_tblDataTable(ds.Tables("eme_damage_insyear_tbl")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl1_2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl1_2DataTable(ds.Tables("eme_chi_edu_tbl1_2")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl1_3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl1_3DataTable(ds.Tables("eme_chi_edu_tbl1_3")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl1_4")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl1_4DataTable(ds.Tables("eme_chi_edu_tbl1_4")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl1_5")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl1_5DataTable(ds.Tables("eme_chi_edu_tbl1_5")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl1_6")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl1_6DataTable(ds.Tables("eme_chi_edu_tbl1_6")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl1_7")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl1_7DataTable(ds.Tables("eme_chi_edu_tbl1_7")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl1_8")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl1_8DataTable(ds.Tables("eme_chi_edu_tbl1_8")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl2_1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl2_1DataTable(ds.Tables("eme_chi_edu_tbl2_1")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl2_2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl2_2DataTable(ds.Tables("eme_chi_edu_tbl2_2")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl2_3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl2_3DataTable(ds.Tables("eme_chi_edu_tbl2_3")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl2_4")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl2_4DataTable(ds.Tables("eme_chi_edu_tbl2_4")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl2_5")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl2_5DataTable(ds.Tables("eme_chi_edu_tbl2_5")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl2_6")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl2_6DataTable(ds.Tables("eme_chi_edu_tbl2_6")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl2_7")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl2_7DataTable(ds.Tables("eme_chi_edu_tbl2_7")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl2_8")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl2_8DataTable(ds.Tables("eme_chi_edu_tbl2_8")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl3_1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl3_1DataTable(ds.Tables("eme_chi_edu_tbl3_1")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl3_2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl3_2DataTable(ds.Tables("eme_chi_edu_tbl3_2")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl3_3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl3_3DataTable(ds.Tables("eme_chi_edu_tbl3_3")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl3_4")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl3_4DataTable(ds.Tables("eme_chi_edu_tbl3_4")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl3_5")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl3_5DataTable(ds.Tables("eme_chi_edu_tbl3_5")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl3_6")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl3_6DataTable(ds.Tables("eme_chi_edu_tbl3_6")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl3_7")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl3_7DataTable(ds.Tables("eme_chi_edu_tbl3_7")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl3_8")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl3_8DataTable(ds.Tables("eme_chi_edu_tbl3_8")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl4_1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl4_1DataTable(ds.Tables("eme_chi_edu_tbl4_1")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl4_2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl4_2DataTable(ds.Tables("eme_chi_edu_tbl4_2")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl4_3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl4_3DataTable(ds.Tables("eme_chi_edu_tbl4_3")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl4_4")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl4_4DataTable(ds.Tables("eme_chi_edu_tbl4_4")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl4_5")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl4_5DataTable(ds.Tables("eme_chi_edu_tbl4_5")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl4_6")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl4_6DataTable(ds.Tables("eme_chi_edu_tbl4_6")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl4_7")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl4_7DataTable(ds.Tables("eme_chi_edu_tbl4_7")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl4_8")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl4_8DataTable(ds.Tables("eme_chi_edu_tbl4_8")))
            End If
            If (Not (ds.Tables("fin_asset_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New fin_asset_tblDataTable(ds.Tables("fin_asset_tbl")))
            End If
            If (Not (ds.Tables("damage_ins_tbls")) Is Nothing) Then
                MyBase.Tables.Add(New damage_ins_tblsDataTable(ds.Tables("damage_ins_tbls")))
            End If
            If (Not (ds.Tables("life_ins_tbls")) Is Nothing) Then
                MyBase.Tables.Add(New life_ins_tblsDataTable(ds.Tables("life_ins_tbls")))
            End If
            If (Not (ds.Tables("loan_tbls")) Is Nothing) Then
                MyBase.Tables.Add(New loan_tblsDataTable(ds.Tables("loan_tbls")))
            End If
            If (Not (ds.Tables("yesno_mst")) Is Nothing) Then
                MyBase.Tables.Add(New yesno_mstDataTable(ds.Tables("yesno_mst")))
            End If
            If (Not (ds.Tables("yesno_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New yesno_mst1DataTable(ds.Tables("yesno_mst1")))
            End If
            If (Not (ds.Tables("surpen_fai_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New surpen_fai_tbl1DataTable(ds.Tables("surpen_fai_tbl1")))
            End If
            If (Not (ds.Tables("repayment_mst1")) Is Nothing) Then
                MyBase.Tables.Add(New repayment_mst1DataTable(ds.Tables("repayment_mst1")))
            End If
            If (Not (ds.Tables("eme_loan_tbls")) Is Nothing) Then
                MyBase.Tables.Add(New eme_loan_tblsDataTable(ds.Tables("eme_loan_tbls")))
            End If
            If (Not (ds.Tables("durable_goods_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New durable_goods_tblDataTable(ds.Tables("durable_goods_tbl")))
            End If
            If (Not (ds.Tables("leisure_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New leisure_tblDataTable(ds.Tables("leisure_tbl")))
            End If
            If (Not (ds.Tables("eme_dura_goods_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_dura_goods_tblDataTable(ds.Tables("eme_dura_goods_tbl")))
            End If
            If (Not (ds.Tables("eme_dura_goods_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_dura_goods_tbl1DataTable(ds.Tables("eme_dura_goods_tbl1")))
            End If
            If (Not (ds.Tables("eme_dura_goods_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_dura_goods_tbl2DataTable(ds.Tables("eme_dura_goods_tbl2")))
            End If
            If (Not (ds.Tables("eme_dura_goods_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_dura_goods_tbl3DataTable(ds.Tables("eme_dura_goods_tbl3")))
            End If
            If (Not (ds.Tables("eme_leisure_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_leisure_tblDataTable(ds.Tables("eme_leisure_tbl")))
            End If
            If (Not (ds.Tables("eme_leisure_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_leisure_tbl1DataTable(ds.Tables("eme_leisure_tbl1")))
            End If
            If (Not (ds.Tables("eme_leisure_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New eme_leisure_tbl2DataTable(ds.Tables("eme_leisure_tbl2")))
            End If
            If (Not (ds.Tables("eme_leisure_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New eme_leisure_tbl3DataTable(ds.Tables("eme_leisure_tbl3")))
            End If
            If (Not (ds.Tables("eme_re_interd_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_re_interd_tblDataTable(ds.Tables("eme_re_interd_tbl")))
            End If
            If (Not (ds.Tables("eme_ano_income_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_ano_income_tblDataTable(ds.Tables("eme_ano_income_tbl")))
            End If
            If (Not (ds.Tables("eme_tmp_income_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_tmp_income_tblDataTable(ds.Tables("eme_tmp_income_tbl")))
            End If
            If (Not (ds.Tables("eme_ano_incomeyear_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_ano_incomeyear_tbl1DataTable(ds.Tables("eme_ano_incomeyear_tbl1")))
            End If
            If (Not (ds.Tables("eme_re_interdyear_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_re_interdyear_tbl1DataTable(ds.Tables("eme_re_interdyear_tbl1")))
            End If
            If (Not (ds.Tables("eme_tmp_incomeyear_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New eme_tmp_incomeyear_tbl1DataTable(ds.Tables("eme_tmp_incomeyear_tbl1")))
            End If
            If (Not (ds.Tables("bus_bene_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New bus_bene_tblDataTable(ds.Tables("bus_bene_tbl")))
            End If
            If (Not (ds.Tables("bus_bene_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New bus_bene_tbl1DataTable(ds.Tables("bus_bene_tbl1")))
            End If
            If (Not (ds.Tables("ano_imcome_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New ano_imcome_tblDataTable(ds.Tables("ano_imcome_tbl")))
            End If
            If (Not (ds.Tables("soc_ins_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New soc_ins_tblDataTable(ds.Tables("soc_ins_tbl")))
            End If
            If (Not (ds.Tables("tax_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New tax_tblDataTable(ds.Tables("tax_tbl")))
            End If
            If (Not (ds.Tables("emergency_pat_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New emergency_pat_tblDataTable(ds.Tables("emergency_pat_tbl")))
            End If
            If (Not (ds.Tables("emergency_pat_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New emergency_pat_tbl1DataTable(ds.Tables("emergency_pat_tbl1")))
            End If
            If (Not (ds.Tables("emergency_pat_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New emergency_pat_tbl2DataTable(ds.Tables("emergency_pat_tbl2")))
            End If
            If (Not (ds.Tables("emergency_pat_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New emergency_pat_tbl3DataTable(ds.Tables("emergency_pat_tbl3")))
            End If
            If (Not (ds.Tables("from_to_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New from_to_tblDataTable(ds.Tables("from_to_tbl")))
            End If
            If (Not (ds.Tables("fam_pat_tbl_f1")) Is Nothing) Then
                MyBase.Tables.Add(New fam_pat_tbl_f1DataTable(ds.Tables("fam_pat_tbl_f1")))
            End If
            If (Not (ds.Tables("fin_assetyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New fin_assetyear_tblDataTable(ds.Tables("fin_assetyear_tbl")))
            End If
            If (Not (ds.Tables("user_hist_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New user_hist_tblDataTable(ds.Tables("user_hist_tbl")))
            End If
            If (Not (ds.Tables("fam_pat_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New fam_pat_tbl1DataTable(ds.Tables("fam_pat_tbl1")))
            End If
            If (Not (ds.Tables("fam_pat_tbl2")) Is Nothing) Then
                MyBase.Tables.Add(New fam_pat_tbl2DataTable(ds.Tables("fam_pat_tbl2")))
            End If
            If (Not (ds.Tables("fam_pat_tbl3")) Is Nothing) Then
                MyBase.Tables.Add(New fam_pat_tbl3DataTable(ds.Tables("fam_pat_tbl3")))
            End If
            If (Not (ds.Tables("fam_pat_tbl4")) Is Nothing) Then
                MyBase.Tables.Add(New fam_pat_tbl4DataTable(ds.Tables("fam_pat_tbl4")))
            End If
            If (Not (ds.Tables("fam_pat_tbl5")) Is Nothing) Then
                MyBase.Tables.Add(New fam_pat_tbl5DataTable(ds.Tables("fam_pat_tbl5")))
            End If
            If (Not (ds.Tables("fam_pat_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New fam_pat_tblDataTable(ds.Tables("fam_pat_tbl")))
            End If
            If (Not (ds.Tables("house_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New house_tblDataTable(ds.Tables("house_tbl")))
            End If
            If (Not (ds.Tables("ano_income_mst")) Is Nothing) Then
                MyBase.Tables.Add(New ano_income_mstDataTable(ds.Tables("ano_income_mst")))
            End If
            If (Not (ds.Tables("child_edu_tbl_upval")) Is Nothing) Then
                MyBase.Tables.Add(New child_edu_tbl_upvalDataTable(ds.Tables("child_edu_tbl_upval")))
            End If
            If (Not (ds.Tables("eme_chi_edu_tbl_upval")) Is Nothing) Then
                MyBase.Tables.Add(New eme_chi_edu_tbl_upvalDataTable(ds.Tables("eme_chi_edu_tbl_upval")))
            End If
            If (Not (ds.Tables("eme_tmp_incomeyear_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_tmp_incomeyear_tblDataTable(ds.Tables("eme_tmp_incomeyear_tbl")))
            End If
            If (Not (ds.Tables("fam_stru_tbl_chi")) Is Nothing) Then
                MyBase.Tables.Add(New fam_stru_tbl_chiDataTable(ds.Tables("fam_stru_tbl_chi")))
            End If
            If (Not (ds.Tables("fin_asset_tbl1")) Is Nothing) Then
                MyBase.Tables.Add(New fin_asset_tbl1DataTable(ds.Tables("fin_asset_tbl1")))
            End If
            If (Not (ds.Tables("damage_ins_tblss")) Is Nothing) Then
                MyBase.Tables.Add(New damage_ins_tblssDataTable(ds.Tables("damage_ins_tblss")))
            End If
            If (Not (ds.Tables("life_ins_tblss")) Is Nothing) Then
                MyBase.Tables.Add(New life_ins_tblssDataTable(ds.Tables("life_ins_tblss")))
            End If
            If (Not (ds.Tables("loan_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New loan_tblDataTable(ds.Tables("loan_tbl")))
            End If
            If (Not (ds.Tables("eme_damage_ins_tblss")) Is Nothing) Then
                MyBase.Tables.Add(New eme_damage_ins_tblssDataTable(ds.Tables("eme_damage_ins_tblss")))
            End If
            If (Not (ds.Tables("eme_life_ins_tblss")) Is Nothing) Then
                MyBase.Tables.Add(New eme_life_ins_tblssDataTable(ds.Tables("eme_life_ins_tblss")))
            End If
            If (Not (ds.Tables("eme_loan_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_loan_tblDataTable(ds.Tables("eme_loan_tbl")))
            End If
            If (Not (ds.Tables("damage_ins_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New damage_ins_tblDataTable(ds.Tables("damage_ins_tbl")))
            End If
            If (Not (ds.Tables("life_ins_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New life_ins_tblDataTable(ds.Tables("life_ins_tbl")))
            End If
            If (Not (ds.Tables("eme_damage_ins_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_damage_ins_tblDataTable(ds.Tables("eme_damage_ins_tbl")))
            End If
            If (Not (ds.Tables("eme_life_ins_tbl")) Is Nothing) Then
                MyBase.Tables.Add(New eme_life_ins_tblDataTable(ds.Tables("eme_life_ins_tbl")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
