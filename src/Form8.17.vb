' Recalculates and stores the child-education figures when the second high-school amount box loses
' focus after valid input. The handler commits the form's pending edits and reads the current
' education row, the family's budget-increase rate and the child's age. It projects the entered
' amount forward by compound growth, then writes the projected value, the three-year high-school
' total and the grand totals back through table-adapter update queries. Finally it refills the
' bound table, then refills one of four groups of eight Form1 tables and runs the matching cals
' routine, chosen by status_type.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub high2_val_text_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles high2_val_text.Validated
        ' Commit and save come first because the GetData calls below query the database, not the
        ' in-memory dataset; otherwise they could return stale values.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim eme_chi_edu As MoneyDataSet.eme_chi_edu_tblDataTable
        ' Rows are filtered by the four text boxes. Only the first row (Item(0)) supplies the keys
        ' used by every update query below, so at least one matching row must exist or Item(0)
        ' throws.
        eme_chi_edu = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim f_pat_tbl As MoneyDataSet.fam_pat_tblDataTable
        f_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim f_pat_tbl_data As String
        f_pat_tbl_data = f_pat_tbl.Item(0).base_date
        Dim data_arr() As String
        data_arr = Split(f_pat_tbl_data, "/")
        Dim increae_budget_pay As MoneyDataSet.increase_budget_pay_tblDataTable
        increae_budget_pay = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim increae_budget As Decimal
        ' education_up_per is read as a percentage from the first matching row, so 2 means 2%
        ' growth per year.
        increae_budget = increae_budget_pay.Item(0).education_up_per

        Dim fam_stru_tbl As MoneyDataSet.fam_stru_tblDataTable
        ' The family-structure row is found through child_edu_fs_no of the first education row;
        ' its age drives the exponent below.
        fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu.Item(0).child_edu_fs_no)
        Dim high_val2 As Integer
        ' An empty box counts as 0.
        high_val2 = box_val(high2_val_text.Text)
        Dim high_up_val2 As Integer
        Dim times_education As Integer
        ' The exponent is 16 minus the child's age: for age 10 it is 18 - 10 - 2 = 6. An age above
        ' 16 makes it negative, which shrinks the amount instead of growing it.
        times_education = 18 - fam_stru_tbl.Item(0).age - 2
        ' Worked example: rate 2 and amount 100000 with exponent 6 gives 1.02^6 × 100000 ≈
        ' 112616.24. The ^ operator yields a Double, which is rounded to the nearest whole number
        ' when stored in the Integer, here 112616.
        high_up_val2 = ((1 + (increae_budget / 100)) ^ times_education) * high_val2

        ' Stores the projected value on the row identified by the family and plan keys plus
        ' emergency_pat_no and child_edu_no of the first row.
        Eme_chi_edu_tblTableAdapter.high2_upval_up(high_up_val2, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu.Item(0).emergency_pat_no, eme_chi_edu.Item(0).child_edu_no)

        ' Sums the raw amounts of all three high-school years, e.g. 300000 + 100000 + 0 gives
        ' 400000.
        Me.high_all_val.Text = box_val(high1_val_text.Text) + box_val(high2_val_text.Text) + box_val(high3_val_text.Text)
        ' The total is passed as the text just written to high_all_val, so that assignment must
        ' happen first.
        Eme_chi_edu_tblTableAdapter.high_school_val_up(high_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu.Item(0).emergency_pat_no, eme_chi_edu.Item(0).child_edu_no)

        Dim all_val, up_val As Integer
        all_val = 0
        Dim eme_chi_edu2 As MoneyDataSet.eme_chi_edu_tblDataTable
        ' Re-queried after the updates above so the sums include the newly stored high2 projection
        ' and high-school total.
        eme_chi_edu2 = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' With no rows, all_val keeps the 0 set above and up_val keeps the Integer default of 0.
        If eme_chi_edu2.Rows.Count > 0 Then
            For i As Integer = 0 To eme_chi_edu2.Rows.Count - 1
                ' Adds the 24 raw amount columns: six kind, six ele, three mid, three high and six
                ' uni.
                all_val = eme_chi_edu2.Item(i).kind1_val + eme_chi_edu2.Item(i).kind2_val + eme_chi_edu2.Item(i).kind3_val + eme_chi_edu2.Item(i).kind4_val + eme_chi_edu2.Item(i).kind5_val + eme_chi_edu2.Item(i).kind6_val + _
                        eme_chi_edu2.Item(i).ele1_val + eme_chi_edu2.Item(i).ele2_val + eme_chi_edu2.Item(i).ele3_val + eme_chi_edu2.Item(i).ele4_val + eme_chi_edu2.Item(i).ele5_val + eme_chi_edu2.Item(i).ele6_val + _
                        eme_chi_edu2.Item(i).mid1_val + eme_chi_edu2.Item(i).mid2_val + eme_chi_edu2.Item(i).mid3_val + eme_chi_edu2.Item(i).high1_val + eme_chi_edu2.Item(i).high2_val + eme_chi_edu2.Item(i).high3_val + _
                        eme_chi_edu2.Item(i).uni1_val + eme_chi_edu2.Item(i).uni2_val + eme_chi_edu2.Item(i).uni3_val + eme_chi_edu2.Item(i).uni4_val + eme_chi_edu2.Item(i).uni5_val + eme_chi_edu2.Item(i).uni6_val
                ' The same 24 columns, but their projected upval counterparts.
                up_val = eme_chi_edu2.Item(i).kind1_upval + eme_chi_edu2.Item(i).kind2_upval + eme_chi_edu2.Item(i).kind3_upval + eme_chi_edu2.Item(i).kind4_upval + eme_chi_edu2.Item(i).kind5_upval + eme_chi_edu2.Item(i).kind6_upval + _
                        eme_chi_edu2.Item(i).ele1_upval + eme_chi_edu2.Item(i).ele2_upval + eme_chi_edu2.Item(i).ele3_upval + eme_chi_edu2.Item(i).ele4_upval + eme_chi_edu2.Item(i).ele5_upval + eme_chi_edu2.Item(i).ele6_upval + _
                        eme_chi_edu2.Item(i).mid1_upval + eme_chi_edu2.Item(i).mid2_upval + eme_chi_edu2.Item(i).mid3_upval + eme_chi_edu2.Item(i).high1_upval + eme_chi_edu2.Item(i).high2_upval + eme_chi_edu2.Item(i).high3_upval + _
                        eme_chi_edu2.Item(i).uni1_upval + eme_chi_edu2.Item(i).uni2_upval + eme_chi_edu2.Item(i).uni3_upval + eme_chi_edu2.Item(i).uni4_upval + eme_chi_edu2.Item(i).uni5_upval + eme_chi_edu2.Item(i).uni6_upval
            Next
        End If

        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = up_val

        ' Both totals are saved against the same row keys as the high2 update. The bound table is
        ' then refilled with the same four filters so the form shows what was stored.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu.Item(0).emergency_pat_no, eme_chi_edu.Item(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(up_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu.Item(0).emergency_pat_no, eme_chi_edu.Item(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' cals receives the text box controls themselves, not their text, before any of its
        ' calculation routines runs.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        ' status_type.Text is compared with a number, so the text is converted numerically, and
        ' non-numeric text throws. Values 1 to 4 each refill their own eight Form1 tables by
        ' family and plan keys and call a different cals routine. Any other value skips
        ' recalculation.
        If status_type.Text = 1 Then
            ''計算を実行
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)
            ' The refills come first so Form1's dataset holds current rows when it is passed to
            ' cals.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 2 Then
            ''計算を実行
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Same order as the first branch: eight refills, then the routine for this status.
            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 3 Then
            ''計算を実行
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Same order again, with the third group of eight tables.
            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 4 Then
            ''計算を実行
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Last group of eight tables and its routine. No later branch exists, so nothing is
            ' recalculated for other status values.
            cals.subinc_chi_edu_all_cal(Form1)
        End If

    End Sub
End Class
