' Recomputes a child's university costs whenever the university amount box passes validation.
' Pending edits are saved first, and the entered total is split into a first-year amount and a
' later-year amount. Those amounts are spread over up to six university years, each raised by a
' yearly increase rate compounded from the year it falls due. The per-year figures are written to
' the child education table, totals are reread into two labels and saved, and the calculation
' object then refreshes the form's overall figures.
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maineme_chi_edu_college_school_val7 As System.Windows.Forms.TextBox

    Private Sub maineme_chi_edu_college_school_val7_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_school_val7.Validated
        Dim a As Double
        Dim b As Double
        Dim as_t As Double

        Dim s1 As Double
        ' The twelve letters form six year slots as base/increased pairs: s/i first, r/j second,
        ' q/k third, p/l fourth, o/m fifth, n/u sixth; uni_val_up receives the six bases, then the
        ' six increased values, and any slot not set stays 0.
        Dim i As Double
        Dim j As Double
        Dim k As Double
        Dim l As Double
        Dim m As Double
        Dim n As Double
        Dim o As Double
        Dim p As Double
        Dim q As Double
        Dim r As Double
        Dim s As Double
        Dim t As Double
        Dim u As Double

        ' Number of years from the base date until university entry, used as the starting exponent
        ' for a child not yet in university.
        Dim number1123 As Integer

        ' Yearly education increase as a percent; 2 gives a factor of 1.02 per year.
        Dim up_k As Decimal
        Dim up_age As Double
        Dim up_val As Double

        ' Committing the bound row and saving the whole dataset before any GetData call lets the
        ' queries below read the values just typed.
        Eme_chi_edu_tbl1_7BindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' Text that does not parse leaves college_val at 0, so every derived amount becomes 0.
        Double.TryParse(maineme_chi_edu_college_school_val7.Text, college_val)
        ' Each lookup is indexed with (0), so an empty result throws instead of skipping the
        ' calculation.
        Dim Eme As moneyDataSet.eme_chi_edu_tbl1_7DataTable = Eme_chi_edu_tbl1_7TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim fa_pat As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        ' The base date is split on "/" into year, month and day strings, which later comparisons
        ' convert to numbers implicitly.
        Dim ar() As String = Split(fa_pat(0).base_date, "/")
        Dim up As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        up_k = up(0).education_up_per
        Dim fam_stru As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme(0).child_edu_fs_no)

        Dim collen_mno As String
        Dim edu As moneyDataSet.edu_mstDataTable
        ' Builds the master key: a private university with a study field gives "大学私立" plus that
        ' field; every other case is "大学" plus the university kind alone.
        If Eme(0).collenge_mno = "国立" Then
            collen_mno = "大学" & Eme(0).collenge_mno
        ElseIf Eme(0).collenge_mno = "私立" And Eme(0).study_mno <> "" Then
            collen_mno = "大学" & Eme(0).collenge_mno & Eme(0).study_mno
        Else
            collen_mno = "大学" & Eme(0).collenge_mno
        End If
        edu = Edu_mstTableAdapter.GetData(collen_mno)
        ' With no master row, nothing is recalculated or saved, and the labels keep their old
        ' values.
        If edu.Rows.Count > 0 Then

            If Eme(0).collenge_mno = "社会人" Then
                a = 0
                b = a
            Else

                If Eme(0).sch_status_mno = "大学" Then
                    ' Past the first university year, the total is split evenly over the remaining
                    ' years: 400 with school_age 4 and grade 3 gives 2 years, so a = b = 200; a
                    ' grade above school_age leaves both at 0.
                    If Eme(0).sch_status_grade <> 1 Then
                        If edu(0).school_age >= Eme(0).sch_status_grade Then
                            a = Math.Ceiling(college_val / (edu(0).school_age - Eme(0).sch_status_grade + 1))
                            b = a
                        End If
                    Else
                        ' With living-allowance support, send_money is added to every year, and
                        ' the total is weighted by each year's share of the full cost.
                        If Eme(0).area_mno = "仕送り" Then
                            as_t = edu(0).first_year_money + edu(0).send_money + (edu(0).next_year_money + edu(0).send_money) * (edu(0).school_age - 1)
                            a = Math.Ceiling(college_val * (edu(0).first_year_money + edu(0).send_money) / as_t)
                            b = Math.Ceiling(college_val * (edu(0).next_year_money + edu(0).send_money) / as_t)
                        Else
                            ' Worked split: total 400, school_age 4, first 130, next 90 gives as_t
                            ' 400, a 130, b 90; total 500 gives a = ceil(162.5) = 163 and b = 113,
                            ' so rounding up can exceed the total.
                            as_t = edu(0).first_year_money + edu(0).next_year_money * (edu(0).school_age - 1)
                            a = Math.Ceiling(college_val * edu(0).first_year_money / as_t)
                            b = Math.Ceiling(college_val * edu(0).next_year_money / as_t)
                        End If
                    End If
                Else
                    ' A child not in university gets the same weighted split as a first-year
                    ' student.
                    If Eme(0).area_mno = "仕送り" Then
                        as_t = edu(0).first_year_money + edu(0).send_money + (edu(0).next_year_money + edu(0).send_money) * (edu(0).school_age - 1)
                        a = Math.Ceiling(college_val * (edu(0).first_year_money + edu(0).send_money) / as_t)
                        b = Math.Ceiling(college_val * (edu(0).next_year_money + edu(0).send_money) / as_t)
                    Else
                        as_t = edu(0).first_year_money + edu(0).next_year_money * (edu(0).school_age - 1)
                        a = Math.Ceiling(college_val * edu(0).first_year_money / as_t)
                        b = Math.Ceiling(college_val * edu(0).next_year_money / as_t)
                    End If
                End If
            End If
            ' t is the exponent for the slot being filled, rising by one for each later university
            ' year.
            t = 0
            ' Each grade branch zeroes the years already past and fills the years from the current
            ' grade on, starting at t = 0.
            If Eme(0).sch_status_grade = 6 Then
                s = 0
                i = 0
                r = 0
                j = 0
                ' Slot gating by school_age: the third slot needs at least 3 years, the fourth at
                ' least 4, and the fifth and sixth at least 6, so a 5-year course fills no fifth
                ' slot.
                If edu(0).school_age >= 3 Then
                    q = 0
                    k = 0
                End If
                If edu(0).school_age >= 4 Then
                    p = 0
                    l = 0
                End If
                If edu(0).school_age >= 6 Then
                    o = 0
                    m = 0
                    t = t
                    n = b
                    u = (1 + up_k / 100) ^ t * b
                End If
            End If
            If Eme(0).sch_status_grade = 5 Then
                s = 0
                i = 0
                r = 0
                j = 0
                If edu(0).school_age >= 3 Then
                    q = 0
                    k = 0
                End If
                If edu(0).school_age >= 4 Then
                    p = 0
                    l = 0
                End If
                If edu(0).school_age >= 6 Then
                    t = t
                    o = b
                    m = (1 + up_k / 100) ^ t * b
                    t = t + 1
                    n = b
                    u = (1 + up_k / 100) ^ t * b
                End If
            End If
            ' Example with b = 90, up_k = 2 and school_age 6: p = l = 90, m = 91.8, u = 93.636.
            If Eme(0).sch_status_grade = 4 Then
                s = 0
                i = 0
                r = 0
                j = 0
                If edu(0).school_age >= 3 Then
                    q = 0
                    k = 0
                End If
                If edu(0).school_age >= 4 Then
                    t = t
                    p = b
                    l = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 6 Then
                    t = t + 1
                    o = b
                    m = (1 + up_k / 100) ^ t * b
                    t = t + 1
                    n = b
                    u = (1 + up_k / 100) ^ t * b
                End If
            End If
            If Eme(0).sch_status_grade = 3 Then
                s = 0
                i = 0
                r = 0
                j = 0
                If edu(0).school_age >= 3 Then
                    t = t
                    q = b
                    k = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 4 Then
                    t = t + 1
                    p = b
                    l = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 6 Then
                    t = t + 1
                    o = b
                    m = (1 + up_k / 100) ^ t * b
                    t = t + 1
                    n = b
                    u = (1 + up_k / 100) ^ t * b
                End If
            End If
            If Eme(0).sch_status_grade = 2 Then
                s = 0
                i = 0
                t = t
                r = b
                j = (1 + up_k / 100) ^ t * b
                If edu(0).school_age >= 3 Then
                    t = t + 1
                    q = b
                    k = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 4 Then
                    t = t + 1
                    p = b
                    l = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 6 Then
                    t = t + 1
                    o = b
                    m = (1 + up_k / 100) ^ t * b
                    t = t + 1
                    n = b
                    u = (1 + up_k / 100) ^ t * b
                End If
            End If

            ' Only a first-year student uses a for the first slot; every later slot uses b.
            If Eme(0).sch_status_grade = 1 Then
                t = t
                s = a
                i = (1 + up_k / 100) ^ t * a
                t = t + 1
                r = b
                j = (1 + up_k / 100) ^ t * b
                If edu(0).school_age >= 3 Then
                    t = t + 1
                    q = b
                    k = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 4 Then
                    t = t + 1
                    p = b
                    l = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 6 Then
                    t = t + 1
                    o = b
                    m = (1 + up_k / 100) ^ t * b
                    t = t + 1
                    n = b
                    u = (1 + up_k / 100) ^ t * b
                End If

            End If
            ' For a child still before university, these values replace anything the grade
            ' branches set, and t starts at the number of years until entry rather than 0.
            If Eme(0).sch_status_mno = "" Or Eme(0).sch_status_mno = "幼稚園" Or Eme(0).sch_status_mno = "小学校" Or Eme(0).sch_status_mno = "中学校" Or Eme(0).sch_status_mno = "高校" Then

                ' With no birthday, up_age stays 0, so t starts at 19, or 20 if the base date
                ' falls before the following adjustment.
                If Not fam_stru(0).Isfam_birthdayNull Then
                    Dim fam_bir As String = fam_stru(0).fam_birthday
                    Dim ar_b() As String = Split(fam_bir, "/")
                    up_age = ar(0) - ar_b(0)
                    ' And binds tighter than Or, so a birth on April 1 or in January to March
                    ' counts one year older, matching an April school-year cohort.
                    If ar_b(1) = 4 And ar_b(2) = 1 Or ar_b(1) < 4 Then
                        up_age += 1
                    End If

                End If

                ' A base date on or before April 1 belongs to the previous school year, so one
                ' year is taken off.
                If ar(1) = 4 And ar(2) = 1 Or ar(1) < 4 Then
                    up_age -= 1
                End If
                ' Example: year difference 10, born in June, base date in May gives up_age 10 and
                ' t = 9, so the first year is a × 1.02^9 when up_k is 2.
                number1123 = 19 - up_age

                t = number1123
                s = a
                i = (1 + up_k / 100) ^ t * a
                t = t + 1
                r = b
                j = (1 + up_k / 100) ^ t * b

                If edu(0).school_age >= 3 Then
                    t = t + 1
                    q = b
                    k = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 4 Then
                    t = t + 1
                    p = b
                    l = (1 + up_k / 100) ^ t * b
                End If
                If edu(0).school_age >= 6 Then
                    t = t + 1
                    o = b
                    m = (1 + up_k / 100) ^ t * b
                    t = t + 1
                    n = b
                    u = (1 + up_k / 100) ^ t * b
                End If
            End If
            ' Saves the six base and six increased amounts for this plan, emergency pattern and
            ' child entry.
            Eme_chi_edu_tblTableAdapter.uni_val_up(s, r, q, p, o, n, i, j, k, l, m, u, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme(0).emergency_pat_no, Eme(0).child_edu_no)

            ' Rereads the child education rows using the fixed arguments 7 and 1.
            Dim Eme_chi2 As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 7, 1)

            If Eme_chi2.Rows.Count > 0 Then

                ' s1 and up_val are reassigned on every pass, and with no rows both stay 0.
                For number = 0 To Eme_chi2.Rows.Count - 1

                    ' Base total across the five school stages of the row.
                    s1 = Eme_chi2(number).kind_school_val + Eme_chi2(number).ele_school_val + Eme_chi2(number).mid_school_val + Eme_chi2(number).high_school_val + Eme_chi2(number).univ_school_val
                    ' Sums all 24 increased per-year values and rounds halves up, so 1234.5
                    ' becomes 1235.
                    up_val = Math.Round(Eme_chi2(number).kind1_upval + Eme_chi2(number).kind2_upval + Eme_chi2(number).kind3_upval + Eme_chi2(number).kind4_upval + Eme_chi2(number).kind5_upval + Eme_chi2(number).kind6_upval + Eme_chi2(number).ele1_upval + Eme_chi2(number).ele2_upval + Eme_chi2(number).ele3_upval + Eme_chi2(number).ele4_upval + Eme_chi2(number).ele5_upval + Eme_chi2(number).ele6_upval + Eme_chi2(number).mid1_upval + Eme_chi2(number).mid2_upval + Eme_chi2(number).mid3_upval + Eme_chi2(number).high1_upval + Eme_chi2(number).high2_upval + Eme_chi2(number).high3_upval + Eme_chi2(number).uni1_upval + Eme_chi2(number).uni2_upval + Eme_chi2(number).uni3_upval + Eme_chi2(number).uni4_upval + Eme_chi2(number).uni5_upval + Eme_chi2(number).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If
            ' The Double totals are shown through implicit conversion to text.
            maineme_chi_edu_all_val_label7.Text = s1
            maineme_chi_edu_all_upval_label7.Text = up_val

            ' Both totals are saved under the same four keys used by uni_val_up.
            Eme_chi_edu_tblTableAdapter.all_val_up(s1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme(0).emergency_pat_no, Eme(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(up_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme(0).emergency_pat_no, Eme(0).child_edu_no)

            ' The shared calculation object gets the two selector controls before it recomputes
            ' the form-wide totals from this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
