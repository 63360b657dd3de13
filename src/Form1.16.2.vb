' Each button click here opens Form8 as a modal dialog for one family record, and each leave of an
' input box writes pending edits back to the database. The 35 click handlers fill the same four
' fields on the default Form8 instance: the two key texts from this form, an edu_type equal to the
' button's numeric suffix, and a status_type of 2. Only that suffix changes what Form8 receives;
' the kind, ele, mid, high and college buttons that share a suffix send identical values. The
' leave handlers follow one fixed order: validate the focused control, end the edit on the binding
' source, then call TableAdapterManager.UpdateAll on MoneyDataSet.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Referring to Form8 by its type name uses the project's default instance, so the same form
    ''' object, and its old text values, carries over from one opening to the next. Every handler
    ''' therefore overwrites all four fields before showing it, so nothing is left over from a
    ''' previous click.
    ''' </summary>
    Private Sub subeme_chi_edu_college_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_val_det_btn2.Click
        ' The key values are copied as text, so an empty selection on this form reaches Form8 as
        ' an empty string; no check is made here before the dialog opens.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' The integer converts implicitly to the string "2". For example, a click on
        ' subeme_chi_edu_college_val_det_btn2 sends edu_type 2 and status_type 2, the same pair
        ' that the high, mid, ele and kind btn2 buttons send.
        Form8.edu_type.Text = 2
        ' The status_type is 2 in every handler in this file, so only edu_type tells Form8 which
        ' button set was used.
        Form8.status_type.Text = 2
        ' ShowDialog blocks this handler until Form8 is closed, and the user cannot work in Form1
        ' meanwhile. Any code added after this line would run only once the dialog has closed.
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_high_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_mid_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_ele_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_kind_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_kind_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' From the btn3 set onward, the only change is that edu_type takes the button's new
        ' suffix. Here a click on kind btn3 sends edu_type "3" with the same two keys and
        ' status_type "2".
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_ele_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_mid_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_high_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_college_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The btn4 handlers send edu_type 4. All five levels share the value, so a new level button
    ''' with suffix 4 needs this same body to behave alike.
    ''' </summary>
    Private Sub subeme_chi_edu_college_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_high_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_mid_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_ele_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_kind_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The btn5 group begins at the kind button, but the order of the handlers has no effect; each
    ''' one is wired only to its own button's Click event through its Handles clause.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_ele_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_mid_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_high_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_college_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' For the btn6 group, edu_type is 6. As with every group, Form8 gets no separate value for the
    ''' level named in the button.
    ''' </summary>
    Private Sub subeme_chi_edu_college_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_high_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_mid_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_ele_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_kind_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The btn7 handlers set edu_type to 7. Like the others, they read the keys at the moment of
    ''' the click, so a change in plan_sel_family_no after the dialog opens does not reach it.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_ele_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_mid_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_high_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_college_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The btn8 group is the highest suffix in this file; edu_type values run from 2 to 8 across
    ''' the 35 handlers.
    ''' </summary>
    Private Sub subeme_chi_edu_college_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_high_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_mid_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    Private Sub subeme_chi_edu_ele_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the last click handler: kind btn8 sends edu_type "8", status_type "2" and the two
    ''' current key texts.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The handler runs when focus leaves the text box, so each field is saved as soon as the user
    ''' moves on, with no separate save step.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_mno2.Leave
        ' Validate makes the control that is losing focus push its value into its data binding.
        ' Without it, the last typed value may not yet be in the current row.
        Me.Validate()
        ' EndEdit commits the pending edit on the current row of the table bound to
        ' Eme_chi_edu_tbl2_2BindingSource. A row still in edit would not show as changed and would
        ' be skipped by UpdateAll.
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        ' UpdateAll sends every changed row in every table of MoneyDataSet that the manager has
        ' adapters for, not only this table, so edits made elsewhere on the form are saved here
        ' too. A database error raises an exception that this handler does not catch.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_ele_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_mid_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_high_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_college_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The study, area and school fields with suffix 2 all end the edit on the tbl2_2 binding
    ''' source, because they appear to be bound to that same source.
    ''' </summary>
    Private Sub subeme_chi_edu_study_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_study_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This is the last handler for the suffix 2 group; its three steps match the others, and their
    ''' order is what gets the edit saved.
    ''' </summary>
    Private Sub subeme_chi_edu_area_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_area_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Controls with suffix 3 end the edit on Eme_chi_edu_tbl2_3BindingSource instead. A mno3 field
    ''' wired to the tbl2_2 source would leave its own row in edit, and UpdateAll would skip it.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The ele school mno3 field saves the same way as kind school mno3: it commits the tbl2_3 row,
    ''' then writes all of MoneyDataSet.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_school_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

End Class
