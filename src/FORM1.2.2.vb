' Declares, within the partial Form1 class, WithEvents fields for the chi_edu controls of the
' Windows Forms designer region, in a set suffixed 2 and a set suffixed 3. Both sets follow one
' naming scheme: Labels for each level, ComboBoxes ending in _mno, Panels, and Button and Label
' pairs ending in _val_det_btn and _val_label. Because the fields are Friend WithEvents, a Handles
' clause on Form1 binds to whatever control a field currently holds, and assigning a new control
' moves those handlers to it. Each field is Nothing until the form's initialization assigns a
' control to it.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Button and Label pairs follow for the mid, ele and kind levels. Renaming any of these fields
    ''' breaks, at compile time, each Handles clause that names it.
    ''' </summary>
    Friend WithEvents chi_edu_mid_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_mid_val_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_ele_val_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_kind_val_det_btn2 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_kind_val_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_val_label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _mno ComboBoxes cover area, study, college and each school level, and most of them have
    ''' a matching _label2 Label declared nearby.
    ''' </summary>
    Friend WithEvents chi_edu_area_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_area_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_type_panel2 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_study_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_colleges_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_college_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_high_school_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_mid_school_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_ele_school_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_kind_school_mno2 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_school_type_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_college_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_high_school_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_mid_school_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_school_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_kind_school_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_grade_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_year_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_status_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_fs_age_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_age_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_fsno_label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' chi_edu3 is a Panel that starts the suffix-3 set, whose names repeat the suffix-2 names with
    ''' 3 in place of 2.
    ''' </summary>
    Friend WithEvents chi_edu3 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_all_val_panel3 As System.Windows.Forms.Panel
    Friend WithEvents chi_edu_all_vals_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_val_panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This field is a TextBox rather than a Button or Label, so it takes typed input and can raise
    ''' text-change events through WithEvents.
    ''' </summary>
    Friend WithEvents chi_edu_kind_school_val3 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_colleges_val_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_college_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_college_val_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_high_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_high_val_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_mid_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_mid_val_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_ele_val_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_kind_val_det_btn3 As System.Windows.Forms.Button
    Friend WithEvents chi_edu_kind_val_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_school_val_label3 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_area_mno3 As System.Windows.Forms.ComboBox
    Friend WithEvents chi_edu_area_label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' This Panel is the suffix-3 counterpart of chi_edu_school_type_panel2.
    ''' </summary>
    Friend WithEvents chi_edu_school_type_panel3 As System.Windows.Forms.Panel

#End Region


End Class
