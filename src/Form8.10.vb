' Recomputes a child's education fund figures once the fourth elementary-year amount box passes
' validation. The handler saves pending edits to the database. It grows the entered amount by a
' compound rate over the years left before that school year and stores the result. It then stores
' the school subtotal and rebuilds the overall totals from freshly read rows. Last, it reloads
' this form's table and, by status type, eight of Form1's tables before handing Form1 to one cals
' routine. The family and pattern numbers typed in the text boxes key every read and write, so
' both must parse as integers or CInt throws.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub ele4_val_text_Validated(sender As Object, e As EventArgs) Handles ele4_val_text.Validated
        ' Commit the edit in progress to the bound row first, so UpdateAll below saves it and the
        ' GetData reads after it see the new value.
        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        ' 1. 학교 비상비 값 가져와서 업데이트
        Dim eme_che_edu As moneyDataSet.eme_chi_edu_tblDataTable
        ' Every later write is keyed by emergency_pat_no and child_edu_no from row 0 of this
        ' result, so an empty result throws on the first (0) index.
        eme_che_edu = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))

        Dim fam_pat As moneyDataSet.fam_pat_tblDataTable
        fam_pat = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim date_parts() As String = Split(fam_pat(0).base_date, "/")

        Dim inc_buget_pay As moneyDataSet.increase_budget_pay_tblDataTable
        inc_buget_pay = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

        Dim ele4_up_rate As Decimal
        ' A percentage, so 3 means 3% growth per year.
        ele4_up_rate = inc_buget_pay(0).education_up_per

        Dim fam_stru As moneyDataSet.fam_stru_tblDataTable
        ' Looks up the child's family-structure row through child_edu_fs_no, only to get the age
        ' used just below.
        fam_stru = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_che_edu(0).child_edu_fs_no)
        Dim ele4_val As Integer = box_val(ele4_val_text.Text)
        Dim ele4_upval As Integer
        ' Years of growth until the target school year, 9 minus the age: age 5 gives 4, age 9
        ' gives 0 and leaves the amount unchanged, and an age above 9 gives a negative exponent
        ' that shrinks it.
        Dim ele_up_year As Integer = 12 - fam_stru(0).age - 3
        ' Compound growth: with rate 3, 4 years and 1,000,000 entered, 1.03^4 × 1,000,000 =
        ' 1,125,508.81, which the Integer assignment rounds to 1,125,509.
        ele4_upval = Math.Pow(1 + ele4_up_rate / 100, ele_up_year) * ele4_val

        ' Stores only the grown amount; the entered amount itself reached the database through
        ' UpdateAll above.
        Eme_chi_edu_tblTableAdapter.ele4_upval_up(ele4_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_che_edu(0).emergency_pat_no, eme_che_edu(0).child_edu_no)

        '2.학교 비상비 총액  업데이트
        ele_all_val.Text = box_val(ele1_val_text.Text) + box_val(ele2_val_text.Text) + box_val(ele3_val_text.Text) + box_val(ele4_val_text.Text) + box_val(ele5_val_text.Text) + box_val(ele6_val_text.Text)
        ' The subtotal is parsed back from the label text, so that text must stay a whole number.
        Eme_chi_edu_tblTableAdapter.ele_school_val_up(CInt(ele_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_che_edu(0).emergency_pat_no, eme_che_edu(0).child_edu_no)

        '3. 총액 업데이트 
        Dim all_val As Integer
        Dim upall_val As Integer
        Dim eme_chi_edu_total As moneyDataSet.eme_chi_edu_tblDataTable
        ' Re-read after the two updates above, so the sums below include the values just written.
        eme_chi_edu_total = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))

        ' Each pass replaces the two sums rather than adding to them, so the stored totals come
        ' from the last row returned; with no rows both stay 0.
        If eme_chi_edu_total.Rows.Count > 0 Then
            For i As Integer = 0 To eme_chi_edu_total.Rows.Count - 1

                ' Adds all 24 plain amounts across kindergarten, elementary, middle, high and
                ' university years for this row.
                all_val = CInt(eme_chi_edu_total(i).kind1_val + eme_chi_edu_total(i).kind2_val + eme_chi_edu_total(i).kind3_val + eme_chi_edu_total(i).kind4_val + eme_chi_edu_total(i).kind5_val + eme_chi_edu_total(i).kind6_val + eme_chi_edu_total(i).ele1_val + eme_chi_edu_total(i).ele2_val + eme_chi_edu_total(i).ele3_val + eme_chi_edu_total(i).ele4_val + eme_chi_edu_total(i).ele5_val + eme_chi_edu_total(i).ele6_val + eme_chi_edu_total(i).mid1_val + eme_chi_edu_total(i).mid2_val + eme_chi_edu_total(i).mid3_val + eme_chi_edu_total(i).high1_val + eme_chi_edu_total(i).high2_val + eme_chi_edu_total(i).high3_val + eme_chi_edu_total(i).uni1_val + eme_chi_edu_total(i).uni2_val + eme_chi_edu_total(i).uni3_val + eme_chi_edu_total(i).uni4_val + eme_chi_edu_total(i).uni5_val + eme_chi_edu_total(i).uni6_val)

                ' The same 24 positions, using the grown amounts instead.
                upall_val = CInt(eme_chi_edu_total(i).kind1_upval + eme_chi_edu_total(i).kind2_upval + eme_chi_edu_total(i).kind3_upval + eme_chi_edu_total(i).kind4_upval + eme_chi_edu_total(i).kind5_upval + eme_chi_edu_total(i).kind6_upval + eme_chi_edu_total(i).ele1_upval + eme_chi_edu_total(i).ele2_upval + eme_chi_edu_total(i).ele3_upval + eme_chi_edu_total(i).ele4_upval + eme_chi_edu_total(i).ele5_upval + eme_chi_edu_total(i).ele6_upval + eme_chi_edu_total(i).mid1_upval + eme_chi_edu_total(i).mid2_upval + eme_chi_edu_total(i).mid3_upval + eme_chi_edu_total(i).high1_upval + eme_chi_edu_total(i).high2_upval + eme_chi_edu_total(i).high3_upval + eme_chi_edu_total(i).uni1_upval + eme_chi_edu_total(i).uni2_upval + eme_chi_edu_total(i).uni3_upval + eme_chi_edu_total(i).uni4_upval + eme_chi_edu_total(i).uni5_upval + eme_chi_edu_total(i).uni6_upval)
            Next
        End If
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = upall_val
        ' Written to the row found at the start; its keys were not changed by the updates in
        ' between.
        Eme_chi_edu_tblTableAdapter.all_val_up(CInt(all_val), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_che_edu(0).emergency_pat_no, eme_che_edu(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(CInt(upall_val), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_che_edu(0).emergency_pat_no, eme_che_edu(0).child_edu_no)

        ' Reload the form's bound table so the grid shows the values just stored rather than the
        ' pre-update copy.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))

        ' Passes the text box controls themselves, not their text, and does so before the cals
        ' call below.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        '4. 총액 계산하기 
        If status_type.Text = 1 Then
            ' Status 1: refresh Form1's eight tables for this family and pattern before the
            ' calculation reads Form1. Comparing the text to a number converts it, so non-numeric
            ' status text throws, and a status outside 1 to 4 skips recalculation.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

            ' Runs only after all eight fills, so the calculation works on current data.
            cals.maineme_chi_edu_all_cal(Form1)

        ElseIf status_type.Text = 2 Then
            ' Status 2 reloads the same eight-table layout from its own adapters and then runs the
            ' sub calculation.
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

            cals.subeme_chi_edu_all_cal(Form1)

        ElseIf status_type.Text = 3 Then

            ' Status 3 follows the same pattern with the maininc routine.
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 4 Then
            ' Status 4 follows the same pattern with the subinc routine.
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

            cals.subinc_chi_edu_all_cal(Form1)
        End If

    End Sub
End Class
