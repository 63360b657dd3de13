' Recalculates a child's university cost plan each time the college total box passes validation,
' then refreshes the form's child-education totals. The handler saves pending edits, then reads
' the child's education row, the plan's base date, the education growth rate and the child's
' family record. It picks the cost master row that matches the university type. It splits the
' entered total into a first-year amount and a later-year amount, then spreads these over up to
' six yearly slots, both plain and with compound growth, and writes the twelve values back. It
' then reloads the education rows, sums their plain and grown amounts, shows and stores those
' sums, and passes the selection controls to cals before calling subinc_chi_edu_all_cal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause below can attach to its Validated event; its Text
    ''' holds the total university cost to distribute.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_college_school_val6 As System.Windows.Forms.TextBox

    Private Sub subinc_chi_edu_college_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_school_val6.Validated
        ' Committing the binding source edit and saving the whole dataset first means the GetData
        ' queries below read the values just entered, not the previously stored ones.
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' TryParse leaves college_total at 0 when the text is empty or not a number, so every
        ' derived yearly amount then comes out as 0.
        Double.TryParse(subinc_chi_edu_college_school_val6.Text, college_total)
        ' Only row 0 of dt3, dt10, dt5 and dt2 is used, so each query must return at least one
        ' row; indexing row 0 of an empty table throws.
        Dim dt3 As MoneyDataSet.eme_chi_edu_tbl4_6DataTable = Me.Eme_chi_edu_tbl4_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim dt10 As MoneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" into year, month and day parts, used later to work out the
        ' years left before university entry.
        Dim base_date1() As String = Split(dt10(0).base_date, "/")
        Dim dt5 As MoneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage; each grown amount below is the plain amount times (1 +
        ' rate/100) raised to y, e.g. a rate of 2 gives 1.02 ^ y.
        Dim kyouiku_up_sum As Decimal = dt5(0).education_up_per
        ' The family structure row is looked up through dt3's child_edu_fs_no, and its birthday is
        ' used only in the pre-university case further down.
        Dim dt2 As MoneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, dt3(0).child_edu_fs_no)
        Dim school_tuition_now1 As Double
        Dim school_tuition_now2 As Double
        Dim whole_val As Double

        Dim sch_na As String

        ' The master key is "大学" followed by the university type, with study_mno appended only for
        ' "私立" rows that have one; every other type uses the type alone, so the first and last
        ' branches build the same key.
        If dt3(0).collenge_mno = "国立" Then
            sch_na = "大学" & dt3(0).collenge_mno
        ElseIf dt3(0).collenge_mno = "私立" And dt3(0).study_mno <> "" Then
            sch_na = "大学" & dt3(0).collenge_mno & dt3(0).study_mno
        Else
            sch_na = "大学" & dt3(0).collenge_mno
        End If
        ' When no master row matches the key, the whole calculation, the saves and the total
        ' refresh below are skipped.
        Dim dt4 As MoneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(sch_na)

        Dim uni_val1 As Double
        Dim uni_val2 As Double
        Dim uni_val3 As Double
        Dim uni_val4 As Double
        Dim uni_val5 As Double
        Dim uni_val6 As Double
        Dim uni_val1up As Double
        Dim uni_val2up As Double
        Dim uni_val3up As Double
        Dim uni_val4up As Double
        Dim uni_val5up As Double
        Dim uni_val6up As Double

        '学校別の掛かる費用計算
        If dt4.Rows.Count > 0 Then
            ' For "社会人" both yearly amounts stay 0, so every slot, plain and grown, is written as
            ' 0.
            If dt3(0).collenge_mno = "社会人" Then
                school_tuition_now1 = 0
                school_tuition_now2 = 0
            Else
                If dt3(0).sch_status_mno = "大学" Then
                    '浪人ありのケース
                    If dt3(0).sch_status_grade <> 1 Then
                        ' Past the first year, the total is split evenly over the remaining years
                        ' (school_age minus grade plus 1), rounded up; e.g. a total of 1,000,001
                        ' with school_age 4 and grade 3 gives two years of 500,001. If the grade
                        ' exceeds school_age, both amounts stay 0.
                        If dt4(0).school_age >= dt3(0).sch_status_grade Then

                            school_tuition_now1 = Math.Ceiling(college_total / (dt4(0).school_age - dt3(0).sch_status_grade + 1))
                            school_tuition_now2 = school_tuition_now1

                        End If
                    Else
                        '浪人なしのケース
                        '仕送りの計算
                        If dt3(0).area_mno = "仕送り" Then
                            ' With "仕送り", each year's weight is its tuition plus send_money, and
                            ' the total is shared in proportion across the first year plus
                            ' school_age minus 1 later years.
                            whole_val = dt4(0).first_year_money + dt4(0).send_money + (dt4(0).next_year_money + dt4(0).send_money) * (dt4(0).school_age - 1)
                            school_tuition_now1 = Math.Ceiling(college_total * (dt4(0).first_year_money + dt4(0).send_money) / whole_val)
                            school_tuition_now2 = Math.Ceiling(college_total * (dt4(0).next_year_money + dt4(0).send_money) / whole_val)
                        Else
                            ' Without the allowance the weights are tuition only; e.g. first-year
                            ' 1,300,000, later-year 1,000,000 and school_age 4 give whole_val
                            ' 4,300,000, so a total of 4,300,000 yields 1,300,000 then 1,000,000
                            ' per year, each rounded up.
                            whole_val = dt4(0).first_year_money + dt4(0).next_year_money * (dt4(0).school_age - 1)
                            school_tuition_now1 = Math.Ceiling(college_total * (dt4(0).first_year_money) / whole_val)
                            school_tuition_now2 = Math.Ceiling(college_total * (dt4(0).next_year_money) / whole_val)
                        End If

                    End If
                Else
                    '浪人なしのケース
                    '仕送りの計算
                    If dt3(0).area_mno = "仕送り" Then
                        ' Same proportional split as the first-year case, used when the child is
                        ' not yet at university, so the plan starts from the first year.
                        whole_val = dt4(0).first_year_money + dt4(0).send_money + (dt4(0).next_year_money + dt4(0).send_money) * (dt4(0).school_age - 1)
                        school_tuition_now1 = Math.Ceiling(college_total * (dt4(0).first_year_money + dt4(0).send_money) / whole_val)
                        school_tuition_now2 = Math.Ceiling(college_total * (dt4(0).next_year_money + dt4(0).send_money) / whole_val)
                    Else
                        whole_val = dt4(0).first_year_money + dt4(0).next_year_money * (dt4(0).school_age - 1)
                        school_tuition_now1 = Math.Ceiling(college_total * (dt4(0).first_year_money) / whole_val)
                        school_tuition_now2 = Math.Ceiling(college_total * (dt4(0).next_year_money) / whole_val)
                    End If

                End If


            End If
            ' Slots run backwards: uni_val6 is the first university year and uni_val1 the sixth; y
            ' counts years from now for the growth factor and starts at 0 for the current grade.
            Dim y As Double = 0
            ' For a known grade, slots for earlier years are zeroed and the current and later
            ' slots get the later-year amount. Slots 4 and 3 are filled only when school_age is at
            ' least 3 and 4, and slots 2 and 1 only when it is at least 6, so a four-year course
            ' fills four slots.
            If dt3(0).sch_status_grade = 6 Then
                uni_val6 = 0
                uni_val6up = 0
                uni_val5 = 0
                uni_val5up = 0
                If dt4(0).school_age >= 3 Then
                    uni_val4 = 0
                    uni_val4up = 0
                End If
                If dt4(0).school_age >= 4 Then
                    uni_val3 = 0
                    uni_val3up = 0
                End If
                If dt4(0).school_age >= 6 Then
                    uni_val2 = 0
                    uni_val2up = 0
                    y = y
                    uni_val1 = school_tuition_now2
                    uni_val1up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
            End If
            If dt3(0).sch_status_grade = 5 Then
                uni_val6 = 0
                uni_val6up = 0
                uni_val5 = 0
                uni_val5up = 0
                If dt4(0).school_age >= 3 Then
                    uni_val4 = 0
                    uni_val4up = 0
                End If
                If dt4(0).school_age >= 4 Then
                    uni_val3 = 0
                    uni_val3up = 0
                End If
                ' Here the current year gets factor 1 and the next year one year of growth; e.g.
                ' an amount of 1,000,000 at rate 2 gives 1,000,000 and 1,020,000.
                If dt4(0).school_age >= 6 Then
                    y = y
                    uni_val2 = school_tuition_now2
                    uni_val2up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                    y += 1
                    uni_val1 = school_tuition_now2
                    uni_val1up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
            End If
            If dt3(0).sch_status_grade = 4 Then
                uni_val6 = 0
                uni_val6up = 0
                uni_val5 = 0
                uni_val5up = 0
                If dt4(0).school_age >= 3 Then
                    uni_val4 = 0
                    uni_val4up = 0
                End If
                If dt4(0).school_age >= 4 Then
                    y = y
                    uni_val3 = school_tuition_now2
                    uni_val3up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 6 Then
                    y += 1
                    uni_val2 = school_tuition_now2
                    uni_val2up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                    y += 1
                    uni_val1 = school_tuition_now2
                    uni_val1up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
            End If
            If dt3(0).sch_status_grade = 3 Then
                uni_val6 = 0
                uni_val6up = 0
                uni_val5 = 0
                uni_val5up = 0
                If dt4(0).school_age >= 3 Then
                    y = y
                    uni_val4 = school_tuition_now2
                    uni_val4up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 4 Then
                    y += 1
                    uni_val3 = school_tuition_now2
                    uni_val3up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 6 Then
                    y += 1
                    uni_val2 = school_tuition_now2
                    uni_val2up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                    y += 1
                    uni_val1 = school_tuition_now2
                    uni_val1up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
            End If
            If dt3(0).sch_status_grade = 2 Then
                uni_val6 = 0
                uni_val6up = 0
                y = y
                uni_val5 = school_tuition_now2
                uni_val5up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                If dt4(0).school_age >= 3 Then
                    y += 1
                    uni_val4 = school_tuition_now2
                    uni_val4up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 4 Then
                    y += 1
                    uni_val3 = school_tuition_now2
                    uni_val3up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 6 Then
                    y += 1
                    uni_val2 = school_tuition_now2
                    uni_val2up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                    y += 1
                    uni_val1 = school_tuition_now2
                    uni_val1up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
            End If
            ' Grade 1 is the only grade block that uses the first-year amount, placed in slot 6 at
            ' y = 0.
            If dt3(0).sch_status_grade = 1 Then
                y = y
                uni_val6 = school_tuition_now1
                uni_val6up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now1
                y += 1
                uni_val5 = school_tuition_now2
                uni_val5up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                If dt4(0).school_age >= 3 Then
                    y += 1
                    uni_val4 = school_tuition_now2
                    uni_val4up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 4 Then
                    y += 1
                    uni_val3 = school_tuition_now2
                    uni_val3up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 6 Then
                    y += 1
                    uni_val2 = school_tuition_now2
                    uni_val2up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                    y += 1
                    uni_val1 = school_tuition_now2
                    uni_val1up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
            End If
            ' Before university, or with no status, any values set by the grade blocks above are
            ' overwritten; y starts at the years until entry, so even the first year is grown by
            ' that many years.
            If dt3(0).sch_status_mno = "" Or dt3(0).sch_status_mno = "幼稚園" Or dt3(0).sch_status_mno = "小学校" Or dt3(0).sch_status_mno = "中学校" Or dt3(0).sch_status_mno = "高校" Then
                Dim base_date As Double
                If Not dt2(0).Isfam_birthdayNull Then
                    Dim birthday1 As String = dt2(0).fam_birthday
                    Dim birthday() As String = Split(birthday1, "/")
                    ' base_date becomes the child's school-year age at the base date: the year
                    ' difference, plus 1 if born on or before April 1, minus 1 if the base date is
                    ' on or before April 1. E.g. a year difference of 10, birth month 5 and base
                    ' month 6 gives 10; with no birthday it starts from 0.
                    base_date = base_date1(0) - birthday(0)
                    If (birthday(1) = 4 And birthday(2) = 1) Or birthday(1) < 4 Then
                        base_date += 1
                    End If

                End If
                If (base_date1(1) = 4 And base_date1(2) = 1) Or (base_date1(1) < 4) Then
                    base_date -= 1
                End If
                ' 19 minus that age gives the years until the first university year; with age 10,
                ' y is 9 and the first-year factor is (1 + rate/100) ^ 9.
                Dim chu1 As Integer = 19 - base_date

                y = chu1

                uni_val6 = school_tuition_now1
                uni_val6up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now1
                y += 1
                uni_val5 = school_tuition_now2
                uni_val5up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                If dt4(0).school_age >= 3 Then
                    y += 1
                    uni_val4 = school_tuition_now2
                    uni_val4up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 4 Then
                    y += 1
                    uni_val3 = school_tuition_now2
                    uni_val3up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If
                If dt4(0).school_age >= 6 Then
                    y += 1
                    uni_val2 = school_tuition_now2
                    uni_val2up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                    y += 1
                    uni_val1 = school_tuition_now2
                    uni_val1up = (1 + kyouiku_up_sum / 100) ^ y * school_tuition_now2
                End If

            End If

            ' Writes the six plain and six grown slot values to the row keyed by plan, pattern,
            ' emergency pattern number and child number.
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(uni_val6, uni_val5, uni_val4, uni_val3, uni_val2, uni_val1, uni_val6up, uni_val5up, uni_val4up, uni_val3up, uni_val2up, uni_val1up, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt3(0).emergency_pat_no, dt3(0).child_edu_no)

            ' Reloads the education rows for this plan and pattern, with the fixed arguments 6 and
            ' 4, so the sums include the values just written.
            Dim dm As MoneyDataSet.eme_chi_edu_tblDataTable = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6, 4)

            Dim sub_val As Double
            Dim subup_val As Double


            ' Each pass assigns rather than adds, so the two sums hold the last returned row's
            ' figures; with no rows both stay 0. The grown sum adds all 24 per-year grown fields
            ' and rounds half away from zero to a whole amount.
            If dm.Rows.Count > 0 Then
                For n = 0 To dm.Rows.Count - 1
                    sub_val = dm(n).kind_school_val + dm(n).ele_school_val + dm(n).mid_school_val + dm(n).high_school_val + dm(n).univ_school_val
                    subup_val = Math.Round(dm(n).kind1_upval + dm(n).kind2_upval + dm(n).kind3_upval + dm(n).kind4_upval + dm(n).kind5_upval + dm(n).kind6_upval + dm(n).ele1_upval + dm(n).ele2_upval + dm(n).ele3_upval + dm(n).ele4_upval + dm(n).ele5_upval + dm(n).ele6_upval + dm(n).mid1_upval + dm(n).mid2_upval + dm(n).mid3_upval + dm(n).high1_upval + dm(n).high2_upval + dm(n).high3_upval + dm(n).uni1_upval + dm(n).uni2_upval + dm(n).uni3_upval + dm(n).uni4_upval + dm(n).uni5_upval + dm(n).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double sums are converted implicitly to text for the labels.
            subinc_chi_edu_all_val_label6.Text = sub_val
            subinc_chi_edu_all_upval_label6.Text = subup_val

            ' Stores both sums on this child's row, matching what the labels show.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(sub_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt3(0).emergency_pat_no, dt3(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(subup_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt3(0).emergency_pat_no, dt3(0).child_edu_no)

            ' cals receives the form's two selection controls before subinc_chi_edu_all_cal is
            ' called with the form, so that call sees the same plan and pattern selection.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)

        End If

    End Sub

End Class
