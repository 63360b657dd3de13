Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_ele_val_det_btn1 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_ele_val_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_kind_val_det_btn1 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_kind_val_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_school_val_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_area_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_area_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_school_type_panel1 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_study_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_colleges_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_high_school_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_mid_school_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_ele_school_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_kind_school_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_school_type_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_high_school_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_mid_school_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_ele_school_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_kind_school_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_grade_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_year_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_status_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_fs_age_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_age_label1 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_fsno_label1 As System.Windows.Forms.Label
    Friend WithEvents maininc_child_edu_group As System.Windows.Forms.GroupBox
    Friend WithEvents maininc_chi_edu8 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_all_val_panel8 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_all_vals_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_school_val_panel8 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_college_school_val8 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_kind_school_val8 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_colleges_val_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_college_val_det_btn8 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_college_val_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_high_val_det_btn8 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_high_val_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_mid_val_det_btn8 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_mid_val_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_ele_val_det_btn8 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_ele_val_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_kind_val_det_btn8 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_kind_val_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_school_val_label8 As System.Windows.Forms.Label

End Class
