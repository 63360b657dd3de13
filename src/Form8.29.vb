' Declares the fields of a Windows Forms form: panels paired with year labels for each stage
' prefix (kind, ele, mid, high, preuni, uni), plus two data bindings, a typed table adapter, value
' labels and a help panel. Each control is a Friend WithEvents field, so other code in the same
' assembly can reach it, and any Handles clauses move to the new object whenever the field is
' reassigned.
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents high1_year_label As System.Windows.Forms.Label
    Friend WithEvents mid_ele_panel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Numbered panels pair with the year label carrying the same prefix and number, such as
    ''' uni5_panel with uni5_year_label; combined names like mid_ele_panel have no year label of
    ''' their own here.
    ''' </summary>
    Friend WithEvents uni5_panel As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents uni5_year_label As System.Windows.Forms.Label
    Friend WithEvents mid1_panel As System.Windows.Forms.Panel
    Friend WithEvents mid_year_label As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents uni2_panel As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents uni2_year_label As System.Windows.Forms.Label
    Friend WithEvents preuni5_panel As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents preuni5_year_label As System.Windows.Forms.Label
    Friend WithEvents kind_data_panel As System.Windows.Forms.Panel
    Friend WithEvents kind_name As System.Windows.Forms.Label
    Friend WithEvents preuni2_panel As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents preuni2_year_label As System.Windows.Forms.Label
    Friend WithEvents ele4_panel As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ele4_year_label As System.Windows.Forms.Label
    Friend WithEvents high2_panel As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents high2_year_label As System.Windows.Forms.Label
    Friend WithEvents ele1_panel As System.Windows.Forms.Panel
    Friend WithEvents ele1_year_label As System.Windows.Forms.Label
    Friend WithEvents kind_ele_panel As System.Windows.Forms.Panel
    Friend WithEvents kind1_panel As System.Windows.Forms.Panel
    Friend WithEvents kind_u As System.Windows.Forms.Label
    Friend WithEvents kind1_year_label As System.Windows.Forms.Label
    Friend WithEvents kind2_panel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents kind2_year_label As System.Windows.Forms.Label
    Friend WithEvents kind3_panel As System.Windows.Forms.Panel
    Friend WithEvents kind3_year_label As System.Windows.Forms.Label
    ''' <summary>
    ''' Only the eduyear binding source has a matching table adapter declared in this class;
    ''' SchoolmstBindingSource has none.
    ''' </summary>
    Friend WithEvents SchoolmstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_child_eduyear_tblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This typed adapter reads rows of eme_child_eduyear_tbl into the typed data set with Fill and
    ''' writes changed rows back with Update.
    ''' </summary>
    Friend WithEvents Eme_child_eduyear_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_child_eduyear_tblTableAdapter
    Friend WithEvents chi_edu_all_val_label As System.Windows.Forms.Label
    Friend WithEvents chi_edu_all_upval_label As System.Windows.Forms.Label
    Friend WithEvents child_edu_help_panel As System.Windows.Forms.Panel
    Friend WithEvents child_edu_help_label As System.Windows.Forms.Label

    ''' <summary>
    ''' Public and typed as Object, so any caller can assign anything; using its members needs a
    ''' cast or late binding.
    ''' </summary>
    Public obj As Object

End Class
