Option Strict Off
Option Explicit On

Namespace moneyDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _relation_mstTableAdapter As relation_mstTableAdapter
        
        Private _sex_mstTableAdapter As sex_mstTableAdapter
        
        Private _asset_mstTableAdapter As asset_mstTableAdapter
        
        Private _build_type_mst1TableAdapter As build_type_mst1TableAdapter
        
        Private _build_type_mst2TableAdapter As build_type_mst2TableAdapter
        
        Private _da_tax_mstTableAdapter As da_tax_mstTableAdapter
        
        Private _da_type_mstTableAdapter As da_type_mstTableAdapter
        
        Private _durable_goods_mstTableAdapter As durable_goods_mstTableAdapter
        
        Private _emergency_in_mstTableAdapter As emergency_in_mstTableAdapter
        
        Private _era_mstTableAdapter As era_mstTableAdapter
        
        Private _hc_type_mstTableAdapter As hc_type_mstTableAdapter
        
        Private _hh_item_mstTableAdapter As hh_item_mstTableAdapter
        
        Private _house_inv_mstTableAdapter As house_inv_mstTableAdapter
        
        Private _house_rep_mstTableAdapter As house_rep_mstTableAdapter
        
        Private _if_sel_mstTableAdapter As if_sel_mstTableAdapter
        
        Private _leisure_mstTableAdapter As leisure_mstTableAdapter
        
        Private _li_company_mstTableAdapter As li_company_mstTableAdapter
        
        Private _li_tax_mstTableAdapter As li_tax_mstTableAdapter
        
        Private _li_type_mstTableAdapter As li_type_mstTableAdapter
        
        Private _loan_mstTableAdapter As loan_mstTableAdapter
        
        Private _re_interd_mstTableAdapter As re_interd_mstTableAdapter
        
        Private _repayment_mstTableAdapter As repayment_mstTableAdapter
        
        Private _setting_mstTableAdapter As setting_mstTableAdapter
        
        Private _tmp_income_mstTableAdapter As tmp_income_mstTableAdapter
        
        Private _user_type_mstTableAdapter As user_type_mstTableAdapter
        
        Private _move_num_mstTableAdapter As move_num_mstTableAdapter
        
        Private _da_company_mstTableAdapter As da_company_mstTableAdapter
        
        Private _child_mar_tblTableAdapter As child_mar_tblTableAdapter
        
        Private _eme_damage_ins_tblsTableAdapter As eme_damage_ins_tblsTableAdapter
        
        Private _eme_fut_inc_tblTableAdapter As eme_fut_inc_tblTableAdapter
        
        Private _eme_life_ins_tblsTableAdapter As eme_life_ins_tblsTableAdapter
        
        Private _future_inc_tblTableAdapter As future_inc_tblTableAdapter
        
        Private _future_pay_tblTableAdapter As future_pay_tblTableAdapter
        
        Private _payment_tblTableAdapter As payment_tblTableAdapter
        
        Private _real_estate_tblTableAdapter As real_estate_tblTableAdapter
        
        Private _second_life_tblTableAdapter As second_life_tblTableAdapter
        
        Private _transfer_fund_tblTableAdapter As transfer_fund_tblTableAdapter
        
        Private _user_tblTableAdapter As user_tblTableAdapter
        
        Private _all_income_tblTableAdapter As all_income_tblTableAdapter
        
        Private _oth_income_tblTableAdapter As oth_income_tblTableAdapter
        
        Private _tmp_imcome_tblTableAdapter As tmp_imcome_tblTableAdapter
        
        Private _re_interd_tblTableAdapter As re_interd_tblTableAdapter
        
        Private _eme_chi_mar_tblTableAdapter As eme_chi_mar_tblTableAdapter
        
        Private _eme_hou_yc_tblTableAdapter As eme_hou_yc_tblTableAdapter
        
        Private _eme_second_life_tblTableAdapter As eme_second_life_tblTableAdapter
        
        Private _fam_stru_tblTableAdapter As fam_stru_tblTableAdapter
        
        Private _hou_yc_tblTableAdapter As hou_yc_tblTableAdapter
        
        Private _family_tblTableAdapter As family_tblTableAdapter
        
        Private _eme_chi_mar_tbl1TableAdapter As eme_chi_mar_tbl1TableAdapter
        
        Private _eme_chi_mar_tbl2TableAdapter As eme_chi_mar_tbl2TableAdapter
        
        Private _eme_chi_mar_tbl3TableAdapter As eme_chi_mar_tbl3TableAdapter
        
        Private _eme_house_tblTableAdapter As eme_house_tblTableAdapter
        
        Private _eme_house_tbl1TableAdapter As eme_house_tbl1TableAdapter
        
        Private _eme_house_tbl2TableAdapter As eme_house_tbl2TableAdapter
        
        Private _eme_house_tbl3TableAdapter As eme_house_tbl3TableAdapter
        
        Private _eme_second_life_tbl1TableAdapter As eme_second_life_tbl1TableAdapter
        
        Private _eme_second_life_tbl2TableAdapter As eme_second_life_tbl2TableAdapter
        
        Private _eme_second_life_tbl3TableAdapter As eme_second_life_tbl3TableAdapter
        
        Private _arrd_found_tblTableAdapter As arrd_found_tblTableAdapter
        
        Private _arrd_found_tbl1TableAdapter As arrd_found_tbl1TableAdapter
        
        Private _arrd_found_tbl2TableAdapter As arrd_found_tbl2TableAdapter
        
        Private _arrd_found_tbl3TableAdapter As arrd_found_tbl3TableAdapter
        
        Private _change1_mstTableAdapter As change1_mstTableAdapter
        
        Private _increase_budget_ain_tblTableAdapter As increase_budget_ain_tblTableAdapter
        
        Private _all_incomeyear_tblTableAdapter As all_incomeyear_tblTableAdapter
        
        Private _oth_incomeyear_tblTableAdapter As oth_incomeyear_tblTableAdapter
        
        Private _tmp_imcomeyear_tblTableAdapter As tmp_imcomeyear_tblTableAdapter
        
        Private _ano_imcomeyear_tblTableAdapter As ano_imcomeyear_tblTableAdapter
        
        Private _soc_insyear_tblTableAdapter As soc_insyear_tblTableAdapter
        
        Private _taxyear_tblTableAdapter As taxyear_tblTableAdapter
        
        Private _paymentyear_tblTableAdapter As paymentyear_tblTableAdapter
        
        Private _loanyear_tblTableAdapter As loanyear_tblTableAdapter
        
        Private _life_insyear_tblTableAdapter As life_insyear_tblTableAdapter
        
        Private _damage_insyear_tblTableAdapter As damage_insyear_tblTableAdapter
        
        Private _durable_goodsyear_tblTableAdapter As durable_goodsyear_tblTableAdapter
        
        Private _leisureyear_tblTableAdapter As leisureyear_tblTableAdapter
        
        Private _second_lifyear_tblTableAdapter As second_lifyear_tblTableAdapter
        
        Private _child_maryear_tblTableAdapter As child_maryear_tblTableAdapter
        
        Private _houseyear_tblTableAdapter As houseyear_tblTableAdapter
        
        Private _surpen_faiyear_tblTableAdapter As surpen_faiyear_tblTableAdapter
        
        Private _child_eduyear_tblTableAdapter As child_eduyear_tblTableAdapter
        
        Private _re_interdyear_tblTableAdapter As re_interdyear_tblTableAdapter
        
        Private _disurv_mstTableAdapter As disurv_mstTableAdapter
        
        Private _surpen_fai_tblTableAdapter As surpen_fai_tblTableAdapter
        
        Private _edu_mstTableAdapter As edu_mstTableAdapter
        
        Private _eme_durable_goodsyear_tblTableAdapter As eme_durable_goodsyear_tblTableAdapter
        
        Private _eme_leisureyear_tblTableAdapter As eme_leisureyear_tblTableAdapter
        
        Private _eme_second_lifeyear_tblTableAdapter As eme_second_lifeyear_tblTableAdapter
        
        Private _eme_child_maryear_tblTableAdapter As eme_child_maryear_tblTableAdapter
        
        Private _arrd_found_dyear_tblTableAdapter As arrd_found_dyear_tblTableAdapter
        
        Private _child_edu_tblTableAdapter As child_edu_tblTableAdapter
        
        Private _child_edu_tbl1TableAdapter As child_edu_tbl1TableAdapter
        
        Private _increase_budget_in_tblTableAdapter As increase_budget_in_tblTableAdapter
        
        Private _increase_budget_pay_tblTableAdapter As increase_budget_pay_tblTableAdapter
        
        Private _bus_bene_dyear_tblTableAdapter As bus_bene_dyear_tblTableAdapter
        
        Private _bus_bene_cyear_tblTableAdapter As bus_bene_cyear_tblTableAdapter
        
        Private _eme_houseyear_tblTableAdapter As eme_houseyear_tblTableAdapter
        
        Private _pension_cal_tblTableAdapter As pension_cal_tblTableAdapter
        
        Private _earnings_rate_tblTableAdapter As earnings_rate_tblTableAdapter
        
        Private _increase_budget_dep_tblTableAdapter As increase_budget_dep_tblTableAdapter
        
        Private _eme_ano_incomeyear_tblTableAdapter As eme_ano_incomeyear_tblTableAdapter
        
        Private _eme_re_interdyear_tblTableAdapter As eme_re_interdyear_tblTableAdapter
        
        Private _eme_soc_ins_tblTableAdapter As eme_soc_ins_tblTableAdapter
        
        Private _eme_soc_insyear_tblTableAdapter As eme_soc_insyear_tblTableAdapter
        
        Private _eme_tax_tblTableAdapter As eme_tax_tblTableAdapter
        
        Private _eme_taxyear_tblTableAdapter As eme_taxyear_tblTableAdapter
        
        Private _arrd_found_c1year_tblTableAdapter As arrd_found_c1year_tblTableAdapter
        
        Private _arrd_found_c2year_tblTableAdapter As arrd_found_c2year_tblTableAdapter
        
        Private _eme_chi_edu_tblTableAdapter As eme_chi_edu_tblTableAdapter
        
        Private _eme_chi_edu_tbl1_1TableAdapter As eme_chi_edu_tbl1_1TableAdapter
        
        Private _child_edu_tbl2TableAdapter As child_edu_tbl2TableAdapter
        
        Private _child_edu_tbl3TableAdapter As child_edu_tbl3TableAdapter
        
        Private _child_edu_tbl4TableAdapter As child_edu_tbl4TableAdapter
        
        Private _child_edu_tbl5TableAdapter As child_edu_tbl5TableAdapter
        
        Private _child_edu_tbl6TableAdapter As child_edu_tbl6TableAdapter
        
        Private _child_edu_tbl7TableAdapter As child_edu_tbl7TableAdapter
        
        Private _child_edu_tbl8TableAdapter As child_edu_tbl8TableAdapter
        
        Private _eme_child_eduyear_tblTableAdapter As eme_child_eduyear_tblTableAdapter
        
        Private _eme_loanyear_tblTableAdapter As eme_loanyear_tblTableAdapter
        
        Private _eme_life_insyear_tblTableAdapter As eme_life_insyear_tblTableAdapter
        
        Private _eme_damage_insyear_tblTableAdapter As eme_damage_insyear_tblTableAdapter
        
        Private _eme_chi_edu_tbl1_2TableAdapter As eme_chi_edu_tbl1_2TableAdapter
        
        Private _eme_chi_edu_tbl1_3TableAdapter As eme_chi_edu_tbl1_3TableAdapter
        
        Private _eme_chi_edu_tbl1_4TableAdapter As eme_chi_edu_tbl1_4TableAdapter
        
        Private _eme_chi_edu_tbl1_5TableAdapter As eme_chi_edu_tbl1_5TableAdapter
        
        Private _eme_chi_edu_tbl1_6TableAdapter As eme_chi_edu_tbl1_6TableAdapter
        
        Private _eme_chi_edu_tbl1_7TableAdapter As eme_chi_edu_tbl1_7TableAdapter
        
        Private _eme_chi_edu_tbl1_8TableAdapter As eme_chi_edu_tbl1_8TableAdapter
        
        Private _eme_chi_edu_tbl2_1TableAdapter As eme_chi_edu_tbl2_1TableAdapter
        
        Private _eme_chi_edu_tbl2_2TableAdapter As eme_chi_edu_tbl2_2TableAdapter
        
        Private _eme_chi_edu_tbl2_3TableAdapter As eme_chi_edu_tbl2_3TableAdapter
        
        Private _eme_chi_edu_tbl2_4TableAdapter As eme_chi_edu_tbl2_4TableAdapter
        
        Private _eme_chi_edu_tbl2_5TableAdapter As eme_chi_edu_tbl2_5TableAdapter
        
        Private _eme_chi_edu_tbl2_6TableAdapter As eme_chi_edu_tbl2_6TableAdapter
        
        Private _eme_chi_edu_tbl2_7TableAdapter As eme_chi_edu_tbl2_7TableAdapter
        
        Private _eme_chi_edu_tbl2_8TableAdapter As eme_chi_edu_tbl2_8TableAdapter
        
        Private _eme_chi_edu_tbl3_1TableAdapter As eme_chi_edu_tbl3_1TableAdapter
        
        Private _eme_chi_edu_tbl3_2TableAdapter As eme_chi_edu_tbl3_2TableAdapter
        
        Private _eme_chi_edu_tbl3_3TableAdapter As eme_chi_edu_tbl3_3TableAdapter
        
        Private _eme_chi_edu_tbl3_4TableAdapter As eme_chi_edu_tbl3_4TableAdapter
        
        Private _eme_chi_edu_tbl3_5TableAdapter As eme_chi_edu_tbl3_5TableAdapter
        
        Private _eme_chi_edu_tbl3_6TableAdapter As eme_chi_edu_tbl3_6TableAdapter
        
        Private _eme_chi_edu_tbl3_7TableAdapter As eme_chi_edu_tbl3_7TableAdapter
        
        Private _eme_chi_edu_tbl3_8TableAdapter As eme_chi_edu_tbl3_8TableAdapter
        
        Private _eme_chi_edu_tbl4_1TableAdapter As eme_chi_edu_tbl4_1TableAdapter
        
        Private _eme_chi_edu_tbl4_2TableAdapter As eme_chi_edu_tbl4_2TableAdapter
        
        Private _eme_chi_edu_tbl4_3TableAdapter As eme_chi_edu_tbl4_3TableAdapter
        
        Private _eme_chi_edu_tbl4_4TableAdapter As eme_chi_edu_tbl4_4TableAdapter
        
        Private _eme_chi_edu_tbl4_5TableAdapter As eme_chi_edu_tbl4_5TableAdapter
        
        Private _eme_chi_edu_tbl4_6TableAdapter As eme_chi_edu_tbl4_6TableAdapter
        
        Private _eme_chi_edu_tbl4_7TableAdapter As eme_chi_edu_tbl4_7TableAdapter
        
        Private _eme_chi_edu_tbl4_8TableAdapter As eme_chi_edu_tbl4_8TableAdapter
        
        Private _fin_asset_tblTableAdapter As fin_asset_tblTableAdapter
        
        Private _damage_ins_tblsTableAdapter As damage_ins_tblsTableAdapter
        
        Private _life_ins_tblsTableAdapter As life_ins_tblsTableAdapter
        
        Private _loan_tblsTableAdapter As loan_tblsTableAdapter
        
        Private _yesno_mstTableAdapter As yesno_mstTableAdapter
        
        Private _yesno_mst1TableAdapter As yesno_mst1TableAdapter
        
        Private _surpen_fai_tbl1TableAdapter As surpen_fai_tbl1TableAdapter
        
        Private _repayment_mst1TableAdapter As repayment_mst1TableAdapter
        
        Private _eme_loan_tblsTableAdapter As eme_loan_tblsTableAdapter
        
        Private _durable_goods_tblTableAdapter As durable_goods_tblTableAdapter
        
        Private _leisure_tblTableAdapter As leisure_tblTableAdapter
        
        Private _eme_dura_goods_tblTableAdapter As eme_dura_goods_tblTableAdapter
        
        Private _eme_dura_goods_tbl1TableAdapter As eme_dura_goods_tbl1TableAdapter
        
        Private _eme_dura_goods_tbl2TableAdapter As eme_dura_goods_tbl2TableAdapter
        
        Private _eme_dura_goods_tbl3TableAdapter As eme_dura_goods_tbl3TableAdapter
        
        Private _eme_leisure_tblTableAdapter As eme_leisure_tblTableAdapter
        
        Private _eme_leisure_tbl1TableAdapter As eme_leisure_tbl1TableAdapter
        
        Private _eme_leisure_tbl2TableAdapter As eme_leisure_tbl2TableAdapter
        
        Private _eme_leisure_tbl3TableAdapter As eme_leisure_tbl3TableAdapter
        
        Private _eme_re_interd_tblTableAdapter As eme_re_interd_tblTableAdapter
        
        Private _eme_ano_income_tblTableAdapter As eme_ano_income_tblTableAdapter
        
        Private _eme_tmp_income_tblTableAdapter As eme_tmp_income_tblTableAdapter
        
        Private _eme_ano_incomeyear_tbl1TableAdapter As eme_ano_incomeyear_tbl1TableAdapter
        
        Private _eme_re_interdyear_tbl1TableAdapter As eme_re_interdyear_tbl1TableAdapter
        
        Private _eme_tmp_incomeyear_tbl1TableAdapter As eme_tmp_incomeyear_tbl1TableAdapter
        
        Private _bus_bene_tblTableAdapter As bus_bene_tblTableAdapter
        
        Private _bus_bene_tbl1TableAdapter As bus_bene_tbl1TableAdapter
        
        Private _ano_imcome_tblTableAdapter As ano_imcome_tblTableAdapter
        
        Private _soc_ins_tblTableAdapter As soc_ins_tblTableAdapter
        
        Private _tax_tblTableAdapter As tax_tblTableAdapter
        
        Private _emergency_pat_tblTableAdapter As emergency_pat_tblTableAdapter
        
        Private _emergency_pat_tbl1TableAdapter As emergency_pat_tbl1TableAdapter
        
        Private _emergency_pat_tbl2TableAdapter As emergency_pat_tbl2TableAdapter
        
        Private _emergency_pat_tbl3TableAdapter As emergency_pat_tbl3TableAdapter
        
        Private _from_to_tblTableAdapter As from_to_tblTableAdapter
        
        Private _fam_pat_tbl_f1TableAdapter As fam_pat_tbl_f1TableAdapter
        
        Private _fin_assetyear_tblTableAdapter As fin_assetyear_tblTableAdapter
        
        Private _user_hist_tblTableAdapter As user_hist_tblTableAdapter
        
        Private _fam_pat_tbl1TableAdapter As fam_pat_tbl1TableAdapter
        
        Private _fam_pat_tbl2TableAdapter As fam_pat_tbl2TableAdapter
        
        Private _fam_pat_tbl3TableAdapter As fam_pat_tbl3TableAdapter
        
        Private _fam_pat_tbl4TableAdapter As fam_pat_tbl4TableAdapter
        
        Private _fam_pat_tbl5TableAdapter As fam_pat_tbl5TableAdapter
        
        Private _fam_pat_tblTableAdapter As fam_pat_tblTableAdapter
        
        Private _house_tblTableAdapter As house_tblTableAdapter
        
        Private _ano_income_mstTableAdapter As ano_income_mstTableAdapter
        
        Private _child_edu_tbl_upvalTableAdapter As child_edu_tbl_upvalTableAdapter
        
        Private _eme_chi_edu_tbl_upvalTableAdapter As eme_chi_edu_tbl_upvalTableAdapter
        
        Private _eme_tmp_incomeyear_tblTableAdapter As eme_tmp_incomeyear_tblTableAdapter
        
        Private _fam_stru_tbl_chiTableAdapter As fam_stru_tbl_chiTableAdapter
        
        Private _fin_asset_tbl1TableAdapter As fin_asset_tbl1TableAdapter
        
        Private _damage_ins_tblssTableAdapter As damage_ins_tblssTableAdapter
        
        Private _life_ins_tblssTableAdapter As life_ins_tblssTableAdapter
        
        Private _loan_tblTableAdapter As loan_tblTableAdapter
        
        Private _eme_damage_ins_tblssTableAdapter As eme_damage_ins_tblssTableAdapter
        
        Private _eme_life_ins_tblssTableAdapter As eme_life_ins_tblssTableAdapter
        
        Private _eme_loan_tblTableAdapter As eme_loan_tblTableAdapter
        
        Private _damage_ins_tblTableAdapter As damage_ins_tblTableAdapter
        
        Private _life_ins_tblTableAdapter As life_ins_tblTableAdapter
        
        Private _eme_damage_ins_tblTableAdapter As eme_damage_ins_tblTableAdapter
        
        Private _eme_life_ins_tblTableAdapter As eme_life_ins_tblTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property relation_mstTableAdapter() As relation_mstTableAdapter
            Get
                Return Me._relation_mstTableAdapter
            End Get
            Set
                Me._relation_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property sex_mstTableAdapter() As sex_mstTableAdapter
            Get
                Return Me._sex_mstTableAdapter
            End Get
            Set
                Me._sex_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property asset_mstTableAdapter() As asset_mstTableAdapter
            Get
                Return Me._asset_mstTableAdapter
            End Get
            Set
                Me._asset_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property build_type_mst1TableAdapter() As build_type_mst1TableAdapter
            Get
                Return Me._build_type_mst1TableAdapter
            End Get
            Set
                Me._build_type_mst1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property build_type_mst2TableAdapter() As build_type_mst2TableAdapter
            Get
                Return Me._build_type_mst2TableAdapter
            End Get
            Set
                Me._build_type_mst2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property da_tax_mstTableAdapter() As da_tax_mstTableAdapter
            Get
                Return Me._da_tax_mstTableAdapter
            End Get
            Set
                Me._da_tax_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property da_type_mstTableAdapter() As da_type_mstTableAdapter
            Get
                Return Me._da_type_mstTableAdapter
            End Get
            Set
                Me._da_type_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property durable_goods_mstTableAdapter() As durable_goods_mstTableAdapter
            Get
                Return Me._durable_goods_mstTableAdapter
            End Get
            Set
                Me._durable_goods_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property emergency_in_mstTableAdapter() As emergency_in_mstTableAdapter
            Get
                Return Me._emergency_in_mstTableAdapter
            End Get
            Set
                Me._emergency_in_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property era_mstTableAdapter() As era_mstTableAdapter
            Get
                Return Me._era_mstTableAdapter
            End Get
            Set
                Me._era_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property hc_type_mstTableAdapter() As hc_type_mstTableAdapter
            Get
                Return Me._hc_type_mstTableAdapter
            End Get
            Set
                Me._hc_type_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property hh_item_mstTableAdapter() As hh_item_mstTableAdapter
            Get
                Return Me._hh_item_mstTableAdapter
            End Get
            Set
                Me._hh_item_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property house_inv_mstTableAdapter() As house_inv_mstTableAdapter
            Get
                Return Me._house_inv_mstTableAdapter
            End Get
            Set
                Me._house_inv_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property house_rep_mstTableAdapter() As house_rep_mstTableAdapter
            Get
                Return Me._house_rep_mstTableAdapter
            End Get
            Set
                Me._house_rep_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property if_sel_mstTableAdapter() As if_sel_mstTableAdapter
            Get
                Return Me._if_sel_mstTableAdapter
            End Get
            Set
                Me._if_sel_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property leisure_mstTableAdapter() As leisure_mstTableAdapter
            Get
                Return Me._leisure_mstTableAdapter
            End Get
            Set
                Me._leisure_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property li_company_mstTableAdapter() As li_company_mstTableAdapter
            Get
                Return Me._li_company_mstTableAdapter
            End Get
            Set
                Me._li_company_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property li_tax_mstTableAdapter() As li_tax_mstTableAdapter
            Get
                Return Me._li_tax_mstTableAdapter
            End Get
            Set
                Me._li_tax_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property li_type_mstTableAdapter() As li_type_mstTableAdapter
            Get
                Return Me._li_type_mstTableAdapter
            End Get
            Set
                Me._li_type_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property loan_mstTableAdapter() As loan_mstTableAdapter
            Get
                Return Me._loan_mstTableAdapter
            End Get
            Set
                Me._loan_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property re_interd_mstTableAdapter() As re_interd_mstTableAdapter
            Get
                Return Me._re_interd_mstTableAdapter
            End Get
            Set
                Me._re_interd_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property repayment_mstTableAdapter() As repayment_mstTableAdapter
            Get
                Return Me._repayment_mstTableAdapter
            End Get
            Set
                Me._repayment_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property setting_mstTableAdapter() As setting_mstTableAdapter
            Get
                Return Me._setting_mstTableAdapter
            End Get
            Set
                Me._setting_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tmp_income_mstTableAdapter() As tmp_income_mstTableAdapter
            Get
                Return Me._tmp_income_mstTableAdapter
            End Get
            Set
                Me._tmp_income_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property user_type_mstTableAdapter() As user_type_mstTableAdapter
            Get
                Return Me._user_type_mstTableAdapter
            End Get
            Set
                Me._user_type_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property move_num_mstTableAdapter() As move_num_mstTableAdapter
            Get
                Return Me._move_num_mstTableAdapter
            End Get
            Set
                Me._move_num_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property da_company_mstTableAdapter() As da_company_mstTableAdapter
            Get
                Return Me._da_company_mstTableAdapter
            End Get
            Set
                Me._da_company_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_mar_tblTableAdapter() As child_mar_tblTableAdapter
            Get
                Return Me._child_mar_tblTableAdapter
            End Get
            Set
                Me._child_mar_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_damage_ins_tblsTableAdapter() As eme_damage_ins_tblsTableAdapter
            Get
                Return Me._eme_damage_ins_tblsTableAdapter
            End Get
            Set
                Me._eme_damage_ins_tblsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_fut_inc_tblTableAdapter() As eme_fut_inc_tblTableAdapter
            Get
                Return Me._eme_fut_inc_tblTableAdapter
            End Get
            Set
                Me._eme_fut_inc_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_life_ins_tblsTableAdapter() As eme_life_ins_tblsTableAdapter
            Get
                Return Me._eme_life_ins_tblsTableAdapter
            End Get
            Set
                Me._eme_life_ins_tblsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property future_inc_tblTableAdapter() As future_inc_tblTableAdapter
            Get
                Return Me._future_inc_tblTableAdapter
            End Get
            Set
                Me._future_inc_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property future_pay_tblTableAdapter() As future_pay_tblTableAdapter
            Get
                Return Me._future_pay_tblTableAdapter
            End Get
            Set
                Me._future_pay_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property payment_tblTableAdapter() As payment_tblTableAdapter
            Get
                Return Me._payment_tblTableAdapter
            End Get
            Set
                Me._payment_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property real_estate_tblTableAdapter() As real_estate_tblTableAdapter
            Get
                Return Me._real_estate_tblTableAdapter
            End Get
            Set
                Me._real_estate_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property second_life_tblTableAdapter() As second_life_tblTableAdapter
            Get
                Return Me._second_life_tblTableAdapter
            End Get
            Set
                Me._second_life_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property transfer_fund_tblTableAdapter() As transfer_fund_tblTableAdapter
            Get
                Return Me._transfer_fund_tblTableAdapter
            End Get
            Set
                Me._transfer_fund_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property user_tblTableAdapter() As user_tblTableAdapter
            Get
                Return Me._user_tblTableAdapter
            End Get
            Set
                Me._user_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property all_income_tblTableAdapter() As all_income_tblTableAdapter
            Get
                Return Me._all_income_tblTableAdapter
            End Get
            Set
                Me._all_income_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property oth_income_tblTableAdapter() As oth_income_tblTableAdapter
            Get
                Return Me._oth_income_tblTableAdapter
            End Get
            Set
                Me._oth_income_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tmp_imcome_tblTableAdapter() As tmp_imcome_tblTableAdapter
            Get
                Return Me._tmp_imcome_tblTableAdapter
            End Get
            Set
                Me._tmp_imcome_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property re_interd_tblTableAdapter() As re_interd_tblTableAdapter
            Get
                Return Me._re_interd_tblTableAdapter
            End Get
            Set
                Me._re_interd_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_mar_tblTableAdapter() As eme_chi_mar_tblTableAdapter
            Get
                Return Me._eme_chi_mar_tblTableAdapter
            End Get
            Set
                Me._eme_chi_mar_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_hou_yc_tblTableAdapter() As eme_hou_yc_tblTableAdapter
            Get
                Return Me._eme_hou_yc_tblTableAdapter
            End Get
            Set
                Me._eme_hou_yc_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_second_life_tblTableAdapter() As eme_second_life_tblTableAdapter
            Get
                Return Me._eme_second_life_tblTableAdapter
            End Get
            Set
                Me._eme_second_life_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_stru_tblTableAdapter() As fam_stru_tblTableAdapter
            Get
                Return Me._fam_stru_tblTableAdapter
            End Get
            Set
                Me._fam_stru_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property hou_yc_tblTableAdapter() As hou_yc_tblTableAdapter
            Get
                Return Me._hou_yc_tblTableAdapter
            End Get
            Set
                Me._hou_yc_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property family_tblTableAdapter() As family_tblTableAdapter
            Get
                Return Me._family_tblTableAdapter
            End Get
            Set
                Me._family_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_mar_tbl1TableAdapter() As eme_chi_mar_tbl1TableAdapter
            Get
                Return Me._eme_chi_mar_tbl1TableAdapter
            End Get
            Set
                Me._eme_chi_mar_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_mar_tbl2TableAdapter() As eme_chi_mar_tbl2TableAdapter
            Get
                Return Me._eme_chi_mar_tbl2TableAdapter
            End Get
            Set
                Me._eme_chi_mar_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_mar_tbl3TableAdapter() As eme_chi_mar_tbl3TableAdapter
            Get
                Return Me._eme_chi_mar_tbl3TableAdapter
            End Get
            Set
                Me._eme_chi_mar_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_house_tblTableAdapter() As eme_house_tblTableAdapter
            Get
                Return Me._eme_house_tblTableAdapter
            End Get
            Set
                Me._eme_house_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_house_tbl1TableAdapter() As eme_house_tbl1TableAdapter
            Get
                Return Me._eme_house_tbl1TableAdapter
            End Get
            Set
                Me._eme_house_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_house_tbl2TableAdapter() As eme_house_tbl2TableAdapter
            Get
                Return Me._eme_house_tbl2TableAdapter
            End Get
            Set
                Me._eme_house_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_house_tbl3TableAdapter() As eme_house_tbl3TableAdapter
            Get
                Return Me._eme_house_tbl3TableAdapter
            End Get
            Set
                Me._eme_house_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_second_life_tbl1TableAdapter() As eme_second_life_tbl1TableAdapter
            Get
                Return Me._eme_second_life_tbl1TableAdapter
            End Get
            Set
                Me._eme_second_life_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_second_life_tbl2TableAdapter() As eme_second_life_tbl2TableAdapter
            Get
                Return Me._eme_second_life_tbl2TableAdapter
            End Get
            Set
                Me._eme_second_life_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_second_life_tbl3TableAdapter() As eme_second_life_tbl3TableAdapter
            Get
                Return Me._eme_second_life_tbl3TableAdapter
            End Get
            Set
                Me._eme_second_life_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property arrd_found_tblTableAdapter() As arrd_found_tblTableAdapter
            Get
                Return Me._arrd_found_tblTableAdapter
            End Get
            Set
                Me._arrd_found_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property arrd_found_tbl1TableAdapter() As arrd_found_tbl1TableAdapter
            Get
                Return Me._arrd_found_tbl1TableAdapter
            End Get
            Set
                Me._arrd_found_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property arrd_found_tbl2TableAdapter() As arrd_found_tbl2TableAdapter
            Get
                Return Me._arrd_found_tbl2TableAdapter
            End Get
            Set
                Me._arrd_found_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property arrd_found_tbl3TableAdapter() As arrd_found_tbl3TableAdapter
            Get
                Return Me._arrd_found_tbl3TableAdapter
            End Get
            Set
                Me._arrd_found_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property change1_mstTableAdapter() As change1_mstTableAdapter
            Get
                Return Me._change1_mstTableAdapter
            End Get
            Set
                Me._change1_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property increase_budget_ain_tblTableAdapter() As increase_budget_ain_tblTableAdapter
            Get
                Return Me._increase_budget_ain_tblTableAdapter
            End Get
            Set
                Me._increase_budget_ain_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property all_incomeyear_tblTableAdapter() As all_incomeyear_tblTableAdapter
            Get
                Return Me._all_incomeyear_tblTableAdapter
            End Get
            Set
                Me._all_incomeyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property oth_incomeyear_tblTableAdapter() As oth_incomeyear_tblTableAdapter
            Get
                Return Me._oth_incomeyear_tblTableAdapter
            End Get
            Set
                Me._oth_incomeyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tmp_imcomeyear_tblTableAdapter() As tmp_imcomeyear_tblTableAdapter
            Get
                Return Me._tmp_imcomeyear_tblTableAdapter
            End Get
            Set
                Me._tmp_imcomeyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ano_imcomeyear_tblTableAdapter() As ano_imcomeyear_tblTableAdapter
            Get
                Return Me._ano_imcomeyear_tblTableAdapter
            End Get
            Set
                Me._ano_imcomeyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property soc_insyear_tblTableAdapter() As soc_insyear_tblTableAdapter
            Get
                Return Me._soc_insyear_tblTableAdapter
            End Get
            Set
                Me._soc_insyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property taxyear_tblTableAdapter() As taxyear_tblTableAdapter
            Get
                Return Me._taxyear_tblTableAdapter
            End Get
            Set
                Me._taxyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property paymentyear_tblTableAdapter() As paymentyear_tblTableAdapter
            Get
                Return Me._paymentyear_tblTableAdapter
            End Get
            Set
                Me._paymentyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property loanyear_tblTableAdapter() As loanyear_tblTableAdapter
            Get
                Return Me._loanyear_tblTableAdapter
            End Get
            Set
                Me._loanyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property life_insyear_tblTableAdapter() As life_insyear_tblTableAdapter
            Get
                Return Me._life_insyear_tblTableAdapter
            End Get
            Set
                Me._life_insyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property damage_insyear_tblTableAdapter() As damage_insyear_tblTableAdapter
            Get
                Return Me._damage_insyear_tblTableAdapter
            End Get
            Set
                Me._damage_insyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property durable_goodsyear_tblTableAdapter() As durable_goodsyear_tblTableAdapter
            Get
                Return Me._durable_goodsyear_tblTableAdapter
            End Get
            Set
                Me._durable_goodsyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property leisureyear_tblTableAdapter() As leisureyear_tblTableAdapter
            Get
                Return Me._leisureyear_tblTableAdapter
            End Get
            Set
                Me._leisureyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property second_lifyear_tblTableAdapter() As second_lifyear_tblTableAdapter
            Get
                Return Me._second_lifyear_tblTableAdapter
            End Get
            Set
                Me._second_lifyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_maryear_tblTableAdapter() As child_maryear_tblTableAdapter
            Get
                Return Me._child_maryear_tblTableAdapter
            End Get
            Set
                Me._child_maryear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property houseyear_tblTableAdapter() As houseyear_tblTableAdapter
            Get
                Return Me._houseyear_tblTableAdapter
            End Get
            Set
                Me._houseyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property surpen_faiyear_tblTableAdapter() As surpen_faiyear_tblTableAdapter
            Get
                Return Me._surpen_faiyear_tblTableAdapter
            End Get
            Set
                Me._surpen_faiyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_eduyear_tblTableAdapter() As child_eduyear_tblTableAdapter
            Get
                Return Me._child_eduyear_tblTableAdapter
            End Get
            Set
                Me._child_eduyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property re_interdyear_tblTableAdapter() As re_interdyear_tblTableAdapter
            Get
                Return Me._re_interdyear_tblTableAdapter
            End Get
            Set
                Me._re_interdyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property disurv_mstTableAdapter() As disurv_mstTableAdapter
            Get
                Return Me._disurv_mstTableAdapter
            End Get
            Set
                Me._disurv_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property surpen_fai_tblTableAdapter() As surpen_fai_tblTableAdapter
            Get
                Return Me._surpen_fai_tblTableAdapter
            End Get
            Set
                Me._surpen_fai_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property edu_mstTableAdapter() As edu_mstTableAdapter
            Get
                Return Me._edu_mstTableAdapter
            End Get
            Set
                Me._edu_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_durable_goodsyear_tblTableAdapter() As eme_durable_goodsyear_tblTableAdapter
            Get
                Return Me._eme_durable_goodsyear_tblTableAdapter
            End Get
            Set
                Me._eme_durable_goodsyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_leisureyear_tblTableAdapter() As eme_leisureyear_tblTableAdapter
            Get
                Return Me._eme_leisureyear_tblTableAdapter
            End Get
            Set
                Me._eme_leisureyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_second_lifeyear_tblTableAdapter() As eme_second_lifeyear_tblTableAdapter
            Get
                Return Me._eme_second_lifeyear_tblTableAdapter
            End Get
            Set
                Me._eme_second_lifeyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_child_maryear_tblTableAdapter() As eme_child_maryear_tblTableAdapter
            Get
                Return Me._eme_child_maryear_tblTableAdapter
            End Get
            Set
                Me._eme_child_maryear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property arrd_found_dyear_tblTableAdapter() As arrd_found_dyear_tblTableAdapter
            Get
                Return Me._arrd_found_dyear_tblTableAdapter
            End Get
            Set
                Me._arrd_found_dyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tblTableAdapter() As child_edu_tblTableAdapter
            Get
                Return Me._child_edu_tblTableAdapter
            End Get
            Set
                Me._child_edu_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl1TableAdapter() As child_edu_tbl1TableAdapter
            Get
                Return Me._child_edu_tbl1TableAdapter
            End Get
            Set
                Me._child_edu_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property increase_budget_in_tblTableAdapter() As increase_budget_in_tblTableAdapter
            Get
                Return Me._increase_budget_in_tblTableAdapter
            End Get
            Set
                Me._increase_budget_in_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property increase_budget_pay_tblTableAdapter() As increase_budget_pay_tblTableAdapter
            Get
                Return Me._increase_budget_pay_tblTableAdapter
            End Get
            Set
                Me._increase_budget_pay_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property bus_bene_dyear_tblTableAdapter() As bus_bene_dyear_tblTableAdapter
            Get
                Return Me._bus_bene_dyear_tblTableAdapter
            End Get
            Set
                Me._bus_bene_dyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property bus_bene_cyear_tblTableAdapter() As bus_bene_cyear_tblTableAdapter
            Get
                Return Me._bus_bene_cyear_tblTableAdapter
            End Get
            Set
                Me._bus_bene_cyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_houseyear_tblTableAdapter() As eme_houseyear_tblTableAdapter
            Get
                Return Me._eme_houseyear_tblTableAdapter
            End Get
            Set
                Me._eme_houseyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property pension_cal_tblTableAdapter() As pension_cal_tblTableAdapter
            Get
                Return Me._pension_cal_tblTableAdapter
            End Get
            Set
                Me._pension_cal_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property earnings_rate_tblTableAdapter() As earnings_rate_tblTableAdapter
            Get
                Return Me._earnings_rate_tblTableAdapter
            End Get
            Set
                Me._earnings_rate_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property increase_budget_dep_tblTableAdapter() As increase_budget_dep_tblTableAdapter
            Get
                Return Me._increase_budget_dep_tblTableAdapter
            End Get
            Set
                Me._increase_budget_dep_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_ano_incomeyear_tblTableAdapter() As eme_ano_incomeyear_tblTableAdapter
            Get
                Return Me._eme_ano_incomeyear_tblTableAdapter
            End Get
            Set
                Me._eme_ano_incomeyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_re_interdyear_tblTableAdapter() As eme_re_interdyear_tblTableAdapter
            Get
                Return Me._eme_re_interdyear_tblTableAdapter
            End Get
            Set
                Me._eme_re_interdyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_soc_ins_tblTableAdapter() As eme_soc_ins_tblTableAdapter
            Get
                Return Me._eme_soc_ins_tblTableAdapter
            End Get
            Set
                Me._eme_soc_ins_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_soc_insyear_tblTableAdapter() As eme_soc_insyear_tblTableAdapter
            Get
                Return Me._eme_soc_insyear_tblTableAdapter
            End Get
            Set
                Me._eme_soc_insyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_tax_tblTableAdapter() As eme_tax_tblTableAdapter
            Get
                Return Me._eme_tax_tblTableAdapter
            End Get
            Set
                Me._eme_tax_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_taxyear_tblTableAdapter() As eme_taxyear_tblTableAdapter
            Get
                Return Me._eme_taxyear_tblTableAdapter
            End Get
            Set
                Me._eme_taxyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property arrd_found_c1year_tblTableAdapter() As arrd_found_c1year_tblTableAdapter
            Get
                Return Me._arrd_found_c1year_tblTableAdapter
            End Get
            Set
                Me._arrd_found_c1year_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property arrd_found_c2year_tblTableAdapter() As arrd_found_c2year_tblTableAdapter
            Get
                Return Me._arrd_found_c2year_tblTableAdapter
            End Get
            Set
                Me._arrd_found_c2year_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tblTableAdapter() As eme_chi_edu_tblTableAdapter
            Get
                Return Me._eme_chi_edu_tblTableAdapter
            End Get
            Set
                Me._eme_chi_edu_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl1_1TableAdapter() As eme_chi_edu_tbl1_1TableAdapter
            Get
                Return Me._eme_chi_edu_tbl1_1TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl1_1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl2TableAdapter() As child_edu_tbl2TableAdapter
            Get
                Return Me._child_edu_tbl2TableAdapter
            End Get
            Set
                Me._child_edu_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl3TableAdapter() As child_edu_tbl3TableAdapter
            Get
                Return Me._child_edu_tbl3TableAdapter
            End Get
            Set
                Me._child_edu_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl4TableAdapter() As child_edu_tbl4TableAdapter
            Get
                Return Me._child_edu_tbl4TableAdapter
            End Get
            Set
                Me._child_edu_tbl4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl5TableAdapter() As child_edu_tbl5TableAdapter
            Get
                Return Me._child_edu_tbl5TableAdapter
            End Get
            Set
                Me._child_edu_tbl5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl6TableAdapter() As child_edu_tbl6TableAdapter
            Get
                Return Me._child_edu_tbl6TableAdapter
            End Get
            Set
                Me._child_edu_tbl6TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl7TableAdapter() As child_edu_tbl7TableAdapter
            Get
                Return Me._child_edu_tbl7TableAdapter
            End Get
            Set
                Me._child_edu_tbl7TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl8TableAdapter() As child_edu_tbl8TableAdapter
            Get
                Return Me._child_edu_tbl8TableAdapter
            End Get
            Set
                Me._child_edu_tbl8TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_child_eduyear_tblTableAdapter() As eme_child_eduyear_tblTableAdapter
            Get
                Return Me._eme_child_eduyear_tblTableAdapter
            End Get
            Set
                Me._eme_child_eduyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_loanyear_tblTableAdapter() As eme_loanyear_tblTableAdapter
            Get
                Return Me._eme_loanyear_tblTableAdapter
            End Get
            Set
                Me._eme_loanyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_life_insyear_tblTableAdapter() As eme_life_insyear_tblTableAdapter
            Get
                Return Me._eme_life_insyear_tblTableAdapter
            End Get
            Set
                Me._eme_life_insyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_damage_insyear_tblTableAdapter() As eme_damage_insyear_tblTableAdapter
            Get
                Return Me._eme_damage_insyear_tblTableAdapter
            End Get
            Set
                Me._eme_damage_insyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl1_2TableAdapter() As eme_chi_edu_tbl1_2TableAdapter
            Get
                Return Me._eme_chi_edu_tbl1_2TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl1_2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl1_3TableAdapter() As eme_chi_edu_tbl1_3TableAdapter
            Get
                Return Me._eme_chi_edu_tbl1_3TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl1_3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl1_4TableAdapter() As eme_chi_edu_tbl1_4TableAdapter
            Get
                Return Me._eme_chi_edu_tbl1_4TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl1_4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl1_5TableAdapter() As eme_chi_edu_tbl1_5TableAdapter
            Get
                Return Me._eme_chi_edu_tbl1_5TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl1_5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl1_6TableAdapter() As eme_chi_edu_tbl1_6TableAdapter
            Get
                Return Me._eme_chi_edu_tbl1_6TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl1_6TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl1_7TableAdapter() As eme_chi_edu_tbl1_7TableAdapter
            Get
                Return Me._eme_chi_edu_tbl1_7TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl1_7TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl1_8TableAdapter() As eme_chi_edu_tbl1_8TableAdapter
            Get
                Return Me._eme_chi_edu_tbl1_8TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl1_8TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl2_1TableAdapter() As eme_chi_edu_tbl2_1TableAdapter
            Get
                Return Me._eme_chi_edu_tbl2_1TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl2_1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl2_2TableAdapter() As eme_chi_edu_tbl2_2TableAdapter
            Get
                Return Me._eme_chi_edu_tbl2_2TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl2_2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl2_3TableAdapter() As eme_chi_edu_tbl2_3TableAdapter
            Get
                Return Me._eme_chi_edu_tbl2_3TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl2_3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl2_4TableAdapter() As eme_chi_edu_tbl2_4TableAdapter
            Get
                Return Me._eme_chi_edu_tbl2_4TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl2_4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl2_5TableAdapter() As eme_chi_edu_tbl2_5TableAdapter
            Get
                Return Me._eme_chi_edu_tbl2_5TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl2_5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl2_6TableAdapter() As eme_chi_edu_tbl2_6TableAdapter
            Get
                Return Me._eme_chi_edu_tbl2_6TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl2_6TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl2_7TableAdapter() As eme_chi_edu_tbl2_7TableAdapter
            Get
                Return Me._eme_chi_edu_tbl2_7TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl2_7TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl2_8TableAdapter() As eme_chi_edu_tbl2_8TableAdapter
            Get
                Return Me._eme_chi_edu_tbl2_8TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl2_8TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl3_1TableAdapter() As eme_chi_edu_tbl3_1TableAdapter
            Get
                Return Me._eme_chi_edu_tbl3_1TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl3_1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl3_2TableAdapter() As eme_chi_edu_tbl3_2TableAdapter
            Get
                Return Me._eme_chi_edu_tbl3_2TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl3_2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl3_3TableAdapter() As eme_chi_edu_tbl3_3TableAdapter
            Get
                Return Me._eme_chi_edu_tbl3_3TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl3_3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl3_4TableAdapter() As eme_chi_edu_tbl3_4TableAdapter
            Get
                Return Me._eme_chi_edu_tbl3_4TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl3_4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl3_5TableAdapter() As eme_chi_edu_tbl3_5TableAdapter
            Get
                Return Me._eme_chi_edu_tbl3_5TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl3_5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl3_6TableAdapter() As eme_chi_edu_tbl3_6TableAdapter
            Get
                Return Me._eme_chi_edu_tbl3_6TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl3_6TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl3_7TableAdapter() As eme_chi_edu_tbl3_7TableAdapter
            Get
                Return Me._eme_chi_edu_tbl3_7TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl3_7TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl3_8TableAdapter() As eme_chi_edu_tbl3_8TableAdapter
            Get
                Return Me._eme_chi_edu_tbl3_8TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl3_8TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl4_1TableAdapter() As eme_chi_edu_tbl4_1TableAdapter
            Get
                Return Me._eme_chi_edu_tbl4_1TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl4_1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl4_2TableAdapter() As eme_chi_edu_tbl4_2TableAdapter
            Get
                Return Me._eme_chi_edu_tbl4_2TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl4_2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl4_3TableAdapter() As eme_chi_edu_tbl4_3TableAdapter
            Get
                Return Me._eme_chi_edu_tbl4_3TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl4_3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl4_4TableAdapter() As eme_chi_edu_tbl4_4TableAdapter
            Get
                Return Me._eme_chi_edu_tbl4_4TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl4_4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl4_5TableAdapter() As eme_chi_edu_tbl4_5TableAdapter
            Get
                Return Me._eme_chi_edu_tbl4_5TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl4_5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl4_6TableAdapter() As eme_chi_edu_tbl4_6TableAdapter
            Get
                Return Me._eme_chi_edu_tbl4_6TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl4_6TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl4_7TableAdapter() As eme_chi_edu_tbl4_7TableAdapter
            Get
                Return Me._eme_chi_edu_tbl4_7TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl4_7TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl4_8TableAdapter() As eme_chi_edu_tbl4_8TableAdapter
            Get
                Return Me._eme_chi_edu_tbl4_8TableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl4_8TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fin_asset_tblTableAdapter() As fin_asset_tblTableAdapter
            Get
                Return Me._fin_asset_tblTableAdapter
            End Get
            Set
                Me._fin_asset_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property damage_ins_tblsTableAdapter() As damage_ins_tblsTableAdapter
            Get
                Return Me._damage_ins_tblsTableAdapter
            End Get
            Set
                Me._damage_ins_tblsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property life_ins_tblsTableAdapter() As life_ins_tblsTableAdapter
            Get
                Return Me._life_ins_tblsTableAdapter
            End Get
            Set
                Me._life_ins_tblsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property loan_tblsTableAdapter() As loan_tblsTableAdapter
            Get
                Return Me._loan_tblsTableAdapter
            End Get
            Set
                Me._loan_tblsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property yesno_mstTableAdapter() As yesno_mstTableAdapter
            Get
                Return Me._yesno_mstTableAdapter
            End Get
            Set
                Me._yesno_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property yesno_mst1TableAdapter() As yesno_mst1TableAdapter
            Get
                Return Me._yesno_mst1TableAdapter
            End Get
            Set
                Me._yesno_mst1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property surpen_fai_tbl1TableAdapter() As surpen_fai_tbl1TableAdapter
            Get
                Return Me._surpen_fai_tbl1TableAdapter
            End Get
            Set
                Me._surpen_fai_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property repayment_mst1TableAdapter() As repayment_mst1TableAdapter
            Get
                Return Me._repayment_mst1TableAdapter
            End Get
            Set
                Me._repayment_mst1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_loan_tblsTableAdapter() As eme_loan_tblsTableAdapter
            Get
                Return Me._eme_loan_tblsTableAdapter
            End Get
            Set
                Me._eme_loan_tblsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property durable_goods_tblTableAdapter() As durable_goods_tblTableAdapter
            Get
                Return Me._durable_goods_tblTableAdapter
            End Get
            Set
                Me._durable_goods_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property leisure_tblTableAdapter() As leisure_tblTableAdapter
            Get
                Return Me._leisure_tblTableAdapter
            End Get
            Set
                Me._leisure_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_dura_goods_tblTableAdapter() As eme_dura_goods_tblTableAdapter
            Get
                Return Me._eme_dura_goods_tblTableAdapter
            End Get
            Set
                Me._eme_dura_goods_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_dura_goods_tbl1TableAdapter() As eme_dura_goods_tbl1TableAdapter
            Get
                Return Me._eme_dura_goods_tbl1TableAdapter
            End Get
            Set
                Me._eme_dura_goods_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_dura_goods_tbl2TableAdapter() As eme_dura_goods_tbl2TableAdapter
            Get
                Return Me._eme_dura_goods_tbl2TableAdapter
            End Get
            Set
                Me._eme_dura_goods_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_dura_goods_tbl3TableAdapter() As eme_dura_goods_tbl3TableAdapter
            Get
                Return Me._eme_dura_goods_tbl3TableAdapter
            End Get
            Set
                Me._eme_dura_goods_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_leisure_tblTableAdapter() As eme_leisure_tblTableAdapter
            Get
                Return Me._eme_leisure_tblTableAdapter
            End Get
            Set
                Me._eme_leisure_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_leisure_tbl1TableAdapter() As eme_leisure_tbl1TableAdapter
            Get
                Return Me._eme_leisure_tbl1TableAdapter
            End Get
            Set
                Me._eme_leisure_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_leisure_tbl2TableAdapter() As eme_leisure_tbl2TableAdapter
            Get
                Return Me._eme_leisure_tbl2TableAdapter
            End Get
            Set
                Me._eme_leisure_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_leisure_tbl3TableAdapter() As eme_leisure_tbl3TableAdapter
            Get
                Return Me._eme_leisure_tbl3TableAdapter
            End Get
            Set
                Me._eme_leisure_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_re_interd_tblTableAdapter() As eme_re_interd_tblTableAdapter
            Get
                Return Me._eme_re_interd_tblTableAdapter
            End Get
            Set
                Me._eme_re_interd_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_ano_income_tblTableAdapter() As eme_ano_income_tblTableAdapter
            Get
                Return Me._eme_ano_income_tblTableAdapter
            End Get
            Set
                Me._eme_ano_income_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_tmp_income_tblTableAdapter() As eme_tmp_income_tblTableAdapter
            Get
                Return Me._eme_tmp_income_tblTableAdapter
            End Get
            Set
                Me._eme_tmp_income_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_ano_incomeyear_tbl1TableAdapter() As eme_ano_incomeyear_tbl1TableAdapter
            Get
                Return Me._eme_ano_incomeyear_tbl1TableAdapter
            End Get
            Set
                Me._eme_ano_incomeyear_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_re_interdyear_tbl1TableAdapter() As eme_re_interdyear_tbl1TableAdapter
            Get
                Return Me._eme_re_interdyear_tbl1TableAdapter
            End Get
            Set
                Me._eme_re_interdyear_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_tmp_incomeyear_tbl1TableAdapter() As eme_tmp_incomeyear_tbl1TableAdapter
            Get
                Return Me._eme_tmp_incomeyear_tbl1TableAdapter
            End Get
            Set
                Me._eme_tmp_incomeyear_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property bus_bene_tblTableAdapter() As bus_bene_tblTableAdapter
            Get
                Return Me._bus_bene_tblTableAdapter
            End Get
            Set
                Me._bus_bene_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property bus_bene_tbl1TableAdapter() As bus_bene_tbl1TableAdapter
            Get
                Return Me._bus_bene_tbl1TableAdapter
            End Get
            Set
                Me._bus_bene_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ano_imcome_tblTableAdapter() As ano_imcome_tblTableAdapter
            Get
                Return Me._ano_imcome_tblTableAdapter
            End Get
            Set
                Me._ano_imcome_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property soc_ins_tblTableAdapter() As soc_ins_tblTableAdapter
            Get
                Return Me._soc_ins_tblTableAdapter
            End Get
            Set
                Me._soc_ins_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tax_tblTableAdapter() As tax_tblTableAdapter
            Get
                Return Me._tax_tblTableAdapter
            End Get
            Set
                Me._tax_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property emergency_pat_tblTableAdapter() As emergency_pat_tblTableAdapter
            Get
                Return Me._emergency_pat_tblTableAdapter
            End Get
            Set
                Me._emergency_pat_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property emergency_pat_tbl1TableAdapter() As emergency_pat_tbl1TableAdapter
            Get
                Return Me._emergency_pat_tbl1TableAdapter
            End Get
            Set
                Me._emergency_pat_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property emergency_pat_tbl2TableAdapter() As emergency_pat_tbl2TableAdapter
            Get
                Return Me._emergency_pat_tbl2TableAdapter
            End Get
            Set
                Me._emergency_pat_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property emergency_pat_tbl3TableAdapter() As emergency_pat_tbl3TableAdapter
            Get
                Return Me._emergency_pat_tbl3TableAdapter
            End Get
            Set
                Me._emergency_pat_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property from_to_tblTableAdapter() As from_to_tblTableAdapter
            Get
                Return Me._from_to_tblTableAdapter
            End Get
            Set
                Me._from_to_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_pat_tbl_f1TableAdapter() As fam_pat_tbl_f1TableAdapter
            Get
                Return Me._fam_pat_tbl_f1TableAdapter
            End Get
            Set
                Me._fam_pat_tbl_f1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fin_assetyear_tblTableAdapter() As fin_assetyear_tblTableAdapter
            Get
                Return Me._fin_assetyear_tblTableAdapter
            End Get
            Set
                Me._fin_assetyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property user_hist_tblTableAdapter() As user_hist_tblTableAdapter
            Get
                Return Me._user_hist_tblTableAdapter
            End Get
            Set
                Me._user_hist_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_pat_tbl1TableAdapter() As fam_pat_tbl1TableAdapter
            Get
                Return Me._fam_pat_tbl1TableAdapter
            End Get
            Set
                Me._fam_pat_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_pat_tbl2TableAdapter() As fam_pat_tbl2TableAdapter
            Get
                Return Me._fam_pat_tbl2TableAdapter
            End Get
            Set
                Me._fam_pat_tbl2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_pat_tbl3TableAdapter() As fam_pat_tbl3TableAdapter
            Get
                Return Me._fam_pat_tbl3TableAdapter
            End Get
            Set
                Me._fam_pat_tbl3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_pat_tbl4TableAdapter() As fam_pat_tbl4TableAdapter
            Get
                Return Me._fam_pat_tbl4TableAdapter
            End Get
            Set
                Me._fam_pat_tbl4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_pat_tbl5TableAdapter() As fam_pat_tbl5TableAdapter
            Get
                Return Me._fam_pat_tbl5TableAdapter
            End Get
            Set
                Me._fam_pat_tbl5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_pat_tblTableAdapter() As fam_pat_tblTableAdapter
            Get
                Return Me._fam_pat_tblTableAdapter
            End Get
            Set
                Me._fam_pat_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property house_tblTableAdapter() As house_tblTableAdapter
            Get
                Return Me._house_tblTableAdapter
            End Get
            Set
                Me._house_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ano_income_mstTableAdapter() As ano_income_mstTableAdapter
            Get
                Return Me._ano_income_mstTableAdapter
            End Get
            Set
                Me._ano_income_mstTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property child_edu_tbl_upvalTableAdapter() As child_edu_tbl_upvalTableAdapter
            Get
                Return Me._child_edu_tbl_upvalTableAdapter
            End Get
            Set
                Me._child_edu_tbl_upvalTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_chi_edu_tbl_upvalTableAdapter() As eme_chi_edu_tbl_upvalTableAdapter
            Get
                Return Me._eme_chi_edu_tbl_upvalTableAdapter
            End Get
            Set
                Me._eme_chi_edu_tbl_upvalTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_tmp_incomeyear_tblTableAdapter() As eme_tmp_incomeyear_tblTableAdapter
            Get
                Return Me._eme_tmp_incomeyear_tblTableAdapter
            End Get
            Set
                Me._eme_tmp_incomeyear_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fam_stru_tbl_chiTableAdapter() As fam_stru_tbl_chiTableAdapter
            Get
                Return Me._fam_stru_tbl_chiTableAdapter
            End Get
            Set
                Me._fam_stru_tbl_chiTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property fin_asset_tbl1TableAdapter() As fin_asset_tbl1TableAdapter
            Get
                Return Me._fin_asset_tbl1TableAdapter
            End Get
            Set
                Me._fin_asset_tbl1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property damage_ins_tblssTableAdapter() As damage_ins_tblssTableAdapter
            Get
                Return Me._damage_ins_tblssTableAdapter
            End Get
            Set
                Me._damage_ins_tblssTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property life_ins_tblssTableAdapter() As life_ins_tblssTableAdapter
            Get
                Return Me._life_ins_tblssTableAdapter
            End Get
            Set
                Me._life_ins_tblssTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property loan_tblTableAdapter() As loan_tblTableAdapter
            Get
                Return Me._loan_tblTableAdapter
            End Get
            Set
                Me._loan_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_damage_ins_tblssTableAdapter() As eme_damage_ins_tblssTableAdapter
            Get
                Return Me._eme_damage_ins_tblssTableAdapter
            End Get
            Set
                Me._eme_damage_ins_tblssTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_life_ins_tblssTableAdapter() As eme_life_ins_tblssTableAdapter
            Get
                Return Me._eme_life_ins_tblssTableAdapter
            End Get
            Set
                Me._eme_life_ins_tblssTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_loan_tblTableAdapter() As eme_loan_tblTableAdapter
            Get
                Return Me._eme_loan_tblTableAdapter
            End Get
            Set
                Me._eme_loan_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property damage_ins_tblTableAdapter() As damage_ins_tblTableAdapter
            Get
                Return Me._damage_ins_tblTableAdapter
            End Get
            Set
                Me._damage_ins_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property life_ins_tblTableAdapter() As life_ins_tblTableAdapter
            Get
                Return Me._life_ins_tblTableAdapter
            End Get
            Set
                Me._life_ins_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_damage_ins_tblTableAdapter() As eme_damage_ins_tblTableAdapter
            Get
                Return Me._eme_damage_ins_tblTableAdapter
            End Get
            Set
                Me._eme_damage_ins_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property eme_life_ins_tblTableAdapter() As eme_life_ins_tblTableAdapter
            Get
                Return Me._eme_life_ins_tblTableAdapter
            End Get
            Set
                Me._eme_life_ins_tblTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As moneyDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._relation_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.relation_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._relation_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sex_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.sex_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sex_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._asset_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.asset_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._asset_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._build_type_mst1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.build_type_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._build_type_mst1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._build_type_mst2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.build_type_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._build_type_mst2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._da_tax_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.da_tax_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._da_tax_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._da_type_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.da_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._da_type_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._durable_goods_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.durable_goods_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._durable_goods_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._emergency_in_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.emergency_in_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._emergency_in_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._era_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.era_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._era_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._hc_type_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.hc_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._hc_type_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._hh_item_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.hh_item_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._hh_item_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._house_inv_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.house_inv_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._house_inv_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._house_rep_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.house_rep_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._house_rep_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._if_sel_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.if_sel_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._if_sel_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._leisure_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.leisure_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._leisure_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._li_company_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.li_company_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._li_company_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._li_tax_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.li_tax_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._li_tax_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._li_type_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.li_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._li_type_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._loan_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.loan_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._loan_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._re_interd_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.re_interd_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._re_interd_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._repayment_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.repayment_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._repayment_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._setting_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.setting_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._setting_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tmp_income_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tmp_income_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tmp_income_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._user_type_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.user_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._user_type_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._move_num_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.move_num_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._move_num_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._da_company_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.da_company_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._da_company_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_mar_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_mar_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_mar_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_fut_inc_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_fut_inc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_fut_inc_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_life_ins_tblsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._future_inc_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.future_inc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._future_inc_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._future_pay_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.future_pay_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._future_pay_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._payment_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.payment_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._payment_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._real_estate_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.real_estate_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._real_estate_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._second_life_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.second_life_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._second_life_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._transfer_fund_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.transfer_fund_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._transfer_fund_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._user_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.user_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._user_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._all_income_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.all_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._all_income_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._oth_income_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.oth_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._oth_income_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tmp_imcome_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tmp_imcome_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tmp_imcome_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._re_interd_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.re_interd_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._re_interd_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_hou_yc_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_hou_yc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_hou_yc_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_second_life_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_stru_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_stru_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_stru_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._hou_yc_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.hou_yc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._hou_yc_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._family_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.family_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._family_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_house_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_house_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_house_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_house_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_house_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._arrd_found_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._arrd_found_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._change1_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.change1_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._change1_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._increase_budget_ain_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.increase_budget_ain_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._increase_budget_ain_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._all_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.all_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._all_incomeyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._oth_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.oth_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._oth_incomeyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tmp_imcomeyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tmp_imcomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tmp_imcomeyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ano_imcomeyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ano_imcomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ano_imcomeyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._soc_insyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.soc_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._soc_insyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._taxyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.taxyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._taxyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._paymentyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.paymentyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._paymentyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._loanyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.loanyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._loanyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._life_insyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.life_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._life_insyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._damage_insyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.damage_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._damage_insyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._durable_goodsyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.durable_goodsyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._durable_goodsyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._leisureyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.leisureyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._leisureyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._second_lifyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.second_lifyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._second_lifyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_maryear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_maryear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_maryear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._houseyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.houseyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._houseyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._surpen_faiyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.surpen_faiyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._surpen_faiyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_eduyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_eduyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_eduyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._re_interdyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.re_interdyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._re_interdyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._disurv_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.disurv_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._disurv_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._surpen_fai_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.surpen_fai_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._surpen_fai_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._edu_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.edu_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._edu_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_durable_goodsyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_durable_goodsyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_durable_goodsyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_leisureyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_leisureyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_leisureyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_second_lifeyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_second_lifeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_second_lifeyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_child_maryear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_child_maryear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_child_maryear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._arrd_found_dyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.arrd_found_dyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._arrd_found_dyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._increase_budget_in_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.increase_budget_in_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._increase_budget_in_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._increase_budget_pay_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.increase_budget_pay_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._increase_budget_pay_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._bus_bene_dyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.bus_bene_dyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._bus_bene_dyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._bus_bene_cyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.bus_bene_cyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._bus_bene_cyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_houseyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_houseyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_houseyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pension_cal_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.pension_cal_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pension_cal_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._earnings_rate_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.earnings_rate_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._earnings_rate_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._increase_budget_dep_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.increase_budget_dep_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._increase_budget_dep_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_ano_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_ano_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_ano_incomeyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_re_interdyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_re_interdyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_re_interdyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_soc_ins_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_soc_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_soc_ins_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_soc_insyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_soc_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_soc_insyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_tax_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_tax_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_tax_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_taxyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_taxyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_taxyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._arrd_found_c1year_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.arrd_found_c1year_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._arrd_found_c1year_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._arrd_found_c2year_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.arrd_found_c2year_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._arrd_found_c2year_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl4TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl4TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl5TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl5TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl6TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl6TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl7TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl7TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl8TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl8TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_child_eduyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_child_eduyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_child_eduyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_loanyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_loanyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_loanyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_life_insyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_life_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_life_insyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_damage_insyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_damage_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_damage_insyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_4TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_4TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_5TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_5TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_6TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_6TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_7TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_7TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_8TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_8TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_4TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_4TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_5TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_5TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_6TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_6TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_7TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_7TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_8TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_8TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_4TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_4TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_5TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_5TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_6TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_6TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_7TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_7TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_8TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_8TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_4TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_4TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_5TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_5TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_6TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_6TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_7TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_7TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_8TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_8TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fin_asset_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fin_asset_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fin_asset_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._damage_ins_tblsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._life_ins_tblsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.life_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._life_ins_tblsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._loan_tblsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.loan_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._loan_tblsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._yesno_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.yesno_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._yesno_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._yesno_mst1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.yesno_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._yesno_mst1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._surpen_fai_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.surpen_fai_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._surpen_fai_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._repayment_mst1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.repayment_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._repayment_mst1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_loan_tblsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_loan_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_loan_tblsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._durable_goods_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.durable_goods_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._durable_goods_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._leisure_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.leisure_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._leisure_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_leisure_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_re_interd_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_re_interd_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_re_interd_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_ano_income_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_ano_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_ano_income_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_tmp_income_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_tmp_income_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_ano_incomeyear_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_ano_incomeyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_ano_incomeyear_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_re_interdyear_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_re_interdyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_re_interdyear_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_tmp_incomeyear_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_incomeyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_tmp_incomeyear_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._bus_bene_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.bus_bene_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._bus_bene_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._bus_bene_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.bus_bene_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._bus_bene_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ano_imcome_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ano_imcome_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ano_imcome_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._soc_ins_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.soc_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._soc_ins_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tax_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tax_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tax_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._emergency_pat_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._from_to_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.from_to_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._from_to_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl_f1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl_f1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl_f1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fin_assetyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fin_assetyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fin_assetyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._user_hist_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.user_hist_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._user_hist_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl3TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl3TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl4TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl4TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl5TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl5TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_pat_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_pat_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._house_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.house_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._house_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ano_income_mstTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ano_income_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ano_income_mstTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl_upvalTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl_upval.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._child_edu_tbl_upvalTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl_upvalTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl_upval.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl_upvalTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_tmp_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_tmp_incomeyear_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fam_stru_tbl_chiTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fam_stru_tbl_chi.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fam_stru_tbl_chiTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._fin_asset_tbl1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.fin_asset_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._fin_asset_tbl1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblssTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._damage_ins_tblssTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._life_ins_tblssTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.life_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._life_ins_tblssTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._loan_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.loan_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._loan_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblssTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblssTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_life_ins_tblssTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblssTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_loan_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_loan_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_loan_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._damage_ins_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._life_ins_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.life_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._life_ins_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eme_life_ins_tblTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As moneyDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._relation_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.relation_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._relation_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._sex_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.sex_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._sex_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._asset_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.asset_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._asset_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._build_type_mst1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.build_type_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._build_type_mst1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._build_type_mst2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.build_type_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._build_type_mst2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._da_tax_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.da_tax_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._da_tax_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._da_type_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.da_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._da_type_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._durable_goods_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.durable_goods_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._durable_goods_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._emergency_in_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.emergency_in_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._emergency_in_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._era_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.era_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._era_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._hc_type_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.hc_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._hc_type_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._hh_item_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.hh_item_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._hh_item_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._house_inv_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.house_inv_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._house_inv_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._house_rep_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.house_rep_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._house_rep_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._if_sel_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.if_sel_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._if_sel_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._leisure_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.leisure_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._leisure_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._li_company_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.li_company_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._li_company_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._li_tax_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.li_tax_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._li_tax_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._li_type_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.li_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._li_type_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._loan_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.loan_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._loan_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._re_interd_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.re_interd_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._re_interd_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._repayment_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.repayment_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._repayment_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._setting_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.setting_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._setting_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tmp_income_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tmp_income_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tmp_income_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._user_type_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.user_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._user_type_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._move_num_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.move_num_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._move_num_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._da_company_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.da_company_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._da_company_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_mar_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_mar_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_mar_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_fut_inc_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_fut_inc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_fut_inc_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_life_ins_tblsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._future_inc_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.future_inc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._future_inc_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._future_pay_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.future_pay_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._future_pay_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._payment_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.payment_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._payment_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._real_estate_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.real_estate_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._real_estate_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._second_life_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.second_life_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._second_life_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._transfer_fund_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.transfer_fund_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._transfer_fund_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._user_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.user_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._user_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._all_income_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.all_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._all_income_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._oth_income_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.oth_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._oth_income_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tmp_imcome_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tmp_imcome_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tmp_imcome_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._re_interd_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.re_interd_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._re_interd_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_hou_yc_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_hou_yc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_hou_yc_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_second_life_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_stru_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_stru_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_stru_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._hou_yc_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.hou_yc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._hou_yc_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._family_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.family_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._family_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_house_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_house_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_house_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_house_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_house_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._arrd_found_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._arrd_found_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._change1_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.change1_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._change1_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._increase_budget_ain_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.increase_budget_ain_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._increase_budget_ain_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._all_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.all_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._all_incomeyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._oth_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.oth_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._oth_incomeyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tmp_imcomeyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tmp_imcomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tmp_imcomeyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ano_imcomeyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.ano_imcomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ano_imcomeyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._soc_insyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.soc_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._soc_insyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._taxyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.taxyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._taxyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._paymentyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.paymentyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._paymentyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._loanyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.loanyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._loanyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._life_insyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.life_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._life_insyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._damage_insyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.damage_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._damage_insyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._durable_goodsyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.durable_goodsyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._durable_goodsyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._leisureyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.leisureyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._leisureyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._second_lifyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.second_lifyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._second_lifyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_maryear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_maryear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_maryear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._houseyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.houseyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._houseyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._surpen_faiyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.surpen_faiyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._surpen_faiyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_eduyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_eduyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_eduyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._re_interdyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.re_interdyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._re_interdyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._disurv_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.disurv_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._disurv_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._surpen_fai_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.surpen_fai_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._surpen_fai_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._edu_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.edu_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._edu_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_durable_goodsyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_durable_goodsyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_durable_goodsyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_leisureyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_leisureyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_leisureyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_second_lifeyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_second_lifeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_second_lifeyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_child_maryear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_child_maryear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_child_maryear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._arrd_found_dyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.arrd_found_dyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._arrd_found_dyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._increase_budget_in_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.increase_budget_in_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._increase_budget_in_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._increase_budget_pay_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.increase_budget_pay_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._increase_budget_pay_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._bus_bene_dyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.bus_bene_dyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._bus_bene_dyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._bus_bene_cyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.bus_bene_cyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._bus_bene_cyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_houseyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_houseyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_houseyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pension_cal_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.pension_cal_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pension_cal_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._earnings_rate_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.earnings_rate_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._earnings_rate_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._increase_budget_dep_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.increase_budget_dep_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._increase_budget_dep_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_ano_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_ano_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_ano_incomeyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_re_interdyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_re_interdyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_re_interdyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_soc_ins_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_soc_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_soc_ins_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_soc_insyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_soc_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_soc_insyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_tax_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_tax_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_tax_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_taxyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_taxyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_taxyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._arrd_found_c1year_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.arrd_found_c1year_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._arrd_found_c1year_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._arrd_found_c2year_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.arrd_found_c2year_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._arrd_found_c2year_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl4TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl4TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl5TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl5TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl6TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl6TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl7TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl7TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl8TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl8TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_child_eduyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_child_eduyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_child_eduyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_loanyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_loanyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_loanyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_life_insyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_life_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_life_insyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_damage_insyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_damage_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_damage_insyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_4TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_4TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_5TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_5TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_6TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_6TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_7TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_7TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_8TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_8TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_4TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_4TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_5TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_5TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_6TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_6TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_7TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_7TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_8TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_8TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_4TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_4TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_5TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_5TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_6TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_6TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_7TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_7TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_8TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_8TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_4TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_4TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_5TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_5TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_6TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_6TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_7TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_7TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_8TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_8TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fin_asset_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fin_asset_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fin_asset_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._damage_ins_tblsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._life_ins_tblsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.life_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._life_ins_tblsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._loan_tblsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.loan_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._loan_tblsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._yesno_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.yesno_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._yesno_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._yesno_mst1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.yesno_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._yesno_mst1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._surpen_fai_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.surpen_fai_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._surpen_fai_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._repayment_mst1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.repayment_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._repayment_mst1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_loan_tblsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_loan_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_loan_tblsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._durable_goods_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.durable_goods_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._durable_goods_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._leisure_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.leisure_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._leisure_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_leisure_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_re_interd_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_re_interd_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_re_interd_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_ano_income_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_ano_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_ano_income_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_tmp_income_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_tmp_income_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_ano_incomeyear_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_ano_incomeyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_ano_incomeyear_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_re_interdyear_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_re_interdyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_re_interdyear_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_tmp_incomeyear_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_incomeyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_tmp_incomeyear_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._bus_bene_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.bus_bene_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._bus_bene_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._bus_bene_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.bus_bene_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._bus_bene_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ano_imcome_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.ano_imcome_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ano_imcome_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._soc_ins_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.soc_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._soc_ins_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tax_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tax_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tax_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._emergency_pat_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._from_to_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.from_to_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._from_to_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl_f1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl_f1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl_f1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fin_assetyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fin_assetyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fin_assetyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._user_hist_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.user_hist_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._user_hist_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl3TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl3TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl4TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl4TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl5TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl5TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_pat_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_pat_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._house_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.house_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._house_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ano_income_mstTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.ano_income_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ano_income_mstTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl_upvalTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl_upval.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._child_edu_tbl_upvalTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl_upvalTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl_upval.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl_upvalTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_tmp_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_tmp_incomeyear_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fam_stru_tbl_chiTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fam_stru_tbl_chi.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fam_stru_tbl_chiTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._fin_asset_tbl1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.fin_asset_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._fin_asset_tbl1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblssTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._damage_ins_tblssTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._life_ins_tblssTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.life_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._life_ins_tblssTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._loan_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.loan_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._loan_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblssTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblssTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_life_ins_tblssTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblssTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_loan_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_loan_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_loan_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._damage_ins_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._life_ins_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.life_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._life_ins_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eme_life_ins_tblTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As moneyDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._eme_life_ins_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._life_ins_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.life_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._life_ins_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._damage_ins_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_loan_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_loan_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_loan_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_life_ins_tblssTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblssTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblssTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblssTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._loan_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.loan_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._loan_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._life_ins_tblssTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.life_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._life_ins_tblssTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblssTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tblss.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._damage_ins_tblssTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fin_asset_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fin_asset_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fin_asset_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_stru_tbl_chiTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_stru_tbl_chi.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_stru_tbl_chiTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_tmp_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_tmp_incomeyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl_upvalTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl_upval.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl_upvalTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl_upvalTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl_upval.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl_upvalTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ano_income_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ano_income_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ano_income_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._house_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.house_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._house_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_pat_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_pat_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl5TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl5TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl4TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl4TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._user_hist_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.user_hist_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._user_hist_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fin_assetyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fin_assetyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fin_assetyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_pat_tbl_f1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_pat_tbl_f1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_pat_tbl_f1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._from_to_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.from_to_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._from_to_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._emergency_pat_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._emergency_pat_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.emergency_pat_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._emergency_pat_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tax_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tax_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tax_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._soc_ins_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.soc_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._soc_ins_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ano_imcome_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ano_imcome_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ano_imcome_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._bus_bene_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.bus_bene_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._bus_bene_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._bus_bene_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.bus_bene_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._bus_bene_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_tmp_incomeyear_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_incomeyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_tmp_incomeyear_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_re_interdyear_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_re_interdyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_re_interdyear_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_ano_incomeyear_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_ano_incomeyear_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_ano_incomeyear_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_tmp_income_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_tmp_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_tmp_income_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_ano_income_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_ano_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_ano_income_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_re_interd_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_re_interd_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_re_interd_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_leisure_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_leisure_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_leisure_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_leisure_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_dura_goods_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_dura_goods_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_dura_goods_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._leisure_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.leisure_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._leisure_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._durable_goods_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.durable_goods_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._durable_goods_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_loan_tblsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_loan_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_loan_tblsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._repayment_mst1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.repayment_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._repayment_mst1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._surpen_fai_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.surpen_fai_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._surpen_fai_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._yesno_mst1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.yesno_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._yesno_mst1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._yesno_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.yesno_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._yesno_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._loan_tblsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.loan_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._loan_tblsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._life_ins_tblsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.life_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._life_ins_tblsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._damage_ins_tblsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.damage_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._damage_ins_tblsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fin_asset_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fin_asset_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fin_asset_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_8TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_8TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_7TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_7TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_6TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_6TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_5TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_5TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_4TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_4TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl4_1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl4_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl4_1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_8TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_8TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_7TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_7TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_6TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_6TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_5TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_5TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_4TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_4TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl3_1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl3_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl3_1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_8TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_8TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_7TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_7TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_6TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_6TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_5TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_5TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_4TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_4TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl2_1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl2_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl2_1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_8TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_8TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_7TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_7TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_6TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_6TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_5TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_5TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_4TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_4TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_damage_insyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_damage_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_damage_insyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_life_insyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_life_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_life_insyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_loanyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_loanyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_loanyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_child_eduyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_child_eduyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_child_eduyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl8TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl8.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl8TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl7TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl7.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl7TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl6TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl6.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl6TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl5TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl5.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl5TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl4TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl4.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl4TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tbl1_1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl1_1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tbl1_1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_edu_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_edu_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_edu_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._arrd_found_c2year_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.arrd_found_c2year_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._arrd_found_c2year_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._arrd_found_c1year_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.arrd_found_c1year_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._arrd_found_c1year_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_taxyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_taxyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_taxyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_tax_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_tax_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_tax_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_soc_insyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_soc_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_soc_insyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_soc_ins_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_soc_ins_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_soc_ins_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_re_interdyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_re_interdyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_re_interdyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_ano_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_ano_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_ano_incomeyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._increase_budget_dep_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.increase_budget_dep_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._increase_budget_dep_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._earnings_rate_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.earnings_rate_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._earnings_rate_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pension_cal_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.pension_cal_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pension_cal_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_houseyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_houseyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_houseyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._bus_bene_cyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.bus_bene_cyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._bus_bene_cyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._bus_bene_dyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.bus_bene_dyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._bus_bene_dyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._increase_budget_pay_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.increase_budget_pay_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._increase_budget_pay_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._increase_budget_in_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.increase_budget_in_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._increase_budget_in_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_edu_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_edu_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_edu_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._arrd_found_dyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.arrd_found_dyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._arrd_found_dyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_child_maryear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_child_maryear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_child_maryear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_second_lifeyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_second_lifeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_second_lifeyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_leisureyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_leisureyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_leisureyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_durable_goodsyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_durable_goodsyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_durable_goodsyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._edu_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.edu_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._edu_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._surpen_fai_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.surpen_fai_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._surpen_fai_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._disurv_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.disurv_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._disurv_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._re_interdyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.re_interdyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._re_interdyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_eduyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_eduyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_eduyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._surpen_faiyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.surpen_faiyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._surpen_faiyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._houseyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.houseyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._houseyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_maryear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_maryear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_maryear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._second_lifyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.second_lifyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._second_lifyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._leisureyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.leisureyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._leisureyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._durable_goodsyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.durable_goodsyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._durable_goodsyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._damage_insyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.damage_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._damage_insyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._life_insyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.life_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._life_insyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._loanyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.loanyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._loanyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._paymentyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.paymentyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._paymentyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._taxyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.taxyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._taxyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._soc_insyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.soc_insyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._soc_insyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ano_imcomeyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ano_imcomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ano_imcomeyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tmp_imcomeyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tmp_imcomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tmp_imcomeyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._oth_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.oth_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._oth_incomeyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._all_incomeyear_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.all_incomeyear_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._all_incomeyear_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._increase_budget_ain_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.increase_budget_ain_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._increase_budget_ain_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._change1_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.change1_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._change1_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._arrd_found_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._arrd_found_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._arrd_found_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.arrd_found_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._arrd_found_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_second_life_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_house_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_house_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_house_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_house_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_house_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_house_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_house_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl3TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl3.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl3TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tbl1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tbl1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._family_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.family_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._family_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._hou_yc_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.hou_yc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._hou_yc_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._fam_stru_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.fam_stru_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._fam_stru_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_second_life_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_second_life_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_second_life_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_hou_yc_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_hou_yc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_hou_yc_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_chi_mar_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_chi_mar_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_chi_mar_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._re_interd_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.re_interd_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._re_interd_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tmp_imcome_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tmp_imcome_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tmp_imcome_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._oth_income_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.oth_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._oth_income_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._all_income_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.all_income_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._all_income_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._user_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.user_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._user_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._transfer_fund_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.transfer_fund_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._transfer_fund_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._second_life_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.second_life_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._second_life_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._real_estate_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.real_estate_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._real_estate_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._payment_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.payment_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._payment_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._future_pay_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.future_pay_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._future_pay_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._future_inc_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.future_inc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._future_inc_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_life_ins_tblsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_life_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_life_ins_tblsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_fut_inc_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_fut_inc_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_fut_inc_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eme_damage_ins_tblsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.eme_damage_ins_tbls.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eme_damage_ins_tblsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._child_mar_tblTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.child_mar_tbl.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._child_mar_tblTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._da_company_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.da_company_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._da_company_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._move_num_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.move_num_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._move_num_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._user_type_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.user_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._user_type_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tmp_income_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tmp_income_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tmp_income_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._setting_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.setting_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._setting_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._repayment_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.repayment_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._repayment_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._re_interd_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.re_interd_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._re_interd_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._loan_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.loan_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._loan_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._li_type_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.li_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._li_type_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._li_tax_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.li_tax_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._li_tax_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._li_company_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.li_company_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._li_company_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._leisure_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.leisure_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._leisure_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._if_sel_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.if_sel_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._if_sel_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._house_rep_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.house_rep_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._house_rep_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._house_inv_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.house_inv_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._house_inv_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._hh_item_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.hh_item_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._hh_item_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._hc_type_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.hc_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._hc_type_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._era_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.era_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._era_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._emergency_in_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.emergency_in_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._emergency_in_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._durable_goods_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.durable_goods_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._durable_goods_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._da_type_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.da_type_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._da_type_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._da_tax_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.da_tax_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._da_tax_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._build_type_mst2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.build_type_mst2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._build_type_mst2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._build_type_mst1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.build_type_mst1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._build_type_mst1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._asset_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.asset_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._asset_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._sex_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.sex_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._sex_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._relation_mstTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.relation_mst.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._relation_mstTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As moneyDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._relation_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._relation_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._sex_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sex_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._asset_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._asset_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._build_type_mst1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._build_type_mst1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._build_type_mst2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._build_type_mst2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._da_tax_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._da_tax_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._da_type_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._da_type_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._durable_goods_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._durable_goods_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._emergency_in_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._emergency_in_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._era_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._era_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._hc_type_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._hc_type_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._hh_item_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._hh_item_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._house_inv_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._house_inv_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._house_rep_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._house_rep_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._if_sel_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._if_sel_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._leisure_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._leisure_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._li_company_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._li_company_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._li_tax_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._li_tax_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._li_type_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._li_type_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._loan_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loan_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._re_interd_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._re_interd_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._repayment_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._repayment_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._setting_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._setting_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tmp_income_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmp_income_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._user_type_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._user_type_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._move_num_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._move_num_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._da_company_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._da_company_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_mar_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_mar_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_damage_ins_tblsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_damage_ins_tblsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_fut_inc_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_fut_inc_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_life_ins_tblsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_life_ins_tblsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._future_inc_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._future_inc_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._future_pay_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._future_pay_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._payment_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._payment_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._real_estate_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._real_estate_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._second_life_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._second_life_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._transfer_fund_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._transfer_fund_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._user_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._user_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._all_income_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._all_income_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._oth_income_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._oth_income_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tmp_imcome_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmp_imcome_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._re_interd_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._re_interd_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_mar_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_mar_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_hou_yc_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_hou_yc_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_second_life_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_second_life_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_stru_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_stru_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._hou_yc_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._hou_yc_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._family_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._family_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_mar_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_mar_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_mar_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_mar_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_mar_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_mar_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_house_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_house_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_house_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_house_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_house_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_house_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_house_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_house_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_second_life_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_second_life_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_second_life_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_second_life_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_second_life_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_second_life_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._arrd_found_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._arrd_found_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._arrd_found_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._arrd_found_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._arrd_found_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._arrd_found_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._arrd_found_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._arrd_found_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._change1_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._change1_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._increase_budget_ain_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._increase_budget_ain_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._all_incomeyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._all_incomeyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._oth_incomeyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._oth_incomeyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tmp_imcomeyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tmp_imcomeyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._ano_imcomeyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ano_imcomeyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._soc_insyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._soc_insyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._taxyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._paymentyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._paymentyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._loanyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loanyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._life_insyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._life_insyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._damage_insyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._damage_insyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._durable_goodsyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._durable_goodsyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._leisureyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._leisureyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._second_lifyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._second_lifyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_maryear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_maryear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._houseyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._houseyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._surpen_faiyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._surpen_faiyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_eduyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_eduyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._re_interdyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._re_interdyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._disurv_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._disurv_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._surpen_fai_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._surpen_fai_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._edu_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._edu_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_durable_goodsyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_durable_goodsyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_leisureyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_leisureyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_second_lifeyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_second_lifeyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_child_maryear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_child_maryear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._arrd_found_dyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._arrd_found_dyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._increase_budget_in_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._increase_budget_in_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._increase_budget_pay_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._increase_budget_pay_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._bus_bene_dyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bus_bene_dyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._bus_bene_cyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bus_bene_cyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_houseyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_houseyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._pension_cal_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pension_cal_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._earnings_rate_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._earnings_rate_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._increase_budget_dep_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._increase_budget_dep_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_ano_incomeyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_ano_incomeyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_re_interdyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_re_interdyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_soc_ins_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_soc_ins_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_soc_insyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_soc_insyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_tax_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_tax_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_taxyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_taxyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._arrd_found_c1year_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._arrd_found_c1year_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._arrd_found_c2year_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._arrd_found_c2year_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl1_1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl1_1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl5TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl5TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl6TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl6TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl7TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl7TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl8TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl8TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_child_eduyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_child_eduyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_loanyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_loanyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_life_insyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_life_insyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_damage_insyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_damage_insyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl1_2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl1_2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl1_3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl1_3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl1_4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl1_4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl1_5TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl1_5TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl1_6TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl1_6TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl1_7TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl1_7TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl1_8TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl1_8TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl2_1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl2_1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl2_2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl2_2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl2_3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl2_3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl2_4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl2_4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl2_5TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl2_5TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl2_6TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl2_6TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl2_7TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl2_7TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl2_8TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl2_8TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl3_1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl3_1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl3_2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl3_2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl3_3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl3_3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl3_4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl3_4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl3_5TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl3_5TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl3_6TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl3_6TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl3_7TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl3_7TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl3_8TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl3_8TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl4_1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl4_1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl4_2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl4_2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl4_3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl4_3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl4_4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl4_4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl4_5TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl4_5TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl4_6TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl4_6TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl4_7TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl4_7TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl4_8TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl4_8TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fin_asset_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fin_asset_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._damage_ins_tblsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._damage_ins_tblsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._life_ins_tblsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._life_ins_tblsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._loan_tblsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loan_tblsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._yesno_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._yesno_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._yesno_mst1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._yesno_mst1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._surpen_fai_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._surpen_fai_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._repayment_mst1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._repayment_mst1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_loan_tblsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_loan_tblsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._durable_goods_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._durable_goods_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._leisure_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._leisure_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_dura_goods_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_dura_goods_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_dura_goods_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_dura_goods_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_dura_goods_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_dura_goods_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_dura_goods_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_dura_goods_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_leisure_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_leisure_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_leisure_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_leisure_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_leisure_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_leisure_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_leisure_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_leisure_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_re_interd_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_re_interd_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_ano_income_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_ano_income_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_tmp_income_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_tmp_income_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_ano_incomeyear_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_ano_incomeyear_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_re_interdyear_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_re_interdyear_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_tmp_incomeyear_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_tmp_incomeyear_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._bus_bene_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bus_bene_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._bus_bene_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bus_bene_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._ano_imcome_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ano_imcome_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._soc_ins_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._soc_ins_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tax_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tax_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._emergency_pat_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._emergency_pat_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._emergency_pat_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._emergency_pat_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._emergency_pat_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._emergency_pat_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._emergency_pat_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._emergency_pat_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._from_to_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._from_to_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_pat_tbl_f1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_pat_tbl_f1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fin_assetyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fin_assetyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._user_hist_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._user_hist_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_pat_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_pat_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_pat_tbl2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_pat_tbl2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_pat_tbl3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_pat_tbl3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_pat_tbl4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_pat_tbl4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_pat_tbl5TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_pat_tbl5TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_pat_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_pat_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._house_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._house_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._ano_income_mstTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ano_income_mstTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._child_edu_tbl_upvalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._child_edu_tbl_upvalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_chi_edu_tbl_upvalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_chi_edu_tbl_upvalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_tmp_incomeyear_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_tmp_incomeyear_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fam_stru_tbl_chiTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fam_stru_tbl_chiTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._fin_asset_tbl1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fin_asset_tbl1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._damage_ins_tblssTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._damage_ins_tblssTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._life_ins_tblssTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._life_ins_tblssTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._loan_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loan_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_damage_ins_tblssTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_damage_ins_tblssTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_life_ins_tblssTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_life_ins_tblssTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_loan_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_loan_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._damage_ins_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._damage_ins_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._life_ins_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._life_ins_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_damage_ins_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_damage_ins_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._eme_life_ins_tblTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eme_life_ins_tblTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter には同じ接続文字列を使用する必要があります。")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager に接続情報が含まれていません。各 TableAdapterManager TableAdapter プロパティを有効な TableAdapter インスタンスに設定してください。")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("トランザクションを開始できません。現在のデータ接続ではトランザクションがサポートされていないか、または現在の状態でトランザクションを開始できません。")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._relation_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._relation_mstTableAdapter, Me._relation_mstTableAdapter.Connection)
                    Me._relation_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._relation_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._relation_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._relation_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._relation_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sex_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sex_mstTableAdapter, Me._sex_mstTableAdapter.Connection)
                    Me._sex_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._sex_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._sex_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sex_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sex_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._asset_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._asset_mstTableAdapter, Me._asset_mstTableAdapter.Connection)
                    Me._asset_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._asset_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._asset_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._asset_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._asset_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._build_type_mst1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._build_type_mst1TableAdapter, Me._build_type_mst1TableAdapter.Connection)
                    Me._build_type_mst1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._build_type_mst1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._build_type_mst1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._build_type_mst1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._build_type_mst1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._build_type_mst2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._build_type_mst2TableAdapter, Me._build_type_mst2TableAdapter.Connection)
                    Me._build_type_mst2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._build_type_mst2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._build_type_mst2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._build_type_mst2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._build_type_mst2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._da_tax_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._da_tax_mstTableAdapter, Me._da_tax_mstTableAdapter.Connection)
                    Me._da_tax_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._da_tax_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._da_tax_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._da_tax_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._da_tax_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._da_type_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._da_type_mstTableAdapter, Me._da_type_mstTableAdapter.Connection)
                    Me._da_type_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._da_type_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._da_type_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._da_type_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._da_type_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._durable_goods_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._durable_goods_mstTableAdapter, Me._durable_goods_mstTableAdapter.Connection)
                    Me._durable_goods_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._durable_goods_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._durable_goods_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._durable_goods_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._durable_goods_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._emergency_in_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._emergency_in_mstTableAdapter, Me._emergency_in_mstTableAdapter.Connection)
                    Me._emergency_in_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_in_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._emergency_in_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._emergency_in_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._emergency_in_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._era_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._era_mstTableAdapter, Me._era_mstTableAdapter.Connection)
                    Me._era_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._era_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._era_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._era_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._era_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hc_type_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hc_type_mstTableAdapter, Me._hc_type_mstTableAdapter.Connection)
                    Me._hc_type_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._hc_type_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._hc_type_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hc_type_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hc_type_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hh_item_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hh_item_mstTableAdapter, Me._hh_item_mstTableAdapter.Connection)
                    Me._hh_item_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._hh_item_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._hh_item_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hh_item_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hh_item_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._house_inv_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._house_inv_mstTableAdapter, Me._house_inv_mstTableAdapter.Connection)
                    Me._house_inv_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._house_inv_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._house_inv_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._house_inv_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._house_inv_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._house_rep_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._house_rep_mstTableAdapter, Me._house_rep_mstTableAdapter.Connection)
                    Me._house_rep_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._house_rep_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._house_rep_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._house_rep_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._house_rep_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._if_sel_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._if_sel_mstTableAdapter, Me._if_sel_mstTableAdapter.Connection)
                    Me._if_sel_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._if_sel_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._if_sel_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._if_sel_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._if_sel_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._leisure_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._leisure_mstTableAdapter, Me._leisure_mstTableAdapter.Connection)
                    Me._leisure_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leisure_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._leisure_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._leisure_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._leisure_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._li_company_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._li_company_mstTableAdapter, Me._li_company_mstTableAdapter.Connection)
                    Me._li_company_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._li_company_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._li_company_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._li_company_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._li_company_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._li_tax_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._li_tax_mstTableAdapter, Me._li_tax_mstTableAdapter.Connection)
                    Me._li_tax_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._li_tax_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._li_tax_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._li_tax_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._li_tax_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._li_type_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._li_type_mstTableAdapter, Me._li_type_mstTableAdapter.Connection)
                    Me._li_type_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._li_type_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._li_type_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._li_type_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._li_type_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loan_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loan_mstTableAdapter, Me._loan_mstTableAdapter.Connection)
                    Me._loan_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._loan_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._loan_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loan_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loan_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._re_interd_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._re_interd_mstTableAdapter, Me._re_interd_mstTableAdapter.Connection)
                    Me._re_interd_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._re_interd_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._re_interd_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._re_interd_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._re_interd_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._repayment_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._repayment_mstTableAdapter, Me._repayment_mstTableAdapter.Connection)
                    Me._repayment_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._repayment_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._repayment_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._repayment_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._repayment_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._setting_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._setting_mstTableAdapter, Me._setting_mstTableAdapter.Connection)
                    Me._setting_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._setting_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._setting_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._setting_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._setting_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmp_income_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmp_income_mstTableAdapter, Me._tmp_income_mstTableAdapter.Connection)
                    Me._tmp_income_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tmp_income_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tmp_income_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmp_income_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmp_income_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._user_type_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._user_type_mstTableAdapter, Me._user_type_mstTableAdapter.Connection)
                    Me._user_type_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._user_type_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._user_type_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._user_type_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._user_type_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._move_num_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._move_num_mstTableAdapter, Me._move_num_mstTableAdapter.Connection)
                    Me._move_num_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._move_num_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._move_num_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._move_num_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._move_num_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._da_company_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._da_company_mstTableAdapter, Me._da_company_mstTableAdapter.Connection)
                    Me._da_company_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._da_company_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._da_company_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._da_company_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._da_company_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_mar_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_mar_tblTableAdapter, Me._child_mar_tblTableAdapter.Connection)
                    Me._child_mar_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_mar_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_mar_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_mar_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_mar_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_damage_ins_tblsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_damage_ins_tblsTableAdapter, Me._eme_damage_ins_tblsTableAdapter.Connection)
                    Me._eme_damage_ins_tblsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_damage_ins_tblsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_damage_ins_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_damage_ins_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_damage_ins_tblsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_fut_inc_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_fut_inc_tblTableAdapter, Me._eme_fut_inc_tblTableAdapter.Connection)
                    Me._eme_fut_inc_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_fut_inc_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_fut_inc_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_fut_inc_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_fut_inc_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_life_ins_tblsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_life_ins_tblsTableAdapter, Me._eme_life_ins_tblsTableAdapter.Connection)
                    Me._eme_life_ins_tblsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_life_ins_tblsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_life_ins_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_life_ins_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_life_ins_tblsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._future_inc_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._future_inc_tblTableAdapter, Me._future_inc_tblTableAdapter.Connection)
                    Me._future_inc_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._future_inc_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._future_inc_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._future_inc_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._future_inc_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._future_pay_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._future_pay_tblTableAdapter, Me._future_pay_tblTableAdapter.Connection)
                    Me._future_pay_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._future_pay_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._future_pay_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._future_pay_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._future_pay_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._payment_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._payment_tblTableAdapter, Me._payment_tblTableAdapter.Connection)
                    Me._payment_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._payment_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._payment_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._payment_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._payment_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._real_estate_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._real_estate_tblTableAdapter, Me._real_estate_tblTableAdapter.Connection)
                    Me._real_estate_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._real_estate_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._real_estate_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._real_estate_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._real_estate_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._second_life_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._second_life_tblTableAdapter, Me._second_life_tblTableAdapter.Connection)
                    Me._second_life_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._second_life_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._second_life_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._second_life_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._second_life_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._transfer_fund_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._transfer_fund_tblTableAdapter, Me._transfer_fund_tblTableAdapter.Connection)
                    Me._transfer_fund_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._transfer_fund_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._transfer_fund_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._transfer_fund_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._transfer_fund_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._user_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._user_tblTableAdapter, Me._user_tblTableAdapter.Connection)
                    Me._user_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._user_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._user_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._user_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._user_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._all_income_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._all_income_tblTableAdapter, Me._all_income_tblTableAdapter.Connection)
                    Me._all_income_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._all_income_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._all_income_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._all_income_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._all_income_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._oth_income_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._oth_income_tblTableAdapter, Me._oth_income_tblTableAdapter.Connection)
                    Me._oth_income_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._oth_income_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._oth_income_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._oth_income_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._oth_income_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmp_imcome_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmp_imcome_tblTableAdapter, Me._tmp_imcome_tblTableAdapter.Connection)
                    Me._tmp_imcome_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tmp_imcome_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tmp_imcome_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmp_imcome_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmp_imcome_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._re_interd_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._re_interd_tblTableAdapter, Me._re_interd_tblTableAdapter.Connection)
                    Me._re_interd_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._re_interd_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._re_interd_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._re_interd_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._re_interd_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_mar_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_mar_tblTableAdapter, Me._eme_chi_mar_tblTableAdapter.Connection)
                    Me._eme_chi_mar_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_mar_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_mar_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_mar_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_mar_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_hou_yc_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_hou_yc_tblTableAdapter, Me._eme_hou_yc_tblTableAdapter.Connection)
                    Me._eme_hou_yc_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_hou_yc_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_hou_yc_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_hou_yc_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_hou_yc_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_second_life_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_second_life_tblTableAdapter, Me._eme_second_life_tblTableAdapter.Connection)
                    Me._eme_second_life_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_life_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_second_life_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_second_life_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_second_life_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_stru_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_stru_tblTableAdapter, Me._fam_stru_tblTableAdapter.Connection)
                    Me._fam_stru_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_stru_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_stru_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_stru_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_stru_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._hou_yc_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._hou_yc_tblTableAdapter, Me._hou_yc_tblTableAdapter.Connection)
                    Me._hou_yc_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._hou_yc_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._hou_yc_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._hou_yc_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._hou_yc_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._family_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._family_tblTableAdapter, Me._family_tblTableAdapter.Connection)
                    Me._family_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._family_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._family_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._family_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._family_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_mar_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_mar_tbl1TableAdapter, Me._eme_chi_mar_tbl1TableAdapter.Connection)
                    Me._eme_chi_mar_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_mar_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_mar_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_mar_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_mar_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_mar_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_mar_tbl2TableAdapter, Me._eme_chi_mar_tbl2TableAdapter.Connection)
                    Me._eme_chi_mar_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_mar_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_mar_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_mar_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_mar_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_mar_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_mar_tbl3TableAdapter, Me._eme_chi_mar_tbl3TableAdapter.Connection)
                    Me._eme_chi_mar_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_mar_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_mar_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_mar_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_mar_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_house_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_house_tblTableAdapter, Me._eme_house_tblTableAdapter.Connection)
                    Me._eme_house_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_house_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_house_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_house_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_house_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_house_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_house_tbl1TableAdapter, Me._eme_house_tbl1TableAdapter.Connection)
                    Me._eme_house_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_house_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_house_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_house_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_house_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_house_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_house_tbl2TableAdapter, Me._eme_house_tbl2TableAdapter.Connection)
                    Me._eme_house_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_house_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_house_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_house_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_house_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_house_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_house_tbl3TableAdapter, Me._eme_house_tbl3TableAdapter.Connection)
                    Me._eme_house_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_house_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_house_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_house_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_house_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_second_life_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_second_life_tbl1TableAdapter, Me._eme_second_life_tbl1TableAdapter.Connection)
                    Me._eme_second_life_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_life_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_second_life_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_second_life_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_second_life_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_second_life_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_second_life_tbl2TableAdapter, Me._eme_second_life_tbl2TableAdapter.Connection)
                    Me._eme_second_life_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_life_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_second_life_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_second_life_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_second_life_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_second_life_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_second_life_tbl3TableAdapter, Me._eme_second_life_tbl3TableAdapter.Connection)
                    Me._eme_second_life_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_life_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_second_life_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_second_life_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_second_life_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._arrd_found_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._arrd_found_tblTableAdapter, Me._arrd_found_tblTableAdapter.Connection)
                    Me._arrd_found_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._arrd_found_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._arrd_found_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._arrd_found_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._arrd_found_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._arrd_found_tbl1TableAdapter, Me._arrd_found_tbl1TableAdapter.Connection)
                    Me._arrd_found_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._arrd_found_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._arrd_found_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._arrd_found_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._arrd_found_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._arrd_found_tbl2TableAdapter, Me._arrd_found_tbl2TableAdapter.Connection)
                    Me._arrd_found_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._arrd_found_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._arrd_found_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._arrd_found_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._arrd_found_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._arrd_found_tbl3TableAdapter, Me._arrd_found_tbl3TableAdapter.Connection)
                    Me._arrd_found_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._arrd_found_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._arrd_found_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._arrd_found_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._change1_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._change1_mstTableAdapter, Me._change1_mstTableAdapter.Connection)
                    Me._change1_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._change1_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._change1_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._change1_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._change1_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._increase_budget_ain_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._increase_budget_ain_tblTableAdapter, Me._increase_budget_ain_tblTableAdapter.Connection)
                    Me._increase_budget_ain_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._increase_budget_ain_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._increase_budget_ain_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._increase_budget_ain_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._increase_budget_ain_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._all_incomeyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._all_incomeyear_tblTableAdapter, Me._all_incomeyear_tblTableAdapter.Connection)
                    Me._all_incomeyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._all_incomeyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._all_incomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._all_incomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._all_incomeyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._oth_incomeyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._oth_incomeyear_tblTableAdapter, Me._oth_incomeyear_tblTableAdapter.Connection)
                    Me._oth_incomeyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._oth_incomeyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._oth_incomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._oth_incomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._oth_incomeyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tmp_imcomeyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tmp_imcomeyear_tblTableAdapter, Me._tmp_imcomeyear_tblTableAdapter.Connection)
                    Me._tmp_imcomeyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tmp_imcomeyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tmp_imcomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tmp_imcomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tmp_imcomeyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ano_imcomeyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ano_imcomeyear_tblTableAdapter, Me._ano_imcomeyear_tblTableAdapter.Connection)
                    Me._ano_imcomeyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ano_imcomeyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ano_imcomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ano_imcomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ano_imcomeyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._soc_insyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._soc_insyear_tblTableAdapter, Me._soc_insyear_tblTableAdapter.Connection)
                    Me._soc_insyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._soc_insyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._soc_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._soc_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._soc_insyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxyear_tblTableAdapter, Me._taxyear_tblTableAdapter.Connection)
                    Me._taxyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._taxyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._taxyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._paymentyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._paymentyear_tblTableAdapter, Me._paymentyear_tblTableAdapter.Connection)
                    Me._paymentyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._paymentyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._paymentyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._paymentyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._paymentyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loanyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loanyear_tblTableAdapter, Me._loanyear_tblTableAdapter.Connection)
                    Me._loanyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._loanyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._loanyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loanyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loanyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._life_insyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._life_insyear_tblTableAdapter, Me._life_insyear_tblTableAdapter.Connection)
                    Me._life_insyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._life_insyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._life_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._life_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._life_insyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._damage_insyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._damage_insyear_tblTableAdapter, Me._damage_insyear_tblTableAdapter.Connection)
                    Me._damage_insyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._damage_insyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._damage_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._damage_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._damage_insyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._durable_goodsyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._durable_goodsyear_tblTableAdapter, Me._durable_goodsyear_tblTableAdapter.Connection)
                    Me._durable_goodsyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._durable_goodsyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._durable_goodsyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._durable_goodsyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._durable_goodsyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._leisureyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._leisureyear_tblTableAdapter, Me._leisureyear_tblTableAdapter.Connection)
                    Me._leisureyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leisureyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._leisureyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._leisureyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._leisureyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._second_lifyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._second_lifyear_tblTableAdapter, Me._second_lifyear_tblTableAdapter.Connection)
                    Me._second_lifyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._second_lifyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._second_lifyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._second_lifyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._second_lifyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_maryear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_maryear_tblTableAdapter, Me._child_maryear_tblTableAdapter.Connection)
                    Me._child_maryear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_maryear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_maryear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_maryear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_maryear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._houseyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._houseyear_tblTableAdapter, Me._houseyear_tblTableAdapter.Connection)
                    Me._houseyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._houseyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._houseyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._houseyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._houseyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._surpen_faiyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._surpen_faiyear_tblTableAdapter, Me._surpen_faiyear_tblTableAdapter.Connection)
                    Me._surpen_faiyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._surpen_faiyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._surpen_faiyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._surpen_faiyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._surpen_faiyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_eduyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_eduyear_tblTableAdapter, Me._child_eduyear_tblTableAdapter.Connection)
                    Me._child_eduyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_eduyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_eduyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_eduyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_eduyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._re_interdyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._re_interdyear_tblTableAdapter, Me._re_interdyear_tblTableAdapter.Connection)
                    Me._re_interdyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._re_interdyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._re_interdyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._re_interdyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._re_interdyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._disurv_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._disurv_mstTableAdapter, Me._disurv_mstTableAdapter.Connection)
                    Me._disurv_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._disurv_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._disurv_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._disurv_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._disurv_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._surpen_fai_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._surpen_fai_tblTableAdapter, Me._surpen_fai_tblTableAdapter.Connection)
                    Me._surpen_fai_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._surpen_fai_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._surpen_fai_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._surpen_fai_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._surpen_fai_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._edu_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._edu_mstTableAdapter, Me._edu_mstTableAdapter.Connection)
                    Me._edu_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._edu_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._edu_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._edu_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._edu_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_durable_goodsyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_durable_goodsyear_tblTableAdapter, Me._eme_durable_goodsyear_tblTableAdapter.Connection)
                    Me._eme_durable_goodsyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_durable_goodsyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_durable_goodsyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_durable_goodsyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_durable_goodsyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_leisureyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_leisureyear_tblTableAdapter, Me._eme_leisureyear_tblTableAdapter.Connection)
                    Me._eme_leisureyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisureyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_leisureyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_leisureyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_leisureyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_second_lifeyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_second_lifeyear_tblTableAdapter, Me._eme_second_lifeyear_tblTableAdapter.Connection)
                    Me._eme_second_lifeyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_lifeyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_second_lifeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_second_lifeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_second_lifeyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_child_maryear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_child_maryear_tblTableAdapter, Me._eme_child_maryear_tblTableAdapter.Connection)
                    Me._eme_child_maryear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_child_maryear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_child_maryear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_child_maryear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_child_maryear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._arrd_found_dyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._arrd_found_dyear_tblTableAdapter, Me._arrd_found_dyear_tblTableAdapter.Connection)
                    Me._arrd_found_dyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_dyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._arrd_found_dyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._arrd_found_dyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._arrd_found_dyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tblTableAdapter, Me._child_edu_tblTableAdapter.Connection)
                    Me._child_edu_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl1TableAdapter, Me._child_edu_tbl1TableAdapter.Connection)
                    Me._child_edu_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._increase_budget_in_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._increase_budget_in_tblTableAdapter, Me._increase_budget_in_tblTableAdapter.Connection)
                    Me._increase_budget_in_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._increase_budget_in_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._increase_budget_in_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._increase_budget_in_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._increase_budget_in_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._increase_budget_pay_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._increase_budget_pay_tblTableAdapter, Me._increase_budget_pay_tblTableAdapter.Connection)
                    Me._increase_budget_pay_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._increase_budget_pay_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._increase_budget_pay_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._increase_budget_pay_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._increase_budget_pay_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bus_bene_dyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bus_bene_dyear_tblTableAdapter, Me._bus_bene_dyear_tblTableAdapter.Connection)
                    Me._bus_bene_dyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._bus_bene_dyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._bus_bene_dyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bus_bene_dyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bus_bene_dyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bus_bene_cyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bus_bene_cyear_tblTableAdapter, Me._bus_bene_cyear_tblTableAdapter.Connection)
                    Me._bus_bene_cyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._bus_bene_cyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._bus_bene_cyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bus_bene_cyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bus_bene_cyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_houseyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_houseyear_tblTableAdapter, Me._eme_houseyear_tblTableAdapter.Connection)
                    Me._eme_houseyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_houseyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_houseyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_houseyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_houseyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pension_cal_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pension_cal_tblTableAdapter, Me._pension_cal_tblTableAdapter.Connection)
                    Me._pension_cal_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._pension_cal_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._pension_cal_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pension_cal_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pension_cal_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._earnings_rate_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._earnings_rate_tblTableAdapter, Me._earnings_rate_tblTableAdapter.Connection)
                    Me._earnings_rate_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._earnings_rate_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._earnings_rate_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._earnings_rate_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._earnings_rate_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._increase_budget_dep_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._increase_budget_dep_tblTableAdapter, Me._increase_budget_dep_tblTableAdapter.Connection)
                    Me._increase_budget_dep_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._increase_budget_dep_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._increase_budget_dep_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._increase_budget_dep_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._increase_budget_dep_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_ano_incomeyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_ano_incomeyear_tblTableAdapter, Me._eme_ano_incomeyear_tblTableAdapter.Connection)
                    Me._eme_ano_incomeyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_ano_incomeyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_ano_incomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_ano_incomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_ano_incomeyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_re_interdyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_re_interdyear_tblTableAdapter, Me._eme_re_interdyear_tblTableAdapter.Connection)
                    Me._eme_re_interdyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_re_interdyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_re_interdyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_re_interdyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_re_interdyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_soc_ins_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_soc_ins_tblTableAdapter, Me._eme_soc_ins_tblTableAdapter.Connection)
                    Me._eme_soc_ins_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_soc_ins_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_soc_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_soc_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_soc_ins_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_soc_insyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_soc_insyear_tblTableAdapter, Me._eme_soc_insyear_tblTableAdapter.Connection)
                    Me._eme_soc_insyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_soc_insyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_soc_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_soc_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_soc_insyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_tax_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_tax_tblTableAdapter, Me._eme_tax_tblTableAdapter.Connection)
                    Me._eme_tax_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_tax_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_tax_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_tax_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_tax_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_taxyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_taxyear_tblTableAdapter, Me._eme_taxyear_tblTableAdapter.Connection)
                    Me._eme_taxyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_taxyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_taxyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_taxyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_taxyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._arrd_found_c1year_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._arrd_found_c1year_tblTableAdapter, Me._arrd_found_c1year_tblTableAdapter.Connection)
                    Me._arrd_found_c1year_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_c1year_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._arrd_found_c1year_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._arrd_found_c1year_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._arrd_found_c1year_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._arrd_found_c2year_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._arrd_found_c2year_tblTableAdapter, Me._arrd_found_c2year_tblTableAdapter.Connection)
                    Me._arrd_found_c2year_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_c2year_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._arrd_found_c2year_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._arrd_found_c2year_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._arrd_found_c2year_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tblTableAdapter, Me._eme_chi_edu_tblTableAdapter.Connection)
                    Me._eme_chi_edu_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl1_1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl1_1TableAdapter, Me._eme_chi_edu_tbl1_1TableAdapter.Connection)
                    Me._eme_chi_edu_tbl1_1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl1_1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl1_1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl1_1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl2TableAdapter, Me._child_edu_tbl2TableAdapter.Connection)
                    Me._child_edu_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl3TableAdapter, Me._child_edu_tbl3TableAdapter.Connection)
                    Me._child_edu_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl4TableAdapter, Me._child_edu_tbl4TableAdapter.Connection)
                    Me._child_edu_tbl4TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl5TableAdapter, Me._child_edu_tbl5TableAdapter.Connection)
                    Me._child_edu_tbl5TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl5TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl6TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl6TableAdapter, Me._child_edu_tbl6TableAdapter.Connection)
                    Me._child_edu_tbl6TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl6TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl6TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl6TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl6TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl7TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl7TableAdapter, Me._child_edu_tbl7TableAdapter.Connection)
                    Me._child_edu_tbl7TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl7TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl7TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl7TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl7TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl8TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl8TableAdapter, Me._child_edu_tbl8TableAdapter.Connection)
                    Me._child_edu_tbl8TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl8TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl8TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl8TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl8TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_child_eduyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_child_eduyear_tblTableAdapter, Me._eme_child_eduyear_tblTableAdapter.Connection)
                    Me._eme_child_eduyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_child_eduyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_child_eduyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_child_eduyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_child_eduyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_loanyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_loanyear_tblTableAdapter, Me._eme_loanyear_tblTableAdapter.Connection)
                    Me._eme_loanyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_loanyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_loanyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_loanyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_loanyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_life_insyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_life_insyear_tblTableAdapter, Me._eme_life_insyear_tblTableAdapter.Connection)
                    Me._eme_life_insyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_life_insyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_life_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_life_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_life_insyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_damage_insyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_damage_insyear_tblTableAdapter, Me._eme_damage_insyear_tblTableAdapter.Connection)
                    Me._eme_damage_insyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_damage_insyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_damage_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_damage_insyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_damage_insyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl1_2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl1_2TableAdapter, Me._eme_chi_edu_tbl1_2TableAdapter.Connection)
                    Me._eme_chi_edu_tbl1_2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl1_2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl1_2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl1_2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl1_3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl1_3TableAdapter, Me._eme_chi_edu_tbl1_3TableAdapter.Connection)
                    Me._eme_chi_edu_tbl1_3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl1_3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl1_3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl1_3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl1_4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl1_4TableAdapter, Me._eme_chi_edu_tbl1_4TableAdapter.Connection)
                    Me._eme_chi_edu_tbl1_4TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl1_4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl1_4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl1_4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl1_5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl1_5TableAdapter, Me._eme_chi_edu_tbl1_5TableAdapter.Connection)
                    Me._eme_chi_edu_tbl1_5TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl1_5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl1_5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl1_5TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl1_6TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl1_6TableAdapter, Me._eme_chi_edu_tbl1_6TableAdapter.Connection)
                    Me._eme_chi_edu_tbl1_6TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_6TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl1_6TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl1_6TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl1_6TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl1_7TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl1_7TableAdapter, Me._eme_chi_edu_tbl1_7TableAdapter.Connection)
                    Me._eme_chi_edu_tbl1_7TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_7TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl1_7TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl1_7TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl1_7TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl1_8TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl1_8TableAdapter, Me._eme_chi_edu_tbl1_8TableAdapter.Connection)
                    Me._eme_chi_edu_tbl1_8TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_8TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl1_8TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl1_8TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl1_8TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl2_1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl2_1TableAdapter, Me._eme_chi_edu_tbl2_1TableAdapter.Connection)
                    Me._eme_chi_edu_tbl2_1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl2_1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl2_1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl2_1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl2_2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl2_2TableAdapter, Me._eme_chi_edu_tbl2_2TableAdapter.Connection)
                    Me._eme_chi_edu_tbl2_2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl2_2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl2_2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl2_2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl2_3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl2_3TableAdapter, Me._eme_chi_edu_tbl2_3TableAdapter.Connection)
                    Me._eme_chi_edu_tbl2_3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl2_3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl2_3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl2_3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl2_4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl2_4TableAdapter, Me._eme_chi_edu_tbl2_4TableAdapter.Connection)
                    Me._eme_chi_edu_tbl2_4TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl2_4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl2_4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl2_4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl2_5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl2_5TableAdapter, Me._eme_chi_edu_tbl2_5TableAdapter.Connection)
                    Me._eme_chi_edu_tbl2_5TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl2_5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl2_5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl2_5TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl2_6TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl2_6TableAdapter, Me._eme_chi_edu_tbl2_6TableAdapter.Connection)
                    Me._eme_chi_edu_tbl2_6TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_6TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl2_6TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl2_6TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl2_6TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl2_7TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl2_7TableAdapter, Me._eme_chi_edu_tbl2_7TableAdapter.Connection)
                    Me._eme_chi_edu_tbl2_7TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_7TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl2_7TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl2_7TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl2_7TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl2_8TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl2_8TableAdapter, Me._eme_chi_edu_tbl2_8TableAdapter.Connection)
                    Me._eme_chi_edu_tbl2_8TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_8TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl2_8TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl2_8TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl2_8TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl3_1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl3_1TableAdapter, Me._eme_chi_edu_tbl3_1TableAdapter.Connection)
                    Me._eme_chi_edu_tbl3_1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl3_1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl3_1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl3_1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl3_2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl3_2TableAdapter, Me._eme_chi_edu_tbl3_2TableAdapter.Connection)
                    Me._eme_chi_edu_tbl3_2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl3_2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl3_2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl3_2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl3_3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl3_3TableAdapter, Me._eme_chi_edu_tbl3_3TableAdapter.Connection)
                    Me._eme_chi_edu_tbl3_3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl3_3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl3_3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl3_3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl3_4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl3_4TableAdapter, Me._eme_chi_edu_tbl3_4TableAdapter.Connection)
                    Me._eme_chi_edu_tbl3_4TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl3_4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl3_4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl3_4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl3_5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl3_5TableAdapter, Me._eme_chi_edu_tbl3_5TableAdapter.Connection)
                    Me._eme_chi_edu_tbl3_5TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl3_5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl3_5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl3_5TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl3_6TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl3_6TableAdapter, Me._eme_chi_edu_tbl3_6TableAdapter.Connection)
                    Me._eme_chi_edu_tbl3_6TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_6TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl3_6TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl3_6TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl3_6TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl3_7TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl3_7TableAdapter, Me._eme_chi_edu_tbl3_7TableAdapter.Connection)
                    Me._eme_chi_edu_tbl3_7TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_7TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl3_7TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl3_7TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl3_7TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl3_8TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl3_8TableAdapter, Me._eme_chi_edu_tbl3_8TableAdapter.Connection)
                    Me._eme_chi_edu_tbl3_8TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_8TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl3_8TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl3_8TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl3_8TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl4_1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl4_1TableAdapter, Me._eme_chi_edu_tbl4_1TableAdapter.Connection)
                    Me._eme_chi_edu_tbl4_1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl4_1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl4_1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl4_1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl4_2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl4_2TableAdapter, Me._eme_chi_edu_tbl4_2TableAdapter.Connection)
                    Me._eme_chi_edu_tbl4_2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl4_2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl4_2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl4_2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl4_3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl4_3TableAdapter, Me._eme_chi_edu_tbl4_3TableAdapter.Connection)
                    Me._eme_chi_edu_tbl4_3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl4_3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl4_3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl4_3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl4_4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl4_4TableAdapter, Me._eme_chi_edu_tbl4_4TableAdapter.Connection)
                    Me._eme_chi_edu_tbl4_4TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl4_4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl4_4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl4_4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl4_5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl4_5TableAdapter, Me._eme_chi_edu_tbl4_5TableAdapter.Connection)
                    Me._eme_chi_edu_tbl4_5TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl4_5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl4_5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl4_5TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl4_6TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl4_6TableAdapter, Me._eme_chi_edu_tbl4_6TableAdapter.Connection)
                    Me._eme_chi_edu_tbl4_6TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_6TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl4_6TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl4_6TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl4_6TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl4_7TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl4_7TableAdapter, Me._eme_chi_edu_tbl4_7TableAdapter.Connection)
                    Me._eme_chi_edu_tbl4_7TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_7TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl4_7TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl4_7TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl4_7TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl4_8TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl4_8TableAdapter, Me._eme_chi_edu_tbl4_8TableAdapter.Connection)
                    Me._eme_chi_edu_tbl4_8TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_8TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl4_8TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl4_8TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl4_8TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fin_asset_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fin_asset_tblTableAdapter, Me._fin_asset_tblTableAdapter.Connection)
                    Me._fin_asset_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fin_asset_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fin_asset_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fin_asset_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fin_asset_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._damage_ins_tblsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._damage_ins_tblsTableAdapter, Me._damage_ins_tblsTableAdapter.Connection)
                    Me._damage_ins_tblsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._damage_ins_tblsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._damage_ins_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._damage_ins_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._damage_ins_tblsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._life_ins_tblsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._life_ins_tblsTableAdapter, Me._life_ins_tblsTableAdapter.Connection)
                    Me._life_ins_tblsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._life_ins_tblsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._life_ins_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._life_ins_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._life_ins_tblsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loan_tblsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loan_tblsTableAdapter, Me._loan_tblsTableAdapter.Connection)
                    Me._loan_tblsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._loan_tblsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._loan_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loan_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loan_tblsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._yesno_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._yesno_mstTableAdapter, Me._yesno_mstTableAdapter.Connection)
                    Me._yesno_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._yesno_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._yesno_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._yesno_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._yesno_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._yesno_mst1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._yesno_mst1TableAdapter, Me._yesno_mst1TableAdapter.Connection)
                    Me._yesno_mst1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._yesno_mst1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._yesno_mst1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._yesno_mst1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._yesno_mst1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._surpen_fai_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._surpen_fai_tbl1TableAdapter, Me._surpen_fai_tbl1TableAdapter.Connection)
                    Me._surpen_fai_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._surpen_fai_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._surpen_fai_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._surpen_fai_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._surpen_fai_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._repayment_mst1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._repayment_mst1TableAdapter, Me._repayment_mst1TableAdapter.Connection)
                    Me._repayment_mst1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._repayment_mst1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._repayment_mst1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._repayment_mst1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._repayment_mst1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_loan_tblsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_loan_tblsTableAdapter, Me._eme_loan_tblsTableAdapter.Connection)
                    Me._eme_loan_tblsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_loan_tblsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_loan_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_loan_tblsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_loan_tblsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._durable_goods_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._durable_goods_tblTableAdapter, Me._durable_goods_tblTableAdapter.Connection)
                    Me._durable_goods_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._durable_goods_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._durable_goods_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._durable_goods_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._durable_goods_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._leisure_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._leisure_tblTableAdapter, Me._leisure_tblTableAdapter.Connection)
                    Me._leisure_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leisure_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._leisure_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._leisure_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._leisure_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_dura_goods_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_dura_goods_tblTableAdapter, Me._eme_dura_goods_tblTableAdapter.Connection)
                    Me._eme_dura_goods_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_dura_goods_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_dura_goods_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_dura_goods_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_dura_goods_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_dura_goods_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_dura_goods_tbl1TableAdapter, Me._eme_dura_goods_tbl1TableAdapter.Connection)
                    Me._eme_dura_goods_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_dura_goods_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_dura_goods_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_dura_goods_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_dura_goods_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_dura_goods_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_dura_goods_tbl2TableAdapter, Me._eme_dura_goods_tbl2TableAdapter.Connection)
                    Me._eme_dura_goods_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_dura_goods_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_dura_goods_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_dura_goods_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_dura_goods_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_dura_goods_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_dura_goods_tbl3TableAdapter, Me._eme_dura_goods_tbl3TableAdapter.Connection)
                    Me._eme_dura_goods_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_dura_goods_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_dura_goods_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_dura_goods_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_dura_goods_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_leisure_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_leisure_tblTableAdapter, Me._eme_leisure_tblTableAdapter.Connection)
                    Me._eme_leisure_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisure_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_leisure_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_leisure_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_leisure_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_leisure_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_leisure_tbl1TableAdapter, Me._eme_leisure_tbl1TableAdapter.Connection)
                    Me._eme_leisure_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisure_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_leisure_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_leisure_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_leisure_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_leisure_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_leisure_tbl2TableAdapter, Me._eme_leisure_tbl2TableAdapter.Connection)
                    Me._eme_leisure_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisure_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_leisure_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_leisure_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_leisure_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_leisure_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_leisure_tbl3TableAdapter, Me._eme_leisure_tbl3TableAdapter.Connection)
                    Me._eme_leisure_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisure_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_leisure_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_leisure_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_leisure_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_re_interd_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_re_interd_tblTableAdapter, Me._eme_re_interd_tblTableAdapter.Connection)
                    Me._eme_re_interd_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_re_interd_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_re_interd_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_re_interd_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_re_interd_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_ano_income_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_ano_income_tblTableAdapter, Me._eme_ano_income_tblTableAdapter.Connection)
                    Me._eme_ano_income_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_ano_income_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_ano_income_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_ano_income_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_ano_income_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_tmp_income_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_tmp_income_tblTableAdapter, Me._eme_tmp_income_tblTableAdapter.Connection)
                    Me._eme_tmp_income_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_tmp_income_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_tmp_income_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_tmp_income_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_tmp_income_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_ano_incomeyear_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_ano_incomeyear_tbl1TableAdapter, Me._eme_ano_incomeyear_tbl1TableAdapter.Connection)
                    Me._eme_ano_incomeyear_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_ano_incomeyear_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_ano_incomeyear_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_ano_incomeyear_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_ano_incomeyear_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_re_interdyear_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_re_interdyear_tbl1TableAdapter, Me._eme_re_interdyear_tbl1TableAdapter.Connection)
                    Me._eme_re_interdyear_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_re_interdyear_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_re_interdyear_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_re_interdyear_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_re_interdyear_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_tmp_incomeyear_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_tmp_incomeyear_tbl1TableAdapter, Me._eme_tmp_incomeyear_tbl1TableAdapter.Connection)
                    Me._eme_tmp_incomeyear_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_tmp_incomeyear_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_tmp_incomeyear_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_tmp_incomeyear_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_tmp_incomeyear_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bus_bene_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bus_bene_tblTableAdapter, Me._bus_bene_tblTableAdapter.Connection)
                    Me._bus_bene_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._bus_bene_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._bus_bene_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bus_bene_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bus_bene_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bus_bene_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bus_bene_tbl1TableAdapter, Me._bus_bene_tbl1TableAdapter.Connection)
                    Me._bus_bene_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._bus_bene_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._bus_bene_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bus_bene_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bus_bene_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ano_imcome_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ano_imcome_tblTableAdapter, Me._ano_imcome_tblTableAdapter.Connection)
                    Me._ano_imcome_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ano_imcome_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ano_imcome_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ano_imcome_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ano_imcome_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._soc_ins_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._soc_ins_tblTableAdapter, Me._soc_ins_tblTableAdapter.Connection)
                    Me._soc_ins_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._soc_ins_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._soc_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._soc_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._soc_ins_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tax_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tax_tblTableAdapter, Me._tax_tblTableAdapter.Connection)
                    Me._tax_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tax_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tax_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tax_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tax_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._emergency_pat_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._emergency_pat_tblTableAdapter, Me._emergency_pat_tblTableAdapter.Connection)
                    Me._emergency_pat_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_pat_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._emergency_pat_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._emergency_pat_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._emergency_pat_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._emergency_pat_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._emergency_pat_tbl1TableAdapter, Me._emergency_pat_tbl1TableAdapter.Connection)
                    Me._emergency_pat_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_pat_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._emergency_pat_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._emergency_pat_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._emergency_pat_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._emergency_pat_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._emergency_pat_tbl2TableAdapter, Me._emergency_pat_tbl2TableAdapter.Connection)
                    Me._emergency_pat_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_pat_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._emergency_pat_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._emergency_pat_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._emergency_pat_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._emergency_pat_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._emergency_pat_tbl3TableAdapter, Me._emergency_pat_tbl3TableAdapter.Connection)
                    Me._emergency_pat_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_pat_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._emergency_pat_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._emergency_pat_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._emergency_pat_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._from_to_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._from_to_tblTableAdapter, Me._from_to_tblTableAdapter.Connection)
                    Me._from_to_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._from_to_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._from_to_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._from_to_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._from_to_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_pat_tbl_f1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_pat_tbl_f1TableAdapter, Me._fam_pat_tbl_f1TableAdapter.Connection)
                    Me._fam_pat_tbl_f1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl_f1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_pat_tbl_f1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_pat_tbl_f1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_pat_tbl_f1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fin_assetyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fin_assetyear_tblTableAdapter, Me._fin_assetyear_tblTableAdapter.Connection)
                    Me._fin_assetyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fin_assetyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fin_assetyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fin_assetyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fin_assetyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._user_hist_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._user_hist_tblTableAdapter, Me._user_hist_tblTableAdapter.Connection)
                    Me._user_hist_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._user_hist_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._user_hist_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._user_hist_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._user_hist_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_pat_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_pat_tbl1TableAdapter, Me._fam_pat_tbl1TableAdapter.Connection)
                    Me._fam_pat_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_pat_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_pat_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_pat_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_pat_tbl2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_pat_tbl2TableAdapter, Me._fam_pat_tbl2TableAdapter.Connection)
                    Me._fam_pat_tbl2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_pat_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_pat_tbl2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_pat_tbl2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_pat_tbl3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_pat_tbl3TableAdapter, Me._fam_pat_tbl3TableAdapter.Connection)
                    Me._fam_pat_tbl3TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_pat_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_pat_tbl3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_pat_tbl3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_pat_tbl4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_pat_tbl4TableAdapter, Me._fam_pat_tbl4TableAdapter.Connection)
                    Me._fam_pat_tbl4TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_pat_tbl4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_pat_tbl4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_pat_tbl4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_pat_tbl5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_pat_tbl5TableAdapter, Me._fam_pat_tbl5TableAdapter.Connection)
                    Me._fam_pat_tbl5TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_pat_tbl5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_pat_tbl5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_pat_tbl5TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_pat_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_pat_tblTableAdapter, Me._fam_pat_tblTableAdapter.Connection)
                    Me._fam_pat_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_pat_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_pat_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_pat_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._house_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._house_tblTableAdapter, Me._house_tblTableAdapter.Connection)
                    Me._house_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._house_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._house_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._house_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._house_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ano_income_mstTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ano_income_mstTableAdapter, Me._ano_income_mstTableAdapter.Connection)
                    Me._ano_income_mstTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ano_income_mstTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ano_income_mstTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ano_income_mstTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ano_income_mstTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._child_edu_tbl_upvalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._child_edu_tbl_upvalTableAdapter, Me._child_edu_tbl_upvalTableAdapter.Connection)
                    Me._child_edu_tbl_upvalTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl_upvalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._child_edu_tbl_upvalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._child_edu_tbl_upvalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._child_edu_tbl_upvalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_chi_edu_tbl_upvalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_chi_edu_tbl_upvalTableAdapter, Me._eme_chi_edu_tbl_upvalTableAdapter.Connection)
                    Me._eme_chi_edu_tbl_upvalTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl_upvalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_chi_edu_tbl_upvalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_chi_edu_tbl_upvalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_chi_edu_tbl_upvalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_tmp_incomeyear_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_tmp_incomeyear_tblTableAdapter, Me._eme_tmp_incomeyear_tblTableAdapter.Connection)
                    Me._eme_tmp_incomeyear_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_tmp_incomeyear_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_tmp_incomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_tmp_incomeyear_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_tmp_incomeyear_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fam_stru_tbl_chiTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fam_stru_tbl_chiTableAdapter, Me._fam_stru_tbl_chiTableAdapter.Connection)
                    Me._fam_stru_tbl_chiTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_stru_tbl_chiTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fam_stru_tbl_chiTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fam_stru_tbl_chiTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fam_stru_tbl_chiTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fin_asset_tbl1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fin_asset_tbl1TableAdapter, Me._fin_asset_tbl1TableAdapter.Connection)
                    Me._fin_asset_tbl1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fin_asset_tbl1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._fin_asset_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fin_asset_tbl1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fin_asset_tbl1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._damage_ins_tblssTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._damage_ins_tblssTableAdapter, Me._damage_ins_tblssTableAdapter.Connection)
                    Me._damage_ins_tblssTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._damage_ins_tblssTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._damage_ins_tblssTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._damage_ins_tblssTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._damage_ins_tblssTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._life_ins_tblssTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._life_ins_tblssTableAdapter, Me._life_ins_tblssTableAdapter.Connection)
                    Me._life_ins_tblssTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._life_ins_tblssTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._life_ins_tblssTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._life_ins_tblssTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._life_ins_tblssTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loan_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loan_tblTableAdapter, Me._loan_tblTableAdapter.Connection)
                    Me._loan_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._loan_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._loan_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loan_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loan_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_damage_ins_tblssTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_damage_ins_tblssTableAdapter, Me._eme_damage_ins_tblssTableAdapter.Connection)
                    Me._eme_damage_ins_tblssTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_damage_ins_tblssTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_damage_ins_tblssTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_damage_ins_tblssTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_damage_ins_tblssTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_life_ins_tblssTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_life_ins_tblssTableAdapter, Me._eme_life_ins_tblssTableAdapter.Connection)
                    Me._eme_life_ins_tblssTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_life_ins_tblssTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_life_ins_tblssTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_life_ins_tblssTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_life_ins_tblssTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_loan_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_loan_tblTableAdapter, Me._eme_loan_tblTableAdapter.Connection)
                    Me._eme_loan_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_loan_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_loan_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_loan_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_loan_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._damage_ins_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._damage_ins_tblTableAdapter, Me._damage_ins_tblTableAdapter.Connection)
                    Me._damage_ins_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._damage_ins_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._damage_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._damage_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._damage_ins_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._life_ins_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._life_ins_tblTableAdapter, Me._life_ins_tblTableAdapter.Connection)
                    Me._life_ins_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._life_ins_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._life_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._life_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._life_ins_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_damage_ins_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_damage_ins_tblTableAdapter, Me._eme_damage_ins_tblTableAdapter.Connection)
                    Me._eme_damage_ins_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_damage_ins_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_damage_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_damage_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_damage_ins_tblTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eme_life_ins_tblTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eme_life_ins_tblTableAdapter, Me._eme_life_ins_tblTableAdapter.Connection)
                    Me._eme_life_ins_tblTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_life_ins_tblTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eme_life_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eme_life_ins_tblTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eme_life_ins_tblTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._relation_mstTableAdapter) Is Nothing) Then
                    Me._relation_mstTableAdapter.Connection = CType(revertConnections(Me._relation_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._relation_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sex_mstTableAdapter) Is Nothing) Then
                    Me._sex_mstTableAdapter.Connection = CType(revertConnections(Me._sex_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._sex_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._asset_mstTableAdapter) Is Nothing) Then
                    Me._asset_mstTableAdapter.Connection = CType(revertConnections(Me._asset_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._asset_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._build_type_mst1TableAdapter) Is Nothing) Then
                    Me._build_type_mst1TableAdapter.Connection = CType(revertConnections(Me._build_type_mst1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._build_type_mst1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._build_type_mst2TableAdapter) Is Nothing) Then
                    Me._build_type_mst2TableAdapter.Connection = CType(revertConnections(Me._build_type_mst2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._build_type_mst2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._da_tax_mstTableAdapter) Is Nothing) Then
                    Me._da_tax_mstTableAdapter.Connection = CType(revertConnections(Me._da_tax_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._da_tax_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._da_type_mstTableAdapter) Is Nothing) Then
                    Me._da_type_mstTableAdapter.Connection = CType(revertConnections(Me._da_type_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._da_type_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._durable_goods_mstTableAdapter) Is Nothing) Then
                    Me._durable_goods_mstTableAdapter.Connection = CType(revertConnections(Me._durable_goods_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._durable_goods_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._emergency_in_mstTableAdapter) Is Nothing) Then
                    Me._emergency_in_mstTableAdapter.Connection = CType(revertConnections(Me._emergency_in_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_in_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._era_mstTableAdapter) Is Nothing) Then
                    Me._era_mstTableAdapter.Connection = CType(revertConnections(Me._era_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._era_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._hc_type_mstTableAdapter) Is Nothing) Then
                    Me._hc_type_mstTableAdapter.Connection = CType(revertConnections(Me._hc_type_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._hc_type_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._hh_item_mstTableAdapter) Is Nothing) Then
                    Me._hh_item_mstTableAdapter.Connection = CType(revertConnections(Me._hh_item_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._hh_item_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._house_inv_mstTableAdapter) Is Nothing) Then
                    Me._house_inv_mstTableAdapter.Connection = CType(revertConnections(Me._house_inv_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._house_inv_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._house_rep_mstTableAdapter) Is Nothing) Then
                    Me._house_rep_mstTableAdapter.Connection = CType(revertConnections(Me._house_rep_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._house_rep_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._if_sel_mstTableAdapter) Is Nothing) Then
                    Me._if_sel_mstTableAdapter.Connection = CType(revertConnections(Me._if_sel_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._if_sel_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._leisure_mstTableAdapter) Is Nothing) Then
                    Me._leisure_mstTableAdapter.Connection = CType(revertConnections(Me._leisure_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leisure_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._li_company_mstTableAdapter) Is Nothing) Then
                    Me._li_company_mstTableAdapter.Connection = CType(revertConnections(Me._li_company_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._li_company_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._li_tax_mstTableAdapter) Is Nothing) Then
                    Me._li_tax_mstTableAdapter.Connection = CType(revertConnections(Me._li_tax_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._li_tax_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._li_type_mstTableAdapter) Is Nothing) Then
                    Me._li_type_mstTableAdapter.Connection = CType(revertConnections(Me._li_type_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._li_type_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loan_mstTableAdapter) Is Nothing) Then
                    Me._loan_mstTableAdapter.Connection = CType(revertConnections(Me._loan_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._loan_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._re_interd_mstTableAdapter) Is Nothing) Then
                    Me._re_interd_mstTableAdapter.Connection = CType(revertConnections(Me._re_interd_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._re_interd_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._repayment_mstTableAdapter) Is Nothing) Then
                    Me._repayment_mstTableAdapter.Connection = CType(revertConnections(Me._repayment_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._repayment_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._setting_mstTableAdapter) Is Nothing) Then
                    Me._setting_mstTableAdapter.Connection = CType(revertConnections(Me._setting_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._setting_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmp_income_mstTableAdapter) Is Nothing) Then
                    Me._tmp_income_mstTableAdapter.Connection = CType(revertConnections(Me._tmp_income_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tmp_income_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._user_type_mstTableAdapter) Is Nothing) Then
                    Me._user_type_mstTableAdapter.Connection = CType(revertConnections(Me._user_type_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._user_type_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._move_num_mstTableAdapter) Is Nothing) Then
                    Me._move_num_mstTableAdapter.Connection = CType(revertConnections(Me._move_num_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._move_num_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._da_company_mstTableAdapter) Is Nothing) Then
                    Me._da_company_mstTableAdapter.Connection = CType(revertConnections(Me._da_company_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._da_company_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_mar_tblTableAdapter) Is Nothing) Then
                    Me._child_mar_tblTableAdapter.Connection = CType(revertConnections(Me._child_mar_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_mar_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_damage_ins_tblsTableAdapter) Is Nothing) Then
                    Me._eme_damage_ins_tblsTableAdapter.Connection = CType(revertConnections(Me._eme_damage_ins_tblsTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_damage_ins_tblsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_fut_inc_tblTableAdapter) Is Nothing) Then
                    Me._eme_fut_inc_tblTableAdapter.Connection = CType(revertConnections(Me._eme_fut_inc_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_fut_inc_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_life_ins_tblsTableAdapter) Is Nothing) Then
                    Me._eme_life_ins_tblsTableAdapter.Connection = CType(revertConnections(Me._eme_life_ins_tblsTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_life_ins_tblsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._future_inc_tblTableAdapter) Is Nothing) Then
                    Me._future_inc_tblTableAdapter.Connection = CType(revertConnections(Me._future_inc_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._future_inc_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._future_pay_tblTableAdapter) Is Nothing) Then
                    Me._future_pay_tblTableAdapter.Connection = CType(revertConnections(Me._future_pay_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._future_pay_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._payment_tblTableAdapter) Is Nothing) Then
                    Me._payment_tblTableAdapter.Connection = CType(revertConnections(Me._payment_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._payment_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._real_estate_tblTableAdapter) Is Nothing) Then
                    Me._real_estate_tblTableAdapter.Connection = CType(revertConnections(Me._real_estate_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._real_estate_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._second_life_tblTableAdapter) Is Nothing) Then
                    Me._second_life_tblTableAdapter.Connection = CType(revertConnections(Me._second_life_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._second_life_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._transfer_fund_tblTableAdapter) Is Nothing) Then
                    Me._transfer_fund_tblTableAdapter.Connection = CType(revertConnections(Me._transfer_fund_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._transfer_fund_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._user_tblTableAdapter) Is Nothing) Then
                    Me._user_tblTableAdapter.Connection = CType(revertConnections(Me._user_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._user_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._all_income_tblTableAdapter) Is Nothing) Then
                    Me._all_income_tblTableAdapter.Connection = CType(revertConnections(Me._all_income_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._all_income_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._oth_income_tblTableAdapter) Is Nothing) Then
                    Me._oth_income_tblTableAdapter.Connection = CType(revertConnections(Me._oth_income_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._oth_income_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmp_imcome_tblTableAdapter) Is Nothing) Then
                    Me._tmp_imcome_tblTableAdapter.Connection = CType(revertConnections(Me._tmp_imcome_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tmp_imcome_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._re_interd_tblTableAdapter) Is Nothing) Then
                    Me._re_interd_tblTableAdapter.Connection = CType(revertConnections(Me._re_interd_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._re_interd_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_mar_tblTableAdapter) Is Nothing) Then
                    Me._eme_chi_mar_tblTableAdapter.Connection = CType(revertConnections(Me._eme_chi_mar_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_mar_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_hou_yc_tblTableAdapter) Is Nothing) Then
                    Me._eme_hou_yc_tblTableAdapter.Connection = CType(revertConnections(Me._eme_hou_yc_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_hou_yc_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_second_life_tblTableAdapter) Is Nothing) Then
                    Me._eme_second_life_tblTableAdapter.Connection = CType(revertConnections(Me._eme_second_life_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_life_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_stru_tblTableAdapter) Is Nothing) Then
                    Me._fam_stru_tblTableAdapter.Connection = CType(revertConnections(Me._fam_stru_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_stru_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._hou_yc_tblTableAdapter) Is Nothing) Then
                    Me._hou_yc_tblTableAdapter.Connection = CType(revertConnections(Me._hou_yc_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._hou_yc_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._family_tblTableAdapter) Is Nothing) Then
                    Me._family_tblTableAdapter.Connection = CType(revertConnections(Me._family_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._family_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_mar_tbl1TableAdapter) Is Nothing) Then
                    Me._eme_chi_mar_tbl1TableAdapter.Connection = CType(revertConnections(Me._eme_chi_mar_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_mar_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_mar_tbl2TableAdapter) Is Nothing) Then
                    Me._eme_chi_mar_tbl2TableAdapter.Connection = CType(revertConnections(Me._eme_chi_mar_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_mar_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_mar_tbl3TableAdapter) Is Nothing) Then
                    Me._eme_chi_mar_tbl3TableAdapter.Connection = CType(revertConnections(Me._eme_chi_mar_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_mar_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_house_tblTableAdapter) Is Nothing) Then
                    Me._eme_house_tblTableAdapter.Connection = CType(revertConnections(Me._eme_house_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_house_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_house_tbl1TableAdapter) Is Nothing) Then
                    Me._eme_house_tbl1TableAdapter.Connection = CType(revertConnections(Me._eme_house_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_house_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_house_tbl2TableAdapter) Is Nothing) Then
                    Me._eme_house_tbl2TableAdapter.Connection = CType(revertConnections(Me._eme_house_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_house_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_house_tbl3TableAdapter) Is Nothing) Then
                    Me._eme_house_tbl3TableAdapter.Connection = CType(revertConnections(Me._eme_house_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_house_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_second_life_tbl1TableAdapter) Is Nothing) Then
                    Me._eme_second_life_tbl1TableAdapter.Connection = CType(revertConnections(Me._eme_second_life_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_life_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_second_life_tbl2TableAdapter) Is Nothing) Then
                    Me._eme_second_life_tbl2TableAdapter.Connection = CType(revertConnections(Me._eme_second_life_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_life_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_second_life_tbl3TableAdapter) Is Nothing) Then
                    Me._eme_second_life_tbl3TableAdapter.Connection = CType(revertConnections(Me._eme_second_life_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_life_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._arrd_found_tblTableAdapter) Is Nothing) Then
                    Me._arrd_found_tblTableAdapter.Connection = CType(revertConnections(Me._arrd_found_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._arrd_found_tbl1TableAdapter) Is Nothing) Then
                    Me._arrd_found_tbl1TableAdapter.Connection = CType(revertConnections(Me._arrd_found_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._arrd_found_tbl2TableAdapter) Is Nothing) Then
                    Me._arrd_found_tbl2TableAdapter.Connection = CType(revertConnections(Me._arrd_found_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._arrd_found_tbl3TableAdapter) Is Nothing) Then
                    Me._arrd_found_tbl3TableAdapter.Connection = CType(revertConnections(Me._arrd_found_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._change1_mstTableAdapter) Is Nothing) Then
                    Me._change1_mstTableAdapter.Connection = CType(revertConnections(Me._change1_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._change1_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._increase_budget_ain_tblTableAdapter) Is Nothing) Then
                    Me._increase_budget_ain_tblTableAdapter.Connection = CType(revertConnections(Me._increase_budget_ain_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._increase_budget_ain_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._all_incomeyear_tblTableAdapter) Is Nothing) Then
                    Me._all_incomeyear_tblTableAdapter.Connection = CType(revertConnections(Me._all_incomeyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._all_incomeyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._oth_incomeyear_tblTableAdapter) Is Nothing) Then
                    Me._oth_incomeyear_tblTableAdapter.Connection = CType(revertConnections(Me._oth_incomeyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._oth_incomeyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tmp_imcomeyear_tblTableAdapter) Is Nothing) Then
                    Me._tmp_imcomeyear_tblTableAdapter.Connection = CType(revertConnections(Me._tmp_imcomeyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tmp_imcomeyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ano_imcomeyear_tblTableAdapter) Is Nothing) Then
                    Me._ano_imcomeyear_tblTableAdapter.Connection = CType(revertConnections(Me._ano_imcomeyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ano_imcomeyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._soc_insyear_tblTableAdapter) Is Nothing) Then
                    Me._soc_insyear_tblTableAdapter.Connection = CType(revertConnections(Me._soc_insyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._soc_insyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxyear_tblTableAdapter) Is Nothing) Then
                    Me._taxyear_tblTableAdapter.Connection = CType(revertConnections(Me._taxyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._taxyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._paymentyear_tblTableAdapter) Is Nothing) Then
                    Me._paymentyear_tblTableAdapter.Connection = CType(revertConnections(Me._paymentyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._paymentyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loanyear_tblTableAdapter) Is Nothing) Then
                    Me._loanyear_tblTableAdapter.Connection = CType(revertConnections(Me._loanyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._loanyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._life_insyear_tblTableAdapter) Is Nothing) Then
                    Me._life_insyear_tblTableAdapter.Connection = CType(revertConnections(Me._life_insyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._life_insyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._damage_insyear_tblTableAdapter) Is Nothing) Then
                    Me._damage_insyear_tblTableAdapter.Connection = CType(revertConnections(Me._damage_insyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._damage_insyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._durable_goodsyear_tblTableAdapter) Is Nothing) Then
                    Me._durable_goodsyear_tblTableAdapter.Connection = CType(revertConnections(Me._durable_goodsyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._durable_goodsyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._leisureyear_tblTableAdapter) Is Nothing) Then
                    Me._leisureyear_tblTableAdapter.Connection = CType(revertConnections(Me._leisureyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leisureyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._second_lifyear_tblTableAdapter) Is Nothing) Then
                    Me._second_lifyear_tblTableAdapter.Connection = CType(revertConnections(Me._second_lifyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._second_lifyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_maryear_tblTableAdapter) Is Nothing) Then
                    Me._child_maryear_tblTableAdapter.Connection = CType(revertConnections(Me._child_maryear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_maryear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._houseyear_tblTableAdapter) Is Nothing) Then
                    Me._houseyear_tblTableAdapter.Connection = CType(revertConnections(Me._houseyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._houseyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._surpen_faiyear_tblTableAdapter) Is Nothing) Then
                    Me._surpen_faiyear_tblTableAdapter.Connection = CType(revertConnections(Me._surpen_faiyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._surpen_faiyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_eduyear_tblTableAdapter) Is Nothing) Then
                    Me._child_eduyear_tblTableAdapter.Connection = CType(revertConnections(Me._child_eduyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_eduyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._re_interdyear_tblTableAdapter) Is Nothing) Then
                    Me._re_interdyear_tblTableAdapter.Connection = CType(revertConnections(Me._re_interdyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._re_interdyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._disurv_mstTableAdapter) Is Nothing) Then
                    Me._disurv_mstTableAdapter.Connection = CType(revertConnections(Me._disurv_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._disurv_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._surpen_fai_tblTableAdapter) Is Nothing) Then
                    Me._surpen_fai_tblTableAdapter.Connection = CType(revertConnections(Me._surpen_fai_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._surpen_fai_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._edu_mstTableAdapter) Is Nothing) Then
                    Me._edu_mstTableAdapter.Connection = CType(revertConnections(Me._edu_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._edu_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_durable_goodsyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_durable_goodsyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_durable_goodsyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_durable_goodsyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_leisureyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_leisureyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_leisureyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisureyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_second_lifeyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_second_lifeyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_second_lifeyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_second_lifeyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_child_maryear_tblTableAdapter) Is Nothing) Then
                    Me._eme_child_maryear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_child_maryear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_child_maryear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._arrd_found_dyear_tblTableAdapter) Is Nothing) Then
                    Me._arrd_found_dyear_tblTableAdapter.Connection = CType(revertConnections(Me._arrd_found_dyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_dyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tblTableAdapter) Is Nothing) Then
                    Me._child_edu_tblTableAdapter.Connection = CType(revertConnections(Me._child_edu_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl1TableAdapter) Is Nothing) Then
                    Me._child_edu_tbl1TableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._increase_budget_in_tblTableAdapter) Is Nothing) Then
                    Me._increase_budget_in_tblTableAdapter.Connection = CType(revertConnections(Me._increase_budget_in_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._increase_budget_in_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._increase_budget_pay_tblTableAdapter) Is Nothing) Then
                    Me._increase_budget_pay_tblTableAdapter.Connection = CType(revertConnections(Me._increase_budget_pay_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._increase_budget_pay_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bus_bene_dyear_tblTableAdapter) Is Nothing) Then
                    Me._bus_bene_dyear_tblTableAdapter.Connection = CType(revertConnections(Me._bus_bene_dyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._bus_bene_dyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bus_bene_cyear_tblTableAdapter) Is Nothing) Then
                    Me._bus_bene_cyear_tblTableAdapter.Connection = CType(revertConnections(Me._bus_bene_cyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._bus_bene_cyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_houseyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_houseyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_houseyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_houseyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pension_cal_tblTableAdapter) Is Nothing) Then
                    Me._pension_cal_tblTableAdapter.Connection = CType(revertConnections(Me._pension_cal_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._pension_cal_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._earnings_rate_tblTableAdapter) Is Nothing) Then
                    Me._earnings_rate_tblTableAdapter.Connection = CType(revertConnections(Me._earnings_rate_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._earnings_rate_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._increase_budget_dep_tblTableAdapter) Is Nothing) Then
                    Me._increase_budget_dep_tblTableAdapter.Connection = CType(revertConnections(Me._increase_budget_dep_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._increase_budget_dep_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_ano_incomeyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_ano_incomeyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_ano_incomeyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_ano_incomeyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_re_interdyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_re_interdyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_re_interdyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_re_interdyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_soc_ins_tblTableAdapter) Is Nothing) Then
                    Me._eme_soc_ins_tblTableAdapter.Connection = CType(revertConnections(Me._eme_soc_ins_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_soc_ins_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_soc_insyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_soc_insyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_soc_insyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_soc_insyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_tax_tblTableAdapter) Is Nothing) Then
                    Me._eme_tax_tblTableAdapter.Connection = CType(revertConnections(Me._eme_tax_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_tax_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_taxyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_taxyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_taxyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_taxyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._arrd_found_c1year_tblTableAdapter) Is Nothing) Then
                    Me._arrd_found_c1year_tblTableAdapter.Connection = CType(revertConnections(Me._arrd_found_c1year_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_c1year_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._arrd_found_c2year_tblTableAdapter) Is Nothing) Then
                    Me._arrd_found_c2year_tblTableAdapter.Connection = CType(revertConnections(Me._arrd_found_c2year_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._arrd_found_c2year_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tblTableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tblTableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl1_1TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl1_1TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl1_1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl2TableAdapter) Is Nothing) Then
                    Me._child_edu_tbl2TableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl3TableAdapter) Is Nothing) Then
                    Me._child_edu_tbl3TableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl4TableAdapter) Is Nothing) Then
                    Me._child_edu_tbl4TableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl4TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl5TableAdapter) Is Nothing) Then
                    Me._child_edu_tbl5TableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl5TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl5TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl6TableAdapter) Is Nothing) Then
                    Me._child_edu_tbl6TableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl6TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl6TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl7TableAdapter) Is Nothing) Then
                    Me._child_edu_tbl7TableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl7TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl7TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl8TableAdapter) Is Nothing) Then
                    Me._child_edu_tbl8TableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl8TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl8TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_child_eduyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_child_eduyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_child_eduyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_child_eduyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_loanyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_loanyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_loanyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_loanyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_life_insyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_life_insyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_life_insyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_life_insyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_damage_insyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_damage_insyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_damage_insyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_damage_insyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl1_2TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl1_2TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl1_2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl1_3TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl1_3TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl1_3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl1_4TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl1_4TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl1_4TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl1_5TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl1_5TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl1_5TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_5TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl1_6TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl1_6TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl1_6TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_6TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl1_7TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl1_7TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl1_7TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_7TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl1_8TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl1_8TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl1_8TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl1_8TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl2_1TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl2_1TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl2_1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl2_2TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl2_2TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl2_2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl2_3TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl2_3TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl2_3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl2_4TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl2_4TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl2_4TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl2_5TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl2_5TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl2_5TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_5TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl2_6TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl2_6TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl2_6TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_6TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl2_7TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl2_7TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl2_7TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_7TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl2_8TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl2_8TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl2_8TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl2_8TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl3_1TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl3_1TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl3_1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl3_2TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl3_2TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl3_2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl3_3TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl3_3TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl3_3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl3_4TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl3_4TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl3_4TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl3_5TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl3_5TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl3_5TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_5TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl3_6TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl3_6TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl3_6TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_6TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl3_7TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl3_7TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl3_7TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_7TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl3_8TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl3_8TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl3_8TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl3_8TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl4_1TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl4_1TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl4_1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl4_2TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl4_2TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl4_2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl4_3TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl4_3TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl4_3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl4_4TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl4_4TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl4_4TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl4_5TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl4_5TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl4_5TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_5TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl4_6TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl4_6TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl4_6TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_6TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl4_7TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl4_7TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl4_7TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_7TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl4_8TableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl4_8TableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl4_8TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl4_8TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fin_asset_tblTableAdapter) Is Nothing) Then
                    Me._fin_asset_tblTableAdapter.Connection = CType(revertConnections(Me._fin_asset_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fin_asset_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._damage_ins_tblsTableAdapter) Is Nothing) Then
                    Me._damage_ins_tblsTableAdapter.Connection = CType(revertConnections(Me._damage_ins_tblsTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._damage_ins_tblsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._life_ins_tblsTableAdapter) Is Nothing) Then
                    Me._life_ins_tblsTableAdapter.Connection = CType(revertConnections(Me._life_ins_tblsTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._life_ins_tblsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loan_tblsTableAdapter) Is Nothing) Then
                    Me._loan_tblsTableAdapter.Connection = CType(revertConnections(Me._loan_tblsTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._loan_tblsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._yesno_mstTableAdapter) Is Nothing) Then
                    Me._yesno_mstTableAdapter.Connection = CType(revertConnections(Me._yesno_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._yesno_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._yesno_mst1TableAdapter) Is Nothing) Then
                    Me._yesno_mst1TableAdapter.Connection = CType(revertConnections(Me._yesno_mst1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._yesno_mst1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._surpen_fai_tbl1TableAdapter) Is Nothing) Then
                    Me._surpen_fai_tbl1TableAdapter.Connection = CType(revertConnections(Me._surpen_fai_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._surpen_fai_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._repayment_mst1TableAdapter) Is Nothing) Then
                    Me._repayment_mst1TableAdapter.Connection = CType(revertConnections(Me._repayment_mst1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._repayment_mst1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_loan_tblsTableAdapter) Is Nothing) Then
                    Me._eme_loan_tblsTableAdapter.Connection = CType(revertConnections(Me._eme_loan_tblsTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_loan_tblsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._durable_goods_tblTableAdapter) Is Nothing) Then
                    Me._durable_goods_tblTableAdapter.Connection = CType(revertConnections(Me._durable_goods_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._durable_goods_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._leisure_tblTableAdapter) Is Nothing) Then
                    Me._leisure_tblTableAdapter.Connection = CType(revertConnections(Me._leisure_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._leisure_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_dura_goods_tblTableAdapter) Is Nothing) Then
                    Me._eme_dura_goods_tblTableAdapter.Connection = CType(revertConnections(Me._eme_dura_goods_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_dura_goods_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_dura_goods_tbl1TableAdapter) Is Nothing) Then
                    Me._eme_dura_goods_tbl1TableAdapter.Connection = CType(revertConnections(Me._eme_dura_goods_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_dura_goods_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_dura_goods_tbl2TableAdapter) Is Nothing) Then
                    Me._eme_dura_goods_tbl2TableAdapter.Connection = CType(revertConnections(Me._eme_dura_goods_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_dura_goods_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_dura_goods_tbl3TableAdapter) Is Nothing) Then
                    Me._eme_dura_goods_tbl3TableAdapter.Connection = CType(revertConnections(Me._eme_dura_goods_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_dura_goods_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_leisure_tblTableAdapter) Is Nothing) Then
                    Me._eme_leisure_tblTableAdapter.Connection = CType(revertConnections(Me._eme_leisure_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisure_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_leisure_tbl1TableAdapter) Is Nothing) Then
                    Me._eme_leisure_tbl1TableAdapter.Connection = CType(revertConnections(Me._eme_leisure_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisure_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_leisure_tbl2TableAdapter) Is Nothing) Then
                    Me._eme_leisure_tbl2TableAdapter.Connection = CType(revertConnections(Me._eme_leisure_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisure_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_leisure_tbl3TableAdapter) Is Nothing) Then
                    Me._eme_leisure_tbl3TableAdapter.Connection = CType(revertConnections(Me._eme_leisure_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_leisure_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_re_interd_tblTableAdapter) Is Nothing) Then
                    Me._eme_re_interd_tblTableAdapter.Connection = CType(revertConnections(Me._eme_re_interd_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_re_interd_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_ano_income_tblTableAdapter) Is Nothing) Then
                    Me._eme_ano_income_tblTableAdapter.Connection = CType(revertConnections(Me._eme_ano_income_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_ano_income_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_tmp_income_tblTableAdapter) Is Nothing) Then
                    Me._eme_tmp_income_tblTableAdapter.Connection = CType(revertConnections(Me._eme_tmp_income_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_tmp_income_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_ano_incomeyear_tbl1TableAdapter) Is Nothing) Then
                    Me._eme_ano_incomeyear_tbl1TableAdapter.Connection = CType(revertConnections(Me._eme_ano_incomeyear_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_ano_incomeyear_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_re_interdyear_tbl1TableAdapter) Is Nothing) Then
                    Me._eme_re_interdyear_tbl1TableAdapter.Connection = CType(revertConnections(Me._eme_re_interdyear_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_re_interdyear_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_tmp_incomeyear_tbl1TableAdapter) Is Nothing) Then
                    Me._eme_tmp_incomeyear_tbl1TableAdapter.Connection = CType(revertConnections(Me._eme_tmp_incomeyear_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_tmp_incomeyear_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bus_bene_tblTableAdapter) Is Nothing) Then
                    Me._bus_bene_tblTableAdapter.Connection = CType(revertConnections(Me._bus_bene_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._bus_bene_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bus_bene_tbl1TableAdapter) Is Nothing) Then
                    Me._bus_bene_tbl1TableAdapter.Connection = CType(revertConnections(Me._bus_bene_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._bus_bene_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ano_imcome_tblTableAdapter) Is Nothing) Then
                    Me._ano_imcome_tblTableAdapter.Connection = CType(revertConnections(Me._ano_imcome_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ano_imcome_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._soc_ins_tblTableAdapter) Is Nothing) Then
                    Me._soc_ins_tblTableAdapter.Connection = CType(revertConnections(Me._soc_ins_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._soc_ins_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tax_tblTableAdapter) Is Nothing) Then
                    Me._tax_tblTableAdapter.Connection = CType(revertConnections(Me._tax_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tax_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._emergency_pat_tblTableAdapter) Is Nothing) Then
                    Me._emergency_pat_tblTableAdapter.Connection = CType(revertConnections(Me._emergency_pat_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_pat_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._emergency_pat_tbl1TableAdapter) Is Nothing) Then
                    Me._emergency_pat_tbl1TableAdapter.Connection = CType(revertConnections(Me._emergency_pat_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_pat_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._emergency_pat_tbl2TableAdapter) Is Nothing) Then
                    Me._emergency_pat_tbl2TableAdapter.Connection = CType(revertConnections(Me._emergency_pat_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_pat_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._emergency_pat_tbl3TableAdapter) Is Nothing) Then
                    Me._emergency_pat_tbl3TableAdapter.Connection = CType(revertConnections(Me._emergency_pat_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._emergency_pat_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._from_to_tblTableAdapter) Is Nothing) Then
                    Me._from_to_tblTableAdapter.Connection = CType(revertConnections(Me._from_to_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._from_to_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_pat_tbl_f1TableAdapter) Is Nothing) Then
                    Me._fam_pat_tbl_f1TableAdapter.Connection = CType(revertConnections(Me._fam_pat_tbl_f1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl_f1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fin_assetyear_tblTableAdapter) Is Nothing) Then
                    Me._fin_assetyear_tblTableAdapter.Connection = CType(revertConnections(Me._fin_assetyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fin_assetyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._user_hist_tblTableAdapter) Is Nothing) Then
                    Me._user_hist_tblTableAdapter.Connection = CType(revertConnections(Me._user_hist_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._user_hist_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_pat_tbl1TableAdapter) Is Nothing) Then
                    Me._fam_pat_tbl1TableAdapter.Connection = CType(revertConnections(Me._fam_pat_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_pat_tbl2TableAdapter) Is Nothing) Then
                    Me._fam_pat_tbl2TableAdapter.Connection = CType(revertConnections(Me._fam_pat_tbl2TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_pat_tbl3TableAdapter) Is Nothing) Then
                    Me._fam_pat_tbl3TableAdapter.Connection = CType(revertConnections(Me._fam_pat_tbl3TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_pat_tbl4TableAdapter) Is Nothing) Then
                    Me._fam_pat_tbl4TableAdapter.Connection = CType(revertConnections(Me._fam_pat_tbl4TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_pat_tbl5TableAdapter) Is Nothing) Then
                    Me._fam_pat_tbl5TableAdapter.Connection = CType(revertConnections(Me._fam_pat_tbl5TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tbl5TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_pat_tblTableAdapter) Is Nothing) Then
                    Me._fam_pat_tblTableAdapter.Connection = CType(revertConnections(Me._fam_pat_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_pat_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._house_tblTableAdapter) Is Nothing) Then
                    Me._house_tblTableAdapter.Connection = CType(revertConnections(Me._house_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._house_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ano_income_mstTableAdapter) Is Nothing) Then
                    Me._ano_income_mstTableAdapter.Connection = CType(revertConnections(Me._ano_income_mstTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ano_income_mstTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._child_edu_tbl_upvalTableAdapter) Is Nothing) Then
                    Me._child_edu_tbl_upvalTableAdapter.Connection = CType(revertConnections(Me._child_edu_tbl_upvalTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._child_edu_tbl_upvalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_chi_edu_tbl_upvalTableAdapter) Is Nothing) Then
                    Me._eme_chi_edu_tbl_upvalTableAdapter.Connection = CType(revertConnections(Me._eme_chi_edu_tbl_upvalTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_chi_edu_tbl_upvalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_tmp_incomeyear_tblTableAdapter) Is Nothing) Then
                    Me._eme_tmp_incomeyear_tblTableAdapter.Connection = CType(revertConnections(Me._eme_tmp_incomeyear_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_tmp_incomeyear_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fam_stru_tbl_chiTableAdapter) Is Nothing) Then
                    Me._fam_stru_tbl_chiTableAdapter.Connection = CType(revertConnections(Me._fam_stru_tbl_chiTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fam_stru_tbl_chiTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fin_asset_tbl1TableAdapter) Is Nothing) Then
                    Me._fin_asset_tbl1TableAdapter.Connection = CType(revertConnections(Me._fin_asset_tbl1TableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._fin_asset_tbl1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._damage_ins_tblssTableAdapter) Is Nothing) Then
                    Me._damage_ins_tblssTableAdapter.Connection = CType(revertConnections(Me._damage_ins_tblssTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._damage_ins_tblssTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._life_ins_tblssTableAdapter) Is Nothing) Then
                    Me._life_ins_tblssTableAdapter.Connection = CType(revertConnections(Me._life_ins_tblssTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._life_ins_tblssTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loan_tblTableAdapter) Is Nothing) Then
                    Me._loan_tblTableAdapter.Connection = CType(revertConnections(Me._loan_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._loan_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_damage_ins_tblssTableAdapter) Is Nothing) Then
                    Me._eme_damage_ins_tblssTableAdapter.Connection = CType(revertConnections(Me._eme_damage_ins_tblssTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_damage_ins_tblssTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_life_ins_tblssTableAdapter) Is Nothing) Then
                    Me._eme_life_ins_tblssTableAdapter.Connection = CType(revertConnections(Me._eme_life_ins_tblssTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_life_ins_tblssTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_loan_tblTableAdapter) Is Nothing) Then
                    Me._eme_loan_tblTableAdapter.Connection = CType(revertConnections(Me._eme_loan_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_loan_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._damage_ins_tblTableAdapter) Is Nothing) Then
                    Me._damage_ins_tblTableAdapter.Connection = CType(revertConnections(Me._damage_ins_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._damage_ins_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._life_ins_tblTableAdapter) Is Nothing) Then
                    Me._life_ins_tblTableAdapter.Connection = CType(revertConnections(Me._life_ins_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._life_ins_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_damage_ins_tblTableAdapter) Is Nothing) Then
                    Me._eme_damage_ins_tblTableAdapter.Connection = CType(revertConnections(Me._eme_damage_ins_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_damage_ins_tblTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eme_life_ins_tblTableAdapter) Is Nothing) Then
                    Me._eme_life_ins_tblTableAdapter.Connection = CType(revertConnections(Me._eme_life_ins_tblTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eme_life_ins_tblTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
