' Declares the designer-held members of Form6: table adapters and binding sources from two typed
' datasets, plus the panels, labels, text box and button the form shows. Every member is a
' WithEvents field, so any Handles clause on the form can bind to it.
Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without a value, so it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The lookup adapters come from DataSet1TableAdapters, while the child education-year adapter
    ''' comes from moneyDataSetTableAdapters, so the form draws on two separate typed datasets.
    ''' </summary>
    Friend WithEvents School_mst3TableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.school_mst3TableAdapter
    ''' <summary>
    ''' Each of the study, college and area binding sources is declared next to the adapter of the
    ''' same table.
    ''' </summary>
    Friend WithEvents StudymstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Study_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.study_mstTableAdapter
    Friend WithEvents CollengemstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Collenge_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.collenge_mstTableAdapter
    Friend WithEvents AreamstBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Area_mstTableAdapter As MONEY_BALANCE_PLANNING.DataSet1TableAdapters.area_mstTableAdapter
    ''' <summary>
    ''' The kind panels are declared in the order 5, 4, 6, and each has its own year label.
    ''' Declaration order does not affect layout or tab order.
    ''' </summary>
    Friend WithEvents kind5_panel As System.Windows.Forms.Panel
    Friend WithEvents kind5_year_label As System.Windows.Forms.Label
    Friend WithEvents kind4_panel As System.Windows.Forms.Panel
    Friend WithEvents kind4_year_label As System.Windows.Forms.Label
    Friend WithEvents kind6_panel As System.Windows.Forms.Panel
    Friend WithEvents kind6_year_label As System.Windows.Forms.Label
    ''' <summary>
    ''' No adapter field is declared for the family structure, family pattern or budget increase
    ''' binding sources.
    ''' </summary>
    Friend WithEvents Fam_stru_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Fam_pat_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Child_eduyear_tblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Child_eduyear_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_eduyear_tblTableAdapter
    Friend WithEvents Increase_budget_pay_tblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The numbered labels are declared out of numeric order. Their numbers alone say nothing about
    ''' where they sit on the form.
    ''' </summary>
    Friend WithEvents kind_u As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents income_all_panel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Because the text box is WithEvents, assigning a new instance to this field moves any
    ''' Handles-bound handlers onto that instance.
    ''' </summary>
    Friend WithEvents status_type As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Being WithEvents, this button can have its Click wired by a Handles clause elsewhere in the
    ''' partial class.
    ''' </summary>
    Friend WithEvents window_close_btn As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' The pair splits the child education total into two labels, one named with "upval" and one
    ''' without.
    ''' </summary>
    Friend WithEvents chi_edu_all_upval_label As System.Windows.Forms.Label
    Friend WithEvents chi_edu_all_val_label As System.Windows.Forms.Label
    ''' <summary>
    ''' The help label is declared next to its panel, which suggests it is shown inside that panel.
    ''' </summary>
    Friend WithEvents child_edu_help_panel As System.Windows.Forms.Panel
    Friend WithEvents child_edu_help_label As System.Windows.Forms.Label

End Class
