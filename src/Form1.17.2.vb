Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every button ending in 2 sends the same four values, whatever stage its name carries. The
    ''' dialog gets the family, the plan, edu_type and status_type, but no stage.
    ''' </summary>
    Private Sub maininc_chi_edu_college_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_val_det_btn2.Click
        ' Form8 is used through its default instance, so these texts keep their values between
        ' openings until overwritten. All four must be set before ShowDialog: it blocks until the
        ' dialog closes, so anything set after it would only apply once the dialog is gone.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        ' Both texts are copied as they stand, with no check here that a family or plan is
        ' selected, so Form8 receives whatever the two source controls show at the moment of the
        ' click.
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' edu_type always equals the button's trailing number (2 through 8). The Integer is
        ' implicitly converted to text, so 2 becomes "2".
        Form8.edu_type.Text = 2
        ' status_type is 3 on every button in this file.
        Form8.status_type.Text = 3
        ' The DialogResult that ShowDialog returns is not read, and nothing follows it, so opening
        ' the dialog is this handler's only effect. A form shown with ShowDialog is hidden rather
        ' than disposed when it closes, so the next click reopens this same Form8 instance.
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' The Handles clause is the only link between the button and this handler, and sender and e
    ''' are never read. If the button is renamed in the designer, this clause has to be renamed with
    ''' it or the click stops reaching the code.
    ''' </summary>
    Private Sub maininc_chi_edu_high_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Worked case: if plan_sel_family_no shows 12 and sel_fami_pat_no shows 4, this click
        ' opens Form8 with family 12, plan 4, edu_type "2" and status_type "3". That is the same
        ' result the college button in this group produces.
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 3
        ' Form8 is modal while it is open, so Form1 takes no input until it closes, and the two
        ' copied numbers cannot change under the open dialog.
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_mid_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_val_det_btn2.Click
        ' Each handler sets all four texts itself rather than relying on values left over from an
        ' earlier opening. This gives Form8 a full, current set whichever button opened it last.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Across the 35 handlers in this file (seven groups of five), edu_type is the only value
        ' that varies. Changing any shared value means editing every one of them.
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_ele_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_val_det_btn2.Click
        ' The plan number is read again on every click, so choosing another plan on Form1 between
        ' two clicks sends the new one.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the last of the five btn2 handlers. All five end in the same Form8 state.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_val_det_btn2.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 2
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Buttons ending in 3 send edu_type 3. Each later group does the same with its own number, up
    ''' to 8.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Worked case: a click on a btn2 button leaves edu_type as "2", and clicking this button
        ' afterwards replaces it with "3" before the dialog shows. The stale value is never seen.
        Form8.edu_type.Text = 3
        ' This repeats the value the btn2 group sets, so status_type never changes between
        ' openings from this file.
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_ele_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 3
        ' The order of the groups and of the stages within them has no effect, because each
        ' handler runs on its own and shares no state except Form8's four texts.
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_mid_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_high_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_college_val_det_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_val_det_btn3.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' The college button in the btn3 group differs from the college button in btn2 only in
        ' this number.
        Form8.edu_type.Text = 3
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_college_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Group 4 starts here, and its five handlers each send "4".
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_high_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_mid_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_ele_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_kind_val_det_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_val_det_btn4.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 4
        Form8.status_type.Text = 3
        ' Every handler ends with ShowDialog, so a click always blocks Form1 until Form8 is
        ' closed.
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_kind_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Group 5 sends "5", and Form8 has to tell the groups apart by this value alone.
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_ele_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_mid_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_high_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_college_val_det_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_val_det_btn5.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 5
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_college_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Group 6 sends "6"; the family, plan and status lines are identical to those in every
        ' other group.
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_high_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_mid_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_ele_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_kind_val_det_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_val_det_btn6.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 6
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_kind_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Group 7 sends "7".
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_ele_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_mid_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_high_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_college_val_det_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_val_det_btn7.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 7
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_college_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' Group 8 sends "8", the highest value. No button in this file sends an edu_type below 2
        ' or above 8.
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_high_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_mid_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_ele_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_kind_val_det_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_val_det_btn8.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 8
        Form8.status_type.Text = 3
        ' This is the last dialog-opening handler; the Leave handlers that save the note fields
        ' follow.
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saves when focus leaves a note field, and the order of steps matters. Validate pushes the
    ''' control's text into the bound row. EndEdit commits the row into the DataTable. Only then
    ''' does UpdateAll see it as a change; skipping either step leaves the edit unsent.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_mno2.Leave
        ' Validate raises Validating and Validated for the control losing focus. That is the point
        ' where its data binding writes the typed text into the current row of the bound table.
        Me.Validate()
        ' EndEdit commits only the current row of this binding source, so edits in a row that is
        ' not current are not committed here.
        Me.Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        ' UpdateAll writes every pending change in MoneyDataSet, not only rows from this binding
        ' source. Rows committed elsewhere go out with this call too. A database error raised here
        ' propagates out of the Leave handler.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same save sequence as the kind_school_mno2 field. All seven mno2 fields commit through the
    ''' tbl3_2 binding source.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_mno2.Leave
        ' Leave is raised when focus moves to any other control, including one of the val_det
        ' buttons. Typing here and then pressing such a button saves the note before that button's
        ' Click opens Form8.
        Me.Validate()
        Me.Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        ' Leaving a field whose text was not edited still calls UpdateAll. When MoneyDataSet holds
        ' no changed rows, it has nothing to send.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_mid_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_mno2.Leave
        ' Tabbing through the seven mno2 fields without editing calls Validate, EndEdit and
        ' UpdateAll seven times. Only calls that follow an actual change have anything to write.
        Me.Validate()
        Me.Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_high_school_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_mno2.Leave
        Me.Validate()
        ' The source is the same tbl3_2 binding source as in the other mno2 handlers, so a pending
        ' edit from any field bound to it is committed here too.
        Me.Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_college_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_mno2.Leave
        Me.Validate()
        ' If UpdateAll raises an error, the committed row keeps its changed state in MoneyDataSet,
        ' and any later UpdateAll call tries to send it again.
        Me.Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_study_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_study_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        ' The study field follows the same three steps in the same order, so its edits reach the
        ' database on focus loss with no separate Save command.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_area_mno2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_area_mno2.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        ' This is the last mno2 handler; the area field saves through tbl3_2 like the other six.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mno3 fields commit through the tbl3_3 binding source instead. An edit still open on
    ''' tbl3_2's current row stays pending until that source's own EndEdit runs.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_kind_school_mno3.Leave
        ' Validation happens here just as for the mno2 fields; only the binding source committed
        ' next differs.
        Me.Validate()
        ' Worked case: if a row in tbl3_2 is still being edited, this EndEdit leaves it open. The
        ' following UpdateAll then sends the tbl3_3 row but not that tbl3_2 change.
        Me.Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        ' Each mno2 field saves on its own Leave, so an edit there has already gone through
        ' UpdateAll before focus reaches this field. This call then carries the tbl3_3 change plus
        ' any rows still pending.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_ele_school_mno3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_mno3.Leave
        ' The second mno3 field repeats the same sequence, and both mno3 handlers share the tbl3_3
        ' binding source.
        Me.Validate()
        Me.Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        ' This UpdateAll writes every pending change in MoneyDataSet, as the other handlers do, so
        ' the order in which fields lose focus only decides when rows are sent, not whether they
        ' are.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

End Class
