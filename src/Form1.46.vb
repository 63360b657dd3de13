' Recalculates a child's university costs whenever the college amount text box is validated, and
' stores the results. The handler first saves pending edits. It then reads the plan's rows: the
' child education row, a base date, the education cost rise rate, a family member and a school
' master row chosen by university type. It splits the entered total into a first-year amount and a
' later-year amount, and lays these out over six yearly slots, both as entered and compounded by
' the rise rate, before writing them back. It then reads the stored totals, shows and saves them,
' and hands the selection controls to cals before calling its recalculation; every query is keyed
' by the plan_sel_family_no and sel_fami_pat_no texts.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause of the Validated handler below can attach to
    ''' it.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_college_school_val6 As System.Windows.Forms.TextBox

    Private Sub maineme_chi_edu_college_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_school_val6.Validated
        ' Edits are committed into the dataset and written to the database before any GetData call
        ' below, so the fresh reads include the value just entered.
        Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' The TryParse result is ignored; non-numeric text leaves college_val at 0, and every
        ' amount computed from it then becomes 0.
        Double.TryParse(maineme_chi_edu_college_school_val6.Text, college_val)
        Dim emerg As moneyDataSet.eme_chi_edu_tbl1_6DataTable = Eme_chi_edu_tbl1_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim Fam_pat As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Assumes at least one fam_pat row; the base date is split on "/" and later read as year,
        ' month and day parts.
        Dim Eme_BirthDay As String() = Split(Fam_pat(0).base_date, "/")
        Dim increase As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Yearly rise in percent, used below as the growth factor (1 + ed_up / 100) per year.
        Dim ed_up As Decimal = increase(0).education_up_per
        Dim family As moneyDataSet.fam_stru_tblDataTable = _
            Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, emerg(0).child_edu_fs_no)
        Dim lastke As String
        ' The master key is "大学" plus the university type; study_mno is appended only for 私立 with
        ' a non-empty value, so 私立 with an empty study_mno gives "大学私立".
        If emerg(0).collenge_mno = "国立" Then
            lastke = "大学" + emerg(0).collenge_mno
        ElseIf emerg(0).collenge_mno = "私立" And emerg(0).study_mno <> "" Then
            lastke = "大学" + emerg(0).collenge_mno + emerg(0).study_mno
        Else
            lastke = "大学" + emerg(0).collenge_mno
        End If
        Dim edu As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(lastke)
        ' With no matching master row, nothing is recalculated or saved beyond the UpdateAll
        ' above.
        If edu.Rows.Count > 0 Then
            Dim cval, lval As Double
            ' For 社会人 both the first-year amount and the later-year amount are 0.
            If emerg(0).collenge_mno = "社会人" Then
                lval = 0
                cval = lval
            Else
                If emerg(0).sch_status_mno = "大学" Then
                    ' A student already past the first year gets an even split over the remaining
                    ' years, rounded up. For example, 3,000,000 with school_age 4 at grade 3 gives
                    ' 1,500,000 per year. If school_age is below the grade, both amounts stay 0.
                    If emerg(0).sch_status_grade <> 1 Then
                        If edu(0).school_age >= emerg(0).sch_status_grade Then
                            lval = Math.Ceiling(college_val / (edu(0).school_age - emerg(0).sch_status_grade + 1))
                            cval = lval
                        End If
                    Else
                        ' When 仕送り applies, send_money is added to every year's cost before the
                        ' total is split in proportion to the master's first-year and next-year
                        ' costs.
                        If emerg(0).area_mno = "仕送り" Then
                            Dim sum As Double = edu(0).first_year_money + edu(0).send_money + (edu(0).next_year_money + edu(0).send_money) * (edu(0).school_age - 1)
                            lval = Math.Ceiling(college_val * (edu(0).first_year_money + edu(0).send_money) / sum)
                            cval = Math.Ceiling(college_val * (edu(0).next_year_money + edu(0).send_money) / sum)
                        Else
                            ' Proportional split with rounding up. For example, 4,000,000 with
                            ' first_year_money 1,200,000, next_year_money 900,000 and school_age 4
                            ' gives sum 3,900,000, lval 1,230,770 and cval 923,077.
                            Dim sum As Double = edu(0).first_year_money + (edu(0).next_year_money) * (edu(0).school_age - 1)
                            lval = Math.Ceiling(college_val * (edu(0).first_year_money) / sum)
                            cval = Math.Ceiling(college_val * (edu(0).next_year_money) / sum)
                        End If
                    End If
                Else
                    ' A student not yet at university gets the same proportional split as a
                    ' first-year student.
                    If emerg(0).area_mno = "仕送り" Then
                        Dim sum As Double = edu(0).first_year_money + edu(0).send_money + _
                       (edu(0).next_year_money + edu(0).send_money) * (edu(0).school_age - 1)
                        lval = Math.Ceiling(college_val * (edu(0).first_year_money + edu(0).send_money) / sum)
                        cval = Math.Ceiling(college_val * (edu(0).next_year_money + edu(0).send_money) / sum)
                    Else
                        Dim sum As Double = edu(0).first_year_money + edu(0).next_year_money * (edu(0).school_age - 1)
                        lval = Math.Ceiling(college_val * edu(0).first_year_money / sum)
                        cval = Math.Ceiling(college_val * edu(0).next_year_money / sum)
                    End If
                End If
            End If
            ' There are six yearly slots, passed to uni_val_up in this order. The u values are the
            ' plain amounts and the v values are those amounts compounded by the rise rate. Local
            ' Doubles start at 0, so any slot a block does not set is written as 0.
            Dim ule, umi, uhi, uk1, uk2, uk3 As Double
            Dim vle, vmi, vhi, vk1, vk2, vk3 As Double
            ' junl is the growth exponent, the number of years ahead that a slot falls.
            Dim junl As Double = 0
            ' Each grade block zeroes the years before the current grade and starts at exponent 0
            ' on it. Slots 3 and 4 need school_age of at least 3 and 4; slots 5 and 6 need at
            ' least 6. A grade outside 1 to 6 runs no block.
            If emerg(0).sch_status_grade = 6 Then
                uhi = 0
                vhi = 0
                ule = 0
                vle = 0
                If edu(0).school_age >= 3 Then umi = 0 : vmi = 0
                If edu(0).school_age >= 4 Then uk1 = 0 : vk1 = 0
                If edu(0).school_age >= 6 Then
                    uk2 = 0
                    vk2 = 0
                    junl = junl
                    uk3 = cval
                    vk3 = (1 + ed_up / 100) ^ junl * cval
                End If
            End If
            If emerg(0).sch_status_grade = 5 Then
                uhi = 0
                vhi = 0
                ule = 0
                vle = 0
                If edu(0).school_age >= 3 Then umi = 0 : vmi = 0
                If edu(0).school_age >= 4 Then uk1 = 0 : vk1 = 0
                If edu(0).school_age >= 6 Then
                    junl = junl
                    uk2 = cval
                    vk2 = (1 + ed_up / 100) ^ junl * cval
                    junl += 1
                    uk3 = cval
                    vk3 = (1 + ed_up / 100) ^ junl * cval
                End If
            End If
            ' For example, with grade 4, cval 923,077, ed_up 2 and school_age 6, slot 4 gets
            ' 923,077, slot 5 gets 923,077 × 1.02 and slot 6 gets 923,077 × 1.02².
            If emerg(0).sch_status_grade = 4 Then
                uhi = 0
                vhi = 0
                ule = 0
                vle = 0
                If edu(0).school_age >= 3 Then umi = 0 : vmi = 0
                If edu(0).school_age >= 4 Then
                    junl = junl
                    uk1 = cval
                    vk1 = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 6 Then
                    junl += 1
                    uk2 = cval
                    vk2 = (1 + ed_up / 100) ^ junl * cval
                    junl += 1
                    uk3 = cval
                    vk3 = (1 + ed_up / 100) ^ junl * cval
                End If
            End If
            If emerg(0).sch_status_grade = 3 Then
                uhi = 0
                vhi = 0
                ule = 0
                vle = 0
                If edu(0).school_age >= 3 Then
                    junl = junl
                    umi = cval
                    vmi = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 4 Then
                    junl += 1
                    uk1 = cval
                    vk1 = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 6 Then
                    junl += 1
                    uk2 = cval
                    vk2 = (1 + ed_up / 100) ^ junl * cval
                    junl += 1
                    uk3 = cval
                    vk3 = (1 + ed_up / 100) ^ junl * cval
                End If
            End If
            If emerg(0).sch_status_grade = 2 Then
                uhi = 0
                vhi = 0
                junl = junl
                ule = cval
                vle = (1 + ed_up / 100) ^ junl * cval
                If edu(0).school_age >= 3 Then
                    junl += 1
                    umi = cval
                    vmi = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 4 Then
                    junl += 1
                    uk1 = cval
                    vk1 = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 6 Then
                    junl += 1
                    uk2 = cval
                    vk2 = (1 + ed_up / 100) ^ junl * cval
                    junl += 1
                    uk3 = cval
                    vk3 = (1 + ed_up / 100) ^ junl * cval
                End If
            End If
            ' Only grade 1 puts lval, the first-year amount, in the first slot; all other slots
            ' and grades use cval.
            If emerg(0).sch_status_grade = 1 Then
                junl = junl
                uhi = lval
                vhi = (1 + ed_up / 100) ^ junl * lval
                junl += 1
                ule = cval
                vle = (1 + ed_up / 100) ^ junl * cval
                If edu(0).school_age >= 3 Then
                    junl += 1
                    umi = cval
                    vmi = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 4 Then
                    junl += 1
                    uk1 = cval
                    vk1 = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 6 Then
                    junl += 1
                    uk2 = cval
                    vk2 = (1 + ed_up / 100) ^ junl * cval
                    junl += 1
                    uk3 = cval
                    vk3 = (1 + ed_up / 100) ^ junl * cval
                End If
            End If
            ' An empty or 幼稚園 status counts as not yet at university. This runs after the grade blocks,
            ' so for such a child these values replace theirs.
            If emerg(0).sch_status_mno = "" Or emerg(0).sch_status_mno = "幼稚園" Or emerg(0).sch_status_mno = "小学校" Or emerg(0).sch_status_mno = "中学校" Or emerg(0).sch_status_mno = "高校" Then
                ' The age on the base date counts school years. A birthday on or before April 1
                ' adds one, and a base date on or before April 1 removes one. With no birthday on
                ' record, only the second adjustment applies to the starting 0.
                Dim tempage As Double
                If Not family(0).Isfam_birthdayNull Then
                    Dim temp As String() = Split(family(0).fam_birthday, "/")
                    tempage = CDbl(Eme_BirthDay(0)) - CDbl(temp(0))
                    ' And binds tighter than Or here, so the test reads (month = 4 And day = 1) Or
                    ' month < 4.
                    If CDbl(temp(1)) = 4 And CDbl(temp(2)) = 1 Or CDbl(temp(1)) < 4 Then
                        tempage += 1
                    End If
                End If
                If CDbl(Eme_BirthDay(1)) = 4 And CDbl(Eme_BirthDay(2)) = 1 Or CDbl(Eme_BirthDay(1)) < 4 Then
                    tempage -= 1
                End If
                ' The starting exponent is 19 minus that age. For example, an age of 10 gives a
                ' first university year 9 years ahead, so vhi = 1.02⁹ × lval at a 2 percent rise.
                Dim tempgrade As Integer = 19 - tempage
                junl = tempgrade
                uhi = lval
                vhi = (1 + ed_up / 100) ^ junl * lval
                junl += 1
                ule = cval
                vle = (1 + ed_up / 100) ^ junl * cval
                If edu(0).school_age >= 3 Then
                    junl += 1
                    umi = cval
                    vmi = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 4 Then
                    junl += 1
                    uk1 = cval
                    vk1 = (1 + ed_up / 100) ^ junl * cval
                End If
                If edu(0).school_age >= 6 Then
                    junl += 1
                    uk2 = cval
                    vk2 = (1 + ed_up / 100) ^ junl * cval
                    junl += 1
                    uk3 = cval
                    vk3 = (1 + ed_up / 100) ^ junl * cval
                End If
            End If

            ' All twelve slot values are saved for this child's row, identified by
            ' emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(uhi, ule, umi, uk1, uk2, uk3, vhi, vle, vmi, vk1, vk2, vk3, plan_sel_family_no.Text, sel_fami_pat_no.Text, emerg(0).emergency_pat_no, emerg(0).child_edu_no)
            Dim [each] As moneyDataSet.eme_chi_edu_tblDataTable = _
                Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6, 1)
            Dim allval As Double
            Dim all_upval As Double
            If [each].Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the labels and saves below use the last row
                ' returned; with no rows both stay 0.
                For i As Integer = 0 To [each].Rows.Count - 1
                    allval = [each](i).kind_school_val + [each](i).ele_school_val + _
                   [each](i).mid_school_val + [each](i).high_school_val + [each](i).univ_school_val
                    ' Only the compounded total is rounded, half away from zero to a whole number;
                    ' allval keeps any fraction.
                    all_upval = Round([each](i).kind1_upval + [each](i).kind2_upval + [each](i).kind3_upval + [each](i).kind4_upval + [each](i).kind5_upval + [each](i).kind6_upval + _
                    [each](i).ele1_upval + [each](i).ele2_upval + [each](i).ele3_upval + [each](i).ele4_upval + [each](i).ele5_upval + [each](i).ele6_upval + _
                    [each](i).mid1_upval + [each](i).mid2_upval + [each](i).mid3_upval + [each](i).high1_upval + [each](i).high2_upval + [each](i).high3_upval + _
                    [each](i).uni1_upval + [each](i).uni2_upval + [each](i).uni3_upval + [each](i).uni4_upval + [each](i).uni5_upval + [each](i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double values are converted to text by implicit conversion.
            maineme_chi_edu_all_val_label6.Text = allval
            maineme_chi_edu_all_upval_label6.Text = all_upval
            ' The totals are saved with the same four keys as the slot values above.
            Eme_chi_edu_tblTableAdapter.all_val_up(allval, plan_sel_family_no.Text, sel_fami_pat_no.Text, emerg(0).emergency_pat_no, emerg(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, emerg(0).emergency_pat_no, emerg(0).child_edu_no)

            ' Both selection controls are handed to cals before its calculation is called with
            ' this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)


        End If
    End Sub
End Class
