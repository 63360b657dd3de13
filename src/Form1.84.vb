' Recomputes one child's elementary school costs in an emergency budget pattern each time the
' elementary amount box on the form passes validation. The handler first saves pending edits. It
' then reads the child's record, the pattern's base date, the education increase rate and the
' school cost master, and splits the entered total into a first-year amount and a per-year amount.
' Those amounts go into six grade slots, each with a nominal value and a value compounded by the
' increase rate, and all twelve are written back. The table is then re-read, its columns are
' totalled, and both totals are shown, stored and passed on through cals.
Imports System.Runtime.InteropServices.Marshal
Imports System.Data.SqlClient
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows nen, the sum of the nominal school columns, while the upval label shows zu, the
    ''' rounded sum of the compounded columns.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_val_label5 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_ele_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents Eme_chi_edu_tbl3_5TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl3_5TableAdapter
    Friend WithEvents maininc_chi_edu_all_upval_label5 As System.Windows.Forms.Label

    ''' <summary>
    ''' Validated runs only after validation was not cancelled. Each run overwrites the stored
    ''' values instead of adjusting them, so repeating it with the same input gives the same result.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_val5.Validated
        Dim edu_up_per As Decimal
        Dim sch_status_mno As String
        Dim school_age As Decimal
        Dim first_year_money As Decimal
        Dim next_year_money As Decimal
        Dim sum_money As Double
        Dim valmoney1 As Double
        Dim valmoney2 As Double
        Dim val1 As Double
        Dim val2 As Double
        Dim val3 As Double
        Dim val4 As Double
        Dim val5 As Double
        Dim val6 As Double
        Dim upval1 As Double
        Dim upval2 As Double
        Dim upval3 As Double
        Dim upval4 As Double
        Dim upval5 As Double
        Dim upval6 As Double
        ' Years of compounding for the slot being filled: the grade blocks start it at 0 and add 1
        ' per later grade, while the 幼稚園 branch starts it at grade_offset.
        Dim i As Double
        Dim up As Double
        Dim nintendo_day As Double
        Dim nen As Double
        Dim zu As Double
        Dim grade_offset As Integer
        Dim input_val As Double
        ' A non-numeric entry leaves input_val at 0, so every slot and total computed below
        ' becomes 0.
        Double.TryParse(maininc_chi_edu_ele_school_val5.Text, input_val)

        ' GetData below queries the database, so edits still held in the binding source or dataset
        ' would not be seen unless they are saved first.
        Eme_chi_edu_tbl3_5BindingSource.EndEdit()              '強制的にデータソース更新
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)    'データベース更新
'##############################################################################
' 教育　緊急予算　小学校学費データ取得
'##############################################################################
        Dim edu_tbl3_5 = Eme_chi_edu_tbl3_5TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The base date string is split on "/", and parts 0, 1 and 2 are used as year, month and
        ' day in the age check below.
        Dim base_date  As String() = Split(Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)(0).base_date, "/")
        Dim Increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        edu_up_per = Increase_budget_pay_tbl(0).education_up_per                                                    '教育費UP率($)
        '肩書き取得
        Dim fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), edu_tbl3_5(0).child_edu_fs_no)
        ' The master key is 小学校 joined with the child's school code.
        Dim edu_mst = Edu_mstTableAdapter.GetData("小学校" & edu_tbl3_5(0).ele_school_mno)            '小学校教育費取得
        ' With no master row nothing is computed, written or shown.
        If edu_mst.Rows.Count > 0 Then
            '年額計算
            If edu_tbl3_5(0).sch_status_mno = "小学校" Then     '学年
                If edu_tbl3_5(0).sch_status_grade <> 1 Then
                    ' The amount is spread evenly over the remaining years, counting the current
                    ' grade. Example: with school_age 6 and grade 3 it is divided by 4, so 100000
                    ' gives 25000 a year. Ceiling rounds up.
                    valmoney1 = Math.Ceiling(input_val / (edu_mst(0).school_age - edu_tbl3_5(0).sch_status_grade + 1))
                    valmoney2 = valmoney1
                Else
                    ' Example: first year 150000, later years 100000, school_age 6 gives 150000 +
                    ' 100000 * 5 = 650000.
                    sum_money = edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1)   '6年間の合計
                    ' The entered total is split in the master's proportions; with the numbers
                    ' above, 1300000 gives 300000 for the first year and 200000 for each later
                    ' year, which add back to 1300000.
                    valmoney1 = Math.Ceiling(input_val * edu_mst(0).first_year_money / sum_money)
                    valmoney2 = Math.Ceiling(input_val * edu_mst(0).next_year_money / sum_money)
                End If
            ElseIf edu_tbl3_5(0).sch_status_mno = "大学" Or edu_tbl3_5(0).sch_status_mno = "高校" Or edu_tbl3_5(0).sch_status_mno = "中学校" Then
                ' Children already past elementary school get no elementary cost.
                valmoney1 = 0               '学年
                valmoney2 = valmoney1
            Else
                sum_money = edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1)   '6年間の合計
                valmoney1 = Math.Ceiling(input_val * edu_mst(0).first_year_money / sum_money)
                valmoney2 = Math.Ceiling(input_val * edu_mst(0).next_year_money / sum_money)
            End If
            i = 0
            ' These blocks test only the grade. For 中学校, 高校 or 大学 they write zeros, because
            ' valmoney2 is 0. If the grade is outside 1 to 6 and the status is neither empty nor
            ' 幼稚園, all twelve values stay 0.
            If edu_tbl3_5(0).sch_status_grade = 6 Then    '学年
                val1 = 0 : upval1 = 0 : val2 = 0 : upval2 = 0 : val3 = 0 : upval3 = 0 : val4 = 0 : upval4 = 0 : val5 = 0 : upval5 = 0 : i = i : val6 = valmoney2
                ' With i still 0, a sixth grader's one remaining year is not compounded, so upval6
                ' equals valmoney2.
                upval6 = (1 + edu_up_per / 100) ^ i * valmoney2      '1年後($)
            End If
            If edu_tbl3_5(0).sch_status_grade = 5 Then    '学年
                val1 = 0 : upval1 = 0 : val2 = 0 : upval2 = 0 : val3 = 0 : upval3 = 0 : val4 = 0 : upval4 = 0 : i = i : val5 = valmoney2
                ' Example with edu_up_per 2 and valmoney2 200000: upval5 is 200000 and upval6 is
                ' 200000 * 1.02 = 204000.
                upval5 = (1 + edu_up_per / 100) ^ i * valmoney2      '1年後($)
                i = i + 1 : val6 = valmoney2                        '学年
                upval6 = (1 + edu_up_per / 100) ^ i * valmoney2     '2年後($)
            End If
            If edu_tbl3_5(0).sch_status_grade = 4 Then    '学年
                val1 = 0 : upval1 = 0 : val2 = 0 : upval2 = 0 : val3 = 0 : upval3 = 0 : i = i
                val4 = valmoney2
                ' Earlier grades are already past, so their slots are zeroed while the current and
                ' later grades get valmoney2.
                upval4 = (1 + edu_up_per / 100) ^ i * valmoney2       '1年後($)
                i = i + 1 : val5 = valmoney2                                    '学年
                upval5 = (1 + edu_up_per / 100) ^ i * valmoney2     '2年後($)
                i = i + 1 : val6 = valmoney2                                    '学年
                upval6 = (1 + edu_up_per / 100) ^ i * valmoney2     '3年後($)
            End If
            If edu_tbl3_5(0).sch_status_grade = 3 Then    '学年
                val1 = 0 : upval1 = 0 : val2 = 0 : upval2 = 0 : i = i
                val3 = valmoney2
                upval3 = (1 + edu_up_per / 100) ^ i * valmoney2      '1年後($)
                i = i + 1 : val4 = valmoney2                                    '学年
                upval4 = (1 + edu_up_per / 100) ^ i * valmoney2     '2年後($)
                i = i + 1 : val5 = valmoney2                                    '学年
                upval5 = (1 + edu_up_per / 100) ^ i * valmoney2     '3年後($)
                i = i + 1 : val6 = valmoney2                                    '学年
                upval6 = (1 + edu_up_per / 100) ^ i * valmoney2     '4年後($)
            End If
            If edu_tbl3_5(0).sch_status_grade = 2 Then    '学年
                val1 = 0 : upval1 = 0 : i = i
                val2 = valmoney2
                upval2 = (1 + edu_up_per / 100) ^ i * valmoney2     '1年後($)
                i = i + 1 : val3 = valmoney2                                    '学年
                upval3 = (1 + edu_up_per / 100) ^ i * valmoney2     '2年後($)
                i = i + 1 : val4 = valmoney2                                    '学年
                upval4 = (1 + edu_up_per / 100) ^ i * valmoney2     '3年後($)
                i = i + 1 : val5 = valmoney2                                    '学年
                upval5 = (1 + edu_up_per / 100) ^ i * valmoney2     '4年後($)
                i = i + 1 : val6 = valmoney2                                    '学年
                upval6 = (1 + edu_up_per / 100) ^ i * valmoney2     '5年後($)
            End If
            If edu_tbl3_5(0).sch_status_grade = 1 Then    '学年
                i = i
                val1 = valmoney1                                    '学年
                ' Only a first grader's current slot uses the first-year amount valmoney1; every
                ' later slot uses valmoney2.
                upval1 = (1 + edu_up_per / 100) ^ i * valmoney1 '現在($)
                i = i + 1 : val2 = valmoney2                                    '学年
                upval2 = (1 + edu_up_per / 100) ^ i * valmoney2     '1年後($)
                i = i + 1 : val3 = valmoney2                                    '学年
                upval3 = (1 + edu_up_per / 100) ^ i * valmoney2      '2年後($)
                i = i + 1 : val4 = valmoney2                                    '学年
                upval4 = (1 + edu_up_per / 100) ^ i * valmoney2      '3年後($)
                i = i + 1 : val5 = valmoney2                                    '学年
                upval5 = (1 + edu_up_per / 100) ^ i * valmoney2     '4年後($)
                i = i + 1 : val6 = valmoney2                        '学年
                upval6 = (1 + edu_up_per / 100) ^ i * valmoney2     '5年後($)
            End If
            ' This branch overwrites all twelve values set by whichever grade block ran, because a
            ' child not yet in school has not started any grade.
            If edu_tbl3_5(0).sch_status_mno = "" Or edu_tbl3_5(0).sch_status_mno = "幼稚園" Then
                If Not fam_stru_tbl(0).Isfam_birthdayNull Then
                    Dim nintendo As String() = Split(fam_stru_tbl(0).fam_birthday, "/")
                    ' The year parts are strings, converted to numbers by the subtraction. If the
                    ' birthday is null, the difference stays 0.
                    nintendo_day = base_date(0) - nintendo(0)
                    ' And binds tighter than Or, so this reads as (month 4 and day 1) or month
                    ' before 4. Such a birthday counts one year more.
                    If nintendo(1) = 4 And
                        nintendo(2) = 1 Or
                        nintendo(1) < 4 Then
                        nintendo_day = nintendo_day + 1
                    End If
                End If
                ' When the base date itself falls on or before month 4 day 1, the current school
                ' year has not turned over yet, so one year is taken off.
                If base_date(1) = 4 And
                    base_date(2) = 1 Or
                    base_date(1) < 4 Then
                    nintendo_day = nintendo_day - 1
                End If
                ' Example: a year difference of 5 with neither date early gives nintendo_day 5 and
                ' offset 2, so upval1 at a rate of 2 is valmoney1 * 1.02 ^ 2. A null birthday
                ' gives offset 7, or 8 with an early base date.
                grade_offset = 7 - nintendo_day         '学年

                i = grade_offset
                val1 = valmoney1
                upval1 = (1 + edu_up_per / 100) ^ i * valmoney1     '現在($)
                i = i + 1 : val2 = valmoney2                        '学年
                upval2 = (1 + edu_up_per / 100) ^ i * valmoney2     '1年後($)
                i = i + 1 : val3 = valmoney2                        '学年
                upval3 = (1 + edu_up_per / 100) ^ i * valmoney2     '2年後($)
                i = i + 1 : val4 = valmoney2                        '学年
                upval4 = (1 + edu_up_per / 100) ^ i * valmoney2     '3年後($)
                i = i + 1 : val5 = valmoney2                        '学年
                upval5 = (1 + edu_up_per / 100) ^ i * valmoney2     '4年後($)
                i = i + 1 : val6 = valmoney2                        '学年
                upval6 = (1 + edu_up_per / 100) ^ i * valmoney2     '5年後($)
            End If
            ' Writes the six nominal and six compounded values to the row found by family,
            ' pattern, emergency pattern and child numbers.
            Eme_chi_edu_tblTableAdapter.ele_val_up(val1, val2, val3, val4, val5, val6, upval1, upval2, upval3, upval4, upval5, upval6,
                                                   plan_sel_family_no.Text, sel_fami_pat_no.Text, edu_tbl3_5(0).emergency_pat_no, edu_tbl3_5(0).child_edu_no)
            ' Reads the rows back for the same family and pattern, with the fixed arguments 5 and
            ' 3, so the totals include the values just written.
            Dim eme_chi_edu_tbl3_5 = Eme_chi_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(5, Integer?), CType(3, Integer?))
            If eme_chi_edu_tbl3_5.Rows.Count > 0 Then
                ' Each pass replaces nen and zu, so the lines after the loop use the last row's
                ' totals. With no rows both stay 0.
                For i1 = 0 To eme_chi_edu_tbl3_5.Rows.Count - 1
                    ' The yearly total is the sum of the five nominal school columns, without
                    ' rounding.
                    nen = eme_chi_edu_tbl3_5(i1).kind_school_val + eme_chi_edu_tbl3_5(i1).ele_school_val + eme_chi_edu_tbl3_5(i1).mid_school_val + eme_chi_edu_tbl3_5(i1).high_school_val + eme_chi_edu_tbl3_5(i1).univ_school_val '年額計算
                    ' AwayFromZero rounds halves up in size, so 2.5 becomes 3 rather than the
                    ' default 2.
                    zu = Math.Round((eme_chi_edu_tbl3_5(i1).kind1_upval + eme_chi_edu_tbl3_5(i1).kind2_upval + eme_chi_edu_tbl3_5(i1).kind3_upval + eme_chi_edu_tbl3_5(i1).kind4_upval + eme_chi_edu_tbl3_5(i1).kind5_upval + eme_chi_edu_tbl3_5(i1).kind6_upval + eme_chi_edu_tbl3_5(i1).ele1_upval +
                                         eme_chi_edu_tbl3_5(i1).ele2_upval + eme_chi_edu_tbl3_5(i1).ele3_upval + eme_chi_edu_tbl3_5(i1).ele4_upval + eme_chi_edu_tbl3_5(i1).ele5_upval + eme_chi_edu_tbl3_5(i1).ele6_upval + eme_chi_edu_tbl3_5(i1).mid1_upval + eme_chi_edu_tbl3_5(i1).mid2_upval + eme_chi_edu_tbl3_5(i1).mid3_upval +
                                         eme_chi_edu_tbl3_5(i1).high1_upval + eme_chi_edu_tbl3_5(i1).high2_upval + eme_chi_edu_tbl3_5(i1).high3_upval + eme_chi_edu_tbl3_5(i1).uni1_upval + eme_chi_edu_tbl3_5(i1).uni2_upval + eme_chi_edu_tbl3_5(i1).uni3_upval + eme_chi_edu_tbl3_5(i1).uni4_upval +
                                         eme_chi_edu_tbl3_5(i1).uni5_upval + eme_chi_edu_tbl3_5(i1).uni6_upval), 0, MidpointRounding.AwayFromZero) '年額計算　　=R(O(V)+P(V)+Q(V)+R(V)+S(V)+T(V)+U(V)+W(V)+X(V)+Y(V)+Z(V)+AA(V)+AB(V)+AC(V)+AD(V)+AE(V)+AF(V)+AG(V)+AH(V)+AI(V)+AJ(V)+AK(V)+AL(V)+AM(V)+AN(V)+AO(V)+AP(V)+AQ(V)+AR(V)+AS(V),0)
                Next i1
            End If
            ' The Double totals are converted to text for display.
            maininc_chi_edu_all_val_label5.Text = nen
            maininc_chi_edu_all_upval_label5.Text = zu

            ' The same two totals shown on the labels are stored, keyed like the twelve values
            ' above.
            Eme_chi_edu_tblTableAdapter.all_val_up(nen, plan_sel_family_no.Text, sel_fami_pat_no.Text, edu_tbl3_5(0).emergency_pat_no, edu_tbl3_5(0).child_edu_no)    'DBに書き込み
            Eme_chi_edu_tblTableAdapter.upall_val_up(zu, plan_sel_family_no.Text, sel_fami_pat_no.Text, edu_tbl3_5(0).emergency_pat_no, edu_tbl3_5(0).child_edu_no)    'DBに書き込み
            ' cals receives the two selector controls before the call, so it works with the same
            ' family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)

        End If
    End Sub
End Class
