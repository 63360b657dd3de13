' Recomputes a child's high-school cost plan when the amount typed into one of two text boxes is
' validated, with one handler for each box. Each handler saves pending edits and splits the
' entered total into three yearly amounts using the school master row. It scales each year by the
' education growth percentage, compounded over the years until that year, and writes the results
' with high_val_up. It then rereads rows for a fixed selector pair, shows and stores the summed
' base and grown totals, and passes the form to cals.maininc_chi_edu_all_cal. The two handlers
' follow the same steps and differ only in binding source, table adapter, selector numbers and
' labels.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Math

Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach each handler to its text box's Validated
    ''' event.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_high_school_val3 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_high_school_val2 As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Handles the second text box: derives three yearly amounts and their grown values, then
    ''' refreshes the stored and displayed totals.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_val2.Validated
        ' The edit is committed and the dataset saved before any read, because every GetData below
        ' queries the database and would otherwise miss the value just typed.
        Eme_chi_edu_tbl3_2BindingSource.EndEdit()

        TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim input_val As Double
        ' TryParse leaves input_val at 0 when the text is not a number, so bad input produces zero
        ' amounts instead of an error.
        Double.TryParse(maininc_chi_edu_high_school_val2.Text, input_val)

        Dim edudata2 = Eme_chi_edu_tbl3_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fampatdata3 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split as year/month/day, and the parts are later compared with numbers
        ' through implicit string conversion.
        Dim basedate() = Split(fampatdata3.Item(0).base_date, "/")

        Dim famincupperdata As moneyDataSet.increase_budget_pay_tblDataTable
        famincupperdata = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim main_val_kind_upper_per As Decimal
        ' This is a yearly percentage: 2 means each later year is multiplied by a further 1.02.
        main_val_kind_upper_per = famincupperdata.Item(0).education_up_per

        Dim famstrudata3 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, edudata2.Item(0).child_edu_fs_no)


        Dim ele_val, mid_val, high_val, univ_val As Double

        ' The master key is "高校" followed by high_school_mno. With no matching master row, nothing
        ' below runs and only the earlier UpdateAll has taken effect.
        Dim schoolname = "高校" & edudata2.Item(0).high_school_mno
        Dim schooldata = Edu_mstTableAdapter.GetData(schoolname)
        Dim ele_school_res1, ele_school_res2, ele_school_res3, mid_school_res1, mid_school_res2, mid_school_res3, high_school_res1, high_school_res2, high_school_res3, univ_school_res1, univ_school_res2, univ_school_res3 As Double
        Dim school_up_val1, school_up_val2, school_up_val3 As Double

        Dim base_year, base_month, base_day As String, ch_year As Double, i_val, sum_val As Double, ch_i_val As Integer
        Dim check_eme_data As moneyDataSet.eme_chi_edu_tblDataTable
        Dim eme_cou_val, uppe_cou_val As Double
        If schooldata.Rows.Count > 0 Then

            If edudata2.Item(0).sch_status_mno = "高校" Then
                If edudata2.Item(0).sch_status_grade = 1 Then
                    ' Grade 1 of high school splits the input in the ratio of first-year to
                    ' later-year cost. With first_year_money 300, next_year_money 200 and
                    ' school_age 3, sum_val is 700, so an input of 700000 gives 300000 for the
                    ' first year and 200000 for each later year. Ceiling rounds each part up.
                    sum_val = (schooldata(0).first_year_money + schooldata(0).next_year_money * (schooldata(0).school_age - 1))
                    high_school_res1 = Ceiling(input_val * schooldata(0).first_year_money / sum_val)
                    high_school_res2 = Ceiling(input_val * schooldata(0).next_year_money / sum_val)
                Else
                    ' In a later grade, only the remaining years share the input evenly: grade 2
                    ' of a 3-year school divides by 2, and grade 3 divides by 1.
                    high_school_res1 = Ceiling(input_val / (schooldata(0).school_age - edudata2.Item(0).sch_status_grade + 1))
                    high_school_res2 = high_school_res1
                End If
            ElseIf edudata2.Item(0).sch_status_mno = "大学" Then
                ' University status means high school is finished, so both amounts are zero.
                high_school_res1 = 0
                high_school_res2 = high_school_res1
            Else
                ' Any other status (kindergarten, elementary, junior high or empty) uses the same
                ' first/next ratio as grade 1.
                sum_val = (schooldata(0).first_year_money + schooldata(0).next_year_money * (schooldata(0).school_age - 1))
                high_school_res1 = Ceiling(input_val * schooldata(0).first_year_money / sum_val)
                high_school_res2 = Ceiling(input_val * schooldata(0).next_year_money / sum_val)
            End If


            ' i_val is the compounding exponent. It starts at zero, so the first slot still to be
            ' paid is not scaled.
            i_val = 0

            ' The grade checks do not test the status. They fill only the slots still ahead and
            ' leave past slots at zero. Grade 3 fills only the third slot, at factor^0.
            If edudata2.Item(0).sch_status_grade = 3 Then
                ele_school_res1 = 0
                school_up_val1 = 0
                mid_school_res1 = 0
                school_up_val2 = 0
                i_val = i_val
                ele_school_res2 = high_school_res2
                school_up_val3 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
            End If
            ' Grade 2 fills the second slot at factor^0 and the third at factor^1.
            If edudata2.Item(0).sch_status_grade = 2 Then
                ele_school_res1 = 0
                school_up_val1 = 0
                i_val = i_val
                mid_school_res1 = high_school_res2
                school_up_val2 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
                i_val = i_val + 1

                ele_school_res2 = high_school_res2
                school_up_val3 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
            End If
            ' Grade 1 fills the slots at factor^0, ^1 and ^2. The first slot takes the first-year
            ' amount and the others take the later-year amount.
            If edudata2.Item(0).sch_status_grade = 1 Then

                i_val = i_val
                ele_school_res1 = high_school_res1
                school_up_val1 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res1)
                i_val = i_val + 1
                mid_school_res1 = high_school_res2
                school_up_val2 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
                i_val = i_val + 1
                ele_school_res2 = high_school_res2
                school_up_val3 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
            End If

            ' Before high school, the exponent instead starts at the number of years until entry,
            ' and these assignments override anything the grade checks set.
            If edudata2.Item(0).sch_status_mno = "" Or edudata2.Item(0).sch_status_mno = "幼稚園" Or edudata2.Item(0).sch_status_mno = "小学校" Or edudata2.Item(0).sch_status_mno = "中学校" Then
                ' Without a birthday, ch_year stays at 0, so the exponent becomes 16 or 17.
                If famstrudata3(0).Isfam_birthdayNull = False Then

                    Dim chd_yobi = famstrudata3(0).fam_birthday
                    Dim chd_yobi2() = Split(chd_yobi, "/")
                    ch_year = basedate(0) - chd_yobi2(0)

                    ' A birthday on or before 1 April adds one year, and a base date on or before
                    ' 1 April subtracts one. For example, born 2010/5/10 with base 2024/6/1 gives
                    ' 14, so the exponent starts at 16 - 14 = 2.
                    If (chd_yobi2(1) = 4 And chd_yobi2(2) = 1) Or (chd_yobi2(1) < 4) Then
                        ch_year = ch_year + 1
                    End If
                End If
                If (basedate(1) = 4 And basedate(2) = 1) Or (basedate(1) < 4) Then
                    ch_year = ch_year - 1
                End If

                ch_i_val = 16 - ch_year
                i_val = ch_i_val

                ele_school_res1 = high_school_res1
                school_up_val1 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res1)
                i_val = i_val + 1
                mid_school_res1 = high_school_res2
                school_up_val2 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
                i_val = i_val + 1
                ele_school_res2 = high_school_res2
                school_up_val3 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
            End If

            ' The three slots and their grown values are written to this child's row before the
            ' totals are reread, so the totals include them.
            Eme_chi_edu_tblTableAdapter.high_val_up(ele_school_res1, mid_school_res1, ele_school_res2, school_up_val1, school_up_val2, school_up_val3, plan_sel_family_no.Text, sel_fami_pat_no.Text, edudata2(0).emergency_pat_no, edudata2(0).child_edu_no)
            ' The selector pair 2, 3 picks the rows totalled for this text box.
            check_eme_data = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 3)

            If check_eme_data.Rows.Count > 0 Then
                For mm_val = 0 To check_eme_data.Rows.Count - 1
                    ' Each pass overwrites both totals, so the values kept come from the last row
                    ' returned. With no rows, both stay 0.
                    eme_cou_val = check_eme_data(mm_val).kind_school_val + check_eme_data(mm_val).ele_school_val + check_eme_data(mm_val).mid_school_val + check_eme_data(mm_val).high_school_val + check_eme_data(mm_val).univ_school_val
                    ' The grown total adds the 24 yearly grown values and rounds to a whole
                    ' number, with halves away from zero (2.5 becomes 3).
                    uppe_cou_val = Math.Round(check_eme_data(mm_val).kind1_upval + check_eme_data(mm_val).kind2_upval + check_eme_data(mm_val).kind3_upval + check_eme_data(mm_val).kind4_upval + check_eme_data(mm_val).kind5_upval + check_eme_data(mm_val).kind6_upval + check_eme_data(mm_val).ele1_upval + check_eme_data(mm_val).ele2_upval + check_eme_data(mm_val).ele3_upval + check_eme_data(mm_val).ele4_upval + check_eme_data(mm_val).ele5_upval + check_eme_data(mm_val).ele6_upval + check_eme_data(mm_val).mid1_upval + check_eme_data(mm_val).mid2_upval + check_eme_data(mm_val).mid3_upval + check_eme_data(mm_val).high1_upval + check_eme_data(mm_val).high2_upval + check_eme_data(mm_val).high3_upval + check_eme_data(mm_val).uni1_upval + check_eme_data(mm_val).uni2_upval + check_eme_data(mm_val).uni3_upval + check_eme_data(mm_val).uni4_upval + check_eme_data(mm_val).uni5_upval + check_eme_data(mm_val).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            maininc_chi_edu_all_val_label2.Text = eme_cou_val
            maininc_chi_edu_all_upval_label2.Text = uppe_cou_val
            ' Both totals are stored under the same keys that high_val_up used.
            Eme_chi_edu_tblTableAdapter.all_val_up(eme_cou_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, edudata2(0).emergency_pat_no, edudata2(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(uppe_cou_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, edudata2(0).emergency_pat_no, edudata2(0).child_edu_no)
            ' cals receives the two selection text boxes before the overall recalculation runs
            ' against this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as the handler above for the third text box, using the
    ''' Eme_chi_edu_tbl3_3 sources, selector pair 3, 3 and the label3 pair.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_val3.Validated
        ' Saving first lets the reads below see the typed amount.
        Eme_chi_edu_tbl3_3BindingSource.EndEdit()

        TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim input_val As Double
        ' Non-numeric text parses as 0.
        Double.TryParse(maininc_chi_edu_high_school_val3.Text, input_val)

        Dim edudata2 = Eme_chi_edu_tbl3_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fampatdata3 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim basedate() = Split(fampatdata3.Item(0).base_date, "/")

        Dim famincupperdata As moneyDataSet.increase_budget_pay_tblDataTable
        famincupperdata = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim main_val_kind_upper_per As Decimal
        ' This growth percentage compounds once for each year ahead.
        main_val_kind_upper_per = famincupperdata.Item(0).education_up_per

        Dim famstrudata3 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, edudata2.Item(0).child_edu_fs_no)

        Dim ele_val, mid_val, high_val, univ_val As Double

        Dim schoolname = "高校" & edudata2.Item(0).high_school_mno
        ' When no master row matches, the handler stops here without writing any amounts.
        Dim schooldata = Edu_mstTableAdapter.GetData(schoolname)
        Dim ele_school_res1, ele_school_res2, ele_school_res3, mid_school_res1, mid_school_res2, mid_school_res3, high_school_res1, high_school_res2, high_school_res3, univ_school_res1, univ_school_res2, univ_school_res3 As Double
        Dim school_up_val1, school_up_val2, school_up_val3 As Double

        Dim base_year, base_month, base_day As String, ch_year As Double, i_val, sum_val As Double, ch_i_val As Integer
        Dim check_eme_data As moneyDataSet.eme_chi_edu_tblDataTable
        Dim eme_cou_val, uppe_cou_val As Double
        If schooldata.Rows.Count > 0 Then

            ' The split is the same as above: proportional for grade 1 or before high school, even
            ' over the remaining years in later grades, and zero at university.
            If edudata2.Item(0).sch_status_mno = "高校" Then
                If edudata2.Item(0).sch_status_grade = 1 Then
                    sum_val = (schooldata(0).first_year_money + schooldata(0).next_year_money * (schooldata(0).school_age - 1))
                    high_school_res1 = Ceiling(input_val * schooldata(0).first_year_money / sum_val)
                    high_school_res2 = Ceiling(input_val * schooldata(0).next_year_money / sum_val)
                Else
                    ' For grade 3 of a 3-year school the divisor is 1, so the whole input lands in
                    ' one year.
                    high_school_res1 = Ceiling(input_val / (schooldata(0).school_age - edudata2.Item(0).sch_status_grade + 1))
                    high_school_res2 = high_school_res1
                End If
            ElseIf edudata2.Item(0).sch_status_mno = "大学" Then
                high_school_res1 = 0
                high_school_res2 = high_school_res1
            Else
                sum_val = (schooldata(0).first_year_money + schooldata(0).next_year_money * (schooldata(0).school_age - 1))
                high_school_res1 = Ceiling(input_val * schooldata(0).first_year_money / sum_val)
                high_school_res2 = Ceiling(input_val * schooldata(0).next_year_money / sum_val)
            End If


            ' The exponent starts at zero for students already in high school.
            i_val = 0

            ' Grade 3 fills only the third slot. Earlier slots are zero because those years are
            ' past.
            If edudata2.Item(0).sch_status_grade = 3 Then
                ele_school_res1 = 0
                school_up_val1 = 0
                mid_school_res1 = 0
                school_up_val2 = 0
                i_val = i_val
                ele_school_res2 = high_school_res2
                school_up_val3 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
            End If
            If edudata2.Item(0).sch_status_grade = 2 Then
                ele_school_res1 = 0
                school_up_val1 = 0
                i_val = i_val
                mid_school_res1 = high_school_res2
                school_up_val2 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
                i_val = i_val + 1

                ele_school_res2 = high_school_res2
                school_up_val3 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
            End If
            ' Grade 1 compounds across all three slots, from ^0 to ^2.
            If edudata2.Item(0).sch_status_grade = 1 Then

                i_val = i_val
                ele_school_res1 = high_school_res1
                school_up_val1 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res1)
                i_val = i_val + 1
                mid_school_res1 = high_school_res2
                school_up_val2 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
                i_val = i_val + 1
                ele_school_res2 = high_school_res2
                school_up_val3 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
            End If

            ' This block overrides the grade-based results for children not yet in high school.
            If edudata2.Item(0).sch_status_mno = "" Or edudata2.Item(0).sch_status_mno = "幼稚園" Or edudata2.Item(0).sch_status_mno = "小学校" Or edudata2.Item(0).sch_status_mno = "中学校" Then
                If famstrudata3(0).Isfam_birthdayNull = False Then

                    Dim chd_yobi = famstrudata3(0).fam_birthday
                    Dim chd_yobi2() = Split(chd_yobi, "/")
                    ' For example, born 2012/3/15 with base 2024/6/1: 12, plus 1 for a birthday
                    ' before April, gives 13. The exponent is then 16 - 13 = 3.
                    ch_year = basedate(0) - chd_yobi2(0)

                    If (chd_yobi2(1) = 4 And chd_yobi2(2) = 1) Or (chd_yobi2(1) < 4) Then
                        ch_year = ch_year + 1
                    End If
                End If

                ' A base date on or before 1 April counts one school year fewer.
                If (basedate(1) = 4 And basedate(2) = 1) Or (basedate(1) < 4) Then
                    ch_year = ch_year - 1
                End If

                ch_i_val = 16 - ch_year
                i_val = ch_i_val

                ele_school_res1 = high_school_res1
                school_up_val1 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res1)
                i_val = i_val + 1
                mid_school_res1 = high_school_res2
                school_up_val2 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
                i_val = i_val + 1
                ele_school_res2 = high_school_res2
                school_up_val3 = (1 + main_val_kind_upper_per / 100) ^ (i_val) * (high_school_res2)
            End If
            ' The write happens before the reread so the new slots are part of the totals.
            Eme_chi_edu_tblTableAdapter.high_val_up(ele_school_res1, mid_school_res1, ele_school_res2, school_up_val1, school_up_val2, school_up_val3, plan_sel_family_no.Text, sel_fami_pat_no.Text, edudata2(0).emergency_pat_no, edudata2(0).child_edu_no)

            ' The selector pair 3, 3 picks the rows totalled for this text box.
            check_eme_data = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 3)

            If check_eme_data.Rows.Count > 0 Then
                ' Only the last row's sums survive the loop. With no rows, the totals stay 0.
                For mm_val = 0 To check_eme_data.Rows.Count - 1
                    eme_cou_val = check_eme_data(mm_val).kind_school_val + check_eme_data(mm_val).ele_school_val + check_eme_data(mm_val).mid_school_val + check_eme_data(mm_val).high_school_val + check_eme_data(mm_val).univ_school_val
                    uppe_cou_val = Math.Round(check_eme_data(mm_val).kind1_upval + check_eme_data(mm_val).kind2_upval + check_eme_data(mm_val).kind3_upval + check_eme_data(mm_val).kind4_upval + check_eme_data(mm_val).kind5_upval + check_eme_data(mm_val).kind6_upval + check_eme_data(mm_val).ele1_upval + check_eme_data(mm_val).ele2_upval + check_eme_data(mm_val).ele3_upval + check_eme_data(mm_val).ele4_upval + check_eme_data(mm_val).ele5_upval + check_eme_data(mm_val).ele6_upval + check_eme_data(mm_val).mid1_upval + check_eme_data(mm_val).mid2_upval + check_eme_data(mm_val).mid3_upval + check_eme_data(mm_val).high1_upval + check_eme_data(mm_val).high2_upval + check_eme_data(mm_val).high3_upval + check_eme_data(mm_val).uni1_upval + check_eme_data(mm_val).uni2_upval + check_eme_data(mm_val).uni3_upval + check_eme_data(mm_val).uni4_upval + check_eme_data(mm_val).uni5_upval + check_eme_data(mm_val).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The totals are shown in the label3 pair and then stored with the same keys as the
            ' slot write.
            maininc_chi_edu_all_val_label3.Text = eme_cou_val
            maininc_chi_edu_all_upval_label3.Text = uppe_cou_val
            Eme_chi_edu_tblTableAdapter.all_val_up(eme_cou_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, edudata2(0).emergency_pat_no, edudata2(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(uppe_cou_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, edudata2(0).emergency_pat_no, edudata2(0).child_edu_no)
            ' cals receives the selection boxes before the overall recalculation runs with this
            ' form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
