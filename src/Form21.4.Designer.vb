Partial Class Form21
    Inherits System.Windows.Forms.Form

    Friend WithEvents Increase_budget_in_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_in_tblTableAdapter
    Friend WithEvents Increase_budget_pay_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_pay_tblTableAdapter
    Friend WithEvents SocinstblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Soc_ins_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.soc_ins_tblTableAdapter
    Friend WithEvents TaxtblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tax_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.tax_tblTableAdapter
    Friend WithEvents IncreasebudgetdeptblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Increase_budget_dep_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_dep_tblTableAdapter
    Friend WithEvents back_btn As System.Windows.Forms.Button
    Friend WithEvents Finassettbl1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fin_asset_tbl1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fin_asset_tbl1TableAdapter
    Friend WithEvents Fampattblf1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fam_pat_tbl_f1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tbl_f1TableAdapter
    Friend WithEvents finass_val_label5 As System.Windows.Forms.Label
    Friend WithEvents finass_up_label5 As System.Windows.Forms.Label
    Friend WithEvents no5_now_panel As System.Windows.Forms.Panel
    Friend WithEvents no5_now_no_label As System.Windows.Forms.Label
    Friend WithEvents no5_now_unit_label As System.Windows.Forms.Label
    Friend WithEvents no5_now_val_label As System.Windows.Forms.Label
End Class
