Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses. Assigning another control to one of
    ''' these fields moves those handlers to it, and assigning Nothing detaches them, so replace
    ''' controls through the field rather than only in Controls.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_area_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_area_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_school_type_panel8 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Fields are declared without New, so each holds Nothing until a control is assigned, and
    ''' reading a property such as SelectedIndex before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_study_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_colleges_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_college_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_high_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_mid_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_ele_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_kind_school_mno8 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_school_type_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_college_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_high_school_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_mid_school_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_ele_school_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_kind_school_label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Removing or renaming any of these label fields breaks compilation of every Handles clause
    ''' that names it, because Handles clauses can only refer to a WithEvents field by its name.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_grade_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_year_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_status_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_fs_age_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_age_label8 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_fsno_label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend scope lets other code in this assembly reach these controls directly, not only code
    ''' in this form.
    ''' </summary>
    Friend WithEvents maininc_chi_edu7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The fields with suffix 7 reuse the name stems of those with suffix 8 (area_mno, area_label,
    ''' school_type_panel, study_mno, colleges_label, college_mno), so matching stems identify each
    ''' control's counterpart in the other set.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_val_panel7 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_all_vals_label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel is a container, so controls added to its Controls collection move, hide and disable
    ''' along with it.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_school_val_panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Unlike the stage value fields declared as Labels, this one is a TextBox, which accepts user
    ''' typing by default, so code reading its Text cannot assume the value was set only by code.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_kind_school_val7 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_colleges_val_label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each school stage has its own detail button next to its value label.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_college_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_college_val_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_high_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_high_val_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_mid_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_mid_val_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_ele_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_ele_val_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_kind_val_det_btn7 As System.Windows.Forms.Button
    Friend WithEvents maininc_chi_edu_kind_val_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_school_val_label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' When nothing is selected, a ComboBox reports SelectedIndex as -1 and SelectedItem as
    ''' Nothing, so code reading these boxes has to handle that empty case before using the choice.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_area_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_area_label7 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_school_type_panel7 As System.Windows.Forms.Panel
    Friend WithEvents maininc_chi_edu_study_mno7 As System.Windows.Forms.ComboBox
    Friend WithEvents maininc_chi_edu_colleges_label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' This box shares its stem with college_mno8 in the suffix-8 set and sits beside its own
    ''' colleges label and study box, which keeps the two sets parallel.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_college_mno7 As System.Windows.Forms.ComboBox
End Class
