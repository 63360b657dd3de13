' Recomputes a child's stored education costs when the second- or third-year high school amount
' box loses focus after a valid edit. Each handler commits the bound edit and saves the dataset.
' It then reloads the child's rows, the plan's yearly education increase rate and the child's age,
' and grows the typed amount by that rate compounded up to the matching school year. It writes the
' grown amount, the three-year high school subtotal and the overall plain and grown totals back
' through adapter queries. It refills this form's table and Form1's table for the education type,
' then runs cals.chi_edu_all_cal on Form1. The two handlers differ only in the box read, the year
' offset and the query that stores the grown amount.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every read below is keyed by family_no_text, fami_pat_no_text and edu_type through CInt, so
    ''' non-numeric text there raises InvalidCastException after the save on the next two lines has
    ''' already run.
    ''' </summary>
    Private Sub high2_val_text_Validated(sender As Object, e As System.EventArgs) Handles high2_val_text.Validated
        ' EndEdit pushes the pending edit from the bound controls into MoneyDataSet; without it
        ' UpdateAll would not see the value just typed, and the reads below would return the old
        ' one.
        ChildedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)
        ' Only row 0 is used, for its child_edu_no and child_edu_fs_no keys; an empty result
        ' throws on the (0) index.
        Dim chi_edu_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam_pat_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim base_date_parts() As String = Split(fam_pat_tbl(0).base_date, "/")
        Dim inc_pay_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' The code divides this percentage by 100 and compounds it once per year of year_count.
        Dim edu_up_per As Decimal = inc_pay_tbl(0).education_up_per
        ' child_edu_fs_no links the education row to the family-structure row whose age drives the
        ' year count.
        Dim fam_stru_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_fs_no)
        Dim cur_val As Integer = box_val(high2_val_text)
        Dim up_val As Integer
        ' For example, a child aged 10 gives 18 - 10 - 2 = 6 years. At age 16 the count is 0 and
        ' the amount is stored unchanged; above 16 it is negative, and the power shrinks the
        ' amount.
        Dim year_count As Integer = 18 - fam_stru_tbl(0).age - 2
        ' The power is taken in Double, then CInt rounds to the nearest whole number, with halves
        ' going to the even neighbour. For example, 100000 at 2% over 6 years is 1.02^6 × 100000 ≈
        ' 112616.24, stored as 112616.
        up_val = CInt((1 + edu_up_per / 100) ^ year_count * cur_val)
        ' Writes straight to the database by the child's keys, bypassing MoneyDataSet, which is
        ' why the table is refilled further down.
        Child_edu_tblTableAdapter.high2_upval_up(up_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_no)

        ' Sums the three boxes as shown. An empty box counts as 0.
        high_all_val.Text = CStr(box_val(high1_val_text) + box_val(high2_val_text) + box_val(high3_val_text))
        ' The subtotal is read back from the label's text, so it is stored exactly as displayed.
        Child_edu_tblTableAdapter.high_school_val_up(CInt(high_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_no)

        Dim all_val, all_upval As Integer
        ' Reread after the update queries so all_upval includes the grown amount just written.
        Dim chi_edu_list As MONEY_BALANCE_PLANNING.moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim row_idx As Integer
        ' Each pass assigns rather than adds, so after the loop both totals hold only the last
        ' row's sums; with no rows they stay at 0.
        If chi_edu_list.Rows.Count > 0 Then
            For row_idx = 0 To chi_edu_list.Rows.Count - 1
                ' Plain total of 24 fields: six kind, six ele, three mid, three high and six uni
                ' amounts. A sum outside the Integer range raises OverflowException.
                all_val = CInt(chi_edu_list(row_idx).kind1_val + chi_edu_list(row_idx).kind2_val + chi_edu_list(row_idx).kind3_val + chi_edu_list(row_idx).kind4_val + chi_edu_list(row_idx).kind5_val + chi_edu_list(row_idx).kind6_val +
                    chi_edu_list(row_idx).ele1_val + chi_edu_list(row_idx).ele2_val + chi_edu_list(row_idx).ele3_val + chi_edu_list(row_idx).ele4_val + chi_edu_list(row_idx).ele5_val + chi_edu_list(row_idx).ele6_val +
                    chi_edu_list(row_idx).mid1_val + chi_edu_list(row_idx).mid2_val + chi_edu_list(row_idx).mid3_val +
                    chi_edu_list(row_idx).high1_val + chi_edu_list(row_idx).high2_val + chi_edu_list(row_idx).high3_val +
                    chi_edu_list(row_idx).uni1_val + chi_edu_list(row_idx).uni2_val + chi_edu_list(row_idx).uni3_val + chi_edu_list(row_idx).uni4_val + chi_edu_list(row_idx).uni5_val + chi_edu_list(row_idx).uni6_val)
                ' The same 24 stages, summed from their grown upval columns.
                all_upval = CInt(chi_edu_list(row_idx).kind1_upval + chi_edu_list(row_idx).kind2_upval + chi_edu_list(row_idx).kind3_upval + chi_edu_list(row_idx).kind4_upval + chi_edu_list(row_idx).kind5_upval + chi_edu_list(row_idx).kind6_upval +
                    chi_edu_list(row_idx).ele1_upval + chi_edu_list(row_idx).ele2_upval + chi_edu_list(row_idx).ele3_upval + chi_edu_list(row_idx).ele4_upval + chi_edu_list(row_idx).ele5_upval + chi_edu_list(row_idx).ele6_upval +
                    chi_edu_list(row_idx).mid1_upval + chi_edu_list(row_idx).mid2_upval + chi_edu_list(row_idx).mid3_upval +
                    chi_edu_list(row_idx).high1_upval + chi_edu_list(row_idx).high2_upval + chi_edu_list(row_idx).high3_upval +
                    chi_edu_list(row_idx).uni1_upval + chi_edu_list(row_idx).uni2_upval + chi_edu_list(row_idx).uni3_upval + chi_edu_list(row_idx).uni4_upval + chi_edu_list(row_idx).uni5_upval + chi_edu_list(row_idx).uni6_upval)
            Next
        End If
        chi_edu_all_val_text.Text = CStr(all_val)
        chi_edu_all_upval_text.Text = CStr(all_upval)
        ' Both totals go to the row with the same child_edu_no that received the per-year updates.
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_no)

        ' Reloads the bound table so the boxes show what the adapter queries wrote; the user's
        ' edit was already saved at the top, so the refill does not discard it.
        Child_edu_tblTableAdapter.Fill(MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        ' The text is compared with a number, so it is converted numerically. Types 1 to 8 each
        ' refresh Form1's table of that number, and any other value refreshes none.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If

        ' These fields receive the text box controls themselves, not their text, and both are set
        ' before chi_edu_all_cal is called.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        cals.chi_edu_all_cal(Form1)

    End Sub

    ''' <summary>
    ''' Third-year handler. It follows the second-year steps but reads high3_val_text and stores the
    ''' grown amount through high3_upval_up.
    ''' </summary>
    Private Sub high3_val_text_Validated(sender As Object, e As System.EventArgs) Handles high3_val_text.Validated
        ' The edit must reach the database before the reads below; reversing these two calls would
        ' save without the new value.
        ChildedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)
        Dim chi_edu_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam_pat_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim base_date_parts() As String = Split(fam_pat_tbl(0).base_date, "/")
        Dim inc_pay_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim edu_up_per As Decimal = inc_pay_tbl(0).education_up_per
        Dim fam_stru_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_fs_no)
        Dim cur_val As Integer = box_val(high3_val_text)
        Dim up_val As Integer
        ' One year less is subtracted than for the second year: a child aged 10 gives 18 - 10 - 1
        ' = 7 years, and the count reaches 0 at age 17.
        Dim year_count As Integer = 18 - fam_stru_tbl(0).age - 1
        ' For example, 100000 at 2% gives 1.02^7 × 100000 ≈ 114868.57, stored as 114869.
        up_val = CInt((1 + edu_up_per / 100) ^ year_count * cur_val)
        Child_edu_tblTableAdapter.high3_upval_up(up_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_no)

        ' Recomputed from all three boxes, so a third-year change also updates the high school
        ' subtotal.
        high_all_val.Text = CStr(box_val(high1_val_text) + box_val(high2_val_text) + box_val(high3_val_text))
        Child_edu_tblTableAdapter.high_school_val_up(CInt(high_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_no)

        Dim all_val, all_upval As Integer
        ' Read after high3_upval_up so the grown total below includes the new third-year value.
        Dim chi_edu_list As MONEY_BALANCE_PLANNING.moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim row_idx As Integer
        If chi_edu_list.Rows.Count > 0 Then
            For row_idx = 0 To chi_edu_list.Rows.Count - 1
                all_val = CInt(chi_edu_list(row_idx).kind1_val + chi_edu_list(row_idx).kind2_val + chi_edu_list(row_idx).kind3_val + chi_edu_list(row_idx).kind4_val + chi_edu_list(row_idx).kind5_val + chi_edu_list(row_idx).kind6_val +
                    chi_edu_list(row_idx).ele1_val + chi_edu_list(row_idx).ele2_val + chi_edu_list(row_idx).ele3_val + chi_edu_list(row_idx).ele4_val + chi_edu_list(row_idx).ele5_val + chi_edu_list(row_idx).ele6_val +
                    chi_edu_list(row_idx).mid1_val + chi_edu_list(row_idx).mid2_val + chi_edu_list(row_idx).mid3_val +
                    chi_edu_list(row_idx).high1_val + chi_edu_list(row_idx).high2_val + chi_edu_list(row_idx).high3_val +
                    chi_edu_list(row_idx).uni1_val + chi_edu_list(row_idx).uni2_val + chi_edu_list(row_idx).uni3_val + chi_edu_list(row_idx).uni4_val + chi_edu_list(row_idx).uni5_val + chi_edu_list(row_idx).uni6_val)
                all_upval = CInt(chi_edu_list(row_idx).kind1_upval + chi_edu_list(row_idx).kind2_upval + chi_edu_list(row_idx).kind3_upval + chi_edu_list(row_idx).kind4_upval + chi_edu_list(row_idx).kind5_upval + chi_edu_list(row_idx).kind6_upval +
                    chi_edu_list(row_idx).ele1_upval + chi_edu_list(row_idx).ele2_upval + chi_edu_list(row_idx).ele3_upval + chi_edu_list(row_idx).ele4_upval + chi_edu_list(row_idx).ele5_upval + chi_edu_list(row_idx).ele6_upval +
                    chi_edu_list(row_idx).mid1_upval + chi_edu_list(row_idx).mid2_upval + chi_edu_list(row_idx).mid3_upval +
                    chi_edu_list(row_idx).high1_upval + chi_edu_list(row_idx).high2_upval + chi_edu_list(row_idx).high3_upval +
                    chi_edu_list(row_idx).uni1_upval + chi_edu_list(row_idx).uni2_upval + chi_edu_list(row_idx).uni3_upval + chi_edu_list(row_idx).uni4_upval + chi_edu_list(row_idx).uni5_upval + chi_edu_list(row_idx).uni6_upval)
            Next
        End If
        ' Both totals are shown on this form before the adapter writes them and the table is
        ' refilled.
        chi_edu_all_val_text.Text = CStr(all_val)
        chi_edu_all_upval_text.Text = CStr(all_upval)
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), chi_edu_tbl(0).child_edu_no)

        Child_edu_tblTableAdapter.Fill(MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        ' Education types 1 to 8 map to Form1's numbered tables exactly as in the second-year
        ' handler.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If

        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        ' Runs last, after this form's and Form1's tables have been refilled with the new totals.
        cals.chi_edu_all_cal(Form1)

    End Sub

End Class
