' Recomputes a child's university costs in an emergency plan each time the university amount box
' passes validation. The handler first saves pending edits. It then reads the child's plan row,
' the family pattern's base date, the education growth percentage and the child's family-structure
' row, and looks up a university cost master row keyed on the school type. It spreads the entered
' total over the course years and grows each year by the percentage, compounded over the years
' until that year. It writes both sets of yearly values back, reloads the plan rows, shows and
' stores the totals, and ends by calling cals.maineme_chi_edu_all_cal with this form.
Imports MONEY_BALANCE_PLANNING.moneyDataSet
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters
Imports Microsoft.Office.Interop
Imports System.Data.SqlClient
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Its Validated event drives the whole recalculation below, and its text is parsed as the
    ''' total university amount.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_college_school_val3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each query below is read at row 0, so each must return at least one row or the handler
    ''' throws. The family and pattern boxes must hold integer text, because CType on non-numeric
    ''' text throws.
    ''' </summary>
    Private Sub maineme_chi_edu_college_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_school_val3.Validated

        ' The save runs first so the edited amount and any other pending changes reach the
        ' database before the queries below read the rows back. Reordering these steps would make
        ' those queries return stale values.
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' TryParse leaves college_val at 0 on empty or non-numeric text, so a cleared box produces
        ' all-zero yearly values instead of an error.
        Double.TryParse(maineme_chi_edu_college_school_val3.Text, college_val)
        Dim eme_chi_edu_tbl5_1 As moneyDataSet.eme_chi_edu_tbl1_3DataTable = Me.Eme_chi_edu_tbl1_3TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?))
        Dim fam_pat_tbl1_data1 As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?))
        ' The base date is split on "/" and later read as year, month and day parts, so it must
        ' have at least three numeric parts whenever the pre-university branch runs.
        Dim datestrs = Split(fam_pat_tbl1_data1(0).base_date, "/")
        Dim increase_budget_pay_tbl_data As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?))
        ' The percentage becomes the yearly growth factor 1 + edu_upper_per / 100, so 2 gives
        ' 1.02.
        Dim edu_upper_per As Decimal = increase_budget_pay_tbl_data(0).education_up_per
        ' The child's family-structure row is found through child_edu_fs_no from the plan row, and
        ' only its birthday is used.
        Dim fam_stru_tbl1_data2 As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), eme_chi_edu_tbl5_1(0).child_edu_fs_no)

        Dim first_year_val, next_year_val, rate As Double

        Dim edu_schplace As String
        ' The master key is "大学" followed by collenge_mno. study_mno is appended only for "私立"
        ' when it is not empty; every other value, including "国立", uses the plain prefix form.
        If eme_chi_edu_tbl5_1(0).collenge_mno = "国立" Then

            edu_schplace = "大学" + eme_chi_edu_tbl5_1(0).collenge_mno

        ElseIf eme_chi_edu_tbl5_1(0).collenge_mno = "私立" And eme_chi_edu_tbl5_1(0).study_mno <> "" Then

            edu_schplace = "大学" + eme_chi_edu_tbl5_1(0).collenge_mno + eme_chi_edu_tbl5_1(0).study_mno
        Else
            edu_schplace = "大学" + eme_chi_edu_tbl5_1(0).collenge_mno
        End If

        Dim edu_mst_data As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(edu_schplace)

        ' When the master has no row for the key, nothing below runs. The earlier save stands, but
        ' the yearly values, labels and totals are left unchanged.
        If edu_mst_data.Rows.Count > 0 Then

            ' Slots 1, 2, 3, 4, 5 and 7 hold the base cost for course years one to six, and 9, 10,
            ' 11, 12, 6 and 8 hold the grown cost for the same years. All start at 0, so any year
            ' beyond school_age stays 0.
            Dim schsvaling1 As Double = 0
            Dim schsvaling2 As Double = 0
            Dim schsvaling3 As Double = 0
            Dim schsvaling4 As Double = 0
            Dim schsvaling5 As Double = 0
            Dim schsvaling6 As Double = 0
            Dim schsvaling7 As Double = 0
            Dim schsvaling8 As Double = 0
            Dim schsvaling9 As Double = 0
            Dim schsvaling10 As Double = 0
            Dim schsvaling11 As Double = 0
            Dim schsvaling12 As Double = 0


            Dim eme_kid_edu_tbl4 As moneyDataSet.eme_chi_edu_tblDataTable


            ' The number of years from the base date to a course year, used as the exponent of the
            ' growth factor.
            Dim start_yysmm As Double

            ' "社会人" sets both yearly amounts to zero, so every slot ends up 0 whatever amount was
            ' entered.
            If eme_chi_edu_tbl5_1(0).collenge_mno = "社会人" Then

                first_year_val = 0
                next_year_val = first_year_val

            Else

                If eme_chi_edu_tbl5_1(0).sch_status_mno = "大学" Then

                    ' A student past first year splits the amount evenly over the remaining years,
                    ' rounded up. For example, 2,000,000 with school_age 4 and grade 3 is divided
                    ' by 2, giving 1,000,000 for each remaining year. If the grade exceeds
                    ' school_age, both amounts stay 0.
                    If eme_chi_edu_tbl5_1(0).sch_status_grade <> 1 Then
                        If edu_mst_data(0).school_age >= eme_chi_edu_tbl5_1(0).sch_status_grade Then
                            first_year_val = (Math.Ceiling(college_val / ((edu_mst_data(0).school_age - eme_chi_edu_tbl5_1(0).sch_status_grade) + 1)))
                            next_year_val = first_year_val
                        End If
                    Else
                        ' A first-year student splits the amount in proportion to the master's
                        ' first-year and later-year costs, and send_money is added to each year
                        ' when area_mno is "仕送り".
                        If eme_chi_edu_tbl5_1(0).area_mno = "仕送り" Then

                            ' Example: first_year_money 1,000,000, next_year_money 800,000,
                            ' send_money 0 and school_age 4 give rate 3,400,000. Entering
                            ' 3,400,000 then yields 1,000,000 for year one and 800,000 for each
                            ' later year. Ceiling rounds each share up, so the shares can add up
                            ' to slightly more than the amount.
                            rate = CType(edu_mst_data(0).first_year_money + edu_mst_data(0).send_money + ((edu_mst_data(0).next_year_money + edu_mst_data(0).send_money) * (edu_mst_data(0).school_age - 1)), Double)
                            first_year_val = Math.Ceiling(college_val * CType(edu_mst_data(0).first_year_money + edu_mst_data(0).send_money, Double) / rate)
                            next_year_val = Math.Ceiling(college_val * CType(edu_mst_data(0).next_year_money + edu_mst_data(0).send_money, Double) / rate)
                        Else

                            rate = CType(edu_mst_data(0).first_year_money + (edu_mst_data(0).next_year_money * (edu_mst_data(0).school_age - 1)), Double)
                            first_year_val = Math.Ceiling(college_val * CType(edu_mst_data(0).first_year_money, Double) / rate)
                            next_year_val = Math.Ceiling(college_val * CType(edu_mst_data(0).next_year_money, Double) / rate)
                        End If
                    End If
                Else
                    ' Outside university, including the pre-university stages, the same
                    ' proportional split is used as for a first-year student.
                    If eme_chi_edu_tbl5_1(0).area_mno = "仕送り" Then

                        rate = CType(edu_mst_data(0).first_year_money + edu_mst_data(0).send_money + ((edu_mst_data(0).next_year_money + edu_mst_data(0).send_money) * (edu_mst_data(0).school_age - 1)), Double)
                        first_year_val = Math.Ceiling(college_val * CType(edu_mst_data(0).first_year_money + edu_mst_data(0).send_money, Double) / rate)
                        next_year_val = Math.Ceiling(college_val * CType(edu_mst_data(0).next_year_money + edu_mst_data(0).send_money, Double) / rate)
                    Else

                        rate = CType(edu_mst_data(0).first_year_money + (edu_mst_data(0).next_year_money * (edu_mst_data(0).school_age - 1)), Double)
                        first_year_val = Math.Ceiling(college_val * CType(edu_mst_data(0).first_year_money, Double) / rate)
                        next_year_val = Math.Ceiling(college_val * CType(edu_mst_data(0).next_year_money, Double) / rate)

                    End If
                End If
            End If

            ' Each grade block below zeroes the years already finished and puts the current grade
            ' at exponent 0, adding one year of growth for each later year. Years three and four
            ' are filled only once school_age reaches 3 and 4, and years five and six are filled
            ' only together, at 6.
            start_yysmm = 0

            ' With grade 6 only year six is costed, at exponent 0, so its grown value equals its
            ' base value.
            If eme_chi_edu_tbl5_1(0).sch_status_grade = 6 Then

                schsvaling1 = 0
                schsvaling9 = 0
                schsvaling2 = 0
                schsvaling10 = 0
                If edu_mst_data(0).school_age >= 3 Then
                    schsvaling3 = 0
                    schsvaling11 = 0
                End If
                If edu_mst_data(0).school_age >= 4 Then
                    schsvaling4 = 0
                    schsvaling12 = 0
                End If
                If edu_mst_data(0).school_age >= 6 Then
                    schsvaling5 = 0
                    schsvaling6 = 0
                    start_yysmm = start_yysmm
                    schsvaling7 = next_year_val
                    schsvaling8 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If
            End If

            ' Grade 5 puts year five at exponent 0 and year six at exponent 1. For example,
            ' 500,000 a year at 2% gives 500,000 and 510,000.
            If eme_chi_edu_tbl5_1(0).sch_status_grade = 5 Then

                schsvaling1 = 0
                schsvaling9 = 0
                schsvaling2 = 0
                schsvaling10 = 0
                If edu_mst_data(0).school_age >= 3 Then
                    schsvaling3 = 0
                    schsvaling11 = 0
                End If
                If edu_mst_data(0).school_age >= 4 Then
                    schsvaling4 = 0
                    schsvaling12 = 0
                End If
                If edu_mst_data(0).school_age >= 6 Then

                    start_yysmm = start_yysmm
                    schsvaling5 = next_year_val
                    schsvaling6 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                    start_yysmm = start_yysmm + 1
                    schsvaling7 = next_year_val
                    schsvaling8 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val


                End If
            End If

            ' Grade 4 starts at year four. Years five and six, when school_age is 6, get exponents
            ' 1 and 2.
            If eme_chi_edu_tbl5_1(0).sch_status_grade = 4 Then

                schsvaling1 = 0
                schsvaling9 = 0
                schsvaling2 = 0
                schsvaling10 = 0
                If edu_mst_data(0).school_age >= 3 Then
                    schsvaling3 = 0
                    schsvaling11 = 0
                End If

                If edu_mst_data(0).school_age >= 4 Then

                    start_yysmm = start_yysmm
                    schsvaling4 = next_year_val
                    schsvaling12 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 6 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling5 = next_year_val
                    schsvaling6 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                    start_yysmm = start_yysmm + 1
                    schsvaling7 = next_year_val
                    schsvaling8 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val

                End If
            End If

            ' Grade 3 with school_age 4 gives year three exponent 0 and year four exponent 1. With
            ' school_age 6, years five and six follow at 2 and 3.
            If eme_chi_edu_tbl5_1(0).sch_status_grade = 3 Then

                schsvaling1 = 0
                schsvaling9 = 0
                schsvaling2 = 0
                schsvaling10 = 0
                If edu_mst_data(0).school_age >= 3 Then

                    start_yysmm = start_yysmm
                    schsvaling3 = next_year_val
                    schsvaling11 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 4 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling4 = next_year_val
                    schsvaling12 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 6 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling5 = next_year_val
                    schsvaling6 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                    start_yysmm = start_yysmm + 1
                    schsvaling7 = next_year_val
                    schsvaling8 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val

                End If
            End If

            ' Grade 2 zeroes only year one and grows each later year from exponent 0.
            If eme_chi_edu_tbl5_1(0).sch_status_grade = 2 Then

                schsvaling1 = 0
                schsvaling9 = 0
                start_yysmm = start_yysmm
                schsvaling2 = next_year_val
                schsvaling10 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val

                If edu_mst_data(0).school_age >= 3 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling3 = next_year_val
                    schsvaling11 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 4 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling4 = next_year_val
                    schsvaling12 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 6 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling5 = next_year_val
                    schsvaling6 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                    start_yysmm = start_yysmm + 1
                    schsvaling7 = next_year_val
                    schsvaling8 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val

                End If
            End If

            ' Grade 1 is the only grade block that uses first_year_val, so the first-year share
            ' from the master lands only in year one.
            If eme_chi_edu_tbl5_1(0).sch_status_grade = 1 Then

                start_yysmm = start_yysmm
                schsvaling1 = first_year_val
                schsvaling9 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * first_year_val
                start_yysmm = start_yysmm + 1
                schsvaling2 = next_year_val
                schsvaling10 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val

                If edu_mst_data(0).school_age >= 3 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling3 = next_year_val
                    schsvaling11 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 4 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling4 = next_year_val
                    schsvaling12 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 6 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling5 = next_year_val
                    schsvaling6 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                    start_yysmm = start_yysmm + 1
                    schsvaling7 = next_year_val
                    schsvaling8 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val

                End If
            End If

            ' For a child not yet in university, this block runs after the grade blocks. It fills
            ' the same slots under the same school_age tests, so it overwrites every slot they
            ' could have set, shifting the whole course by the years until entry.
            If eme_chi_edu_tbl5_1(0).sch_status_mno = "" Or eme_chi_edu_tbl5_1(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl5_1(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl5_1(0).sch_status_mno = "中学校" Or eme_chi_edu_tbl5_1(0).sch_status_mno = "高校" Then

                ' Ends as the child's school-year age at the base date. It stays 0 when no
                ' birthday is on file, which makes start_age 19 or 20.
                Dim month_kid_age As Double
                If fam_stru_tbl1_data2(0).Isfam_birthdayNull() = False Then
                    Dim kid_cut() As String
                    Dim day As String = fam_stru_tbl1_data2(0).fam_birthday
                    kid_cut = Split(day, "/")
                    ' The year difference counts one more when the birthday falls from January 1
                    ' through April 1, because those children belong to the earlier school year
                    ' under the April school-year start.
                    month_kid_age = CType(datestrs(0), Double) - CType(kid_cut(0), Double)
                    If (CType(kid_cut(1), Double) = 4 And CType(kid_cut(2), Double) = 1) Or CType(kid_cut(1), Double) < 4 Then month_kid_age = month_kid_age + 1
                End If


                ' A base date on or before April 1 still lies in the previous school year, so one
                ' is taken off. Example: a year difference of 10 with birth and base date both in
                ' May gives age 10 and start_age 9, while a February birthday gives 11 and
                ' start_age 8.
                If (CType(datestrs(1), Double) = 4 And CType(datestrs(2), Double) = 1) Or CType(datestrs(1), Double) < 4 Then month_kid_age = month_kid_age - 1
                Dim start_age As Integer
                ' 19 minus the school-year age is the number of years until university entry, and
                ' it becomes the exponent for year one.
                start_age = 19 - month_kid_age

                start_yysmm = start_age
                ' Example: start_age 9, 2% growth and first_year_val 1,000,000 give a grown
                ' year-one value of 1.02^9 × 1,000,000, about 1,195,093.
                schsvaling1 = first_year_val
                schsvaling9 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * first_year_val
                start_yysmm = start_yysmm + 1
                schsvaling2 = next_year_val
                schsvaling10 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val

                If edu_mst_data(0).school_age >= 3 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling3 = next_year_val
                    schsvaling11 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 4 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling4 = next_year_val
                    schsvaling12 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                End If

                If edu_mst_data(0).school_age >= 6 Then

                    start_yysmm = start_yysmm + 1
                    schsvaling5 = next_year_val
                    schsvaling6 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val
                    start_yysmm = start_yysmm + 1
                    schsvaling7 = next_year_val
                    schsvaling8 = ((1 + (edu_upper_per / 100)) ^ start_yysmm) * next_year_val

                End If

            End If

            ' Arguments are passed as base years one to six (slots 1, 2, 3, 4, 5, 7) then grown
            ' years one to six (slots 9, 10, 11, 12, 6, 8), with the grown values unrounded. The
            ' plan row is identified by family, pattern, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(CType(schsvaling1, Decimal?), CType(schsvaling2, Decimal?), CType(schsvaling3, Decimal?), CType(schsvaling4, Decimal?), CType(schsvaling5, Decimal?), CType(schsvaling7, Decimal?), CType(schsvaling9, Decimal?), CType(schsvaling10, Decimal?), CType(schsvaling11, Decimal?), CType(schsvaling12, Decimal?), CType(schsvaling6, Decimal?), CType(schsvaling8, Decimal?), CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), eme_chi_edu_tbl5_1(0).emergency_pat_no, eme_chi_edu_tbl5_1(0).child_edu_no)
            ' The rows are read back after the update so the totals below include the values just
            ' written.
            eme_kid_edu_tbl4 = Eme_chi_edu_tblTableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), 3, 1)

            Dim all_value, up_value As Double
            ' all_value and up_value are assigned, not accumulated, on each pass, so they end
            ' holding the last returned row's totals. With no rows, both stay 0.
            If eme_kid_edu_tbl4.Rows.Count > 0 Then
                For ii = 0 To eme_kid_edu_tbl4.Rows.Count - 1

                    ' The sum of the five stage totals for the row.
                    all_value = eme_kid_edu_tbl4(ii).kind_school_val + eme_kid_edu_tbl4(ii).ele_school_val + eme_kid_edu_tbl4(ii).mid_school_val + eme_kid_edu_tbl4(ii).high_school_val + eme_kid_edu_tbl4(ii).univ_school_val

                    ' Every grown yearly field across all stages is summed, then rounded to a
                    ' whole amount with halves going away from zero, so 1,195,092.5 becomes
                    ' 1,195,093.
                    up_value = CType(Math.Round(eme_kid_edu_tbl4(ii).kind1_upval + eme_kid_edu_tbl4(ii).kind2_upval + eme_kid_edu_tbl4(ii).kind3_upval + eme_kid_edu_tbl4(ii).kind4_upval + eme_kid_edu_tbl4(ii).kind5_upval + eme_kid_edu_tbl4(ii).kind6_upval _
                        + eme_kid_edu_tbl4(ii).ele1_upval + eme_kid_edu_tbl4(ii).ele2_upval + eme_kid_edu_tbl4(ii).ele3_upval + eme_kid_edu_tbl4(ii).ele4_upval + eme_kid_edu_tbl4(ii).ele5_upval + eme_kid_edu_tbl4(ii).ele6_upval _
                        + eme_kid_edu_tbl4(ii).mid1_upval + eme_kid_edu_tbl4(ii).mid2_upval + eme_kid_edu_tbl4(ii).mid3_upval + eme_kid_edu_tbl4(ii).high1_upval + eme_kid_edu_tbl4(ii).high2_upval + eme_kid_edu_tbl4(ii).high3_upval _
                        + eme_kid_edu_tbl4(ii).uni1_upval + eme_kid_edu_tbl4(ii).uni2_upval + eme_kid_edu_tbl4(ii).uni3_upval + eme_kid_edu_tbl4(ii).uni4_upval + eme_kid_edu_tbl4(ii).uni5_upval + eme_kid_edu_tbl4(ii).uni6_upval, 0, MidpointRounding.AwayFromZero), Double)

                Next
            End If

            ' The totals are shown first and then stored on the same plan row through two separate
            ' updates.
            maineme_chi_edu_all_val_label3.Text = CType(all_value, String)
            maineme_chi_edu_all_upval_label3.Text = CType(up_value, String)
            Eme_chi_edu_tblTableAdapter.all_val_up(CType(all_value, Decimal?), CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), eme_chi_edu_tbl5_1(0).emergency_pat_no, eme_chi_edu_tbl5_1(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CType(up_value, Decimal?), CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), eme_chi_edu_tbl5_1(0).emergency_pat_no, eme_chi_edu_tbl5_1(0).child_edu_no)
            ' cals receives the two selection boxes and this form, and it is called only after
            ' both totals are stored.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If


    End Sub
End Class
