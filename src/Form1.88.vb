' Recomputes the middle-school education cost for two child entries when the user leaves either of
' two text boxes, and saves the results. Each handler first commits and saves the edited binding
' source. It then reads the child's row, the plan's base date, the education increase percentage
' and the school master row, and splits the typed total into a first-year amount and a later-year
' amount. Those amounts go into the first, second and third middle-school years according to the
' child's current school stage and grade, each compounded by the increase rate over the years
' until that year. The six values are written back, the per-child totals are reread, shown in two
' labels and stored, and cals is then given the form's selection controls and called with the
' form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text box whose Validated event drives the recalculation for the Eme_chi_edu_tbl3_4 entry.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_mid_school_val4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Text box whose Validated event drives the recalculation for the Eme_chi_edu_tbl3_3 entry.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_mid_school_val3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every query below takes the family and pattern selection from plan_sel_family_no and
    ''' sel_fami_pat_no. ste(0), comes_pat(0), inc_budget(0) and child_edu_fst(0) are read without a
    ''' row check, so each query must return at least one row or an index exception is raised.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_val3.Validated
        ' Committing the edit and saving the data set before the queries lets ste below reflect
        ' the value just typed and the school fields stored with it.
        Me.Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ste = Eme_chi_edu_tbl3_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim comes_pat = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The parts of base_date are later used as year, month and day numbers through implicit
        ' conversion, so it must hold numeric year/month/day text.
        Dim ymd = Split(comes_pat(0).base_date, "/")
        Dim inc_budget = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' A percentage: 2 means each later year is multiplied by 1.02 once more.
        Dim increase_up As Decimal = inc_budget(0).education_up_per
        Dim child_edu_fst = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, ste(0).child_edu_fs_no)

        ' The master key is the literal prefix followed by mid_school_mno; if the master has no
        ' such row, the whole recalculation below is skipped and only the save above has taken
        ' effect.
        Dim mid_school_name = "中学校" + ste(0).mid_school_mno


        Dim mid_sch_inf = Edu_mstTableAdapter.GetData(mid_school_name)

        Dim mid_mn_val, mid_gr_val, mid_money, up_year, mid_first_val, mid_next_val, mid_last_val, first_hi, next_year_hi, total_hi As Double
        Dim input_val As Double
        ' Text that does not parse leaves input_val at 0, which makes every computed amount 0.
        Double.TryParse(maininc_chi_edu_mid_school_val3.Text, input_val)

        Dim age As Double, sotsu As Integer
        If mid_sch_inf.Rows.Count > 0 Then

            ' Chooses how the typed total is split into a first-year amount (mid_gr_val) and a
            ' later-year amount (mid_mn_val).
            If ste(0).sch_status_mno = "中学校" Then
                If ste(0).sch_status_grade <> 1 Then
                    ' Already in middle school past grade 1, the total is spread evenly over the
                    ' remaining years and rounded up, e.g. school_age 3, grade 2 and input 1000
                    ' give ceil(1000 / 2) = 500 for each remaining year.
                    mid_gr_val = Math.Ceiling(input_val / (mid_sch_inf(0).school_age - ste(0).sch_status_grade + 1))
                    mid_mn_val = mid_gr_val
                Else
                    ' In grade 1, the total is split in proportion to the master's first-year and
                    ' later-year costs. With first_year_money 200, next_year_money 100 and
                    ' school_age 3, mid_money is 400, so input 1000 gives 500 for year one and 250
                    ' for each later year.
                    mid_money = mid_sch_inf(0).first_year_money + (mid_sch_inf(0).next_year_money * (mid_sch_inf(0).school_age - 1))
                    mid_gr_val = Math.Ceiling(input_val * mid_sch_inf(0).first_year_money / (mid_money))

                    mid_mn_val = Math.Ceiling(input_val * mid_sch_inf(0).next_year_money / (mid_money))
                End If
            ElseIf ste(0).sch_status_mno = "大学" Or ste(0).sch_status_mno = "高校" Then
                ' Past middle school both amounts are zero, so the grade blocks below store zeros.
                mid_gr_val = 0
                mid_mn_val = mid_gr_val
            Else
                ' Not yet in middle school, or any other stage: the same proportional split as for
                ' grade 1.
                mid_money = mid_sch_inf(0).first_year_money + (mid_sch_inf(0).next_year_money * (mid_sch_inf(0).school_age - 1))
                mid_gr_val = Math.Ceiling(input_val * mid_sch_inf(0).first_year_money / (mid_money))
                mid_mn_val = Math.Ceiling(input_val * mid_sch_inf(0).next_year_money / (mid_money))
            End If

            ' up_year is the exponent of the yearly increase factor, counting the years from the
            ' base date to each middle-school year.
            up_year = 0

            ' The grade blocks keep only the years still ahead: grade 3 keeps the last year, grade
            ' 2 the last two, grade 1 all three, compounded from exponent 0 upward. Any other
            ' grade leaves the six values at 0 unless the block for younger children below sets
            ' them.
            If ste(0).sch_status_grade = 3 Then
                mid_first_val = 0
                first_hi = 0
                mid_next_val = 0
                next_year_hi = 0
                up_year = up_year + 0
                mid_last_val = mid_mn_val
                ' Exponent 0 makes the factor 1, so total_hi equals mid_mn_val.
                total_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val
            End If
            If ste(0).sch_status_grade = 2 Then
                mid_first_val = 0
                first_hi = 0
                up_year = up_year + 0
                mid_next_val = mid_mn_val
                next_year_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val

                up_year = up_year + 1
                mid_last_val = mid_mn_val
                ' Example: increase 2 and mid_mn_val 250 give next_year_hi 250 and total_hi 1.02 *
                ' 250 = 255.
                total_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val
            End If
            If ste(0).sch_status_grade = 1 Then
                up_year = up_year + 0
                mid_first_val = mid_gr_val
                first_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_gr_val

                up_year = up_year + 1
                mid_next_val = mid_mn_val
                next_year_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val

                up_year = up_year + 1
                mid_last_val = mid_mn_val
                total_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val

            End If
            ' This runs after the grade blocks and overwrites all six values, so a kindergarten or
            ' elementary child's own grade 1 to 3 has no effect on the result.
            If ste(0).sch_status_mno = "" Or ste(0).sch_status_mno = "幼稚園" Or ste(0).sch_status_mno = "小学校" Then
                ' Estimates the child's school-year age at the base date: the year difference,
                ' plus 1 for a birthday from January through April 1, minus 1 when the base date
                ' itself falls from January through April 1. A null birthday leaves age at 0
                ' before that last adjustment.
                If Not child_edu_fst(0).Isfam_birthdayNull() Then
                    Dim chil_bir As String = child_edu_fst(0).fam_birthday
                    Dim child_birthday = Split(chil_bir, "/")
                    age = ymd(0) - child_birthday(0)
                    If (child_birthday(1) = 4 And child_birthday(2) = 1) Or child_birthday(1) < 4 Then
                        age = age + 1
                    End If
                End If
                If (ymd(1) = 4 And ymd(2) = 1) Or ymd(1) < 4 Then
                    age = age - 1
                End If

                ' sotsu is the years until middle school starts and serves as the first exponent.
                ' Example: year difference 10, birth month 6 and base month 5 give age 10 and
                ' sotsu 3. With a 2 percent increase, first_hi is 1.02^3 * mid_gr_val, and the
                ' later years use exponents 4 and 5.
                sotsu = 13 - age
                up_year = sotsu
                mid_first_val = mid_gr_val
                first_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_gr_val
                up_year = up_year + 1
                mid_next_val = mid_mn_val
                next_year_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val
                up_year = up_year + 1
                mid_last_val = mid_mn_val
                total_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val

            End If
            ' Writes the six amounts to the row keyed by the selection, ste(0).emergency_pat_no
            ' and ste(0).child_edu_no.
            Eme_chi_edu_tblTableAdapter.mid_val_up(mid_first_val, mid_next_val, mid_last_val, first_hi, next_year_hi, total_hi, plan_sel_family_no.Text, sel_fami_pat_no.Text, ste(0).emergency_pat_no, ste(0).child_edu_no)

            Dim eme_chi_edu_val As Double
            Dim eme_chi_edu_upval As Double
            ' Rereads the rows after the write above, so the totals include the new middle-school
            ' values.
            Dim chek_chi_edu_tbl = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 3)
            If chek_chi_edu_tbl.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the labels and stored totals show the last
                ' row returned; with no rows both stay 0.
                For chi As Integer = 0 To chek_chi_edu_tbl.Rows.Count - 1
                    eme_chi_edu_val = chek_chi_edu_tbl(chi).kind_school_val + chek_chi_edu_tbl(chi).ele_school_val + chek_chi_edu_tbl(chi).mid_school_val + chek_chi_edu_tbl(chi).high_school_val + chek_chi_edu_tbl(chi).univ_school_val
                    ' The plain totals are summed as stored; only the sum of the increased yearly
                    ' values is rounded to a whole number, with halves away from zero, e.g. 255.5
                    ' becomes 256.
                    eme_chi_edu_upval = Math.Round(chek_chi_edu_tbl(chi).kind1_upval + chek_chi_edu_tbl(chi).kind2_upval + chek_chi_edu_tbl(chi).kind3_upval + chek_chi_edu_tbl(chi).kind4_upval + chek_chi_edu_tbl(chi).kind5_upval + chek_chi_edu_tbl(chi).kind6_upval + chek_chi_edu_tbl(chi).ele1_upval + chek_chi_edu_tbl(chi).ele2_upval + chek_chi_edu_tbl(chi).ele3_upval + chek_chi_edu_tbl(chi).ele4_upval + chek_chi_edu_tbl(chi).ele5_upval + chek_chi_edu_tbl(chi).ele6_upval + chek_chi_edu_tbl(chi).mid1_upval + chek_chi_edu_tbl(chi).mid2_upval + chek_chi_edu_tbl(chi).mid3_upval + chek_chi_edu_tbl(chi).high1_upval + chek_chi_edu_tbl(chi).high2_upval + chek_chi_edu_tbl(chi).high3_upval + chek_chi_edu_tbl(chi).uni1_upval + chek_chi_edu_tbl(chi).uni2_upval + chek_chi_edu_tbl(chi).uni3_upval + chek_chi_edu_tbl(chi).uni4_upval + chek_chi_edu_tbl(chi).uni5_upval + chek_chi_edu_tbl(chi).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Double totals are shown through implicit conversion to text.
            maininc_chi_edu_all_val_label3.Text = eme_chi_edu_val
            maininc_chi_edu_all_upval_label3.Text = eme_chi_edu_upval
            ' Both totals are stored on the same keyed row that mid_val_up updated.
            Eme_chi_edu_tblTableAdapter.all_val_up(eme_chi_edu_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, ste(0).emergency_pat_no, ste(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(eme_chi_edu_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, ste(0).emergency_pat_no, ste(0).child_edu_no)

            ' cals receives the form's two selection controls before its calculation is called
            ' with the form, so they are in place when it runs.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the val3 handler, except that it reads from Eme_chi_edu_tbl3_4 and the val4
    ''' box, queries with 4 instead of 3 as the first numeric argument, and shows its results in the
    ''' label4 pair.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_val4.Validated
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Read after the save above, so it carries the value just typed into the val4 box.
        Dim ste = Eme_chi_edu_tbl3_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim comes_pat = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim ymd = Split(comes_pat(0).base_date, "/")
        Dim inc_budget = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim increase_up As Decimal = inc_budget(0).education_up_per
        Dim child_edu_fst = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, ste(0).child_edu_fs_no)

        Dim mid_school_name = "中学校" + ste(0).mid_school_mno
        Dim mid_sch_inf = Edu_mstTableAdapter.GetData(mid_school_name)

        Dim mid_mn_val, mid_gr_val, mid_money, up_year, mid_first_val, mid_next_val, mid_last_val, first_hi, next_year_hi, total_hi As Double
        Dim input_val As Double
        ' As in the val3 handler, unparsable text gives 0 and so zero amounts.
        Double.TryParse(maininc_chi_edu_mid_school_val4.Text, input_val)

        Dim age As Double, sotsu As Integer

        ' Without a master row, the save at the start of this handler is its only effect.
        If mid_sch_inf.Rows.Count > 0 Then
            If ste(0).sch_status_mno = "中学校" Then
                If ste(0).sch_status_grade <> 1 Then
                    mid_gr_val = Math.Ceiling(input_val / (mid_sch_inf(0).school_age - ste(0).sch_status_grade + 1))
                    mid_mn_val = mid_gr_val
                Else
                    mid_money = mid_sch_inf(0).first_year_money + (mid_sch_inf(0).next_year_money * (mid_sch_inf(0).school_age - 1))
                    mid_gr_val = Math.Ceiling(input_val * mid_sch_inf(0).first_year_money / (mid_money))

                    mid_mn_val = Math.Ceiling(input_val * mid_sch_inf(0).next_year_money / (mid_money))
                End If
            ElseIf ste(0).sch_status_mno = "大学" Or ste(0).sch_status_mno = "高校" Then
                mid_gr_val = 0
                mid_mn_val = mid_gr_val
            Else
                mid_money = mid_sch_inf(0).first_year_money + (mid_sch_inf(0).next_year_money * (mid_sch_inf(0).school_age - 1))
                mid_gr_val = Math.Ceiling(input_val * mid_sch_inf(0).first_year_money / (mid_money))
                mid_mn_val = Math.Ceiling(input_val * mid_sch_inf(0).next_year_money / (mid_money))
            End If

            up_year = 0

            If ste(0).sch_status_grade = 3 Then
                mid_first_val = 0
                first_hi = 0
                mid_next_val = 0
                next_year_hi = 0
                up_year = up_year + 0
                mid_last_val = mid_mn_val
                total_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val
            End If
            If ste(0).sch_status_grade = 2 Then
                mid_first_val = 0
                first_hi = 0
                up_year = up_year + 0
                mid_next_val = mid_mn_val
                next_year_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val

                up_year = up_year + 1
                mid_last_val = mid_mn_val
                total_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val
            End If
            If ste(0).sch_status_grade = 1 Then
                up_year = up_year + 0
                mid_first_val = mid_gr_val
                first_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_gr_val

                up_year = up_year + 1
                mid_next_val = mid_mn_val
                next_year_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val

                up_year = up_year + 1
                mid_last_val = mid_mn_val
                total_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val

            End If
            If ste(0).sch_status_mno = "" Or ste(0).sch_status_mno = "幼稚園" Or ste(0).sch_status_mno = "小学校" Then
                If Not child_edu_fst(0).Isfam_birthdayNull() Then
                    Dim chil_bir As String = child_edu_fst(0).fam_birthday
                    Dim child_birthday = Split(chil_bir, "/")
                    age = ymd(0) - child_birthday(0)
                    If (child_birthday(1) = 4 And child_birthday(2) = 1) Or child_birthday(1) < 4 Then
                        age = age + 1
                    End If
                End If
                If (ymd(1) = 4 And ymd(2) = 1) Or ymd(1) < 4 Then
                    age = age - 1
                End If

                ' Compounding starts at sotsu years, so an older child gets a smaller exponent;
                ' age 13 starts at exponent 0.
                sotsu = 13 - age
                up_year = sotsu
                mid_first_val = mid_gr_val
                first_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_gr_val
                up_year = up_year + 1
                mid_next_val = mid_mn_val
                next_year_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val
                up_year = up_year + 1
                mid_last_val = mid_mn_val
                total_hi = (1 + (increase_up / 100)) ^ (up_year) * mid_mn_val

            End If
            ' Same keyed write as in the val3 handler, using the keys from the Eme_chi_edu_tbl3_4
            ' row.
            Eme_chi_edu_tblTableAdapter.mid_val_up(mid_first_val, mid_next_val, mid_last_val, first_hi, next_year_hi, total_hi, plan_sel_family_no.Text, sel_fami_pat_no.Text, ste(0).emergency_pat_no, ste(0).child_edu_no)

            Dim eme_chi_edu_val As Double
            Dim eme_chi_edu_upval As Double
            ' The 4 here matches this box where the val3 handler passes 3; the second argument 3
            ' is the same in both handlers.
            Dim chek_chi_edu_tbl = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 3)
            If chek_chi_edu_tbl.Rows.Count > 0 Then
                For chi As Integer = 0 To chek_chi_edu_tbl.Rows.Count - 1
                    ' As in the val3 handler, only the last row's sums survive the loop.
                    eme_chi_edu_val = chek_chi_edu_tbl(chi).kind_school_val + chek_chi_edu_tbl(chi).ele_school_val + chek_chi_edu_tbl(chi).mid_school_val + chek_chi_edu_tbl(chi).high_school_val + chek_chi_edu_tbl(chi).univ_school_val
                    eme_chi_edu_upval = Math.Round(chek_chi_edu_tbl(chi).kind1_upval + chek_chi_edu_tbl(chi).kind2_upval + chek_chi_edu_tbl(chi).kind3_upval + chek_chi_edu_tbl(chi).kind4_upval + chek_chi_edu_tbl(chi).kind5_upval + chek_chi_edu_tbl(chi).kind6_upval + chek_chi_edu_tbl(chi).ele1_upval + chek_chi_edu_tbl(chi).ele2_upval + chek_chi_edu_tbl(chi).ele3_upval + chek_chi_edu_tbl(chi).ele4_upval + chek_chi_edu_tbl(chi).ele5_upval + chek_chi_edu_tbl(chi).ele6_upval + chek_chi_edu_tbl(chi).mid1_upval + chek_chi_edu_tbl(chi).mid2_upval + chek_chi_edu_tbl(chi).mid3_upval + chek_chi_edu_tbl(chi).high1_upval + chek_chi_edu_tbl(chi).high2_upval + chek_chi_edu_tbl(chi).high3_upval + chek_chi_edu_tbl(chi).uni1_upval + chek_chi_edu_tbl(chi).uni2_upval + chek_chi_edu_tbl(chi).uni3_upval + chek_chi_edu_tbl(chi).uni4_upval + chek_chi_edu_tbl(chi).uni5_upval + chek_chi_edu_tbl(chi).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            maininc_chi_edu_all_val_label4.Text = eme_chi_edu_val
            maininc_chi_edu_all_upval_label4.Text = eme_chi_edu_upval
            ' Stores the unrounded plain total and, on the next line, the rounded increased total
            ' for this child's keyed row.
            Eme_chi_edu_tblTableAdapter.all_val_up(eme_chi_edu_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, ste(0).emergency_pat_no, ste(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(eme_chi_edu_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, ste(0).emergency_pat_no, ste(0).child_edu_no)


            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Called only after all writes above have been issued.
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
