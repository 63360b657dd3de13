Partial Public Class Form23
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_leisure_label As System.Windows.Forms.Label
    Friend WithEvents subeme_second_life_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_second_life_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_second_life_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subeme_second_life_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_second_life_label As System.Windows.Forms.Label
    Friend WithEvents subeme_child_edu_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_edu_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_edu_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subeme_child_edu_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_edu_label As System.Windows.Forms.Label
    Friend WithEvents subeme_child_mar_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_mar_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_mar_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subeme_child_mar_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_child_mar_label As System.Windows.Forms.Label
    '23-1_주소득_패턴
    Friend WithEvents maininc_pattern_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_pattern_all_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_pattern_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_pattern_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_pattern_label As System.Windows.Forms.Label
    '23-1_주소득_주거용
    Friend WithEvents maininc_house_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_house_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_house_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_house_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_house_label As System.Windows.Forms.Label
    '23-1_주소득_내구재
    Friend WithEvents maininc_durable_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_durable_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_durable_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_durable_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_durable_label As System.Windows.Forms.Label
    '23-1_주소득_여가소득
    Friend WithEvents maininc_leisure_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_leisure_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_leisure_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_leisure_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_leisure_label As System.Windows.Forms.Label
    '23-1_주소득_제2의 인생
    Friend WithEvents maininc_second_life_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_second_life_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_second_life_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_second_life_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_second_life_label As System.Windows.Forms.Label
    Friend WithEvents maininc_child_edu_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_edu_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_edu_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_child_edu_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_edu_label As System.Windows.Forms.Label
    '23-1_주소득_자녀혼사대비
    Friend WithEvents maininc_child_mar_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_mar_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_mar_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_child_mar_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_child_mar_label As System.Windows.Forms.Label
    '23-1_부수입_소득 패턴
    Friend WithEvents subinc_pattern_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_pattern_all_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subinc_pattern_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_pattern_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_pattern_label As System.Windows.Forms.Label
    '23-1_부수입_주거용
    Friend WithEvents subinc_house_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_house_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_house_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subinc_house_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_house_label As System.Windows.Forms.Label
    '23-1_부수입_내구재
    Friend WithEvents subinc_durable_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_durable_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_durable_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subinc_durable_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_durable_label As System.Windows.Forms.Label
    '23-1_부수입_여가용
    Friend WithEvents subinc_leisure_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_leisure_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_leisure_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subinc_leisure_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_leisure_label As System.Windows.Forms.Label
    '23-1_부수입_제 2의 인생
    Friend WithEvents subinc_second_life_all_panel As System.Windows.Forms.Panel
End Class
