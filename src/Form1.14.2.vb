Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the cost-detail dialog for child slot 2. The digit at the end of each det_btn name is
    ''' the slot, and every stage button of one slot sends the same three values. The dialog gets no
    ''' stage value, so it cannot tell which stage button was pressed.
    ''' </summary>
    Private Sub chi_edu_high_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_val_det_btn2.Click
        ' The text is copied as it stands. An empty family number reaches the dialog as an empty
        ' field, because nothing here checks it first.
        Form6.family_no_text.Text = plan_sel_family_no.Text
        ' Like the family number, this is read at click time. The two boxes are copied
        ' independently, so the dialog gets whatever each one holds at that moment, even if only
        ' one of them was changed.
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' The integer turns into the text "2" by implicit conversion, which compiles only while
        ' Option Strict is off. A new button must send the slot number of its own name suffix.
        Form6.edu_type.Text = 2
        ' All three fields must be set before this call. ShowDialog blocks until the dialog
        ' closes, so values assigned afterwards would only appear the next time it opens. The
        ' returned DialogResult is not read, so this form does nothing differently however the
        ' dialog was closed.
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The mid_val button of slot 2 runs the same three assignments as the high_val handler above.
    ''' Handles ties this method to exactly one control, so each stage button in this pattern needs
    ''' its own handler.
    ''' </summary>
    Private Sub chi_edu_mid_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_val_det_btn2.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Between the slot 2 handlers, this literal is the only value that could vary, and here it
        ' does not. A mid_val click and a high_val click both leave edu_type holding "2".
        Form6.edu_type.Text = 2
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ele_val button of slot 2 gives the dialog the same family number, pattern number and "2"
    ''' as the other stage buttons of this slot.
    ''' </summary>
    Private Sub chi_edu_ele_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_val_det_btn2.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 2
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The kind_val button of slot 2 is the last slot 2 stage handler in this group. Its output
    ''' cannot be told apart from the three above it.
    ''' </summary>
    Private Sub chi_edu_kind_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_val_det_btn2.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 2
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Slot 3 buttons follow the same pattern and send 3 as edu_type, whatever stage they sit
    ''' beside.
    ''' </summary>
    Private Sub chi_edu_kind_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_val_det_btn3.Click
        ' No New appears before these lines, so the dialog object is reused. Text set on an
        ' earlier click stays in its fields until these assignments overwrite it, and only the
        ' three fields written here are refreshed.
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Example: a click on chi_edu_kind_val_det_btn3 sets edu_type.Text to "3". A click on
        ' chi_edu_high_val_det_btn3 sets the same "3", so the dialog sees the two clicks
        ' identically.
        Form6.edu_type.Text = 3
        ' ShowDialog is modal, so this form's buttons cannot be clicked again until the dialog
        ' closes. A second det_btn click therefore cannot change the three fields while the dialog
        ' is still showing them.
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ele_val button of slot 3 sends "3". Nothing derives the number from the button, so a
    ''' copy of this handler for another slot must change both the Handles target and the literal.
    ''' </summary>
    Private Sub chi_edu_ele_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_val_det_btn3.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 3
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The mid_val button of slot 3 reads the same two text boxes as every other handler here and
    ''' writes the literal 3.
    ''' </summary>
    Private Sub chi_edu_mid_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_val_det_btn3.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 3
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The high_val button of slot 3 produces the same three values as its neighbours in this slot.
    ''' </summary>
    Private Sub chi_edu_high_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_val_det_btn3.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 3
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The college_val button of slot 3 passes only the slot number. The dialog therefore gets no
    ''' signal that the college stage was chosen rather than any other.
    ''' </summary>
    Private Sub chi_edu_college_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_val_det_btn3.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 3
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Slot 4 buttons send 4; the family and pattern numbers come from the same two text boxes as
    ''' every other slot.
    ''' </summary>
    Private Sub chi_edu_college_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_val_det_btn4.Click
        ' The family number is taken when the button is clicked. If plan_sel_family_no changes
        ' between two clicks, each opening of the dialog shows the value current at its own click.
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Example: a click on chi_edu_college_val_det_btn4 leaves edu_type showing "4". The text
        ' comes from converting the integer literal during the assignment.
        Form6.edu_type.Text = 4
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The high_val button of slot 4 sends 4, matching the 4 suffix in its name.
    ''' </summary>
    Private Sub chi_edu_high_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_val_det_btn4.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 4
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The mid_val button of slot 4 sends the same values as the college_val handler above.
    ''' </summary>
    Private Sub chi_edu_mid_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_val_det_btn4.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 4
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ele_val button of slot 4 also sends 4.
    ''' </summary>
    Private Sub chi_edu_ele_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_val_det_btn4.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 4
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The kind_val button of slot 4 is the last of this slot's handlers. Like the others, it
    ''' changes nothing on this form and only fills the dialog's fields before showing it.
    ''' </summary>
    Private Sub chi_edu_kind_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_val_det_btn4.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 4
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Slot 5 buttons send 5.
    ''' </summary>
    Private Sub chi_edu_kind_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_val_det_btn5.Click
        ' Slot 5 uses the same source box for the family number as every other slot. Which child
        ' is meant is carried only by edu_type.
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Example: any of the five slot 5 buttons leaves edu_type.Text as "5".
        Form6.edu_type.Text = 5
        ' Because the call blocks, any code added after this line runs only once the dialog has
        ' closed.
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ele_val button of slot 5 sends 5.
    ''' </summary>
    Private Sub chi_edu_ele_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_val_det_btn5.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 5
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The mid_val button of slot 5 sends 5.
    ''' </summary>
    Private Sub chi_edu_mid_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_val_det_btn5.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 5
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The high_val button of slot 5 sends 5. The blank line before End Sub has no effect.
    ''' </summary>
    Private Sub chi_edu_high_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_val_det_btn5.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 5
        Form6.ShowDialog()

    End Sub

    ''' <summary>
    ''' The college_val button of slot 5 sends 5, matching the other slot 5 buttons.
    ''' </summary>
    Private Sub chi_edu_college_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_val_det_btn5.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 5
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Slot 6 buttons send 6.
    ''' </summary>
    Private Sub chi_edu_college_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_val_det_btn6.Click
        ' Slot 6 starts with its college_val button. The order of handlers in this file has no
        ' effect on which click reaches which method; only the Handles clause decides that.
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Example: a click on chi_edu_college_val_det_btn6 gives the dialog edu_type "6", along
        ' with the current family and pattern numbers.
        Form6.edu_type.Text = 6
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The high_val button of slot 6 sends 6.
    ''' </summary>
    Private Sub chi_edu_high_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_val_det_btn6.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 6
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The mid_val button of slot 6 sends 6.
    ''' </summary>
    Private Sub chi_edu_mid_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_val_det_btn6.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 6
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ele_val button of slot 6 sends 6.
    ''' </summary>
    Private Sub chi_edu_ele_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_val_det_btn6.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 6
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The kind_val button of slot 6 sends 6, the same as the other four slot 6 handlers.
    ''' </summary>
    Private Sub chi_edu_kind_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_val_det_btn6.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 6
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Slot 7 buttons send 7.
    ''' </summary>
    Private Sub chi_edu_kind_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_val_det_btn7.Click
        ' Slot 7's kind_val button follows the same three-field, then show, sequence. The order of
        ' the three assignments among themselves does not matter, as long as all come before
        ' ShowDialog.
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Example: any slot 7 button gives the dialog "7".
        Form6.edu_type.Text = 7
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ele_val button of slot 7 sends 7.
    ''' </summary>
    Private Sub chi_edu_ele_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_val_det_btn7.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 7
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The mid_val button of slot 7 sends 7.
    ''' </summary>
    Private Sub chi_edu_mid_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_val_det_btn7.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 7
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The high_val button of slot 7 sends 7.
    ''' </summary>
    Private Sub chi_edu_high_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_val_det_btn7.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 7
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The college_val button of slot 7 sends 7.
    ''' </summary>
    Private Sub chi_edu_college_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_val_det_btn7.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 7
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Slot 8 buttons send 8, the highest slot number given to the dialog here.
    ''' </summary>
    Private Sub chi_edu_college_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_val_det_btn8.Click
        ' Slot 8 reads the same two text boxes as the lower slots. The slot number is the only
        ' slot-specific input across all these handlers.
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Example: a click on chi_edu_college_val_det_btn8 sets edu_type.Text to "8".
        Form6.edu_type.Text = 8
        Form6.ShowDialog()

    End Sub

    ''' <summary>
    ''' The high_val button of slot 8 sends 8.
    ''' </summary>
    Private Sub chi_edu_high_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_val_det_btn8.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 8
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The mid_val button of slot 8 sends 8.
    ''' </summary>
    Private Sub chi_edu_mid_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_val_det_btn8.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 8
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The ele_val button of slot 8 sends 8.
    ''' </summary>
    Private Sub chi_edu_ele_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_val_det_btn8.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 8
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' The kind_val button of slot 8 sends 8, closing the set of dialog handlers in this file.
    ''' </summary>
    Private Sub chi_edu_kind_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_val_det_btn8.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 8
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves child slot 2 each time focus leaves one of its fields, whether or not the value
    ''' changed.
    ''' </summary>
    Private Sub chi_edu_kind_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_school_mno2.Leave
        ' Validation runs first so that bound controls push their text into the data row before
        ' the edit is ended. Without it the value just typed can be left out of the save.
        Me.Validate()
        ' EndEdit commits the pending edit of slot 2's current row to its DataTable. Until then
        ' the change is only proposed, and UpdateAll does not see it. The BindingSource number
        ' must match the field's suffix, or the typed value stays uncommitted.
        Me.Child_edu_tbl2BindingSource.EndEdit()
        ' UpdateAll takes the whole DataSet, so committed changes in any table are written in this
        ' call, not only slot 2's. When there are no changes it returns without touching the
        ' database. A database error is thrown out of this Leave handler, because nothing here
        ' catches it.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Leave fires each time focus moves off this field. Tabbing through several slot 2 fields
    ''' therefore runs the full save once per field left.
    ''' </summary>
    Private Sub chi_edu_ele_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_mno2.Leave
        ' Validate returns a Boolean that is not read here. EndEdit and UpdateAll still run when
        ' the control's Validating handler cancels.
        Me.Validate()
        ' EndEdit commits only the current item of the slot 2 source. Pending edits held by the
        ' other slots' BindingSources stay uncommitted and are not part of this save.
        Me.Child_edu_tbl2BindingSource.EndEdit()
        ' After a successful save the written rows no longer count as changed. Leaving this field
        ' again without typing sends nothing to the database.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This handler gives the mid_school field of slot 2 the same save path, through
    ''' Child_edu_tbl2BindingSource.
    ''' </summary>
    Private Sub chi_edu_mid_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_mno2.Leave
        Me.Validate()
        Me.Child_edu_tbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This handler gives the high_school field of slot 2 the same save path. Pairing it with
    ''' another slot's BindingSource would commit that slot's row instead of this one.
    ''' </summary>
    Private Sub chi_edu_high_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_mno2.Leave
        Me.Validate()
        Me.Child_edu_tbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The college field of slot 2 commits and saves like the school fields.
    ''' </summary>
    Private Sub chi_edu_college_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_mno2.Leave
        Me.Validate()
        Me.Child_edu_tbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The study and area fields share slot 2's save path with the stage fields, so they commit
    ''' through Child_edu_tbl2BindingSource too.
    ''' </summary>
    Private Sub chi_edu_study_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_study_mno2.Leave
        ' The order here is the same as in every Leave handler: validate, then commit, then save.
        ' Moving EndEdit after UpdateAll would leave the edit just made out of this save.
        Me.Validate()
        Me.Child_edu_tbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The area field of slot 2 is the last slot 2 field saved on Leave in this file.
    ''' </summary>
    Private Sub chi_edu_area_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_area_mno2.Leave
        Me.Validate()
        Me.Child_edu_tbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same validate, commit, save sequence for slot 3, committed through
    ''' Child_edu_tbl3BindingSource.
    ''' </summary>
    Private Sub chi_edu_kind_school_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_school_mno3.Leave
        ' Slot 3 begins its Leave handlers. Validate acts on the control that is losing focus, so
        ' it checks the kind_school field of slot 3 here.
        Me.Validate()
        ' This commits through the slot 3 source. The slot number in this BindingSource name must
        ' match the 3 in the field's name.
        Me.Child_edu_tbl3BindingSource.EndEdit()
        ' Because the whole DataSet is saved, leaving a slot 3 field also writes any edits already
        ' committed for other slots.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The ele_school field of slot 3 follows the same sequence.
    ''' </summary>
    Private Sub chi_edu_ele_school_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_mno3.Leave
        Me.Validate()
        Me.Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mid_school field of slot 3 commits through Child_edu_tbl3BindingSource.
    ''' </summary>
    Private Sub chi_edu_mid_school_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_mno3.Leave
        Me.Validate()
        Me.Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The high_school field of slot 3 commits through Child_edu_tbl3BindingSource.
    ''' </summary>
    Private Sub chi_edu_high_school_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_mno3.Leave
        Me.Validate()
        Me.Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The college field of slot 3 commits through Child_edu_tbl3BindingSource.
    ''' </summary>
    Private Sub chi_edu_college_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_mno3.Leave
        Me.Validate()
        Me.Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The study field of slot 3 commits through Child_edu_tbl3BindingSource.
    ''' </summary>
    Private Sub chi_edu_study_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_study_mno3.Leave
        Me.Validate()
        Me.Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The area field of slot 3 commits through Child_edu_tbl3BindingSource.
    ''' </summary>
    Private Sub chi_edu_area_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_area_mno3.Leave
        Me.Validate()
        Me.Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Slot 4 fields commit through Child_edu_tbl4BindingSource before the shared save.
    ''' </summary>
    Private Sub chi_edu_kind_school_mno4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_school_mno4.Leave
        ' Slot 4's kind_school field runs the same three steps. Any exception from the database
        ' ends the handler at the UpdateAll line.
        Me.Validate()
        ' Only slot 4's current row is committed here.
        Me.Child_edu_tbl4BindingSource.EndEdit()
        ' Rows committed earlier for any slot are written here too, because the whole MoneyDataSet
        ' is passed.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The ele_school field of slot 4 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_ele_school_mno4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_mno4.Leave
        Me.Validate()
        Me.Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mid_school field of slot 4 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_mid_school_mno4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_mno4.Leave
        Me.Validate()
        Me.Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The high_school field of slot 4 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_high_school_mno4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_mno4.Leave
        Me.Validate()
        Me.Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The college field of slot 4 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_college_mno4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_mno4.Leave
        Me.Validate()
        Me.Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The study field of slot 4 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_study_mno4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_study_mno4.Leave
        Me.Validate()
        Me.Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The area field of slot 4 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_area_mno4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_area_mno4.Leave
        Me.Validate()
        Me.Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub


    ''' <summary>
    ''' Slot 5 fields commit through Child_edu_tbl5BindingSource before the shared save.
    ''' </summary>
    Private Sub chi_edu_kind_school_mno5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_school_mno5.Leave
        ' Slot 5's kind_school field also saves each time focus leaves it, whether or not the text
        ' was changed.
        Me.Validate()
        ' This is the slot 5 BindingSource, which pairs with the 5 suffix on the field.
        Me.Child_edu_tbl5BindingSource.EndEdit()
        ' If nothing in the DataSet changed, this call sends nothing.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The ele_school field of slot 5 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_ele_school_mno5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_mno5.Leave
        Me.Validate()
        Me.Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mid_school field of slot 5 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_mid_school_mno5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_mno5.Leave
        Me.Validate()
        Me.Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The high_school field of slot 5 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_high_school_mno5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_mno5.Leave
        Me.Validate()
        Me.Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The college field of slot 5 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_college_mno5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_mno5.Leave
        Me.Validate()
        Me.Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The study field of slot 5 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_study_mno5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_study_mno5.Leave
        Me.Validate()
        Me.Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The area field of slot 5 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_area_mno5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_area_mno5.Leave
        Me.Validate()
        Me.Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Slot 6 fields commit through Child_edu_tbl6BindingSource before the shared save.
    ''' </summary>
    Private Sub chi_edu_kind_school_mno6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_school_mno6.Leave
        ' Slot 6's kind_school field uses the same validate, commit and save sequence.
        Me.Validate()
        ' This commits through the slot 6 BindingSource, matching the 6 suffix.
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' The ele_school field of slot 6 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_ele_school_mno6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_mno6.Leave
        Me.Validate()
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mid_school field of slot 6 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_mid_school_mno6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_mno6.Leave
        Me.Validate()
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The high_school field of slot 6 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_high_school_mno6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_mno6.Leave
        Me.Validate()
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The college field of slot 6 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_college_mno6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_mno6.Leave
        Me.Validate()
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The study field of slot 6 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_study_mno6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_study_mno6.Leave
        Me.Validate()
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The area field of slot 6 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_area_mno6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_area_mno6.Leave
        Me.Validate()
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Slot 7 fields commit through Child_edu_tbl7BindingSource before the shared save.
    ''' </summary>
    Private Sub chi_edu_kind_school_mno7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_school_mno7.Leave
        ' Slot 7's kind_school field uses the same sequence.
        Me.Validate()
        ' This commits through the slot 7 BindingSource, matching the 7 suffix.
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' The ele_school field of slot 7 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_ele_school_mno7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_mno7.Leave
        Me.Validate()
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mid_school field of slot 7 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_mid_school_mno7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_mno7.Leave
        Me.Validate()
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The high_school field of slot 7 saves on Leave.
    ''' </summary>
    Private Sub chi_edu_high_school_mno7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_mno7.Leave
        Me.Validate()
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The college field of slot 7 saves on Leave, through Child_edu_tbl7BindingSource.
    ''' </summary>
    Private Sub chi_edu_college_mno7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_mno7.Leave
        Me.Validate()
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
End Class
