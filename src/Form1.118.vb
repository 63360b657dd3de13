' Splits a college cost total, typed by the user, into yearly university amounts for the selected
' family and pattern, then stores them and refreshes the totals. On validation, the handler first
' saves pending edits. It then reads the pattern's education row, base date, education increase
' rate, family member and the matching row from edu_mst, and divides the total into a first-year
' amount and a later-year amount. Those amounts go into six yearly slots, each also compounded by
' the increase rate. The slots are written back, and the stored per-child sums are reloaded and
' shown. Last, cals is handed the two selection controls and recalculates.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subinc_chi_edu_college_school_val3 As System.Windows.Forms.TextBox

    Private Sub subinc_chi_edu_college_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_school_val3.Validated

        ' Commits the pending edit and saves the dataset before any GetData call, so the queries
        ' below read the values just entered rather than the old rows.
        Me.Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' If the text is not a number, TryParse leaves college_total at 0, and every amount
        ' derived from it below becomes 0.
        Double.TryParse(subinc_chi_edu_college_school_val3.Text, college_total)


        Dim dt1 As moneyDataSet.eme_chi_edu_tbl4_3DataTable
        ' Each later step reads only row 0 of dt1, so an empty result fails here, after the save
        ' has already happened.
        dt1 = Me.Eme_chi_edu_tbl4_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim dt3 As moneyDataSet.fam_pat_tblDataTable
        dt3 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim base As String()
        ' The base date is split on "/" and read as year, month and day (index 0, 1, 2) in the age
        ' calculation further down.
        base = Split(dt3.Item(0).base_date, "/")


        Dim dt4 As moneyDataSet.increase_budget_pay_tblDataTable
        dt4 = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim kyo_up As Decimal
        ' The increase rate is a percentage: a value of 2 gives a yearly factor of 1.02 in the
        ' Math.Pow calls below.
        kyo_up = dt4.Item(0).education_up_per


        Dim dt2 As moneyDataSet.fam_stru_tblDataTable
        ' Looks up the family member that the education row points to through child_edu_fs_no;
        ' only its birthday is used.
        dt2 = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, dt1.Item(0).child_edu_fs_no)

        Dim kokuritu_fir_money, kokuritu_sec_money As Double
        Dim total_ir_money As Double


        Dim dt5 As moneyDataSet.edu_mstDataTable
        Dim ss As String
        ' Builds the edu_mst lookup key from "大学" plus collenge_mno. When collenge_mno is "私立",
        ' study_mno is also appended, but only if it is non-empty.
        If dt1.Item(0).collenge_mno = "国立" Then
            ss = "大学" + dt1.Item(0).collenge_mno
        Else
            If dt1.Item(0).collenge_mno = "私立" And dt1.Item(0).study_mno <> "" Then
                ss = "大学" + dt1.Item(0).collenge_mno + dt1.Item(0).study_mno
            Else
                ss = "大学" + dt1.Item(0).collenge_mno
            End If
        End If
        dt5 = Me.Edu_mstTableAdapter.GetData(ss)

        Dim base9Int, base6Int, base5Int, base3Int, base2Int, base1Int As Double
        Dim base9Double, base6Double, base5Double, base3Double, base2Double, base1Double As Double


        Dim uni_upCou As Double
        Dim uni_cou As Integer
        ' With no matching edu_mst row, nothing is computed or saved, and the labels and cals are
        ' left as they were.
        If dt5.Rows.Count > 0 Then

            ' For "社会人" both yearly amounts are 0. The slot assignments below still run, so the
            ' slots they reach are stored as 0.
            If dt1.Item(0).collenge_mno = "社会人" Then
                kokuritu_fir_money = 0
                kokuritu_sec_money = kokuritu_fir_money
            Else
                If dt1.Item(0).sch_status_mno = "大学" Then


                    ' A university student past first grade gets the total spread evenly over the
                    ' years left. For example, school_age 4 and grade 3 divide by 2, so a total of
                    ' 1,000,001 gives 500,001 per year after rounding up. If school_age is below
                    ' the grade, both amounts stay 0.
                    If dt1.Item(0).sch_status_grade <> 1 Then
                        If dt5(0).school_age >= dt1.Item(0).sch_status_grade Then

                            kokuritu_fir_money = Math.Ceiling(college_total / (dt5(0).school_age - dt1.Item(0).sch_status_grade + 1))
                            kokuritu_sec_money = kokuritu_fir_money

                        End If


                    Else
                        If dt1.Item(0).area_mno = "仕送り" Then
                            ' Adds send_money to every year, then splits the total in proportion
                            ' to each year's share of the full course cost.
                            total_ir_money = dt5(0).first_year_money + dt5(0).send_money + (dt5(0).next_year_money + dt5(0).send_money) * (dt5(0).school_age - 1)

                            kokuritu_fir_money = Math.Ceiling(college_total * (dt5(0).first_year_money + dt5(0).send_money) / total_ir_money)
                            kokuritu_sec_money = Math.Ceiling(college_total * (dt5(0).next_year_money + dt5(0).send_money) / total_ir_money)
                        Else
                            ' Worked example: first_year_money 800,000, next_year_money 500,000
                            ' and school_age 4 give a total of 2,300,000. A college_total of
                            ' 4,000,000 then yields a first year of 1,391,305 and later years of
                            ' 869,566, both rounded up.
                            total_ir_money = dt5(0).first_year_money + (dt5(0).next_year_money) * (dt5(0).school_age - 1)

                            kokuritu_fir_money = Math.Ceiling(college_total * dt5(0).first_year_money / total_ir_money)
                            kokuritu_sec_money = Math.Ceiling(college_total * dt5(0).next_year_money / total_ir_money)

                        End If
                    End If


                Else
                    ' This branch matches the grade-1 university split above and covers every
                    ' non-university status.
                    If dt1.Item(0).area_mno = "仕送り" Then
                        total_ir_money = dt5(0).first_year_money + dt5(0).send_money + (dt5(0).next_year_money + dt5(0).send_money) * (dt5(0).school_age - 1)

                        kokuritu_fir_money = Math.Ceiling(college_total * (dt5(0).first_year_money + dt5(0).send_money) / total_ir_money)
                        kokuritu_sec_money = Math.Ceiling(college_total * (dt5(0).next_year_money + dt5(0).send_money) / total_ir_money)
                    Else
                        total_ir_money = dt5(0).first_year_money + (dt5(0).next_year_money) * (dt5(0).school_age - 1)

                        kokuritu_fir_money = Math.Ceiling(college_total * dt5(0).first_year_money / total_ir_money)
                        kokuritu_sec_money = Math.Ceiling(college_total * dt5(0).next_year_money / total_ir_money)
                    End If
                End If

            End If


            ' The slot order is base9, base6, base5, base3, base2, base1 for course years one to
            ' six. Each grade fills from its own slot onward, and uni_upCou counts how many years
            ' of increase to compound.
            uni_upCou = 0

            ' Slots a grade does not reach stay 0, because these locals start at 0. The school_age
            ' checks leave later slots at 0 for shorter courses: 3 or more fills base5, 4 or more
            ' fills base3, and 6 or more fills base2 and base1.
            If dt1.Item(0).sch_status_grade = 6 Then
                base9Int = 0.0
                base9Double = 0.0
                base6Int = 0.0
                base6Double = 0.0
                If dt5(0).school_age >= 3 Then
                    base5Int = 0.0
                    base5Double = 0.0
                End If
                If dt5(0).school_age >= 4 Then
                    base3Int = 0.0
                    base3Double = 0.0
                End If
                If dt5(0).school_age >= 6 Then
                    base2Int = 0.0
                    base2Double = 0.0
                    uni_upCou = uni_upCou
                    base1Int = kokuritu_sec_money

                    base1Double = Math.Pow(1 + (kyo_up / 100), uni_upCou) * kokuritu_sec_money
                End If
            End If

            If dt1.Item(0).sch_status_grade = 5 Then
                base9Int = 0.0
                base9Double = 0.0
                base6Int = 0.0
                base6Double = 0.0
                If dt5(0).school_age >= 3 Then
                    base5Int = 0.0
                    base5Double = 0.0
                End If
                If dt5(0).school_age >= 4 Then
                    base3Int = 0.0
                    base3Double = 0.0
                End If
                If dt5(0).school_age >= 6 Then
                    uni_upCou = uni_upCou
                    base2Int = kokuritu_sec_money
                    base2Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                    uni_upCou += 1
                    base1Int = kokuritu_sec_money

                    base1Double = Math.Pow(1 + (kyo_up / 100), uni_upCou) * kokuritu_sec_money
                End If
            End If

            If dt1.Item(0).sch_status_grade = 4 Then
                base9Int = 0.0
                base9Double = 0.0
                base6Int = 0.0
                base6Double = 0.0
                If dt5(0).school_age >= 3 Then
                    base5Int = 0.0
                    base5Double = 0.0
                End If
                If dt5(0).school_age >= 4 Then
                    uni_upCou = uni_upCou
                    base3Int = kokuritu_sec_money
                    base3Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If
                If dt5(0).school_age >= 6 Then
                    uni_upCou += 1
                    base2Int = kokuritu_sec_money
                    base2Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                    uni_upCou += 1
                    base1Int = kokuritu_sec_money

                    base1Double = Math.Pow(1 + (kyo_up / 100), uni_upCou) * kokuritu_sec_money
                End If
            End If

            If dt1.Item(0).sch_status_grade = 3 Then
                base9Int = 0.0
                base9Double = 0.0
                base6Int = 0.0
                base6Double = 0.0
                If dt5(0).school_age >= 3 Then
                    uni_upCou = uni_upCou
                    base5Int = kokuritu_sec_money
                    base5Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If
                If dt5(0).school_age >= 4 Then
                    uni_upCou += 1
                    base3Int = kokuritu_sec_money
                    base3Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If
                If dt5(0).school_age >= 6 Then
                    uni_upCou += 1
                    base2Int = kokuritu_sec_money
                    base2Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                    uni_upCou += 1
                    base1Int = kokuritu_sec_money

                    base1Double = Math.Pow(1 + (kyo_up / 100), uni_upCou) * kokuritu_sec_money
                End If
            End If

            If dt1.Item(0).sch_status_grade = 2 Then
                base9Int = 0.0
                base9Double = 0.0
                uni_upCou = uni_upCou
                base6Int = kokuritu_sec_money
                base6Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                If dt5(0).school_age >= 3 Then
                    uni_upCou += 1
                    base5Int = kokuritu_sec_money
                    base5Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If

                If dt5(0).school_age >= 4 Then
                    uni_upCou += 1
                    base3Int = kokuritu_sec_money
                    base3Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If
                If dt5(0).school_age >= 6 Then
                    uni_upCou += 1
                    base2Int = kokuritu_sec_money
                    base2Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                    uni_upCou += 1
                    base1Int = kokuritu_sec_money

                    base1Double = Math.Pow(1 + (kyo_up / 100), uni_upCou) * kokuritu_sec_money
                End If
            End If

            ' Only grade 1 uses the first-year amount for base9; every other slot gets the
            ' later-year amount.
            If dt1.Item(0).sch_status_grade = 1 Then
                uni_upCou = uni_upCou
                base9Int = kokuritu_fir_money
                base9Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_fir_money
                uni_upCou += 1
                base6Int = kokuritu_sec_money
                base6Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                If dt5(0).school_age >= 3 Then
                    uni_upCou += 1
                    base5Int = kokuritu_sec_money
                    base5Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If

                If dt5(0).school_age >= 4 Then
                    uni_upCou += 1
                    base3Int = kokuritu_sec_money
                    base3Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If
                If dt5(0).school_age >= 6 Then
                    uni_upCou += 1
                    base2Int = kokuritu_sec_money
                    base2Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                    uni_upCou += 1
                    base1Int = kokuritu_sec_money

                    base1Double = Math.Pow(1 + (kyo_up / 100), uni_upCou) * kokuritu_sec_money
                End If
            End If

            ' For an empty status or a school below university, this block overwrites all six
            ' slots. Compounding starts at uni_cou years out instead of 0.
            If dt1.Item(0).sch_status_mno = "" Or dt1.Item(0).sch_status_mno = "幼稚園" Or dt1.Item(0).sch_status_mno = "小学校" Or dt1.Item(0).sch_status_mno = "中学校" Or dt1.Item(0).sch_status_mno = "高校" Then

                Dim down_fam_year As Double
                ' The age difference is the base year minus the birth year, plus 1 when the
                ' birthday falls on or before 4/1 of its year. A null birthday leaves it at 0.
                If Not dt2(0).Isfam_birthdayNull Then
                    Dim down_fam As String()
                    Dim fam_birthday_str As String = dt2(0).fam_birthday
                    down_fam = Split(fam_birthday_str, "/")
                    down_fam_year = base(0) - down_fam(0)

                    If (down_fam(1) = 4 And down_fam(2) = 1) Or down_fam(1) < 4 Then
                        down_fam_year = down_fam_year + 1

                    End If

                End If

                ' A base date on or before 4/1 of its year takes one off. Example: a base date in
                ' May and a birthday in June ten years earlier give 10, so uni_cou is 9 and base9
                ' compounds 9 years.
                If base(1) = 4 And base(2) = 1 Or base(1) < 4 Then
                    down_fam_year = down_fam_year - 1
                End If


                uni_cou = 19 - down_fam_year

                uni_upCou = uni_cou
                base9Int = kokuritu_fir_money
                base9Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_fir_money

                uni_upCou += 1
                base6Int = kokuritu_sec_money
                base6Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money

                If dt5(0).school_age >= 3 Then
                    uni_upCou += 1
                    base5Int = kokuritu_sec_money
                    base5Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If

                If dt5(0).school_age >= 4 Then
                    uni_upCou += 1
                    base3Int = kokuritu_sec_money
                    base3Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                End If
                If dt5(0).school_age >= 6 Then
                    uni_upCou += 1
                    base2Int = kokuritu_sec_money
                    base2Double = Math.Pow(1 + kyo_up / 100, uni_upCou) * kokuritu_sec_money
                    uni_upCou += 1
                    base1Int = kokuritu_sec_money

                    base1Double = Math.Pow(1 + (kyo_up / 100), uni_upCou) * kokuritu_sec_money
                End If
            End If

            ' Writes all twelve slot values for the row identified by the family, the pattern,
            ' emergency_pat_no and child_edu_no. Unreached slots are written as 0.
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(base9Int, base6Int, base5Int, base3Int, base2Int, base1Int, base9Double, base6Double, base5Double, base3Double, base2Double, base1Double, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt1.Item(0).emergency_pat_no, dt1.Item(0).child_edu_no)


            Dim dt7 As moneyDataSet.eme_chi_edu_tblDataTable
            Dim all_val As Double
            Dim all_upval As Double
            Dim i As Integer
            ' Reads the stored education rows after the update above, so the sums include the
            ' values just written.
            dt7 = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 4)
            If dt7.Rows.Count > 0 Then
                ' Each pass replaces all_val and all_upval instead of adding to them, so the
                ' values shown and saved come from the last row returned. With no rows, both stay
                ' 0.
                For i = 0 To dt7.Rows.Count - 1

                    all_val = dt7.Item(i).kind_school_val + dt7.Item(i).ele_school_val + dt7.Item(i).mid_school_val + dt7.Item(i).high_school_val + dt7.Item(i).univ_school_val
                    ' The escalated yearly values are summed and then rounded to a whole number,
                    ' with halves rounded away from zero.
                    all_upval = Math.Round(dt7.Item(i).kind1_upval + dt7.Item(i).kind2_upval + dt7.Item(i).kind3_upval + dt7.Item(i).kind4_upval + dt7.Item(i).kind5_upval + dt7.Item(i).kind6_upval + dt7.Item(i).ele1_upval + dt7.Item(i).ele2_upval + dt7.Item(i).ele3_upval + dt7.Item(i).ele4_upval + dt7.Item(i).ele5_upval + dt7.Item(i).ele6_upval + dt7.Item(i).mid1_upval + dt7.Item(i).mid2_upval + dt7.Item(i).mid3_upval + dt7.Item(i).high1_upval + dt7.Item(i).high2_upval + dt7.Item(i).high3_upval + dt7.Item(i).uni1_upval + dt7.Item(i).uni2_upval + dt7.Item(i).uni3_upval + dt7.Item(i).uni4_upval + dt7.Item(i).uni5_upval + dt7.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If
            subinc_chi_edu_all_val_label3.Text = all_val
            subinc_chi_edu_all_upval_label3.Text = all_upval
            ' Both sums are saved to the same row that uni_val_up updated.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt1.Item(0).emergency_pat_no, dt1.Item(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt1.Item(0).emergency_pat_no, dt1.Item(0).child_edu_no)


            ' cals reads these two controls, so they must be assigned before
            ' subinc_chi_edu_all_cal runs.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If


    End Sub

End Class
