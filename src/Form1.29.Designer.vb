Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maineme_chi_edu5 As System.Windows.Forms.Panel
    Friend WithEvents maineme_chi_edu_all_val_panel5 As System.Windows.Forms.Panel
    Friend WithEvents maineme_chi_edu_all_vals_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_school_val_panel5 As System.Windows.Forms.Panel
    Friend WithEvents maineme_chi_edu_mid_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents maineme_chi_edu_kind_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents maineme_chi_edu_colleges_val_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_college_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents maineme_chi_edu_college_val_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_high_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents maineme_chi_edu_high_val_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_mid_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents maineme_chi_edu_mid_val_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_ele_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents maineme_chi_edu_ele_val_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_kind_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents maineme_chi_edu_kind_val_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_school_val_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_area_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents maineme_chi_edu_area_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_school_type_panel5 As System.Windows.Forms.Panel
    Friend WithEvents maineme_chi_edu_study_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents maineme_chi_edu_colleges_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_college_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents maineme_chi_edu_high_school_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents maineme_chi_edu_mid_school_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents maineme_chi_edu_ele_school_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents maineme_chi_edu_kind_school_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents maineme_chi_edu_school_type_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_college_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_high_school_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_mid_school_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_ele_school_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_kind_school_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_grade_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_year_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_status_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_fs_age_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_age_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_fsno_label5 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu4 As System.Windows.Forms.Panel
    Friend WithEvents maineme_chi_edu_all_val_panel4 As System.Windows.Forms.Panel
    Friend WithEvents maineme_chi_edu_all_vals_label4 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_school_val_panel4 As System.Windows.Forms.Panel
End Class
