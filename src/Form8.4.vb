' Recalculates and saves an education record after its kind4 amount is edited. The handler commits
' pending grid edits, reads the plan's education growth rate and the linked person's age, projects
' the entered amount forward, and writes the projected value, the stage total and the overall
' totals straight to the database through query methods. It then reloads this form's table.
' Depending on the status code, it also refills one of four sets of eight tables on Form1 and
' calls the matching summary calculation in cals.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs after kind4_val_text passes validation. Every lookup below is keyed on family_no_text
    ''' and fami_pat_no_text, so both must already hold the current record's keys.
    ''' </summary>
    Private Sub kind4_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind4_val_text.Validated

        ' Edits are committed and saved first, so the GetData queries that follow read the saved
        ' row rather than stale database values.
        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        Dim eme_chi_edu_flag As moneyDataSet.eme_chi_edu_tblDataTable
        ' Only row 0 of this result is used as the target record. At least one row must match the
        ' four filters, or the indexing below throws.
        eme_chi_edu_flag = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim base_date As moneyDataSet.fam_pat_tblDataTable
        base_date = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim date_kind As String()
        date_kind = Split(base_date(0).base_date, "/")

        Dim budget_up As moneyDataSet.increase_budget_pay_tblDataTable
        budget_up = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim budget_up_per As Decimal
        ' A percentage per year: 2 means 2% growth each year.
        budget_up_per = budget_up(0).education_up_per

        Dim fam_stru_age_val As moneyDataSet.fam_stru_tblDataTable
        ' The age comes from the structure row whose number is stored in child_edu_fs_no on the
        ' target record.
        fam_stru_age_val = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_flag(0).child_edu_fs_no)

        Dim kind4_val_now As Integer
        ' An empty box counts as 0.
        kind4_val_now = box_val(kind4_val_text.Text)
        Dim kind4_val_up As Integer
        Dim up_time As Integer

        ' This works out to 3 minus the age. For example, age 1 gives 2 years of growth and age 3
        ' gives none. Age 5 gives -2, so the projection shrinks the amount.
        up_time = 6 - fam_stru_age_val(0).age - 3

        ' Compound growth: 100000 at 2% for 2 years is 100000 × 1.02^2 = 104040. The Double result
        ' is converted to Integer on assignment, so fractions are rounded away and a very large
        ' result overflows.
        kind4_val_up = kind4_val_now * (1 + budget_up_per / 100) ^ up_time

        'update sql command
        Eme_chi_edu_tblTableAdapter.kind4_upval_up(kind4_val_up, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_flag(0).emergency_pat_no, eme_chi_edu_flag(0).child_edu_no)

        ' The stage total is taken from the six text boxes, not from the database. An empty box
        ' counts as 0.
        kind_all_val.Text = box_val(kind1_val_text.Text) + box_val(kind2_val_text.Text) + box_val(kind3_val_text.Text) + box_val(kind4_val_text.Text) + box_val(kind5_val_text.Text) + box_val(kind6_val_text.Text)

        ' The stored stage total is the text just computed on screen, so it matches what the user
        ' sees.
        Eme_chi_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_flag(0).emergency_pat_no, eme_chi_edu_flag(0).child_edu_no)

        Dim all_val As Integer
        Dim upall_val As Integer
        Dim all_eme_chi_edu_flag As moneyDataSet.eme_chi_edu_tblDataTable

        ' The rows are read again after the direct updates above, so the sums include the new
        ' kind4 projection and stage total.
        all_eme_chi_edu_flag = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim i As Integer

        ' Each pass assigns rather than adds. After the loop, all_val and upall_val hold the sums
        ' for the last row returned. If no rows come back, both stay 0.
        If all_eme_chi_edu_flag.Rows.Count > 0 Then

            For i = 0 To all_eme_chi_edu_flag.Rows.Count - 1

                ' Adds the 24 entered amounts: six kind, six ele, three mid, three high and six
                ' uni columns.
                all_val = all_eme_chi_edu_flag(i).kind1_val + all_eme_chi_edu_flag(i).kind2_val + all_eme_chi_edu_flag(i).kind3_val + all_eme_chi_edu_flag(i).kind4_val + all_eme_chi_edu_flag(i).kind5_val + all_eme_chi_edu_flag(i).kind6_val + all_eme_chi_edu_flag(i).ele1_val + all_eme_chi_edu_flag(i).ele2_val + all_eme_chi_edu_flag(i).ele3_val + all_eme_chi_edu_flag(i).ele4_val + all_eme_chi_edu_flag(i).ele5_val + all_eme_chi_edu_flag(i).ele6_val + all_eme_chi_edu_flag(i).mid1_val + all_eme_chi_edu_flag(i).mid2_val + all_eme_chi_edu_flag(i).mid3_val + all_eme_chi_edu_flag(i).high1_val + all_eme_chi_edu_flag(i).high2_val + all_eme_chi_edu_flag(i).high3_val + all_eme_chi_edu_flag(i).uni1_val + all_eme_chi_edu_flag(i).uni2_val + all_eme_chi_edu_flag(i).uni3_val + all_eme_chi_edu_flag(i).uni4_val + all_eme_chi_edu_flag(i).uni5_val + all_eme_chi_edu_flag(i).uni6_val

                ' The same 24 stages, using the projected upval columns instead of the entered
                ' values.
                upall_val = all_eme_chi_edu_flag(i).kind1_upval + all_eme_chi_edu_flag(i).kind2_upval + all_eme_chi_edu_flag(i).kind3_upval + all_eme_chi_edu_flag(i).kind4_upval + all_eme_chi_edu_flag(i).kind5_upval + all_eme_chi_edu_flag(i).kind6_upval + all_eme_chi_edu_flag(i).ele1_upval + all_eme_chi_edu_flag(i).ele2_upval + all_eme_chi_edu_flag(i).ele3_upval + all_eme_chi_edu_flag(i).ele4_upval + all_eme_chi_edu_flag(i).ele5_upval + all_eme_chi_edu_flag(i).ele6_upval + all_eme_chi_edu_flag(i).mid1_upval + all_eme_chi_edu_flag(i).mid2_upval + all_eme_chi_edu_flag(i).mid3_upval + all_eme_chi_edu_flag(i).high1_upval + all_eme_chi_edu_flag(i).high2_upval + all_eme_chi_edu_flag(i).high3_upval + all_eme_chi_edu_flag(i).uni1_upval + all_eme_chi_edu_flag(i).uni2_upval + all_eme_chi_edu_flag(i).uni3_upval + all_eme_chi_edu_flag(i).uni4_upval + all_eme_chi_edu_flag(i).uni5_upval + all_eme_chi_edu_flag(i).uni6_upval

            Next i

        End If

        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = upall_val

        ' Both totals are written to the record picked at the start, identified by
        ' emergency_pat_no and child_edu_no from that first query.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_flag(0).emergency_pat_no, eme_chi_edu_flag(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_flag(0).emergency_pat_no, eme_chi_edu_flag(0).child_edu_no)

        ' The query methods above write straight to the database and bypass MoneyDataSet, so the
        ' bound table is refilled to show the new values.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' These lines pass the TextBox controls themselves, not copies of their text, so cals
        ' reads whatever those boxes hold when it runs.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text


        ' The Text is converted to a number for the comparison, so non-numeric text raises an
        ' exception. Any value other than 1 to 4 refreshes nothing on Form1.
        If status_type.Text = 1 Then

            ' The eight tables are refilled before the summary call, so that calculation reads the
            ' values saved above.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)


            ' Status 1 pairs the tbl1_ tables with maineme_chi_edu_all_cal.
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

            ' Status 2 pairs the tbl2_ tables with subeme_chi_edu_all_cal.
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

            ' Status 3 pairs the tbl3_ tables with maininc_chi_edu_all_cal.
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

            ' Status 4 pairs the tbl4_ tables with subinc_chi_edu_all_cal.
            cals.subinc_chi_edu_all_cal(Form1)

        End If

    End Sub

End Class
