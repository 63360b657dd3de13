Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents eme_tax_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents eme_tax_all_panel As System.Windows.Forms.Panel
    Friend WithEvents eme_tax_allyear_yen_label As System.Windows.Forms.Label
    Friend WithEvents eme_tax_yearall_yen_label As System.Windows.Forms.Label
    Friend WithEvents eme_tax_yearall As System.Windows.Forms.TextBox
    Friend WithEvents eme_tax_allyear As System.Windows.Forms.TextBox
    Friend WithEvents eme_tax_allyear_label As System.Windows.Forms.Label
    Friend WithEvents eme_tax_yearall_label As System.Windows.Forms.Label
    Friend WithEvents eme_income_all_panel As System.Windows.Forms.Panel
    Friend WithEvents eme_income_tab_allyear_yen_label As System.Windows.Forms.Label
    Friend WithEvents eme_income_tab_yearall_yen_label As System.Windows.Forms.Label
    Friend WithEvents eme_income_tab_yearall As System.Windows.Forms.TextBox
    Friend WithEvents eme_income_tab_yearall_label As System.Windows.Forms.Label
    Friend WithEvents eme_income_tab_allyear_label As System.Windows.Forms.Label
    Friend WithEvents eme_income_tab_allyear As System.Windows.Forms.TextBox
    Friend WithEvents eme_tax_end_panel As System.Windows.Forms.Panel
    Friend WithEvents EmeanoincometblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmetmpincometblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmereinterdtblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_re_interd_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_re_interd_tblTableAdapter
    Friend WithEvents Eme_tmp_income_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_tmp_income_tblTableAdapter
    Friend WithEvents Eme_ano_income_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_ano_income_tblTableAdapter
    Friend WithEvents EmetaxtblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmesocinstblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_soc_ins_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_soc_ins_tblTableAdapter
    Friend WithEvents Eme_tax_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_tax_tblTableAdapter
    Friend WithEvents Eme_re_interdyear_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_re_interdyear_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_re_interdyear_tblTableAdapter
    Friend WithEvents Eme_tmp_incomeyear_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_tmp_incomeyear_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_tmp_incomeyear_tblTableAdapter
    Friend WithEvents Eme_taxyear_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_taxyear_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_taxyear_tblTableAdapter
    Friend WithEvents Eme_soc_insyear_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_soc_insyear_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_soc_insyear_tblTableAdapter
    Friend WithEvents Eme_ano_incomeyear_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_ano_incomeyear_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_ano_incomeyear_tblTableAdapter
    Friend WithEvents Arrd_found_c1year_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Arrd_found_c1year_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.arrd_found_c1year_tblTableAdapter
    Friend WithEvents Arrd_found_c2year_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Arrd_found_c2year_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.arrd_found_c2year_tblTableAdapter
    Friend WithEvents Child_edu_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chi_edu2 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_all_val_panel2 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_all_vals_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_val_panel2 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_kind_school_val2 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_colleges_val_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_college_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_college_val_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_high_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_high_val_label2 As System.Windows.Forms.Label

End Class
