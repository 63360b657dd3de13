Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler is tied to its text box by the Handles clause, not by its method name, so the
    ''' two need not match. Renaming a control means editing the Handles clause. Validating fires
    ''' while focus is leaving the field, and not at all if the control taking focus has
    ''' CausesValidation set to False.
    ''' </summary>
    Private Sub maininc_chi_edu_high_shool_val1_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_high_school_val1.Validating
        ' The CancelEventArgs is passed through so the helper can set e.Cancel. When it is set,
        ' focus stays in this field until the value passes. sender is the text box that raised the
        ' event, which lets one helper serve every field.
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Same forwarding as above; only the bound control differs. Field names combine a school stage
    ''' with a child number.
    ''' </summary>
    Private Sub maininc_chi_edu_college_shool_val1_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_college_school_val1.Validating
        ' Only the Handles clause links this method to maininc_chi_edu_college_school_val1. The
        ' method name spells "shool" and the control name spells "school", so a text search for
        ' the control has to use the "school" spelling.
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The second child's stages start here, in the order kind, ele, mid, high, college, and each
    ''' later child repeats it. A stage field added without its own handler here gets no check from
    ''' this file.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_shool_val2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_kind_school_val2.Validating
        ' Handles only accepts a control that is a WithEvents field of Form1. Form1 is partial, so
        ' that field can be declared in another file of the class and this binding still holds.
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The numeric suffix is the child number. This handler covers child 2's ele stage, and every
    ''' handler for child N ends in valN, for example val5 for child 5.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_shool_val2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_ele_school_val2.Validating
        ' Whether focus can really leave also depends on the form's AutoValidate setting. Under
        ' EnableAllowFocusChange, focus moves on even when the helper sets e.Cancel; the event
        ' still fires either way.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_mid_shool_val2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_mid_school_val2.Validating
        ' Tab order decides when this runs, not the order of this file. It fires when focus leaves
        ' child 2's mid field, for instance when the user tabs toward child 2's high field.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_high_shool_val2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_high_school_val2.Validating
        ' Changing the Text property from code does not raise Validating. Values that code fills
        ' in skip this call unless focus later passes through the field, or the form calls
        ' Validate or ValidateChildren.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_college_shool_val2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_college_school_val2.Validating
        ' CancelEventArgs is a class, so e refers to the same object the framework reads
        ' afterwards. A Cancel value set inside the helper is therefore seen here without any
        ' return value.
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 3 begins, with the same kind, ele, mid, high, college order as child 2.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_shool_val3_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_kind_school_val3.Validating
        ' The call does not depend on which field raised the event, because sender carries that. A
        ' handler for a new field can copy this line unchanged; only its Handles target must
        ' change.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_ele_shool_val3_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_ele_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_mid_shool_val3_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_mid_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_high_shool_val3_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_high_school_val3.Validating
        ' With AutoValidate left at its default of EnablePreventFocusChange, a cancelled check
        ' here keeps the user inside child 3's high field. Clicks on other fields that have
        ' CausesValidation True cannot take focus away.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_college_shool_val3_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_college_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 4 begins. Its five handlers mirror child 3's, differing only in the val4 suffix on the
    ''' method name and on the Handles target.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_shool_val4_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_kind_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_ele_shool_val4_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_ele_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_mid_shool_val4_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_mid_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_high_shool_val4_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_high_school_val4.Validating
        ' Deleting this method removes the check for child 4's high field without any compile
        ' error. No other code refers to the handler by name.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_college_shool_val4_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_college_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 5 begins, in the same stage order.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_shool_val5_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_kind_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_ele_shool_val5_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_ele_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_mid_shool_val5_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_mid_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_high_shool_val5_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_high_school_val5.Validating
        ' When the helper cancels, focus stays in child 5's high field, so the Validated event for
        ' that field does not follow until a later attempt passes.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_college_shool_val5_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_college_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 6 begins, in the same stage order.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_shool_val6_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_kind_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_ele_shool_val6_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_ele_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_mid_shool_val6_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_mid_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_high_shool_val6_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_high_school_val6.Validating
        ' A button whose CausesValidation is False can be clicked while this field holds a failing
        ' value. That button's handler then reads the field without this check having passed.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_college_shool_val6_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_college_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 7 begins, in the same stage order.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_shool_val7_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_kind_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_ele_shool_val7_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_ele_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_mid_shool_val7_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_mid_school_val7.Validating
        ' The method and the control differ only in "shool" versus "school". A rename tool that
        ' matches the full identifier changes one of them and leaves the other as it was.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_high_shool_val7_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_high_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_college_shool_val7_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_college_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 8 begins, with the same forwarding as the earlier children.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_shool_val8_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_kind_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_ele_shool_val8_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_ele_school_val8.Validating
        ' Suffix 8 and stage ele identify child 8's elementary field, following the
        ' stage-and-child naming pattern.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub maininc_chi_edu_mid_shool_val8_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_mid_school_val8.Validating
        ' This handler runs when focus leaves child 8's mid field, and it is the last handler
        ' declared in this file.
        obj.NumCkTx(sender, e)
    End Sub

End Class
