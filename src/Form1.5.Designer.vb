Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents child_mar_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents child_mar_all_panel As System.Windows.Forms.Panel
    Friend WithEvents child_mar_all As System.Windows.Forms.TextBox
    Friend WithEvents child_mar_all_label As System.Windows.Forms.Label
    Friend WithEvents future_income_group As System.Windows.Forms.GroupBox
    Friend WithEvents future_income_all_panel As System.Windows.Forms.Panel
    Friend WithEvents future_income_all_label As System.Windows.Forms.Label
    Friend WithEvents future_payment_group As System.Windows.Forms.GroupBox
    Friend WithEvents future_payment_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents future_payment_all_panel As System.Windows.Forms.Panel
    Friend WithEvents future_payment_all As System.Windows.Forms.TextBox
    Friend WithEvents future_payment_all_label As System.Windows.Forms.Label
    Friend WithEvents future_income_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents future_income_all As System.Windows.Forms.TextBox
    Friend WithEvents surpen_fai_group As System.Windows.Forms.GroupBox
    Friend WithEvents surpen_fai_end_panel As System.Windows.Forms.Panel
    Friend WithEvents bus_bene_group As System.Windows.Forms.GroupBox
    Friend WithEvents surpen_fai_datalist2 As System.Windows.Forms.DataGridView
    Friend WithEvents surpen_fai_datalist1 As System.Windows.Forms.DataGridView
    Friend WithEvents eme_loan_end_panel As System.Windows.Forms.Panel
    Friend WithEvents eme_loan_group As System.Windows.Forms.GroupBox
    Friend WithEvents eme_loan_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents eme_life_ins_group As System.Windows.Forms.GroupBox
    Friend WithEvents eme_life_ins_all_panel As System.Windows.Forms.Panel
    Friend WithEvents eme_ins_all_panel As System.Windows.Forms.Panel
    Friend WithEvents eme_ins_allyearall As System.Windows.Forms.TextBox
    Friend WithEvents eme_ins_allyearall_label As System.Windows.Forms.Label
    Friend WithEvents eme_ins_yearall As System.Windows.Forms.TextBox
    Friend WithEvents eme_ins_yearall_label As System.Windows.Forms.Label
    Friend WithEvents eme_damege_ins_end_panel As System.Windows.Forms.Panel
    Friend WithEvents eme_damage_ins_group As System.Windows.Forms.GroupBox
    Friend WithEvents eme_damage_ins_all As System.Windows.Forms.Panel
    Friend WithEvents eme_damage_ins_yearall As System.Windows.Forms.TextBox
    Friend WithEvents eme_damage_ins_yearall_label As System.Windows.Forms.Label
    Friend WithEvents eme_damage_ins_allyear As System.Windows.Forms.TextBox
    Friend WithEvents eme_damage_ins_allyear_label As System.Windows.Forms.Label
    Friend WithEvents eme_life_ins_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents eme_life_ins_yearall As System.Windows.Forms.TextBox
    Friend WithEvents eme_life_ins_yearall_label As System.Windows.Forms.Label
    Friend WithEvents eme_life_ins_allyear As System.Windows.Forms.TextBox
    Friend WithEvents eme_life_ins_allyear_label As System.Windows.Forms.Label
    Friend WithEvents maineme_house_group As System.Windows.Forms.GroupBox

End Class
