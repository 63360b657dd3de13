' Handles validation of the chi_edu_college_school_val4 box by saving the bound edits and
' reloading the child's education row, the plan's base date, the education increase rate, the
' family member and the university cost master. It splits the entered university total into a
' first-year amount and a later-year amount. These amounts are spread over up to six university
' years, and each year also gets a value compounded by the increase rate for the years until it
' starts. The values are written back to child_edu_tbl, one row's totals are shown on two labels
' and stored, and cals recomputes the overall education figures. Every lookup uses the integers in
' plan_sel_family_no and sel_fami_pat_no, so both must hold integer text or CType throws.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents chi_edu_college_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Validated runs only after validation of the box succeeds, so the save and the recalculation
    ''' happen when focus leaves it with an accepted value.
    ''' </summary>
    Private Sub chi_edu_college_school_val4_Validated(sender As Object, e As EventArgs) Handles chi_edu_college_school_val4.Validated

        ' EndEdit commits the pending edit so that UpdateAll writes the new total before the rows
        ' below are read back from the database.
        Child_edu_tbl4BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim child As moneyDataSet.child_edu_tbl4DataTable
        ' Only row 0 of each lookup is used, so an empty result throws when it is indexed.
        child = Me.Child_edu_tbl4TableAdapter.GetData(CType((plan_sel_family_no.Text), Integer), CType((sel_fami_pat_no.Text), Integer))

        Dim fam1 As moneyDataSet.fam_pat_tblDataTable
        fam1 = Me.Fam_pat_tblTableAdapter.GetDataBy1(CType((plan_sel_family_no.Text), Integer), CType((sel_fami_pat_no.Text), Integer))

        ' Index 0 of base_date is used as the year, 1 as the month and 2 as the day in the age
        ' calculation below, with the parts converted implicitly when they are compared or
        ' subtracted.
        Dim base_date = Split(fam1(0).base_date, "/")

        Dim inc_bud As moneyDataSet.increase_budget_pay_tblDataTable
        inc_bud = Me.Increase_budget_pay_tblTableAdapter.GetData(CType((plan_sel_family_no.Text), Integer), CType((sel_fami_pat_no.Text), Integer))

        Dim up_per As Decimal
        ' education_up_per is a percentage: a value of 2 gives a yearly factor of 1.02.
        up_per = inc_bud(0).education_up_per
        Dim fam As moneyDataSet.fam_stru_tblDataTable
        ' The family member row is chosen by child_edu_fs_no and supplies the birthday used for
        ' the offset of children not yet at university.
        fam = Me.Fam_stru_tblTableAdapter.GetDataBy1(CType((plan_sel_family_no.Text), Integer), CType((sel_fami_pat_no.Text), Integer), child(0).child_edu_fs_no)

        Dim val1, val2, ave_val As Double
        Dim edu_all As moneyDataSet.edu_mstDataTable
        Dim collage As String

        ' Builds the edu_mst key: 国立 gives 大学国立, 私立 with a non-empty study_mno appends study_mno
        ' after 私立, and any other value is appended on its own.
        If child(0).collenge_mno = "国立" Then

            collage = "大学" + child(0).collenge_mno
        ElseIf child(0).collenge_mno = "私立" And child(0).study_mno <> "" Then

            collage = "大学" + child(0).collenge_mno + child(0).study_mno
        Else

            collage = "大学" + child(0).collenge_mno

        End If

        edu_all = Me.Edu_mstTableAdapter.GetData(collage)

        Dim uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val As Double
        Dim uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval As Double
        Dim child_tbl As moneyDataSet.child_edu_tblDataTable

        Dim lcount As Double
        Dim i As Integer

        Dim over_year As Double
        Dim pat_birth() As String

        Dim college_total As Double
        ' A failed parse leaves college_total at 0, so every amount below becomes 0.
        Double.TryParse(chi_edu_college_school_val4.Text, college_total)
        ' With no master row nothing is recalculated or saved beyond the UpdateAll above, and the
        ' labels keep their old text.
        If edu_all.Rows.Count > 0 Then

            ' 社会人 sets both amounts to 0, so every uni value written below is 0.
            If child(0).collenge_mno = "社会人" Then

                val1 = 0
                val2 = val1
            Else

                If child(0).sch_status_mno = "大学" Then
                    ' Past grade 1 the total is spread evenly over the remaining years, from the
                    ' current grade through school_age inclusive. For example, school_age 4, grade
                    ' 3 and a total of 1,000,001 give two years of 500,001 each after
                    ' Math.Ceiling. If the grade exceeds school_age, both amounts stay 0.
                    If child(0).sch_status_grade <> 1 Then
                        If edu_all(0).school_age >= child(0).sch_status_grade Then

                            val1 = Math.Ceiling(college_total / (CType((edu_all(0).school_age - child(0).sch_status_grade + 1), Double)))
                            val2 = val1
                        End If
                    Else
                        ' Otherwise the total is split in proportion to the master's first-year
                        ' and later-year costs, and send_money is added to each year when area_mno
                        ' is 仕送り.
                        If child(0).area_mno = "仕送り" Then

                            ave_val = edu_all(0).first_year_money + edu_all(0).send_money + (edu_all(0).next_year_money + edu_all(0).send_money) * (edu_all(0).school_age - 1)
                            val1 = Math.Ceiling(college_total * (edu_all(0).first_year_money + edu_all(0).send_money) / ave_val)

                            val2 = Math.Ceiling(college_total * (edu_all(0).next_year_money + edu_all(0).send_money) / ave_val)
                        Else
                            ' Example: first_year_money 1,000,000, next_year_money 800,000 and
                            ' school_age 4 give ave_val 3,400,000, so a total of 1,700,000 yields
                            ' val1 500,000 and val2 400,000.
                            ave_val = edu_all(0).first_year_money + edu_all(0).next_year_money * (edu_all(0).school_age - 1)
                            val1 = Math.Ceiling(college_total * CType((edu_all(0).first_year_money), Double) / ave_val)

                            val2 = Math.Ceiling(college_total * CType((edu_all(0).next_year_money), Double) / ave_val)
                        End If


                    End If

                Else
                    ' Uses the same proportional split as the grade-1 university case, for a child
                    ' not yet at university.
                    If child(0).area_mno = "仕送り" Then

                        ave_val = edu_all(0).first_year_money + edu_all(0).send_money + (edu_all(0).next_year_money + edu_all(0).send_money) * (edu_all(0).school_age - 1)
                        val1 = Math.Ceiling(college_total * (edu_all(0).first_year_money + edu_all(0).send_money) / ave_val)
                        val2 = Math.Ceiling(college_total * (edu_all(0).next_year_money + edu_all(0).send_money) / ave_val)
                    Else
                        ave_val = edu_all(0).first_year_money + edu_all(0).next_year_money * (edu_all(0).school_age - 1)
                        val1 = Math.Ceiling(college_total * CType((edu_all(0).first_year_money), Double) / ave_val)
                        val2 = Math.Ceiling(college_total * CType((edu_all(0).next_year_money), Double) / ave_val)
                    End If

                End If
            End If

            ' lcount is the number of years of compounding for the next year assigned; the grade
            ' blocks start it at 0 for the current grade and add 1 for each later year.
            lcount = 0
            ' Years before the current grade get 0. Only the grade 1 block uses val1; the other
            ' grades assign val2 to every remaining year.
            If child(0).sch_status_grade = 6 Then

                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0

                ' Years 3 and 4 are filled only when the course lasts that long, and years 5 and 6
                ' share one check of school_age >= 6, so a five-year course fills neither of them.
                If edu_all(0).school_age >= 3 Then

                    uni3_val = 0
                    uni3_upval = 0
                End If

                If edu_all(0).school_age >= 4 Then

                    uni4_val = 0
                    uni4_upval = 0
                End If


                If edu_all(0).school_age >= 6 Then

                    uni5_val = 0
                    uni5_upval = 0
                    lcount = lcount
                    uni6_val = val2


                    ' At lcount 0 the factor is 1, so the current year's upval equals val2.
                    uni6_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2


                End If
            End If


            If child(0).sch_status_grade = 5 Then

                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0

                If edu_all(0).school_age >= 3 Then

                    uni3_val = 0
                    uni3_upval = 0
                End If

                If edu_all(0).school_age >= 4 Then

                    uni4_val = 0
                    uni4_upval = 0
                End If


                If edu_all(0).school_age >= 6 Then

                    lcount = lcount
                    uni5_val = val2


                    uni5_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                    lcount = lcount + 1
                    uni6_val = val2


                    uni6_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If


            End If

            ' Grade 4 example with up_per 2 and val2 800,000 on a six-year course: uni4_upval is
            ' 800,000, uni5_upval 816,000 and uni6_upval 832,320.
            If child(0).sch_status_grade = 4 Then

                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0

                If edu_all(0).school_age >= 3 Then

                    uni3_val = 0
                    uni3_upval = 0
                End If

                If edu_all(0).school_age >= 4 Then

                    lcount = lcount
                    uni4_val = val2


                    uni4_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 6 Then

                    lcount = lcount + 1
                    uni5_val = val2


                    uni5_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                    lcount = lcount + 1
                    uni6_val = val2


                    uni6_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If
            End If

            If child(0).sch_status_grade = 3 Then

                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_all(0).school_age >= 3 Then

                    lcount = lcount
                    uni3_val = val2
                    uni3_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 4 Then

                    lcount = lcount + 1
                    uni4_val = val2
                    uni4_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 6 Then

                    lcount = lcount + 1
                    uni5_val = val2
                    uni5_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                    lcount = lcount + 1
                    uni6_val = val2
                    uni6_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

            End If


            If child(0).sch_status_grade = 2 Then

                uni1_val = 0
                uni1_upval = 0
                lcount = lcount
                uni2_val = val2
                uni2_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                If edu_all(0).school_age >= 3 Then

                    lcount = lcount + 1
                    uni3_val = val2
                    uni3_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 4 Then

                    lcount = lcount + 1
                    uni4_val = val2
                    uni4_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 6 Then

                    lcount = lcount + 1
                    uni5_val = val2
                    uni5_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                    lcount = lcount + 1
                    uni6_val = val2
                    uni6_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If
            End If

            ' A first-year student gets val1 for year 1 and val2 for each later year. With up_per
            ' 2, val1 1,000,000 and val2 800,000, uni1_upval is 1,000,000 and uni2_upval is
            ' 816,000.
            If child(0).sch_status_grade = 1 Then

                lcount = lcount
                uni1_val = val1
                uni1_upval = Math.Pow((1 + (up_per / 100)), lcount) * val1
                lcount = lcount + 1
                uni2_val = val2
                uni2_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                If edu_all(0).school_age >= 3 Then

                    lcount = lcount + 1
                    uni3_val = val2
                    uni3_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 4 Then

                    lcount = lcount + 1
                    uni4_val = val2
                    uni4_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 6 Then

                    lcount = lcount + 1
                    uni5_val = val2
                    uni5_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                    lcount = lcount + 1
                    uni6_val = val2
                    uni6_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

            End If

            ' For children below university, the start year is counted from the birthday. The uni
            ' values set by a matching grade block above are reassigned here, with lcount starting
            ' at over_year instead of 0.
            If child(0).sch_status_mno = "" Or child(0).sch_status_mno = "幼稚園" Or child(0).sch_status_mno = "小学校" Or child(0).sch_status_mno = "中学校" Or
                child(0).sch_status_mno = "高校" Then
                '20歳までだから逆算していないといけない場合

                Dim over_year1 As Double

                ' Without a birthday over_year1 stays 0, so lcount starts at 19, or at 20 after
                ' the base-date adjustment.
                If fam(0).Isfam_birthdayNull = False Then

                    pat_birth = Split(fam(0).fam_birthday, "/")

                    ' over_year1 is the age in school years at the base date, starting from the
                    ' plain difference of the two year parts.
                    over_year1 = base_date(0) - pat_birth(0)
                    '4/1〜3/31は誕生日が来ていないとみなしているのでその場合は１を足す
                    If (pat_birth(1) = 4 And pat_birth(2) = 1) Or pat_birth(1) < 4 Then

                        over_year1 = over_year1 + 1
                    End If
                End If

                ' A base date from January 1 through April 1 falls in the previous school year, so
                ' one year is taken off.
                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then

                    over_year1 = over_year1 - 1
                End If
                ' Example: a year difference of 14, with the birthday and the base date both after
                ' April 1, gives over_year1 14 and over_year 5, so university year 1 is compounded
                ' five times.
                over_year = 19 - over_year1

                lcount = over_year

                uni1_val = val1
                uni1_upval = Math.Pow((1 + (up_per / 100)), lcount) * val1
                lcount = lcount + 1
                uni2_val = val2
                uni2_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                If edu_all(0).school_age >= 3 Then

                    lcount = lcount + 1
                    uni3_val = val2
                    uni3_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 4 Then

                    lcount = lcount + 1
                    uni4_val = val2
                    uni4_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

                If edu_all(0).school_age >= 6 Then

                    lcount = lcount + 1
                    uni5_val = val2
                    uni5_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                    lcount = lcount + 1
                    uni6_val = val2
                    uni6_upval = Math.Pow((1 + (up_per / 100)), lcount) * val2
                End If

            End If

            ' Writes all twelve values to the child_edu_tbl row identified by child_edu_no, before
            ' the rows are read again for the totals.
            Me.Child_edu_tblTableAdapter.uni_val_up(uni1_val, uni2_val,
                uni3_val, uni4_val, uni5_val, uni6_val, uni1_upval, uni2_upval,
                uni3_upval, uni4_upval, uni5_upval, uni6_upval,
                CType((plan_sel_family_no.Text), Integer), CType((sel_fami_pat_no.Text), Integer), child(0).child_edu_no)
            '子供の数だけループ


            child_tbl = Me.Child_edu_tblTableAdapter.GetData(CType((plan_sel_family_no.Text), Integer), CType((sel_fami_pat_no.Text), Integer), 4)

            Dim all_val, all_upval As Double
            ' all_val sums the five school values and all_upval sums the 24 upval fields. Each
            ' pass overwrites both totals, so the shown totals come from the last row returned,
            ' and both stay 0 when no rows come back.
            If child_tbl.Rows.Count > 0 Then


                For i = 0 To child_tbl.Rows.Count - 1
                    all_val = child_tbl(i).kind_school_val + child_tbl(i).ele_school_val + child_tbl(i).mid_school_val + child_tbl(i).high_school_val _
                    + child_tbl(i).univ_school_val

                    ' Rounds to a whole amount with halves going away from zero, so 1,234.5
                    ' becomes 1,235.
                    all_upval = Math.Round(child_tbl(i).kind1_upval + child_tbl(i).kind2_upval + child_tbl(i).kind3_upval + child_tbl(i).kind4_upval + child_tbl(i).kind5_upval +
                                   child_tbl(i).kind6_upval + child_tbl(i).ele1_upval + child_tbl(i).ele2_upval + child_tbl(i).ele3_upval + child_tbl(i).ele4_upval +
                                   child_tbl(i).ele5_upval + child_tbl(i).ele6_upval + child_tbl(i).mid1_upval + child_tbl(i).mid2_upval + child_tbl(i).mid3_upval +
                                   child_tbl(i).high1_upval + child_tbl(i).high2_upval + child_tbl(i).high3_upval + child_tbl(i).uni1_upval + child_tbl(i).uni2_upval _
                                    + child_tbl(i).uni3_upval +
                                   child_tbl(i).uni4_upval + child_tbl(i).uni5_upval + child_tbl(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If


            ' The Double totals are converted implicitly to label text.
            chi_edu_all_val_label4.Text = all_val


            chi_edu_all_upval_label4.Text = all_upval

            ' Stores both totals on the same child_edu_no row that uni_val_up updated.
            Me.Child_edu_tblTableAdapter.all_val_up(all_val, CType((plan_sel_family_no.Text), Integer), CType((sel_fami_pat_no.Text), Integer), child(0).child_edu_no)

            Me.Child_edu_tblTableAdapter.upall_val_up(all_upval, CType((plan_sel_family_no.Text), Integer), CType((sel_fami_pat_no.Text), Integer), child(0).child_edu_no)

            ' cals is given the form's two selector controls before chi_edu_all_cal runs against
            ' the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub

End Class
