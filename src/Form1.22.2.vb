Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause, not the method name, ties this handler to its text box, so the handler's
    ''' spelling can differ from the control's. Handles also needs that control declared WithEvents.
    ''' Validating is raised only when the control taking focus has CausesValidation set.
    ''' </summary>
    Private Sub subeme_chi_edu_high_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_high_school_val2.Validating
        ' Passing sender lets one shared check read whichever field is losing focus. Passing e
        ' lets it set Cancel, which keeps focus in the field until its text passes.
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Like every handler here, this one only forwards to NumCkTx. A new amount field needs its own
    ''' handler, or its name added to an existing Handles list, or it goes unchecked.
    ''' </summary>
    Private Sub subeme_chi_edu_college_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_college_school_val2.Validating
        ' If NumCkTx sets e.Cancel to True, the framework skips the Validated event for this box,
        ' and the focus change that started validation does not complete.
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The val3 row starts here, with one handler for each of kind, ele, mid, high and college, and
    ''' the same five-level shape repeats for val4 through val8 below.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_kind_school_val3.Validating
        ' Tabbing out of subeme_chi_edu_kind_school_val3 raises its Validating event, and this
        ' call receives that text box as sender, so NumCkTx reads the kind-level val3 text and no
        ' other field.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_ele_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_ele_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_mid_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_mid_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_high_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_high_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_college_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_college_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Because the control is declared WithEvents, Visual Basic moves this Handles subscription
    ''' whenever that field is assigned, so a box replaced at run time is still checked by this
    ''' handler.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_kind_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_ele_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_ele_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Handlers run in the order focus moves, not in declaration order: going from mid_school_val4
    ''' to high_school_val4 runs the mid handler, and this one runs only when high_school_val4
    ''' itself later loses focus.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_mid_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_high_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_high_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_college_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_college_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Whether a cancelled check holds focus also depends on the form's AutoValidate setting; with
    ''' the form default, a Cancel here keeps the caret in kind_school_val5.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_kind_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_ele_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_ele_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_mid_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_mid_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_high_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_high_school_val5.Validating
        ' No Try block surrounds the call, so an exception raised inside NumCkTx is not handled
        ' here and propagates out of the Validating event.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_college_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_college_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The name after Handles must match a WithEvents field exactly, so renaming a text box in the
    ''' designer without updating this clause stops the code from compiling.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_kind_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_ele_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_ele_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_mid_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_mid_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_high_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_high_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The call passes no level or row argument, so any difference in rules between
    ''' college_school_val6 and other fields can come only from what NumCkTx reads off sender.
    ''' </summary>
    Private Sub subeme_chi_edu_college_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_college_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Besides focus changes, a call to the form's ValidateChildren also raises this event, which
    ''' lets a save step check val7 fields the user never entered.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_kind_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_ele_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_ele_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_mid_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_mid_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_high_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_high_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_college_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_college_school_val7.Validating
        ' obj must refer to an instance before any of these fields can lose focus; if it is
        ' Nothing, this line throws NullReferenceException the first time validation runs.
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The val8 row follows the same five-level pattern, each handler bound by its Handles clause
    ''' to exactly one text box.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_kind_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_ele_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_ele_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_mid_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_mid_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_high_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_high_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subeme_chi_edu_college_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_chi_edu_college_school_val8.Validating
        ' When NumCkTx leaves e.Cancel False, the framework raises Validated for
        ' college_school_val8 and lets focus move on.
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The income fields go through the same check as the education cost fields, so any change to
    ''' NumCkTx affects both groups alike.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_kind_school_val1.Validating
        ' These income handlers cover val1 for kind, ele and mid only, and they forward in the
        ' same way, so the notes above on sender, Cancel and focus apply to them unchanged.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_ele_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_ele_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_mid_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_mid_school_val1.Validating
        ' Method names here mix the spellings school and shool; locate the check for a given field
        ' by the control name after Handles, not by the method name.
        obj.NumCkTx(sender, e)
    End Sub

End Class
