' Recomputes a child's projected university costs each time the college total field passes
' validation. It saves pending edits, parses the entered total, and reads the pattern's base date,
' yearly education growth rate and the child's family record. It then looks up a cost master row
' by a name built from the college type. The total is split into a first-year amount and a
' later-year amount, placed into up to six yearly slots with compound growth, and written back
' through table adapter queries. Last, it sums stored rows into two labels, saves those sums and
' calls cals for the wider recalculation.
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the college total; its Validated handler below drives the whole recalculation.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_college_school_val6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Validated fires only after validation has not been cancelled, so leaving this field with
    ''' valid focus change is what triggers the save and recalculation.
    ''' </summary>
    Private Sub maininc_chi_edu_college_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_school_val6.Validated
        ' Committing the pending edit before saving the whole dataset means the GetData queries
        ' below read the value just entered from the database; reversing these two lines would
        ' save without the edit.
        Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' Invalid or empty text leaves college_total at 0, so every yearly amount comes out 0 and
        ' no error is raised.
        Double.TryParse(maininc_chi_edu_college_school_val6.Text, college_total)
        Dim eme_chi_edu_tbl3_6DataTable As moneyDataSet.eme_chi_edu_tbl3_6DataTable
        ' Each lookup below indexes row 0, so the plan and pattern numbers must match at least one
        ' row in every table, or an exception is thrown.
        eme_chi_edu_tbl3_6DataTable = Eme_chi_edu_tbl3_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbdl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbdl = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim str_ki_array() As String
        ' base_date must be slash-separated year, month and day; elements 0, 1 and 2 are later
        ' compared with numbers through implicit conversion.
        str_ki_array = Split(fam_pat_tbdl(0).base_date, "/")

        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a yearly percentage; a value of 2 gives a factor of 1.02 per year in
        ' the growth formulas below.
        Dim x As Decimal = increase_budget_pay_tblDataTable(0).education_up_per


        Dim fam_stru_tblDataTable0 As moneyDataSet.fam_stru_tblDataTable
        ' child_edu_fs_no selects the family member whose birthday sets the timing for the
        ' pre-university case.
        fam_stru_tblDataTable0 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_6DataTable(0).child_edu_fs_no)

        Dim school_name As String
        Dim school_val As Double
        Dim school_val1 As Double
        Dim school_val3 As Double
        Dim school_val4 As Double
        Dim school_val5 As Double
        Dim school_val6 As Double
        Dim uni_val1 As Double
        Dim uni_val2 As Double
        Dim uni_val3 As Double
        Dim uni_val4 As Double
        Dim uni_val5 As Double
        Dim uni_val6 As Double
        Dim uni_val7 As Double
        Dim uni_val8 As Double
        Dim year_sub As Integer
        Dim year_sub1 As Double
        Dim year_sub2 As Double
        Dim ki_hazime_year1 As Double

        ' The master key is 大学 followed by the college type. The study field is appended only for
        ' 私立 with a non-empty field, so those look up a different master row.
        If eme_chi_edu_tbl3_6DataTable(0).collenge_mno = "国立" Then
            school_name = "大学" + eme_chi_edu_tbl3_6DataTable(0).collenge_mno
        ElseIf eme_chi_edu_tbl3_6DataTable(0).collenge_mno = "私立" And eme_chi_edu_tbl3_6DataTable(0).study_mno <> "" Then
            school_name = "大学" + eme_chi_edu_tbl3_6DataTable(0).collenge_mno + eme_chi_edu_tbl3_6DataTable(0).study_mno
        Else
            school_name = "大学" + eme_chi_edu_tbl3_6DataTable(0).collenge_mno
        End If

        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable
        edu_mstDataTable = Edu_mstTableAdapter.GetData(school_name)

        ' With no matching master row nothing below runs, although the save at the top has already
        ' happened.
        If 0 < edu_mstDataTable.Rows.Count Then
            ' For 社会人 both the first-year and later-year amounts are 0, so every slot written
            ' below is 0.
            If eme_chi_edu_tbl3_6DataTable(0).collenge_mno = "社会人" Then
                school_val1 = 0
                school_val = school_val1
            Else
                If eme_chi_edu_tbl3_6DataTable(0).sch_status_mno = "大学" Then
                    ' Already past the first year of 大学: the total is spread evenly over the
                    ' remaining years, current year included, rounded up. Total 3,000,000 with
                    ' school_age 4 and grade 2 leaves 3 years, so each gets 1,000,000. If the
                    ' grade exceeds school_age both amounts stay 0.
                    If eme_chi_edu_tbl3_6DataTable(0).sch_status_grade <> 1 Then
                        If edu_mstDataTable(0).school_age >= eme_chi_edu_tbl3_6DataTable(0).sch_status_grade Then
                            school_val1 = Math.Ceiling((college_total) / (edu_mstDataTable(0).school_age - eme_chi_edu_tbl3_6DataTable(0).sch_status_grade + 1))
                            school_val = school_val1
                        End If
                    Else
                        ' First year of 大学: the total is split in proportion to the master's
                        ' first-year and later-year costs. When area_mno is 仕送り, send_money is
                        ' added to each year's cost.
                        If eme_chi_edu_tbl3_6DataTable(0).area_mno = "仕送り" Then
                            year_sub1 = edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money + (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) * (edu_mstDataTable(0).school_age - 1)
                            school_val1 = Math.Ceiling((college_total) * (edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money) / year_sub1)
                            school_val = Math.Ceiling((college_total) * (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) / year_sub1)
                        Else
                            ' Example: first_year_money 800,000, next_year_money 500,000 and
                            ' school_age 4 give year_sub1 2,300,000. A total of 4,600,000 then
                            ' yields 1,600,000 for the first year and 1,000,000 for each later
                            ' year. Rounding up can push the yearly sum slightly above the total.
                            year_sub1 = edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)
                            school_val1 = Math.Ceiling((college_total) * (edu_mstDataTable(0).first_year_money) / year_sub1)
                            school_val = Math.Ceiling((college_total) * (edu_mstDataTable(0).next_year_money) / year_sub1)
                        End If
                    End If
                Else
                    ' For any status other than 大学, the split is the same proportional one used
                    ' for the first-year case above.
                    If eme_chi_edu_tbl3_6DataTable(0).area_mno = "仕送り" Then
                        year_sub1 = edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money + (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) * (edu_mstDataTable(0).school_age - 1)
                        school_val1 = Math.Ceiling((college_total) * (edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money) / year_sub1)
                        school_val = Math.Ceiling((college_total) * (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) / year_sub1)
                    Else
                        year_sub1 = edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)
                        school_val1 = Math.Ceiling((college_total) * (edu_mstDataTable(0).first_year_money) / year_sub1)
                        school_val = Math.Ceiling((college_total) * (edu_mstDataTable(0).next_year_money) / year_sub1)
                    End If
                End If
            End If
            ' year_sub2 is the growth exponent, counted in years from now. The current year gets
            ' exponent 0 in the grade blocks below.
            year_sub2 = 0

            ' Slot mapping by university year: year 1 is uni_val4/school_val6, 2 is
            ' uni_val3/school_val3, 3 is uni_val2/school_val4, 4 is uni_val1/school_val5, 5 is
            ' uni_val6/uni_val5 and 6 is uni_val7/uni_val8. The first of each pair is the unscaled
            ' amount. The second is that amount times (1 + x/100) raised to year_sub2. In grade 6
            ' the earlier slots are zeroed and only year 6 is filled, at exponent 0.
            If eme_chi_edu_tbl3_6DataTable(0).sch_status_grade = 6 Then
                uni_val4 = 0
                school_val6 = 0
                uni_val3 = 0
                school_val3 = 0
                ' Years 3 and 4 are set only when the course lasts at least that many years, and
                ' years 5 and 6 only for courses of six or more years. Slots that are never set
                ' keep their default of 0.
                If edu_mstDataTable(0).school_age >= 3 Then
                    uni_val2 = 0
                    school_val4 = 0
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    uni_val1 = 0
                    school_val5 = 0
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    uni_val6 = 0
                    uni_val5 = 0
                    year_sub2 = year_sub2
                    uni_val7 = school_val
                    uni_val8 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
            End If
            If eme_chi_edu_tbl3_6DataTable(0).sch_status_grade = 5 Then
                uni_val4 = 0
                school_val6 = 0
                uni_val3 = 0
                school_val3 = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    uni_val2 = 0
                    school_val4 = 0
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    uni_val1 = 0
                    school_val5 = 0
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    year_sub2 = year_sub2
                    uni_val6 = school_val
                    uni_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                    year_sub2 = year_sub2 + 1
                    uni_val7 = school_val
                    uni_val8 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
            End If
            ' Example: grade 4 with school_age 4 fills year 4 at exponent 0 and zeroes years 1 to
            ' 3. Years 5 and 6 stay 0 because the course is shorter than six years.
            If eme_chi_edu_tbl3_6DataTable(0).sch_status_grade = 4 Then
                uni_val4 = 0
                school_val6 = 0
                uni_val3 = 0
                school_val3 = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    uni_val2 = 0
                    school_val4 = 0
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    year_sub2 = year_sub2
                    uni_val1 = school_val
                    school_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    year_sub2 = year_sub2 + 1
                    uni_val6 = school_val
                    uni_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                    year_sub2 = year_sub2 + 1
                    uni_val7 = school_val
                    uni_val8 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
            End If
            If eme_chi_edu_tbl3_6DataTable(0).sch_status_grade = 3 Then
                uni_val4 = 0
                school_val6 = 0
                uni_val3 = 0
                school_val3 = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    year_sub2 = year_sub2
                    uni_val2 = school_val
                    school_val4 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    year_sub2 = year_sub2 + 1
                    uni_val1 = school_val
                    school_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    year_sub2 = year_sub2 + 1
                    uni_val6 = school_val
                    uni_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                    year_sub2 = year_sub2 + 1
                    uni_val7 = school_val
                    uni_val8 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
            End If
            ' Grade 2 zeroes year 1 and starts growth at year 2. Each later year then moves one
            ' exponent further out.
            If eme_chi_edu_tbl3_6DataTable(0).sch_status_grade = 2 Then
                uni_val4 = 0
                school_val6 = 0
                year_sub2 = year_sub2
                uni_val3 = school_val
                school_val3 = (1 + (x / 100)) ^ year_sub2 * school_val
                If edu_mstDataTable(0).school_age >= 3 Then
                    year_sub2 = year_sub2 + 1
                    uni_val2 = school_val
                    school_val4 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    year_sub2 = year_sub2 + 1
                    uni_val1 = school_val
                    school_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    year_sub2 = year_sub2 + 1
                    uni_val6 = school_val
                    uni_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                    year_sub2 = year_sub2 + 1
                    uni_val7 = school_val
                    uni_val8 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
            End If
            ' Grade 1 uses the first-year amount school_val1 for year 1 and school_val for the
            ' rest, each one year further out. With school_val 1,000,000, x = 2 and school_age 4,
            ' year 4 grows to 1.02^3 × 1,000,000 = 1,061,208.
            If eme_chi_edu_tbl3_6DataTable(0).sch_status_grade = 1 Then
                year_sub2 = year_sub2
                uni_val4 = school_val1
                school_val6 = (1 + (x / 100)) ^ year_sub2 * school_val1
                year_sub2 = year_sub2 + 1
                uni_val3 = school_val
                school_val3 = (1 + (x / 100)) ^ year_sub2 * school_val
                If edu_mstDataTable(0).school_age >= 3 Then
                    year_sub2 = year_sub2 + 1
                    uni_val2 = school_val
                    school_val4 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    year_sub2 = year_sub2 + 1
                    uni_val1 = school_val
                    school_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    year_sub2 = year_sub2 + 1
                    uni_val6 = school_val
                    uni_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                    year_sub2 = year_sub2 + 1
                    uni_val7 = school_val
                    uni_val8 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
            End If
            ' For an empty status or a pre-university school stage, the slots are recomputed from
            ' the projected entry year. This block runs after the grade blocks and rewrites every
            ' slot they could have set, under the same school_age conditions.
            If eme_chi_edu_tbl3_6DataTable(0).sch_status_mno = "" Or eme_chi_edu_tbl3_6DataTable(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_6DataTable(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl3_6DataTable(0).sch_status_mno = "中学校" Or eme_chi_edu_tbl3_6DataTable(0).sch_status_mno = "高校" Then
                ' ki_hazime_year1 starts as base year minus birth year. One is added when the
                ' birth month is before April or the birthday is April 1. Without a birthday it
                ' starts at 0.
                If fam_stru_tblDataTable0(0).Isfam_birthdayNull = False Then
                    Dim Str_ki As String
                    Dim Str_ki_str() As String
                    Str_ki = fam_stru_tblDataTable0(0).fam_birthday
                    Str_ki_str = Split(Str_ki, "/")
                    ki_hazime_year1 = str_ki_array(0) - Str_ki_str(0)
                    If (Str_ki_str(1) = 4 And Str_ki_str(2) = 1) Or Str_ki_str(1) < 4 Then
                        ki_hazime_year1 = ki_hazime_year1 + 1
                    End If
                End If
                ' One is subtracted when the base date's month is before April or the date is
                ' April 1, using the same rule as for the birthday.
                If (str_ki_array(1) = 4 And str_ki_array(2) = 1) Or str_ki_array(1) < 4 Then
                    ki_hazime_year1 = ki_hazime_year1 - 1
                End If
                ' Example: a base year 14 after the birth year, with both dates after April 1,
                ' gives 14. year_sub is then 19 - 14 = 5, so with x = 2 year 1 is grown by 1.02^5.
                year_sub = 19 - ki_hazime_year1
                year_sub2 = year_sub
                uni_val4 = school_val1
                school_val6 = (1 + (x / 100)) ^ year_sub2 * school_val1
                year_sub2 = year_sub2 + 1
                uni_val3 = school_val
                school_val3 = (1 + (x / 100)) ^ year_sub2 * school_val
                If edu_mstDataTable(0).school_age >= 3 Then
                    year_sub2 = year_sub2 + 1
                    uni_val2 = school_val
                    school_val4 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    year_sub2 = year_sub2 + 1
                    uni_val1 = school_val
                    school_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    year_sub2 = year_sub2 + 1
                    uni_val6 = school_val
                    uni_val5 = (1 + (x / 100)) ^ year_sub2 * school_val
                    year_sub2 = year_sub2 + 1
                    uni_val7 = school_val
                    uni_val8 = (1 + (x / 100)) ^ year_sub2 * school_val
                End If
            End If

            ' Arguments are the six unscaled slots in year order, then the six grown slots in year
            ' order, then the row keys: plan, pattern, emergency pattern number and child
            ' education number.
            Eme_chi_edu_tblTableAdapter.uni_val_up(uni_val4, uni_val3, uni_val2, uni_val1, uni_val6, uni_val7, school_val6, school_val3, school_val4, school_val5, uni_val5, uni_val8, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_6DataTable(0).emergency_pat_no, eme_chi_edu_tbl3_6DataTable(0).child_edu_no)

            Dim up_down_school_val5 As Double
            Dim up_down_school_val4 As Double
            Dim eme_chi_edu_tbl3_3DataTable As moneyDataSet.eme_chi_edu_tblDataTable

            ' Reads rows for this plan and pattern with the fixed keys 6 and 3. The text boxes are
            ' converted to nullable integers here, so non-numeric text throws.
            eme_chi_edu_tbl3_3DataTable = Eme_chi_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(6, Integer?), CType(3, Integer?))

            If 0 < eme_chi_edu_tbl3_3DataTable.Rows.Count Then
                ' Each pass overwrites both totals, so the labels and saves below carry the sums
                ' of the final row returned. With no rows both stay 0.
                For i = 0 To eme_chi_edu_tbl3_3DataTable.Rows.Count - 1
                    ' Adds the five per-stage amounts for kindergarten, elementary, middle school,
                    ' high school and university.
                    up_down_school_val5 = eme_chi_edu_tbl3_3DataTable(i).kind_school_val + eme_chi_edu_tbl3_3DataTable(i).ele_school_val + eme_chi_edu_tbl3_3DataTable(i).mid_school_val + eme_chi_edu_tbl3_3DataTable(i).high_school_val + eme_chi_edu_tbl3_3DataTable(i).univ_school_val
                    ' Adds the 24 per-year upval amounts (6 kindergarten, 6 elementary, 3 middle,
                    ' 3 high, 6 university). The sum is rounded to a whole number with halves
                    ' going away from zero, so 1,234.5 becomes 1,235.
                    up_down_school_val4 = Math.Round(eme_chi_edu_tbl3_3DataTable(i).kind1_upval + eme_chi_edu_tbl3_3DataTable(i).kind2_upval + eme_chi_edu_tbl3_3DataTable(i).kind3_upval + eme_chi_edu_tbl3_3DataTable(i).kind4_upval + eme_chi_edu_tbl3_3DataTable(i).kind5_upval + eme_chi_edu_tbl3_3DataTable(i).kind6_upval + eme_chi_edu_tbl3_3DataTable(i).ele1_upval + eme_chi_edu_tbl3_3DataTable(i).ele2_upval + eme_chi_edu_tbl3_3DataTable(i).ele3_upval + eme_chi_edu_tbl3_3DataTable(i).ele4_upval + eme_chi_edu_tbl3_3DataTable(i).ele5_upval + eme_chi_edu_tbl3_3DataTable(i).ele6_upval + eme_chi_edu_tbl3_3DataTable(i).mid1_upval + eme_chi_edu_tbl3_3DataTable(i).mid2_upval + eme_chi_edu_tbl3_3DataTable(i).mid3_upval + eme_chi_edu_tbl3_3DataTable(i).high1_upval + eme_chi_edu_tbl3_3DataTable(i).high2_upval + eme_chi_edu_tbl3_3DataTable(i).high3_upval + eme_chi_edu_tbl3_3DataTable(i).uni1_upval + eme_chi_edu_tbl3_3DataTable(i).uni2_upval + eme_chi_edu_tbl3_3DataTable(i).uni3_upval + eme_chi_edu_tbl3_3DataTable(i).uni4_upval + eme_chi_edu_tbl3_3DataTable(i).uni5_upval + eme_chi_edu_tbl3_3DataTable(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Double values become label text through implicit conversion, which formats them
            ' with the current culture.
            maininc_chi_edu_all_val_label6.Text = up_down_school_val5
            maininc_chi_edu_all_upval_label6.Text = up_down_school_val4
            ' Both totals are written to the row keyed by the current entry's emergency pattern
            ' number and child education number.
            Eme_chi_edu_tblTableAdapter.all_val_up(up_down_school_val5, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_6DataTable(0).emergency_pat_no, eme_chi_edu_tbl3_6DataTable(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(up_down_school_val4, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_6DataTable(0).emergency_pat_no, eme_chi_edu_tbl3_6DataTable(0).child_edu_no)

            ' cals receives the form's plan and pattern controls before maininc_chi_edu_all_cal is
            ' called, and the form itself is passed as the argument.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)


        End If
    End Sub
End Class
