' Saves the value typed into the fifth or sixth box of a six-box group once it passes validation.
' It then grows that amount by a stored yearly percentage over a year count taken from an age in a
' linked fam_stru_tbl row, and writes the grown figure back. Both handlers next store the six-box
' sum and recompute two grand totals from the re-read child_edu_tbl rows. They refresh the Form1
' table whose number matches edu_type, then hand the family and pattern boxes to cals before
' calling chi_edu_all_cal. The two methods differ only in the box, the upval query and the offset
' subtracted from the age gap.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every lookup keys on the family and pattern boxes, plus edu_type for child_edu_tbl. Each
    ''' lookup reads row (0), so an empty result throws IndexOutOfRangeException.
    ''' </summary>
    Private Sub kind5_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind5_val_text.Validated
        ' Commits the bound edit and saves the whole dataset before anything is read back, so the
        ' later total pass sees the value just typed rather than the old one.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim t_flow_tb As MoneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' The first fam_pat_tbl row must exist, because its base_date is split right away.
        Dim target_flow_tb As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)

        '値動変更用変数
        Dim now_year() As String = Split(target_flow_tb(0).base_date, "/")
        ' Only the first row's education_up_per is used from this table.
        Dim up_per_tb As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' Treated as a percent: a value of 2 gives a yearly factor of 1.02.
        Dim update_val As Decimal = up_per_tb(0).education_up_per

        ' The age field of this row, found through the first child_edu_tbl row's child_edu_fs_no,
        ' sets the exponent below.
        Dim t_fs_tb As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_fs_no)
        ' An empty box counts as 0.
        Dim cal_val As Integer = box_val(kind5_val_text)  '現状の収入額
        Dim up_val As Integer
        Dim children As Integer = 6 - t_fs_tb(0).age  '現在の深さ
        ' For this box the offset is 2, so an age of 3 gives 6 - 3 - 2 = 1 year. An age of 4 gives
        ' 0 years and stores the amount unchanged, and a larger age gives a negative exponent that
        ' shrinks it.
        Dim now_sochool As Integer = 2 '深さ－１
        children = children - now_sochool '求めた深さ
        ' The power is computed in Double and narrowed to Integer by rounding. For example, 100000
        ' at 2% over 1 year gives 100000 × 1.02 = 102000.
        up_val = cal_val * ((1 + (update_val / 100)) ^ children)
        ' Writes the grown amount to the record named by the first row's child_edu_no. This must
        ' precede the re-read below so the upval total includes the new figure.
        Child_edu_tblTableAdapter.kind5_upval_up(up_val, family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_no)
        ' An empty box among the six counts as 0.
        kind_all_val.Text = box_val(kind1_val_text) + box_val(kind2_val_text) + box_val(kind3_val_text) + box_val(kind4_val_text) + box_val(kind5_val_text) + box_val(kind6_val_text)
        ' Stores the six-box sum, passing the text just built.
        Child_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_no)
        '総計金額再計算DB更新用
        Dim all_val As Integer
        Dim all_upval As Integer
        ' Re-read after the writes above so the totals reflect the saved kind5 value and its new
        ' upval.
        Dim cal_all_tb As MoneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim aa As Integer
        ' With no rows the loop is skipped, and both totals stay 0 and are still displayed and
        ' saved.
        If cal_all_tb.Rows.Count > 0 Then
            For aa = 0 To cal_all_tb.Rows.Count - 1
                ' Adds the 24 plain amount columns: six kind, six ele, three mid, three high and
                ' six uni.
                all_val = cal_all_tb(aa).kind1_val + cal_all_tb(aa).kind2_val + cal_all_tb(aa).kind3_val + cal_all_tb(aa).kind4_val + cal_all_tb(aa).kind5_val + cal_all_tb(aa).kind6_val + cal_all_tb(aa).ele1_val + cal_all_tb(aa).ele2_val + cal_all_tb(aa).ele3_val + cal_all_tb(aa).ele4_val + cal_all_tb(aa).ele5_val + cal_all_tb(aa).ele6_val + cal_all_tb(aa).mid1_val + cal_all_tb(aa).mid2_val + cal_all_tb(aa).mid3_val + cal_all_tb(aa).high1_val + cal_all_tb(aa).high2_val + cal_all_tb(aa).high3_val + cal_all_tb(aa).uni1_val + cal_all_tb(aa).uni2_val + cal_all_tb(aa).uni3_val + cal_all_tb(aa).uni4_val + cal_all_tb(aa).uni5_val + cal_all_tb(aa).uni6_val
                ' The same 24 columns in their upval form.
                all_upval = cal_all_tb(aa).kind1_upval + cal_all_tb(aa).kind2_upval + cal_all_tb(aa).kind3_upval + cal_all_tb(aa).kind4_upval + cal_all_tb(aa).kind5_upval + cal_all_tb(aa).kind6_upval + cal_all_tb(aa).ele1_upval + cal_all_tb(aa).ele2_upval + cal_all_tb(aa).ele3_upval + cal_all_tb(aa).ele4_upval + cal_all_tb(aa).ele5_upval + cal_all_tb(aa).ele6_upval + cal_all_tb(aa).mid1_upval + cal_all_tb(aa).mid2_upval + cal_all_tb(aa).mid3_upval + cal_all_tb(aa).high1_upval + cal_all_tb(aa).high2_upval + cal_all_tb(aa).high3_upval + cal_all_tb(aa).uni1_upval + cal_all_tb(aa).uni2_upval + cal_all_tb(aa).uni3_upval + cal_all_tb(aa).uni4_upval + cal_all_tb(aa).uni5_upval + cal_all_tb(aa).uni6_upval
            Next
        End If

        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval

        '総計額再計算DB更新
        Child_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_no)
        ' Both grand totals go to the record identified by the first row's child_edu_no.
        Child_edu_tblTableAdapter.upall_val_up(all_upval, family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_no)

        ' The queries above write straight to the database and bypass the dataset, so this refill
        ' is what makes this form's bound controls show the new values.
        Child_edu_tblTableAdapter.Fill(MoneyDataSet.child_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' The edu_type text is compared with the numbers 1 to 8, each picking the Form1 table with
        ' the same number. Any other value refreshes none of them.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, family_no_text.Text, fami_pat_no_text.Text)
        End If
        '計算準備
        cals.plan_sel_family_no = family_no_text
        ' cals receives the text box controls themselves, not their text, and both are set before
        ' chi_edu_all_cal runs on Form1.
        cals.sel_fami_pat_no = fami_pat_no_text
        '計算
        cals.chi_edu_all_cal(Form1)
    End Sub

    ''' <summary>
    ''' Follows the same sequence as the kind5 handler, but uses kind6_val_text, kind6_upval_up and
    ''' an age offset of 1.
    ''' </summary>
    Private Sub kind6_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind6_val_text.Validated

        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim t_flow_tb As MoneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim target_flow_tb As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)

        '値動変更用変数
        Dim now_year() As String = Split(target_flow_tb(0).base_date, "/")
        Dim up_per_tb As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim update_val As Decimal = up_per_tb(0).education_up_per

        Dim t_fs_tb As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_fs_no)
        Dim cal_val As Integer = box_val(kind6_val_text)  '現状の収入額
        Dim up_val As Integer
        Dim children As Integer = 6 - t_fs_tb(0).age  '現在の深さ
        ' With an offset of 1, an age of 3 gives 6 - 3 - 1 = 2 years, so 100000 at 2% becomes
        ' 100000 × 1.0404 = 104040.
        Dim now_sochool As Integer = 1 '深さ－１
        children = children - now_sochool '求めた深さ
        up_val = cal_val * ((1 + (update_val / 100)) ^ children)
        Child_edu_tblTableAdapter.kind6_upval_up(up_val, family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_no)
        ' The sum reads the six boxes directly rather than the dataset.
        kind_all_val.Text = box_val(kind1_val_text) + box_val(kind2_val_text) + box_val(kind3_val_text) + box_val(kind4_val_text) + box_val(kind5_val_text) + box_val(kind6_val_text)
        Child_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_no)
        '総計金額再計算DB更新用
        Dim all_val As Integer
        Dim all_upval As Integer
        ' Re-read after kind6_upval_up so the upval total includes the new figure.
        Dim cal_all_tb As MoneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim aa As Integer
        If cal_all_tb.Rows.Count > 0 Then
            For aa = 0 To cal_all_tb.Rows.Count - 1
                all_val = cal_all_tb(aa).kind1_val + cal_all_tb(aa).kind2_val + cal_all_tb(aa).kind3_val + cal_all_tb(aa).kind4_val + cal_all_tb(aa).kind5_val + cal_all_tb(aa).kind6_val + cal_all_tb(aa).ele1_val + cal_all_tb(aa).ele2_val + cal_all_tb(aa).ele3_val + cal_all_tb(aa).ele4_val + cal_all_tb(aa).ele5_val + cal_all_tb(aa).ele6_val + cal_all_tb(aa).mid1_val + cal_all_tb(aa).mid2_val + cal_all_tb(aa).mid3_val + cal_all_tb(aa).high1_val + cal_all_tb(aa).high2_val + cal_all_tb(aa).high3_val + cal_all_tb(aa).uni1_val + cal_all_tb(aa).uni2_val + cal_all_tb(aa).uni3_val + cal_all_tb(aa).uni4_val + cal_all_tb(aa).uni5_val + cal_all_tb(aa).uni6_val
                all_upval = cal_all_tb(aa).kind1_upval + cal_all_tb(aa).kind2_upval + cal_all_tb(aa).kind3_upval + cal_all_tb(aa).kind4_upval + cal_all_tb(aa).kind5_upval + cal_all_tb(aa).kind6_upval + cal_all_tb(aa).ele1_upval + cal_all_tb(aa).ele2_upval + cal_all_tb(aa).ele3_upval + cal_all_tb(aa).ele4_upval + cal_all_tb(aa).ele5_upval + cal_all_tb(aa).ele6_upval + cal_all_tb(aa).mid1_upval + cal_all_tb(aa).mid2_upval + cal_all_tb(aa).mid3_upval + cal_all_tb(aa).high1_upval + cal_all_tb(aa).high2_upval + cal_all_tb(aa).high3_upval + cal_all_tb(aa).uni1_upval + cal_all_tb(aa).uni2_upval + cal_all_tb(aa).uni3_upval + cal_all_tb(aa).uni4_upval + cal_all_tb(aa).uni5_upval + cal_all_tb(aa).uni6_upval
            Next
        End If

        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval

        '総計額再計算DB更新
        Child_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_no)
        ' Both totals target the record named by the first row's child_edu_no, as in the kind5
        ' handler.
        Child_edu_tblTableAdapter.upall_val_up(all_upval, family_no_text.Text, fami_pat_no_text.Text, t_flow_tb(0).child_edu_no)

        Child_edu_tblTableAdapter.Fill(MoneyDataSet.child_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' Uses the same edu_type 1 to 8 dispatch to the matching Form1 table as the kind5 handler.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, family_no_text.Text, fami_pat_no_text.Text)
        End If
        '計算準備
        cals.plan_sel_family_no = family_no_text
        ' As above, the controls are passed to cals before chi_edu_all_cal recalculates on Form1.
        cals.sel_fami_pat_no = fami_pat_no_text
        '計算
        cals.chi_edu_all_cal(Form1)
    End Sub

End Class
