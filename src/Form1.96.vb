' Recalculates a child's planned university costs when the new university total is entered, then
' saves the results and refreshes the form's totals. The handler saves pending edits and reads the
' plan's base date, education inflation rate, the child's record and the matching school master
' row. It splits the total into a first-year amount and a later-year amount. It then places these
' into up to six yearly slots, each paired with a value inflated by the number of years until that
' year. The slots and the summed totals are written back through table adapters before
' `cals.maininc_chi_edu_all_cal` is called with this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the university total that drives this recalculation; `WithEvents` is what lets the
    ''' `Handles` clause below attach to its `Validated` event.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_college_school_val4 As System.Windows.Forms.TextBox

    Private Sub maininc_chi_edu_college_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_school_val4.Validated
        '大学（新規)
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' If the text is not a number, `TryParse` leaves `college_total` at 0, so every amount
        ' computed below comes out as 0.
        Double.TryParse(maininc_chi_edu_college_school_val4.Text, college_total)

        Dim eme_chi_edu_tbl3_4DT As moneyDataSet.eme_chi_edu_tbl3_4DataTable
        ' This lookup and the others below are read at row 0, so each one needs a row for the
        ' selected family number and pattern number.
        eme_chi_edu_tbl3_4DT = Eme_chi_edu_tbl3_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tblDT As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tblDT = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim vals As String()
        ' Splits the base date on "/" into year, month and day parts; the age calculation below
        ' reads parts 0, 1 and 2.
        vals = Split(fam_pat_tblDT(0).base_date, "/")

        Dim increase_budget_pay_tblDT As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDT = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim home_price_up_per As Decimal
        ' The education increase is a percentage: 2 gives a yearly factor of 1.02 in the
        ' `Math.Pow` calls below.
        home_price_up_per = increase_budget_pay_tblDT(0).education_up_per

        Dim fam_stru_tblDT As moneyDataSet.fam_stru_tblDataTable
        ' Fetches the family-structure row of the child this education row refers to; only its
        ' birthday is used, in the pre-university branch.
        fam_stru_tblDT = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_4DT(0).child_edu_fs_no)

        Dim val1, val2 As Double

        Dim edu As String
        ' Builds the school master key from the collenge_mno value. The key gets study_mno
        ' appended only when collenge_mno is 私立 and study_mno is not empty; the first and last
        ' branches yield the same key.
        If eme_chi_edu_tbl3_4DT(0).collenge_mno = "国立" Then
            edu = "大学" + eme_chi_edu_tbl3_4DT(0).collenge_mno
        ElseIf eme_chi_edu_tbl3_4DT(0).collenge_mno = "私立" And eme_chi_edu_tbl3_4DT(0).study_mno <> "" Then
            edu = "大学" + eme_chi_edu_tbl3_4DT(0).collenge_mno + eme_chi_edu_tbl3_4DT(0).study_mno
        Else
            edu = "大学" + eme_chi_edu_tbl3_4DT(0).collenge_mno
        End If

        Dim edu_mstDT As moneyDataSet.edu_mstDataTable
        edu_mstDT = Edu_mstTableAdapter.GetData(edu)
        Dim val_sum As Double
        Dim val3, val4, val5, val6, val7, val8 As Double
        Dim val9, val10, val11, val12, val13, val14 As Double
        Dim cal_no As Double

        Dim eme_chi_edu_tblDT As moneyDataSet.eme_chi_edu_tblDataTable
        Dim upall_val As Double
        Dim all_val As Double
        ' With no master row for the key, nothing is computed or written here; only the save at
        ' the top has taken effect.
        If edu_mstDT.Rows.Count > 0 Then
            ' For 社会人 both yearly amounts are 0, but the grade blocks below still run and write
            ' zeros into the slots.
            If eme_chi_edu_tbl3_4DT(0).collenge_mno = "社会人" Then
                val1 = 0
                val2 = val1
            Else
                If eme_chi_edu_tbl3_4DT(0).sch_status_mno = "大学" Then
                    If eme_chi_edu_tbl3_4DT(0).sch_status_grade <> 1 Then
                        If edu_mstDT(0).school_age >= eme_chi_edu_tbl3_4DT(0).sch_status_grade Then
                            ' A student already past first year has the cost shared equally over
                            ' the years left, school_age - grade + 1. For example, school_age 4
                            ' and grade 2 give 3 years, so 3,000,000 becomes 1,000,000 a year. If
                            ' grade exceeds school_age, both amounts stay 0.
                            val1 = Math.Ceiling(college_total / CDbl(edu_mstDT(0).school_age - eme_chi_edu_tbl3_4DT(0).sch_status_grade + 1))
                            val2 = val1
                        End If

                    Else
                        ' The first year and the later years take shares of the total in
                        ' proportion to the master's costs, with send_money added to each year for
                        ' 仕送り. For example, first 1,000,000, next 800,000, send 0 and school_age 4
                        ' give a sum of 3,400,000. A total of 3,400,000 then yields 1,000,000 and
                        ' 800,000.
                        If eme_chi_edu_tbl3_4DT(0).area_mno = "仕送り" Then
                            val_sum = CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).send_money + (edu_mstDT(0).next_year_money + edu_mstDT(0).send_money) * (edu_mstDT(0).school_age - 1))
                            val1 = Math.Ceiling(college_total * CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).send_money) / val_sum)
                            val2 = Math.Ceiling(college_total * CDbl(edu_mstDT(0).next_year_money + edu_mstDT(0).send_money) / val_sum)
                        Else
                            ' This is the same proportional split as above, without send_money.
                            ' Each share is rounded up with `Math.Ceiling`, so the yearly amounts
                            ' can add up to slightly more than the total.
                            val_sum = CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).next_year_money * (edu_mstDT(0).school_age - 1))
                            val1 = Math.Ceiling(college_total * CDbl(edu_mstDT(0).first_year_money) / val_sum)
                            val2 = Math.Ceiling(college_total * CDbl(edu_mstDT(0).next_year_money) / val_sum)
                        End If

                    End If

                Else
                    ' A child not yet at university gets the same proportional split as a
                    ' first-year student.
                    If eme_chi_edu_tbl3_4DT(0).area_mno = "仕送り" Then
                        val_sum = CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).send_money + (edu_mstDT(0).next_year_money + edu_mstDT(0).send_money) * (edu_mstDT(0).school_age - 1))
                        val1 = Math.Ceiling(college_total * CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).send_money) / val_sum)
                        val2 = Math.Ceiling(college_total * CDbl(edu_mstDT(0).next_year_money + edu_mstDT(0).send_money) / val_sum)
                    Else
                        val_sum = CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).next_year_money * (edu_mstDT(0).school_age - 1))
                        val1 = Math.Ceiling(college_total * CDbl(edu_mstDT(0).first_year_money) / val_sum)
                        val2 = Math.Ceiling(college_total * CDbl(edu_mstDT(0).next_year_money) / val_sum)
                    End If
                End If

            End If
            ' cal_no is the exponent of the inflation factor, meaning how many years from now a
            ' slot falls; each block below starts it at 0.
            cal_no = 0


            ' Slots by university year are val9/val14, val4/val13, val7/val12, val6/val11,
            ' val5/val10 and val3/val8, with the base amount first and the inflated amount second.
            ' A student in grade 6 has only year 6 left, so earlier years are zeroed and year 6 is
            ' not inflated.
            If eme_chi_edu_tbl3_4DT(0).sch_status_grade = 6 Then
                val9 = 0
                val14 = 0
                val4 = 0
                val13 = 0
                ' Slot 3 needs school_age of at least 3 and slot 4 at least 4. Slots not set in
                ' the taken path keep their initial value of 0.
                If edu_mstDT(0).school_age >= 3 Then
                    val7 = 0
                    val12 = 0
                End If

                If edu_mstDT(0).school_age >= 4 Then
                    val6 = 0
                    val11 = 0
                End If

                ' Slots 5 and 6 are both set only when school_age is at least 6.
                If edu_mstDT(0).school_age >= 6 Then
                    val5 = 0
                    val10 = 0
                    cal_no = cal_no
                    val3 = val2
                    val8 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2

                End If

            End If

            ' For grade 5, year 5 gets exponent 0 and year 6 gets exponent 1.
            If eme_chi_edu_tbl3_4DT(0).sch_status_grade = 5 Then
                val9 = 0
                val14 = 0
                val4 = 0
                val13 = 0
                If edu_mstDT(0).school_age >= 3 Then
                    val7 = 0
                    val12 = 0
                End If

                If edu_mstDT(0).school_age >= 4 Then
                    val6 = 0
                    val11 = 0
                End If

                If edu_mstDT(0).school_age >= 6 Then
                    cal_no = cal_no
                    val5 = val2
                    val10 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                    cal_no = cal_no + 1
                    val3 = val2
                    val8 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

            End If

            ' From grade 4 down, the current year gets exponent 0 and each later year adds 1. For
            ' example, grade 4 gives years 4, 5 and 6 exponents 0, 1 and 2.
            If eme_chi_edu_tbl3_4DT(0).sch_status_grade = 4 Then
                val9 = 0
                val14 = 0
                val4 = 0
                val13 = 0
                If edu_mstDT(0).school_age >= 3 Then
                    val7 = 0
                    val12 = 0
                End If

                If edu_mstDT(0).school_age >= 4 Then
                    cal_no = cal_no
                    val6 = val2
                    val11 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 6 Then
                    cal_no = cal_no + 1
                    val5 = val2
                    val10 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                    cal_no = cal_no + 1
                    val3 = val2
                    val8 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

            End If

            If eme_chi_edu_tbl3_4DT(0).sch_status_grade = 3 Then
                val9 = 0
                val14 = 0
                val4 = 0
                val13 = 0
                If edu_mstDT(0).school_age >= 3 Then
                    cal_no = cal_no
                    val7 = val2
                    val12 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 4 Then
                    cal_no = cal_no + 1
                    val6 = val2
                    val11 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 6 Then
                    cal_no = cal_no + 1
                    val5 = val2
                    val10 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                    cal_no = cal_no + 1
                    val3 = val2
                    val8 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

            End If

            ' Grade 2 zeroes only the first year and fills year 2 onward; years 3 to 6 still
            ' depend on school_age.
            If eme_chi_edu_tbl3_4DT(0).sch_status_grade = 2 Then
                val9 = 0
                val14 = 0
                cal_no = cal_no
                val4 = val2
                val13 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                If edu_mstDT(0).school_age >= 3 Then
                    cal_no = cal_no + 1
                    val7 = val2
                    val12 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 4 Then
                    cal_no = cal_no + 1
                    val6 = val2
                    val11 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 6 Then
                    cal_no = cal_no + 1
                    val5 = val2
                    val10 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                    cal_no = cal_no + 1
                    val3 = val2
                    val8 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If
            End If

            ' Only the first year uses val1; every later year uses val2. With rate 2, val1
            ' 1,000,000 and val2 800,000, slot 1 inflates to 1,000,000 and slot 2 to 816,000.
            If eme_chi_edu_tbl3_4DT(0).sch_status_grade = 1 Then
                cal_no = cal_no
                val9 = val1
                val14 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val1
                cal_no = cal_no + 1
                val4 = val2
                val13 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                If edu_mstDT(0).school_age >= 3 Then
                    cal_no = cal_no + 1
                    val7 = val2
                    val12 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 4 Then
                    cal_no = cal_no + 1
                    val6 = val2
                    val11 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 6 Then
                    cal_no = cal_no + 1
                    val5 = val2
                    val10 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                    cal_no = cal_no + 1
                    val3 = val2
                    val8 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

            End If


            ' For a child not yet at university, including an empty status, the exponents start at
            ' the years left until university. This block overwrites the slots the grade blocks
            ' above may have set.
            If eme_chi_edu_tbl3_4DT(0).sch_status_mno = "" Or eme_chi_edu_tbl3_4DT(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_4DT(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl3_4DT(0).sch_status_mno = "中学校" Or eme_chi_edu_tbl3_4DT(0).sch_status_mno = "高校" Then
                Dim mon2 As Double
                Dim val_sub As String()
                ' mon2 becomes the child's age on a school-year basis: base year minus birth year,
                ' plus 1 for a birthday from January 1 through April 1. Without a birthday it
                ' starts at 0.
                If Not fam_stru_tblDT(0).Isfam_birthdayNull Then
                    val_sub = Split(fam_stru_tblDT(0).fam_birthday, "/")
                    mon2 = CDbl(vals(0)) - CDbl(val_sub(0))
                    If (CDbl(val_sub(1)) = 4 And CDbl(val_sub(2)) = 1) Or (CDbl(val_sub(1)) < 4) Then
                        mon2 = mon2 + 1
                    End If
                End If
                ' Subtracts 1 when the base date falls on or before April 1, because the new
                ' school year has not yet begun.
                If (CDbl(vals(1)) = 4 And CDbl(vals(2)) = 1) Or (CDbl(vals(1)) < 4) Then
                    mon2 = mon2 - 1
                End If

                Dim sta_grade As Integer
                ' Takes the years until university entry from 19 minus that age. For example, a
                ' base year 15 years after the birth year, with both months after April, gives
                ' mon2 15 and sta_grade 4, so year 1 is inflated by 1.02^4 at rate 2.
                sta_grade = 19 - mon2

                cal_no = sta_grade

                val9 = val1
                val14 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val1
                cal_no = cal_no + 1
                val4 = val2
                val13 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                If edu_mstDT(0).school_age >= 3 Then
                    cal_no = cal_no + 1
                    val7 = val2
                    val12 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 4 Then
                    cal_no = cal_no + 1
                    val6 = val2
                    val11 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If

                If edu_mstDT(0).school_age >= 6 Then
                    cal_no = cal_no + 1
                    val5 = val2
                    val10 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                    cal_no = cal_no + 1
                    val3 = val2
                    val8 = Math.Pow(1 + home_price_up_per / 100, cal_no) * val2
                End If
            End If

            ' Writes the six base amounts and then the six inflated amounts to the row identified
            ' by family, pattern, emergency pattern and child number.
            Eme_chi_edu_tblTableAdapter.uni_val_up(val9, val4, val7, val6, val5, val3, val14, val13, val12, val11, val10, val8, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_4DT(0).emergency_pat_no, eme_chi_edu_tbl3_4DT(0).child_edu_no)

            ' Reads back the rows that match the family, the pattern and the two fixed arguments,
            ' so the totals include the values just written.
            eme_chi_edu_tblDT = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 3)
            If eme_chi_edu_tblDT.Rows.Count > 0 Then
                ' Each pass assigns, not adds, so after the loop all_val and upall_val hold the
                ' last row's figures. With no rows, both stay 0.
                For i As Integer = 0 To eme_chi_edu_tblDT.Rows.Count - 1
                    all_val = eme_chi_edu_tblDT(i).kind_school_val + eme_chi_edu_tblDT(i).ele_school_val + eme_chi_edu_tblDT(i).mid_school_val + eme_chi_edu_tblDT(i).high_school_val + eme_chi_edu_tblDT(i).univ_school_val
                    ' The inflated total over every school stage is rounded to a whole number,
                    ' with halves going away from zero, so 2.5 becomes 3; all_val is not rounded.
                    upall_val = CDbl(Math.Round(eme_chi_edu_tblDT(i).kind1_upval + eme_chi_edu_tblDT(i).kind2_upval + eme_chi_edu_tblDT(i).kind3_upval + eme_chi_edu_tblDT(i).kind4_upval + eme_chi_edu_tblDT(i).kind5_upval + eme_chi_edu_tblDT(i).kind6_upval + eme_chi_edu_tblDT(i).ele1_upval + eme_chi_edu_tblDT(i).ele2_upval + eme_chi_edu_tblDT(i).ele3_upval + eme_chi_edu_tblDT(i).ele4_upval + eme_chi_edu_tblDT(i).ele5_upval + eme_chi_edu_tblDT(i).ele6_upval + eme_chi_edu_tblDT(i).mid1_upval + eme_chi_edu_tblDT(i).mid2_upval + eme_chi_edu_tblDT(i).mid3_upval + eme_chi_edu_tblDT(i).high1_upval + eme_chi_edu_tblDT(i).high2_upval + eme_chi_edu_tblDT(i).high3_upval + eme_chi_edu_tblDT(i).uni1_upval + eme_chi_edu_tblDT(i).uni2_upval + eme_chi_edu_tblDT(i).uni3_upval + eme_chi_edu_tblDT(i).uni4_upval + eme_chi_edu_tblDT(i).uni5_upval + eme_chi_edu_tblDT(i).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If
            ' The labels get the Doubles through VB's implicit conversion to text.
            maininc_chi_edu_all_val_label4.Text = all_val
            maininc_chi_edu_all_upval_label4.Text = upall_val

            ' Stores the same two totals shown on the labels back on this child's row.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_4DT(0).emergency_pat_no, eme_chi_edu_tbl3_4DT(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_4DT(0).emergency_pat_no, eme_chi_edu_tbl3_4DT(0).child_edu_no)

            ' Hands this form's family and pattern controls to `cals` before
            ' `maininc_chi_edu_all_cal` runs with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If


    End Sub


End Class
