Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "企業手当て"
    ''' <summary>
    ''' Saves the first set of benefit fields when focus leaves this box. Unlike the boxes below it,
    ''' this one has no Validating handler in this class, so its value is saved without going
    ''' through obj's numeric check.
    ''' </summary>
    Private Sub Bus_bene_fs_noTextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bus_bene_fs_noTextBox1.Validated
        ' Me.Validate validates the form's active control, so a value still held only in a bound
        ' control is pushed into its data row before the row edit is closed on the next line.
        Me.Validate()
        ' EndEdit commits the pending edit on the current row of BusbenetblBindingSource. Without
        ' it the change stays a proposed value, and UpdateAll would not see the row as modified.
        Me.BusbenetblBindingSource.EndEdit()
        ' UpdateAll writes every changed table in MoneyDataSet to the database, not only the
        ' benefit table. Any edits still pending elsewhere on the form are therefore saved by this
        ' call too.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Validating is raised before Validated. The CancelEventArgs go to obj.NumCkTxn so that
    ''' routine can set e.Cancel. If it does, focus stays in the box and the matching Validated save
    ''' below is never raised.
    ''' </summary>
    Private Sub Death_retire_20TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Death_retire_20TextBox1.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' This handler runs only when the Validating handler above did not cancel, so it saves a value
    ''' that has already passed NumCkTxn. It keeps the same order as every save here: Validate, then
    ''' EndEdit, then UpdateAll.
    ''' </summary>
    Private Sub Death_retire_20TextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Death_retire_20TextBox1.Validated
        Me.Validate()
        Me.BusbenetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Each Handles clause names one control, so every box needs its own Validating and Validated
    ''' pair. When adding a field, copy both handlers or the field will be checked but not saved, or
    ''' saved but not checked.
    ''' </summary>
    Private Sub Death_retire_30TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Death_retire_30TextBox1.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Saves through BusbenetblBindingSource, like the other TextBox1 fields, once NumCkTxn has let
    ''' the value through.
    ''' </summary>
    Private Sub Death_retire_30TextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Death_retire_30TextBox1.Validated
        Me.Validate()
        Me.BusbenetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same numeric check as the other death-retire boxes in the first benefit set.
    ''' </summary>
    Private Sub Death_retire_40TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Death_retire_40TextBox1.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Same Validate, EndEdit, UpdateAll sequence. Reordering the steps would let UpdateAll run
    ''' before the edit is committed, and the value would not reach the database.
    ''' </summary>
    Private Sub Death_retire_40TextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Death_retire_40TextBox1.Validated
        Me.Validate()
        Me.BusbenetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Numeric check for the last death-retire box of the first set.
    ''' </summary>
    Private Sub Death_retire_50TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Death_retire_50TextBox1.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Commits and saves the first benefit row after the check above passes.
    ''' </summary>
    Private Sub Death_retire_50TextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Death_retire_50TextBox1.Validated
        Me.Validate()
        Me.BusbenetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Checked with NumCkTxn, the same routine used by the death-retire boxes.
    ''' </summary>
    Private Sub Bedrid_yea_valTextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Bedrid_yea_valTextBox1.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the first benefit row once the value has been accepted.
    ''' </summary>
    Private Sub Bedrid_yea_valTextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bedrid_yea_valTextBox1.Validated
        Me.Validate()
        Me.BusbenetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Calls NumCkTx, not the NumCkTxn used by the boxes above, so this field is checked by a
    ''' different routine. Keep the two names apart when copying these handlers.
    ''' </summary>
    Private Sub Bedrid_bene_yearTextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Bedrid_bene_yearTextBox1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Saves through BusbenetblBindingSource after NumCkTx accepts the value.
    ''' </summary>
    Private Sub Bedrid_bene_yearTextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bedrid_bene_yearTextBox1.Validated
        Me.Validate()
        Me.BusbenetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The TextBox2 controls are bound through Busbenetbl1BindingSource rather than
    ''' BusbenetblBindingSource. Every handler in this second set must end the edit on that source,
    ''' or its row is never committed. Like its TextBox1 counterpart, this box has no Validating
    ''' handler here.
    ''' </summary>
    Private Sub Bus_bene_fs_noTextBox2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bus_bene_fs_noTextBox2.Validated
        Me.Validate()
        ' Ends the edit on the second binding source; ending it on the first would leave this
        ' row's change pending.
        Me.Busbenetbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Numeric check for the second set, mirroring Death_retire_20TextBox1.
    ''' </summary>
    Private Sub Death_retire_20TextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Death_retire_20TextBox2.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Commits the second benefit row and saves the whole data set.
    ''' </summary>
    Private Sub Death_retire_20TextBox2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Death_retire_20TextBox2.Validated
        Me.Validate()
        Me.Busbenetbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The cancel flag set by NumCkTxn keeps focus here and blocks the save below.
    ''' </summary>
    Private Sub Death_retire_30TextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Death_retire_30TextBox2.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the second benefit row after a successful check.
    ''' </summary>
    Private Sub Death_retire_30TextBox2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Death_retire_30TextBox2.Validated
        Me.Validate()
        Me.Busbenetbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Numeric check for the second set's 40 box.
    ''' </summary>
    Private Sub Death_retire_40TextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Death_retire_40TextBox2.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Same save order through Busbenetbl1BindingSource.
    ''' </summary>
    Private Sub Death_retire_40TextBox2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Death_retire_40TextBox2.Validated
        Me.Validate()
        Me.Busbenetbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Numeric check for the second set's 50 box.
    ''' </summary>
    Private Sub Death_retire_50TextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Death_retire_50TextBox2.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Commits and saves once NumCkTxn has not cancelled.
    ''' </summary>
    Private Sub Death_retire_50TextBox2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Death_retire_50TextBox2.Validated
        Me.Validate()
        Me.Busbenetbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Checked with NumCkTxn, matching Bedrid_yea_valTextBox1.
    ''' </summary>
    Private Sub Bedrid_yea_valTextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Bedrid_yea_valTextBox2.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the second benefit row.
    ''' </summary>
    Private Sub Bedrid_yea_valTextBox2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bedrid_yea_valTextBox2.Validated
        Me.Validate()
        Me.Busbenetbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This box sits where Bedrid_bene_yearTextBox1 sits in the first set, though its name differs.
    ''' Like that box, it is checked with NumCkTx rather than NumCkTxn.
    ''' </summary>
    Private Sub Bedrid_yea_yearTextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Bedrid_yea_yearTextBox2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Last save of the second benefit set; it commits through Busbenetbl1BindingSource like the
    ''' rest.
    ''' </summary>
    Private Sub Bedrid_yea_yearTextBox2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bedrid_yea_yearTextBox2.Validated
        Me.Validate()
        Me.Busbenetbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "生活費"
    ''' <summary>
    ''' The living-cost boxes share one pattern: a NumCkTxn check, then a save through
    ''' PaymenttblBindingSource followed by a totals recalculation.
    ''' </summary>
    Private Sub Food_budgetTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Food_budgetTextBox.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Besides saving the payment row, this handler rebuilds totals that depend on it, so it does
    ''' more than the benefit handlers above.
    ''' </summary>
    Private Sub Food_budgetTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Food_budgetTextBox.Validated
        Me.Validate()
        ' Commits the current row of PaymenttblBindingSource so UpdateAll sees the changed amount.
        Me.PaymenttblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' cf_total receives cf_payment as a delegate via AddressOf, the string "values", and the
        ' two payment fields. It is called only after UpdateAll, so it runs once the new amount is
        ' already in the data set. A value rejected in Validating never gets here, so the totals
        ' are not rebuilt from it.
        cf_total(AddressOf cf_payment, "values", payment_year_all, payment_allyear)
    End Sub

    ''' <summary>
    ''' Numeric check for another living-cost field.
    ''' </summary>
    Private Sub Utilities_costTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Utilities_costTextBox.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Same save-then-recalculate sequence as Food_budgetTextBox_Validated.
    ''' </summary>
    Private Sub Utilities_costTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Utilities_costTextBox.Validated
        Me.Validate()
        Me.PaymenttblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Recomputes the payment totals after the save, with the same arguments as the other
        ' living-cost boxes.
        cf_total(AddressOf cf_payment, "values", payment_year_all, payment_allyear)
    End Sub

    ''' <summary>
    ''' Numeric check before the payment row is saved.
    ''' </summary>
    Private Sub Line_news_costTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Line_news_costTextBox.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the payment row and then refreshes the totals.
    ''' </summary>
    Private Sub Line_news_costTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Line_news_costTextBox.Validated
        Me.Validate()
        Me.PaymenttblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        cf_total(AddressOf cf_payment, "values", payment_year_all, payment_allyear)
    End Sub

    ''' <summary>
    ''' Numeric check for another living-cost field.
    ''' </summary>
    Private Sub Conv_goods_costTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Conv_goods_costTextBox.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the payment row and then refreshes the totals.
    ''' </summary>
    Private Sub Conv_goods_costTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Conv_goods_costTextBox.Validated
        Me.Validate()
        Me.PaymenttblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Recalculation must follow UpdateAll here too, so the totals use the amount just entered.
        cf_total(AddressOf cf_payment, "values", payment_year_all, payment_allyear)
    End Sub

    ''' <summary>
    ''' Numeric check for another living-cost field.
    ''' </summary>
    Private Sub Medical_costTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Medical_costTextBox.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the payment row and then refreshes the totals.
    ''' </summary>
    Private Sub Medical_costTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Medical_costTextBox.Validated
        Me.Validate()
        Me.PaymenttblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        cf_total(AddressOf cf_payment, "values", payment_year_all, payment_allyear)
    End Sub

    ''' <summary>
    ''' Numeric check for the last living-cost field.
    ''' </summary>
    Private Sub Unexplained_costTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Unexplained_costTextBox.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Last living-cost save. Adding a new cost box needs both the EndEdit on
    ''' PaymenttblBindingSource and the cf_total call, or the totals go stale.
    ''' </summary>
    Private Sub Unexplained_costTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Unexplained_costTextBox.Validated
        Me.Validate()
        Me.PaymenttblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        cf_total(AddressOf cf_payment, "values", payment_year_all, payment_allyear)
    End Sub

#End Region

#Region "基準日"
    ''' <summary>
    ''' Checks the date itself rather than calling obj. IsDate is true only when the text converts
    ''' to a date. Empty text fails the test, so this box cannot be left blank.
    ''' </summary>
    Private Sub pro_base_date2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles pro_base_date2.Validating
        If IsDate(pro_base_date2.Text) = False Then
            ' The message is shown before cancelling, so the user learns why focus will not move.
            MsgBox("正しい日付では有りません")
            ' With e.Cancel true, focus stays in the box and the Validated save below is not
            ' raised. An invalid date therefore never reaches FampattblBindingSource.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Reached only with a text that IsDate accepted. It commits the row through
    ''' FampattblBindingSource and saves the data set.
    ''' </summary>
    Private Sub pro_base_date2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles pro_base_date2.Validated
        Me.Validate()
        Me.FampattblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#End Region

#Region "死亡時整理資金"
    ''' <summary>
    ''' These two boxes have only a Validating check in this class. No Validated handler here saves
    ''' them.
    ''' </summary>
    Private Sub maineme_arrd_found_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maineme_arrd_found.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Same NumCkTxn check as maineme_arrd_found.
    ''' </summary>
    Private Sub subeme_arrd_found_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subeme_arrd_found.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    ''' <summary>
    ''' Saves through Arrdfoundtbl3BindingSource. No Validating handler in this class checks this
    ''' box first.
    ''' </summary>
    Private Sub subinc_arrd_found_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found.Validated
        Me.Validate()
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' After the save, this handler also calls arrd_list_calcs2. Calling it after UpdateAll means
    ''' the recalculation runs once the new value is in the data set.
    ''' </summary>
    Private Sub subinc_arrd_found_c1_bef_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_c1_bef.Validated
        Me.Validate()
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Runs only from this handler and the c1 combo handler below. The other arrd_found boxes
        ' save without recalculating.
        arrd_list_calcs2()
    End Sub

    ''' <summary>
    ''' Uses Leave rather than Validated, so the save runs each time focus moves off the combo box,
    ''' whether or not the selection changed.
    ''' </summary>
    Private Sub subinc_arrd_found_combo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_combo.Leave
        Me.Validate()
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Leave handler that both saves through Arrdfoundtbl3BindingSource and calls arrd_list_calcs2,
    ''' matching subinc_arrd_found_c1_bef_Validated.
    ''' </summary>
    Private Sub subinc_arrd_found_c1_combo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_c1_combo.Leave
        Me.Validate()
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Recalculates after UpdateAll, in the same order as the c1_bef handler.
        arrd_list_calcs2()
    End Sub

#End Region

#Region "お子様の教育　入力確認"
    ''' <summary>
    ''' The boxes in this region are checked with NumCkTx. None of them has a Validated handler in
    ''' this class that saves it.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_high_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Same NumCkTx check as the high-school box above; maininc has only these two boxes for child
    ''' 8.
    ''' </summary>
    Private Sub maininc_chi_edu_college_school_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_chi_edu_college_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The subinc boxes repeat the same five school stages for children 1 through 8, each with one
    ''' NumCkTx check.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_kind_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Same NumCkTx check, for another school stage of child 1.
    ''' </summary>
    Private Sub subinc_chi_edu_ele_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_ele_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_mid_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_mid_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_high_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_high_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_college_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_college_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 2's set of boxes; the pattern is identical to child 1's.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_kind_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_ele_school_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_ele_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_mid_school_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_mid_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_high_school_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_high_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_college_school_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_college_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 3's set of boxes.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_kind_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_ele_school_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_ele_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_mid_school_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_mid_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_high_school_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_high_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_college_school_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_college_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 4's set of boxes.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_kind_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_ele_school_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_ele_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_mid_school_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_mid_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_high_school_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_high_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_college_school_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_college_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 5's set of boxes.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_kind_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_ele_school_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_ele_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_mid_school_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_mid_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_high_school_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_high_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_college_school_val5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_college_school_val5.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 6's set of boxes.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_kind_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_ele_school_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_ele_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_mid_school_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_mid_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_high_school_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_high_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_college_school_val6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_college_school_val6.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 7's set of boxes.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_kind_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_ele_school_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_ele_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_mid_school_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_mid_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_high_school_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_high_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_college_school_val7_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_college_school_val7.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Child 8's set, the last of the subinc education checks.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_kind_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_ele_school_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_ele_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_mid_school_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_mid_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub subinc_chi_edu_high_school_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_high_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Last check in the region. Adding a child or school stage means adding a handler like this
    ''' one for each new box.
    ''' </summary>
    Private Sub subinc_chi_edu_college_school_val8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_chi_edu_college_school_val8.Validating
        obj.NumCkTx(sender, e)
    End Sub

#End Region

#Region "お子様の教育　子供１"
    ''' <summary>
    ''' The child 1 selectors save on Leave through Child_edu_tbl1BindingSource. Each one runs
    ''' Validate, EndEdit, UpdateAll whenever focus moves off it.
    ''' </summary>
    Private Sub chi_edu_kind_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_kind_school_mno1.Leave
        Me.Validate()
        ' Commits the current row of the child 1 education table before the data set is written.
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same Leave save for another child 1 selector.
    ''' </summary>
    Private Sub chi_edu_ele_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_mno1.Leave
        Me.Validate()
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same Leave save for another child 1 selector.
    ''' </summary>
    Private Sub chi_edu_mid_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_mno1.Leave
        Me.Validate()
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same Leave save for another child 1 selector.
    ''' </summary>
    Private Sub chi_edu_high_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_mno1.Leave
        Me.Validate()
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same Leave save for another child 1 selector.
    ''' </summary>
    Private Sub chi_edu_college_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_college_mno1.Leave
        Me.Validate()
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same Leave save for another child 1 selector.
    ''' </summary>
    Private Sub chi_edu_study_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_study_mno1.Leave
        Me.Validate()
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Last child 1 selector saved through Child_edu_tbl1BindingSource.
    ''' </summary>
    Private Sub chi_edu_area_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_area_mno1.Leave
        Me.Validate()
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The subeme selectors use Eme_chi_edu_tbl2_1BindingSource instead. Their edits are committed
    ''' on that source, not on Child_edu_tbl1BindingSource.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_mno1.Leave
        Me.Validate()
        ' Ending the edit on the wrong binding source would leave this row's change uncommitted
        ' when UpdateAll runs.
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_ele_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same Leave save through Eme_chi_edu_tbl2_1BindingSource.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_high_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same Leave save through Eme_chi_edu_tbl2_1BindingSource.
    ''' </summary>
    Private Sub subeme_chi_edu_college_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_chi_edu_study_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_study_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Last subeme selector saved on Leave.
    ''' </summary>
    Private Sub subeme_chi_edu_area_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_area_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' This handler has no body, so leaving this box triggers no save from this class.
    ''' </summary>
    Private Sub chi_edu_kind_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_kind_school_val1.Validated

    End Sub

    ''' <summary>
    ''' Also empty; nothing runs when this box is validated.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_school_val1.Validated

    End Sub

    ''' <summary>
    ''' Form6 is used through Visual Basic's default form instance. The values written here stay on
    ''' that same instance and are already in place when ShowDialog opens it. ShowDialog blocks
    ''' until the dialog closes.
    ''' </summary>
    Private Sub chi_edu_kind_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_kind_val_det_btn1.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' The integer 1 is converted to the text "1". All five Form6 buttons pass the same three
        ' values, so these fields give Form6 nothing that tells the school stages apart.
        Form6.edu_type.Text = 1
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Identical to the kindergarten button above, including edu_type 1.
    ''' </summary>
    Private Sub chi_edu_ele_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_val_det_btn1.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 1
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Identical setup before opening Form6 modally.
    ''' </summary>
    Private Sub chi_edu_mid_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_mid_val_det_btn1.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 1
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Identical setup before opening Form6 modally.
    ''' </summary>
    Private Sub chi_edu_high_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_high_val_det_btn1.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 1
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' Last Form6 button; it passes the same values as the other four.
    ''' </summary>
    Private Sub chi_edu_college_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_val_det_btn1.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 1
        Form6.ShowDialog()
    End Sub

    ''' <summary>
    ''' These buttons open Form8's default instance. They also set status_type to "2", which the
    ''' Form6 buttons do not set.
    ''' </summary>
    Private Sub subeme_chi_edu_kind_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_kind_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        ' Set before ShowDialog, like the other fields, so the value is in place while Form8 is
        ' shown.
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same Form8 setup as the button above.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same Form8 setup as the button above.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same Form8 setup as the button above.
    ''' </summary>
    Private Sub subeme_chi_edu_high_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Last Form8 button; it passes the same four values as the others.
    ''' </summary>
    Private Sub subeme_chi_edu_college_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 2
        Form8.ShowDialog()
    End Sub

#End Region

    ''' <summary>
    ''' Empty click handler; clicking the tab runs nothing from this class.
    ''' </summary>
    Private Sub income_tab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles income_tab.Click

    End Sub

    ''' <summary>
    ''' Empty click handler; clicking the tab runs nothing from this class.
    ''' </summary>
    Private Sub maininc_future_lifeeve_tab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_future_lifeeve_tab.Click

    End Sub

    ''' <summary>
    ''' Empty menu item handler.
    ''' </summary>
    Private Sub ファイルToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ファイルToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Because a DataError handler is attached, the DataGridView does not show its default error
    ''' dialog. The body is empty and ThrowException is left unset, so a cell error in this grid
    ''' produces no message.
    ''' </summary>
    Private Sub life_ins_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles life_ins_datalist.DataError

    End Sub

    ''' <summary>
    ''' Same empty DataError handler, so this grid also gives no dialog on cell errors.
    ''' </summary>
    Private Sub damage_ins_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles damage_ins_datalist.DataError

    End Sub

    ''' <summary>
    ''' Empty DataError handler for another grid.
    ''' </summary>
    Private Sub oth_income_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles oth_income_datalist.DataError

    End Sub

    Private Sub re_interd_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles re_interd_datalist.DataError

    End Sub

    ''' <summary>
    ''' Empty DataError handler for another grid.
    ''' </summary>
    Private Sub tmp_income_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles tmp_income_datalist.DataError

    End Sub

    Private Sub ano_income_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ano_income_datalist.DataError

    End Sub

    Private Sub soc_ins_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles soc_ins_datalist.DataError

    End Sub

    ''' <summary>
    ''' Empty DataError handler for another grid.
    ''' </summary>
    Private Sub tax_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles tax_datalist.DataError

    End Sub

    Private Sub child_mar_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles child_mar_datalist.DataError

    End Sub

    ''' <summary>
    ''' The eme grids have the same empty DataError handlers as their non-eme counterparts.
    ''' </summary>
    Private Sub eme_life_ins_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles eme_life_ins_datalist.DataError

    End Sub

    Private Sub eme_damage_ins_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles eme_damage_ins_datalist.DataError

    End Sub

    Private Sub eme_re_interd_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles eme_re_interd_datalist.DataError

    End Sub

    Private Sub eme_tmp_income_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles eme_tmp_income_datalist.DataError

    End Sub

    Private Sub eme_ano_income_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles eme_ano_income_datalist.DataError

    End Sub

    ''' <summary>
    ''' Empty DataError handler for another eme grid.
    ''' </summary>
    Private Sub eme_soc_ins_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles eme_soc_ins_datalist.DataError

    End Sub

    Private Sub eme_tax_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles eme_tax_datalist.DataError

    End Sub

    Private Sub maineme_child_mar_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles maineme_child_mar_datalist.DataError

    End Sub

    ''' <summary>
    ''' Empty DataError handler for another child_mar grid.
    ''' </summary>
    Private Sub subeme_child_mar_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles subeme_child_mar_datalist.DataError

    End Sub

    Private Sub maininc_child_mar_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles maininc_child_mar_datalist.DataError

    End Sub

    ''' <summary>
    ''' Last empty DataError handler; a new grid needs its own handler like this to suppress the
    ''' default dialog in the same way.
    ''' </summary>
    Private Sub subinc_child_mar_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles subinc_child_mar_datalist.DataError

    End Sub

End Class
