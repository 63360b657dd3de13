Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_colleges_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_high_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_mid_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_ele_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_kind_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_school_type_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_high_school_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_mid_school_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_ele_school_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_kind_school_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_grade_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_year_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_status_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_fs_age_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_age_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_fsno_label8 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu7 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_all_val_panel7 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_all_vals_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_school_val_panel7 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_kind_school_val7 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_colleges_val_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_college_val_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_high_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_high_val_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_mid_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_mid_val_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_ele_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_ele_val_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_kind_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents subeme_chi_edu_kind_val_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_school_val_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_area_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_area_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_school_type_panel7 As System.Windows.Forms.Panel
    Friend WithEvents subeme_chi_edu_study_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_colleges_label7 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_college_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_high_school_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_mid_school_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents subeme_chi_edu_ele_school_mno7 As System.Windows.Forms.ComboBox
End Class
