Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_kind_school_val3 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_colleges_val_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_college_val_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_high_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_high_val_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_mid_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_mid_val_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_ele_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_ele_val_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_kind_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_kind_val_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_school_val_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_area_mno3 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_area_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_school_type_panel3 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_study_mno3 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_colleges_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_mno3 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_high_school_mno3 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_mid_school_mno3 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_ele_school_mno3 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_kind_school_mno3 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_school_type_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_high_school_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_mid_school_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_ele_school_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_kind_school_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_grade_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_year_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_status_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_fs_age_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_age_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_fsno_label3 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu2 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_all_val_panel2 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_all_vals_label2 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_school_val_panel2 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_kind_school_val2 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_colleges_val_label2 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_college_val_label2 As System.Windows.Forms.Label
End Class
