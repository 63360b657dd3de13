' Recalculates a child's high school education cost when the user leaves one of two cost text
' boxes, one for slot 4 and one for slot 5. Each handler follows the same order. It commits the
' bound edit, then reloads the child row, plan base date, education increase rate, family member
' and school master. It spreads the entered total over three high school years, grows each year by
' the increase rate, writes the yearly figures back, and re-reads the slot to refresh the total
' labels and stored sums. It then hands the same plan and pattern controls to cals for the
' combined calculation.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cost inputs for the slot 5 and slot 4 children; their Validated events drive the two
    ''' handlers below.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_high_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents maineme_chi_edu_high_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after slot 4's cost box passes validation, so the value is already in the text box when
    ''' the recalculation starts.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_val4.Validated

        ' EndEdit followed by UpdateAll saves the edited cost to the database first, so the
        ' GetData calls below read the new value and not the stale row.
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_school_val As Double
        ' TryParse leaves high_school_val at 0 when the text is empty or not numeric, so every
        ' yearly figure below becomes 0 instead of throwing.
        Double.TryParse(maineme_chi_edu_high_school_val4.Text, high_school_val)


        Dim eme_chi_edu_tbl1_44DataTable As moneyDataSet.eme_chi_edu_tbl1_4DataTable = Nothing
        ' Every lookup here is keyed by the plan family number and pattern number typed into the
        ' form; CInt throws if either box holds non-numeric text, and each later (0) index throws
        ' if its query returns no rows.
        eme_chi_edu_tbl1_44DataTable = eme_chi_edu_tbl1_4TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim temp_fam_pat_tableDataTable As moneyDataSet.fam_pat_tblDataTable = Nothing
        temp_fam_pat_tableDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The base date is split on "/" into year, month and day parts that are used later to work
        ' out the child's school age.
        Dim base_dateSplit As String() = Split(temp_fam_pat_tableDataTable(0).base_date, "/")

        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDataTable = increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The education increase rate is a percentage; a value of 2 makes each later year's figure
        ' 1.02 times the year before.
        Dim child_education_up_per As Decimal = increase_budget_pay_tblDataTable(0).education_up_per
        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable
        ' Fetches the family member linked to this child through child_edu_fs_no, because the
        ' birthday is needed when the child has not yet reached high school.
        fam_stru_tblDataTable = fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl1_44DataTable(0).child_edu_fs_no)

        Dim age_val_all As Double
        Dim age_val As Double

        ' The school master row is found by name: the prefix meaning high school joined with the
        ' child's chosen high school type. If there is no match, nothing is recalculated or saved.
        Dim edu_mst_name As String = "高校" & eme_chi_edu_tbl1_44DataTable(0).high_school_mno
        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable
        edu_mstDataTable = edu_mstTableAdapter.GetData(edu_mst_name)
        If edu_mstDataTable.Rows.Count > 0 Then

            ' Current stage "高校" (high school): when past first year, the entered amount covers
            ' only the remaining years and is split evenly. For example, with school_age 3, grade
            ' 2 and an input of 1,000,000, the divisor is 3 - 2 + 1 = 2, so 500,000 goes to each
            ' year.
            If eme_chi_edu_tbl1_44DataTable(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl1_44DataTable(0).sch_status_grade <> 1 Then
                    ' If school_age - grade + 1 is zero, the quotient is infinite, and the CDec
                    ' conversion before saving throws.
                    age_val_all = Math.Ceiling(high_school_val / Convert.ToDouble(edu_mstDataTable(0).school_age - eme_chi_edu_tbl1_44DataTable(0).sch_status_grade + 1))
                    age_val = age_val_all
                Else
                    Dim age_allval As Double
                    ' For first-year or pre-high-school children, the input is split in proportion
                    ' to the master's first-year and later-year fees. With 500,000 and 300,000
                    ' over 3 years, the total is 500,000 + 300,000 × 2 = 1,100,000, so an input of
                    ' 1,100,000 gives 500,000 for year one and 300,000 for each later year.
                    age_allval = Convert.ToDouble(edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)))
                    age_val_all = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mstDataTable(0).first_year_money) / age_allval)
                    age_val = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mstDataTable(0).next_year_money) / age_allval)

                End If
            ElseIf eme_chi_edu_tbl1_44DataTable(0).sch_status_mno = "大学" Then
                ' A child already at university ("大学") gets no high school cost, so all six yearly
                ' values come out 0.
                age_val_all = 0
                age_val = age_val_all
            Else
                ' Every other stage, including empty, kindergarten, elementary and junior high,
                ' uses the same proportional split as a first-year high school student.
                Dim age_allval As Double
                age_allval = Convert.ToDouble(edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)))
                age_val_all = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mstDataTable(0).first_year_money) / age_allval)
                age_val = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mstDataTable(0).next_year_money) / age_allval)

            End If
            ' age_plus is the number of years of growth applied; it starts at 0 because the
            ' current grade's cost is counted at today's level.
            Dim age_plus As Double = 0

            Dim high1_val As Double
            Dim high2_val As Double
            Dim high3_val As Double
            Dim high1_upval As Double
            Dim high2_upval As Double
            Dim high3_upval As Double

            ' A third-year student has only the current year left, so years one and two are zeroed
            ' and year three gets no growth.
            If eme_chi_edu_tbl1_44DataTable(0).sch_status_grade = 3 Then
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                age_plus = age_plus
                high3_val = age_val
                ' VB's ^ operator works in Double, so the Decimal rate becomes a Double growth
                ' factor here.
                high3_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val

            End If

            ' Second year: year two is at today's level and year three is grown once. For example,
            ' with a 2% rate and 500,000 per year, year three is 510,000.
            If eme_chi_edu_tbl1_44DataTable(0).sch_status_grade = 2 Then
                high1_val = 0
                high1_upval = 0
                age_plus = age_plus

                high2_val = age_val
                high2_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val
                age_plus = age_plus + 1

                high3_val = age_val
                high3_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val

            End If

            ' First year uses the larger first-year share for year one, then grows years two and
            ' three by one and two steps. If the grade is not 1, 2 or 3 and no later block
            ' applies, all six values stay 0.
            If eme_chi_edu_tbl1_44DataTable(0).sch_status_grade = 1 Then
                age_plus = age_plus
                high1_val = age_val_all
                high1_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val_all
                age_plus = age_plus + 1

                high2_val = age_val
                high2_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val
                age_plus = age_plus + 1

                high3_val = age_val
                high3_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val

            End If


            ' Children not yet in high school ("" / kindergarten / elementary / junior high)
            ' replace the grade-based figures, growing every year from the number of years until
            ' high school entry.
            If eme_chi_edu_tbl1_44DataTable(0).sch_status_mno = "" Or eme_chi_edu_tbl1_44DataTable(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl1_44DataTable(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl1_44DataTable(0).sch_status_mno = "中学校" Then
                Dim fam_agemonth As Double

                ' With no birthday recorded, fam_agemonth stays 0, so the offset below becomes 16
                ' or 17 years.
                If fam_stru_tblDataTable(0).Isfam_birthdayNull = False Then
                    Dim fam_pat_tbl2Split As String() = Split(fam_stru_tblDataTable(0).fam_birthday, "/")
                    fam_agemonth = CDbl(base_dateSplit(0)) - CDbl(fam_pat_tbl2Split(0))
                    ' Age is counted by school year starting 1 April: birthdays from 1 January to
                    ' 1 April count one year older. The base-date check below takes a year off
                    ' when the base date falls in that same span.
                    If (CDbl(fam_pat_tbl2Split(1)) = 4 And CDbl(fam_pat_tbl2Split(2)) = 1) Or CDbl(fam_pat_tbl2Split(1)) < 4 Then
                        fam_agemonth = fam_agemonth + 1
                    End If

                End If

                If (CDbl(base_dateSplit(1)) = 4 And CDbl(base_dateSplit(2)) = 1) Or CDbl(base_dateSplit(1)) < 4 Then
                    fam_agemonth = fam_agemonth - 1
                End If

                Dim fam_age As Integer

                ' 16 minus the school-year age gives the years until high school. For example,
                ' base 2020/05/10 and birthday 2010/03/15 give 10 + 1 = 11, so age_plus starts at
                ' 5 and year one is grown by 1.02^5 at a 2% rate.
                fam_age = CInt(16 - fam_agemonth)

                age_plus = fam_age
                high1_val = age_val_all
                high1_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val_all

                age_plus = age_plus + 1

                high2_val = age_val
                high2_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val
                age_plus = age_plus + 1

                high3_val = age_val
                high3_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val
            End If

            ' Saves the three plain yearly values and three grown values to the child's row,
            ' located by plan, pattern, emergency pattern number and child number.
            Me.Eme_chi_edu_tblTableAdapter.high_val_up(CDec(high1_val), CDec(high2_val), CDec(high3_val), CDec(high1_upval), CDec(high2_upval), CDec(high3_upval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl1_44DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_44DataTable(0).child_edu_no)

            Dim eme_chi_edu_tblDataTable As moneyDataSet.eme_chi_edu_tblDataTable
            ' Re-reads the saved rows for slot 4, after high_val_up, so the sums include the
            ' figures just written.
            eme_chi_edu_tblDataTable = eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, 1)
            Dim all_val_up_sum As Double
            Dim up_all_sum As Double

            If eme_chi_edu_tblDataTable.Rows.Count > 0 Then
                For i As Integer = 0 To eme_chi_edu_tblDataTable.Rows.Count - 1

                    ' Each pass assigns rather than adds, so the values left after the loop come
                    ' from the last row returned. If no rows come back, both sums stay 0.
                    all_val_up_sum = eme_chi_edu_tblDataTable(i).kind_school_val + eme_chi_edu_tblDataTable(i).ele_school_val + eme_chi_edu_tblDataTable(i).mid_school_val + eme_chi_edu_tblDataTable(i).high_school_val + eme_chi_edu_tblDataTable(i).univ_school_val
                    ' The grown yearly values for every school stage are added and rounded to a
                    ' whole number, with halves going away from zero, so 2.5 becomes 3.
                    up_all_sum = CDbl(Math.Round(eme_chi_edu_tblDataTable(i).kind1_upval + eme_chi_edu_tblDataTable(i).kind2_upval + eme_chi_edu_tblDataTable(i).kind3_upval + eme_chi_edu_tblDataTable(i).kind4_upval + eme_chi_edu_tblDataTable(i).kind5_upval + eme_chi_edu_tblDataTable(i).kind6_upval + eme_chi_edu_tblDataTable(i).ele1_upval + eme_chi_edu_tblDataTable(i).ele2_upval + eme_chi_edu_tblDataTable(i).ele3_upval + eme_chi_edu_tblDataTable(i).ele4_upval + eme_chi_edu_tblDataTable(i).ele5_upval + eme_chi_edu_tblDataTable(i).ele6_upval + eme_chi_edu_tblDataTable(i).mid1_upval + eme_chi_edu_tblDataTable(i).mid2_upval + eme_chi_edu_tblDataTable(i).mid3_upval + eme_chi_edu_tblDataTable(i).high1_upval + eme_chi_edu_tblDataTable(i).high2_upval + eme_chi_edu_tblDataTable(i).high3_upval + eme_chi_edu_tblDataTable(i).uni1_upval + eme_chi_edu_tblDataTable(i).uni2_upval + eme_chi_edu_tblDataTable(i).uni3_upval + eme_chi_edu_tblDataTable(i).uni4_upval + eme_chi_edu_tblDataTable(i).uni5_upval + eme_chi_edu_tblDataTable(i).uni6_upval, 0, MidpointRounding.AwayFromZero))

                Next

            End If

            ' Shows the plain and grown totals in slot 4's labels before they are stored.
            maineme_chi_edu_all_val_label4.Text = CStr(all_val_up_sum)
            maineme_chi_edu_all_upval_label4.Text = CStr(up_all_sum)



            ' Stores the plain total and then the grown total on the same row that high_val_up
            ' just updated.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_up_sum), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl1_44DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_44DataTable(0).child_edu_no)

            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(up_all_sum), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl1_44DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_44DataTable(0).child_edu_no)

            ' cals receives the form's own plan and pattern controls before its combined
            ' calculation runs, so it reads the same keys used here.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no

            ' Passes the whole form so the combined education calculation can use its controls
            ' after this slot's figures are saved.
            cals.maineme_chi_edu_all_cal(Me)

        End If
    End Sub

    ''' <summary>
    ''' Same steps as the slot 4 handler, but bound to slot 5's input, table adapter, labels and
    ''' slot number.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_val5.Validated


        ' Commits slot 5's edit first so the reload below sees the newly entered amount.
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_school_val As Double
        Double.TryParse(maineme_chi_edu_high_school_val5.Text, high_school_val)


        Dim eme_chi_edu_tbl1_55DataTable As moneyDataSet.eme_chi_edu_tbl1_5DataTable = Nothing
        ' Slot 5 reads its own child table, but the plan, pattern, rate and base date lookups
        ' match slot 4's.
        eme_chi_edu_tbl1_55DataTable = eme_chi_edu_tbl1_5TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim temp_fam_pat_tableDataTable As moneyDataSet.fam_pat_tblDataTable = Nothing
        temp_fam_pat_tableDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim base_dateSplit As String() = Split(temp_fam_pat_tableDataTable(0).base_date, "/")

        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDataTable = increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim child_education_up_per As Decimal = increase_budget_pay_tblDataTable(0).education_up_per
        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tblDataTable = fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl1_55DataTable(0).child_edu_fs_no)

        Dim age_val_all As Double
        Dim age_val As Double

        Dim edu_mst_name As String = "高校" & eme_chi_edu_tbl1_55DataTable(0).high_school_mno
        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable
        edu_mstDataTable = edu_mstTableAdapter.GetData(edu_mst_name)
        ' Nothing below runs when the school master has no row for this high school type.
        If edu_mstDataTable.Rows.Count > 0 Then

            If eme_chi_edu_tbl1_55DataTable(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl1_55DataTable(0).sch_status_grade <> 1 Then
                    ' For example, with school_age 3, grade 3 and an input of 600,000, the divisor
                    ' is 1 and the whole 600,000 goes to year three.
                    age_val_all = Math.Ceiling(high_school_val / Convert.ToDouble(edu_mstDataTable(0).school_age - eme_chi_edu_tbl1_55DataTable(0).sch_status_grade + 1))
                    age_val = age_val_all
                Else
                    Dim age_allval As Double
                    age_allval = Convert.ToDouble(edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)))
                    age_val_all = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mstDataTable(0).first_year_money) / age_allval)
                    age_val = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mstDataTable(0).next_year_money) / age_allval)

                End If
            ElseIf eme_chi_edu_tbl1_55DataTable(0).sch_status_mno = "大学" Then
                age_val_all = 0
                age_val = age_val_all
            Else
                Dim age_allval As Double
                age_allval = Convert.ToDouble(edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)))
                age_val_all = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mstDataTable(0).first_year_money) / age_allval)
                age_val = Math.Ceiling(high_school_val * Convert.ToDouble(edu_mstDataTable(0).next_year_money) / age_allval)

            End If
            Dim age_plus As Double = 0

            Dim high1_val As Double
            Dim high2_val As Double
            Dim high3_val As Double
            Dim high1_upval As Double
            Dim high2_upval As Double
            Dim high3_upval As Double

            ' Grade blocks run in order 3, 2, 1. Only the block matching the grade assigns values,
            ' and the pre-high-school block after them can overwrite all six.
            If eme_chi_edu_tbl1_55DataTable(0).sch_status_grade = 3 Then
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                age_plus = age_plus
                high3_val = age_val
                high3_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val

            End If

            If eme_chi_edu_tbl1_55DataTable(0).sch_status_grade = 2 Then
                high1_val = 0
                high1_upval = 0
                age_plus = age_plus

                high2_val = age_val
                high2_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val
                age_plus = age_plus + 1

                high3_val = age_val
                high3_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val

            End If

            If eme_chi_edu_tbl1_55DataTable(0).sch_status_grade = 1 Then
                age_plus = age_plus
                high1_val = age_val_all
                high1_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val_all
                age_plus = age_plus + 1

                high2_val = age_val
                high2_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val
                age_plus = age_plus + 1

                high3_val = age_val
                high3_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val

            End If


            ' For pre-high-school children the grade blocks above may have set values, but this
            ' block replaces all six using the birthday-based offset.
            If eme_chi_edu_tbl1_55DataTable(0).sch_status_mno = "" Or eme_chi_edu_tbl1_55DataTable(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl1_55DataTable(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl1_55DataTable(0).sch_status_mno = "中学校" Then
                Dim fam_agemonth As Double

                If fam_stru_tblDataTable(0).Isfam_birthdayNull = False Then
                    Dim fam_pat_tbl2Split As String() = Split(fam_stru_tblDataTable(0).fam_birthday, "/")
                    fam_agemonth = CDbl(base_dateSplit(0)) - CDbl(fam_pat_tbl2Split(0))
                    If (CDbl(fam_pat_tbl2Split(1)) = 4 And CDbl(fam_pat_tbl2Split(2)) = 1) Or CDbl(fam_pat_tbl2Split(1)) < 4 Then
                        fam_agemonth = fam_agemonth + 1
                    End If

                End If

                If (CDbl(base_dateSplit(1)) = 4 And CDbl(base_dateSplit(2)) = 1) Or CDbl(base_dateSplit(1)) < 4 Then
                    fam_agemonth = fam_agemonth - 1
                End If

                Dim fam_age As Integer

                ' CInt rounds to the nearest whole number. The difference is already whole, so
                ' fam_age equals it exactly.
                fam_age = CInt(16 - fam_agemonth)

                age_plus = fam_age
                high1_val = age_val_all
                high1_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val_all

                age_plus = age_plus + 1

                high2_val = age_val
                high2_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val
                age_plus = age_plus + 1

                high3_val = age_val
                high3_upval = (1 + child_education_up_per / 100) ^ age_plus * age_val
            End If

            ' Writes slot 5's six yearly figures before the re-read, so the totals include them.
            Me.Eme_chi_edu_tblTableAdapter.high_val_up(CDec(high1_val), CDec(high2_val), CDec(high3_val), CDec(high1_upval), CDec(high2_upval), CDec(high3_upval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl1_55DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_55DataTable(0).child_edu_no)

            Dim eme_chi_edu_tblDataTable As moneyDataSet.eme_chi_edu_tblDataTable
            ' The 5 selects slot 5's rows, matching the 4 used by the other handler.
            eme_chi_edu_tblDataTable = eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 5, 1)
            Dim all_val_up_sum As Double
            Dim up_all_sum As Double

            If eme_chi_edu_tblDataTable.Rows.Count > 0 Then
                For i As Integer = 0 To eme_chi_edu_tblDataTable.Rows.Count - 1

                    ' Like slot 4, only the last returned row's totals remain after the loop.
                    all_val_up_sum = eme_chi_edu_tblDataTable(i).kind_school_val + eme_chi_edu_tblDataTable(i).ele_school_val + eme_chi_edu_tblDataTable(i).mid_school_val + eme_chi_edu_tblDataTable(i).high_school_val + eme_chi_edu_tblDataTable(i).univ_school_val
                    up_all_sum = CDbl(Math.Round(eme_chi_edu_tblDataTable(i).kind1_upval + eme_chi_edu_tblDataTable(i).kind2_upval + eme_chi_edu_tblDataTable(i).kind3_upval + eme_chi_edu_tblDataTable(i).kind4_upval + eme_chi_edu_tblDataTable(i).kind5_upval + eme_chi_edu_tblDataTable(i).kind6_upval + eme_chi_edu_tblDataTable(i).ele1_upval + eme_chi_edu_tblDataTable(i).ele2_upval + eme_chi_edu_tblDataTable(i).ele3_upval + eme_chi_edu_tblDataTable(i).ele4_upval + eme_chi_edu_tblDataTable(i).ele5_upval + eme_chi_edu_tblDataTable(i).ele6_upval + eme_chi_edu_tblDataTable(i).mid1_upval + eme_chi_edu_tblDataTable(i).mid2_upval + eme_chi_edu_tblDataTable(i).mid3_upval + eme_chi_edu_tblDataTable(i).high1_upval + eme_chi_edu_tblDataTable(i).high2_upval + eme_chi_edu_tblDataTable(i).high3_upval + eme_chi_edu_tblDataTable(i).uni1_upval + eme_chi_edu_tblDataTable(i).uni2_upval + eme_chi_edu_tblDataTable(i).uni3_upval + eme_chi_edu_tblDataTable(i).uni4_upval + eme_chi_edu_tblDataTable(i).uni5_upval + eme_chi_edu_tblDataTable(i).uni6_upval, 0, MidpointRounding.AwayFromZero))

                Next

            End If

            maineme_chi_edu_all_val_label5.Text = CStr(all_val_up_sum)
            maineme_chi_edu_all_upval_label5.Text = CStr(up_all_sum)


            ' Both totals are saved back to slot 5's child row, keyed the same way as the yearly
            ' figures.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_up_sum), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl1_55DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_55DataTable(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(up_all_sum), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl1_55DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_55DataTable(0).child_edu_no)
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no

            ' Runs the combined calculation once slot 5's high school figures and totals are
            ' stored.
            cals.maineme_chi_edu_all_cal(Me)

        End If
    End Sub

End Class
