Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Yesno_mst1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.yesno_mst1TableAdapter
    Friend WithEvents SurpenfaitblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Surpen_fai_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.surpen_fai_tblTableAdapter
    Friend WithEvents Surpenfaitbl1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Surpen_fai_tbl1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.surpen_fai_tbl1TableAdapter
    Friend WithEvents surpenfai_fsno_colum2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_monaveearn_colum2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_inspensionage_colum2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_taxable_colum2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_family_no_colum2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_fami_pat_no_colum2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_surpen_fai_no_colum2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_fsno_colum1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_monaveearn_colum1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_inspension_colum1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mon_ave_earn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ins_pension_age2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_taxable_colum1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_family_no_colum1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_fami_pat_no_colum1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents surpenfai_surpen_fai_no_colum1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Repaymentmst1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Repayment_mst1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.repayment_mst1TableAdapter
    Friend WithEvents Schoolmstmi6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents School_mst_mi6TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst_mi6TableAdapter
    Friend WithEvents Schoolmstsi2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents School_mst_si2TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst_si2TableAdapter
    Friend WithEvents loan_allyear_text As System.Windows.Forms.TextBox
    Friend WithEvents eme_loan_text As System.Windows.Forms.TextBox
    Friend WithEvents FromtotblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents From_to_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.from_to_tblTableAdapter
    Friend WithEvents Cover_btn As System.Windows.Forms.Button
    Friend WithEvents User_hist_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents User_hist_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.user_hist_tblTableAdapter
End Class
