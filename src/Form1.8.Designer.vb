Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maininc_arrd_found_c2_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd_found_c2_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_arrd_found_c2_combo As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_arrd_found_c2 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_arrd_found_end_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd_found_c1_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd_found_c1_all_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_arrd_found_c1_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd_found_c1_all As System.Windows.Forms.TextBox
    Friend WithEvents maininc_arrd_found_c1_all_label As System.Windows.Forms.Label
    Friend WithEvents maininc_arrd_found_c1_bef_label As System.Windows.Forms.Label
    Friend WithEvents maininc_arrd_found_c1_aft_label As System.Windows.Forms.Label
    Friend WithEvents maininc_arrd_found_c1_aft As System.Windows.Forms.TextBox
    Friend WithEvents maininc_arrd_found_c1_bef As System.Windows.Forms.TextBox
    Friend WithEvents maininc_second_life_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_second_life_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_second_life_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents maininc_second_life_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_second_life_all As System.Windows.Forms.TextBox
    Friend WithEvents maininc_second_life_all_label As System.Windows.Forms.Label
    Friend WithEvents maininc_second_life_end_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_leisure_end_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_leisure_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_leisure_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_leisure_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents maininc_leisure_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_leisure_all As System.Windows.Forms.TextBox
    Friend WithEvents maininc_leisure_all_label As System.Windows.Forms.Label
    Friend WithEvents maininc_durable_goods_end_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_durable_goods_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_durable_goods_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_durable_goods_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_durable_goods_all_label As System.Windows.Forms.Label
    Friend WithEvents maininc_arrd_found_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd_found_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_arrd_found_combo As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_arrd_found As System.Windows.Forms.TextBox
    Friend WithEvents maininc_house_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_house_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_house_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_house_all_label As System.Windows.Forms.Label
End Class
