' Recalculates and stores one child's six yearly elementary-school costs after the
' elementary-school total box is validated. The handler saves pending edits, then reads the plan's
' base date, the education increase percentage, the child's family record and a school master row.
' It splits the entered total into per-grade amounts and growth-adjusted amounts, and writes those
' twelve values through Eme_chi_edu_tblTableAdapter. It then re-reads the stored rows, totals
' them, shows the totals in two labels, writes them back and finally runs a calculation on cals.
' Every query is keyed by the texts of plan_sel_family_no and sel_fami_pat_no.
Option Strict Off
Option Explicit On

Imports System.IO.File
Imports System.Data.SqlServerCe
Imports System
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_all_val_label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Validated event drives the whole recalculation below, and its text is read as the
    ''' elementary-school total.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_ele_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents Eme_chi_edu_tbl2_5TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl2_5TableAdapter
    Friend WithEvents subeme_chi_edu_all_upval_label5 As System.Windows.Forms.Label

    ''' <summary>
    ''' Validated fires whenever focus leaves an accepted entry, so the stored yearly values and
    ''' totals are rewritten even when the text has not changed.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_school_val5_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles subeme_chi_edu_ele_school_val5.Validated

        ' Committing and saving first means the GetData queries below read the value just typed
        ' rather than the previously stored one.
        Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim ele_school_val As Double
        ' TryParse leaves ele_school_val at 0 when the text is not a number, so a blank box gives
        ' zero yearly amounts rather than an error.
        Double.TryParse(subeme_chi_edu_ele_school_val5.Text, ele_school_val)

        Dim eme_chi_edu_tbl2_5_tbl5_sel_row As MoneyDataSet.eme_chi_edu_tbl2_5DataTable = Eme_chi_edu_tbl2_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim lfam_pat_tbl_sel_row As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split on "/" into year, month and day, used by the April 1 checks further
        ' down. Each Item(0) access in this block throws if its query returns no rows.
        Dim base_date As String() = Split(lfam_pat_tbl_sel_row.Item(0).base_date, "/")
        Dim eme_chi_edu_lfam_pat_tbl_sel_row As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage, so a value of 2 gives a yearly growth factor of 1.02.
        Dim up_per As Decimal = eme_chi_edu_lfam_pat_tbl_sel_row.Item(0).education_up_per

        Dim str_edu_data As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).child_edu_fs_no)

        ' The master row is looked up by the literal "小学校" joined with this row's ele_school_mno.
        Dim edu_mst_name As String = "小学校" + eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).ele_school_mno

        Dim edu_mst_data As MoneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(edu_mst_name)
        Dim ele_sch_val As Double
        Dim ele_sch_val1 As Double
        Dim tmp_grade_up As Double
        Dim ele1_val As Double
        Dim ele2_val As Double
        Dim ele3_val As Double
        Dim ele4_val As Double
        Dim ele5_val As Double
        Dim ele6_val As Double
        Dim ele1_upval As Double
        Dim ele2_upval As Double
        Dim ele3_upval As Double
        Dim ele4_upval As Double
        Dim ele5_upval As Double
        Dim ele6_upval As Double

        Dim get_all_val As Double
        Dim get_up_all_val As Double

        ' Without a matching master row nothing is recalculated or stored, apart from the save
        ' above.
        If edu_mst_data.Rows.Count > 0 Then
            If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_mno = "小学校" Then
                If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_grade <> 1 Then
                    ' The total is spread evenly over the remaining years, which are school_age
                    ' minus the current grade plus one. For example, a total of 600000 with
                    ' school_age 6 at grade 4 gives 600000 / 3 = 200000 for each of grades 4 to 6.
                    ' Ceiling rounds any remainder up.
                    ele_sch_val = Math.Ceiling(ele_school_val / (edu_mst_data.Item(0).school_age - eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_grade + 1))
                    ele_sch_val1 = ele_sch_val
                Else
                    ' The total is split in proportion to first_year_money for the first year and
                    ' next_year_money for each later year. For example, first 150, next 100 and
                    ' school_age 6 give weights summing to 650, so 650000 becomes 150000 for grade
                    ' 1 and 100000 for each later grade.
                    tmp_grade_up = edu_mst_data.Item(0).first_year_money + edu_mst_data.Item(0).next_year_money * (edu_mst_data.Item(0).school_age - 1)
                    ele_sch_val = Math.Ceiling(ele_school_val * edu_mst_data.Item(0).first_year_money / tmp_grade_up)
                    ele_sch_val1 = Math.Ceiling(ele_school_val * edu_mst_data.Item(0).next_year_money / tmp_grade_up)
                End If
            ElseIf eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_mno = "大学" Or eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_mno = "高校" _
                Or eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_mno = "中学校" Then
                ' A status of "大学", "高校" or "中学校" gives zero for every elementary year.
                ele_sch_val = 0
                ele_sch_val1 = ele_sch_val
            Else
                ' Any other status uses the same weighted split as grade 1, and the block near the
                ' end replaces the yearly values.
                tmp_grade_up = edu_mst_data.Item(0).first_year_money + edu_mst_data.Item(0).next_year_money * (edu_mst_data.Item(0).school_age - 1)
                ele_sch_val = Math.Ceiling(ele_school_val * edu_mst_data.Item(0).first_year_money / tmp_grade_up)
                ele_sch_val1 = Math.Ceiling(ele_school_val * edu_mst_data.Item(0).next_year_money / tmp_grade_up)
            End If

            ' i is the exponent of the growth factor, and each later year gets one more year of
            ' increase.
            Dim i As Double
            i = 0
            '６学年の場合
            If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_grade = 6 Then
                ' The grade blocks test only sch_status_grade, not sch_status_mno. A "中学校", "高校"
                ' or "大学" status with a grade from 1 to 6 lands in one of them and stores zeros,
                ' while a grade outside 1 to 6 leaves all twelve values at 0.
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                ele5_val = 0
                ele5_upval = 0
                i = i
                ele6_val = ele_sch_val1
                ' With i at 0, the current year's adjusted value equals its plain value.
                ele6_upval = (1 + up_per / 100) ^ i * ele_sch_val1
            End If

            '5学年の場合
            If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                i = i
                ele5_val = ele_sch_val1
                ele5_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele6_val = ele_sch_val1
                ' For example, up_per 2 and 200000 per year give ele5_upval 200000 and ele6_upval
                ' 1.02 × 200000 = 204000.
                ele6_upval = (1 + up_per / 100) ^ i * ele_sch_val1
            End If

            If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                i = i
                ele4_val = ele_sch_val1
                ele4_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele5_val = ele_sch_val1
                ele5_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele6_val = ele_sch_val1
                ele6_upval = (1 + up_per / 100) ^ i * ele_sch_val1
            End If

            '3学年の場合
            If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                i = i
                ele3_val = ele_sch_val1
                ele3_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele4_val = ele_sch_val1
                ele4_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele5_val = ele_sch_val1
                ele5_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele6_val = ele_sch_val1
                ele6_upval = (1 + up_per / 100) ^ i * ele_sch_val1
            End If

            '2学年の場合
            If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0
                i = i
                ele2_val = ele_sch_val1
                ele2_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele3_val = ele_sch_val1
                ele3_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele4_val = ele_sch_val1
                ele4_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele5_val = ele_sch_val1
                ele5_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele6_val = ele_sch_val1
                ele6_upval = (1 + up_per / 100) ^ i * ele_sch_val1
            End If

            '1学年の場合
            If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_grade = 1 Then
                i = i
                ' Only grade 1 uses ele_sch_val, the first-year share; grades 2 to 6 use the
                ' later-year share ele_sch_val1.
                ele1_val = ele_sch_val
                ele1_upval = (1 + up_per / 100) ^ i * ele_sch_val
                i += 1
                ele2_val = ele_sch_val1
                ele2_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele3_val = ele_sch_val1
                ele3_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele4_val = ele_sch_val1
                ele4_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele5_val = ele_sch_val1
                ele5_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele6_val = ele_sch_val1
                ele6_upval = (1 + up_per / 100) ^ i * ele_sch_val1
            End If

            ' The child is not in elementary school yet. The exponent starts at the number of years until
            ' grade 1, and all six values are overwritten.
            If eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_mno <> "小学校" And eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_mno <> "大学" _
                And eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_mno <> "高校" And eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).sch_status_mno <> "中学校" Then
                '現在子供の年齢式
                Dim sent_child_age As Double

                ' With no birthday, sent_child_age stays 0 before the base-date adjustment.
                If Not str_edu_data.Item(0).Isfam_birthdayNull Then
                    Dim child_birth_date As String()
                    Dim child_birth_date1 As String = str_edu_data.Item(0).fam_birthday
                    child_birth_date = Split(child_birth_date1, "/")
                    ' With Option Strict Off, the year strings are converted implicitly and
                    ' subtracted as numbers.
                    sent_child_age = base_date(0) - child_birth_date(0)
                    ' A birth on or before April 1 (a month below 4, or April 1 itself) adds one
                    ' year, and a base date on or before April 1 removes one. The age is therefore
                    ' counted by April 1 boundaries rather than by calendar years.
                    If (child_birth_date(1) = 4 And child_birth_date(2) = 1) Or child_birth_date(1) < 4 Then
                        sent_child_age = sent_child_age + 1
                    End If
                End If
                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then
                    sent_child_age = sent_child_age - 1
                End If
                Dim get_child_age As Integer
                ' For example, if the base year minus the birth year is 4, birth month 6 and base
                ' month 5 give no adjustment, so i starts at 3. A birth month of 2 would add a
                ' year and start i at 2. At 2% a start of 3 makes ele1_upval 1.02^3 times the
                ' first-year share.
                get_child_age = 7 - sent_child_age
                i = get_child_age
                ele1_val = ele_sch_val
                ele1_upval = (1 + up_per / 100) ^ i * ele_sch_val
                i += 1
                ele2_val = ele_sch_val1
                ele2_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele3_val = ele_sch_val1
                ele3_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele4_val = ele_sch_val1
                ele4_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele5_val = ele_sch_val1
                ele5_upval = (1 + up_per / 100) ^ i * ele_sch_val1
                i += 1
                ele6_val = ele_sch_val1
                ele6_upval = (1 + up_per / 100) ^ i * ele_sch_val1
            End If

            ' The twelve values are stored on the eme_chi_edu_tbl row identified by the plan keys
            ' plus this row's emergency_pat_no and child_edu_no, before the totals are re-read.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).emergency_pat_no, eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).child_edu_no)

            ' Reading back after the update lets the sums include the new elementary values
            ' together with the other stages already stored; 5 and 2 are fixed query arguments.
            Dim eme_chi_edu_tbl2_5 As MoneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 2)

            If eme_chi_edu_tbl2_5.Rows.Count > 0 Then
                Dim i1 As Integer

                ' Each pass overwrites the totals rather than adding to them, so the values shown
                ' and stored come from the last row returned. With no rows, both totals stay 0.
                For i1 = 0 To eme_chi_edu_tbl2_5.Rows.Count - 1
                    get_all_val = eme_chi_edu_tbl2_5.Item(i1).kind_school_val + eme_chi_edu_tbl2_5.Item(i1).ele_school_val + eme_chi_edu_tbl2_5.Item(i1).mid_school_val + eme_chi_edu_tbl2_5.Item(i1).high_school_val + eme_chi_edu_tbl2_5.Item(i1).univ_school_val
                    ' The adjusted total adds all 24 yearly adjusted values and rounds to a whole
                    ' number, with halves rounded away from zero. The plain total above adds the
                    ' five stage totals without rounding.
                    get_up_all_val = Math.Round(eme_chi_edu_tbl2_5.Item(i1).kind1_upval + eme_chi_edu_tbl2_5.Item(i1).kind2_upval + eme_chi_edu_tbl2_5.Item(i1).kind3_upval + eme_chi_edu_tbl2_5.Item(i1).kind4_upval + eme_chi_edu_tbl2_5.Item(i1).kind5_upval + eme_chi_edu_tbl2_5.Item(i1).kind6_upval + eme_chi_edu_tbl2_5.Item(i1).ele1_upval + eme_chi_edu_tbl2_5.Item(i1).ele2_upval + eme_chi_edu_tbl2_5.Item(i1).ele3_upval + eme_chi_edu_tbl2_5.Item(i1).ele4_upval + eme_chi_edu_tbl2_5.Item(i1).ele5_upval + eme_chi_edu_tbl2_5.Item(i1).ele6_upval + eme_chi_edu_tbl2_5.Item(i1).mid1_upval + eme_chi_edu_tbl2_5.Item(i1).mid2_upval + eme_chi_edu_tbl2_5.Item(i1).mid3_upval + eme_chi_edu_tbl2_5.Item(i1).high1_upval + eme_chi_edu_tbl2_5.Item(i1).high2_upval + eme_chi_edu_tbl2_5.Item(i1).high3_upval + eme_chi_edu_tbl2_5.Item(i1).uni1_upval + eme_chi_edu_tbl2_5.Item(i1).uni2_upval + eme_chi_edu_tbl2_5.Item(i1).uni3_upval + eme_chi_edu_tbl2_5.Item(i1).uni4_upval + eme_chi_edu_tbl2_5.Item(i1).uni5_upval + eme_chi_edu_tbl2_5.Item(i1).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' With Option Strict Off, the Double totals convert implicitly to label text.
            subeme_chi_edu_all_val_label5.Text = get_all_val
            subeme_chi_edu_all_upval_label5.Text = get_up_all_val

            ' Both totals go to the same row that received the yearly values.
            Eme_chi_edu_tblTableAdapter.all_val_up(get_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).emergency_pat_no, eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(get_up_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).emergency_pat_no, eme_chi_edu_tbl2_5_tbl5_sel_row.Item(0).child_edu_no)
            ' cals is given the same family and pattern controls used by every query here, and is
            ' then called with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
