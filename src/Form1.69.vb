' Recomputes one child's university education costs whenever the university-cost text box passes
' validation. The handler first saves pending edits and then reloads the child's education row,
' the family's base date, the education inflation percentage and the family member row, all keyed
' by the two plan selector text boxes. A cost master row, looked up by a key built from the school
' type, is used to split the entered total into a first-year amount and a later-year amount. These
' amounts are placed into up to six yearly slots, each with and without compound inflation, and
' written back. Grand totals are then recomputed for display and storage, and the selectors are
' handed to cals before its recalculation runs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Input box for the entered university total; its Validated event drives every step below.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_college_school_val3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every query below is keyed by plan_sel_family_no and sel_fami_pat_no parsed as Integer?, so
    ''' non-numeric text in either box makes the CType conversions throw.
    ''' </summary>
    Private Sub subeme_chi_edu_college_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_school_val3.Validated

        ' Edits must be committed and saved before the GetData calls below, because those calls
        ' read from the database rather than from the in-memory dataset and would otherwise return
        ' the value from before the edit.
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim eme_table As moneyDataSet.eme_chi_edu_tbl2_3DataTable
        ' Only row 0 of each lookup is used, so each of these queries must return at least one row
        ' or Item(0) throws.
        eme_table = Eme_chi_edu_tbl2_3TableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?))
        Dim fami_pat_table As moneyDataSet.fam_pat_tblDataTable
        fami_pat_table = Fam_pat_tblTableAdapter.GetDataBy1(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?))

        Dim bd_tmp As String()
        ' The base date is expected as year/month/day text, and its parts are later subtracted and
        ' compared as numbers through implicit conversion.
        bd_tmp = Split(fami_pat_table.Item(0).base_date, "/")
        Dim ins_fam_budget As moneyDataSet.increase_budget_pay_tblDataTable
        ins_fam_budget = Increase_budget_pay_tblTableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?))
        ' Annual education inflation in percent, used below as the compound factor (1 +
        ' eme_up_per/100) ^ term.
        Dim eme_up_per As Decimal = ins_fam_budget.Item(0).education_up_per

        Dim fam_stru_table As moneyDataSet.fam_stru_tblDataTable
        ' Fetches the family member the education row refers to through child_edu_fs_no; only its
        ' birthday is used, for the years-until-university count.
        fam_stru_table = Fam_stru_tblTableAdapter.GetDataBy1(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), eme_table.Item(0).child_edu_fs_no)


        Dim college_scv As Double
        Dim college_scs As Double
        Dim col_total As Double
        Dim input_val As Double
        ' If the text does not parse, input_val stays 0, and every amount derived from it becomes
        ' 0.
        Double.TryParse(subeme_chi_edu_college_school_val3.Text, input_val)

        Dim cc As String

        ' Builds the cost master key from "大学" plus collenge_mno, and appends study_mno only for
        ' "私立" with a non-empty study_mno. For example, "私立" with study_mno X gives "大学私立X", and
        ' "国立" gives "大学国立".
        If eme_table.Item(0).collenge_mno = "国立" Then
            cc = "大学" + eme_table.Item(0).collenge_mno
        ElseIf eme_table.Item(0).collenge_mno = "私立" And eme_table.Item(0).study_mno <> "" Then
            cc = "大学" + eme_table.Item(0).collenge_mno + eme_table.Item(0).study_mno
        Else
            cc = "大学" + eme_table.Item(0).collenge_mno
        End If

        Dim edu_mst As moneyDataSet.edu_mstDataTable
        edu_mst = Edu_mstTableAdapter.GetData(cc)

        Dim len As Double
        Dim num As Integer

        Dim uni_val_18 As Double
        Dim uni_val_19 As Double
        Dim uni_val_14 As Double
        Dim uni_val_15 As Double
        Dim uni_val_16 As Double
        Dim uni_val_17 As Double
        Dim uni_val_110 As Double
        Dim uni_val_19_1 As Double
        Dim uni_val_14_1 As Double
        Dim uni_val_13_1 As Double
        Dim uni_val_12_1 As Double
        Dim uni_val_11_1 As Double
        Dim term As Double
        Dim total_kind_school_val As Double
        Dim total_up_kind_school_val As Double

        'インフレの計算も行う

        If edu_mst.Rows.Count > 0 Then
            ' For "社会人", both yearly amounts are zero, so all slots written below are zero.
            If eme_table.Item(0).collenge_mno = "社会人" Then
                college_scv = 0
                college_scs = college_scv
            Else
                If eme_table.Item(0).sch_status_mno = "大学" Then
                    ' A child already past the first university year spreads the entered amount
                    ' evenly over the remaining years, with no first-year premium. For example,
                    ' school_age 4 and grade 2 divide by 3, so 1,200,000 becomes 400,000. When the
                    ' grade exceeds school_age, both amounts stay 0.
                    If eme_table.Item(0).sch_status_grade <> 1 Then
                        If edu_mst.Item(0).school_age >= eme_table.Item(0).sch_status_grade Then
                            college_scv = Math.Ceiling(input_val / CDbl(edu_mst.Item(0).school_age - eme_table.Item(0).sch_status_grade + 1))
                            college_scs = college_scv
                        End If
                    Else
                        If eme_table.Item(0).area_mno = "仕送り" Then
                            ' Weights the split by the master's yearly costs with the allowance
                            ' added to every year. col_total is first + send + (next + send) ×
                            ' (school_age − 1), and each amount is input_val times its year's
                            ' share, rounded up.
                            col_total = CDbl(edu_mst.Item(0).first_year_money + edu_mst.Item(0).send_money + (edu_mst.Item(0).next_year_money + edu_mst.Item(0).send_money) * (edu_mst.Item(0).school_age - 1))
                            college_scv = Math.Ceiling(input_val * CDbl(edu_mst.Item(0).first_year_money + edu_mst.Item(0).send_money) / col_total)
                            college_scs = Math.Ceiling(input_val * CDbl(edu_mst.Item(0).next_year_money + edu_mst.Item(0).send_money) / col_total)
                        Else
                            ' Without an allowance, col_total is first + next × (school_age − 1).
                            ' For example, first 1,000,000, next 800,000 and school_age 4 give
                            ' 3,400,000, so an input of 1,700,000 yields college_scv 500,000 and
                            ' college_scs 400,000.
                            col_total = CDbl(edu_mst.Item(0).first_year_money + edu_mst.Item(0).next_year_money * (edu_mst.Item(0).school_age - 1))
                            college_scv = Math.Ceiling(input_val * CDbl(edu_mst.Item(0).first_year_money) / col_total)
                            college_scs = Math.Ceiling(input_val * CDbl(edu_mst.Item(0).next_year_money) / col_total)
                        End If
                    End If
                Else
                    ' Status is not university: the weighted first-year and later-year split is
                    ' used as for a first-year student, and the block at the end of this method
                    ' may then re-time the slots.
                    If eme_table.Item(0).area_mno = "仕送り" Then
                        col_total = CDbl(edu_mst.Item(0).first_year_money + edu_mst.Item(0).send_money + (edu_mst.Item(0).next_year_money + edu_mst.Item(0).send_money) * (edu_mst.Item(0).school_age - 1))
                        college_scv = Math.Ceiling(input_val * CDbl(edu_mst.Item(0).first_year_money + edu_mst.Item(0).send_money) / col_total)
                        college_scs = Math.Ceiling(input_val * CDbl(edu_mst.Item(0).next_year_money + edu_mst.Item(0).send_money) / col_total)
                    Else
                        col_total = CDbl(edu_mst.Item(0).first_year_money + edu_mst.Item(0).next_year_money * (edu_mst.Item(0).school_age - 1))
                        college_scv = Math.Ceiling(input_val * CDbl(edu_mst.Item(0).first_year_money) / col_total)
                        college_scs = Math.Ceiling(input_val * CDbl(edu_mst.Item(0).next_year_money) / col_total)
                    End If
                End If
            End If

            ' Slot pairs by year are 17/11_1, 16/12_1, 15/13_1, 14/14_1, 19/19_1 and 18/110, each
            ' holding the plain amount and the inflated amount. Years before the current grade are
            ' zero, the current grade uses term 0, and each later year adds 1 to term.
            term = 0
            If eme_table.Item(0).sch_status_grade = 6 Then
                uni_val_17 = 0
                uni_val_11_1 = 0
                uni_val_16 = 0
                uni_val_12_1 = 0
                If edu_mst.Item(0).school_age >= 3 Then
                    uni_val_15 = 0
                    uni_val_13_1 = 0
                End If
                If edu_mst.Item(0).school_age >= 4 Then
                    uni_val_14 = 0
                    uni_val_14_1 = 0
                End If
                ' Years five and six are filled together and only when school_age is at least 6,
                ' so a course of exactly five years leaves both at their default 0.
                If edu_mst.Item(0).school_age >= 6 Then
                    uni_val_19 = 0
                    uni_val_19_1 = 0
                    term = term
                    uni_val_18 = college_scs
                    uni_val_110 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If

            ElseIf eme_table.Item(0).sch_status_grade = 5 Then
                uni_val_17 = 0
                uni_val_11_1 = 0
                uni_val_16 = 0
                uni_val_12_1 = 0
                If edu_mst.Item(0).school_age >= 3 Then
                    uni_val_15 = 0
                    uni_val_13_1 = 0
                End If
                If edu_mst.Item(0).school_age >= 4 Then
                    uni_val_14 = 0
                    uni_val_14_1 = 0
                End If
                If edu_mst.Item(0).school_age >= 6 Then
                    term = term
                    uni_val_19 = college_scs
                    uni_val_19_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                    term = term + 1
                    uni_val_18 = college_scs
                    uni_val_110 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
            ElseIf eme_table.Item(0).sch_status_grade = 4 Then
                uni_val_17 = 0
                uni_val_11_1 = 0
                uni_val_16 = 0
                uni_val_12_1 = 0
                If edu_mst.Item(0).school_age >= 3 Then
                    uni_val_15 = 0
                    uni_val_13_1 = 0
                End If
                If edu_mst.Item(0).school_age >= 4 Then
                    term = term
                    uni_val_14 = college_scs
                    uni_val_14_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 6 Then
                    term = term + 1
                    uni_val_19 = college_scs
                    uni_val_19_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                    term = term + 1
                    uni_val_18 = college_scs
                    uni_val_110 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If

            ElseIf eme_table.Item(0).sch_status_grade = 3 Then
                uni_val_17 = 0
                uni_val_11_1 = 0
                uni_val_16 = 0
                uni_val_12_1 = 0
                If edu_mst.Item(0).school_age >= 3 Then
                    term = term
                    uni_val_15 = college_scs
                    uni_val_13_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 4 Then
                    term = term + 1
                    uni_val_14 = college_scs
                    uni_val_14_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 6 Then
                    term = term + 1
                    uni_val_19 = college_scs
                    uni_val_19_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                    term = term + 1
                    uni_val_18 = college_scs
                    uni_val_110 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If

            ElseIf eme_table.Item(0).sch_status_grade = 2 Then
                uni_val_17 = 0
                uni_val_11_1 = 0
                term = term
                uni_val_16 = college_scs
                uni_val_12_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                If edu_mst.Item(0).school_age >= 3 Then
                    term = term + 1
                    uni_val_15 = college_scs
                    uni_val_13_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 4 Then
                    term = term + 1
                    uni_val_14 = college_scs
                    uni_val_14_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 6 Then
                    term = term + 1
                    uni_val_19 = college_scs
                    uni_val_19_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                    term = term + 1
                    uni_val_18 = college_scs
                    uni_val_110 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If

            ElseIf eme_table.Item(0).sch_status_grade = 1 Then
                ' Only grade 1 puts the first-year amount college_scv into slot one; higher grades
                ' use college_scs for every remaining year.
                term = term
                uni_val_17 = college_scv
                uni_val_11_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scv
                term = term + 1
                uni_val_16 = college_scs
                uni_val_12_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                If edu_mst.Item(0).school_age >= 3 Then
                    term = term + 1
                    uni_val_15 = college_scs
                    uni_val_13_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 4 Then
                    term = term + 1
                    uni_val_14 = college_scs
                    uni_val_14_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 6 Then
                    term = term + 1
                    uni_val_19 = college_scs
                    uni_val_19_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                    term = term + 1
                    uni_val_18 = college_scs
                    uni_val_110 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If

            End If

            ' For an empty status or a pre-university status, the slots are re-timed from the
            ' child's age at the base date, so inflation starts from the first university year
            ' instead of from now. Slots this block does not reach keep whatever the grade branch
            ' above set.
            If eme_table.Item(0).sch_status_mno = "" Or eme_table.Item(0).sch_status_mno = "幼稚園" Or eme_table.Item(0).sch_status_mno = "小学校" Or eme_table.Item(0).sch_status_mno = "中学校" Or eme_table.Item(0).sch_status_mno = "高校" Then
                If Not fam_stru_table.Item(0).Isfam_birthdayNull Then
                    Dim fami_birth_tmp As String()
                    Dim fam_birthday As String = fam_stru_table.Item(0).fam_birthday
                    fami_birth_tmp = Split(fam_birthday, "/")
                    ' Age counts by school year, which starts on April 1. A birthday on or before
                    ' April 1 in its year adds one year, and a base date on or before April 1
                    ' takes one away.
                    len = bd_tmp(0) - fami_birth_tmp(0)
                    If (fami_birth_tmp(1) = 4 And fami_birth_tmp(2) = 1) Or fami_birth_tmp(1) < 4 Then
                        len += 1
                    End If
                End If
                If (bd_tmp(1) = 4 And bd_tmp(2) = 1) Or bd_tmp(1) < 4 Then
                    len -= 1
                End If
                ' Sets the inflation exponent for the first university year to 19 minus that
                ' school-year age. For example, base date 2020/5/10 and birthday 2010/6/15 give
                ' len 10, so term 9. A birthday of 2010/3/15 gives len 11, so term 8.
                num = CInt(19 - len)
                term = num
                uni_val_17 = college_scv
                uni_val_11_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scv
                term = term + 1
                uni_val_16 = college_scs
                uni_val_12_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                If edu_mst.Item(0).school_age >= 3 Then
                    term = term + 1
                    uni_val_15 = college_scs
                    uni_val_13_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 4 Then
                    term = term + 1
                    uni_val_14 = college_scs
                    uni_val_14_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
                If edu_mst.Item(0).school_age >= 6 Then
                    term = term + 1
                    uni_val_19 = college_scs
                    uni_val_19_1 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                    term = term + 1
                    uni_val_18 = college_scs
                    uni_val_110 = Math.Pow((1 + ((eme_up_per) / 100)), term) * college_scs
                End If
            End If

            ' Writes all twelve slot values into the child education row identified by the plan,
            ' the pattern, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(uni_val_17, uni_val_16, uni_val_15, uni_val_14, uni_val_19, uni_val_18, uni_val_11_1, uni_val_12_1, uni_val_13_1, uni_val_14_1, uni_val_19_1, uni_val_110, CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), eme_table.Item(0).emergency_pat_no, eme_table.Item(0).child_edu_no)

            ' 初年度計表 合計呼び出し

            Dim sch_tbl As moneyDataSet.eme_chi_edu_tblDataTable
            ' Rereads rows through fixed arguments 3 and 2, so the totals include the slot values
            ' just written.
            sch_tbl = Eme_chi_edu_tblTableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), 3, 2)
            If sch_tbl.Rows.Count > 0 Then
                For i As Integer = 0 To sch_tbl.Rows.Count - 1
                    ' Each row's plain total adds the five school-stage values. The inflated total
                    ' adds all twenty-four yearly inflated values and rounds half away from zero
                    ' to a whole number, so 1234.5 becomes 1235.
                    total_kind_school_val = (sch_tbl.Item(i).kind_school_val + sch_tbl.Item(i).ele_school_val + sch_tbl.Item(i).mid_school_val + sch_tbl.Item(i).high_school_val + sch_tbl.Item(i).univ_school_val)
                    total_up_kind_school_val = Math.Round((sch_tbl.Item(i).kind1_upval + sch_tbl.Item(i).kind2_upval + sch_tbl.Item(i).kind3_upval + sch_tbl.Item(i).kind4_upval + sch_tbl.Item(i).kind5_upval + sch_tbl.Item(i).kind6_upval + sch_tbl.Item(i).ele1_upval + sch_tbl.Item(i).ele2_upval + sch_tbl.Item(i).ele3_upval + sch_tbl.Item(i).ele4_upval + sch_tbl.Item(i).ele5_upval + sch_tbl.Item(i).ele6_upval + sch_tbl.Item(i).mid1_upval + sch_tbl.Item(i).mid2_upval + sch_tbl.Item(i).mid3_upval + sch_tbl.Item(i).high1_upval + sch_tbl.Item(i).high2_upval + sch_tbl.Item(i).high3_upval + sch_tbl.Item(i).uni1_upval + sch_tbl.Item(i).uni2_upval + sch_tbl.Item(i).uni3_upval + sch_tbl.Item(i).uni4_upval + sch_tbl.Item(i).uni5_upval + sch_tbl.Item(i).uni6_upval), 0, MidpointRounding.AwayFromZero)

                Next
            End If


            ' When sch_tbl is empty, both totals remain 0, and 0 is shown and stored.
            Me.subeme_chi_edu_all_val_label3.Text = total_kind_school_val
            Me.subeme_chi_edu_all_upval_label3.Text = total_up_kind_school_val
            Eme_chi_edu_tblTableAdapter.all_val_up(total_kind_school_val, CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), eme_table.Item(0).emergency_pat_no, eme_table.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(total_up_kind_school_val, CType(Me.plan_sel_family_no.Text, Integer?), CType(Me.sel_fami_pat_no.Text, Integer?), eme_table.Item(0).emergency_pat_no, eme_table.Item(0).child_edu_no)

            ' The selector boxes are assigned before the call so that cals reads the same plan and
            ' pattern as this handler.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)


        End If

    End Sub

End Class
