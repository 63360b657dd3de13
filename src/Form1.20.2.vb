' Routes the Validating event of each of a grid of entry fields on this form to one shared
' routine, obj.NumCkTx. The fields fall into two families, chi_edu and maineme_chi_edu, each split
' by level (kind, ele, mid, high, college) and by a numbered val suffix. Every handler passes its
' sender and CancelEventArgs through unchanged, so whether leaving a field is blocked is decided
' inside NumCkTx. The handlers keep no state of their own, but obj must already be assigned before
' any of these fields loses focus, or the call throws.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause, not the method name, binds this handler to its control, so the "shool"
    ''' spelling in the method name has no effect. Validating is raised as focus leaves the control
    ''' for one whose CausesValidation is True.
    ''' </summary>
    Private Sub chi_edu_high_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_high_school_val4.Validating
        ' Passing sender lets one routine serve every field, since the control under check is
        ' known only through this argument. If NumCkTx sets e.Cancel to True, WinForms keeps focus
        ' in the field and skips its Validated event.
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_college_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_college_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val5 set starts here and covers all five levels, kind through college. The val4 set
    ''' above has only its high and college fields handled in this part of the class.
    ''' </summary>
    Private Sub chi_edu_kind_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_kind_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_ele_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_ele_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_mid_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_mid_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' Each handler has exactly one Handles target. A new field can be covered by adding it to an
    ''' existing Handles list with a comma rather than writing another identical method.
    ''' </summary>
    Private Sub chi_edu_high_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_high_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_college_shool_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_college_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val6 set repeats the same five levels with the same call. A field left out of every
    ''' Handles clause is never checked at all.
    ''' </summary>
    Private Sub chi_edu_kind_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_kind_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_ele_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_ele_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_mid_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_mid_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_high_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_high_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_college_shool_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_college_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val7 set follows the same pattern. Renaming a control in the designer means renaming it
    ''' in its Handles clause too, or the project will not compile.
    ''' </summary>
    Private Sub chi_edu_kind_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_kind_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_ele_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_ele_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_mid_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_mid_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_high_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_high_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_college_shool_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_college_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val8 set is the last chi_edu group shown.
    ''' </summary>
    Private Sub chi_edu_kind_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_kind_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_ele_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_ele_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_mid_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_mid_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_high_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_high_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The college field of val8 is handled like every other field, with no level-specific rule
    ''' applied here.
    ''' </summary>
    Private Sub chi_edu_college_shool_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_college_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The maineme_chi_edu family starts at val1 and is checked by the same routine as chi_edu.
    ''' Both families therefore always follow the same rule, and changing NumCkTx changes both at
    ''' once.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_kind_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_ele_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_ele_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_mid_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_mid_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_high_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_high_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_college_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_college_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val2 set covers all five levels, kind through college.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_kind_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_ele_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_ele_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_mid_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_mid_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_high_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_high_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_college_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_college_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub
    ''' <summary>
    ''' The val3 set has only its kind, ele and mid fields handled here.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_kind_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_ele_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_ele_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub maineme_chi_edu_mid_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_chi_edu_mid_school_val3.Validating
        ' This is the last handler in the file.
        obj.NumCkTx(sender, e)
    End Sub

End Class
