Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents chi_edu_kind_val_det_btn8 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_kind_val_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_val_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_area_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_area_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_type_panel8 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_colleges_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_study_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_college_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_high_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_mid_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_ele_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_kind_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_school_type_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_college_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_high_school_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_mid_school_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_school_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_kind_school_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_grade_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_year_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_status_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_fs_age_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_age_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_fsno_label8 As System.Windows.Forms.Label
    Friend WithEvents Schstatusmst1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sch_status_mst1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.sch_status_mst1TableAdapter
    Friend WithEvents Schstatusmst2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sch_status_mst2TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.sch_status_mst2TableAdapter
    Friend WithEvents Schstatusmst3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sch_status_mst3TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.sch_status_mst3TableAdapter
    Friend WithEvents Schstatusmst4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sch_status_mst4TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.sch_status_mst4TableAdapter
    Friend WithEvents Schstatusmst5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sch_status_mst5TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.sch_status_mst5TableAdapter
    Friend WithEvents Schstatusmst6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sch_status_mst6TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.sch_status_mst6TableAdapter
    Friend WithEvents Schstatusmst7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sch_status_mst7TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.sch_status_mst7TableAdapter
    Friend WithEvents Collengemst1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Collenge_mst1TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.collenge_mst1TableAdapter
    Friend WithEvents Collengemst2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Collenge_mst2TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.collenge_mst2TableAdapter
    Friend WithEvents Collengemst3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Collenge_mst3TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.collenge_mst3TableAdapter
    Friend WithEvents Collengemst4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Collenge_mst4TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.collenge_mst4TableAdapter
    Friend WithEvents Collengemst5BindingSource As System.Windows.Forms.BindingSource

End Class
