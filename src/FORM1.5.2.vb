' Declares, as part of the partial Form1 class, Windows Forms control fields for the
' subinc_chi_edu group, split into sets marked by a trailing 5 or 6 that repeat the same kinds of
' control: combo boxes for choices, caption labels, container panels, detail buttons and a text
' box. Every field is Friend WithEvents, so it stays Nothing until a control is assigned. Any
' handler with a Handles clause naming a field is attached to whichever control that field holds
' at the time. Fields differ only by their trailing digit, so code that picks a set by name must
' use the matching suffix.
Imports Microsoft.Office.Interop
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set 6 combo boxes; assigning a different control to either field moves its Handles-bound
    ''' event handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_ele_school_mno6 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_kind_school_mno6 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Set 6 caption labels, one per school type or level plus grade, year, status, age, fs_age and
    ''' fsno.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_school_type_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_college_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_high_school_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_mid_school_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_ele_school_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_kind_school_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_grade_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_year_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_status_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_fs_age_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_age_label6 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_fsno_label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Top-level panel for set 5; controls shown inside it must be added to its Controls collection
    ''' to appear and move with it.
    ''' </summary>
    Friend WithEvents subinc_chi_edu5 As System.Windows.Forms.Panel
    Friend WithEvents subinc_chi_edu_all_val_panel5 As System.Windows.Forms.Panel
    Friend WithEvents subinc_chi_edu_all_vals_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_school_val_panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The only TextBox here; every other value for set 5 is held in a Label.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_kind_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents subinc_chi_edu_colleges_val_label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each set 5 detail button shares its level name with a value label; a Click handler can bind
    ''' to it through a Handles clause on this field.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_college_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_college_val_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_high_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_high_val_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_mid_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_mid_val_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_ele_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_ele_val_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_kind_val_det_btn5 As System.Windows.Forms.Button
    Friend WithEvents subinc_chi_edu_kind_val_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_school_val_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_area_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_area_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_school_type_panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Study and college choices for set 5, declared before the per-level school combo boxes.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_study_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_colleges_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_college_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_high_school_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_mid_school_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_ele_school_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_kind_school_mno5 As System.Windows.Forms.ComboBox
    Friend WithEvents subinc_chi_edu_school_type_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_college_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_high_school_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_mid_school_label5 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_ele_school_label5 As System.Windows.Forms.Label
End Class
