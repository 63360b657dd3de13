Imports System.Data.SqlServerCe
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler is bound by its Handles clause, not by its name, so the "shool" spelling in the
    ''' method name has no effect. Renaming a control means changing the Handles clause; the method
    ''' name can stay.
    ''' </summary>
    Private Sub maineme_chi_edu_high_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_high_school_val3.Validating
        ' sender is the box that is losing focus, which is what lets one shared helper serve every
        ' box. e is passed on so the helper can set e.Cancel. When it is True, Windows Forms keeps
        ' focus in that box and its Validated event does not fire.
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val3 college handler differs from the high one above only in its Handles clause. That
    ''' clause must name a control the designer declared WithEvents, or the project does not
    ''' compile.
    ''' </summary>
    Private Sub maineme_chi_edu_college_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_college_school_val3.Validating
        ' Nothing runs after the call, so whatever the helper leaves in e.Cancel is what Windows
        ' Forms acts on. This handler neither reads nor overrides it.
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' From here the boxes come in groups of five per number suffix: kind, ele, mid, high and
    ''' college. Every box in a group needs its own handler that delegates the same way. A box left
    ''' without one is never checked.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_kind_school_val4.Validating
        ' This handler covers the kind box of the val4 group. Every handler below has the same
        ' call shape, so sender is the only thing that tells the helper which box raised the
        ' event. Passing a fixed control instead would point the helper at the wrong box.
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_ele_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_ele_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_mid_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_mid_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_high_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_high_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_college_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_college_school_val4.Validating
        ' Validating is raised on this box when focus moves to a control whose CausesValidation is
        ' True, or when the form calls ValidateChildren. Moving focus to a control with
        ' CausesValidation set to False leaves the box unchecked.
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val5 group starts here. When copying a handler for a new box, changing only the method
    ''' name leaves the Handles clause on the old box. That old box then runs the helper twice per
    ''' validation, and the new box never runs it.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_kind_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_ele_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_ele_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_mid_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_mid_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_high_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_high_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_college_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_college_school_val5.Validating
        ' Whether a True e.Cancel keeps focus here depends on the form's AutoValidate setting.
        ' With the default, EnablePreventFocusChange, focus stays; with EnableAllowFocusChange,
        ' focus moves even though the helper cancelled.
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val6 group starts here. The order of handlers in the file has no effect on when they
    ''' run, because each fires only for the box named in its own Handles clause.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_kind_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_ele_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_ele_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_mid_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_mid_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_high_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_high_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_college_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_college_school_val6.Validating
        ' The e parameter must stay typed as CancelEventArgs. It is the only channel through which
        ' the helper's decision reaches Windows Forms, so dropping it would leave the helper
        ' unable to hold focus.
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_kind_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_kind_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_ele_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_ele_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_mid_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_mid_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_high_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_high_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_college_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_college_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_kind_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_kind_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_ele_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_ele_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_mid_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_mid_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_high_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_high_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' This is the last maineme handler. The subeme handlers that follow share the helper but are
    ''' bound to a separate set of boxes, so each subeme box needs its own handler too.
    ''' </summary>
    Private Sub maineme_chi_edu_college_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_college_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The subeme boxes go through the same helper as the maineme boxes, so both sets follow one
    ''' rule. A change to the check belongs in the helper, not here.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_kind_school_val1.Validating
        ' Unlike the others, this method name spells school correctly. Because the names are
        ' inconsistent, find a box's handler by searching for its Handles clause rather than by
        ' the method name.
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The subeme groups keep the maineme order within each number suffix: kind, ele, mid, high,
    ''' then college.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_ele_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub subeme_chi_edu_mid_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_mid_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub subeme_chi_edu_high_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_high_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub subeme_chi_edu_college_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_college_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The subeme val2 group starts here. Since sender arrives as Object, the handler passes it on
    ''' uncast and leaves any handling of its type to the helper.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_kind_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub subeme_chi_edu_ele_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_ele_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub subeme_chi_edu_mid_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_mid_school_val2.Validating
        ' Validating runs on the UI thread before focus leaves the box. Like every handler above,
        ' this last one returns only when the helper does, so the helper's work delays the focus
        ' change.
        obj.NumCkTx(sender, e)
    End Sub

End Class
