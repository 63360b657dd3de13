Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MoneyDataSet As MONEY_BALANCE_PLANNING.moneyDataSet
    Friend WithEvents TableAdapterManager As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents sel_fami_pat_no As System.Windows.Forms.TextBox
    Friend WithEvents plan_sel_family_no As System.Windows.Forms.TextBox
    Friend WithEvents Fam_stru_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_stru_tblTableAdapter
    Friend WithEvents Increase_budget_pay_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_pay_tblTableAdapter
    Friend WithEvents Edu_mstTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.edu_mstTableAdapter
    Friend WithEvents Child_edu_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tblTableAdapter
    Friend WithEvents chi_edu_all_val_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_mid_school_val3 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_all_val_label4 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_mid_school_val4 As System.Windows.Forms.TextBox
    Friend WithEvents Child_edu_tbl3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Child_edu_tbl3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tbl3TableAdapter
    Friend WithEvents Child_edu_tbl4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Child_edu_tbl4TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tbl4TableAdapter
    Friend WithEvents chi_edu_all_upval_label4 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_all_upval_label3 As System.Windows.Forms.Label
    Friend WithEvents Fam_pat_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tblTableAdapter
End Class
