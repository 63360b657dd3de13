Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents tax_yearall_label As System.Windows.Forms.Label
    Friend WithEvents soc_ins_group As System.Windows.Forms.GroupBox
    Friend WithEvents soc_ins_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents soc_ins_all_panel As System.Windows.Forms.Panel
    Friend WithEvents soc_ins_yearall As System.Windows.Forms.TextBox
    Friend WithEvents soc_ins_allyear As System.Windows.Forms.TextBox
    Friend WithEvents soc_ins_allyear_label As System.Windows.Forms.Label
    Friend WithEvents soc_ins_yearall_label As System.Windows.Forms.Label
    Friend WithEvents income_all_panel As System.Windows.Forms.Panel
    Friend WithEvents income_tab_yearall As System.Windows.Forms.TextBox
    Friend WithEvents income_tab_yearall_label As System.Windows.Forms.Label
    Friend WithEvents income_tab_allyear_label As System.Windows.Forms.Label
    Friend WithEvents income_tab_allyear As System.Windows.Forms.TextBox
    Friend WithEvents tax_end_panel As System.Windows.Forms.Panel
    Friend WithEvents payment_all_panel As System.Windows.Forms.Panel
    Friend WithEvents payment_allyear As System.Windows.Forms.TextBox
    Friend WithEvents payment_year_all As System.Windows.Forms.TextBox
    Friend WithEvents payment_allyear_label As System.Windows.Forms.Label
    Friend WithEvents payment_yearall_label As System.Windows.Forms.Label
    Friend WithEvents payment_end_panel As System.Windows.Forms.Panel
    Friend WithEvents payment_group As System.Windows.Forms.GroupBox
    Friend WithEvents pay_text As System.Windows.Forms.Label
    Friend WithEvents payment_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents house_group As System.Windows.Forms.GroupBox
    Friend WithEvents house_all_panel As System.Windows.Forms.Panel
    Friend WithEvents house_all_label As System.Windows.Forms.Label
    Friend WithEvents leisure_group As System.Windows.Forms.GroupBox
    Friend WithEvents leisure_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents leisure_all_panel As System.Windows.Forms.Panel
    Friend WithEvents leisure_all_label As System.Windows.Forms.Label
    Friend WithEvents durable_goods_group As System.Windows.Forms.GroupBox
    Friend WithEvents durable_goods_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents durable_goods_all_panel As System.Windows.Forms.Panel
    Friend WithEvents durable_goods_all As System.Windows.Forms.TextBox
    Friend WithEvents durable_goods_all_label As System.Windows.Forms.Label
    Friend WithEvents house_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents house_all As System.Windows.Forms.TextBox
    Friend WithEvents leisure_all As System.Windows.Forms.TextBox
    Friend WithEvents second_life_group As System.Windows.Forms.GroupBox
    Friend WithEvents second_life_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents second_life_all_panel As System.Windows.Forms.Panel
    Friend WithEvents second_life_all As System.Windows.Forms.TextBox
    Friend WithEvents second_life_all_label As System.Windows.Forms.Label
    Friend WithEvents child_mar_group As System.Windows.Forms.GroupBox
End Class
