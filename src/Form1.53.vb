' Recomputes a child's university cost schedule each time the university amount text box passes
' validation, and gives seven buttons that each open the same reference PDF. The validation
' handler first saves pending edits. It then reads the selected family and pattern's education,
' base-date, increase-rate and family-member rows, picks a cost master row by school type, and
' splits the entered total into a first-year amount and a later-year amount. Those amounts fill
' six year slots. Each slot is paired with a value grown by the education increase rate, and all
' twelve are written back. The table is then reloaded to total the row, and the totals are passed
' on to cals for a further calculation with this form.
Imports System
Imports System.Diagnostics
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Imports System.Data.SqlServerCe


Imports Microsoft.VisualBasic.CallType

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "子供の教育費　長女（内容）"

    ''' <summary>
    ''' Runs each time the university amount box is validated, so every edit rewrites the stored
    ''' slots and totals. Each query result below is read through Item(0), so it must hold at least
    ''' one row. An empty table throws at that point, after the save on the next lines has already
    ''' happened.
    ''' </summary>
    Private Sub subeme_chi_edu_college_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_school_val1.Validated

        Dim aver_first As Double
        Dim aver_next As Double

        Dim aver1 As Double
        Dim aver2 As Double
        Dim aver3 As Double
        Dim aver4 As Double

        Dim aver5 As Double
        Dim aver6 As Double

        Dim aver8 As Double
        Dim aver9 As Double
        Dim aver10 As Double

        Dim aver11 As Double
        Dim aver12 As Double
        Dim aver13 As Double

        Dim all_val As Double
        Dim all_upval As Double

        Dim paravase As Double
        ' Ending the edit and saving all tables first means the education row reloaded just below
        ' includes what was just typed in the bound controls.
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' TryParse leaves college_val at 0 when the text is empty or not a number, so a blank box
        ' spreads a total of zero across the years.
        Double.TryParse(subeme_chi_edu_college_school_val1.Text, college_val)
        Dim eme_chi_edu_DataTable As moneyDataSet.eme_chi_edu_tbl2_1DataTable
        eme_chi_edu_DataTable = Me.Eme_chi_edu_tbl2_1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim base_date_text() As String
        ' The base date is split on slashes into year, month and day parts. These are later used
        ' in arithmetic and compared with numbers through implicit string conversion, so a part
        ' that is not numeric throws there.
        base_date_text = Split(fam_pat_tbl.Item(0).base_date, "/")


        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' This percentage drives every grown value below, as the factor (1 + rate / 100) raised to
        ' a count of years.
        Dim kyouiku_hi_up As Decimal = increase_budget_pay_tblDataTable.Item(0).education_up_per

        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable
        ' The family member row is chosen by the child number stored on the loaded education row;
        ' its birthday is used only in the pre-university branch further down.
        fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_DataTable.Item(0).child_edu_fs_no)
        Dim birthdate_year As Double
        Dim ball As Integer
        Dim kyouiku_name1 As String


        ' The master lookup key is the university prefix joined with the school type. Only a
        ' private school with a non-empty study field appends that field, and the other two
        ' branches build the same key.
        If eme_chi_edu_DataTable.Item(0).collenge_mno = "国立" Then
            kyouiku_name1 = "大学" + eme_chi_edu_DataTable.Item(0).collenge_mno
        ElseIf eme_chi_edu_DataTable.Item(0).collenge_mno = "私立" And eme_chi_edu_DataTable.Item(0).study_mno <> "" Then
            kyouiku_name1 = "大学" + eme_chi_edu_DataTable.Item(0).collenge_mno + eme_chi_edu_DataTable.Item(0).study_mno
        Else
            kyouiku_name1 = "大学" + eme_chi_edu_DataTable.Item(0).collenge_mno
        End If

        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable
        edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(kyouiku_name1)

        ' With no matching master row, nothing is recalculated or written, and the stored slots,
        ' totals and labels keep their previous values.
        If edu_mstDataTable.Rows.Count > 0 Then

            Dim all As Double

            ' For this school type both per-year amounts are 0, so every slot and grown value
            ' written below is 0. A master row must still exist for the key built above, or the
            ' block is skipped.
            If eme_chi_edu_DataTable.Item(0).collenge_mno = "社会人" Then

                aver_first = 0
                aver_next = aver_first

            Else
                If eme_chi_edu_DataTable.Item(0).sch_status_mno = "大学" Then
                    ' A student already past the first university year gets the total split evenly
                    ' over the remaining years, rounded up. A total of 2,000,000 in a four-year
                    ' course at grade 3 gives 2 remaining years of 1,000,000 each. If the grade
                    ' exceeds the course length, both amounts stay 0.
                    If eme_chi_edu_DataTable.Item(0).sch_status_grade <> 1 Then
                        If edu_mstDataTable.Item(0).school_age >= eme_chi_edu_DataTable.Item(0).sch_status_grade Then
                            aver_first = Math.Ceiling(college_val / (edu_mstDataTable.Item(0).school_age - eme_chi_edu_DataTable.Item(0).sch_status_grade + 1))
                            aver_next = aver_first

                        End If

                    Else
                        ' In the first university year, the total is split in proportion to the
                        ' master first-year and later-year costs. When the area type matches, the
                        ' allowance amount is added to each year, both in the shares and in the
                        ' divisor.
                        If eme_chi_edu_DataTable.Item(0).area_mno = "仕送り" Then
                            all = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).send_money + (edu_mstDataTable.Item(0).next_year_money + edu_mstDataTable.Item(0).send_money) * (edu_mstDataTable.Item(0).school_age - 1)

                            aver_first = Math.Ceiling(college_val * (edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).send_money) / all)
                            aver_next = Math.Ceiling(college_val * (edu_mstDataTable.Item(0).next_year_money + edu_mstDataTable.Item(0).send_money) / all)


                        Else
                            ' Example without allowance: a first-year cost of 1,000,000, later
                            ' years of 800,000 and a four-year course give all = 1,000,000 +
                            ' 800,000 × 3 = 3,400,000. A total of 1,700,000 then yields 500,000
                            ' for the first year and 400,000 for each later year. Ceiling keeps
                            ' the rounded years summing to at least the total.
                            all = edu_mstDataTable.Item(0).first_year_money + (edu_mstDataTable.Item(0).next_year_money) * (edu_mstDataTable.Item(0).school_age - 1)

                            aver_first = Math.Ceiling(college_val * edu_mstDataTable.Item(0).first_year_money / all)
                            aver_next = Math.Ceiling(college_val * edu_mstDataTable.Item(0).next_year_money / all)

                        End If
                    End If
                Else
                    ' Outside university, the same two proportional formulas are applied with the
                    ' same allowance rule, independent of the grade.
                    If eme_chi_edu_DataTable.Item(0).area_mno = "仕送り" Then
                        all = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).send_money + (edu_mstDataTable.Item(0).next_year_money + edu_mstDataTable.Item(0).send_money) * (edu_mstDataTable.Item(0).school_age - 1)

                        aver_first = Math.Ceiling(college_val * (edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).send_money) / all)
                        aver_next = Math.Ceiling(college_val * (edu_mstDataTable.Item(0).next_year_money + edu_mstDataTable.Item(0).send_money) / all)


                    Else
                        all = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).next_year_money * (edu_mstDataTable.Item(0).school_age - 1)

                        aver_first = Math.Ceiling(college_val * edu_mstDataTable.Item(0).first_year_money / all)
                        aver_next = Math.Ceiling(college_val * edu_mstDataTable.Item(0).next_year_money / all)

                    End If

                End If
            End If
            ' paravase is the growth exponent for the slot being filled. It starts at 0 and rises
            ' by 1 for each later slot, so the current year's grown value equals its base value.
            paravase = 0
            ' Slots run from aver6/aver13 for the first university year down to aver1/aver8 for
            ' the sixth. Slots for years already passed are set to 0. The third-year slot needs a
            ' course of at least 3 years, the fourth at least 4, and the fifth and sixth exactly 6
            ' or more, so in a four-year course those last two keep their initial 0.
            If eme_chi_edu_DataTable.Item(0).sch_status_grade = 6 Then

                aver6 = 0
                aver13 = 0
                aver5 = 0
                aver12 = 0
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    aver4 = 0
                    aver11 = 0
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then

                    aver3 = 0
                    aver10 = 0

                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    aver2 = 0
                    aver9 = 0

                    paravase = paravase
                    aver1 = aver_next
                    aver8 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If
            End If
            ' Grade 5 in a six-year course with a 2% rate: aver2 gets aver_next times 1.02^0 = 1,
            ' and aver1 gets aver_next times 1.02 for the year after.
            If eme_chi_edu_DataTable.Item(0).sch_status_grade = 5 Then

                aver6 = 0
                aver13 = 0
                aver5 = 0
                aver12 = 0
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    aver4 = 0
                    aver11 = 0
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then

                    aver3 = 0
                    aver10 = 0

                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    paravase = paravase
                    aver2 = aver_next
                    aver9 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next
                    paravase = paravase + 1
                    aver1 = aver_next
                    aver8 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If

            End If
            ' Grade 4 in a four-year course fills only aver3/aver10 at exponent 0, because the
            ' fifth and sixth year slots need a course of at least 6 years.
            If eme_chi_edu_DataTable.Item(0).sch_status_grade = 4 Then
                aver6 = 0
                aver13 = 0
                aver5 = 0
                aver12 = 0
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    aver4 = 0
                    aver11 = 0
                End If

                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    paravase = paravase
                    aver3 = aver_next
                    aver10 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next
                End If

                If edu_mstDataTable.Item(0).school_age >= 6 Then

                    paravase = paravase + 1
                    aver2 = aver_next
                    aver9 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next


                    paravase = paravase + 1

                    aver1 = aver_next
                    aver8 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If

            End If
            If eme_chi_edu_DataTable.Item(0).sch_status_grade = 3 Then
                aver6 = 0
                aver13 = 0
                aver5 = 0
                aver12 = 0
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    paravase = paravase
                    aver4 = aver_next
                    aver11 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then

                    paravase = paravase + 1
                    aver3 = aver_next
                    aver10 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If

                If edu_mstDataTable.Item(0).school_age >= 6 Then

                    paravase = paravase + 1
                    aver2 = aver_next
                    aver9 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next


                    paravase = paravase + 1

                    aver1 = aver_next
                    aver8 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If

            End If
            ' From grade 2 on, aver6 and aver13 are cleared since the first year has passed, and
            ' the second-year slot takes exponent 0 with aver_next.
            If eme_chi_edu_DataTable.Item(0).sch_status_grade = 2 Then
                aver6 = 0
                aver13 = 0

                paravase = paravase

                aver5 = aver_next
                aver12 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    paravase = paravase + 1
                    aver4 = aver_next
                    aver11 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    paravase = paravase + 1
                    aver3 = aver_next
                    aver10 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If

                If edu_mstDataTable.Item(0).school_age >= 6 Then

                    paravase = paravase + 1
                    aver2 = aver_next
                    aver9 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next


                    paravase = paravase + 1

                    aver1 = aver_next
                    aver8 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If

            End If
            ' Grade 1 is the only grade block that puts aver_first in the current year. With a 3%
            ' rate and a four-year course, the grown values are aver_first, aver_next × 1.03,
            ' aver_next × 1.03^2 and aver_next × 1.03^3.
            If eme_chi_edu_DataTable.Item(0).sch_status_grade = 1 Then
                paravase = paravase
                aver6 = aver_first
                aver13 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_first

                paravase = paravase + 1

                aver5 = aver_next
                aver12 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                If edu_mstDataTable.Item(0).school_age >= 3 Then

                    paravase = paravase + 1
                    aver4 = aver_next
                    aver11 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    paravase = paravase + 1
                    aver3 = aver_next
                    aver10 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next
                End If

                If edu_mstDataTable.Item(0).school_age >= 6 Then

                    paravase = paravase + 1
                    aver2 = aver_next
                    aver9 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next


                    paravase = paravase + 1

                    aver1 = aver_next
                    aver8 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If

            End If
            ' For a child before university (empty status, or kindergarten through high school),
            ' this block runs after any grade block. It reassigns the same slots, starting the
            ' growth exponent at an age-based count instead of 0.
            If eme_chi_edu_DataTable.Item(0).sch_status_mno = "" Or eme_chi_edu_DataTable.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_DataTable.Item(0).sch_status_mno = "小学校" Or eme_chi_edu_DataTable.Item(0).sch_status_mno = "中学校" Or eme_chi_edu_DataTable.Item(0).sch_status_mno = "高校" Then
                If fam_stru_tblDataTable.Item(0).Isfam_birthdayNull = False Then

                    ' birthdate_year starts as the base year minus the birth year. A birthday in
                    ' months 1 to 3, or on month 4 day 1, adds 1. With a null birthday it stays 0.
                    birthdate_year = base_date_text(0) - Split(fam_stru_tblDataTable.Item(0).fam_birthday, "/")(0)
                    If (Split(fam_stru_tblDataTable.Item(0).fam_birthday, "/")(1) = 4 And Split(fam_stru_tblDataTable.Item(0).fam_birthday, "/")(2) = 1) Or Split(fam_stru_tblDataTable.Item(0).fam_birthday, "/")(1) < 4 Then
                        birthdate_year = birthdate_year + 1

                    End If

                End If
                ' A base date in months 1 to 3, or on month 4 day 1, subtracts 1. Example: years
                ' that differ by 10, a birthday in month 7 and a base date in month 5 leave
                ' birthdate_year at 10, so ball = 19 − 10 = 9.
                If (base_date_text(1) = 4 And base_date_text(2) = 1) Or base_date_text(1) < 4 Then
                    birthdate_year = birthdate_year - 1

                End If
                ' With a null birthday, birthdate_year is 0 or -1 here, which gives an exponent of
                ' 19 or 20. A birthdate_year above 19 makes the exponent negative and shrinks the
                ' grown values.
                ball = 19 - birthdate_year
                paravase = ball



                ' The fill order matches the grade 1 block, but every exponent is offset by ball;
                ' with ball 9 and a 2% rate, the first year is grown by 1.02^9 and the second by
                ' 1.02^10.
                aver6 = aver_first
                aver13 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_first

                paravase = paravase + 1

                aver5 = aver_next
                aver12 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                If edu_mstDataTable.Item(0).school_age >= 3 Then

                    paravase = paravase + 1
                    aver4 = aver_next
                    aver11 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    paravase = paravase + 1
                    aver3 = aver_next
                    aver10 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next
                End If

                If edu_mstDataTable.Item(0).school_age >= 6 Then

                    paravase = paravase + 1
                    aver2 = aver_next
                    aver9 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next


                    paravase = paravase + 1

                    aver1 = aver_next
                    aver8 = (1 + kyouiku_hi_up / 100) ^ paravase * aver_next

                End If

            End If

            ' The six base amounts are passed first-year first, followed by the six grown amounts
            ' in the same order. The call is keyed by family, pattern and the loaded row's
            ' emergency pattern and child numbers.
            Eme_chi_edu_tblTableAdapter.uni_val_up(aver6, aver5, aver4, aver3, aver2, aver1, aver13, aver12, aver11, aver10, aver9, aver8, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_DataTable.Item(0).emergency_pat_no, eme_chi_edu_DataTable.Item(0).child_edu_no)

            Dim eme_chi_edu_tblDataTable As moneyDataSet.eme_chi_edu_tblDataTable
            ' The table is reloaded after the write, so the totals computed below include the
            ' values just stored.
            eme_chi_edu_tblDataTable = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, 2)

            If eme_chi_edu_tblDataTable.Rows.Count > 0 Then



                ' Each pass replaces both totals rather than adding to them, so afterwards they
                ' hold the sums of the last row returned. With no rows, both stay 0.
                For i As Integer = 0 To eme_chi_edu_tblDataTable.Rows.Count - 1

                    all_val = eme_chi_edu_tblDataTable.Item(i).kind_school_val + eme_chi_edu_tblDataTable.Item(i).ele_school_val + eme_chi_edu_tblDataTable.Item(i).mid_school_val + eme_chi_edu_tblDataTable.Item(i).high_school_val + eme_chi_edu_tblDataTable.Item(i).univ_school_val

                    ' Only the grown total is rounded, to a whole number with halves going away
                    ' from zero, so 1234.5 becomes 1235; the plain total is left exactly as
                    ' summed.
                    all_upval = Math.Round(eme_chi_edu_tblDataTable.Item(i).kind1_upval + eme_chi_edu_tblDataTable.Item(i).kind2_upval + eme_chi_edu_tblDataTable.Item(i).kind3_upval + eme_chi_edu_tblDataTable.Item(i).kind4_upval + eme_chi_edu_tblDataTable.Item(i).kind5_upval + eme_chi_edu_tblDataTable.Item(i).kind6_upval + eme_chi_edu_tblDataTable.Item(i).ele1_upval + eme_chi_edu_tblDataTable.Item(i).ele2_upval + eme_chi_edu_tblDataTable.Item(i).ele3_upval + eme_chi_edu_tblDataTable.Item(i).ele4_upval + eme_chi_edu_tblDataTable.Item(i).ele5_upval + eme_chi_edu_tblDataTable.Item(i).ele6_upval + eme_chi_edu_tblDataTable.Item(i).mid1_upval + eme_chi_edu_tblDataTable.Item(i).mid2_upval + eme_chi_edu_tblDataTable.Item(i).mid3_upval + eme_chi_edu_tblDataTable.Item(i).high1_upval + eme_chi_edu_tblDataTable.Item(i).high2_upval + eme_chi_edu_tblDataTable.Item(i).high3_upval + eme_chi_edu_tblDataTable.Item(i).uni1_upval + eme_chi_edu_tblDataTable.Item(i).uni2_upval + eme_chi_edu_tblDataTable.Item(i).uni3_upval + eme_chi_edu_tblDataTable.Item(i).uni4_upval + eme_chi_edu_tblDataTable.Item(i).uni5_upval + eme_chi_edu_tblDataTable.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            ' The Double totals are turned into label text by implicit conversion, so any fraction
            ' left in all_val shows as well.
            subeme_chi_edu_all_val_label1.Text = all_val
            subeme_chi_edu_all_upval_label1.Text = all_upval

            ' Both totals are stored on the same row that the slots were written to, keyed by the
            ' same four values.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_DataTable.Item(0).emergency_pat_no, eme_chi_edu_DataTable.Item(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_DataTable.Item(0).emergency_pat_no, eme_chi_edu_DataTable.Item(0).child_edu_no)


            ' This runs last, after both totals are stored, and gets this form plus the two
            ' selection controls assigned just before the call.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)


        End If

    End Sub

    ''' <summary>
    ''' Opens the reference PDF under the application path when button 2 is clicked. It waits until
    ''' that process exits before the handler returns.
    ''' </summary>
    Private Sub subeme_chi_edu_school_test_val_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_school_test_val_btn2.Click


        Dim myProcessStartInfo As New ProcessStartInfo()
        Dim myProcess As New Process()
        Dim sArguments As New ArrayList()
        ' A missing file or a failed launch makes Start throw, and the Catch below shows that
        ' exception's message instead.
        Dim sFile As String = apPath + "\report\教育費参考資料.pdf"


        Try
            With myProcessStartInfo
                .FileName = sFile
                ' CreateNoWindow and WindowStyle only affect the started process's window; Normal
                ' opens it at its usual size and position.
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = myProcessStartInfo
            ' Start returns False when no new process resource is started, such as when an
            ' existing process is reused, and then the failure message is shown.
            If myProcess.Start() = True Then
                ' Waits for the viewer process to exit; DoEvents keeps this form responding.
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Button 3 runs the same launch, wait and error handling as button 2 for the same PDF.
    ''' </summary>
    Private Sub subeme_chi_edu_school_test_val_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_school_test_val_btn3.Click


        Dim myProcessStartInfo As New ProcessStartInfo()
        Dim myProcess As New Process()
        Dim sArguments As New ArrayList()
        Dim sFile As String = apPath + "\report\教育費参考資料.pdf"


        Try
            With myProcessStartInfo
                .FileName = sFile
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = myProcessStartInfo
            If myProcess.Start() = True Then
                ' While this loop waits, DoEvents lets other clicks run, so pressing another of
                ' these buttons starts a second wait nested inside this one. This handler can
                ' return only after the inner one has finished.
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            ' Any exception from starting the process is shown as a message and not rethrown, so
            ' the form stays open.
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Button 4 repeats the button 2 sequence unchanged.
    ''' </summary>
    Private Sub subeme_chi_edu_school_test_val_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_school_test_val_btn4.Click


        Dim myProcessStartInfo As New ProcessStartInfo()
        Dim myProcess As New Process()
        Dim sArguments As New ArrayList()
        Dim sFile As String = apPath + "\report\教育費参考資料.pdf"


        Try
            With myProcessStartInfo
                .FileName = sFile
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = myProcessStartInfo
            If myProcess.Start() = True Then
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Button 5 repeats the button 2 sequence unchanged.
    ''' </summary>
    Private Sub subeme_chi_edu_school_test_val_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_school_test_val_btn5.Click


        Dim myProcessStartInfo As New ProcessStartInfo()
        Dim myProcess As New Process()
        Dim sArguments As New ArrayList()
        Dim sFile As String = apPath + "\report\教育費参考資料.pdf"


        Try
            With myProcessStartInfo
                .FileName = sFile
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = myProcessStartInfo
            If myProcess.Start() = True Then
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Button 6 repeats the button 2 sequence unchanged.
    ''' </summary>
    Private Sub subeme_chi_edu_school_test_val_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_school_test_val_btn6.Click


        Dim myProcessStartInfo As New ProcessStartInfo()
        Dim myProcess As New Process()
        Dim sArguments As New ArrayList()
        Dim sFile As String = apPath + "\report\教育費参考資料.pdf"


        Try
            With myProcessStartInfo
                .FileName = sFile
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = myProcessStartInfo
            If myProcess.Start() = True Then
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub
    ''' <summary>
    ''' Button 7 repeats the button 2 sequence unchanged.
    ''' </summary>
    Private Sub subeme_chi_edu_school_test_val_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_school_test_val_btn7.Click


        Dim myProcessStartInfo As New ProcessStartInfo()
        Dim myProcess As New Process()
        Dim sArguments As New ArrayList()
        Dim sFile As String = apPath + "\report\教育費参考資料.pdf"


        Try
            With myProcessStartInfo
                .FileName = sFile
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = myProcessStartInfo
            If myProcess.Start() = True Then
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub
    ''' <summary>
    ''' Button 8 repeats the button 2 sequence unchanged. Any change to the file path has to be made
    ''' in all seven handlers.
    ''' </summary>
    Private Sub subeme_chi_edu_school_test_val_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_school_test_val_btn8.Click


        Dim myProcessStartInfo As New ProcessStartInfo()
        Dim myProcess As New Process()
        Dim sArguments As New ArrayList()
        Dim sFile As String = apPath + "\report\教育費参考資料.pdf"


        Try
            With myProcessStartInfo
                .FileName = sFile
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = myProcessStartInfo
            If myProcess.Start() = True Then
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' WithEvents is required so that the Handles clause on the Validated handler above can attach
    ''' to this text box.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_college_school_val1 As System.Windows.Forms.TextBox

End Class
