' Recalculates a child's high-school costs whenever the cost box for child slot 6 or 7 passes
' validation. Each handler saves the bound edits, then re-reads the child row, the plan's base
' date, the education increase rate and the child's family-structure row. It splits the entered
' total into a first-year and a later-year amount using the edu_mst row for the chosen school, and
' stores three yearly amounts plus three increase-adjusted ones through high_val_up. It then
' re-sums the child's totals into two labels and the table, and calls cals.chi_edu_all_cal to
' refresh the form-wide figures. The two handlers differ only in slot number, binding source and
' labels.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents chi_edu_high_school_val6 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_high_school_val7 As System.Windows.Forms.TextBox

    Private Sub chi_edu_high_school_val6_Validated(sender As Object, e As System.EventArgs) Handles chi_edu_high_school_val6.Validated

        ' EndEdit must run before UpdateAll so the typed cost reaches the database before the
        ' GetData calls below re-read it.
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Every lookup here reads row 0 without a count check, so an empty result raises an
        ' exception before any calculation.
        Dim tb6 As moneyDataSet.child_edu_tbl6DataTable = Child_edu_tbl6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split on "/" into year, month and day parts for the age calculation further
        ' down.
        Dim base_date As String() = Split(fam_pat(0).base_date, "/")
        Dim inc As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a yearly percentage, so 2 gives a growth factor of 1.02 per year.
        Dim edu_up_per As Decimal = inc(0).education_up_per

        ' child_edu_fs_no picks the family-structure row that supplies this child's birthday.
        Dim fam_stru As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, tb6(0).child_edu_fs_no)


        Dim val1, val2 As Double
        Dim hs_cost As Double
        ' TryParse leaves hs_cost at 0 when the text is empty or not numeric.
        Double.TryParse(chi_edu_high_school_val6.Text, hs_cost)
        ' The edu_mst key is the literal "高校" followed by the child's high_school_mno.
        Dim sc_stg_six As String = "高校" & tb6(0).high_school_mno
        Dim ed_tb As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(sc_stg_six)
        ' With no matching master row, nothing is recalculated and only the commit above takes
        ' effect.
        If ed_tb.Rows.Count > 0 Then
            If tb6(0).sch_status_mno = "高校" Then
                If tb6(0).sch_status_grade <> 1 Then
                    ' Already past the first year, so the entered cost is split evenly over the
                    ' years left. Example: school_age 3, grade 2, cost 100000 gives 2 years of
                    ' 50000. An empty or non-numeric entry counts as 0.
                    val1 = Math.Ceiling(hs_cost / (ed_tb(0).school_age - tb6(0).sch_status_grade + 1))
                    val2 = val1
                Else
                    Dim t As Double
                    ' t is the full course cost from the master, and each share is hs_cost times
                    ' its year's weight over t. Example: first 200, next 100, school_age 3 gives t
                    ' 400, so a cost of 100000 yields val1 50000 and val2 25000.
                    t = ed_tb(0).first_year_money + ed_tb(0).next_year_money * (ed_tb(0).school_age - 1)
                    val1 = Math.Ceiling(hs_cost * ed_tb(0).first_year_money / t)

                    ' Ceiling rounds each share up, so val1 plus two val2 can exceed hs_cost by a
                    ' few units.
                    val2 = Math.Ceiling(hs_cost * ed_tb(0).next_year_money / t)
                End If
            Else
                ' A child whose status is "大学" gets no high-school cost.
                If tb6(0).sch_status_mno = "大学" Then
                    val1 = 0
                    val2 = val1
                Else
                    ' Any other status, including empty or a lower school, uses the same weighted
                    ' split as a first-year student.
                    Dim t As Double
                    t = ed_tb(0).first_year_money + ed_tb(0).next_year_money * (ed_tb(0).school_age - 1)
                    val1 = Math.Ceiling(hs_cost * ed_tb(0).first_year_money / t)

                    val2 = Math.Ceiling(hs_cost * ed_tb(0).next_year_money / t)

                End If
            End If

            ' hs1 to hs3 hold plain yearly amounts and hs4 to hs6 the same amounts grown by
            ' edu_up_per; col1 is the number of years of growth applied.
            Dim col1 As Double = 0
            Dim hs1, hs2, hs3, hs4, hs5, hs6 As Double
            ' In grade 3 only the last year remains, grown by 0 years.
            If tb6(0).sch_status_grade = 3 Then
                hs1 = 0
                hs4 = 0
                hs2 = 0
                hs5 = 0
                hs3 = val2
                hs6 = (1 + edu_up_per / 100) ^ col1 * val2
            End If

            ' In grade 2 the second and third years remain, grown by 0 and 1 years.
            If tb6(0).sch_status_grade = 2 Then
                hs1 = 0
                hs4 = 0
                hs2 = val2
                hs5 = (1 + edu_up_per / 100) ^ col1 * val2
                col1 = col1 + 1
                hs3 = val2
                hs6 = (1 + edu_up_per / 100) ^ col1 * val2
            End If

            ' In grade 1 all three years count, grown by 0, 1 and 2 years. With val2 25000 and a
            ' rate of 2, hs5 is 25500 and hs6 is 26010. Grades outside 1 to 3 leave all six at 0
            ' unless the next block sets them.
            If tb6(0).sch_status_grade = 1 Then
                hs1 = val1
                hs4 = (1 + edu_up_per / 100) ^ col1 * val1
                col1 = col1 + 1
                hs2 = val2
                hs5 = (1 + edu_up_per / 100) ^ col1 * val2
                col1 = col1 + 1
                hs3 = val2
                hs6 = (1 + edu_up_per / 100) ^ col1 * val2
            End If

            ' For a child not yet in high school, this block replaces the hs values and starts the
            ' growth at the number of years until high school.
            If tb6(0).sch_status_mno = "" Or tb6(0).sch_status_mno = "幼稚園" Or tb6(0).sch_status_mno = "小学校" Or tb6(0).sch_status_mno = "中学校" Then
                Dim tsg As Double
                ' With no birthday, tsg stays 0 and only the base-date adjustment below applies.
                If Not fam_stru(0).Isfam_birthdayNull Then
                    Dim bday1 = fam_stru(0).fam_birthday
                    Dim tdate1() As String = Split(bday1, "/")
                    ' tsg is the base year minus the birth year, plus 1 for a birthday on April 1
                    ' or in January to March, which places the child in the earlier school cohort.
                    tsg = CDbl(base_date(0)) - CDbl(tdate1(0))

                    If (CDbl(tdate1(1)) = 4 And CDbl(tdate1(2)) = 1) Or CDbl(tdate1(1)) < 4 Then
                        tsg = tsg + 1
                    End If

                End If


                ' A base date before April 2 falls in the previous school year, so one year is
                ' removed.
                If (CDbl(base_date(1)) = 4 And CDbl(base_date(2)) = 1) Or CDbl(base_date(1)) < 4 Then
                    tsg = tsg - 1
                End If
                ' tsg1 is the number of years until the first high-school year. Example: a year
                ' difference of 10 with both dates after April 1 gives tsg1 6, so hs4 grows by
                ' 1.02^6 at a rate of 2.
                Dim tsg1 As Double = 16 - tsg

                col1 = tsg1
                hs1 = val1
                hs4 = (1 + edu_up_per / 100) ^ col1 * val1
                col1 += 1
                hs2 = val2
                hs5 = (1 + edu_up_per / 100) ^ col1 * val2
                col1 += 1
                hs3 = val2
                hs6 = (1 + edu_up_per / 100) ^ col1 * val2
            End If

            ' The six values are written to the row identified by child_edu_no.
            Child_edu_tblTableAdapter.high_val_up(hs1, hs2, hs3, hs4, hs5, hs6, plan_sel_family_no.Text, sel_fami_pat_no.Text, tb6(0).child_edu_no)
            ' The third argument 6 selects this slot's rows, which are re-read after the update.
            Dim chi_tb As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6)

            Dim chi_val, chi_uval As Double
            If chi_tb.Rows.Count > 0 Then

                ' Each pass replaces the previous sums, so the values shown and saved come from
                ' the last row read.
                For c06 = 0 To chi_tb.Rows.Count - 1
                    chi_val = chi_tb(c06).kind_school_val + chi_tb(c06).ele_school_val + chi_tb(c06).mid_school_val + chi_tb(c06).high_school_val + chi_tb(c06).univ_school_val
                    ' The growth-adjusted total is rounded to whole units, with halves rounded
                    ' away from zero.
                    chi_uval = Math.Round(chi_tb(c06).kind1_upval + chi_tb(c06).kind2_upval + chi_tb(c06).kind3_upval + chi_tb(c06).kind4_upval + chi_tb(c06).kind5_upval + chi_tb(c06).kind6_upval + chi_tb(c06).ele1_upval + chi_tb(c06).ele2_upval + chi_tb(c06).ele3_upval + chi_tb(c06).ele4_upval + chi_tb(c06).ele5_upval + chi_tb(c06).ele6_upval + chi_tb(c06).mid1_upval + chi_tb(c06).mid2_upval + chi_tb(c06).mid3_upval + chi_tb(c06).high1_upval + chi_tb(c06).high2_upval + chi_tb(c06).high3_upval + chi_tb(c06).uni1_upval + chi_tb(c06).uni2_upval + chi_tb(c06).uni3_upval + chi_tb(c06).uni4_upval + chi_tb(c06).uni5_upval + chi_tb(c06).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' With no rows, both labels show 0.
            chi_edu_all_val_label6.Text = chi_val
            chi_edu_all_upval_label6.Text = chi_uval

            Child_edu_tblTableAdapter.all_val_up(chi_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, tb6(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(chi_uval, plan_sel_family_no.Text, sel_fami_pat_no.Text, tb6(0).child_edu_no)

            ' cals is given the selector controls before chi_edu_all_cal runs, so that the
            ' form-wide recalculation reads the same plan and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

        End If
    End Sub

    ''' <summary>
    ''' Same steps as the slot 6 handler, using Child_edu_tbl7 and the slot 7 labels.
    ''' </summary>
    Private Sub chi_edu_high_school_val7_Validated(sender As Object, e As System.EventArgs) Handles chi_edu_high_school_val7.Validated

        ' The commit has to happen before the re-reads below, for the same reason as in slot 6.
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim tb7 As moneyDataSet.child_edu_tbl7DataTable = Child_edu_tbl7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Year, month and day of the plan's base date feed the cohort calculation.
        Dim base_date As String() = Split(fam_pat(0).base_date, "/")
        Dim inc As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim edu_up_per As Decimal = inc(0).education_up_per

        Dim fam_stru As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, tb7(0).child_edu_fs_no)


        Dim val1, val2 As Double
        Dim hs_cost As Double
        ' Non-numeric input leaves hs_cost at 0.
        Double.TryParse(chi_edu_high_school_val7.Text, hs_cost)
        Dim sc_stg_six As String = "高校" & tb7(0).high_school_mno
        Dim ed_tb As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(sc_stg_six)
        If ed_tb.Rows.Count > 0 Then
            If tb7(0).sch_status_mno = "高校" Then
                ' Even split over the remaining high-school years for a child already past grade
                ' 1.
                If tb7(0).sch_status_grade <> 1 Then
                    ' Even split over the remaining years. An empty or non-numeric entry
                    ' counts as 0.
                    val1 = Math.Ceiling(hs_cost / (ed_tb(0).school_age - tb7(0).sch_status_grade + 1))
                    val2 = val1
                Else
                    Dim t As Double
                    ' The weighted split uses the master's first-year and later-year amounts over
                    ' school_age years.
                    t = ed_tb(0).first_year_money + ed_tb(0).next_year_money * (ed_tb(0).school_age - 1)
                    val1 = Math.Ceiling(hs_cost * ed_tb(0).first_year_money / t)

                    val2 = Math.Ceiling(hs_cost * ed_tb(0).next_year_money / t)
                End If
            Else
                If tb7(0).sch_status_mno = "大学" Then
                    val1 = 0
                    val2 = val1
                Else
                    Dim t As Double
                    t = ed_tb(0).first_year_money + ed_tb(0).next_year_money * (ed_tb(0).school_age - 1)
                    val1 = Math.Ceiling(hs_cost * ed_tb(0).first_year_money / t)

                    val2 = Math.Ceiling(hs_cost * ed_tb(0).next_year_money / t)
                End If
            End If

            Dim col1 As Double = 0
            Dim hs1, hs2, hs3, hs4, hs5, hs6 As Double
            ' The grade branches set how many high-school years remain and how many years of
            ' growth each receives.
            If tb7(0).sch_status_grade = 3 Then
                hs1 = 0
                hs4 = 0
                hs2 = 0
                hs5 = 0
                hs3 = val2
                hs6 = (1 + edu_up_per / 100) ^ col1 * val2
            End If

            If tb7(0).sch_status_grade = 2 Then
                hs1 = 0
                hs4 = 0
                hs2 = val2
                hs5 = (1 + edu_up_per / 100) ^ col1 * val2
                col1 = col1 + 1
                hs3 = val2
                hs6 = (1 + edu_up_per / 100) ^ col1 * val2
            End If

            If tb7(0).sch_status_grade = 1 Then
                hs1 = val1
                hs4 = (1 + edu_up_per / 100) ^ col1 * val1
                col1 = col1 + 1
                hs2 = val2
                hs5 = (1 + edu_up_per / 100) ^ col1 * val2
                col1 = col1 + 1
                hs3 = val2
                hs6 = (1 + edu_up_per / 100) ^ col1 * val2
            End If

            ' Children not yet in high school start their growth exponent at 16 minus their
            ' school-year age.
            If tb7(0).sch_status_mno = "" Or tb7(0).sch_status_mno = "幼稚園" Or tb7(0).sch_status_mno = "小学校" Or tb7(0).sch_status_mno = "中学校" Then
                Dim tsg As Double
                If Not fam_stru(0).Isfam_birthdayNull Then
                    Dim bday1 = fam_stru(0).fam_birthday
                    Dim tdate1() As String = Split(bday1, "/")
                    tsg = CDbl(base_date(0)) - CDbl(tdate1(0))

                    If (CDbl(tdate1(1)) = 4 And CDbl(tdate1(2)) = 1) Or CDbl(tdate1(1)) < 4 Then
                        tsg = tsg + 1
                    End If

                End If


                If (CDbl(base_date(1)) = 4 And CDbl(base_date(2)) = 1) Or CDbl(base_date(1)) < 4 Then
                    tsg = tsg - 1
                End If
                ' tsg1 can be 0 or negative when the computed age is 16 or more.
                Dim tsg1 As Double = 16 - tsg

                col1 = tsg1
                hs1 = val1
                hs4 = (1 + edu_up_per / 100) ^ col1 * val1
                col1 += 1
                hs2 = val2
                hs5 = (1 + edu_up_per / 100) ^ col1 * val2
                col1 += 1
                hs3 = val2
                hs6 = (1 + edu_up_per / 100) ^ col1 * val2
            End If
            Child_edu_tblTableAdapter.high_val_up(hs1, hs2, hs3, hs4, hs5, hs6, plan_sel_family_no.Text, sel_fami_pat_no.Text, tb7(0).child_edu_no)
            ' Slot number 7 selects this child's rows for the totals.
            Dim chi_tb As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7)

            Dim chi_val, chi_uval As Double
            If chi_tb.Rows.Count > 0 Then

                ' The last row read determines the stored totals.
                For c07 = 0 To chi_tb.Rows.Count - 1
                    chi_val = chi_tb(c07).kind_school_val + chi_tb(c07).ele_school_val + chi_tb(c07).mid_school_val + chi_tb(c07).high_school_val + chi_tb(c07).univ_school_val
                    chi_uval = Math.Round(chi_tb(c07).kind1_upval + chi_tb(c07).kind2_upval + chi_tb(c07).kind3_upval + chi_tb(c07).kind4_upval + chi_tb(c07).kind5_upval + chi_tb(c07).kind6_upval + chi_tb(c07).ele1_upval + chi_tb(c07).ele2_upval + chi_tb(c07).ele3_upval + chi_tb(c07).ele4_upval + chi_tb(c07).ele5_upval + chi_tb(c07).ele6_upval + chi_tb(c07).mid1_upval + chi_tb(c07).mid2_upval + chi_tb(c07).mid3_upval + chi_tb(c07).high1_upval + chi_tb(c07).high2_upval + chi_tb(c07).high3_upval + chi_tb(c07).uni1_upval + chi_tb(c07).uni2_upval + chi_tb(c07).uni3_upval + chi_tb(c07).uni4_upval + chi_tb(c07).uni5_upval + chi_tb(c07).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            chi_edu_all_val_label7.Text = chi_val
            chi_edu_all_upval_label7.Text = chi_uval

            ' The plain and growth-adjusted totals are saved separately to the child's row.
            Child_edu_tblTableAdapter.all_val_up(chi_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, tb7(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(chi_uval, plan_sel_family_no.Text, sel_fami_pat_no.Text, tb7(0).child_edu_no)

            ' The selector controls must be set before chi_edu_all_cal runs.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

        End If

    End Sub


End Class
