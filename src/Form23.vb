' Declares the designer half of a Windows Forms window: three buttons and eight repeated groups,
' each of five controls (an all panel, a sub panel with a checkbox, a label panel with a label).
' Every control is WithEvents, so handlers elsewhere in the partial class can attach with Handles
' clauses. Two untyped public fields let outside code hand the form any objects.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form23
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' answer_all_btn, anser_reset_btn and mst_btn are the form's only buttons; their Click
    ''' handlers can be wired with Handles clauses.
    ''' </summary>
    Friend WithEvents answer_all_btn As System.Windows.Forms.Button
    ''' <summary>
    ''' Each group follows the same naming shape, for example maininc_arrd2_sub_chk pairs with
    ''' maininc_arrd2_label, so a new group should keep all five names in that form.
    ''' </summary>
    Friend WithEvents maineme_arrd1_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_arrd1_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_arrd1_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maineme_arrd1_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maineme_arrd1_label As System.Windows.Forms.Label
    Friend WithEvents maininc_arrd1_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd1_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd1_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_arrd1_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd1_label As System.Windows.Forms.Label
    Friend WithEvents subeme_arrd1_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_arrd1_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_arrd1_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subeme_arrd1_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subeme_arrd1_label As System.Windows.Forms.Label
    ''' <summary>
    ''' The arrd2 fields list the all panel last; field order here does not affect layout or
    ''' nesting.
    ''' </summary>
    Friend WithEvents maininc_arrd2_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd2_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_arrd2_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd2_label As System.Windows.Forms.Label
    Friend WithEvents maininc_arrd2_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd3_all_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd3_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd3_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents maininc_arrd3_label_panel As System.Windows.Forms.Panel
    Friend WithEvents maininc_arrd3_label As System.Windows.Forms.Label
    ''' <summary>
    ''' The three subinc groups are declared interleaved rather than group by group, but they still
    ''' have the same five members each.
    ''' </summary>
    Friend WithEvents subinc_arrd1_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd3_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd2_all_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd3_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd3_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subinc_arrd2_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd2_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subinc_arrd1_sub_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd1_sub_chk As System.Windows.Forms.CheckBox
    Friend WithEvents subinc_arrd3_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd3_label As System.Windows.Forms.Label
    Friend WithEvents subinc_arrd2_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd2_label As System.Windows.Forms.Label
    Friend WithEvents subinc_arrd1_label_panel As System.Windows.Forms.Panel
    Friend WithEvents subinc_arrd1_label As System.Windows.Forms.Label
    Friend WithEvents anser_reset_btn As System.Windows.Forms.Button
    Friend WithEvents mst_btn As System.Windows.Forms.Button

    ''' <summary>
    ''' Both hold Nothing until assigned; member calls on Object are late-bound, need Option Strict
    ''' Off, and fail at run time if the member is absent.
    ''' </summary>
    Public obj As Object
    Public cals As Object
End Class
