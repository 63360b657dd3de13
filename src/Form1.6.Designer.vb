Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maineme_house_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_house_all_label As System.Windows.Forms.Label
    Friend WithEvents maineme_durable_goods_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_durable_goods_group As System.Windows.Forms.GroupBox
    Friend WithEvents maineme_durable_goods_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents maineme_durable_goods_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_durable_goods_all As System.Windows.Forms.TextBox
    Friend WithEvents maineme_durable_goods_all_label As System.Windows.Forms.Label
    Friend WithEvents maineme_durable_goods_end_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_second_life_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_second_life_group As System.Windows.Forms.GroupBox
    Friend WithEvents maineme_second_life_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents meineme_second_life_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_second_life_all As System.Windows.Forms.TextBox
    Friend WithEvents maineme_second_life_all_label As System.Windows.Forms.Label
    Friend WithEvents maineme_leisure_end_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_leisure_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_leisure_group As System.Windows.Forms.GroupBox
    Friend WithEvents maineme_leisure_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents maineme_leisure_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_leisure_all As System.Windows.Forms.TextBox
    Friend WithEvents maineme_leisure_all_label As System.Windows.Forms.Label
    Friend WithEvents maineme_second_life_end_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_arrd_found_group As System.Windows.Forms.GroupBox
    Friend WithEvents maineme_arrd_found_combo As System.Windows.Forms.ComboBox
    Friend WithEvents maineme_arrd_found As System.Windows.Forms.TextBox
    Friend WithEvents maineme_child_mar_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_child_mar_group As System.Windows.Forms.GroupBox
    Friend WithEvents maineme_child_mar_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents maineme_child_mar_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_child_mar_all As System.Windows.Forms.TextBox
    Friend WithEvents maineme_child_mar_all_label As System.Windows.Forms.Label
    Friend WithEvents maineme_child_edu_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_future_lifeeve_tab_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_second_life_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_second_life_group As System.Windows.Forms.GroupBox
    Friend WithEvents subeme_second_life_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents subeme_second_life_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_second_life_all As System.Windows.Forms.TextBox
    Friend WithEvents subeme_second_life_all_label As System.Windows.Forms.Label
    Friend WithEvents subeme_second_life_end_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_leisure_end_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_leisure_panel As System.Windows.Forms.Panel
End Class
