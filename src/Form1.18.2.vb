' Click handlers open Form8 as a modal dialog after copying into it the selected family number,
' the value of sel_fami_pat_no, an edu_type code and a fixed status_type of 4. Leave handlers
' commit the current row of one of two binding sources, then save every pending change in
' MoneyDataSet through TableAdapterManager. The click handlers keep no state of their own: all
' data passes through Form8's default instance, whose four text boxes are overwritten on each
' click before ShowDialog blocks. Only the digit at the end of a button name changes what is sent;
' the level part of the name never does. The Leave handlers always run Validate, then EndEdit,
' then UpdateAll, so a value typed into a control reaches the database when focus moves away.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A handler whose name ends in N sends edu_type N, for N from 2 to 8, and always sends
    ''' status_type 4; this button sends edu_type "2". Form8 is used through its default instance,
    ''' so the same form object is reused between clicks. All four fields are therefore rewritten on
    ''' every click and are not left over from the previous opening.
    ''' </summary>
    Private Sub subinc_chi_edu_college_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_val_det_btn2.Click
        ' The text is copied exactly as shown, empty or not; nothing checks that a family is
        ' selected before the dialog opens.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' The integer 2 becomes the string "2" by implicit conversion, which compiles only with
        ' Option Strict off.
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 4
        ' ShowDialog blocks until Form8 closes, which is why every field is filled first; an
        ' assignment placed after this call would reach the form only after the dialog is gone.
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same values as the college btn2 handler, edu_type "2" and status_type "4"; the level in the
    ''' name never reaches Form8.
    ''' </summary>
    Private Sub subinc_chi_edu_high_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_mid_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_ele_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Last of the five btn2 handlers; they share no helper, so a change to what one level sends
    ''' must be repeated in each of them.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The btn3 handlers differ from btn2 only in sending edu_type "3". For example, after this
    ''' click Form8 holds plan_sel_family_no.Text, sel_fami_pat_no.Text, "3" and "4".
    ''' </summary>
    Private Sub subinc_chi_edu_kind_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Identical to the kindergarten btn3 handler above; edu_type "3".
    ''' </summary>
    Private Sub subinc_chi_edu_ele_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_mid_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_high_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' College btn3 sends the same "3" as the other levels with this suffix.
    ''' </summary>
    Private Sub subinc_chi_edu_college_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The btn4 handlers send edu_type "4". Because status_type is also "4" in every handler, both
    ''' codes Form8 receives are equal for this group only.
    ''' </summary>
    Private Sub subinc_chi_edu_college_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    Private Sub subinc_chi_edu_high_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same btn4 values; any statements added between the assignments and ShowDialog run before the
    ''' dialog appears.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_ele_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 4
        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Kindergarten btn4, still edu_type "4".
    ''' </summary>
    Private Sub subinc_chi_edu_kind_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' The btn5 handlers send edu_type "5"; the other three fields are set the same way as in every
    ''' group.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_ele_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub


    Private Sub subinc_chi_edu_mid_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_high_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' College btn5, edu_type "5".
    ''' </summary>
    Private Sub subinc_chi_edu_college_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub


    ''' <summary>
    ''' The btn6 handlers send edu_type "6".
    ''' </summary>
    Private Sub subinc_chi_edu_college_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_high_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_mid_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_ele_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Kindergarten btn6, edu_type "6".
    ''' </summary>
    Private Sub subinc_chi_edu_kind_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The btn7 handlers send edu_type "7".
    ''' </summary>
    Private Sub subinc_chi_edu_kind_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_ele_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    Private Sub subinc_chi_edu_mid_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_high_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' College btn7, edu_type "7".
    ''' </summary>
    Private Sub subinc_chi_edu_college_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 4
        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' The btn8 handlers send edu_type "8", the largest code any handler here sends.
    ''' </summary>
    Private Sub subinc_chi_edu_college_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_val_det_btn8.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_high_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_mid_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    Private Sub subinc_chi_edu_ele_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 4
        Form8.ShowDialog()


    End Sub


    ''' <summary>
    ''' Kindergarten btn8, edu_type "8", status_type "4".
    ''' </summary>
    Private Sub subinc_chi_edu_kind_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub


    ''' <summary>
    ''' A write is attempted each time focus leaves this control, even when nothing was typed. In
    ''' that case MoneyDataSet has no changed rows, so UpdateAll has nothing to send.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_mno2.Leave
        ' Validate runs validation for the control that had focus, and that step pushes the
        ' control's text into its bound column. Without it, the new value could remain only in the
        ' control. Its Boolean result is not read, so the next two steps run whatever it returns.
        Me.Validate()
        ' EndEdit commits the pending edit of the current row. A row still in edit mode is not yet
        ' marked changed, so UpdateAll would skip it.
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        ' UpdateAll sends inserts, updates and deletes for every table in MoneyDataSet, not only
        ' the table behind this binding source. Nothing here catches errors, so a database error
        ' surfaces as an exception from this Leave handler.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same three-step save, also committing through the tbl4_2 binding source.
    ''' </summary>
    Private Sub subinc_chi_edu_ele_school_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_mid_school_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The order matters here as above: EndEdit before UpdateAll, or the edited row is not saved.
    ''' </summary>
    Private Sub subinc_chi_edu_high_school_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_college_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This control also commits through Eme_chi_edu_tbl4_2BindingSource, like the other mno2
    ''' controls.
    ''' </summary>
    Private Sub subinc_chi_edu_study_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_study_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Last mno2 handler; the save covers the whole dataset, so pending edits from other tables are
    ''' written now too.
    ''' </summary>
    Private Sub subinc_chi_edu_area_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_area_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' The mno3 controls commit through Eme_chi_edu_tbl4_3BindingSource instead. A control must end
    ''' the edit on the source it is bound to, or its pending change stays uncommitted.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same tbl4_3 commit and full-dataset save as the handler above.
    ''' </summary>
    Private Sub subinc_chi_edu_ele_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

End Class
