Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subinc_chi_edu_kind_school_val2 As System.Windows.Forms.TextBox
    Friend WithEvents subinc_chi_edu_colleges_val_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_college_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_college_val_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_high_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_high_val_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_mid_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_mid_val_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_ele_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_ele_val_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_kind_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_kind_val_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_school_val_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_area_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_area_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_school_type_panel2 As System.Windows.Forms.Panel
    Friend WithEvents subinc_chi_edu_study_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_colleges_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_college_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_high_school_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_mid_school_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_ele_school_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_kind_school_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_school_type_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_college_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_high_school_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_mid_school_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_ele_school_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_kind_school_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_grade_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_year_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_status_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_fs_age_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_age_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_fsno_label2 As System.Windows.Forms.Label
    Friend WithEvents subinc_child_edu_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_child_edu_all_text As System.Windows.Forms.TextBox
    Friend WithEvents subinc_child_edu_all_label As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu1 As System.Windows.Forms.Panel
    Friend WithEvents subinc_chi_edu_all_val_panel1 As System.Windows.Forms.Panel
    Friend WithEvents subinc_chi_edu_all_vals_label1 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_school_val_panel1 As System.Windows.Forms.Panel
End Class
