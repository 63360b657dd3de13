<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control below is declared WithEvents, so handlers written with Handles clauses anywhere
    ''' in this partial class attach to whatever control the field currently holds; assigning a new
    ''' control to a field moves those handlers to it. Being Friend, these fields can also be read
    ''' or replaced by any code in the same assembly.
    ''' </summary>
    Friend WithEvents employ_pension_unit_label As System.Windows.Forms.Label
    Friend WithEvents earnings_slide_unit_label As System.Windows.Forms.Label
    Friend WithEvents earnings_unit_label As System.Windows.Forms.Label
    Friend WithEvents year_mons2_unit_label As System.Windows.Forms.Label
    Friend WithEvents join_able_year2_unit_label As System.Windows.Forms.Label
    Friend WithEvents premium_pen2_unit_label As System.Windows.Forms.Label
    Friend WithEvents pre_mon_base2_unit_label As System.Windows.Forms.Label
    Friend WithEvents zero_premium_mon_unit2_label As System.Windows.Forms.Label
    Friend WithEvents half_premium_mon2_unit_label As System.Windows.Forms.Label
    Friend WithEvents all_premium_mon2_unit_label As System.Windows.Forms.Label
    Friend WithEvents premium_pen_unit_label As System.Windows.Forms.Label
    Friend WithEvents join_able_year_unit_label As System.Windows.Forms.Label
    Friend WithEvents year_mons_unit_label As System.Windows.Forms.Label
    Friend WithEvents pre_mon_base_unit_label As System.Windows.Forms.Label
    Friend WithEvents thqua_premium_mon_unit_label As System.Windows.Forms.Label
    Friend WithEvents zero_premium_mon_unit_label As System.Windows.Forms.Label
    Friend WithEvents qua_premium_mon_unit_label As System.Windows.Forms.Label
    Friend WithEvents half_preminum_mon_unit_label As System.Windows.Forms.Label
    Friend WithEvents all_premium_mon_unit_label As System.Windows.Forms.Label
    Friend WithEvents earnings_slide_154mon_unit_label As System.Windows.Forms.Label
    Friend WithEvents earnings_slide_153mon_unit_label As System.Windows.Forms.Label
    Friend WithEvents slide_ave_stand_rem_unit_label As System.Windows.Forms.Label
    Friend WithEvents slide_mon_ave_unit_label As System.Windows.Forms.Label
    Friend WithEvents ave_stand_rem_unit_label As System.Windows.Forms.Label
    Friend WithEvents mon_ave_unit_label As System.Windows.Forms.Label
    Friend WithEvents earnings_154mon_unit_label As System.Windows.Forms.Label
    Friend WithEvents earnings_153mon_unit_label As System.Windows.Forms.Label
    ''' <summary>
    ''' A LineShape is drawn only after it is added to a ShapeContainer's Shapes collection, and the
    ''' container must itself sit in a control's Controls collection. That is why container fields
    ''' and line fields are declared side by side; these declarations alone do not fix which line
    ''' belongs to which container.
    ''' </summary>
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' These are ordinary Labels like the ones above. Setting their Text anywhere in the assembly
    ''' changes what the form shows, and nothing here checks or formats that value.
    ''' </summary>
    Friend WithEvents earnings_slide_multi_fact1_thousandth As System.Windows.Forms.Label
    Friend WithEvents earnings_slide_multi_fact2_thousandth As System.Windows.Forms.Label
    Friend WithEvents earnings_multi_fact1_thousandth As System.Windows.Forms.Label
    Friend WithEvents earnings_multi_fact2_thousandth As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' These fields are typed Object, so any member used on them is resolved late, at run time. A
    ''' wrong member name or argument surfaces as a run-time exception, not as a compile error.
    ''' Because they are Public, code outside the form can assign them.
    ''' </summary>
    Public obj As Object
    ''' <summary>
    ''' Any member access through this field, or through obj, compiles only while Option Strict is
    ''' Off for this file. Turning it on makes each such late-bound call a compile error.
    ''' </summary>
    Public cals As Object
    '各種パスの格納先
    Protected apPath As String
End Class
