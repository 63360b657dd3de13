Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maininc_chi_edu_high_school_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_mid_school_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_ele_school_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_kind_school_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_school_type_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_college_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_high_school_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_mid_school_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_ele_school_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_kind_school_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_grade_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_year_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_status_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_fs_age_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_age_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_fsno_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu6 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_all_val_panel6 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_all_vals_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_school_val_panel6 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_kind_school_val6 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_colleges_val_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_college_val_det_btn6 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_college_val_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_high_val_det_btn6 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_high_val_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_mid_val_det_btn6 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_mid_val_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_ele_val_det_btn6 As System.Windows.Forms.Button
    Friend WithEvents maininc_hi_edu_ele_val_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_kind_val_det_btn6 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_kind_val_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_school_val_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_area_mno6 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_area_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_school_type_panel6 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_study_mno6 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_colleges_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_college_mno6 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_high_school_mno6 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_mid_school_mno6 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_ele_school_mno6 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_kind_school_mno6 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_school_type_label6 As System.Windows.Forms.Label

End Class
