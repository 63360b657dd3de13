' Recomputes a child's university cost amounts each time the value text box passes validation. The
' handler first saves the bound edits. It then reads the child's plan row, the pattern's base
' date, the education increase rate, the child's family-structure row and one education master
' row. From these it splits the entered total into a first-year amount and a later-year amount. It
' spreads those over up to six school years, grows each by compound increase, and writes them
' back. Finally it reloads the plan rows, shows and stores their totals, and passes the selection
' controls to cals before calling its recalculation with this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maineme_chi_edu_college_school_val5 As System.Windows.Forms.TextBox

    Private Sub maineme_chi_edu_college_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_school_val5.Validated


        ' EndEdit pushes the pending text box value into the dataset row before UpdateAll writes
        ' it out. Without this order, the GetData queries below would read the value from before
        ' the edit.
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' If the text does not parse, TryParse leaves college_val at 0, and every amount derived
        ' from it also becomes 0.
        Double.TryParse(maineme_chi_edu_college_school_val5.Text, college_val)

        ' Every later lookup reads row (0) of its result, so each query must return at least one
        ' row; an empty table throws on that index.
        Dim dteschoolyearDataTable5 = Me.Eme_chi_edu_tbl1_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim dteschoolyearDataTable7 = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" into year, month and day strings. These are used only in
        ' the age calculation for children not yet at university.
        Dim mi As String() = Split(dteschoolyearDataTable7(0).base_date, "/")

        Dim dteIncreaseDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim d1 As Decimal = 0
        ' education_up_per is read as a percentage: 2 means each later year grows by a factor of
        ' 1.02.
        d1 = dteIncreaseDataTable(0).education_up_per
        ' child_edu_fs_no links this plan row to the child's family-structure row, which holds the
        ' birthday used further down.
        Dim dtefam_stru_tbl5 = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, dteschoolyearDataTable5(0).child_edu_fs_no)

        Dim sch_p1, sch_p2, sch_sum1 As Double
        Dim col_name_flg As String

        ' The master lookup key is "大学" plus the collenge_mno value. Only "私立" with a non-empty
        ' study_mno also appends study_mno; "国立" and every other value produce the same form of
        ' key.
        If dteschoolyearDataTable5(0).collenge_mno = "国立" Then
            col_name_flg = "大学" + dteschoolyearDataTable5(0).collenge_mno
        ElseIf dteschoolyearDataTable5(0).collenge_mno = "私立" And dteschoolyearDataTable5(0).study_mno <> "" Then
            col_name_flg = "大学" + dteschoolyearDataTable5(0).collenge_mno + dteschoolyearDataTable5(0).study_mno
        Else
            col_name_flg = "大学" + dteschoolyearDataTable5(0).collenge_mno
        End If

        Dim edu_mstDataTable1 = Me.Edu_mstTableAdapter.GetData(col_name_flg)


        ' These locals start at 0. Any school year that no branch below assigns is written to the
        ' database as 0.
        Dim edu_val1, edu_val2, edu_val3, edu_val4, edu_val5, edu_val6, up_val1, up_val2, up_val3, up_val4, up_val5, up_val6, uni_val_sum, up_val_sum, up_val As Double

        ' If no master row matches the key, nothing else runs, so only the save at the top takes
        ' effect.
        If edu_mstDataTable1.Rows.Count > 0 Then
            ' For "社会人" both yearly amounts are 0, so every year written below is 0.
            If dteschoolyearDataTable5(0).collenge_mno = "社会人" Then
                sch_p1 = 0
                sch_p2 = sch_p1
            Else

                If dteschoolyearDataTable5(0).sch_status_mno = "大学" Then

                    ' A child already past first year at university splits the entered total
                    ' evenly over the remaining years.
                    If dteschoolyearDataTable5(0).sch_status_grade <> 1 Then
                        If edu_mstDataTable1(0).school_age >= dteschoolyearDataTable5(0).sch_status_grade Then
                            ' The remaining years are school_age - grade + 1, and the result is
                            ' rounded up. For example, 2,000,000 with school_age 4 and grade 2
                            ' gives ceil(2,000,000 / 3) = 666,667. If the grade exceeds
                            ' school_age, both amounts stay 0.
                            sch_p1 = Math.Ceiling(college_val / Convert.ToDouble((edu_mstDataTable1(0).school_age - dteschoolyearDataTable5(0).sch_status_grade) + 1))
                            sch_p2 = sch_p1
                        End If
                    Else
                        ' In first year, the total is split in proportion to the master's
                        ' first-year and later-year costs. With "仕送り", send_money is added to
                        ' every year's cost.
                        If dteschoolyearDataTable5(0).area_mno = "仕送り" Then
                            sch_sum1 = Convert.ToDouble((edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).send_money) + (edu_mstDataTable1(0).next_year_money + edu_mstDataTable1(0).send_money) * (edu_mstDataTable1(0).school_age - 1))
                            sch_p1 = Math.Ceiling(college_val * (Convert.ToDouble(edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).send_money)) / sch_sum1)
                            sch_p2 = Math.Ceiling(college_val * (Convert.ToDouble(edu_mstDataTable1(0).next_year_money + edu_mstDataTable1(0).send_money)) / sch_sum1)
                        Else
                            ' Example: first_year_money 1,000,000, next_year_money 800,000 and
                            ' school_age 4 give sch_sum1 = 3,400,000. A college_val of 3,400,000
                            ' then yields sch_p1 = 1,000,000 and sch_p2 = 800,000, each rounded
                            ' up.
                            sch_sum1 = Convert.ToDouble(edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).next_year_money * (edu_mstDataTable1(0).school_age - 1))
                            sch_p1 = Math.Ceiling(college_val * Convert.ToDouble(edu_mstDataTable1(0).first_year_money) / sch_sum1)
                            sch_p2 = Math.Ceiling(college_val * Convert.ToDouble(edu_mstDataTable1(0).next_year_money) / sch_sum1)
                        End If
                    End If

                Else
                    ' Any status other than "大学" uses the same proportional split as first year at
                    ' university.
                    If dteschoolyearDataTable5(0).area_mno = "仕送り" Then
                        sch_sum1 = Convert.ToDouble((edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).send_money) + (edu_mstDataTable1(0).next_year_money + edu_mstDataTable1(0).send_money) * (edu_mstDataTable1(0).school_age - 1))
                        sch_p1 = Math.Ceiling(college_val * (Convert.ToDouble(edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).send_money)) / sch_sum1)
                        sch_p2 = Math.Ceiling(college_val * (Convert.ToDouble(edu_mstDataTable1(0).next_year_money + edu_mstDataTable1(0).send_money)) / sch_sum1)
                    Else
                        sch_sum1 = Convert.ToDouble(edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).next_year_money * (edu_mstDataTable1(0).school_age - 1))
                        sch_p1 = Math.Ceiling(college_val * Convert.ToDouble(edu_mstDataTable1(0).first_year_money) / sch_sum1)
                        sch_p2 = Math.Ceiling(college_val * Convert.ToDouble(edu_mstDataTable1(0).next_year_money) / sch_sum1)
                    End If

                End If
            End If


            ' up_val_sum is the exponent of the yearly increase. The current grade's year gets
            ' exponent 0, and each following year adds 1.
            up_val_sum = 0
            ' Each grade block zeroes the years already passed and fills the current year and the
            ' years after it with sch_p2. Years 3 and 4 are filled only if school_age reaches
            ' them. Years 5 and 6 are both gated on school_age >= 6, so a five-year school gets no
            ' fifth year.
            If dteschoolyearDataTable5(0).sch_status_grade = 6 Then



                edu_val1 = 0


                up_val1 = 0


                edu_val2 = 0
                up_val2 = 0

                If edu_mstDataTable1(0).school_age >= 3 Then


                    edu_val3 = 0
                    up_val3 = 0

                End If

                If edu_mstDataTable1(0).school_age >= 4 Then


                    edu_val4 = 0
                    up_val4 = 0

                End If

                If edu_mstDataTable1(0).school_age >= 6 Then

                    edu_val5 = 0
                    up_val5 = 0
                    up_val_sum = up_val_sum

                    edu_val6 = sch_p2
                    ' Exponent 0 means year 6 keeps the plain sch_p2 amount.
                    up_val6 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If


            End If

            ' Grade 5: years 5 and 6 get sch_p2, with year 6 grown once by the rate.
            If dteschoolyearDataTable5(0).sch_status_grade = 5 Then


                edu_val1 = 0


                up_val1 = 0


                edu_val2 = 0
                up_val2 = 0

                If edu_mstDataTable1(0).school_age >= 3 Then


                    edu_val3 = 0
                    up_val3 = 0

                End If

                If edu_mstDataTable1(0).school_age >= 4 Then


                    edu_val4 = 0
                    up_val4 = 0

                End If
                If edu_mstDataTable1(0).school_age >= 6 Then


                    up_val_sum = up_val_sum

                    edu_val5 = sch_p2
                    ' With d1 = 2, year 5 stays sch_p2 and year 6 becomes 1.02 * sch_p2.
                    up_val5 = (1 + d1 / 100) ^ up_val_sum * sch_p2
                    up_val_sum = up_val_sum + 1

                    edu_val6 = sch_p2
                    up_val6 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If

            End If

            ' Grade 4: year 4 is exponent 0, and years 5 and 6 are exponents 1 and 2.
            If dteschoolyearDataTable5(0).sch_status_grade = 4 Then


                edu_val1 = 0


                up_val1 = 0


                edu_val2 = 0
                up_val2 = 0

                If edu_mstDataTable1(0).school_age >= 3 Then


                    edu_val3 = 0
                    up_val3 = 0

                End If

                If edu_mstDataTable1(0).school_age >= 4 Then

                    up_val_sum = up_val_sum
                    edu_val4 = sch_p2
                    up_val4 = (1 + d1 / 100) ^ up_val_sum * sch_p2


                End If
                If edu_mstDataTable1(0).school_age >= 6 Then

                    up_val_sum = up_val_sum + 1
                    edu_val5 = sch_p2
                    up_val5 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                    up_val_sum = up_val_sum + 1
                    edu_val6 = sch_p2
                    up_val6 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If


            End If

            ' Grade 3: years 3 to 6 get exponents 0 to 3, subject to the school_age gates.
            If dteschoolyearDataTable5(0).sch_status_grade = 3 Then


                edu_val1 = 0


                up_val1 = 0


                edu_val2 = 0
                up_val2 = 0

                If edu_mstDataTable1(0).school_age >= 3 Then


                    up_val_sum = up_val_sum

                    edu_val3 = sch_p2
                    up_val3 = (1 + d1 / 100) ^ up_val_sum * sch_p2


                End If

                If edu_mstDataTable1(0).school_age >= 4 Then

                    up_val_sum = up_val_sum + 1

                    edu_val4 = sch_p2
                    up_val4 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If
                If edu_mstDataTable1(0).school_age >= 6 Then
                    up_val_sum = up_val_sum + 1
                    edu_val5 = sch_p2
                    up_val5 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                    up_val_sum = up_val_sum + 1
                    edu_val6 = sch_p2
                    up_val6 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If
            End If

            ' Grade 2: year 2 is exponent 0, and later years count up from there.
            If dteschoolyearDataTable5(0).sch_status_grade = 2 Then


                edu_val1 = 0


                up_val1 = 0
                up_val_sum = up_val_sum

                edu_val2 = sch_p2
                up_val2 = (1 + d1 / 100) ^ up_val_sum * sch_p2


                If edu_mstDataTable1(0).school_age >= 3 Then

                    up_val_sum = up_val_sum + 1
                    edu_val3 = sch_p2
                    up_val3 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If

                If edu_mstDataTable1(0).school_age >= 4 Then
                    up_val_sum = up_val_sum + 1
                    edu_val4 = sch_p2
                    up_val4 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If
                If edu_mstDataTable1(0).school_age >= 6 Then

                    up_val_sum = up_val_sum + 1
                    edu_val5 = sch_p2
                    up_val5 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                    up_val_sum = up_val_sum + 1
                    edu_val6 = sch_p2
                    up_val6 = (1 + d1 / 100) ^ up_val_sum * sch_p2
                End If
            End If


            ' Grade 1 is the only grade block that uses sch_p1, for the first year. Every later
            ' year uses sch_p2.
            If dteschoolyearDataTable5(0).sch_status_grade = 1 Then


                up_val_sum = up_val_sum

                edu_val1 = sch_p1
                up_val1 = (1 + d1 / 100) ^ up_val_sum * sch_p1

                up_val_sum = up_val_sum + 1
                edu_val2 = sch_p2
                up_val2 = (1 + d1 / 100) ^ up_val_sum * sch_p2


                If edu_mstDataTable1(0).school_age >= 3 Then

                    up_val_sum = up_val_sum + 1
                    edu_val3 = sch_p2
                    up_val3 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    up_val_sum = up_val_sum + 1
                    edu_val4 = sch_p2
                    up_val4 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If
                If edu_mstDataTable1(0).school_age >= 6 Then

                    up_val_sum = up_val_sum + 1
                    edu_val5 = sch_p2
                    up_val5 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                    up_val_sum = up_val_sum + 1
                    edu_val6 = sch_p2
                    up_val6 = (1 + d1 / 100) ^ up_val_sum * sch_p2
                End If
            End If

            ' Children not yet at university are handled after the grade blocks, so this block
            ' overwrites any year values set above. The starting exponent here is the number of
            ' years until entry rather than 0.
            If dteschoolyearDataTable5(0).sch_status_mno = "" Or dteschoolyearDataTable5(0).sch_status_mno = "幼稚園" Or dteschoolyearDataTable5(0).sch_status_mno = "小学校" Or dteschoolyearDataTable5(0).sch_status_mno = "中学校" Or dteschoolyearDataTable5(0).sch_status_mno = "高校" Then
                Dim nenrei As Double
                ' Without a birthday, nenrei starts at 0 and only the base-date adjustment below
                ' changes it.
                If dtefam_stru_tbl5(0).Isfam_birthdayNull = False Then
                    Dim mi1 As String() = Split(dtefam_stru_tbl5(0).fam_birthday, "/")
                    nenrei = mi(0) - mi1(0)
                    ' In VB, And binds tighter than Or. A birthday on April 1 or in January to
                    ' March therefore counts one year older, matching a school year that starts in
                    ' April.
                    If mi1(1) = 4 And mi1(2) = 1 Or mi1(1) < 4 Then
                        nenrei = nenrei + 1
                    End If
                End If
                ' A base date on April 1 or earlier in the calendar year falls in the previous
                ' school year, so one year is taken off.
                If mi(1) = 4 And mi(2) = 1 Or mi(1) < 4 Then
                    nenrei = nenrei - 1
                End If
                Dim yr1 As Integer
                ' yr1 is the number of years until university entry at 19. Example: a base year 10
                ' greater than the birth year, with both months after April, gives nenrei 10 and
                ' yr1 9. Year 1 is then sch_p1 * (1 + d1/100)^9.
                yr1 = 19 - nenrei
                up_val_sum = yr1
                edu_val1 = sch_p1
                up_val1 = (1 + d1 / 100) ^ up_val_sum * sch_p1

                up_val_sum = up_val_sum + 1
                edu_val2 = sch_p2
                up_val2 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                If edu_mstDataTable1(0).school_age >= 3 Then

                    up_val_sum = up_val_sum + 1
                    edu_val3 = sch_p2
                    up_val3 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    up_val_sum = up_val_sum + 1
                    edu_val4 = sch_p2
                    up_val4 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If
                If edu_mstDataTable1(0).school_age >= 6 Then

                    up_val_sum = up_val_sum + 1
                    edu_val5 = sch_p2
                    up_val5 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                    up_val_sum = up_val_sum + 1
                    edu_val6 = sch_p2
                    up_val6 = (1 + d1 / 100) ^ up_val_sum * sch_p2

                End If
            End If

            ' Writes the six plain amounts and six increased amounts to the row identified by the
            ' plan, pattern, emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(edu_val1, edu_val2, edu_val3, edu_val4, edu_val5, edu_val6, up_val1, up_val2, up_val3, up_val4, up_val5, up_val6, plan_sel_family_no.Text, sel_fami_pat_no.Text, dteschoolyearDataTable5(0).emergency_pat_no, dteschoolyearDataTable5(0).child_edu_no)

            ' The rows are reloaded after the update, so the totals below include the amounts just
            ' written.
            Dim dteschoolyearDataTable6 = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 1)
            If dteschoolyearDataTable6.Rows.Count > 0 Then
                ' Each pass overwrites uni_val_sum and up_val, so the values kept are those of the
                ' last row returned. With no rows, both stay 0.
                For i As Integer = 0 To dteschoolyearDataTable6.Rows.Count - 1
                    uni_val_sum = dteschoolyearDataTable6(i).kind_school_val + dteschoolyearDataTable6(i).ele_school_val + dteschoolyearDataTable6(i).mid_school_val + dteschoolyearDataTable6(i).high_school_val + _
                    dteschoolyearDataTable6(i).univ_school_val

                    ' The increased amounts across all school stages are added and rounded to a
                    ' whole number, with halves rounded away from zero.
                    up_val = Math.Round(dteschoolyearDataTable6(i).kind1_upval + dteschoolyearDataTable6(i).kind2_upval + dteschoolyearDataTable6(i).kind3_upval + dteschoolyearDataTable6(i).kind4_upval + dteschoolyearDataTable6(i).kind5_upval + dteschoolyearDataTable6(i).kind6_upval + _
                             dteschoolyearDataTable6(i).ele1_upval + dteschoolyearDataTable6(i).ele2_upval + dteschoolyearDataTable6(i).ele3_upval + dteschoolyearDataTable6(i).ele4_upval + dteschoolyearDataTable6(i).ele5_upval + dteschoolyearDataTable6(i).ele6_upval + _
                             dteschoolyearDataTable6(i).mid1_upval + dteschoolyearDataTable6(i).mid2_upval + dteschoolyearDataTable6(i).mid3_upval + _
                             dteschoolyearDataTable6(i).high1_upval + dteschoolyearDataTable6(i).high2_upval + dteschoolyearDataTable6(i).high3_upval + dteschoolyearDataTable6(i).uni1_upval + dteschoolyearDataTable6(i).uni2_upval + dteschoolyearDataTable6(i).uni3_upval + dteschoolyearDataTable6(i).uni4_upval + dteschoolyearDataTable6(i).uni5_upval + dteschoolyearDataTable6(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next

            End If
            ' The Double totals are converted to text implicitly for the labels.
            Me.maineme_chi_edu_all_val_label5.Text = uni_val_sum

            Me.maineme_chi_edu_all_upval_label5.Text = up_val


            ' The plain total and the increased total are saved to the same child row through two
            ' separate adapter calls.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(uni_val_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, dteschoolyearDataTable5(0).emergency_pat_no, dteschoolyearDataTable5(0).child_edu_no)

            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(up_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, dteschoolyearDataTable5(0).emergency_pat_no, dteschoolyearDataTable5(0).child_edu_no)

            ' cals receives the two selection controls before maineme_chi_edu_all_cal is called
            ' with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub

End Class
