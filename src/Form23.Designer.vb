Partial Public Class Form23
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.life_pattern_label_panel = New System.Windows.Forms.Panel()
        Me.life_pattern_label = New System.Windows.Forms.Label()
        Me.fin_asset_label_panel = New System.Windows.Forms.Panel()
        Me.fin_asset_label = New System.Windows.Forms.Label()
        Me.life_pattern_sub_panel = New System.Windows.Forms.Panel()
        Me.loan_label_panel = New System.Windows.Forms.Panel()
        Me.loan_label = New System.Windows.Forms.Label()
        Me.fin_asset_sub_panel = New System.Windows.Forms.Panel()
        Me.fin_asset_sub_chk = New System.Windows.Forms.CheckBox()
        Me.loan_sub_panel = New System.Windows.Forms.Panel()
        Me.loan_sub_chk = New System.Windows.Forms.CheckBox()
        Me.life_pattern_all_panel = New System.Windows.Forms.Panel()
        Me.life_pattern_all_chk = New System.Windows.Forms.CheckBox()
        Me.fin_asset_all_panel = New System.Windows.Forms.Panel()
        Me.loan_all_panel = New System.Windows.Forms.Panel()
        Me.calc_panel = New System.Windows.Forms.Panel()
        Me.answer_panel = New System.Windows.Forms.Panel()
        Me.anser_reset_btn = New System.Windows.Forms.Button()
        Me.answer_all_btn = New System.Windows.Forms.Button()
        Me.answer_no_btn = New System.Windows.Forms.Button()
        Me.answer_yes_btn = New System.Windows.Forms.Button()
        Me.life_ins_all_panel = New System.Windows.Forms.Panel()
        Me.life_ins_sub_panel = New System.Windows.Forms.Panel()
        Me.life_ins_sub_chk = New System.Windows.Forms.CheckBox()
        Me.life_ins_label_panel = New System.Windows.Forms.Panel()
        Me.life_ins_label = New System.Windows.Forms.Label()
        Me.damage_ins_all_panel = New System.Windows.Forms.Panel()
        Me.damage_ins_sub_panel = New System.Windows.Forms.Panel()
        Me.damage_ins_sub_chk = New System.Windows.Forms.CheckBox()
        Me.damage_ins_label_panel = New System.Windows.Forms.Panel()
        Me.damage_ins_label = New System.Windows.Forms.Label()
        Me.all_income_all_panel = New System.Windows.Forms.Panel()
        Me.all_income_sub_panel = New System.Windows.Forms.Panel()
        Me.all_income_sub_chk = New System.Windows.Forms.CheckBox()
        Me.all_income_label_panel = New System.Windows.Forms.Panel()
        Me.all_income_label = New System.Windows.Forms.Label()
        Me.oth_income_all_panel = New System.Windows.Forms.Panel()
        Me.oth_income_sub_panel = New System.Windows.Forms.Panel()
        Me.oth_income_sub_chk = New System.Windows.Forms.CheckBox()
        Me.oth_income_label_panel = New System.Windows.Forms.Panel()
        Me.oth_income_label = New System.Windows.Forms.Label()
        Me.reint_all_panel = New System.Windows.Forms.Panel()
        Me.reint_sub_panel = New System.Windows.Forms.Panel()
        Me.reint_sub_chk = New System.Windows.Forms.CheckBox()
        Me.reint_label_panel = New System.Windows.Forms.Panel()
        Me.reint_label = New System.Windows.Forms.Label()
        Me.tmp_income_all_panel = New System.Windows.Forms.Panel()
        Me.tmp_income_sub_panel = New System.Windows.Forms.Panel()
        Me.tmp_income_sub_chk = New System.Windows.Forms.CheckBox()
        Me.tmp_income_label_panel = New System.Windows.Forms.Panel()
        Me.tmp_income_label = New System.Windows.Forms.Label()
        Me.ano_income_all_panel = New System.Windows.Forms.Panel()
        Me.ano_income_sub_panel = New System.Windows.Forms.Panel()
        Me.ano_income_sub_chk = New System.Windows.Forms.CheckBox()
        Me.ano_income_label_panel = New System.Windows.Forms.Panel()
        Me.ano_income_label = New System.Windows.Forms.Label()
        Me.soc_ins_all_panel = New System.Windows.Forms.Panel()
        Me.soc_ins_sub_panel = New System.Windows.Forms.Panel()
        Me.soc_ins_sub_chk = New System.Windows.Forms.CheckBox()
        Me.soc_ins_label_panel = New System.Windows.Forms.Panel()
        Me.soc_ins_label = New System.Windows.Forms.Label()
        Me.tax_all_panel = New System.Windows.Forms.Panel()
        Me.tax_sub_panel = New System.Windows.Forms.Panel()
        Me.tax_sub_chk = New System.Windows.Forms.CheckBox()
        Me.tax_label_panel = New System.Windows.Forms.Panel()
        Me.tax_label = New System.Windows.Forms.Label()
        Me.payment_all_panel = New System.Windows.Forms.Panel()
        Me.payment_sub_panel = New System.Windows.Forms.Panel()
        Me.payment_sub_chk = New System.Windows.Forms.CheckBox()
        Me.payment_label_panel = New System.Windows.Forms.Panel()
        Me.payment_label = New System.Windows.Forms.Label()
        Me.house_all_panel = New System.Windows.Forms.Panel()
        Me.house_sub_panel = New System.Windows.Forms.Panel()
        Me.house_sub_chk = New System.Windows.Forms.CheckBox()
        Me.house_label_panel = New System.Windows.Forms.Panel()
        Me.house_label = New System.Windows.Forms.Label()
        Me.durable_all_panel = New System.Windows.Forms.Panel()
        Me.durable_sub_panel = New System.Windows.Forms.Panel()
        Me.durable_sub_chk = New System.Windows.Forms.CheckBox()
        Me.durable_label_panel = New System.Windows.Forms.Panel()
        Me.durable_label = New System.Windows.Forms.Label()
        Me.leisure_all_panel = New System.Windows.Forms.Panel()
        Me.leisure_sub_panel = New System.Windows.Forms.Panel()
        Me.leisure_sub_chk = New System.Windows.Forms.CheckBox()
        Me.leisure_label_panel = New System.Windows.Forms.Panel()
        Me.leisure_label = New System.Windows.Forms.Label()
        Me.second_life_all_panel = New System.Windows.Forms.Panel()
        Me.second_life_sub_panel = New System.Windows.Forms.Panel()
        Me.second_life_sub_chk = New System.Windows.Forms.CheckBox()
        Me.second_life_label_panel = New System.Windows.Forms.Panel()
        Me.second_life_label = New System.Windows.Forms.Label()
        Me.child_edu_all_panel = New System.Windows.Forms.Panel()
        Me.child_edu_sub_panel = New System.Windows.Forms.Panel()
        Me.child_edu_sub_chk = New System.Windows.Forms.CheckBox()
        Me.child_edu_label_panel = New System.Windows.Forms.Panel()
        Me.child_edu_label = New System.Windows.Forms.Label()
        Me.child_mar_all_panel = New System.Windows.Forms.Panel()
        Me.child_mar_sub_panel = New System.Windows.Forms.Panel()
        Me.child_mar_sub_chk = New System.Windows.Forms.CheckBox()
        Me.child_mar_label_panel = New System.Windows.Forms.Panel()
        Me.child_mar_label = New System.Windows.Forms.Label()
        Me.emergency_pattern_all_panel = New System.Windows.Forms.Panel()
        Me.emergency_pattern_all_chk = New System.Windows.Forms.CheckBox()
        Me.emergency_pattern_sub_panel = New System.Windows.Forms.Panel()
        Me.emergency_pattern_label_panel = New System.Windows.Forms.Panel()
        Me.emergency_pattern_label = New System.Windows.Forms.Label()
        Me.surpen_fai_all_panel = New System.Windows.Forms.Panel()
        Me.surpen_fai_sub_panel = New System.Windows.Forms.Panel()
        Me.surpen_fai_sub_chk = New System.Windows.Forms.CheckBox()
        Me.surpen_fai_label_panel = New System.Windows.Forms.Panel()
        Me.surpen_fai_label = New System.Windows.Forms.Label()
        Me.bene_bus_all_panel = New System.Windows.Forms.Panel()
        Me.bene_bus_sub_panel = New System.Windows.Forms.Panel()
        Me.bene_bus_sub_chk = New System.Windows.Forms.CheckBox()
        Me.bene_bus_label_panel = New System.Windows.Forms.Panel()
        Me.bene_bus_label = New System.Windows.Forms.Label()
        Me.eme_reint_all_panel = New System.Windows.Forms.Panel()
        Me.eme_reint_sub_panel = New System.Windows.Forms.Panel()
        Me.eme_reint_sub_chk = New System.Windows.Forms.CheckBox()
        Me.eme_reint_label_panel = New System.Windows.Forms.Panel()
        Me.eme_reint_label = New System.Windows.Forms.Label()
        Me.eme_tmp_income_all_panel = New System.Windows.Forms.Panel()
        Me.eme_tmp_income_sub_panel = New System.Windows.Forms.Panel()
        Me.eme_tmp_income_sub_chk = New System.Windows.Forms.CheckBox()
        Me.eme_tmp_income_label_panel = New System.Windows.Forms.Panel()
        Me.eme_tmp_income_label = New System.Windows.Forms.Label()
        Me.eme_ano_income_all_panel = New System.Windows.Forms.Panel()
        Me.eme_ano_income_sub_panel = New System.Windows.Forms.Panel()
        Me.eme_ano_income_sub_chk = New System.Windows.Forms.CheckBox()
        Me.eme_ano_income_label_panel = New System.Windows.Forms.Panel()
        Me.eme_ano_income_label = New System.Windows.Forms.Label()
        Me.eme_soc_ins_all_panel = New System.Windows.Forms.Panel()
        Me.eme_soc_ins_sub_panel = New System.Windows.Forms.Panel()
        Me.eme_soc_ins_sub_chk = New System.Windows.Forms.CheckBox()
        Me.eme_soc_ins_label_panel = New System.Windows.Forms.Panel()
        Me.eme_soc_ins_label = New System.Windows.Forms.Label()
        Me.eme_tax_all_panel = New System.Windows.Forms.Panel()
        Me.eme_tax_sub_panel = New System.Windows.Forms.Panel()
        Me.eme_tax_sub_chk = New System.Windows.Forms.CheckBox()
        Me.eme_tax_label_panel = New System.Windows.Forms.Panel()
        Me.eme_tax_label = New System.Windows.Forms.Label()
        Me.eme_loan_all_panel = New System.Windows.Forms.Panel()
        Me.eme_loan_sub_panel = New System.Windows.Forms.Panel()
        Me.eme_loan_sub_chk = New System.Windows.Forms.CheckBox()
        Me.eme_loan_label_panel = New System.Windows.Forms.Panel()
        Me.eme_loan_label = New System.Windows.Forms.Label()
        Me.eme_life_ins_all_panel = New System.Windows.Forms.Panel()
        Me.eme_life_ins_sub_panel = New System.Windows.Forms.Panel()
        Me.eme_life_ins_sub_chk = New System.Windows.Forms.CheckBox()
        Me.eme_life_ins_label_panel = New System.Windows.Forms.Panel()
        Me.eme_life_ins_label = New System.Windows.Forms.Label()
        Me.eme_damage_ins_all_panel = New System.Windows.Forms.Panel()
        Me.eme_damage_ins_sub_panel = New System.Windows.Forms.Panel()
        Me.eme_damage_ins_sub_chk = New System.Windows.Forms.CheckBox()
        Me.eme_damage_ins_label_panel = New System.Windows.Forms.Panel()
        Me.eme_damage_ins_label = New System.Windows.Forms.Label()
        Me.maineme_pattern_all_panel = New System.Windows.Forms.Panel()
        Me.maineme_pattern_all_chk = New System.Windows.Forms.CheckBox()
        Me.maineme_pattern_sub_panel = New System.Windows.Forms.Panel()
        Me.maineme_pattern_label_panel = New System.Windows.Forms.Panel()
        Me.maineme_pattern_label = New System.Windows.Forms.Label()
        Me.maineme_house_all_panel = New System.Windows.Forms.Panel()
        Me.maineme_house_sub_panel = New System.Windows.Forms.Panel()
        Me.maineme_house_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maineme_house_label_panel = New System.Windows.Forms.Panel()
        Me.maineme_house_label = New System.Windows.Forms.Label()
        Me.maineme_durable_all_panel = New System.Windows.Forms.Panel()
        Me.maineme_durable_sub_panel = New System.Windows.Forms.Panel()
        Me.maineme_durable_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maineme_durable_label_panel = New System.Windows.Forms.Panel()
        Me.maineme_durable_label = New System.Windows.Forms.Label()
        Me.maineme_leisure_all_panel = New System.Windows.Forms.Panel()
        Me.maineme_leisure_sub_panel = New System.Windows.Forms.Panel()
        Me.maineme_leisure_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maineme_leisure_label_panel = New System.Windows.Forms.Panel()
        Me.maineme_leisure_label = New System.Windows.Forms.Label()
        Me.maineme_second_life_all_panel = New System.Windows.Forms.Panel()
        Me.maineme_second_life_sub_panel = New System.Windows.Forms.Panel()
        Me.maineme_second_life_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maineme_second_life_label_panel = New System.Windows.Forms.Panel()
        Me.maineme_second_life_label = New System.Windows.Forms.Label()
        Me.maineme_arrd1_all_panel = New System.Windows.Forms.Panel()
        Me.maineme_arrd1_sub_panel = New System.Windows.Forms.Panel()
        Me.maineme_arrd1_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maineme_arrd1_label_panel = New System.Windows.Forms.Panel()
        Me.maineme_arrd1_label = New System.Windows.Forms.Label()
        Me.maineme_child_edu_all_panel = New System.Windows.Forms.Panel()
        Me.maineme_child_edu_sub_panel = New System.Windows.Forms.Panel()
        Me.maineme_child_edu_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maineme_child_edu_label_panel = New System.Windows.Forms.Panel()
        Me.maineme_child_edu_label = New System.Windows.Forms.Label()
        Me.maineme_child_mar_all_panel = New System.Windows.Forms.Panel()
        Me.maineme_child_mar_sub_panel = New System.Windows.Forms.Panel()
        Me.maineme_child_mar_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maineme_child_mar_label_panel = New System.Windows.Forms.Panel()
        Me.maineme_child_mar_label = New System.Windows.Forms.Label()
        Me.subeme_pattern_all_panel = New System.Windows.Forms.Panel()
        Me.subeme_pattern_all_chk = New System.Windows.Forms.CheckBox()
        Me.subeme_pattern_sub_panel = New System.Windows.Forms.Panel()
        Me.subeme_pattern_label_panel = New System.Windows.Forms.Panel()
        Me.subeme_pattern_label = New System.Windows.Forms.Label()
        Me.subeme_house_all_panel = New System.Windows.Forms.Panel()
        Me.subeme_house_sub_panel = New System.Windows.Forms.Panel()
        Me.subeme_house_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subeme_house_label_panel = New System.Windows.Forms.Panel()
        Me.subeme_house_label = New System.Windows.Forms.Label()
        Me.subeme_durable_all_panel = New System.Windows.Forms.Panel()
        Me.subeme_durable_sub_panel = New System.Windows.Forms.Panel()
        Me.subeme_durable_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subeme_durable_label_panel = New System.Windows.Forms.Panel()
        Me.subeme_durable_label = New System.Windows.Forms.Label()
        Me.subeme_leisure_all_panel = New System.Windows.Forms.Panel()
        Me.subeme_leisure_sub_panel = New System.Windows.Forms.Panel()
        Me.subeme_leisure_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subeme_leisure_label_panel = New System.Windows.Forms.Panel()
        Me.subeme_leisure_label = New System.Windows.Forms.Label()
        Me.subeme_second_life_all_panel = New System.Windows.Forms.Panel()
        Me.subeme_second_life_sub_panel = New System.Windows.Forms.Panel()
        Me.subeme_second_life_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subeme_second_life_label_panel = New System.Windows.Forms.Panel()
        Me.subeme_second_life_label = New System.Windows.Forms.Label()
        Me.subeme_arrd1_all_panel = New System.Windows.Forms.Panel()
        Me.subeme_arrd1_sub_panel = New System.Windows.Forms.Panel()
        Me.subeme_arrd1_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subeme_arrd1_label_panel = New System.Windows.Forms.Panel()
        Me.subeme_arrd1_label = New System.Windows.Forms.Label()
        Me.subeme_child_edu_all_panel = New System.Windows.Forms.Panel()
        Me.subeme_child_edu_sub_panel = New System.Windows.Forms.Panel()
        Me.subeme_child_edu_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subeme_child_edu_label_panel = New System.Windows.Forms.Panel()
        Me.subeme_child_edu_label = New System.Windows.Forms.Label()
        Me.subeme_child_mar_all_panel = New System.Windows.Forms.Panel()
        Me.subeme_child_mar_sub_panel = New System.Windows.Forms.Panel()
        Me.subeme_child_mar_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subeme_child_mar_label_panel = New System.Windows.Forms.Panel()
        Me.subeme_child_mar_label = New System.Windows.Forms.Label()
        Me.maininc_pattern_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_pattern_all_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_pattern_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_pattern_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_pattern_label = New System.Windows.Forms.Label()
        Me.maininc_house_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_house_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_house_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_house_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_house_label = New System.Windows.Forms.Label()
        Me.maininc_durable_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_durable_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_durable_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_durable_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_durable_label = New System.Windows.Forms.Label()
        Me.maininc_leisure_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_leisure_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_leisure_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_leisure_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_leisure_label = New System.Windows.Forms.Label()
        Me.maininc_second_life_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_second_life_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_second_life_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_second_life_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_second_life_label = New System.Windows.Forms.Label()
        Me.maininc_arrd1_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd1_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd1_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_arrd1_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd1_label = New System.Windows.Forms.Label()
        Me.maininc_arrd2_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd2_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd2_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_arrd2_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd2_label = New System.Windows.Forms.Label()
        Me.maininc_arrd3_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd3_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd3_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_arrd3_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_arrd3_label = New System.Windows.Forms.Label()
        Me.maininc_child_edu_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_child_edu_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_child_edu_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_child_edu_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_child_edu_label = New System.Windows.Forms.Label()
        Me.maininc_child_mar_all_panel = New System.Windows.Forms.Panel()
        Me.maininc_child_mar_sub_panel = New System.Windows.Forms.Panel()
        Me.maininc_child_mar_sub_chk = New System.Windows.Forms.CheckBox()
        Me.maininc_child_mar_label_panel = New System.Windows.Forms.Panel()
        Me.maininc_child_mar_label = New System.Windows.Forms.Label()
        Me.subinc_pattern_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_pattern_all_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_pattern_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_pattern_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_pattern_label = New System.Windows.Forms.Label()
        Me.subinc_house_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_house_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_house_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_house_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_house_label = New System.Windows.Forms.Label()
        Me.subinc_durable_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_durable_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_durable_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_durable_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_durable_label = New System.Windows.Forms.Label()
        Me.subinc_leisure_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_leisure_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_leisure_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_leisure_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_leisure_label = New System.Windows.Forms.Label()
        Me.subinc_second_life_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_second_life_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_second_life_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_second_life_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_second_life_label = New System.Windows.Forms.Label()
        Me.subinc_arrd1_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd1_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd1_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_arrd1_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd1_label = New System.Windows.Forms.Label()
        Me.subinc_arrd2_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd2_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd2_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_arrd2_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd2_label = New System.Windows.Forms.Label()
        Me.subinc_arrd3_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd3_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd3_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_arrd3_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_arrd3_label = New System.Windows.Forms.Label()
        Me.subinc_child_edu_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_child_edu_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_child_edu_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_child_edu_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_child_edu_label = New System.Windows.Forms.Label()
        Me.subinc_child_mar_all_panel = New System.Windows.Forms.Panel()
        Me.subinc_child_mar_sub_panel = New System.Windows.Forms.Panel()
        Me.subinc_child_mar_sub_chk = New System.Windows.Forms.CheckBox()
        Me.subinc_child_mar_label_panel = New System.Windows.Forms.Panel()
        Me.subinc_child_mar_label = New System.Windows.Forms.Label()
        Me.mst_btn = New System.Windows.Forms.Button()
        Me.life_pattern_label_panel.SuspendLayout()
        Me.fin_asset_label_panel.SuspendLayout()
        Me.loan_label_panel.SuspendLayout()
        Me.fin_asset_sub_panel.SuspendLayout()
        Me.loan_sub_panel.SuspendLayout()
        Me.life_pattern_all_panel.SuspendLayout()
        Me.calc_panel.SuspendLayout()
        Me.answer_panel.SuspendLayout()
        Me.life_ins_sub_panel.SuspendLayout()
        Me.life_ins_label_panel.SuspendLayout()
        Me.damage_ins_sub_panel.SuspendLayout()
        Me.damage_ins_label_panel.SuspendLayout()
        Me.all_income_sub_panel.SuspendLayout()
        Me.all_income_label_panel.SuspendLayout()
        Me.oth_income_sub_panel.SuspendLayout()
        Me.oth_income_label_panel.SuspendLayout()
        Me.reint_sub_panel.SuspendLayout()
        Me.reint_label_panel.SuspendLayout()
        Me.tmp_income_sub_panel.SuspendLayout()
        Me.tmp_income_label_panel.SuspendLayout()
        Me.ano_income_sub_panel.SuspendLayout()
        Me.ano_income_label_panel.SuspendLayout()
        Me.soc_ins_sub_panel.SuspendLayout()
        Me.soc_ins_label_panel.SuspendLayout()
        Me.tax_sub_panel.SuspendLayout()
        Me.tax_label_panel.SuspendLayout()
        Me.payment_sub_panel.SuspendLayout()
        Me.payment_label_panel.SuspendLayout()
        Me.house_sub_panel.SuspendLayout()
        Me.house_label_panel.SuspendLayout()
        Me.durable_sub_panel.SuspendLayout()
        Me.durable_label_panel.SuspendLayout()
        Me.leisure_sub_panel.SuspendLayout()
        Me.leisure_label_panel.SuspendLayout()
        Me.second_life_sub_panel.SuspendLayout()
        Me.second_life_label_panel.SuspendLayout()
        Me.child_edu_sub_panel.SuspendLayout()
        Me.child_edu_label_panel.SuspendLayout()
        Me.child_mar_sub_panel.SuspendLayout()
        Me.child_mar_label_panel.SuspendLayout()
        Me.emergency_pattern_all_panel.SuspendLayout()
        Me.emergency_pattern_label_panel.SuspendLayout()
        Me.surpen_fai_sub_panel.SuspendLayout()
        Me.surpen_fai_label_panel.SuspendLayout()
        Me.bene_bus_sub_panel.SuspendLayout()
        Me.bene_bus_label_panel.SuspendLayout()
        Me.eme_reint_sub_panel.SuspendLayout()
        Me.eme_reint_label_panel.SuspendLayout()
        Me.eme_tmp_income_sub_panel.SuspendLayout()
        Me.eme_tmp_income_label_panel.SuspendLayout()
        Me.eme_ano_income_sub_panel.SuspendLayout()
        Me.eme_ano_income_label_panel.SuspendLayout()
        Me.eme_soc_ins_sub_panel.SuspendLayout()
        Me.eme_soc_ins_label_panel.SuspendLayout()
        Me.eme_tax_sub_panel.SuspendLayout()
        Me.eme_tax_label_panel.SuspendLayout()
        Me.eme_loan_sub_panel.SuspendLayout()
        Me.eme_loan_label_panel.SuspendLayout()
        Me.eme_life_ins_sub_panel.SuspendLayout()
        Me.eme_life_ins_label_panel.SuspendLayout()
        Me.eme_damage_ins_sub_panel.SuspendLayout()
        Me.eme_damage_ins_label_panel.SuspendLayout()
        Me.maineme_pattern_all_panel.SuspendLayout()
        Me.maineme_pattern_label_panel.SuspendLayout()
        Me.maineme_house_sub_panel.SuspendLayout()
        Me.maineme_house_label_panel.SuspendLayout()
        Me.maineme_durable_sub_panel.SuspendLayout()
        Me.maineme_durable_label_panel.SuspendLayout()
        Me.maineme_leisure_sub_panel.SuspendLayout()
        Me.maineme_leisure_label_panel.SuspendLayout()
        Me.maineme_second_life_sub_panel.SuspendLayout()
        Me.maineme_second_life_label_panel.SuspendLayout()
        Me.maineme_arrd1_sub_panel.SuspendLayout()
        Me.maineme_arrd1_label_panel.SuspendLayout()
        Me.maineme_child_edu_sub_panel.SuspendLayout()
        Me.maineme_child_edu_label_panel.SuspendLayout()
        Me.maineme_child_mar_sub_panel.SuspendLayout()
        Me.maineme_child_mar_label_panel.SuspendLayout()
        Me.subeme_pattern_all_panel.SuspendLayout()
        Me.subeme_pattern_label_panel.SuspendLayout()
        Me.subeme_house_sub_panel.SuspendLayout()
        Me.subeme_house_label_panel.SuspendLayout()
        Me.subeme_durable_sub_panel.SuspendLayout()
        Me.subeme_durable_label_panel.SuspendLayout()
        Me.subeme_leisure_sub_panel.SuspendLayout()
        Me.subeme_leisure_label_panel.SuspendLayout()
        Me.subeme_second_life_sub_panel.SuspendLayout()
        Me.subeme_second_life_label_panel.SuspendLayout()
        Me.subeme_arrd1_sub_panel.SuspendLayout()
        Me.subeme_arrd1_label_panel.SuspendLayout()
        Me.subeme_child_edu_sub_panel.SuspendLayout()
        Me.subeme_child_edu_label_panel.SuspendLayout()
        Me.subeme_child_mar_sub_panel.SuspendLayout()
        Me.subeme_child_mar_label_panel.SuspendLayout()
        Me.maininc_pattern_all_panel.SuspendLayout()
        Me.maininc_pattern_label_panel.SuspendLayout()
        Me.maininc_house_sub_panel.SuspendLayout()
        Me.maininc_house_label_panel.SuspendLayout()
        Me.maininc_durable_sub_panel.SuspendLayout()
        Me.maininc_durable_label_panel.SuspendLayout()
        Me.maininc_leisure_sub_panel.SuspendLayout()
        Me.maininc_leisure_label_panel.SuspendLayout()
        Me.maininc_second_life_sub_panel.SuspendLayout()
        Me.maininc_second_life_label_panel.SuspendLayout()
        Me.maininc_arrd1_sub_panel.SuspendLayout()
        Me.maininc_arrd1_label_panel.SuspendLayout()
        Me.maininc_arrd2_sub_panel.SuspendLayout()
        Me.maininc_arrd2_label_panel.SuspendLayout()
        Me.maininc_arrd3_sub_panel.SuspendLayout()
        Me.maininc_arrd3_label_panel.SuspendLayout()
        Me.maininc_child_edu_sub_panel.SuspendLayout()
        Me.maininc_child_edu_label_panel.SuspendLayout()
        Me.maininc_child_mar_sub_panel.SuspendLayout()
        Me.maininc_child_mar_label_panel.SuspendLayout()
        Me.subinc_pattern_all_panel.SuspendLayout()
        Me.subinc_pattern_label_panel.SuspendLayout()
        Me.subinc_house_sub_panel.SuspendLayout()
        Me.subinc_house_label_panel.SuspendLayout()
        Me.subinc_durable_sub_panel.SuspendLayout()
        Me.subinc_durable_label_panel.SuspendLayout()
        Me.subinc_leisure_sub_panel.SuspendLayout()
        Me.subinc_leisure_label_panel.SuspendLayout()
        Me.subinc_second_life_sub_panel.SuspendLayout()
        Me.subinc_second_life_label_panel.SuspendLayout()
        Me.subinc_arrd1_sub_panel.SuspendLayout()
        Me.subinc_arrd1_label_panel.SuspendLayout()
        Me.subinc_arrd2_sub_panel.SuspendLayout()
        Me.subinc_arrd2_label_panel.SuspendLayout()
        Me.subinc_arrd3_sub_panel.SuspendLayout()
        Me.subinc_arrd3_label_panel.SuspendLayout()
        Me.subinc_child_edu_sub_panel.SuspendLayout()
        Me.subinc_child_edu_label_panel.SuspendLayout()
        Me.subinc_child_mar_sub_panel.SuspendLayout()
        Me.subinc_child_mar_label_panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'life_pattern_label_panel
        '
        Me.life_pattern_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.life_pattern_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.life_pattern_label_panel.Controls.Add(Me.life_pattern_label)
        Me.life_pattern_label_panel.Location = New System.Drawing.Point(60, 3)
        Me.life_pattern_label_panel.Name = "life_pattern_label_panel"
        Me.life_pattern_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.life_pattern_label_panel.TabIndex = 43
        '
        'life_pattern_label
        '
        Me.life_pattern_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.life_pattern_label.ForeColor = System.Drawing.Color.Black
        Me.life_pattern_label.Location = New System.Drawing.Point(10, 6)
        Me.life_pattern_label.Name = "life_pattern_label"
        Me.life_pattern_label.Size = New System.Drawing.Size(96, 14)
        Me.life_pattern_label.TabIndex = 23
        Me.life_pattern_label.Text = "生きているプラン"
        '
        'fin_asset_label_panel
        '
        Me.fin_asset_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fin_asset_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fin_asset_label_panel.Controls.Add(Me.fin_asset_label)
        Me.fin_asset_label_panel.Location = New System.Drawing.Point(60, 33)
        Me.fin_asset_label_panel.Name = "fin_asset_label_panel"
        Me.fin_asset_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.fin_asset_label_panel.TabIndex = 46
        '
        'fin_asset_label
        '
        Me.fin_asset_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fin_asset_label.ForeColor = System.Drawing.Color.Black
        Me.fin_asset_label.Location = New System.Drawing.Point(10, 6)
        Me.fin_asset_label.Name = "fin_asset_label"
        Me.fin_asset_label.Size = New System.Drawing.Size(96, 14)
        Me.fin_asset_label.TabIndex = 23
        Me.fin_asset_label.Text = "金融商品"
        '
        'life_pattern_sub_panel
        '
        Me.life_pattern_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.life_pattern_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.life_pattern_sub_panel.Location = New System.Drawing.Point(32, 3)
        Me.life_pattern_sub_panel.Name = "life_pattern_sub_panel"
        Me.life_pattern_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.life_pattern_sub_panel.TabIndex = 42
        '
        'loan_label_panel
        '
        Me.loan_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.loan_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loan_label_panel.Controls.Add(Me.loan_label)
        Me.loan_label_panel.Location = New System.Drawing.Point(60, 63)
        Me.loan_label_panel.Name = "loan_label_panel"
        Me.loan_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.loan_label_panel.TabIndex = 46
        '
        'loan_label
        '
        Me.loan_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.loan_label.ForeColor = System.Drawing.Color.Black
        Me.loan_label.Location = New System.Drawing.Point(10, 6)
        Me.loan_label.Name = "loan_label"
        Me.loan_label.Size = New System.Drawing.Size(112, 14)
        Me.loan_label.TabIndex = 23
        Me.loan_label.Text = "住宅ローン以外のローン"
        '
        'fin_asset_sub_panel
        '
        Me.fin_asset_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.fin_asset_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fin_asset_sub_panel.Controls.Add(Me.fin_asset_sub_chk)
        Me.fin_asset_sub_panel.Location = New System.Drawing.Point(32, 33)
        Me.fin_asset_sub_panel.Name = "fin_asset_sub_panel"
        Me.fin_asset_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.fin_asset_sub_panel.TabIndex = 45
        '
        'fin_asset_sub_chk
        '
        Me.fin_asset_sub_chk.AutoSize = True
        Me.fin_asset_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.fin_asset_sub_chk.Name = "fin_asset_sub_chk"
        Me.fin_asset_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.fin_asset_sub_chk.TabIndex = 21
        Me.fin_asset_sub_chk.UseVisualStyleBackColor = True
        '
        'loan_sub_panel
        '
        Me.loan_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.loan_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loan_sub_panel.Controls.Add(Me.loan_sub_chk)
        Me.loan_sub_panel.Location = New System.Drawing.Point(32, 63)
        Me.loan_sub_panel.Name = "loan_sub_panel"
        Me.loan_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.loan_sub_panel.TabIndex = 45
        '
        'loan_sub_chk
        '
        Me.loan_sub_chk.AutoSize = True
        Me.loan_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.loan_sub_chk.Name = "loan_sub_chk"
        Me.loan_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.loan_sub_chk.TabIndex = 21
        Me.loan_sub_chk.UseVisualStyleBackColor = True
        '
        'life_pattern_all_panel
        '
        Me.life_pattern_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.life_pattern_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.life_pattern_all_panel.Controls.Add(Me.life_pattern_all_chk)
        Me.life_pattern_all_panel.Location = New System.Drawing.Point(3, 3)
        Me.life_pattern_all_panel.Name = "life_pattern_all_panel"
        Me.life_pattern_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.life_pattern_all_panel.TabIndex = 41
        '
        'life_pattern_all_chk
        '
        Me.life_pattern_all_chk.AutoSize = True
        Me.life_pattern_all_chk.Location = New System.Drawing.Point(6, 6)
        Me.life_pattern_all_chk.Name = "life_pattern_all_chk"
        Me.life_pattern_all_chk.Size = New System.Drawing.Size(15, 14)
        Me.life_pattern_all_chk.TabIndex = 20
        Me.life_pattern_all_chk.UseVisualStyleBackColor = True
        '
        'fin_asset_all_panel
        '
        Me.fin_asset_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.fin_asset_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fin_asset_all_panel.Location = New System.Drawing.Point(3, 33)
        Me.fin_asset_all_panel.Name = "fin_asset_all_panel"
        Me.fin_asset_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.fin_asset_all_panel.TabIndex = 44
        '
        'loan_all_panel
        '
        Me.loan_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.loan_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.loan_all_panel.Location = New System.Drawing.Point(3, 63)
        Me.loan_all_panel.Name = "loan_all_panel"
        Me.loan_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.loan_all_panel.TabIndex = 44
        '
        'calc_panel
        '
        Me.calc_panel.AutoScroll = True
        Me.calc_panel.Controls.Add(Me.answer_panel)
        Me.calc_panel.Controls.Add(Me.life_pattern_all_panel)
        Me.calc_panel.Controls.Add(Me.life_pattern_sub_panel)
        Me.calc_panel.Controls.Add(Me.life_pattern_label_panel)
        Me.calc_panel.Controls.Add(Me.fin_asset_all_panel)
        Me.calc_panel.Controls.Add(Me.fin_asset_sub_panel)
        Me.calc_panel.Controls.Add(Me.fin_asset_label_panel)
        Me.calc_panel.Controls.Add(Me.loan_all_panel)
        Me.calc_panel.Controls.Add(Me.loan_sub_panel)
        Me.calc_panel.Controls.Add(Me.loan_label_panel)
        Me.calc_panel.Controls.Add(Me.life_ins_all_panel)
        Me.calc_panel.Controls.Add(Me.life_ins_sub_panel)
        Me.calc_panel.Controls.Add(Me.life_ins_label_panel)
        Me.calc_panel.Controls.Add(Me.damage_ins_all_panel)
        Me.calc_panel.Controls.Add(Me.damage_ins_sub_panel)
        Me.calc_panel.Controls.Add(Me.damage_ins_label_panel)
        Me.calc_panel.Controls.Add(Me.all_income_all_panel)
        Me.calc_panel.Controls.Add(Me.all_income_sub_panel)
        Me.calc_panel.Controls.Add(Me.all_income_label_panel)
        Me.calc_panel.Controls.Add(Me.oth_income_all_panel)
        Me.calc_panel.Controls.Add(Me.oth_income_sub_panel)
        Me.calc_panel.Controls.Add(Me.oth_income_label_panel)
        Me.calc_panel.Controls.Add(Me.reint_all_panel)
        Me.calc_panel.Controls.Add(Me.reint_sub_panel)
        Me.calc_panel.Controls.Add(Me.reint_label_panel)
        Me.calc_panel.Controls.Add(Me.tmp_income_all_panel)
        Me.calc_panel.Controls.Add(Me.tmp_income_sub_panel)
        Me.calc_panel.Controls.Add(Me.tmp_income_label_panel)
        Me.calc_panel.Controls.Add(Me.ano_income_all_panel)
        Me.calc_panel.Controls.Add(Me.ano_income_sub_panel)
        Me.calc_panel.Controls.Add(Me.ano_income_label_panel)
        Me.calc_panel.Controls.Add(Me.soc_ins_all_panel)
        Me.calc_panel.Controls.Add(Me.soc_ins_sub_panel)
        Me.calc_panel.Controls.Add(Me.soc_ins_label_panel)
        Me.calc_panel.Controls.Add(Me.tax_all_panel)
        Me.calc_panel.Controls.Add(Me.tax_sub_panel)
        Me.calc_panel.Controls.Add(Me.tax_label_panel)
        Me.calc_panel.Controls.Add(Me.payment_all_panel)
        Me.calc_panel.Controls.Add(Me.payment_sub_panel)
        Me.calc_panel.Controls.Add(Me.payment_label_panel)
        Me.calc_panel.Controls.Add(Me.house_all_panel)
        Me.calc_panel.Controls.Add(Me.house_sub_panel)
        Me.calc_panel.Controls.Add(Me.house_label_panel)
        Me.calc_panel.Controls.Add(Me.durable_all_panel)
        Me.calc_panel.Controls.Add(Me.durable_sub_panel)
        Me.calc_panel.Controls.Add(Me.durable_label_panel)
        Me.calc_panel.Controls.Add(Me.leisure_all_panel)
        Me.calc_panel.Controls.Add(Me.leisure_sub_panel)
        Me.calc_panel.Controls.Add(Me.leisure_label_panel)
        Me.calc_panel.Controls.Add(Me.second_life_all_panel)
        Me.calc_panel.Controls.Add(Me.second_life_sub_panel)
        Me.calc_panel.Controls.Add(Me.second_life_label_panel)
        Me.calc_panel.Controls.Add(Me.child_edu_all_panel)
        Me.calc_panel.Controls.Add(Me.child_edu_sub_panel)
        Me.calc_panel.Controls.Add(Me.child_edu_label_panel)
        Me.calc_panel.Controls.Add(Me.child_mar_all_panel)
        Me.calc_panel.Controls.Add(Me.child_mar_sub_panel)
        Me.calc_panel.Controls.Add(Me.child_mar_label_panel)
        Me.calc_panel.Controls.Add(Me.emergency_pattern_all_panel)
        Me.calc_panel.Controls.Add(Me.emergency_pattern_sub_panel)
        Me.calc_panel.Controls.Add(Me.emergency_pattern_label_panel)
        Me.calc_panel.Controls.Add(Me.surpen_fai_all_panel)
        Me.calc_panel.Controls.Add(Me.surpen_fai_sub_panel)
        Me.calc_panel.Controls.Add(Me.surpen_fai_label_panel)
        Me.calc_panel.Controls.Add(Me.bene_bus_all_panel)
        Me.calc_panel.Controls.Add(Me.bene_bus_sub_panel)
        Me.calc_panel.Controls.Add(Me.bene_bus_label_panel)
        Me.calc_panel.Controls.Add(Me.eme_reint_all_panel)
        Me.calc_panel.Controls.Add(Me.eme_reint_sub_panel)
        Me.calc_panel.Controls.Add(Me.eme_reint_label_panel)
        Me.calc_panel.Controls.Add(Me.eme_tmp_income_all_panel)
        Me.calc_panel.Controls.Add(Me.eme_tmp_income_sub_panel)
        Me.calc_panel.Controls.Add(Me.eme_tmp_income_label_panel)
        Me.calc_panel.Controls.Add(Me.eme_ano_income_all_panel)
        Me.calc_panel.Controls.Add(Me.eme_ano_income_sub_panel)
        Me.calc_panel.Controls.Add(Me.eme_ano_income_label_panel)
        Me.calc_panel.Controls.Add(Me.eme_soc_ins_all_panel)
        Me.calc_panel.Controls.Add(Me.eme_soc_ins_sub_panel)
        Me.calc_panel.Controls.Add(Me.eme_soc_ins_label_panel)
        Me.calc_panel.Controls.Add(Me.eme_tax_all_panel)
        Me.calc_panel.Controls.Add(Me.eme_tax_sub_panel)
        Me.calc_panel.Controls.Add(Me.eme_tax_label_panel)
        Me.calc_panel.Controls.Add(Me.eme_loan_all_panel)
        Me.calc_panel.Controls.Add(Me.eme_loan_sub_panel)
        Me.calc_panel.Controls.Add(Me.eme_loan_label_panel)
        Me.calc_panel.Controls.Add(Me.eme_life_ins_all_panel)
        Me.calc_panel.Controls.Add(Me.eme_life_ins_sub_panel)
        Me.calc_panel.Controls.Add(Me.eme_life_ins_label_panel)
        Me.calc_panel.Controls.Add(Me.eme_damage_ins_all_panel)
        Me.calc_panel.Controls.Add(Me.eme_damage_ins_sub_panel)
        Me.calc_panel.Controls.Add(Me.eme_damage_ins_label_panel)
        Me.calc_panel.Controls.Add(Me.maineme_pattern_all_panel)
        Me.calc_panel.Controls.Add(Me.maineme_pattern_sub_panel)
        Me.calc_panel.Controls.Add(Me.maineme_pattern_label_panel)
        Me.calc_panel.Controls.Add(Me.maineme_house_all_panel)
        Me.calc_panel.Controls.Add(Me.maineme_house_sub_panel)
        Me.calc_panel.Controls.Add(Me.maineme_house_label_panel)
        Me.calc_panel.Controls.Add(Me.maineme_durable_all_panel)
        Me.calc_panel.Controls.Add(Me.maineme_durable_sub_panel)
        Me.calc_panel.Controls.Add(Me.maineme_durable_label_panel)
        Me.calc_panel.Controls.Add(Me.maineme_leisure_all_panel)
        Me.calc_panel.Controls.Add(Me.maineme_leisure_sub_panel)
        Me.calc_panel.Controls.Add(Me.maineme_leisure_label_panel)
        Me.calc_panel.Controls.Add(Me.maineme_second_life_all_panel)
        Me.calc_panel.Controls.Add(Me.maineme_second_life_sub_panel)
        Me.calc_panel.Controls.Add(Me.maineme_second_life_label_panel)
        Me.calc_panel.Controls.Add(Me.maineme_arrd1_all_panel)
        Me.calc_panel.Controls.Add(Me.maineme_arrd1_sub_panel)
        Me.calc_panel.Controls.Add(Me.maineme_arrd1_label_panel)
        Me.calc_panel.Controls.Add(Me.maineme_child_edu_all_panel)
        Me.calc_panel.Controls.Add(Me.maineme_child_edu_sub_panel)
        Me.calc_panel.Controls.Add(Me.maineme_child_edu_label_panel)
        Me.calc_panel.Controls.Add(Me.maineme_child_mar_all_panel)
        Me.calc_panel.Controls.Add(Me.maineme_child_mar_sub_panel)
        Me.calc_panel.Controls.Add(Me.maineme_child_mar_label_panel)
        Me.calc_panel.Controls.Add(Me.subeme_pattern_all_panel)
        Me.calc_panel.Controls.Add(Me.subeme_pattern_sub_panel)
        Me.calc_panel.Controls.Add(Me.subeme_pattern_label_panel)
        Me.calc_panel.Controls.Add(Me.subeme_house_all_panel)
        Me.calc_panel.Controls.Add(Me.subeme_house_sub_panel)
        Me.calc_panel.Controls.Add(Me.subeme_house_label_panel)
        Me.calc_panel.Controls.Add(Me.subeme_durable_all_panel)
        Me.calc_panel.Controls.Add(Me.subeme_durable_sub_panel)
        Me.calc_panel.Controls.Add(Me.subeme_durable_label_panel)
        Me.calc_panel.Controls.Add(Me.subeme_leisure_all_panel)
        Me.calc_panel.Controls.Add(Me.subeme_leisure_sub_panel)
        Me.calc_panel.Controls.Add(Me.subeme_leisure_label_panel)
        Me.calc_panel.Controls.Add(Me.subeme_second_life_all_panel)
        Me.calc_panel.Controls.Add(Me.subeme_second_life_sub_panel)
        Me.calc_panel.Controls.Add(Me.subeme_second_life_label_panel)
        Me.calc_panel.Controls.Add(Me.subeme_arrd1_all_panel)
        Me.calc_panel.Controls.Add(Me.subeme_arrd1_sub_panel)
        Me.calc_panel.Controls.Add(Me.subeme_arrd1_label_panel)
        Me.calc_panel.Controls.Add(Me.subeme_child_edu_all_panel)
        Me.calc_panel.Controls.Add(Me.subeme_child_edu_sub_panel)
        Me.calc_panel.Controls.Add(Me.subeme_child_edu_label_panel)
        Me.calc_panel.Controls.Add(Me.subeme_child_mar_all_panel)
        Me.calc_panel.Controls.Add(Me.subeme_child_mar_sub_panel)
        Me.calc_panel.Controls.Add(Me.subeme_child_mar_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_pattern_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_pattern_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_pattern_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_house_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_house_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_house_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_durable_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_durable_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_durable_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_leisure_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_leisure_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_leisure_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_second_life_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_second_life_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_second_life_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd1_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd1_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd1_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd2_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd2_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd2_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd3_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd3_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_arrd3_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_child_edu_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_child_edu_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_child_edu_label_panel)
        Me.calc_panel.Controls.Add(Me.maininc_child_mar_all_panel)
        Me.calc_panel.Controls.Add(Me.maininc_child_mar_sub_panel)
        Me.calc_panel.Controls.Add(Me.maininc_child_mar_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_pattern_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_pattern_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_pattern_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_house_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_house_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_house_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_durable_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_durable_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_durable_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_leisure_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_leisure_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_leisure_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_second_life_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_second_life_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_second_life_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd1_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd1_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd1_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd2_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd2_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd2_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd3_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd3_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_arrd3_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_child_edu_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_child_edu_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_child_edu_label_panel)
        Me.calc_panel.Controls.Add(Me.subinc_child_mar_all_panel)
        Me.calc_panel.Controls.Add(Me.subinc_child_mar_sub_panel)
        Me.calc_panel.Controls.Add(Me.subinc_child_mar_label_panel)
        Me.calc_panel.ForeColor = System.Drawing.Color.White
        Me.calc_panel.Location = New System.Drawing.Point(0, 2)
        Me.calc_panel.Name = "calc_panel"
        Me.calc_panel.Size = New System.Drawing.Size(1057, 578)
        Me.calc_panel.TabIndex = 69
        '
        'answer_panel
        '
        Me.answer_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.answer_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.answer_panel.Controls.Add(Me.mst_btn)
        Me.answer_panel.Controls.Add(Me.anser_reset_btn)
        Me.answer_panel.Controls.Add(Me.answer_all_btn)
        Me.answer_panel.Controls.Add(Me.answer_no_btn)
        Me.answer_panel.Controls.Add(Me.answer_yes_btn)
        Me.answer_panel.Location = New System.Drawing.Point(792, 303)
        Me.answer_panel.Name = "answer_panel"
        Me.answer_panel.Size = New System.Drawing.Size(257, 268)
        Me.answer_panel.TabIndex = 51
        '
        'anser_reset_btn
        '
        Me.anser_reset_btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.anser_reset_btn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.anser_reset_btn.ForeColor = System.Drawing.Color.Black
        Me.anser_reset_btn.Location = New System.Drawing.Point(3, 113)
        Me.anser_reset_btn.Name = "anser_reset_btn"
        Me.anser_reset_btn.Size = New System.Drawing.Size(244, 43)
        Me.anser_reset_btn.TabIndex = 53
        Me.anser_reset_btn.Text = "生きているプラン以外リセット"
        Me.anser_reset_btn.UseVisualStyleBackColor = False
        '
        'answer_all_btn
        '
        Me.answer_all_btn.BackColor = System.Drawing.Color.RoyalBlue
        Me.answer_all_btn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.answer_all_btn.ForeColor = System.Drawing.Color.White
        Me.answer_all_btn.Location = New System.Drawing.Point(3, 63)
        Me.answer_all_btn.Name = "answer_all_btn"
        Me.answer_all_btn.Size = New System.Drawing.Size(244, 43)
        Me.answer_all_btn.TabIndex = 52
        Me.answer_all_btn.Text = "全て計算"
        Me.answer_all_btn.UseVisualStyleBackColor = False
        '
        'answer_no_btn
        '
        Me.answer_no_btn.BackColor = System.Drawing.Color.Gray
        Me.answer_no_btn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.answer_no_btn.ForeColor = System.Drawing.Color.White
        Me.answer_no_btn.Location = New System.Drawing.Point(3, 213)
        Me.answer_no_btn.Name = "answer_no_btn"
        Me.answer_no_btn.Size = New System.Drawing.Size(244, 43)
        Me.answer_no_btn.TabIndex = 52
        Me.answer_no_btn.Text = "閉じる"
        Me.answer_no_btn.UseVisualStyleBackColor = False
        '
        'answer_yes_btn
        '
        Me.answer_yes_btn.BackColor = System.Drawing.Color.Red
        Me.answer_yes_btn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.answer_yes_btn.ForeColor = System.Drawing.Color.White
        Me.answer_yes_btn.Location = New System.Drawing.Point(3, 13)
        Me.answer_yes_btn.Name = "answer_yes_btn"
        Me.answer_yes_btn.Size = New System.Drawing.Size(244, 43)
        Me.answer_yes_btn.TabIndex = 51
        Me.answer_yes_btn.Text = "計算"
        Me.answer_yes_btn.UseVisualStyleBackColor = False
        '
        'life_ins_all_panel
        '
        Me.life_ins_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.life_ins_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.life_ins_all_panel.Location = New System.Drawing.Point(3, 93)
        Me.life_ins_all_panel.Name = "life_ins_all_panel"
        Me.life_ins_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.life_ins_all_panel.TabIndex = 44
        '
        'life_ins_sub_panel
        '
        Me.life_ins_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.life_ins_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.life_ins_sub_panel.Controls.Add(Me.life_ins_sub_chk)
        Me.life_ins_sub_panel.Location = New System.Drawing.Point(32, 93)
        Me.life_ins_sub_panel.Name = "life_ins_sub_panel"
        Me.life_ins_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.life_ins_sub_panel.TabIndex = 45
        '
        'life_ins_sub_chk
        '
        Me.life_ins_sub_chk.AutoSize = True
        Me.life_ins_sub_chk.Location = New System.Drawing.Point(5, 5)
        Me.life_ins_sub_chk.Name = "life_ins_sub_chk"
        Me.life_ins_sub_chk.Size = New System.Drawing.Size(15, 14)
        Me.life_ins_sub_chk.TabIndex = 21
        Me.life_ins_sub_chk.UseVisualStyleBackColor = True
        '
        'life_ins_label_panel
        '
        Me.life_ins_label_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.life_ins_label_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.life_ins_label_panel.Controls.Add(Me.life_ins_label)
        Me.life_ins_label_panel.Location = New System.Drawing.Point(60, 93)
        Me.life_ins_label_panel.Name = "life_ins_label_panel"
        Me.life_ins_label_panel.Size = New System.Drawing.Size(200, 28)
        Me.life_ins_label_panel.TabIndex = 46
        '
        'life_ins_label
        '
        Me.life_ins_label.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.life_ins_label.ForeColor = System.Drawing.Color.Black
        Me.life_ins_label.Location = New System.Drawing.Point(10, 6)
        Me.life_ins_label.Name = "life_ins_label"
        Me.life_ins_label.Size = New System.Drawing.Size(112, 14)
        Me.life_ins_label.TabIndex = 23
        Me.life_ins_label.Text = "生命保険"
        '
        'damage_ins_all_panel
        '
        Me.damage_ins_all_panel.BackColor = System.Drawing.Color.Yellow
        Me.damage_ins_all_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.damage_ins_all_panel.Location = New System.Drawing.Point(3, 123)
        Me.damage_ins_all_panel.Name = "damage_ins_all_panel"
        Me.damage_ins_all_panel.Size = New System.Drawing.Size(28, 28)
        Me.damage_ins_all_panel.TabIndex = 44
        '
        'damage_ins_sub_panel
        '
        Me.damage_ins_sub_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.damage_ins_sub_panel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.damage_ins_sub_panel.Controls.Add(Me.damage_ins_sub_chk)
        Me.damage_ins_sub_panel.Location = New System.Drawing.Point(32, 123)
        Me.damage_ins_sub_panel.Name = "damage_ins_sub_panel"
        Me.damage_ins_sub_panel.Size = New System.Drawing.Size(28, 28)
        Me.damage_ins_sub_panel.TabIndex = 45
        '
        'damage_ins_sub_chk
        '
        Me.damage_ins_sub_chk.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
