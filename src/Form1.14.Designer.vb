Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Preparamst7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Prepara_mst7TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.prepara_mst7TableAdapter
    Friend WithEvents child_edu_group As System.Windows.Forms.GroupBox
    Friend WithEvents chi_edu1 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_all_val_panel1 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_all_vals_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_val_panel1 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_colleges_val_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_college_val_det_btn1 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_college_val_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_high_val_det_btn1 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_high_val_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_mid_val_det_btn1 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_mid_val_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_val_det_btn1 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_ele_val_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_kind_val_det_btn1 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_kind_val_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_val_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_area_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_area_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_type_panel1 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_study_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_colleges_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_college_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_high_school_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_mid_school_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_ele_school_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_kind_school_mno1 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_school_type_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_college_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_high_school_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_mid_school_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_school_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_kind_school_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_grade_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_year_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_status_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_fs_age_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_age_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_fsno_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_kind_school_val1 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_mid_school_val1 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_ele_school_val1 As System.Windows.Forms.TextBox
    Friend WithEvents CollengemstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Collenge_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.collenge_mstTableAdapter
    Friend WithEvents StudymstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Study_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.study_mstTableAdapter
    Friend WithEvents AreamstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Area_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mstTableAdapter
    Friend WithEvents SchstatusmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sch_status_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.sch_status_mstTableAdapter


End Class
