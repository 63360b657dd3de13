Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.all_income_tblTableAdapter = Me.All_income_tblTableAdapter
        Me.TableAdapterManager.ano_imcome_tblTableAdapter = Me.Ano_imcome_tblTableAdapter
        Me.TableAdapterManager.arrd_found_tblTableAdapter = Me.Arrd_found_tblTableAdapter
        Me.TableAdapterManager.arrd_found_tbl1TableAdapter = Me.Arrd_found_tbl1TableAdapter
        Me.TableAdapterManager.arrd_found_tbl2TableAdapter = Me.Arrd_found_tbl2TableAdapter
        Me.TableAdapterManager.arrd_found_tbl3TableAdapter = Me.Arrd_found_tbl3TableAdapter
        Me.TableAdapterManager.bus_bene_tblTableAdapter = Me.Bus_bene_tblTableAdapter
        Me.TableAdapterManager.bus_bene_tbl1TableAdapter = Me.Bus_bene_tbl1TableAdapter
        Me.TableAdapterManager.child_edu_tbl1TableAdapter = Me.Child_edu_tbl1TableAdapter
        Me.TableAdapterManager.child_edu_tbl2TableAdapter = Me.Child_edu_tbl2TableAdapter
        Me.TableAdapterManager.child_edu_tbl3TableAdapter = Me.Child_edu_tbl3TableAdapter
        Me.TableAdapterManager.child_edu_tbl4TableAdapter = Me.Child_edu_tbl4TableAdapter
        Me.TableAdapterManager.child_edu_tbl5TableAdapter = Me.Child_edu_tbl5TableAdapter
        Me.TableAdapterManager.child_edu_tbl6TableAdapter = Me.Child_edu_tbl6TableAdapter
        Me.TableAdapterManager.child_edu_tbl7TableAdapter = Me.Child_edu_tbl7TableAdapter
        Me.TableAdapterManager.child_edu_tbl8TableAdapter = Me.Child_edu_tbl8TableAdapter
        Me.TableAdapterManager.child_mar_tblTableAdapter = Me.Child_mar_tblTableAdapter
        Me.TableAdapterManager.damage_ins_tblTableAdapter = Me.Damage_ins_tblTableAdapter
        Me.TableAdapterManager.durable_goods_tblTableAdapter = Me.Durable_goods_tblTableAdapter
        Me.TableAdapterManager.eme_ano_income_tblTableAdapter = Me.Eme_ano_income_tblTableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl1_1TableAdapter = Me.Eme_chi_edu_tbl1_1TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl1_2TableAdapter = Me.Eme_chi_edu_tbl1_2TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl1_3TableAdapter = Me.Eme_chi_edu_tbl1_3TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl1_4TableAdapter = Me.Eme_chi_edu_tbl1_4TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl1_5TableAdapter = Me.Eme_chi_edu_tbl1_5TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl1_6TableAdapter = Me.Eme_chi_edu_tbl1_6TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl1_7TableAdapter = Me.Eme_chi_edu_tbl1_7TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl1_8TableAdapter = Me.Eme_chi_edu_tbl1_8TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl2_1TableAdapter = Me.Eme_chi_edu_tbl2_1TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl2_2TableAdapter = Me.Eme_chi_edu_tbl2_2TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl2_3TableAdapter = Me.Eme_chi_edu_tbl2_3TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl2_4TableAdapter = Me.Eme_chi_edu_tbl2_4TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl2_5TableAdapter = Me.Eme_chi_edu_tbl2_5TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl2_6TableAdapter = Me.Eme_chi_edu_tbl2_6TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl2_7TableAdapter = Me.Eme_chi_edu_tbl2_7TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl2_8TableAdapter = Me.Eme_chi_edu_tbl2_8TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl3_1TableAdapter = Me.Eme_chi_edu_tbl3_1TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl3_2TableAdapter = Me.Eme_chi_edu_tbl3_2TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl3_3TableAdapter = Me.Eme_chi_edu_tbl3_3TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl3_4TableAdapter = Me.Eme_chi_edu_tbl3_4TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl3_5TableAdapter = Me.Eme_chi_edu_tbl3_5TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl3_6TableAdapter = Me.Eme_chi_edu_tbl3_6TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl3_7TableAdapter = Me.Eme_chi_edu_tbl3_7TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl3_8TableAdapter = Me.Eme_chi_edu_tbl3_8TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl4_1TableAdapter = Me.Eme_chi_edu_tbl4_1TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl4_2TableAdapter = Me.Eme_chi_edu_tbl4_2TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl4_3TableAdapter = Me.Eme_chi_edu_tbl4_3TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl4_4TableAdapter = Me.Eme_chi_edu_tbl4_4TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl4_5TableAdapter = Me.Eme_chi_edu_tbl4_5TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl4_6TableAdapter = Me.Eme_chi_edu_tbl4_6TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl4_7TableAdapter = Me.Eme_chi_edu_tbl4_7TableAdapter
        Me.TableAdapterManager.eme_chi_edu_tbl4_8TableAdapter = Me.Eme_chi_edu_tbl4_8TableAdapter
        Me.TableAdapterManager.eme_chi_mar_tblTableAdapter = Me.Eme_chi_mar_tblTableAdapter
        Me.TableAdapterManager.eme_chi_mar_tbl1TableAdapter = Me.Eme_chi_mar_tbl1TableAdapter
        Me.TableAdapterManager.eme_chi_mar_tbl2TableAdapter = Me.Eme_chi_mar_tbl2TableAdapter
        Me.TableAdapterManager.eme_chi_mar_tbl3TableAdapter = Me.Eme_chi_mar_tbl3TableAdapter
        Me.TableAdapterManager.eme_damage_ins_tblTableAdapter = Me.Eme_damage_ins_tblTableAdapter
        Me.TableAdapterManager.eme_dura_goods_tblTableAdapter = Me.Eme_dura_goods_tblTableAdapter
        Me.TableAdapterManager.eme_dura_goods_tbl1TableAdapter = Me.Eme_dura_goods_tbl1TableAdapter
        Me.TableAdapterManager.eme_dura_goods_tbl2TableAdapter = Me.Eme_dura_goods_tbl2TableAdapter
        Me.TableAdapterManager.eme_dura_goods_tbl3TableAdapter = Me.Eme_dura_goods_tbl3TableAdapter
        Me.TableAdapterManager.eme_house_tblTableAdapter = Me.Eme_house_tblTableAdapter
        Me.TableAdapterManager.eme_house_tbl1TableAdapter = Me.Eme_house_tbl1TableAdapter
        Me.TableAdapterManager.eme_house_tbl2TableAdapter = Me.Eme_house_tbl2TableAdapter
        Me.TableAdapterManager.eme_house_tbl3TableAdapter = Me.Eme_house_tbl3TableAdapter
        Me.TableAdapterManager.eme_leisure_tblTableAdapter = Me.Eme_leisure_tblTableAdapter
        Me.TableAdapterManager.eme_leisure_tbl1TableAdapter = Me.Eme_leisure_tbl1TableAdapter
        Me.TableAdapterManager.eme_leisure_tbl2TableAdapter = Me.Eme_leisure_tbl2TableAdapter
        Me.TableAdapterManager.eme_leisure_tbl3TableAdapter = Me.Eme_leisure_tbl3TableAdapter
        Me.TableAdapterManager.eme_life_ins_tblTableAdapter = Me.Eme_life_ins_tblTableAdapter
        Me.TableAdapterManager.eme_loan_tblTableAdapter = Me.Eme_loan_tblTableAdapter
        Me.TableAdapterManager.eme_re_interd_tblTableAdapter = Me.Eme_re_interd_tblTableAdapter
        Me.TableAdapterManager.eme_second_life_tblTableAdapter = Me.Eme_second_life_tblTableAdapter
        Me.TableAdapterManager.eme_second_life_tbl1TableAdapter = Me.Eme_second_life_tbl1TableAdapter
        Me.TableAdapterManager.eme_second_life_tbl2TableAdapter = Me.Eme_second_life_tbl2TableAdapter
        Me.TableAdapterManager.eme_second_life_tbl3TableAdapter = Me.Eme_second_life_tbl3TableAdapter
        Me.TableAdapterManager.eme_soc_ins_tblTableAdapter = Me.Eme_soc_ins_tblTableAdapter
        Me.TableAdapterManager.eme_tax_tblTableAdapter = Me.Eme_tax_tblTableAdapter
        Me.TableAdapterManager.eme_tmp_income_tblTableAdapter = Me.Eme_tmp_income_tblTableAdapter
        Me.TableAdapterManager.emergency_pat_tblTableAdapter = Me.Emergency_pat_tblTableAdapter
        Me.TableAdapterManager.emergency_pat_tbl1TableAdapter = Me.Emergency_pat_tbl1TableAdapter
        Me.TableAdapterManager.emergency_pat_tbl2TableAdapter = Me.Emergency_pat_tbl2TableAdapter
        Me.TableAdapterManager.emergency_pat_tbl3TableAdapter = Me.Emergency_pat_tbl3TableAdapter
        Me.TableAdapterManager.fam_pat_tblTableAdapter = Me.Fam_pat_tblTableAdapter
        Me.TableAdapterManager.fam_stru_tblTableAdapter = Me.Fam_stru_tblTableAdapter
        Me.TableAdapterManager.fin_asset_tblTableAdapter = Me.Fin_asset_tblTableAdapter
        Me.TableAdapterManager.future_inc_tblTableAdapter = Me.Future_inc_tblTableAdapter
        Me.TableAdapterManager.future_pay_tblTableAdapter = Me.Future_pay_tblTableAdapter
        Me.TableAdapterManager.house_tblTableAdapter = Me.House_tblTableAdapter
        Me.TableAdapterManager.leisure_tblTableAdapter = Me.Leisure_tblTableAdapter
        Me.TableAdapterManager.life_ins_tblTableAdapter = Me.Life_ins_tblTableAdapter
        Me.TableAdapterManager.loan_tblTableAdapter = Me.Loan_tblTableAdapter
        Me.TableAdapterManager.oth_income_tblTableAdapter = Me.Oth_income_tblTableAdapter
        Me.TableAdapterManager.payment_tblTableAdapter = Me.Payment_tblTableAdapter
        Me.TableAdapterManager.re_interd_tblTableAdapter = Me.Re_interd_tblTableAdapter
        Me.TableAdapterManager.real_estate_tblTableAdapter = Me.Real_estate_tblTableAdapter
        Me.TableAdapterManager.second_life_tblTableAdapter = Me.Second_life_tblTableAdapter
        Me.TableAdapterManager.soc_ins_tblTableAdapter = Me.Soc_ins_tblTableAdapter
        Me.TableAdapterManager.surpen_fai_tblTableAdapter = Me.Surpen_fai_tblTableAdapter
        Me.TableAdapterManager.surpen_fai_tbl1TableAdapter = Me.Surpen_fai_tbl1TableAdapter
        Me.TableAdapterManager.tax_tblTableAdapter = Me.Tax_tblTableAdapter
        Me.TableAdapterManager.tmp_imcome_tblTableAdapter = Me.Tmp_imcome_tblTableAdapter
        Me.TableAdapterManager.UpdateOrder = MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Fam_stru_tblTableAdapter
        '
        Me.Fam_stru_tblTableAdapter.ClearBeforeFill = True
        '
        'Increase_budget_pay_tblTableAdapter
        '
        Me.Increase_budget_pay_tblTableAdapter.ClearBeforeFill = True
        '
        'Edu_mstTableAdapter
        '
        Me.Edu_mstTableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tblTableAdapter
        '
        Me.Child_edu_tblTableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tbl3BindingSource
        '
        Me.Child_edu_tbl3BindingSource.DataMember = "child_edu_tbl3"
        Me.Child_edu_tbl3BindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_edu_tbl3TableAdapter
        '
        Me.Child_edu_tbl3TableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tbl4BindingSource
        '
        Me.Child_edu_tbl4BindingSource.DataMember = "child_edu_tbl4"
        Me.Child_edu_tbl4BindingSource.DataSource = Me.MoneyDataSet
        '
        'Child_edu_tbl4TableAdapter
        '
        Me.Child_edu_tbl4TableAdapter.ClearBeforeFill = True
        '
        'Fam_pat_tblTableAdapter
        '
        Me.Fam_pat_tblTableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tbl1TableAdapter
        '
        Me.Child_edu_tbl1TableAdapter.ClearBeforeFill = True
        '
        'Child_edu_tbl1BindingSource
        '
        Me.Child_edu_tbl1BindingSource.DataMember = "child_edu_tbl1"
        Me.Child_edu_tbl1BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tblTableAdapter
        '
        Me.Eme_chi_edu_tblTableAdapter.ClearBeforeFill = True
        '
        'Eme_chi_edu_tbl4_6BindingSource
        '
        Me.Eme_chi_edu_tbl4_6BindingSource.DataMember = "eme_chi_edu_tbl4_6"
        Me.Eme_chi_edu_tbl4_6BindingSource.DataSource = Me.MoneyDataSet
        '
        'Eme_chi_edu_tbl4_6TableAdapter
        '
        Me.Eme_chi_edu_tbl4_6TableAdapter.ClearBeforeFill = True
        '
        'Fin_asset_tbl1TableAdapter
        '
        Me.Fin_asset_tbl1TableAdapter.ClearBeforeFill = True
    End Sub

End Class
