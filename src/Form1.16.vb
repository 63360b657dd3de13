' When the university-cost text box passes validation, the form saves pending edits, reloads the
' child's education plan, the pattern's base date, the education increase rate and the child's
' birth date, and looks up a matching school-cost master row. The entered total is split into a
' first-year amount and a later-year amount, which are placed into up to six yearly university
' slots. Each slot also gets a copy grown by compounding the increase rate over the years until
' that slot. The slots and the table's totals are written back and shown in two labels, and then a
' shared calculation object is handed the selection controls and the form. Every lookup is keyed
' by the family-number and pattern-number text boxes, which must hold integers or CInt throws.
Imports excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Validated event drives the whole recalculation below; WithEvents is what lets the
    ''' Handles clause attach to it.
    ''' </summary>
    Friend WithEvents chi_edu_college_school_val2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' EndEdit and UpdateAll come first so the GetData calls below read the just-edited row from
    ''' the database instead of the values stored before this edit.
    ''' </summary>
    Private Sub chi_edu_college_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_college_school_val2.Validated
        Child_edu_tbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim child2_dt As moneyDataSet.child_edu_tbl2DataTable
        Dim fam_pat_dt As moneyDataSet.fam_pat_tblDataTable

        ' Every later step reads row 0 of this table and of the other lookups, so each query must
        ' return at least one row or the indexer throws.
        child2_dt = Me.Child_edu_tbl2TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        fam_pat_dt = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' The base date is expected as year/month/day separated by "/"; x(0), x(1) and x(2) are
        ' the year, month and day used in the school-age calculation further down.
        Dim x() As String = Split(fam_pat_dt(0).base_date, "/")
        Dim inc_dt As moneyDataSet.increase_budget_pay_tblDataTable
        inc_dt = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' A percentage, so a value of 2 makes each later year grow by a factor of 1.02.
        Dim ed_up_per As Decimal = inc_dt(0).education_up_per

        Dim fam_birth_dt As moneyDataSet.fam_stru_tblDataTable
        ' The birth date belongs to the family member that child_edu_fs_no points to, not to the
        ' education row itself.
        fam_birth_dt = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child2_dt(0).child_edu_fs_no)

        Dim chal1_val, chal2_val, asum As Double
        Dim tb_s As String
        ' The master key is "大学" followed by collenge_mno, with study_mno appended only for "私立"
        ' when study_mno is not empty.
        If child2_dt(0).collenge_mno = "国立" Then
            tb_s = "大学" & child2_dt(0).collenge_mno
        ElseIf child2_dt(0).collenge_mno = "私立" And child2_dt(0).study_mno <> "" Then
            tb_s = "大学" & child2_dt(0).collenge_mno & child2_dt(0).study_mno
        Else
            tb_s = "大学" & child2_dt(0).collenge_mno
        End If
        ' With no matching master row, nothing after the save runs and the stored slots and totals
        ' stay as they were.
        Dim edu_dt As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(tb_s)
        Dim college_total As Double
        ' TryParse leaves college_total at 0 for blank or non-numeric text, which makes every slot
        ' and total below 0.
        Double.TryParse(chi_edu_college_school_val2.Text, college_total)
        If edu_dt.Rows.Count > 0 Then
            ' chal1_val is the first-year amount and chal2_val the amount for each later year; for
            ' "社会人" both are 0.
            If child2_dt(0).collenge_mno = "社会人" Then
                chal1_val = 0
                chal2_val = chal1_val
            ElseIf child2_dt(0).sch_status_mno = "大学" Then
                ' A student already past the first year gets the total spread evenly over the
                ' remaining years, the current one included: with school_age 4 and grade 3 that is
                ' 2 years, so 1000 becomes 500 per year.
                If child2_dt(0).sch_status_grade <> 1 Then
                    If edu_dt(0).school_age >= child2_dt(0).sch_status_grade Then
                        ' When grade is greater than school_age this step is skipped and both
                        ' amounts stay 0.
                        chal1_val = Math.Ceiling(college_total / (edu_dt(0).school_age - child2_dt(0).sch_status_grade + 1))
                        chal2_val = chal1_val
                    End If
                Else
                    ' For "仕送り", send_money is added to every year's cost in both the numerator
                    ' and the sum, so it shifts the share between the first year and later years.
                    If child2_dt(0).area_mno = "仕送り" Then
                        asum = edu_dt(0).first_year_money + edu_dt(0).send_money + (edu_dt(0).next_year_money + edu_dt(0).send_money) * (edu_dt(0).school_age - 1)
                        chal1_val = Math.Ceiling(college_total * (edu_dt(0).first_year_money + _
                                    edu_dt(0).send_money) / asum)
                        chal2_val = Math.Ceiling(college_total * (edu_dt(0).next_year_money + _
                                    edu_dt(0).send_money) / asum)
                    Else
                        ' Example: first_year_money 100, next_year_money 80, school_age 4 give
                        ' asum 340; a total of 1000 yields ceil(294.1) = 295 and ceil(235.3) =
                        ' 236. Rounding up makes 295 + 3 × 236 = 1003, slightly above the total.
                        asum = edu_dt(0).first_year_money + edu_dt(0).next_year_money * (edu_dt(0).school_age - 1)
                        chal1_val = Math.Ceiling(college_total * (edu_dt(0).first_year_money) / asum)
                        chal2_val = Math.Ceiling(college_total * (edu_dt(0).next_year_money) / asum)
                    End If
                End If
            Else
                ' Statuses other than "大学" use the same proportional split as a first-year
                ' student.
                If child2_dt(0).area_mno = "仕送り" Then
                    asum = edu_dt(0).first_year_money + edu_dt(0).send_money + (edu_dt(0).next_year_money + edu_dt(0).send_money) * (edu_dt(0).school_age - 1)
                    chal1_val = Math.Ceiling(college_total * (edu_dt(0).first_year_money + _
                                edu_dt(0).send_money) / asum)
                    chal2_val = Math.Ceiling(college_total * (edu_dt(0).next_year_money + _
                                edu_dt(0).send_money) / asum)
                Else
                    asum = edu_dt(0).first_year_money + edu_dt(0).next_year_money * (edu_dt(0).school_age - 1)
                    chal1_val = Math.Ceiling(college_total * (edu_dt(0).first_year_money) / asum)
                    chal2_val = Math.Ceiling(college_total * (edu_dt(0).next_year_money) / asum)
                End If
            End If

            ' cntnum is the number of years of growth applied to a slot. Slots run uni6 (first
            ' university year) through uni1 (sixth year), and each later slot adds one year. The
            ' school_age checks fill uni4, uni3, and the pair uni2 and uni1 only for courses of at
            ' least 3, 4 and 6 years.
            Dim cntnum As Double = 0
            Dim uni1_val As Double = 0
            Dim uni1_upval As Double = 0
            Dim uni2_val As Double = 0
            Dim uni2_upval As Double = 0
            Dim uni3_val As Double = 0
            Dim uni3_upval As Double = 0
            Dim uni4_val As Double = 0
            Dim uni4_upval As Double = 0
            Dim uni5_val As Double = 0
            Dim uni5_upval As Double = 0
            Dim uni6_val As Double = 0
            Dim uni6_upval As Double = 0
            ' Grade 6 fills only uni1, with no growth, and only for a course of 6 or more years.
            If child2_dt(0).sch_status_grade = 6 Then
                uni6_val = 0
                uni6_upval = 0
                uni5_val = 0
                uni5_upval = 0
                If edu_dt(0).school_age >= 3 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If edu_dt(0).school_age >= 4 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If edu_dt(0).school_age >= 6 Then
                    uni2_val = 0
                    uni2_upval = 0
                    cntnum = cntnum
                    uni1_val = chal2_val
                    uni1_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
            End If
            ' Grade 5 fills uni2 with no growth and uni1 with one year of growth; a course shorter
            ' than 6 years leaves every slot at 0.
            If child2_dt(0).sch_status_grade = 5 Then
                uni6_val = 0
                uni6_upval = 0
                uni5_val = 0
                uni5_upval = 0
                If edu_dt(0).school_age >= 3 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If edu_dt(0).school_age >= 4 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If edu_dt(0).school_age >= 6 Then
                    cntnum = cntnum
                    uni2_val = chal2_val
                    uni2_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                    cntnum = cntnum + 1
                    uni1_val = chal2_val
                    uni1_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
            End If
            ' Grade 4 starts at uni3 with exponent 0, so uni2 and uni1 get exponents 1 and 2.
            If child2_dt(0).sch_status_grade = 4 Then
                uni6_val = 0
                uni6_upval = 0
                uni5_val = 0
                uni5_upval = 0
                If edu_dt(0).school_age >= 3 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If edu_dt(0).school_age >= 4 Then
                    cntnum = cntnum
                    uni3_val = chal2_val
                    uni3_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 6 Then
                    cntnum = cntnum + 1
                    uni2_val = chal2_val
                    uni2_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                    cntnum = cntnum + 1
                    uni1_val = chal2_val
                    uni1_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
            End If
            ' Grade 3 starts at uni4 with exponent 0; later slots add one year each.
            If child2_dt(0).sch_status_grade = 3 Then
                uni6_val = 0
                uni6_upval = 0
                uni5_val = 0
                uni5_upval = 0
                If edu_dt(0).school_age >= 3 Then
                    cntnum = cntnum
                    uni4_val = chal2_val
                    uni4_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 4 Then
                    cntnum = cntnum + 1
                    uni3_val = chal2_val
                    uni3_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 6 Then
                    cntnum = cntnum + 1
                    uni2_val = chal2_val
                    uni2_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                    cntnum = cntnum + 1
                    uni1_val = chal2_val
                    uni1_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If

            End If
            ' Grade 2 always fills uni5 with exponent 0, and uni6 is left at 0 because that year
            ' has already passed.
            If child2_dt(0).sch_status_grade = 2 Then
                uni6_val = 0
                uni6_upval = 0
                cntnum = cntnum
                uni5_val = chal2_val
                uni5_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                If edu_dt(0).school_age >= 3 Then
                    cntnum = cntnum + 1
                    uni4_val = chal2_val
                    uni4_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 4 Then
                    cntnum = cntnum + 1
                    uni3_val = chal2_val
                    uni3_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 6 Then
                    cntnum = cntnum + 1
                    uni2_val = chal2_val
                    uni2_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                    cntnum = cntnum + 1
                    uni1_val = chal2_val
                    uni1_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
            End If
            ' Grade 1 is the only grade case that puts the first-year amount chal1_val into uni6;
            ' every later slot takes chal2_val.
            If child2_dt(0).sch_status_grade = 1 Then
                cntnum = cntnum
                uni6_val = chal1_val
                uni6_upval = (1 + ed_up_per / 100) ^ cntnum * chal1_val
                cntnum = cntnum + 1
                uni5_val = chal2_val
                uni5_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                If edu_dt(0).school_age >= 3 Then
                    cntnum = cntnum + 1
                    uni4_val = chal2_val
                    uni4_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 4 Then
                    cntnum = cntnum + 1
                    uni3_val = chal2_val
                    uni3_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 6 Then
                    cntnum = cntnum + 1
                    uni2_val = chal2_val
                    uni2_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                    cntnum = cntnum + 1
                    uni1_val = chal2_val
                    uni1_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
            End If
            ' Pre-university statuses overwrite uni6 and uni5, plus any slots the school_age
            ' checks allow, with growth starting at the years remaining until university. Slots
            ' skipped by those checks keep whatever a grade block above set.
            If child2_dt(0).sch_status_mno = "" Or _
                child2_dt(0).sch_status_mno = "幼稚園" Or _
                child2_dt(0).sch_status_mno = "小学校" Or _
                child2_dt(0).sch_status_mno = "中学校" Or _
                child2_dt(0).sch_status_mno = "高校" Then
                Dim chal_st As Double
                Dim chal_ed As Double
                ' When the birthday is null, chal_st keeps its default of 0 before the base-date
                ' adjustment, giving 19 or 20 years of growth.
                If fam_birth_dt(0).Isfam_birthdayNull = False Then
                    Dim bs() As String = Split(fam_birth_dt(0).fam_birthday, "/")

                    chal_st = CDbl(x(0)) - CDbl(bs(0))
                    ' And binds tighter than Or, so this reads as (month 4 and day 1) or month
                    ' below 4. VB's And and Or evaluate every operand, so bs(2) must exist even
                    ' when the month alone decides.
                    If CDbl(bs(1)) = 4 And CDbl(bs(2)) = 1 Or CDbl(bs(1)) < 4 Then
                        chal_st = chal_st + 1
                    End If
                End If
                ' A base date on or before April 1 counts as one school year less.
                If CDbl(x(1)) = 4 And CDbl(x(2)) = 1 Or CDbl(x(1)) < 4 Then
                    chal_st = chal_st - 1
                End If
                ' Example: a base year 15 years after the birth year, with neither month before
                ' April, gives chal_st 15 and chal_ed 4, so uni6 is grown for 4 years and uni5 for
                ' 5.
                chal_ed = 19 - chal_st
                cntnum = chal_ed
                uni6_val = chal1_val
                uni6_upval = (1 + ed_up_per / 100) ^ cntnum * chal1_val
                cntnum = cntnum + 1
                uni5_val = chal2_val
                uni5_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                If edu_dt(0).school_age >= 3 Then
                    cntnum = cntnum + 1
                    uni4_val = chal2_val
                    uni4_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 4 Then
                    cntnum = cntnum + 1
                    uni3_val = chal2_val
                    uni3_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If
                If edu_dt(0).school_age >= 6 Then
                    cntnum = cntnum + 1
                    uni2_val = chal2_val
                    uni2_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                    cntnum = cntnum + 1
                    uni1_val = chal2_val
                    uni1_upval = (1 + ed_up_per / 100) ^ cntnum * chal2_val
                End If


            End If
            ' All twelve slot values are written to the education row identified by child_edu_no,
            ' as Decimal, before the totals are re-read.
            Me.Child_edu_tblTableAdapter.uni_val_up(CDec(uni6_val), CDec(uni5_val), CDec(uni4_val), CDec(uni3_val), CDec(uni2_val), CDec(uni1_val), CDec(uni6_upval), CDec(uni5_upval), CDec(uni4_upval), CDec(uni3_upval), CDec(uni2_upval), CDec(uni1_upval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), child2_dt(0).child_edu_no)

            ' The rows are re-read after the slot update so the sums below include the new
            ' university values.
            Dim child_dst As moneyDataSet.child_edu_tblDataTable = Me.Child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 2)

            Dim val_num As Double
            Dim upval_num As Double
            If child_dst.Rows.Count > 0 Then
                ' Each pass overwrites val_num and upval_num, so after the loop they hold the last
                ' row's sums; with no rows they stay 0.
                For i = 0 To child_dst.Rows.Count - 1
                    val_num = child_dst(i).kind_school_val + child_dst(i).ele_school_val + child_dst(i).mid_school_val + _
                            child_dst(i).high_school_val + child_dst(i).univ_school_val
                    ' Only the grown total is rounded, to a whole number with halves going away
                    ' from zero; val_num is the plain sum of the stored per-stage values.
                    upval_num = Math.Round(child_dst(i).kind1_upval + child_dst(i).kind2_upval + child_dst(i).kind3_upval + _
                          child_dst(i).kind4_upval + child_dst(i).kind5_upval + child_dst(i).kind6_upval + _
                          child_dst(i).ele1_upval + child_dst(i).ele2_upval + child_dst(i).ele3_upval + _
                          child_dst(i).ele4_upval + child_dst(i).ele5_upval + child_dst(i).ele6_upval + _
                          child_dst(i).mid1_upval + child_dst(i).mid2_upval + child_dst(i).mid3_upval + _
                          child_dst(i).high1_upval + child_dst(i).high2_upval + child_dst(i).high3_upval + _
                          child_dst(i).uni1_upval + child_dst(i).uni2_upval + child_dst(i).uni3_upval + _
                          child_dst(i).uni4_upval + child_dst(i).uni5_upval + child_dst(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next

            End If
            ' Both Double values are converted to text implicitly for the labels.
            chi_edu_all_val_label2.Text = val_num
            chi_edu_all_upval_label2.Text = upval_num
            ' The plain total and the grown total are saved with two separate update calls against
            ' the same education row.
            Me.Child_edu_tblTableAdapter.all_val_up(CDec(val_num), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), child2_dt(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(CDec(upval_num), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), child2_dt(0).child_edu_no)
            ' cals must be given both selector controls before chi_edu_all_cal runs, because the
            ' call that follows passes only the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub

End Class
