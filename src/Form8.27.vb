' On leaving the fifth university-year cost box, the form saves pending edits and projects that
' cost forward with compound growth. It then writes back the projected value, the six-box
' university total, and the whole-schooling totals through table adapter queries. Each query uses
' the family and pattern numbers from family_no_text and fami_pat_no_text, and the code reads the
' first row of each result, so those queries must return data. After saving, it refills its own
' table. Depending on status_type, it also refills eight matching tables on Form1 and runs one
' cals routine with Form1.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub uni5_val_text_Validated(sender As Object, e As EventArgs) Handles uni5_val_text.Validated
        ' Commits the pending edit in the bound row first, so the UpdateAll on the next line saves
        ' the value just typed.
        EmechiedutblBindingSource.EndEdit()
        ' Saving here, before the queries below, lets GetData return the new uni5 value rather
        ' than the one stored earlier.
        TableAdapterManager1.UpdateAll(MoneyDataSet)
        ' Only the first row of this result is used, for its pre-university fields and its keys;
        ' an empty result makes every (0) index below throw.
        Dim Eme_chi_edu_tbl As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim Fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date() As String = Split(Fam_pat_tbl(0).base_date, "/")
        ' education_up_per is a percentage, so 2 becomes the growth factor 1.02 below.
        Dim Increase_budget_pay As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim recent_edu_per As Decimal = Increase_budget_pay(0).education_up_per
        ' Finds the child's row through child_edu_fs_no from the education row; its age sets how
        ' many growth steps apply.
        Dim Fam_stru As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tbl(0).child_edu_fs_no)
        ' Ends as a count from 0 to 6 and adds directly to the exponent below.
        Dim uni_class As Double = 0
        ' A field equal to Nothing means it holds its default zero, so a zero counts as unset.
        ' Each set field adds 1. For example, preuni1 and preuni3 set gives 2.
        If Eme_chi_edu_tbl(0).preuni1_val <> Nothing Then
            uni_class = uni_class + 1
        End If
        If Eme_chi_edu_tbl(0).preuni2_val <> Nothing Then
            uni_class = uni_class + 1
        End If
        If Eme_chi_edu_tbl(0).preuni3_val <> Nothing Then
            uni_class = uni_class + 1
        End If
        If Eme_chi_edu_tbl(0).preuni4_val <> Nothing Then
            uni_class = uni_class + 1
        End If
        If Eme_chi_edu_tbl(0).preuni5_val <> Nothing Then
            uni_class = uni_class + 1
        End If
        If Eme_chi_edu_tbl(0).preuni6_val <> Nothing Then
            uni_class = uni_class + 1
        End If
        ' An empty box counts as 0.
        Dim uni5_val As Integer = box_val(uni5_val_text.Text)
        Dim uni5_upval As Integer
        ' The exponent is 21 plus the pre-university count minus the child's age. For example, age
        ' 10 with no pre-university years gives 21 + 0 - 10 = 11, and age 10 with two gives 13.
        Dim currentyear As Integer = (23 + uni_class - Fam_stru(0).age - 2)
        ' Compound growth over currentyear steps, rounded when stored in the Integer. For example,
        ' 2 percent over 11 steps on 1000 gives 1000 × 1.02^11 ≈ 1243.37, stored as 1243. If the
        ' age is above 21 plus the count, the exponent is negative and the value shrinks.
        uni5_upval = ((1 + recent_edu_per / 100) ^ (currentyear)) * uni5_val
        ' Saves only the projected fifth-year value, on the row chosen by the emergency pattern
        ' and child education numbers of the first row.
        Eme_chi_edu_tblTableAdapter.uni5_upval_up(uni5_upval, family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tbl(0).emergency_pat_no, Eme_chi_edu_tbl(0).child_edu_no)
        ' The total is built from the six textboxes, not from the stored row. An empty box counts
        ' as 0.
        uni_all_val.Text = box_val(uni1_val_text.Text) + box_val(uni2_val_text.Text) + box_val(uni3_val_text.Text) + box_val(uni4_val_text.Text) + box_val(uni5_val_text.Text) + box_val(uni6_val_text.Text)
        ' The total is saved from the textbox text, so the stored figure matches what the form
        ' shows.
        Eme_chi_edu_tblTableAdapter.univ_school_val_up(uni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tbl(0).emergency_pat_no, Eme_chi_edu_tbl(0).child_edu_no)

        ' Both stay 0 when the query below returns no rows.
        Dim chi_edu_all_val As Integer
        Dim chi_edu_all_upval As Integer
        ' Queried again after the two updates above, so the sums below see the new uni5_upval.
        Dim Eme_chi_edu_tbl_get As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        If Eme_chi_edu_tbl_get.Rows.Count > 0 Then
            ' Each pass assigns rather than adds, so after the loop both totals hold the sums of
            ' the last row returned.
            For i = 0 To Eme_chi_edu_tbl_get.Rows.Count - 1
                ' Adds the 24 entered yearly values: kind 1 to 6, ele 1 to 6, mid 1 to 3, high 1
                ' to 3 and uni 1 to 6.
                chi_edu_all_val = Eme_chi_edu_tbl_get(i).kind1_val + Eme_chi_edu_tbl_get(i).kind2_val + Eme_chi_edu_tbl_get(i).kind3_val + Eme_chi_edu_tbl_get(i).kind4_val + Eme_chi_edu_tbl_get(i).kind5_val + Eme_chi_edu_tbl_get(i).kind6_val + Eme_chi_edu_tbl_get(i).ele1_val + Eme_chi_edu_tbl_get(i).ele2_val + Eme_chi_edu_tbl_get(i).ele3_val + Eme_chi_edu_tbl_get(i).ele4_val + Eme_chi_edu_tbl_get(i).ele5_val + Eme_chi_edu_tbl_get(i).ele6_val + Eme_chi_edu_tbl_get(i).mid1_val + Eme_chi_edu_tbl_get(i).mid2_val + Eme_chi_edu_tbl_get(i).mid3_val + Eme_chi_edu_tbl_get(i).high1_val + Eme_chi_edu_tbl_get(i).high2_val + Eme_chi_edu_tbl_get(i).high3_val + Eme_chi_edu_tbl_get(i).uni1_val + Eme_chi_edu_tbl_get(i).uni2_val + Eme_chi_edu_tbl_get(i).uni3_val + Eme_chi_edu_tbl_get(i).uni4_val + Eme_chi_edu_tbl_get(i).uni5_val + Eme_chi_edu_tbl_get(i).uni6_val
                ' The same 24 years, using the projected upval fields instead of the entered ones.
                chi_edu_all_upval = Eme_chi_edu_tbl_get(i).kind1_upval + Eme_chi_edu_tbl_get(i).kind2_upval + Eme_chi_edu_tbl_get(i).kind3_upval + Eme_chi_edu_tbl_get(i).kind4_upval + Eme_chi_edu_tbl_get(i).kind5_upval + Eme_chi_edu_tbl_get(i).kind6_upval + Eme_chi_edu_tbl_get(i).ele1_upval + Eme_chi_edu_tbl_get(i).ele2_upval + Eme_chi_edu_tbl_get(i).ele3_upval + Eme_chi_edu_tbl_get(i).ele4_upval + Eme_chi_edu_tbl_get(i).ele5_upval + Eme_chi_edu_tbl_get(i).ele6_upval + Eme_chi_edu_tbl_get(i).mid1_upval + Eme_chi_edu_tbl_get(i).mid2_upval + Eme_chi_edu_tbl_get(i).mid3_upval + Eme_chi_edu_tbl_get(i).high1_upval + Eme_chi_edu_tbl_get(i).high2_upval + Eme_chi_edu_tbl_get(i).high3_upval + Eme_chi_edu_tbl_get(i).uni1_upval + Eme_chi_edu_tbl_get(i).uni2_upval + Eme_chi_edu_tbl_get(i).uni3_upval + Eme_chi_edu_tbl_get(i).uni4_upval + Eme_chi_edu_tbl_get(i).uni5_upval + Eme_chi_edu_tbl_get(i).uni6_upval

            Next
        End If
        chi_edu_all_val_text.Text = chi_edu_all_val
        chi_edu_all_upval_text.Text = chi_edu_all_upval
        ' Both totals go to the same row keys as the earlier updates, so one row holds the
        ' per-year and summed figures.
        Eme_chi_edu_tblTableAdapter.all_val_up(chi_edu_all_val, family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tbl(0).emergency_pat_no, Eme_chi_edu_tbl(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tbl(0).emergency_pat_no, Eme_chi_edu_tbl(0).child_edu_no)
        ' Refilling the bound table replaces the rows the form displays with what is now stored,
        ' including the new totals.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' Gives cals the key textboxes themselves, not their text, before one of its routines is
        ' called below.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' status_type text is compared as a number, and only the values 1 to 4 refresh Form1; any
        ' other value ends the method after the save. Each branch refills that status's eight
        ' Form1 tables with the same two keys, then calls one cals routine with Form1.
        If status_type.Text = 1 Then
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Status 1 ends with maineme_chi_edu_all_cal, status 2 with subeme, status 3 with
            ' maininc and status 4 with subinc.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 2 Then
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 3 Then
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 4 Then
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.subinc_chi_edu_all_cal(Form1)
        End If

    End Sub
End Class
