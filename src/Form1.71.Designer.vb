Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents mainincdurablegoods_name_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents mainincdurablegoods_allvalue_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DurablegoodsnoDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincdurablegoods_name_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents subincdurablegoods_buyschetime_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincdurablegoods_buybudget_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincdurablegoods_constiming_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincdurablegoods_consendage_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincdurablegoods_allvalue_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincdurablegoods_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincdurablegoods_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincdurablegoods_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DurablegoodsnoDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincleisure_name_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents mainincleisure_buyschetime_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincleisure_buybudget_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincleisure_constiming_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincleisure_consendage_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincleisure_allvalue_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincleisure_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincleisure_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincleisure_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeisurenoDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemedurablegoods_name_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents subemedurablegoods_allvalue_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DurablegoodsnoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_hhitemmno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents subemehouse_scheloc_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_buildtypemno1_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents subemehouse_buildtypemno2_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents subemehouse_downpayment_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_whoaid_colum As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
