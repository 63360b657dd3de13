' Recomputes one child's university cost plan after the college amount text box is validated. The
' handler saves pending edits, then reloads the child's education row, the base date, the
' education increase rate and the child's family-structure row. It looks up a university cost
' master row and uses it to split the entered total into a first-year amount and a later-year
' amount. Those amounts fill up to six per-year slots, each also grown by the increase rate
' compounded from the year it falls due, and are written back. It then re-sums the stored per-year
' values, shows and saves the totals, and calls cals.subinc_chi_edu_all_cal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Validated event drives the handler below, and its text is read as the total university
    ''' cost to distribute.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_college_school_val5 As System.Windows.Forms.TextBox

    Private Sub subinc_chi_edu_college_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_school_val5.Validated
        ' EndEdit pushes the pending text into the bound row and UpdateAll writes it to the
        ' database; this must come before the GetData calls below, which read from the database
        ' rather than from the in-memory dataset.
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' TryParse leaves college_total at 0 when the text is empty or not a number, so the total
        ' distributed below is 0.
        Double.TryParse(subinc_chi_edu_college_school_val5.Text, college_total)


        Dim edu_mst As MONEY_BALANCE_PLANNING.moneyDataSet.edu_mstDataTable, edu_fname As String()
        Dim fam_pat As MONEY_BALANCE_PLANNING.moneyDataSet.fam_pat_tblDataTable, increase_pat As MONEY_BALANCE_PLANNING.moneyDataSet.increase_budget_pay_tblDataTable, str_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.fam_stru_tblDataTable, chiedu_tbl As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tbl4_5DataTable
        ' Only the first row of each lookup is used, and the family and pattern number controls
        ' select the plan throughout.
        chiedu_tbl = Me.Eme_chi_edu_tbl4_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        fam_pat = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' The base date is split on slashes into year, month and day parts, which set the
        ' school-year count further down.
        edu_fname = Split(fam_pat(0).base_date, "/")
        increase_pat = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim pat_rate As Decimal
        ' A yearly percentage, so a value of 2 gives a growth factor of 1.02 per year in the F
        ' values.
        pat_rate = increase_pat(0).education_up_per
        str_tbl = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, chiedu_tbl(0).child_edu_fs_no)

        Dim cnct As String
        Dim price_f, price_s As Double

        ' The master key is "大学" followed by the college type, with the study field appended only
        ' for 私立 when that field is non-empty; the first and last branches build the same key.
        If chiedu_tbl(0).collenge_mno = "国立" Then
            cnct = "大学" & chiedu_tbl(0).collenge_mno
        ElseIf chiedu_tbl(0).collenge_mno = "私立" And chiedu_tbl(0).study_mno <> "" Then
            cnct = "大学" & chiedu_tbl(0).collenge_mno & chiedu_tbl(0).study_mno
        Else
            cnct = "大学" & chiedu_tbl(0).collenge_mno
        End If
        edu_mst = Me.Edu_mstTableAdapter.GetData(cnct)
        Dim chi_edu_ASUM As Double
        ' With no matching master row nothing below runs, so the stored per-year values and totals
        ' keep their old values even though the text box value was already saved.
        If edu_mst.Rows.Count > 0 Then
            ' A 社会人 college type sets both amounts to 0, so every slot filled below is 0.
            If chiedu_tbl(0).collenge_mno = "社会人" Then
                price_f = 0
                price_s = 0
            Else
                If chiedu_tbl(0).sch_status_mno = "大学" Then


                    ' A child past the first university year gets the total spread evenly over the
                    ' remaining years, with no separate first-year amount.
                    If chiedu_tbl(0).sch_status_grade <> 1 Then

                        If edu_mst(0).school_age >= chiedu_tbl(0).sch_status_grade Then
                            ' Remaining years are school_age minus grade plus one, e.g. school_age
                            ' 4 and grade 2 give 3 years, so 3,000,000 becomes 1,000,000 per year;
                            ' a grade above school_age leaves both amounts at 0.
                            price_f = Math.Ceiling(college_total / (edu_mst(0).school_age - chiedu_tbl(0).sch_status_grade + 1))
                            price_s = price_f
                        End If
                    Else
                        ' In the first year the total is split in proportion to the master's
                        ' first-year and later-year costs; the 仕送り area adds send_money to every
                        ' year.
                        If chiedu_tbl(0).area_mno = "仕送り" Then
                            ' E.g. first_year_money 1,000,000, next_year_money 800,000, send_money
                            ' 200,000 and school_age 4 give 1,200,000 + 1,000,000 × 3 = 4,200,000,
                            ' so a total of 4,200,000 yields price_f 1,200,000 and price_s
                            ' 1,000,000; Ceiling rounds each share up.
                            chi_edu_ASUM = (edu_mst(0).first_year_money + edu_mst(0).send_money) + ((edu_mst(0).next_year_money + edu_mst(0).send_money) * (edu_mst(0).school_age - 1))
                            price_f = Math.Ceiling(college_total * (edu_mst(0).first_year_money + edu_mst(0).send_money) / chi_edu_ASUM)
                            price_s = Math.Ceiling(college_total * (edu_mst(0).next_year_money + edu_mst(0).send_money) / chi_edu_ASUM)
                        Else
                            ' Without send_money the same master gives 1,000,000 + 800,000 × 3 =
                            ' 3,400,000, so a total of 1,700,000 yields price_f 500,000 and
                            ' price_s 400,000.
                            chi_edu_ASUM = edu_mst(0).first_year_money + (edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))
                            price_f = Math.Ceiling(college_total * edu_mst(0).first_year_money / chi_edu_ASUM)
                            price_s = Math.Ceiling(college_total * edu_mst(0).next_year_money / chi_edu_ASUM)
                        End If

                    End If
                Else
                    ' A child not yet in university gets the same proportional split as a
                    ' first-year student.
                    If chiedu_tbl(0).area_mno = "仕送り" Then
                        chi_edu_ASUM = (edu_mst(0).first_year_money + edu_mst(0).send_money) + ((edu_mst(0).next_year_money + edu_mst(0).send_money) * (edu_mst(0).school_age - 1))
                        price_f = Math.Ceiling(college_total * (edu_mst(0).first_year_money + edu_mst(0).send_money) / chi_edu_ASUM)
                        price_s = Math.Ceiling(college_total * (edu_mst(0).next_year_money + edu_mst(0).send_money) / chi_edu_ASUM)
                    Else
                        chi_edu_ASUM = edu_mst(0).first_year_money + (edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))
                        price_f = Math.Ceiling(college_total * edu_mst(0).first_year_money / chi_edu_ASUM)
                        price_s = Math.Ceiling(college_total * edu_mst(0).next_year_money / chi_edu_ASUM)
                    End If
                End If
            End If
            ' G1 to G6 hold each university year's nominal amount and F1 to F6 that amount grown
            ' by the rate; uniF6 is the exponent, 0 for the current grade and one higher for each
            ' later year.
            Dim G1, G2, G3, G4, G5, G6, F1, F2, F3, F4, F5, F6, uniF6 As Double
            uniF6 = 0
            ' Each grade block zeroes the completed years and fills the current and later ones;
            ' years 3 and 4 need school_age of at least 3 and 4, and years 5 and 6 need at least
            ' 6.
            If chiedu_tbl(0).sch_status_grade = 6 Then
                G1 = 0
                F1 = 0
                G2 = 0
                F2 = 0
                If edu_mst(0).school_age >= 3 Then
                    G3 = 0
                    F3 = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    G4 = 0
                    F4 = 0
                End If
                If edu_mst(0).school_age >= 6 Then
                    G5 = 0
                    F5 = 0
                    uniF6 = uniF6
                    G6 = price_s
                    F6 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
            End If
            ' E.g. grade 5 with price_s 1,000,000 at 2 percent gives F5 of 1,000,000 and F6 of
            ' 1,020,000.
            If chiedu_tbl(0).sch_status_grade = 5 Then
                G1 = 0
                F1 = 0
                G2 = 0
                F2 = 0
                If edu_mst(0).school_age >= 3 Then
                    G3 = 0
                    F3 = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    G4 = 0
                    F4 = 0
                End If
                If edu_mst(0).school_age >= 6 Then
                    uniF6 = uniF6
                    G5 = price_s
                    F5 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                    uniF6 = uniF6 + 1
                    G6 = price_s
                    F6 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
            End If
            If chiedu_tbl(0).sch_status_grade = 4 Then
                G1 = 0
                F1 = 0
                G2 = 0
                F2 = 0
                If edu_mst(0).school_age >= 3 Then
                    G3 = 0
                    F3 = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    uniF6 = uniF6
                    G4 = price_s
                    F4 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
                If edu_mst(0).school_age >= 6 Then
                    uniF6 = uniF6 + 1
                    G5 = price_s
                    F5 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                    uniF6 = uniF6 + 1
                    G6 = price_s
                    F6 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
            End If

            If chiedu_tbl(0).sch_status_grade = 3 Then
                G1 = 0
                F1 = 0
                G2 = 0
                F2 = 0
                If edu_mst(0).school_age >= 3 Then
                    uniF6 = uniF6
                    G3 = price_s
                    F3 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If

                If edu_mst(0).school_age >= 4 Then
                    uniF6 = uniF6 + 1
                    G4 = price_s
                    F4 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
                If edu_mst(0).school_age >= 6 Then
                    uniF6 = uniF6 + 1
                    G5 = price_s
                    F5 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                    uniF6 = uniF6 + 1
                    G6 = price_s
                    F6 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
            End If
            If chiedu_tbl(0).sch_status_grade = 2 Then
                G1 = 0
                F1 = 0
                uniF6 = uniF6
                G2 = price_s
                F2 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                If edu_mst(0).school_age >= 3 Then
                    uniF6 = uniF6 + 1
                    G3 = price_s
                    F3 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If

                If edu_mst(0).school_age >= 4 Then
                    uniF6 = uniF6 + 1
                    G4 = price_s
                    F4 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
                If edu_mst(0).school_age >= 6 Then
                    uniF6 = uniF6 + 1
                    G5 = price_s
                    F5 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                    uniF6 = uniF6 + 1
                    G6 = price_s
                    F6 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
            End If

            ' Grade 1 is the only grade block that uses price_f, for year 1.
            If chiedu_tbl(0).sch_status_grade = 1 Then
                uniF6 = uniF6
                G1 = price_f
                F1 = ((1 + (pat_rate / 100)) ^ uniF6) * price_f
                uniF6 = uniF6 + 1
                G2 = price_s
                F2 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                If edu_mst(0).school_age >= 3 Then
                    uniF6 = uniF6 + 1
                    G3 = price_s
                    F3 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s

                End If

                If edu_mst(0).school_age >= 4 Then
                    uniF6 = uniF6 + 1
                    G4 = price_s
                    F4 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
                If edu_mst(0).school_age >= 6 Then
                    uniF6 = uniF6 + 1
                    G5 = price_s
                    F5 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                    uniF6 = uniF6 + 1
                    G6 = price_s
                    F6 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
            End If
            ' For a child with an empty or pre-university status, the slots are recomputed with
            ' the exponent starting at the number of years until university entry instead of 0.
            If chiedu_tbl(0).sch_status_mno = "" Or chiedu_tbl(0).sch_status_mno = "幼稚園" Or chiedu_tbl(0).sch_status_mno = "小学校" Or chiedu_tbl(0).sch_status_mno = "中学校" Or chiedu_tbl(0).sch_status_mno = "高校" Then
                Dim firstPeriodYear As Double, monthly__fam_next As String
                ' With a null birthday, firstPeriodYear stays 0 before the base-date adjustment,
                ' so the exponent starts at 19 or 20.
                If Not str_tbl(0).Isfam_birthdayNull Then
                    Dim fams As String()
                    monthly__fam_next = str_tbl(0).fam_birthday
                    fams = Split(monthly__fam_next, "/")
                    ' The string year parts are converted to numbers by the subtraction; a
                    ' birthday on or before April 1 counts one extra year.
                    firstPeriodYear = edu_fname(0) - fams(0)
                    ' And binds tighter than Or, so this reads as exactly April 1, or any month
                    ' before April.
                    If fams(1) = 4 And fams(2) = 1 Or fams(1) < 4 Then
                        firstPeriodYear = firstPeriodYear + 1
                    End If
                End If
                ' A base date on or before April 1 counts one year fewer, so both dates are
                ' counted with the same April 1 cutoff.
                If edu_fname(1) = 4 And edu_fname(2) = 1 Or edu_fname(1) < 4 Then
                    firstPeriodYear = firstPeriodYear - 1
                End If
                Dim next_sch As Integer
                ' E.g. a base year 14 after the birth year, with both month/day parts after April
                ' 1, gives firstPeriodYear 14 and next_sch 5, so F1 is price_f times (1 +
                ' rate/100) to the fifth power.
                next_sch = 19 - firstPeriodYear
                uniF6 = next_sch
                G1 = price_f
                F1 = ((1 + (pat_rate / 100)) ^ uniF6) * price_f
                uniF6 = uniF6 + 1
                G2 = price_s
                F2 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                If edu_mst(0).school_age >= 3 Then
                    uniF6 = uniF6 + 1
                    G3 = price_s
                    F3 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s

                End If

                If edu_mst(0).school_age >= 4 Then
                    uniF6 = uniF6 + 1
                    G4 = price_s
                    F4 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
                If edu_mst(0).school_age >= 6 Then
                    uniF6 = uniF6 + 1
                    G5 = price_s
                    F5 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                    uniF6 = uniF6 + 1
                    G6 = price_s
                    F6 = ((1 + (pat_rate / 100)) ^ uniF6) * price_s
                End If
            End If

            'update college val
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(G1, G2, G3, G4, G5, G6, F1, F2, F3, F4, F5, F6, plan_sel_family_no.Text, sel_fami_pat_no.Text, chiedu_tbl(0).emergency_pat_no, chiedu_tbl(0).child_edu_no)
            ' The reload runs after uni_val_up has written this child's G and F values, so the
            ' sums below include them; 5 and 4 are fixed query arguments.
            Dim chiedu_fam As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tblDataTable
            chiedu_fam = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 4)
            Dim chi_edu_all_upall, chi_edu_all_val As Double
            ' With no rows both totals stay 0 and are still shown and saved.
            If chiedu_fam.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so with several rows the values shown and
                ' saved come from the last row.
                For i As Integer = 0 To chiedu_fam.Rows.Count - 1
                    ' The nominal total adds the row's five stage totals, while the grown total
                    ' adds every per-year grown value from kindergarten through university.
                    chi_edu_all_val = chiedu_fam(i).kind_school_val + chiedu_fam(i).ele_school_val + chiedu_fam(i).mid_school_val + chiedu_fam(i).high_school_val + chiedu_fam(i).univ_school_val
                    ' Rounding is to a whole number with midpoints away from zero, so 1,234,567.5
                    ' becomes 1,234,568.
                    chi_edu_all_upall = Math.Round(chiedu_fam(i).kind1_upval + chiedu_fam(i).kind2_upval + chiedu_fam(i).kind3_upval + chiedu_fam(i).kind4_upval + chiedu_fam(i).kind5_upval + chiedu_fam(i).kind6_upval _
                                                    + chiedu_fam(i).ele1_upval + chiedu_fam(i).ele2_upval + chiedu_fam(i).ele3_upval + chiedu_fam(i).ele4_upval + chiedu_fam(i).ele5_upval + chiedu_fam(i).ele6_upval _
                                                    + chiedu_fam(i).mid1_upval + chiedu_fam(i).mid2_upval + chiedu_fam(i).mid3_upval _
                                                    + chiedu_fam(i).high1_upval + chiedu_fam(i).high2_upval + chiedu_fam(i).high3_upval _
                                                 + chiedu_fam(i).uni1_upval + chiedu_fam(i).uni2_upval + chiedu_fam(i).uni3_upval + chiedu_fam(i).uni4_upval + chiedu_fam(i).uni5_upval + chiedu_fam(i).uni6_upval _
                                                                                , 0, MidpointRounding.AwayFromZero)
                Next
            End If
            Me.subinc_chi_edu_all_val_label5.Text = chi_edu_all_val
            Me.subinc_chi_edu_all_upval_label5.Text = chi_edu_all_upall
            ' Both totals are stored on the same row that received the per-year values, keyed by
            ' the emergency pattern and child education numbers.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(chi_edu_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, chiedu_tbl(0).emergency_pat_no, chiedu_tbl(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(chi_edu_all_upall, plan_sel_family_no.Text, sel_fami_pat_no.Text, chiedu_tbl(0).emergency_pat_no, chiedu_tbl(0).child_edu_no)
            ' cals receives this form's two selector controls before subinc_chi_edu_all_cal is
            ' called with the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If


    End Sub
End Class
