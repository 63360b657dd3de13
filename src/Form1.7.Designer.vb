Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_leisure_group As System.Windows.Forms.GroupBox
    Friend WithEvents subeme_leisure_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents subeme_leisure_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_leisure_all As System.Windows.Forms.TextBox
    Friend WithEvents subeme_leisure_all_label As System.Windows.Forms.Label
    Friend WithEvents subeme_durable_goods_end_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_durable_goods_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_durable_goods_group As System.Windows.Forms.GroupBox
    Friend WithEvents subeme_durable_goods_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_durable_goods_all_label As System.Windows.Forms.Label
    Friend WithEvents subeme_arrd_found_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_arrd_found_group As System.Windows.Forms.GroupBox
    Friend WithEvents subeme_arrd_found_combo As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_arrd_found As System.Windows.Forms.TextBox
    Friend WithEvents subeme_house_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_house_group As System.Windows.Forms.GroupBox
    Friend WithEvents subeme_house_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_house_all_label As System.Windows.Forms.Label
    Friend WithEvents subeme_child_lifeeve_tab_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_mar_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_mar_group As System.Windows.Forms.GroupBox
    Friend WithEvents subeme_child_mar_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_mar_all As System.Windows.Forms.TextBox
    Friend WithEvents subeme_child_mar_all_label As System.Windows.Forms.Label
    Friend WithEvents subeme_child_edu_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_lifeeve_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_mar_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_mar_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_child_mar_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents maininc_child_mar_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_mar_all As System.Windows.Forms.TextBox
    Friend WithEvents maininc_child_mar_all_label As System.Windows.Forms.Label
    Friend WithEvents maininc_child_edu_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_child_lifeeve_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_child_mar_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_child_mar_group As System.Windows.Forms.GroupBox
    Friend WithEvents subinc_child_mar_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents subinc_child_mar_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_child_mar_all As System.Windows.Forms.TextBox
    Friend WithEvents subinc_child_mar_all_label As System.Windows.Forms.Label
    Friend WithEvents subinc_child_edu_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_future_lifeeve_tab_panel As System.Windows.Forms.Panel
End Class
