Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablerelation_mst = CType(MyBase.Tables("relation_mst"),relation_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerelation_mst) Is Nothing) Then
                Me.tablerelation_mst.InitVars
            End If
        End If
        Me.tablesex_mst = CType(MyBase.Tables("sex_mst"),sex_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesex_mst) Is Nothing) Then
                Me.tablesex_mst.InitVars
            End If
        End If
        Me.tableasset_mst = CType(MyBase.Tables("asset_mst"),asset_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableasset_mst) Is Nothing) Then
                Me.tableasset_mst.InitVars
            End If
        End If
        Me.tablebuild_type_mst1 = CType(MyBase.Tables("build_type_mst1"),build_type_mst1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablebuild_type_mst1) Is Nothing) Then
                Me.tablebuild_type_mst1.InitVars
            End If
        End If
        Me.tablebuild_type_mst2 = CType(MyBase.Tables("build_type_mst2"),build_type_mst2DataTable)
        If (initTable = True) Then
            If (Not (Me.tablebuild_type_mst2) Is Nothing) Then
                Me.tablebuild_type_mst2.InitVars
            End If
        End If
        Me.tableda_tax_mst = CType(MyBase.Tables("da_tax_mst"),da_tax_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableda_tax_mst) Is Nothing) Then
                Me.tableda_tax_mst.InitVars
            End If
        End If
        Me.tableda_type_mst = CType(MyBase.Tables("da_type_mst"),da_type_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableda_type_mst) Is Nothing) Then
                Me.tableda_type_mst.InitVars
            End If
        End If
        Me.tabledurable_goods_mst = CType(MyBase.Tables("durable_goods_mst"),durable_goods_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledurable_goods_mst) Is Nothing) Then
                Me.tabledurable_goods_mst.InitVars
            End If
        End If
        Me.tableemergency_in_mst = CType(MyBase.Tables("emergency_in_mst"),emergency_in_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableemergency_in_mst) Is Nothing) Then
                Me.tableemergency_in_mst.InitVars
            End If
        End If
        Me.tableera_mst = CType(MyBase.Tables("era_mst"),era_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableera_mst) Is Nothing) Then
                Me.tableera_mst.InitVars
            End If
        End If
        Me.tablehc_type_mst = CType(MyBase.Tables("hc_type_mst"),hc_type_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablehc_type_mst) Is Nothing) Then
                Me.tablehc_type_mst.InitVars
            End If
        End If
        Me.tablehh_item_mst = CType(MyBase.Tables("hh_item_mst"),hh_item_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablehh_item_mst) Is Nothing) Then
                Me.tablehh_item_mst.InitVars
            End If
        End If
        Me.tablehouse_inv_mst = CType(MyBase.Tables("house_inv_mst"),house_inv_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablehouse_inv_mst) Is Nothing) Then
                Me.tablehouse_inv_mst.InitVars
            End If
        End If
        Me.tablehouse_rep_mst = CType(MyBase.Tables("house_rep_mst"),house_rep_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablehouse_rep_mst) Is Nothing) Then
                Me.tablehouse_rep_mst.InitVars
            End If
        End If
        Me.tableif_sel_mst = CType(MyBase.Tables("if_sel_mst"),if_sel_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableif_sel_mst) Is Nothing) Then
                Me.tableif_sel_mst.InitVars
            End If
        End If
        Me.tableleisure_mst = CType(MyBase.Tables("leisure_mst"),leisure_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableleisure_mst) Is Nothing) Then
                Me.tableleisure_mst.InitVars
            End If
        End If
        Me.tableli_company_mst = CType(MyBase.Tables("li_company_mst"),li_company_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableli_company_mst) Is Nothing) Then
                Me.tableli_company_mst.InitVars
            End If
        End If
        Me.tableli_tax_mst = CType(MyBase.Tables("li_tax_mst"),li_tax_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableli_tax_mst) Is Nothing) Then
                Me.tableli_tax_mst.InitVars
            End If
        End If
        Me.tableli_type_mst = CType(MyBase.Tables("li_type_mst"),li_type_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableli_type_mst) Is Nothing) Then
                Me.tableli_type_mst.InitVars
            End If
        End If
        Me.tableloan_mst = CType(MyBase.Tables("loan_mst"),loan_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableloan_mst) Is Nothing) Then
                Me.tableloan_mst.InitVars
            End If
        End If
        Me.tablere_interd_mst = CType(MyBase.Tables("re_interd_mst"),re_interd_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablere_interd_mst) Is Nothing) Then
                Me.tablere_interd_mst.InitVars
            End If
        End If
        Me.tablerepayment_mst = CType(MyBase.Tables("repayment_mst"),repayment_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablerepayment_mst) Is Nothing) Then
                Me.tablerepayment_mst.InitVars
            End If
        End If
        Me.tablesetting_mst = CType(MyBase.Tables("setting_mst"),setting_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesetting_mst) Is Nothing) Then
                Me.tablesetting_mst.InitVars
            End If
        End If
        Me.tabletmp_income_mst = CType(MyBase.Tables("tmp_income_mst"),tmp_income_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletmp_income_mst) Is Nothing) Then
                Me.tabletmp_income_mst.InitVars
            End If
        End If
        Me.tableuser_type_mst = CType(MyBase.Tables("user_type_mst"),user_type_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableuser_type_mst) Is Nothing) Then
                Me.tableuser_type_mst.InitVars
            End If
        End If
        Me.tablemove_num_mst = CType(MyBase.Tables("move_num_mst"),move_num_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablemove_num_mst) Is Nothing) Then
                Me.tablemove_num_mst.InitVars
            End If
        End If
        Me.tableda_company_mst = CType(MyBase.Tables("da_company_mst"),da_company_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableda_company_mst) Is Nothing) Then
                Me.tableda_company_mst.InitVars
            End If
        End If
        Me.tablechild_mar_tbl = CType(MyBase.Tables("child_mar_tbl"),child_mar_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_mar_tbl) Is Nothing) Then
                Me.tablechild_mar_tbl.InitVars
            End If
        End If
        Me.tableeme_damage_ins_tbls = CType(MyBase.Tables("eme_damage_ins_tbls"),eme_damage_ins_tblsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_damage_ins_tbls) Is Nothing) Then
                Me.tableeme_damage_ins_tbls.InitVars
            End If
        End If
        Me.tableeme_fut_inc_tbl = CType(MyBase.Tables("eme_fut_inc_tbl"),eme_fut_inc_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_fut_inc_tbl) Is Nothing) Then
                Me.tableeme_fut_inc_tbl.InitVars
            End If
        End If
        Me.tableeme_life_ins_tbls = CType(MyBase.Tables("eme_life_ins_tbls"),eme_life_ins_tblsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_life_ins_tbls) Is Nothing) Then
                Me.tableeme_life_ins_tbls.InitVars
            End If
        End If
        Me.tablefuture_inc_tbl = CType(MyBase.Tables("future_inc_tbl"),future_inc_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefuture_inc_tbl) Is Nothing) Then
                Me.tablefuture_inc_tbl.InitVars
            End If
        End If
        Me.tablefuture_pay_tbl = CType(MyBase.Tables("future_pay_tbl"),future_pay_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefuture_pay_tbl) Is Nothing) Then
                Me.tablefuture_pay_tbl.InitVars
            End If
        End If
        Me.tablepayment_tbl = CType(MyBase.Tables("payment_tbl"),payment_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepayment_tbl) Is Nothing) Then
                Me.tablepayment_tbl.InitVars
            End If
        End If
        Me.tablereal_estate_tbl = CType(MyBase.Tables("real_estate_tbl"),real_estate_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablereal_estate_tbl) Is Nothing) Then
                Me.tablereal_estate_tbl.InitVars
            End If
        End If
        Me.tablesecond_life_tbl = CType(MyBase.Tables("second_life_tbl"),second_life_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesecond_life_tbl) Is Nothing) Then
                Me.tablesecond_life_tbl.InitVars
            End If
        End If
        Me.tabletransfer_fund_tbl = CType(MyBase.Tables("transfer_fund_tbl"),transfer_fund_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletransfer_fund_tbl) Is Nothing) Then
                Me.tabletransfer_fund_tbl.InitVars
            End If
        End If
        Me.tableuser_tbl = CType(MyBase.Tables("user_tbl"),user_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableuser_tbl) Is Nothing) Then
                Me.tableuser_tbl.InitVars
            End If
        End If
        Me.tableall_income_tbl = CType(MyBase.Tables("all_income_tbl"),all_income_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableall_income_tbl) Is Nothing) Then
                Me.tableall_income_tbl.InitVars
            End If
        End If
        Me.tableoth_income_tbl = CType(MyBase.Tables("oth_income_tbl"),oth_income_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableoth_income_tbl) Is Nothing) Then
                Me.tableoth_income_tbl.InitVars
            End If
        End If
        Me.tabletmp_imcome_tbl = CType(MyBase.Tables("tmp_imcome_tbl"),tmp_imcome_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletmp_imcome_tbl) Is Nothing) Then
                Me.tabletmp_imcome_tbl.InitVars
            End If
        End If
        Me.tablere_interd_tbl = CType(MyBase.Tables("re_interd_tbl"),re_interd_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablere_interd_tbl) Is Nothing) Then
                Me.tablere_interd_tbl.InitVars
            End If
        End If
        Me.tableeme_chi_mar_tbl = CType(MyBase.Tables("eme_chi_mar_tbl"),eme_chi_mar_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_mar_tbl) Is Nothing) Then
                Me.tableeme_chi_mar_tbl.InitVars
            End If
        End If
        Me.tableeme_hou_yc_tbl = CType(MyBase.Tables("eme_hou_yc_tbl"),eme_hou_yc_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_hou_yc_tbl) Is Nothing) Then
                Me.tableeme_hou_yc_tbl.InitVars
            End If
        End If
        Me.tableeme_second_life_tbl = CType(MyBase.Tables("eme_second_life_tbl"),eme_second_life_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_second_life_tbl) Is Nothing) Then
                Me.tableeme_second_life_tbl.InitVars
            End If
        End If
        Me.tablefam_stru_tbl = CType(MyBase.Tables("fam_stru_tbl"),fam_stru_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_stru_tbl) Is Nothing) Then
                Me.tablefam_stru_tbl.InitVars
            End If
        End If
        Me.tablehou_yc_tbl = CType(MyBase.Tables("hou_yc_tbl"),hou_yc_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablehou_yc_tbl) Is Nothing) Then
                Me.tablehou_yc_tbl.InitVars
            End If
        End If
        Me.tablefamily_tbl = CType(MyBase.Tables("family_tbl"),family_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefamily_tbl) Is Nothing) Then
                Me.tablefamily_tbl.InitVars
            End If
        End If
        Me.tableeme_chi_mar_tbl1 = CType(MyBase.Tables("eme_chi_mar_tbl1"),eme_chi_mar_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_mar_tbl1) Is Nothing) Then
                Me.tableeme_chi_mar_tbl1.InitVars
            End If
        End If
        Me.tableeme_chi_mar_tbl2 = CType(MyBase.Tables("eme_chi_mar_tbl2"),eme_chi_mar_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_mar_tbl2) Is Nothing) Then
                Me.tableeme_chi_mar_tbl2.InitVars
            End If
        End If
        Me.tableeme_chi_mar_tbl3 = CType(MyBase.Tables("eme_chi_mar_tbl3"),eme_chi_mar_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_mar_tbl3) Is Nothing) Then
                Me.tableeme_chi_mar_tbl3.InitVars
            End If
        End If
        Me.tableeme_house_tbl = CType(MyBase.Tables("eme_house_tbl"),eme_house_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_house_tbl) Is Nothing) Then
                Me.tableeme_house_tbl.InitVars
            End If
        End If
        Me.tableeme_house_tbl1 = CType(MyBase.Tables("eme_house_tbl1"),eme_house_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_house_tbl1) Is Nothing) Then
                Me.tableeme_house_tbl1.InitVars
            End If
        End If
        Me.tableeme_house_tbl2 = CType(MyBase.Tables("eme_house_tbl2"),eme_house_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_house_tbl2) Is Nothing) Then
                Me.tableeme_house_tbl2.InitVars
            End If
        End If
        Me.tableeme_house_tbl3 = CType(MyBase.Tables("eme_house_tbl3"),eme_house_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_house_tbl3) Is Nothing) Then
                Me.tableeme_house_tbl3.InitVars
            End If
        End If
        Me.tableeme_second_life_tbl1 = CType(MyBase.Tables("eme_second_life_tbl1"),eme_second_life_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_second_life_tbl1) Is Nothing) Then
                Me.tableeme_second_life_tbl1.InitVars
            End If
        End If
        Me.tableeme_second_life_tbl2 = CType(MyBase.Tables("eme_second_life_tbl2"),eme_second_life_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_second_life_tbl2) Is Nothing) Then
                Me.tableeme_second_life_tbl2.InitVars
            End If
        End If
        Me.tableeme_second_life_tbl3 = CType(MyBase.Tables("eme_second_life_tbl3"),eme_second_life_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_second_life_tbl3) Is Nothing) Then
                Me.tableeme_second_life_tbl3.InitVars
            End If
        End If
        Me.tablearrd_found_tbl = CType(MyBase.Tables("arrd_found_tbl"),arrd_found_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablearrd_found_tbl) Is Nothing) Then
                Me.tablearrd_found_tbl.InitVars
            End If
        End If
        Me.tablearrd_found_tbl1 = CType(MyBase.Tables("arrd_found_tbl1"),arrd_found_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablearrd_found_tbl1) Is Nothing) Then
                Me.tablearrd_found_tbl1.InitVars
            End If
        End If
        Me.tablearrd_found_tbl2 = CType(MyBase.Tables("arrd_found_tbl2"),arrd_found_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tablearrd_found_tbl2) Is Nothing) Then
                Me.tablearrd_found_tbl2.InitVars
            End If
        End If
        Me.tablearrd_found_tbl3 = CType(MyBase.Tables("arrd_found_tbl3"),arrd_found_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tablearrd_found_tbl3) Is Nothing) Then
                Me.tablearrd_found_tbl3.InitVars
            End If
        End If
        Me.tablechange1_mst = CType(MyBase.Tables("change1_mst"),change1_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tablechange1_mst) Is Nothing) Then
                Me.tablechange1_mst.InitVars
            End If
        End If
        Me.tableincrease_budget_ain_tbl = CType(MyBase.Tables("increase_budget_ain_tbl"),increase_budget_ain_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableincrease_budget_ain_tbl) Is Nothing) Then
                Me.tableincrease_budget_ain_tbl.InitVars
            End If
        End If
        Me.tableall_incomeyear_tbl = CType(MyBase.Tables("all_incomeyear_tbl"),all_incomeyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableall_incomeyear_tbl) Is Nothing) Then
                Me.tableall_incomeyear_tbl.InitVars
            End If
        End If
        Me.tableoth_incomeyear_tbl = CType(MyBase.Tables("oth_incomeyear_tbl"),oth_incomeyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableoth_incomeyear_tbl) Is Nothing) Then
                Me.tableoth_incomeyear_tbl.InitVars
            End If
        End If
        Me.tabletmp_imcomeyear_tbl = CType(MyBase.Tables("tmp_imcomeyear_tbl"),tmp_imcomeyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletmp_imcomeyear_tbl) Is Nothing) Then
                Me.tabletmp_imcomeyear_tbl.InitVars
            End If
        End If
        Me.tableano_imcomeyear_tbl = CType(MyBase.Tables("ano_imcomeyear_tbl"),ano_imcomeyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableano_imcomeyear_tbl) Is Nothing) Then
                Me.tableano_imcomeyear_tbl.InitVars
            End If
        End If
        Me.tablesoc_insyear_tbl = CType(MyBase.Tables("soc_insyear_tbl"),soc_insyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesoc_insyear_tbl) Is Nothing) Then
                Me.tablesoc_insyear_tbl.InitVars
            End If
        End If
        Me.tabletaxyear_tbl = CType(MyBase.Tables("taxyear_tbl"),taxyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletaxyear_tbl) Is Nothing) Then
                Me.tabletaxyear_tbl.InitVars
            End If
        End If
        Me.tablepaymentyear_tbl = CType(MyBase.Tables("paymentyear_tbl"),paymentyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepaymentyear_tbl) Is Nothing) Then
                Me.tablepaymentyear_tbl.InitVars
            End If
        End If
        Me.tableloanyear_tbl = CType(MyBase.Tables("loanyear_tbl"),loanyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableloanyear_tbl) Is Nothing) Then
                Me.tableloanyear_tbl.InitVars
            End If
        End If
        Me.tablelife_insyear_tbl = CType(MyBase.Tables("life_insyear_tbl"),life_insyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelife_insyear_tbl) Is Nothing) Then
                Me.tablelife_insyear_tbl.InitVars
            End If
        End If
        Me.tabledamage_insyear_tbl = CType(MyBase.Tables("damage_insyear_tbl"),damage_insyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledamage_insyear_tbl) Is Nothing) Then
                Me.tabledamage_insyear_tbl.InitVars
            End If
        End If
        Me.tabledurable_goodsyear_tbl = CType(MyBase.Tables("durable_goodsyear_tbl"),durable_goodsyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledurable_goodsyear_tbl) Is Nothing) Then
                Me.tabledurable_goodsyear_tbl.InitVars
            End If
        End If
        Me.tableleisureyear_tbl = CType(MyBase.Tables("leisureyear_tbl"),leisureyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableleisureyear_tbl) Is Nothing) Then
                Me.tableleisureyear_tbl.InitVars
            End If
        End If
        Me.tablesecond_lifyear_tbl = CType(MyBase.Tables("second_lifyear_tbl"),second_lifyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesecond_lifyear_tbl) Is Nothing) Then
                Me.tablesecond_lifyear_tbl.InitVars
            End If
        End If
        Me.tablechild_maryear_tbl = CType(MyBase.Tables("child_maryear_tbl"),child_maryear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_maryear_tbl) Is Nothing) Then
                Me.tablechild_maryear_tbl.InitVars
            End If
        End If
        Me.tablehouseyear_tbl = CType(MyBase.Tables("houseyear_tbl"),houseyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablehouseyear_tbl) Is Nothing) Then
                Me.tablehouseyear_tbl.InitVars
            End If
        End If
        Me.tablesurpen_faiyear_tbl = CType(MyBase.Tables("surpen_faiyear_tbl"),surpen_faiyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesurpen_faiyear_tbl) Is Nothing) Then
                Me.tablesurpen_faiyear_tbl.InitVars
            End If
        End If
        Me.tablechild_eduyear_tbl = CType(MyBase.Tables("child_eduyear_tbl"),child_eduyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_eduyear_tbl) Is Nothing) Then
                Me.tablechild_eduyear_tbl.InitVars
            End If
        End If
        Me.tablere_interdyear_tbl = CType(MyBase.Tables("re_interdyear_tbl"),re_interdyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablere_interdyear_tbl) Is Nothing) Then
                Me.tablere_interdyear_tbl.InitVars
            End If
        End If
        Me.tabledisurv_mst = CType(MyBase.Tables("disurv_mst"),disurv_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledisurv_mst) Is Nothing) Then
                Me.tabledisurv_mst.InitVars
            End If
        End If
        Me.tablesurpen_fai_tbl = CType(MyBase.Tables("surpen_fai_tbl"),surpen_fai_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesurpen_fai_tbl) Is Nothing) Then
                Me.tablesurpen_fai_tbl.InitVars
            End If
        End If
        Me.tableedu_mst = CType(MyBase.Tables("edu_mst"),edu_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableedu_mst) Is Nothing) Then
                Me.tableedu_mst.InitVars
            End If
        End If
        Me.tableeme_durable_goodsyear_tbl = CType(MyBase.Tables("eme_durable_goodsyear_tbl"),eme_durable_goodsyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_durable_goodsyear_tbl) Is Nothing) Then
                Me.tableeme_durable_goodsyear_tbl.InitVars
            End If
        End If
        Me.tableeme_leisureyear_tbl = CType(MyBase.Tables("eme_leisureyear_tbl"),eme_leisureyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_leisureyear_tbl) Is Nothing) Then
                Me.tableeme_leisureyear_tbl.InitVars
            End If
        End If
        Me.tableeme_second_lifeyear_tbl = CType(MyBase.Tables("eme_second_lifeyear_tbl"),eme_second_lifeyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_second_lifeyear_tbl) Is Nothing) Then
                Me.tableeme_second_lifeyear_tbl.InitVars
            End If
        End If
        Me.tableeme_child_maryear_tbl = CType(MyBase.Tables("eme_child_maryear_tbl"),eme_child_maryear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_child_maryear_tbl) Is Nothing) Then
                Me.tableeme_child_maryear_tbl.InitVars
            End If
        End If
        Me.tablearrd_found_dyear_tbl = CType(MyBase.Tables("arrd_found_dyear_tbl"),arrd_found_dyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablearrd_found_dyear_tbl) Is Nothing) Then
                Me.tablearrd_found_dyear_tbl.InitVars
            End If
        End If
        Me.tablechild_edu_tbl = CType(MyBase.Tables("child_edu_tbl"),child_edu_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl) Is Nothing) Then
                Me.tablechild_edu_tbl.InitVars
            End If
        End If
        Me.tablechild_edu_tbl1 = CType(MyBase.Tables("child_edu_tbl1"),child_edu_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl1) Is Nothing) Then
                Me.tablechild_edu_tbl1.InitVars
            End If
        End If
        Me.tableincrease_budget_in_tbl = CType(MyBase.Tables("increase_budget_in_tbl"),increase_budget_in_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableincrease_budget_in_tbl) Is Nothing) Then
                Me.tableincrease_budget_in_tbl.InitVars
            End If
        End If
        Me.tableincrease_budget_pay_tbl = CType(MyBase.Tables("increase_budget_pay_tbl"),increase_budget_pay_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableincrease_budget_pay_tbl) Is Nothing) Then
                Me.tableincrease_budget_pay_tbl.InitVars
            End If
        End If
        Me.tablebus_bene_dyear_tbl = CType(MyBase.Tables("bus_bene_dyear_tbl"),bus_bene_dyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablebus_bene_dyear_tbl) Is Nothing) Then
                Me.tablebus_bene_dyear_tbl.InitVars
            End If
        End If
        Me.tablebus_bene_cyear_tbl = CType(MyBase.Tables("bus_bene_cyear_tbl"),bus_bene_cyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablebus_bene_cyear_tbl) Is Nothing) Then
                Me.tablebus_bene_cyear_tbl.InitVars
            End If
        End If
        Me.tableeme_houseyear_tbl = CType(MyBase.Tables("eme_houseyear_tbl"),eme_houseyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_houseyear_tbl) Is Nothing) Then
                Me.tableeme_houseyear_tbl.InitVars
            End If
        End If
        Me.tablepension_cal_tbl = CType(MyBase.Tables("pension_cal_tbl"),pension_cal_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablepension_cal_tbl) Is Nothing) Then
                Me.tablepension_cal_tbl.InitVars
            End If
        End If
        Me.tableearnings_rate_tbl = CType(MyBase.Tables("earnings_rate_tbl"),earnings_rate_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableearnings_rate_tbl) Is Nothing) Then
                Me.tableearnings_rate_tbl.InitVars
            End If
        End If
        Me.tableincrease_budget_dep_tbl = CType(MyBase.Tables("increase_budget_dep_tbl"),increase_budget_dep_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableincrease_budget_dep_tbl) Is Nothing) Then
                Me.tableincrease_budget_dep_tbl.InitVars
            End If
        End If
        Me.tableeme_ano_incomeyear_tbl = CType(MyBase.Tables("eme_ano_incomeyear_tbl"),eme_ano_incomeyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_ano_incomeyear_tbl) Is Nothing) Then
                Me.tableeme_ano_incomeyear_tbl.InitVars
            End If
        End If
        Me.tableeme_re_interdyear_tbl = CType(MyBase.Tables("eme_re_interdyear_tbl"),eme_re_interdyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_re_interdyear_tbl) Is Nothing) Then
                Me.tableeme_re_interdyear_tbl.InitVars
            End If
        End If
        Me.tableeme_soc_ins_tbl = CType(MyBase.Tables("eme_soc_ins_tbl"),eme_soc_ins_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_soc_ins_tbl) Is Nothing) Then
                Me.tableeme_soc_ins_tbl.InitVars
            End If
        End If
        Me.tableeme_soc_insyear_tbl = CType(MyBase.Tables("eme_soc_insyear_tbl"),eme_soc_insyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_soc_insyear_tbl) Is Nothing) Then
                Me.tableeme_soc_insyear_tbl.InitVars
            End If
        End If
        Me.tableeme_tax_tbl = CType(MyBase.Tables("eme_tax_tbl"),eme_tax_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_tax_tbl) Is Nothing) Then
                Me.tableeme_tax_tbl.InitVars
            End If
        End If
        Me.tableeme_taxyear_tbl = CType(MyBase.Tables("eme_taxyear_tbl"),eme_taxyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_taxyear_tbl) Is Nothing) Then
                Me.tableeme_taxyear_tbl.InitVars
            End If
        End If
        Me.tablearrd_found_c1year_tbl = CType(MyBase.Tables("arrd_found_c1year_tbl"),arrd_found_c1year_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablearrd_found_c1year_tbl) Is Nothing) Then
                Me.tablearrd_found_c1year_tbl.InitVars
            End If
        End If
        Me.tablearrd_found_c2year_tbl = CType(MyBase.Tables("arrd_found_c2year_tbl"),arrd_found_c2year_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablearrd_found_c2year_tbl) Is Nothing) Then
                Me.tablearrd_found_c2year_tbl.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl = CType(MyBase.Tables("eme_chi_edu_tbl"),eme_chi_edu_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl) Is Nothing) Then
                Me.tableeme_chi_edu_tbl.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl1_1 = CType(MyBase.Tables("eme_chi_edu_tbl1_1"),eme_chi_edu_tbl1_1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl1_1) Is Nothing) Then
                Me.tableeme_chi_edu_tbl1_1.InitVars
            End If
        End If
        Me.tablechild_edu_tbl2 = CType(MyBase.Tables("child_edu_tbl2"),child_edu_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl2) Is Nothing) Then
                Me.tablechild_edu_tbl2.InitVars
            End If
        End If
        Me.tablechild_edu_tbl3 = CType(MyBase.Tables("child_edu_tbl3"),child_edu_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl3) Is Nothing) Then
                Me.tablechild_edu_tbl3.InitVars
            End If
        End If
        Me.tablechild_edu_tbl4 = CType(MyBase.Tables("child_edu_tbl4"),child_edu_tbl4DataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl4) Is Nothing) Then
                Me.tablechild_edu_tbl4.InitVars
            End If
        End If
        Me.tablechild_edu_tbl5 = CType(MyBase.Tables("child_edu_tbl5"),child_edu_tbl5DataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl5) Is Nothing) Then
                Me.tablechild_edu_tbl5.InitVars
            End If
        End If
        Me.tablechild_edu_tbl6 = CType(MyBase.Tables("child_edu_tbl6"),child_edu_tbl6DataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl6) Is Nothing) Then
                Me.tablechild_edu_tbl6.InitVars
            End If
        End If
        Me.tablechild_edu_tbl7 = CType(MyBase.Tables("child_edu_tbl7"),child_edu_tbl7DataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl7) Is Nothing) Then
                Me.tablechild_edu_tbl7.InitVars
            End If
        End If
        Me.tablechild_edu_tbl8 = CType(MyBase.Tables("child_edu_tbl8"),child_edu_tbl8DataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl8) Is Nothing) Then
                Me.tablechild_edu_tbl8.InitVars
            End If
        End If
        Me.tableeme_child_eduyear_tbl = CType(MyBase.Tables("eme_child_eduyear_tbl"),eme_child_eduyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_child_eduyear_tbl) Is Nothing) Then
                Me.tableeme_child_eduyear_tbl.InitVars
            End If
        End If
        Me.tableeme_loanyear_tbl = CType(MyBase.Tables("eme_loanyear_tbl"),eme_loanyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_loanyear_tbl) Is Nothing) Then
                Me.tableeme_loanyear_tbl.InitVars
            End If
        End If
        Me.tableeme_life_insyear_tbl = CType(MyBase.Tables("eme_life_insyear_tbl"),eme_life_insyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_life_insyear_tbl) Is Nothing) Then
                Me.tableeme_life_insyear_tbl.InitVars
            End If
        End If
        Me.tableeme_damage_insyear_tbl = CType(MyBase.Tables("eme_damage_insyear_tbl"),eme_damage_insyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_damage_insyear_tbl) Is Nothing) Then
                Me.tableeme_damage_insyear_tbl.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl1_2 = CType(MyBase.Tables("eme_chi_edu_tbl1_2"),eme_chi_edu_tbl1_2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl1_2) Is Nothing) Then
                Me.tableeme_chi_edu_tbl1_2.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl1_3 = CType(MyBase.Tables("eme_chi_edu_tbl1_3"),eme_chi_edu_tbl1_3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl1_3) Is Nothing) Then
                Me.tableeme_chi_edu_tbl1_3.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl1_4 = CType(MyBase.Tables("eme_chi_edu_tbl1_4"),eme_chi_edu_tbl1_4DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl1_4) Is Nothing) Then
                Me.tableeme_chi_edu_tbl1_4.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl1_5 = CType(MyBase.Tables("eme_chi_edu_tbl1_5"),eme_chi_edu_tbl1_5DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl1_5) Is Nothing) Then
                Me.tableeme_chi_edu_tbl1_5.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl1_6 = CType(MyBase.Tables("eme_chi_edu_tbl1_6"),eme_chi_edu_tbl1_6DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl1_6) Is Nothing) Then
                Me.tableeme_chi_edu_tbl1_6.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl1_7 = CType(MyBase.Tables("eme_chi_edu_tbl1_7"),eme_chi_edu_tbl1_7DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl1_7) Is Nothing) Then
                Me.tableeme_chi_edu_tbl1_7.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl1_8 = CType(MyBase.Tables("eme_chi_edu_tbl1_8"),eme_chi_edu_tbl1_8DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl1_8) Is Nothing) Then
                Me.tableeme_chi_edu_tbl1_8.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl2_1 = CType(MyBase.Tables("eme_chi_edu_tbl2_1"),eme_chi_edu_tbl2_1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl2_1) Is Nothing) Then
                Me.tableeme_chi_edu_tbl2_1.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl2_2 = CType(MyBase.Tables("eme_chi_edu_tbl2_2"),eme_chi_edu_tbl2_2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl2_2) Is Nothing) Then
                Me.tableeme_chi_edu_tbl2_2.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl2_3 = CType(MyBase.Tables("eme_chi_edu_tbl2_3"),eme_chi_edu_tbl2_3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl2_3) Is Nothing) Then
                Me.tableeme_chi_edu_tbl2_3.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl2_4 = CType(MyBase.Tables("eme_chi_edu_tbl2_4"),eme_chi_edu_tbl2_4DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl2_4) Is Nothing) Then
                Me.tableeme_chi_edu_tbl2_4.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl2_5 = CType(MyBase.Tables("eme_chi_edu_tbl2_5"),eme_chi_edu_tbl2_5DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl2_5) Is Nothing) Then
                Me.tableeme_chi_edu_tbl2_5.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl2_6 = CType(MyBase.Tables("eme_chi_edu_tbl2_6"),eme_chi_edu_tbl2_6DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl2_6) Is Nothing) Then
                Me.tableeme_chi_edu_tbl2_6.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl2_7 = CType(MyBase.Tables("eme_chi_edu_tbl2_7"),eme_chi_edu_tbl2_7DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl2_7) Is Nothing) Then
                Me.tableeme_chi_edu_tbl2_7.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl2_8 = CType(MyBase.Tables("eme_chi_edu_tbl2_8"),eme_chi_edu_tbl2_8DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl2_8) Is Nothing) Then
                Me.tableeme_chi_edu_tbl2_8.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl3_1 = CType(MyBase.Tables("eme_chi_edu_tbl3_1"),eme_chi_edu_tbl3_1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl3_1) Is Nothing) Then
                Me.tableeme_chi_edu_tbl3_1.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl3_2 = CType(MyBase.Tables("eme_chi_edu_tbl3_2"),eme_chi_edu_tbl3_2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl3_2) Is Nothing) Then
                Me.tableeme_chi_edu_tbl3_2.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl3_3 = CType(MyBase.Tables("eme_chi_edu_tbl3_3"),eme_chi_edu_tbl3_3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl3_3) Is Nothing) Then
                Me.tableeme_chi_edu_tbl3_3.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl3_4 = CType(MyBase.Tables("eme_chi_edu_tbl3_4"),eme_chi_edu_tbl3_4DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl3_4) Is Nothing) Then
                Me.tableeme_chi_edu_tbl3_4.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl3_5 = CType(MyBase.Tables("eme_chi_edu_tbl3_5"),eme_chi_edu_tbl3_5DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl3_5) Is Nothing) Then
                Me.tableeme_chi_edu_tbl3_5.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl3_6 = CType(MyBase.Tables("eme_chi_edu_tbl3_6"),eme_chi_edu_tbl3_6DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl3_6) Is Nothing) Then
                Me.tableeme_chi_edu_tbl3_6.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl3_7 = CType(MyBase.Tables("eme_chi_edu_tbl3_7"),eme_chi_edu_tbl3_7DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl3_7) Is Nothing) Then
                Me.tableeme_chi_edu_tbl3_7.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl3_8 = CType(MyBase.Tables("eme_chi_edu_tbl3_8"),eme_chi_edu_tbl3_8DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl3_8) Is Nothing) Then
                Me.tableeme_chi_edu_tbl3_8.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl4_1 = CType(MyBase.Tables("eme_chi_edu_tbl4_1"),eme_chi_edu_tbl4_1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl4_1) Is Nothing) Then
                Me.tableeme_chi_edu_tbl4_1.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl4_2 = CType(MyBase.Tables("eme_chi_edu_tbl4_2"),eme_chi_edu_tbl4_2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl4_2) Is Nothing) Then
                Me.tableeme_chi_edu_tbl4_2.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl4_3 = CType(MyBase.Tables("eme_chi_edu_tbl4_3"),eme_chi_edu_tbl4_3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl4_3) Is Nothing) Then
                Me.tableeme_chi_edu_tbl4_3.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl4_4 = CType(MyBase.Tables("eme_chi_edu_tbl4_4"),eme_chi_edu_tbl4_4DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl4_4) Is Nothing) Then
                Me.tableeme_chi_edu_tbl4_4.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl4_5 = CType(MyBase.Tables("eme_chi_edu_tbl4_5"),eme_chi_edu_tbl4_5DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl4_5) Is Nothing) Then
                Me.tableeme_chi_edu_tbl4_5.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl4_6 = CType(MyBase.Tables("eme_chi_edu_tbl4_6"),eme_chi_edu_tbl4_6DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl4_6) Is Nothing) Then
                Me.tableeme_chi_edu_tbl4_6.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl4_7 = CType(MyBase.Tables("eme_chi_edu_tbl4_7"),eme_chi_edu_tbl4_7DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl4_7) Is Nothing) Then
                Me.tableeme_chi_edu_tbl4_7.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl4_8 = CType(MyBase.Tables("eme_chi_edu_tbl4_8"),eme_chi_edu_tbl4_8DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl4_8) Is Nothing) Then
                Me.tableeme_chi_edu_tbl4_8.InitVars
            End If
        End If
        Me.tablefin_asset_tbl = CType(MyBase.Tables("fin_asset_tbl"),fin_asset_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefin_asset_tbl) Is Nothing) Then
                Me.tablefin_asset_tbl.InitVars
            End If
        End If
        Me.tabledamage_ins_tbls = CType(MyBase.Tables("damage_ins_tbls"),damage_ins_tblsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledamage_ins_tbls) Is Nothing) Then
                Me.tabledamage_ins_tbls.InitVars
            End If
        End If
        Me.tablelife_ins_tbls = CType(MyBase.Tables("life_ins_tbls"),life_ins_tblsDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelife_ins_tbls) Is Nothing) Then
                Me.tablelife_ins_tbls.InitVars
            End If
        End If
        Me.tableloan_tbls = CType(MyBase.Tables("loan_tbls"),loan_tblsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableloan_tbls) Is Nothing) Then
                Me.tableloan_tbls.InitVars
            End If
        End If
        Me.tableyesno_mst = CType(MyBase.Tables("yesno_mst"),yesno_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableyesno_mst) Is Nothing) Then
                Me.tableyesno_mst.InitVars
            End If
        End If
        Me.tableyesno_mst1 = CType(MyBase.Tables("yesno_mst1"),yesno_mst1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableyesno_mst1) Is Nothing) Then
                Me.tableyesno_mst1.InitVars
            End If
        End If
        Me.tablesurpen_fai_tbl1 = CType(MyBase.Tables("surpen_fai_tbl1"),surpen_fai_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablesurpen_fai_tbl1) Is Nothing) Then
                Me.tablesurpen_fai_tbl1.InitVars
            End If
        End If
        Me.tablerepayment_mst1 = CType(MyBase.Tables("repayment_mst1"),repayment_mst1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablerepayment_mst1) Is Nothing) Then
                Me.tablerepayment_mst1.InitVars
            End If
        End If
        Me.tableeme_loan_tbls = CType(MyBase.Tables("eme_loan_tbls"),eme_loan_tblsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_loan_tbls) Is Nothing) Then
                Me.tableeme_loan_tbls.InitVars
            End If
        End If
        Me.tabledurable_goods_tbl = CType(MyBase.Tables("durable_goods_tbl"),durable_goods_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledurable_goods_tbl) Is Nothing) Then
                Me.tabledurable_goods_tbl.InitVars
            End If
        End If
        Me.tableleisure_tbl = CType(MyBase.Tables("leisure_tbl"),leisure_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableleisure_tbl) Is Nothing) Then
                Me.tableleisure_tbl.InitVars
            End If
        End If
        Me.tableeme_dura_goods_tbl = CType(MyBase.Tables("eme_dura_goods_tbl"),eme_dura_goods_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_dura_goods_tbl) Is Nothing) Then
                Me.tableeme_dura_goods_tbl.InitVars
            End If
        End If
        Me.tableeme_dura_goods_tbl1 = CType(MyBase.Tables("eme_dura_goods_tbl1"),eme_dura_goods_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_dura_goods_tbl1) Is Nothing) Then
                Me.tableeme_dura_goods_tbl1.InitVars
            End If
        End If
        Me.tableeme_dura_goods_tbl2 = CType(MyBase.Tables("eme_dura_goods_tbl2"),eme_dura_goods_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_dura_goods_tbl2) Is Nothing) Then
                Me.tableeme_dura_goods_tbl2.InitVars
            End If
        End If
        Me.tableeme_dura_goods_tbl3 = CType(MyBase.Tables("eme_dura_goods_tbl3"),eme_dura_goods_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_dura_goods_tbl3) Is Nothing) Then
                Me.tableeme_dura_goods_tbl3.InitVars
            End If
        End If
        Me.tableeme_leisure_tbl = CType(MyBase.Tables("eme_leisure_tbl"),eme_leisure_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_leisure_tbl) Is Nothing) Then
                Me.tableeme_leisure_tbl.InitVars
            End If
        End If
        Me.tableeme_leisure_tbl1 = CType(MyBase.Tables("eme_leisure_tbl1"),eme_leisure_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_leisure_tbl1) Is Nothing) Then
                Me.tableeme_leisure_tbl1.InitVars
            End If
        End If
        Me.tableeme_leisure_tbl2 = CType(MyBase.Tables("eme_leisure_tbl2"),eme_leisure_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_leisure_tbl2) Is Nothing) Then
                Me.tableeme_leisure_tbl2.InitVars
            End If
        End If
        Me.tableeme_leisure_tbl3 = CType(MyBase.Tables("eme_leisure_tbl3"),eme_leisure_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_leisure_tbl3) Is Nothing) Then
                Me.tableeme_leisure_tbl3.InitVars
            End If
        End If
        Me.tableeme_re_interd_tbl = CType(MyBase.Tables("eme_re_interd_tbl"),eme_re_interd_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_re_interd_tbl) Is Nothing) Then
                Me.tableeme_re_interd_tbl.InitVars
            End If
        End If
        Me.tableeme_ano_income_tbl = CType(MyBase.Tables("eme_ano_income_tbl"),eme_ano_income_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_ano_income_tbl) Is Nothing) Then
                Me.tableeme_ano_income_tbl.InitVars
            End If
        End If
        Me.tableeme_tmp_income_tbl = CType(MyBase.Tables("eme_tmp_income_tbl"),eme_tmp_income_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_tmp_income_tbl) Is Nothing) Then
                Me.tableeme_tmp_income_tbl.InitVars
            End If
        End If
        Me.tableeme_ano_incomeyear_tbl1 = CType(MyBase.Tables("eme_ano_incomeyear_tbl1"),eme_ano_incomeyear_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_ano_incomeyear_tbl1) Is Nothing) Then
                Me.tableeme_ano_incomeyear_tbl1.InitVars
            End If
        End If
        Me.tableeme_re_interdyear_tbl1 = CType(MyBase.Tables("eme_re_interdyear_tbl1"),eme_re_interdyear_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_re_interdyear_tbl1) Is Nothing) Then
                Me.tableeme_re_interdyear_tbl1.InitVars
            End If
        End If
        Me.tableeme_tmp_incomeyear_tbl1 = CType(MyBase.Tables("eme_tmp_incomeyear_tbl1"),eme_tmp_incomeyear_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_tmp_incomeyear_tbl1) Is Nothing) Then
                Me.tableeme_tmp_incomeyear_tbl1.InitVars
            End If
        End If
        Me.tablebus_bene_tbl = CType(MyBase.Tables("bus_bene_tbl"),bus_bene_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablebus_bene_tbl) Is Nothing) Then
                Me.tablebus_bene_tbl.InitVars
            End If
        End If
        Me.tablebus_bene_tbl1 = CType(MyBase.Tables("bus_bene_tbl1"),bus_bene_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablebus_bene_tbl1) Is Nothing) Then
                Me.tablebus_bene_tbl1.InitVars
            End If
        End If
        Me.tableano_imcome_tbl = CType(MyBase.Tables("ano_imcome_tbl"),ano_imcome_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableano_imcome_tbl) Is Nothing) Then
                Me.tableano_imcome_tbl.InitVars
            End If
        End If
        Me.tablesoc_ins_tbl = CType(MyBase.Tables("soc_ins_tbl"),soc_ins_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablesoc_ins_tbl) Is Nothing) Then
                Me.tablesoc_ins_tbl.InitVars
            End If
        End If
        Me.tabletax_tbl = CType(MyBase.Tables("tax_tbl"),tax_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletax_tbl) Is Nothing) Then
                Me.tabletax_tbl.InitVars
            End If
        End If
        Me.tableemergency_pat_tbl = CType(MyBase.Tables("emergency_pat_tbl"),emergency_pat_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableemergency_pat_tbl) Is Nothing) Then
                Me.tableemergency_pat_tbl.InitVars
            End If
        End If
        Me.tableemergency_pat_tbl1 = CType(MyBase.Tables("emergency_pat_tbl1"),emergency_pat_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tableemergency_pat_tbl1) Is Nothing) Then
                Me.tableemergency_pat_tbl1.InitVars
            End If
        End If
        Me.tableemergency_pat_tbl2 = CType(MyBase.Tables("emergency_pat_tbl2"),emergency_pat_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tableemergency_pat_tbl2) Is Nothing) Then
                Me.tableemergency_pat_tbl2.InitVars
            End If
        End If
        Me.tableemergency_pat_tbl3 = CType(MyBase.Tables("emergency_pat_tbl3"),emergency_pat_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tableemergency_pat_tbl3) Is Nothing) Then
                Me.tableemergency_pat_tbl3.InitVars
            End If
        End If
        Me.tablefrom_to_tbl = CType(MyBase.Tables("from_to_tbl"),from_to_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefrom_to_tbl) Is Nothing) Then
                Me.tablefrom_to_tbl.InitVars
            End If
        End If
        Me.tablefam_pat_tbl_f1 = CType(MyBase.Tables("fam_pat_tbl_f1"),fam_pat_tbl_f1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_pat_tbl_f1) Is Nothing) Then
                Me.tablefam_pat_tbl_f1.InitVars
            End If
        End If
        Me.tablefin_assetyear_tbl = CType(MyBase.Tables("fin_assetyear_tbl"),fin_assetyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefin_assetyear_tbl) Is Nothing) Then
                Me.tablefin_assetyear_tbl.InitVars
            End If
        End If
        Me.tableuser_hist_tbl = CType(MyBase.Tables("user_hist_tbl"),user_hist_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableuser_hist_tbl) Is Nothing) Then
                Me.tableuser_hist_tbl.InitVars
            End If
        End If
        Me.tablefam_pat_tbl1 = CType(MyBase.Tables("fam_pat_tbl1"),fam_pat_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_pat_tbl1) Is Nothing) Then
                Me.tablefam_pat_tbl1.InitVars
            End If
        End If
        Me.tablefam_pat_tbl2 = CType(MyBase.Tables("fam_pat_tbl2"),fam_pat_tbl2DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_pat_tbl2) Is Nothing) Then
                Me.tablefam_pat_tbl2.InitVars
            End If
        End If
        Me.tablefam_pat_tbl3 = CType(MyBase.Tables("fam_pat_tbl3"),fam_pat_tbl3DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_pat_tbl3) Is Nothing) Then
                Me.tablefam_pat_tbl3.InitVars
            End If
        End If
        Me.tablefam_pat_tbl4 = CType(MyBase.Tables("fam_pat_tbl4"),fam_pat_tbl4DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_pat_tbl4) Is Nothing) Then
                Me.tablefam_pat_tbl4.InitVars
            End If
        End If
        Me.tablefam_pat_tbl5 = CType(MyBase.Tables("fam_pat_tbl5"),fam_pat_tbl5DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_pat_tbl5) Is Nothing) Then
                Me.tablefam_pat_tbl5.InitVars
            End If
        End If
        Me.tablefam_pat_tbl = CType(MyBase.Tables("fam_pat_tbl"),fam_pat_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_pat_tbl) Is Nothing) Then
                Me.tablefam_pat_tbl.InitVars
            End If
        End If
        Me.tablehouse_tbl = CType(MyBase.Tables("house_tbl"),house_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablehouse_tbl) Is Nothing) Then
                Me.tablehouse_tbl.InitVars
            End If
        End If
        Me.tableano_income_mst = CType(MyBase.Tables("ano_income_mst"),ano_income_mstDataTable)
        If (initTable = True) Then
            If (Not (Me.tableano_income_mst) Is Nothing) Then
                Me.tableano_income_mst.InitVars
            End If
        End If
        Me.tablechild_edu_tbl_upval = CType(MyBase.Tables("child_edu_tbl_upval"),child_edu_tbl_upvalDataTable)
        If (initTable = True) Then
            If (Not (Me.tablechild_edu_tbl_upval) Is Nothing) Then
                Me.tablechild_edu_tbl_upval.InitVars
            End If
        End If
        Me.tableeme_chi_edu_tbl_upval = CType(MyBase.Tables("eme_chi_edu_tbl_upval"),eme_chi_edu_tbl_upvalDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_chi_edu_tbl_upval) Is Nothing) Then
                Me.tableeme_chi_edu_tbl_upval.InitVars
            End If
        End If
        Me.tableeme_tmp_incomeyear_tbl = CType(MyBase.Tables("eme_tmp_incomeyear_tbl"),eme_tmp_incomeyear_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_tmp_incomeyear_tbl) Is Nothing) Then
                Me.tableeme_tmp_incomeyear_tbl.InitVars
            End If
        End If
        Me.tablefam_stru_tbl_chi = CType(MyBase.Tables("fam_stru_tbl_chi"),fam_stru_tbl_chiDataTable)
        If (initTable = True) Then
            If (Not (Me.tablefam_stru_tbl_chi) Is Nothing) Then
                Me.tablefam_stru_tbl_chi.InitVars
            End If
        End If
        Me.tablefin_asset_tbl1 = CType(MyBase.Tables("fin_asset_tbl1"),fin_asset_tbl1DataTable)
        If (initTable = True) Then
            If (Not (Me.tablefin_asset_tbl1) Is Nothing) Then
                Me.tablefin_asset_tbl1.InitVars
            End If
        End If
        Me.tabledamage_ins_tblss = CType(MyBase.Tables("damage_ins_tblss"),damage_ins_tblssDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledamage_ins_tblss) Is Nothing) Then
                Me.tabledamage_ins_tblss.InitVars
            End If
        End If
        Me.tablelife_ins_tblss = CType(MyBase.Tables("life_ins_tblss"),life_ins_tblssDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelife_ins_tblss) Is Nothing) Then
                Me.tablelife_ins_tblss.InitVars
            End If
        End If
        Me.tableloan_tbl = CType(MyBase.Tables("loan_tbl"),loan_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableloan_tbl) Is Nothing) Then
                Me.tableloan_tbl.InitVars
            End If
        End If
        Me.tableeme_damage_ins_tblss = CType(MyBase.Tables("eme_damage_ins_tblss"),eme_damage_ins_tblssDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_damage_ins_tblss) Is Nothing) Then
                Me.tableeme_damage_ins_tblss.InitVars
            End If
        End If
        Me.tableeme_life_ins_tblss = CType(MyBase.Tables("eme_life_ins_tblss"),eme_life_ins_tblssDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_life_ins_tblss) Is Nothing) Then
                Me.tableeme_life_ins_tblss.InitVars
            End If
        End If
        Me.tableeme_loan_tbl = CType(MyBase.Tables("eme_loan_tbl"),eme_loan_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_loan_tbl) Is Nothing) Then
                Me.tableeme_loan_tbl.InitVars
            End If
        End If
        Me.tabledamage_ins_tbl = CType(MyBase.Tables("damage_ins_tbl"),damage_ins_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledamage_ins_tbl) Is Nothing) Then
                Me.tabledamage_ins_tbl.InitVars
            End If
        End If
        Me.tablelife_ins_tbl = CType(MyBase.Tables("life_ins_tbl"),life_ins_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelife_ins_tbl) Is Nothing) Then
                Me.tablelife_ins_tbl.InitVars
            End If
        End If
        Me.tableeme_damage_ins_tbl = CType(MyBase.Tables("eme_damage_ins_tbl"),eme_damage_ins_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_damage_ins_tbl) Is Nothing) Then
                Me.tableeme_damage_ins_tbl.InitVars
            End If
        End If
        Me.tableeme_life_ins_tbl = CType(MyBase.Tables("eme_life_ins_tbl"),eme_life_ins_tblDataTable)
        If (initTable = True) Then
            If (Not (Me.tableeme_life_ins_tbl) Is Nothing) Then
                Me.tableeme_life_ins_tbl.InitVars
            End If
        End If
    End Sub
    
End Class
