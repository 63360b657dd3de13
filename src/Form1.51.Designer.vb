Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subinc_chi_edu_kind_school_val1 As System.Windows.Forms.TextBox                  'REF 2019

    Friend WithEvents subinc_chi_edu_colleges_val_label1 As System.Windows.Forms.Label                 'REF 2019
    Friend WithEvents subinc_chi_edu_college_val_det_btn1 As System.Windows.Forms.Button               'REF 2019
    Friend WithEvents subinc_chi_edu_college_val_label1 As System.Windows.Forms.Label                  'REF 2019
    Friend WithEvents subinc_chi_edu_high_val_det_btn1 As System.Windows.Forms.Button                  'REF 2019
    Friend WithEvents subinc_chi_edu_high_val_label1 As System.Windows.Forms.Label                     'REF 2019
    Friend WithEvents subinc_chi_edu_mid_val_det_btn1 As System.Windows.Forms.Button                   'REF 2019
    Friend WithEvents subinc_chi_edu_mid_val_label1 As System.Windows.Forms.Label                      'REF 2019
    Friend WithEvents subinc_chi_edu_ele_val_det_btn1 As System.Windows.Forms.Button                   'REF 2019
    Friend WithEvents subinc_chi_edu_ele_val_label1 As System.Windows.Forms.Label                      'REF 2019
    Friend WithEvents subinc_chi_edu_kind_val_det_btn1 As System.Windows.Forms.Button                  'REF 2019
    Friend WithEvents subinc_chi_edu_kind_val_label1 As System.Windows.Forms.Label                     'REF 2019
    Friend WithEvents subinc_chi_edu_school_val_label1 As System.Windows.Forms.Label                   'REF 2019

    Friend WithEvents subinc_chi_edu_area_mno1 As System.Windows.Forms.ComboBox                        'REF 2019
    Friend WithEvents subinc_chi_edu_area_label1 As System.Windows.Forms.Label                         'REF 2019
    Friend WithEvents subinc_chi_edu_school_type_panel1 As System.Windows.Forms.Panel                  'REF 2019
    Friend WithEvents subinc_chi_edu_study_mno1 As System.Windows.Forms.ComboBox                       'REF 2019
    Friend WithEvents subinc_chi_edu_colleges_label1 As System.Windows.Forms.Label                     'REF 2019
    Friend WithEvents subinc_chi_edu_college_mno1 As System.Windows.Forms.ComboBox                     'REF 2019
    Friend WithEvents subinc_chi_edu_high_school_mno1 As System.Windows.Forms.ComboBox                 'REF 2019
    Friend WithEvents subinc_chi_edu_mid_school_mno1 As System.Windows.Forms.ComboBox                  'REF 2019
    Friend WithEvents subinc_chi_edu_ele_school_mno1 As System.Windows.Forms.ComboBox                  'REF 2019
    Friend WithEvents subinc_chi_edu_kind_school_mno1 As System.Windows.Forms.ComboBox                 'REF 2019
    Friend WithEvents subinc_chi_edu_school_type_label1 As System.Windows.Forms.Label                  'REF 2019
    Friend WithEvents subinc_chi_edu_college_label1 As System.Windows.Forms.Label                      'REF 2019
    Friend WithEvents subinc_chi_edu_high_school_label1 As System.Windows.Forms.Label                  'REF 2019
    Friend WithEvents subinc_chi_edu_mid_school_label1 As System.Windows.Forms.Label                   'REF 2019
    Friend WithEvents subinc_chi_edu_ele_school_label1 As System.Windows.Forms.Label                   'REF 2019
    Friend WithEvents subinc_chi_edu_kind_school_label1 As System.Windows.Forms.Label                  'REF 2019
    Friend WithEvents subinc_chi_edu_grade_label1 As System.Windows.Forms.Label                        'REF 2019
    Friend WithEvents subinc_chi_edu_year_label1 As System.Windows.Forms.Label                         'REF 2019
    Friend WithEvents subinc_chi_edu_status_label1 As System.Windows.Forms.Label                       'REF 2019
    Friend WithEvents subinc_chi_edu_fs_age_label1 As System.Windows.Forms.Label                       'REF 2019
    Friend WithEvents subinc_chi_edu_age_label1 As System.Windows.Forms.Label                          'REF 2019
    Friend WithEvents subinc_chi_edu_fsno_label1 As System.Windows.Forms.Label                         'REF 2019


    Friend WithEvents Eme_chi_edu_tblBindingSource As System.Windows.Forms.BindingSource
End Class
