' Opens a shared detail dialog and saves data-bound edits for one form. The Click handlers all
' follow the same steps: copy the two identifiers shown on this form into Form8, set Form8's
' edu_type to the button's digit (2 to 8) and status_type to 1, then show Form8 modally. Only the
' digit changes what is sent. The school-level part of a button name (kind, ele, mid, high,
' college) does not. The Leave handlers commit the edit in the bound control and write the whole
' MoneyDataSet back to the database through TableAdapterManager.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For example, clicking this button with plan_sel_family_no showing "12" and sel_fami_pat_no
    ''' showing "3" sets Form8's family_no_text to "12", fami_pat_no_text to "3", edu_type to "2"
    ''' and status_type to "1". Form8 is referenced by its type name, which in Visual Basic means
    ''' the project's default instance. The same object is reused across clicks, so these four
    ''' fields are overwritten on each click before the dialog opens.
    ''' </summary>
    Private Sub maineme_chi_edu_college_val_det_btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_val_det_btn2.Click

        ' The text is copied exactly as shown. An empty or non-numeric value is passed on without
        ' any check here.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        ' A Text property is a String, so assigning the integer 2 depends on Visual Basic's
        ' implicit conversion and stores the string "2".
        Form8.edu_type.Text = 2
        ' status_type is 1 in every handler in this file. Only edu_type tells the buttons apart.
        Form8.status_type.Text = 1

        ' ShowDialog is modal, so this handler waits here until Form8 is closed. The assignments
        ' above must come before this call to be in Form8's controls while the dialog is open.
        ' Anything set after it would only take effect once the dialog has closed.
        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' This sends exactly the same four values as the college button with the same digit. The level
    ''' in the name does not change what Form8 receives.
    ''' </summary>
    Private Sub maineme_chi_edu_high_val_det_btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_val_det_btn2.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 2
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Same as the other digit-2 buttons: the identifiers are copied, edu_type is set to "2" and
    ''' status_type to "1".
    ''' </summary>
    Private Sub maineme_chi_edu_mid_val_det_btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_val_det_btn2.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 2
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Digit-2 button for the ele row. It behaves the same as the other four level rows.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_val_det_btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_val_det_btn2.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 2
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' This is the last of the five digit-2 buttons. Each of them passes identical values to Form8.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_val_det_btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_val_det_btn2.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 2
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' This starts the digit-3 buttons. With identifiers "12" and "3" on this form, Form8 receives
    ''' "12", "3", edu_type "3" and status_type "1".
    ''' </summary>
    Private Sub maineme_chi_edu_kind_val_det_btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_val_det_btn3.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        ' Changing this digit is the only thing that separates one button group from another. To
        ' add a new group, copy a handler and change only this value.
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Digit-3 button for the ele row. It matches the kind handler above except for which control
    ''' it handles.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_val_det_btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_val_det_btn3.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 3
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' Digit-3 button for the mid row. The identifiers are read when the button is clicked, so they
    ''' reflect whatever this form shows at that moment.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_val_det_btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_val_det_btn3.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 3
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Digit-3 button for the high row. Form8 is not reset between clicks, but all four fields it
    ''' reads are set again here.
    ''' </summary>
    Private Sub maineme_chi_edu_high_val_det_btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_val_det_btn3.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 3
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Last digit-3 button. From here on the groups run college first, then high, mid, ele and
    ''' kind.
    ''' </summary>
    Private Sub maineme_chi_edu_college_val_det_btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_val_det_btn3.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 3
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' The digit-4 buttons pass edu_type "4". Apart from that, they are identical to the earlier
    ''' groups.
    ''' </summary>
    Private Sub maineme_chi_edu_college_val_det_btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_val_det_btn4.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 4
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Digit-4 button for the high row.
    ''' </summary>
    Private Sub maineme_chi_edu_high_val_det_btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_val_det_btn4.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 4
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' Digit-4 button for the mid row.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_val_det_btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_val_det_btn4.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 4
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Digit-4 button for the ele row.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_val_det_btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_val_det_btn4.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 4
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' Digit-4 button for the kind row. It is the last handler in this group.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_val_det_btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_val_det_btn4.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 4
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    ''' <summary>
    ''' The digit-5 buttons pass edu_type "5" with status_type "1".
    ''' </summary>
    Private Sub maineme_chi_edu_kind_val_det_btn5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_val_det_btn5.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        ' If Form8 compares edu_type as text, this must stay a single digit. The value is
        ' converted implicitly to "5".
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_ele_val_det_btn5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_val_det_btn5.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 5
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_mid_val_det_btn5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_val_det_btn5.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 5
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_high_val_det_btn5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_val_det_btn5.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 5
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_college_val_det_btn5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_val_det_btn5.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 5
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' The digit-6 buttons pass edu_type "6". As in every other group, all five level variants send
    ''' the same values.
    ''' </summary>
    Private Sub maineme_chi_edu_college_val_det_btn6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_val_det_btn6.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 6
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    Private Sub maineme_chi_edu_high_val_det_btn6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_val_det_btn6.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 6
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    Private Sub maineme_chi_edu_mid_val_det_btn6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_val_det_btn6.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 6
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_ele_val_det_btn6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_val_det_btn6.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 6
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_kind_val_det_btn6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_val_det_btn6.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 6
        Form8.status_type.Text = 1

        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The digit-7 buttons pass edu_type "7".
    ''' </summary>
    Private Sub maineme_chi_edu_kind_val_det_btn7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_val_det_btn7.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 7
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_ele_val_det_btn7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_val_det_btn7.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 7
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_mid_val_det_btn7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_val_det_btn7.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 7
        Form8.status_type.Text = 1

        Form8.ShowDialog()


    End Sub

    Private Sub maineme_chi_edu_high_val_det_btn7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_val_det_btn7.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 7
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    Private Sub maineme_chi_edu_college_val_det_btn7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_val_det_btn7.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 7
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' The digit-8 buttons pass edu_type "8". This is the highest digit used in this file.
    ''' </summary>
    Private Sub maineme_chi_edu_college_val_det_btn8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_val_det_btn8.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 8
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    Private Sub maineme_chi_edu_high_val_det_btn8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_val_det_btn8.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 8
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    Private Sub maineme_chi_edu_mid_val_det_btn8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_val_det_btn8.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 8
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    Private Sub maineme_chi_edu_ele_val_det_btn8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_val_det_btn8.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 8
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' Last Click handler. It is the same as the other digit-8 buttons.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_val_det_btn8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_val_det_btn8.Click

        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text

        Form8.edu_type.Text = 8
        Form8.status_type.Text = 1

        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' Saves changes when focus leaves this control. Leave fires on the move to another control, so
    ''' each edit is saved as soon as the user moves on, without a separate save button. If
    ''' UpdateAll throws a database error, it is not caught here and it escapes from the event
    ''' handler.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_mno2.Leave

        ' Validate runs validation for the control losing focus. This pushes its pending value
        ' into the bound data source before the edit is committed.
        Me.Validate()
        ' EndEdit commits the current row edit in Eme_chi_edu_tbl1_2BindingSource. If this step
        ' were skipped, the change could still be uncommitted and UpdateAll would not see it as
        ' modified, so it would not be saved.
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        ' UpdateAll sends every pending insert, update and delete in MoneyDataSet through its
        ' table adapters, covering all tables and not just this one. The call runs synchronously,
        ' so the focus change waits for the database round trip.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)


    End Sub

    ''' <summary>
    ''' Same save sequence for the ele control. It is bound to Eme_chi_edu_tbl1_2BindingSource, like
    ''' all the mno2 controls.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_school_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_mno2.Leave

        Me.Validate()
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' The mid control saves through the same binding source and the same order of steps: Validate,
    ''' then EndEdit, then UpdateAll.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_mno2.Leave

        Me.Validate()
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' Same save sequence for the high control.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_mno2.Leave

        Me.Validate()
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)


    End Sub

    ''' <summary>
    ''' Same save sequence for the college control. Because the order is the same everywhere, a save
    ''' made from any control writes pending edits from other controls too.
    ''' </summary>
    Private Sub maineme_chi_edu_college_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_mno2.Leave

        Me.Validate()
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' The study control uses the same mno2 binding source and the same save sequence.
    ''' </summary>
    Private Sub maineme_chi_edu_study_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_study_mno2.Leave

        Me.Validate()
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' The area control is the last mno2 handler. It commits through
    ''' Eme_chi_edu_tbl1_2BindingSource and then saves the whole dataset.
    ''' </summary>
    Private Sub maineme_chi_edu_area_mno2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_area_mno2.Leave

        Me.Validate()
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' The mno3 controls commit through Eme_chi_edu_tbl1_3BindingSource instead. Ending the edit on
    ''' the tbl1_2 source here would leave this control's change uncommitted.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_mno3.Leave

        Me.Validate()
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' This uses the same mno3 binding source and the same Validate, EndEdit, UpdateAll order as
    ''' the kind control above.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_mno3.Leave

        Me.Validate()
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

End Class
