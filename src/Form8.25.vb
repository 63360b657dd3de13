' When the third university-year amount box passes validation, the handler saves pending edits,
' projects that amount forward at the education increase rate and stores it. It then recomputes
' the university total and the child's overall entered and projected totals in the database. Next
' it refills this form's education table. Finally, by status type, it refills the matching eight
' tables on Form1 and hands Form1 to a cals routine. Every query and update is keyed by the family
' and pattern number boxes, and row updates also use the emergency pattern and child education
' numbers of the first education row.
Imports System.Data.SqlServerCe
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each query result is read at index 0 with no row-count check, so an empty education,
    ''' pattern, increase or family structure result throws before anything after it runs.
    ''' </summary>
    Private Sub uni3_val_text_Validated(sender As Object, e As System.EventArgs) Handles uni3_val_text.Validated


        ' EndEdit pushes the edit in the bound controls into MoneyDataSet before UpdateAll writes
        ' it, so the stored uni values match what was typed; with the order swapped, the old
        ' values would be saved.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        ' Only row 0 of this result is used, as the source of the keys for the row-level updates
        ' below.
        Dim edu = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim dt = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim dt_base As String() = Split(dt(0).base_date, "/")
        ' education_up_per is a percentage; below it becomes the yearly growth factor 1 +
        ' udper/100.
        Dim inc = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim udper = inc(0).education_up_per

        ' Looks up the family structure member that the first education row points to; that
        ' member's age sets the exponent below.
        Dim dt_fam_stru = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, edu(0).child_edu_fs_no)

        ' Each nonzero pre-university slot adds 1, so yo counts the filled slots. For example, slots 1
        ' and 3 give yo = 2.
        Dim yo As Double = 0
        If edu(0).preuni1_val <> 0 Then
            yo = yo + 1
        End If
        If edu(0).preuni2_val <> 0 Then
            yo = yo + 1
        End If
        If edu(0).preuni3_val <> 0 Then
            yo = yo + 1
        End If
        If edu(0).preuni4_val <> 0 Then
            yo = yo + 1
        End If
        If edu(0).preuni5_val <> 0 Then
            yo = yo + 1
        End If
        If edu(0).preuni6_val <> 0 Then
            yo = yo + 1
        End If

        ' An empty box counts as 0.
        Dim val As Integer = box_val(uni3_val_text.Text)
        ' The exponent is 23 plus the filled pre-university slots, minus the member's age, minus
        ' 4. For example, yo = 6 and age 10 give b = 15; an age above 19 + yo makes b negative, so
        ' the amount shrinks instead of grows.
        Dim b As Integer = 23 + yo - dt_fam_stru(0).age - 4
        ' Compound growth, rounded to a whole number by the Integer assignment. For example, udper
        ' = 2, b = 15 and val = 100000 give 1.02^15 ≈ 1.34587, so valup = 134587.
        Dim valup As Integer = (1 + (udper / 100)) ^ b * val
        ' Only the third-year projected column is written here; the other years' projected columns
        ' keep their stored values.
        Eme_chi_edu_tblTableAdapter.uni3_upval_up(valup, family_no_text.Text, fami_pat_no_text.Text, edu(0).emergency_pat_no, edu(0).child_edu_no)

        ' This adds the entered, unprojected values of all six year boxes; an empty box counts as 0.
        uni_all_val.Text = box_val(uni1_val_text.Text) + box_val(uni2_val_text.Text) + box_val(uni3_val_text.Text) + box_val(uni4_val_text.Text) + box_val(uni5_val_text.Text) + box_val(uni6_val_text.Text)
        ' The total is passed as the text box's string and converted implicitly to the column's
        ' type.
        Eme_chi_edu_tblTableAdapter.univ_school_val_up(uni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, edu(0).emergency_pat_no, edu(0).child_edu_no)


        Dim allval As Integer
        Dim upallval As Integer
        ' The rows are queried again after the updates above, so the sums include the uni values
        ' and the projected third-year value just written.
        Dim dt_edu = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        If dt_edu.Rows.Count > 0 Then
            ' Each pass overwrites allval and upallval, so the kept values are those of the last
            ' row returned; with no rows both stay 0.
            For j = 0 To dt_edu.Rows.Count - 1
                ' Sums the 24 entered columns: six kind, six ele, three mid, three high and six
                ' uni.
                allval = dt_edu(j).kind1_val + dt_edu(j).kind2_val + dt_edu(j).kind3_val + dt_edu(j).kind4_val + dt_edu(j).kind5_val + dt_edu(j).kind6_val + dt_edu(j).ele1_val + dt_edu(j).ele2_val + dt_edu(j).ele3_val + dt_edu(j).ele4_val + dt_edu(j).ele5_val + dt_edu(j).ele6_val + dt_edu(j).mid1_val + dt_edu(j).mid2_val + dt_edu(j).mid3_val + dt_edu(j).high1_val + dt_edu(j).high2_val + dt_edu(j).high3_val + dt_edu(j).uni1_val + dt_edu(j).uni2_val + dt_edu(j).uni3_val + dt_edu(j).uni4_val + dt_edu(j).uni5_val + dt_edu(j).uni6_val
                upallval = dt_edu(j).kind1_upval + dt_edu(j).kind2_upval + dt_edu(j).kind3_upval + dt_edu(j).kind4_upval + dt_edu(j).kind5_upval + dt_edu(j).kind6_upval + dt_edu(j).ele1_upval + dt_edu(j).ele2_upval + dt_edu(j).ele3_upval + dt_edu(j).ele4_upval + dt_edu(j).ele5_upval + dt_edu(j).ele6_upval + dt_edu(j).mid1_upval + dt_edu(j).mid2_upval + dt_edu(j).mid3_upval + dt_edu(j).high1_upval + dt_edu(j).high2_upval + dt_edu(j).high3_upval + dt_edu(j).uni1_upval + dt_edu(j).uni2_upval + dt_edu(j).uni3_upval + dt_edu(j).uni4_upval + dt_edu(j).uni5_upval + dt_edu(j).uni6_upval
            Next
        End If
        chi_edu_all_val_text.Text = allval
        chi_edu_all_upval_text.Text = upallval
        ' Both totals go to the row identified by the first education row's emergency pattern and
        ' child education numbers.
        Eme_chi_edu_tblTableAdapter.all_val_up(allval, family_no_text.Text, fami_pat_no_text.Text, edu(0).emergency_pat_no, edu(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(upallval, family_no_text.Text, fami_pat_no_text.Text, edu(0).emergency_pat_no, edu(0).child_edu_no)

        ' Refilling the form's table makes the bound controls show the values written directly to
        ' the database above.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' The text box controls themselves, not their Text, are handed to cals before a cals
        ' routine runs.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' status_type.Text is compared with numbers by implicit conversion, so non-numeric text
        ' throws; a value outside 1 to 4 leaves Form1 untouched.
        If status_type.Text = 1 Then
            ' All eight status-1 tables on Form1 are refilled before the cals routine runs, so it
            ' works from the totals just saved.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 2 Then

            ' Same sequence for status 2, with the tbl2 set and the sub routine.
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

            ' Same sequence for status 3, with the tbl3 set and maininc_chi_edu_all_cal.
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
            ' Same sequence for status 4, with the tbl4 set and subinc_chi_edu_all_cal.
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
