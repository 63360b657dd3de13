Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subinc_future_lifeeve_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd_found_c2_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd_found_c2_group As System.Windows.Forms.GroupBox
    Friend WithEvents subinc_arrd_found_c2_combo As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_arrd_found_c2 As System.Windows.Forms.TextBox
    Friend WithEvents subinc_arrd_found_end_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd_found_c1_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd_found_c1_group As System.Windows.Forms.GroupBox
    Friend WithEvents subinc_arrd_found_c1_combo As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_arrd_found_c1_aft As System.Windows.Forms.TextBox
    Friend WithEvents subinc_arrd_found_c1_bef As System.Windows.Forms.TextBox
    Friend WithEvents subinc_arrd_found_c1_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd_found_c1_all As System.Windows.Forms.TextBox
    Friend WithEvents subinc_arrd_found_c1_label As System.Windows.Forms.Label
    Friend WithEvents subinc_arrd_found_c1_bef_label As System.Windows.Forms.Label
    Friend WithEvents subinc_arrd_found_c1_aft_label As System.Windows.Forms.Label
    Friend WithEvents subinc_second_life_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_second_life_group As System.Windows.Forms.GroupBox
    Friend WithEvents subinc_second_life_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents subinc_second_life_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_second_life_all As System.Windows.Forms.TextBox
    Friend WithEvents subinc_second_life_all_label As System.Windows.Forms.Label
    Friend WithEvents subinc_second_life_end_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_leisure_end_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_leisure_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_leisure_group As System.Windows.Forms.GroupBox
    Friend WithEvents subinc_leisure_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents subinc_leisure_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_leisure_all As System.Windows.Forms.TextBox
    Friend WithEvents subinc_leisure_all_label As System.Windows.Forms.Label
    Friend WithEvents subinc_durable_goods_end_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_durable_goods_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_durable_goods_group As System.Windows.Forms.GroupBox
    Friend WithEvents subinc_durable_goods_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents subinc_durable_goods_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_durable_goods_all As System.Windows.Forms.TextBox
    Friend WithEvents subinc_durable_goods_all_label As System.Windows.Forms.Label
    Friend WithEvents subinc_arrd_found_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd_found_group As System.Windows.Forms.GroupBox
    Friend WithEvents subinc_arrd_found_combo As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_arrd_found As System.Windows.Forms.TextBox
    Friend WithEvents subinc_house_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_house_group As System.Windows.Forms.GroupBox
    Friend WithEvents subinc_house_datalist As System.Windows.Forms.DataGridView
End Class
