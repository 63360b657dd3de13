' Recalculates a child's middle-school education costs when either of two amount boxes loses focus
' after validation, and writes the results back. Each handler commits the bound edit, saves the
' whole dataset, then reloads the planning rows for the family and pattern selected in
' plan_sel_family_no and sel_fami_pat_no. It splits the entered total into a first-year amount and
' a later-year amount using the edu_mst row, then scales each school year by the education
' increase percentage. It stores the six amounts through mid_val_up, re-reads the rows to total
' them, shows and stores those totals, and finally calls cals.maininc_chi_edu_all_cal with the
' form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on the two handlers below can bind to their
    ''' Validated events.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_mid_school_val6 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_mid_school_val5 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the box passes validation, so the value it reads is already accepted by the
    ''' control; both handlers follow the same steps and differ only in which tbl3_5 or tbl3_6
    ''' objects and labels they use.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_val5_Validated(sender As Object, e As System.EventArgs) Handles maininc_chi_edu_mid_school_val5.Validated
        ' Commits the pending edit into the DataSet before UpdateAll; without it the value just
        ' typed would not be saved, and the GetData calls below would read the old value.
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Every lookup below indexes row (0), so each query must return at least one row for the
        ' selected family and pattern, or indexing throws.
        Dim eme_chi_edu_tbl3_5_item As moneyDataSet.eme_chi_edu_tbl3_5DataTable = Me.Eme_chi_edu_tbl3_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl_item As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl_item = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is expected as year/month/day separated by "/"; parts 0, 1 and 2 are compared
        ' as numbers later through implicit string conversion.
        Dim fam_pat_tbl_item_split = Split(fam_pat_tbl_item(0).base_date, "/")

        Dim inc_bud_item As moneyDataSet.increase_budget_pay_tblDataTable
        inc_bud_item = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Percentage growth per year, e.g. 2 gives a factor of 1.02 for each year the amount is
        ' pushed forward.
        Dim inc_edu_per As Decimal = inc_bud_item(0).education_up_per

        Dim fam_stru_tbl_item As moneyDataSet.fam_stru_tblDataTable
        ' child_edu_fs_no from the education row picks the family-structure row whose birthday
        ' drives the year offset for children not yet in middle school.
        fam_stru_tbl_item = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_5_item(0).child_edu_fs_no)

        ' The master key is the fixed prefix joined with mid_school_mno; if no edu_mst row
        ' matches, the If below skips every calculation, write and label update.
        Dim mid_title As String = "中学校" & eme_chi_edu_tbl3_5_item(0).mid_school_mno
        Dim edu_mst_item As moneyDataSet.edu_mstDataTable
        edu_mst_item = Me.Edu_mstTableAdapter.GetData(mid_title)

        Dim first_val As Double
        Dim all_val As Double
        Dim next_val As Double
        Dim input_val As Double
        ' If the text does not parse, input_val stays 0, so every computed amount becomes 0 and is
        ' still written.
        Double.TryParse(Me.maininc_chi_edu_mid_school_val5.Text, input_val)
        If edu_mst_item.Rows.Count > 0 Then
            If eme_chi_edu_tbl3_5_item(0).sch_status_mno = "中学校" Then
                If eme_chi_edu_tbl3_5_item(0).sch_status_grade <> 1 Then
                    ' A child already past the first grade spreads the total evenly over the
                    ' remaining years, e.g. school_age 3, grade 2, input 100000: 100000 / (3 - 2 +
                    ' 1) = 50000 for both first_val and next_val.
                    first_val = Math.Ceiling(input_val / (edu_mst_item(0).school_age - eme_chi_edu_tbl3_5_item(0).sch_status_grade + 1))
                    next_val = first_val
                Else
                    ' all_val is the master's full course cost; the input is split in that
                    ' proportion, e.g. first 200000, next 100000, age 3 gives all_val 400000, and
                    ' input 100000 gives first_val 50000 and next_val 25000.
                    all_val = (edu_mst_item(0).first_year_money + (edu_mst_item(0).next_year_money * (edu_mst_item(0).school_age - 1)))
                    first_val = Math.Ceiling(input_val * edu_mst_item(0).first_year_money / all_val)
                    next_val = Math.Ceiling(input_val * edu_mst_item(0).next_year_money / all_val)
                End If
            Else
                ' A child already in high school or university gets no middle-school cost.
                If eme_chi_edu_tbl3_5_item(0).sch_status_mno = "大学" Or eme_chi_edu_tbl3_5_item(0).sch_status_mno = "高校" Then
                    first_val = 0
                    next_val = first_val
                Else
                    ' Statuses other than middle school, high school or university use the same
                    ' proportional split as a first-grade middle-school student.
                    all_val = (edu_mst_item(0).first_year_money + (edu_mst_item(0).next_year_money * (edu_mst_item(0).school_age - 1)))
                    first_val = Math.Ceiling(input_val * edu_mst_item(0).first_year_money / all_val)
                    next_val = Math.Ceiling(input_val * edu_mst_item(0).next_year_money / all_val)
                End If

            End If

            Dim sec_next_year_cnt As Double = 0
            Dim sec_four_money As Double
            Dim sec_fi_money As Double
            Dim sec_firs_money As Double
            Dim four_money As Double
            Dim thri_money As Double
            Dim firs_money As Double

            ' In grade 3 only the final year remains, so the first two years are zeroed and the
            ' third year is unscaled, since the exponent is still 0.
            If eme_chi_edu_tbl3_5_item(0).sch_status_grade = 3 Then
                sec_firs_money = 0
                sec_four_money = 0
                sec_fi_money = 0
                four_money = 0
                sec_next_year_cnt = sec_next_year_cnt
                thri_money = next_val
                firs_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
            End If

            ' In grade 2 the first year is zeroed; the second year uses exponent 0 and the third
            ' year exponent 1.
            If eme_chi_edu_tbl3_5_item(0).sch_status_grade = 2 Then
                sec_firs_money = 0
                sec_four_money = 0
                sec_next_year_cnt = sec_next_year_cnt
                sec_fi_money = next_val
                four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                thri_money = next_val
                firs_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
            End If

            ' In grade 1 the three years use exponents 0, 1 and 2, e.g. at 2% with next_val 25000
            ' the third-year grown amount is 1.02^2 * 25000 = 26010.
            If eme_chi_edu_tbl3_5_item(0).sch_status_grade = 1 Then
                sec_next_year_cnt = sec_next_year_cnt
                sec_firs_money = first_val
                sec_four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * first_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                sec_fi_money = next_val
                four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                thri_money = next_val
                firs_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
            End If

            ' This block runs after the grade blocks and overwrites all six amounts whenever the
            ' status is empty, "幼稚園" or "小学校", so for a child not yet in middle school the grade
            ' has no effect on the result.
            If eme_chi_edu_tbl3_5_item(0).sch_status_mno = "" Or eme_chi_edu_tbl3_5_item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_5_item(0).sch_status_mno = "小学校" Then
                Dim birth_month As Double
                Dim sec_next_year_cnt2 As Integer
                Dim price_reductions As Double
                If fam_stru_tbl_item(0).Isfam_birthdayNull = False Then
                    Dim fam_stru_tbl_item_split = Split(fam_stru_tbl_item(0).fam_birthday, "/")
                    ' Despite its name, birth_month holds a year difference: base year minus birth
                    ' year, adjusted next for birthdays on or before April 1.
                    birth_month = fam_pat_tbl_item_split(0) - fam_stru_tbl_item_split(0)
                    ' A birthday from January 1 through April 1 counts one year further ahead,
                    ' because the child starts school a year earlier than a later birthday in the
                    ' same calendar year.
                    If (fam_stru_tbl_item_split(1) = 4 And fam_stru_tbl_item_split(2) = 1) Or (fam_stru_tbl_item_split(1) < 4) Then
                        birth_month = birth_month + 1
                    End If
                End If

                ' A base date on or before April 1 still belongs to the previous school year, so
                ' one year is taken back off.
                If (fam_pat_tbl_item_split(1) = 4 And fam_pat_tbl_item_split(2) = 1) Or (fam_pat_tbl_item_split(1) < 4) Then
                    birth_month = birth_month - 1
                End If

                ' Years until the first middle-school year, e.g. a year difference of 5 with
                ' neither date on or before April 1 gives 13 - 5 = 8, so years one to three use
                ' exponents 8, 9 and 10; with a null birthday the difference starts at 0, giving
                ' 13 or 14.
                sec_next_year_cnt2 = 13 - birth_month

                sec_next_year_cnt = sec_next_year_cnt2
                sec_firs_money = first_val
                sec_four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * first_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                sec_fi_money = next_val
                four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                thri_money = next_val
                firs_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
            End If

            ' Argument order pairs base and grown amounts as first-year base, second-year base,
            ' third-year base, then first-year, second-year and third-year grown values.
            Eme_chi_edu_tblTableAdapter.mid_val_up(sec_firs_money, sec_fi_money, thri_money, sec_four_money, four_money, firs_money, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_5_item(0).emergency_pat_no, eme_chi_edu_tbl3_5_item(0).child_edu_no)

            Dim eme_chi_edu_tbl As moneyDataSet.eme_chi_edu_tblDataTable
            ' Re-reads the rows after mid_val_up so the totals include the amounts just written; 5
            ' and 3 are fixed arguments of this query.
            eme_chi_edu_tbl = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 3)
            Dim cnt As Integer
            Dim money3 As Double
            Dim uspmon3 As Double

            If eme_chi_edu_tbl.Rows.Count > 0 Then
                ' Each pass assigns rather than adds, so after the loop money3 and uspmon3 hold
                ' the sums from the final row; with no rows both stay 0.
                For cnt = 0 To eme_chi_edu_tbl.Rows.Count - 1
                    money3 = eme_chi_edu_tbl(cnt).kind_school_val + eme_chi_edu_tbl(cnt).ele_school_val + eme_chi_edu_tbl(cnt).mid_school_val + eme_chi_edu_tbl(cnt).high_school_val + eme_chi_edu_tbl(cnt).univ_school_val
                    ' Only the grown-amount sum is rounded, to a whole number with halves going
                    ' away from zero; money3 is left unrounded.
                    uspmon3 = Math.Round(eme_chi_edu_tbl(cnt).kind1_upval + eme_chi_edu_tbl(cnt).kind2_upval + eme_chi_edu_tbl(cnt).kind3_upval + eme_chi_edu_tbl(cnt).kind4_upval + eme_chi_edu_tbl(cnt).kind5_upval + eme_chi_edu_tbl(cnt).kind6_upval + eme_chi_edu_tbl(cnt).ele1_upval + eme_chi_edu_tbl(cnt).ele2_upval + eme_chi_edu_tbl(cnt).ele3_upval + eme_chi_edu_tbl(cnt).ele4_upval + eme_chi_edu_tbl(cnt).ele5_upval + eme_chi_edu_tbl(cnt).ele6_upval + eme_chi_edu_tbl(cnt).mid1_upval + eme_chi_edu_tbl(cnt).mid2_upval + eme_chi_edu_tbl(cnt).mid3_upval + eme_chi_edu_tbl(cnt).high1_upval + eme_chi_edu_tbl(cnt).high2_upval + eme_chi_edu_tbl(cnt).high3_upval + eme_chi_edu_tbl(cnt).uni1_upval + eme_chi_edu_tbl(cnt).uni2_upval + eme_chi_edu_tbl(cnt).uni3_upval + eme_chi_edu_tbl(cnt).uni4_upval + eme_chi_edu_tbl(cnt).uni5_upval + eme_chi_edu_tbl(cnt).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Doubles are converted implicitly to text for the labels.
            maininc_chi_edu_all_val_label5.Text = money3
            maininc_chi_edu_all_upval_label5.Text = uspmon3

            ' The two totals are saved to the same row that mid_val_up updated, identified by
            ' emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.all_val_up(money3, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_5_item(0).emergency_pat_no, eme_chi_edu_tbl3_5_item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(uspmon3, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_5_item(0).emergency_pat_no, eme_chi_edu_tbl3_5_item(0).child_edu_no)
            ' cals receives the form's selection text boxes before the call so that
            ' maininc_chi_edu_all_cal works on the same family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub


    ''' <summary>
    ''' Mirrors the tab-5 handler step for step but uses the tbl3_6 binding source, adapter and row,
    ''' the val6 box, the label6 labels and the fixed query argument 6.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_val6_Validated(sender As Object, e As System.EventArgs) Handles maininc_chi_edu_mid_school_val6.Validated
        ' As above, the edit must be committed and saved before the reloads, or the calculation
        ' reads the old value.
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim eme_chi_edu_tbl3_6_item As moneyDataSet.eme_chi_edu_tbl3_6DataTable = Me.Eme_chi_edu_tbl3_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl_item As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl_item = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tbl_item_split = Split(fam_pat_tbl_item(0).base_date, "/")

        Dim inc_bud_item As moneyDataSet.increase_budget_pay_tblDataTable
        inc_bud_item = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim inc_edu_per As Decimal = inc_bud_item(0).education_up_per

        Dim fam_stru_tbl_item As moneyDataSet.fam_stru_tblDataTable
        ' The birthday row is chosen by this tab's child_edu_fs_no, not the one used by the tab-5
        ' handler.
        fam_stru_tbl_item = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_6_item(0).child_edu_fs_no)

        Dim mid_title As String = "中学校" & eme_chi_edu_tbl3_6_item(0).mid_school_mno
        Dim edu_mst_item As moneyDataSet.edu_mstDataTable
        edu_mst_item = Me.Edu_mstTableAdapter.GetData(mid_title)

        Dim first_val As Double
        Dim all_val As Double
        Dim next_val As Double
        Dim input_val As Double
        ' An unparsable entry gives input_val 0 and so writes zero amounts.
        Double.TryParse(Me.maininc_chi_edu_mid_school_val6.Text, input_val)
        If edu_mst_item.Rows.Count > 0 Then
            If eme_chi_edu_tbl3_6_item(0).sch_status_mno = "中学校" Then
                If eme_chi_edu_tbl3_6_item(0).sch_status_grade <> 1 Then
                    ' Even split over remaining years, e.g. school_age 3 and grade 3 divide by 1,
                    ' so the whole input falls in the one remaining year.
                    first_val = Math.Ceiling(input_val / (edu_mst_item(0).school_age - eme_chi_edu_tbl3_6_item(0).sch_status_grade + 1))
                    next_val = first_val
                Else
                    ' Proportional split by the master's first-year and later-year costs;
                    ' Math.Ceiling rounds each share up, so the two shares can add to slightly
                    ' more than the input.
                    all_val = (edu_mst_item(0).first_year_money + (edu_mst_item(0).next_year_money * (edu_mst_item(0).school_age - 1)))
                    first_val = Math.Ceiling(input_val * edu_mst_item(0).first_year_money / all_val)
                    next_val = Math.Ceiling(input_val * edu_mst_item(0).next_year_money / all_val)
                End If
            Else
                If eme_chi_edu_tbl3_6_item(0).sch_status_mno = "大学" Or eme_chi_edu_tbl3_6_item(0).sch_status_mno = "高校" Then
                    first_val = 0
                    next_val = first_val
                Else
                    all_val = (edu_mst_item(0).first_year_money + (edu_mst_item(0).next_year_money * (edu_mst_item(0).school_age - 1)))
                    first_val = Math.Ceiling(input_val * edu_mst_item(0).first_year_money / all_val)
                    next_val = Math.Ceiling(input_val * edu_mst_item(0).next_year_money / all_val)
                End If

            End If

            Dim sec_next_year_cnt As Double = 0
            Dim sec_four_money As Double
            Dim sec_fi_money As Double
            Dim sec_firs_money As Double
            Dim four_money As Double
            Dim thri_money As Double
            Dim firs_money As Double

            ' For grades 1 to 3 the exponents count from the current year; any other grade leaves
            ' all six amounts at 0 unless the pre-middle-school block below sets them.
            If eme_chi_edu_tbl3_6_item(0).sch_status_grade = 3 Then
                sec_firs_money = 0
                sec_four_money = 0
                sec_fi_money = 0
                four_money = 0
                sec_next_year_cnt = sec_next_year_cnt
                thri_money = next_val
                firs_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
            End If

            If eme_chi_edu_tbl3_6_item(0).sch_status_grade = 2 Then
                sec_firs_money = 0
                sec_four_money = 0
                sec_next_year_cnt = sec_next_year_cnt
                sec_fi_money = next_val
                four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                thri_money = next_val
                firs_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
            End If

            If eme_chi_edu_tbl3_6_item(0).sch_status_grade = 1 Then
                sec_next_year_cnt = sec_next_year_cnt
                sec_firs_money = first_val
                sec_four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * first_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                sec_fi_money = next_val
                four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                thri_money = next_val
                firs_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
            End If

            ' As in the tab-5 handler, this overwrites the grade-based amounts when the status is
            ' empty, "幼稚園" or "小学校".
            If eme_chi_edu_tbl3_6_item(0).sch_status_mno = "" Or eme_chi_edu_tbl3_6_item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_6_item(0).sch_status_mno = "小学校" Then
                Dim birth_month As Double
                Dim sec_next_year_cnt2 As Integer
                Dim price_reductions As Double
                If fam_stru_tbl_item(0).Isfam_birthdayNull = False Then
                    Dim fam_stru_tbl_item_split = Split(fam_stru_tbl_item(0).fam_birthday, "/")
                    ' Base year minus birth year; with a null birthday this step is skipped and
                    ' the value starts at 0.
                    birth_month = fam_pat_tbl_item_split(0) - fam_stru_tbl_item_split(0)
                    If (fam_stru_tbl_item_split(1) = 4 And fam_stru_tbl_item_split(2) = 1) Or (fam_stru_tbl_item_split(1) < 4) Then
                        birth_month = birth_month + 1
                    End If
                End If

                ' Same April 1 boundary as for the birthday, applied to the base date in the
                ' opposite direction.
                If (fam_pat_tbl_item_split(1) = 4 And fam_pat_tbl_item_split(2) = 1) Or (fam_pat_tbl_item_split(1) < 4) Then
                    birth_month = birth_month - 1
                End If

                ' Offset to the first middle-school year; the three years then use this offset,
                ' offset + 1 and offset + 2 as exponents.
                sec_next_year_cnt2 = 13 - birth_month

                sec_next_year_cnt = sec_next_year_cnt2
                sec_firs_money = first_val
                sec_four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * first_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                sec_fi_money = next_val
                four_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
                sec_next_year_cnt = sec_next_year_cnt + 1
                thri_money = next_val
                firs_money = (1 + (inc_edu_per / 100)) ^ sec_next_year_cnt * next_val
            End If
            ' Writes the six amounts to this tab's row before it is re-read for totals.
            Eme_chi_edu_tblTableAdapter.mid_val_up(sec_firs_money, sec_fi_money, thri_money, sec_four_money, four_money, firs_money, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_6_item(0).emergency_pat_no, eme_chi_edu_tbl3_6_item(0).child_edu_no)

            Dim eme_chi_edu_tbl As moneyDataSet.eme_chi_edu_tblDataTable
            ' Same totals query as tab 5, with 6 in place of 5.
            eme_chi_edu_tbl = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6, 3)
            Dim cnt As Integer
            Dim money3 As Double
            Dim uspmon3 As Double

            If eme_chi_edu_tbl.Rows.Count > 0 Then
                For cnt = 0 To eme_chi_edu_tbl.Rows.Count - 1
                    money3 = eme_chi_edu_tbl(cnt).kind_school_val + eme_chi_edu_tbl(cnt).ele_school_val + eme_chi_edu_tbl(cnt).mid_school_val + eme_chi_edu_tbl(cnt).high_school_val + eme_chi_edu_tbl(cnt).univ_school_val
                    ' Sum of the grown amounts for every school stage, rounded to whole units away
                    ' from zero.
                    uspmon3 = Math.Round(eme_chi_edu_tbl(cnt).kind1_upval + eme_chi_edu_tbl(cnt).kind2_upval + eme_chi_edu_tbl(cnt).kind3_upval + eme_chi_edu_tbl(cnt).kind4_upval + eme_chi_edu_tbl(cnt).kind5_upval + eme_chi_edu_tbl(cnt).kind6_upval + eme_chi_edu_tbl(cnt).ele1_upval + eme_chi_edu_tbl(cnt).ele2_upval + eme_chi_edu_tbl(cnt).ele3_upval + eme_chi_edu_tbl(cnt).ele4_upval + eme_chi_edu_tbl(cnt).ele5_upval + eme_chi_edu_tbl(cnt).ele6_upval + eme_chi_edu_tbl(cnt).mid1_upval + eme_chi_edu_tbl(cnt).mid2_upval + eme_chi_edu_tbl(cnt).mid3_upval + eme_chi_edu_tbl(cnt).high1_upval + eme_chi_edu_tbl(cnt).high2_upval + eme_chi_edu_tbl(cnt).high3_upval + eme_chi_edu_tbl(cnt).uni1_upval + eme_chi_edu_tbl(cnt).uni2_upval + eme_chi_edu_tbl(cnt).uni3_upval + eme_chi_edu_tbl(cnt).uni4_upval + eme_chi_edu_tbl(cnt).uni5_upval + eme_chi_edu_tbl(cnt).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' Shows the last row's totals on this tab's labels.
            maininc_chi_edu_all_val_label6.Text = money3
            maininc_chi_edu_all_upval_label6.Text = uspmon3

            ' Stores both totals on the row identified by this tab's emergency_pat_no and
            ' child_edu_no.
            Eme_chi_edu_tblTableAdapter.all_val_up(money3, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_6_item(0).emergency_pat_no, eme_chi_edu_tbl3_6_item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(uspmon3, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_6_item(0).emergency_pat_no, eme_chi_edu_tbl3_6_item(0).child_edu_no)
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Runs only when an edu_mst row matched, after both totals are stored.
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
