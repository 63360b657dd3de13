' Recomputes the university-stage education cost for one child after the monthly amount box is
' validated, then stores and totals it. The handler first saves the bound edits. It then reads the
' child's education row, the plan's base date, the education increase rate and the child's family
' record, and looks up a university master row. From that master row it splits the entered amount
' into a first-year figure and a later-year figure and lays them over up to six study years with
' compound yearly increases. It writes the twelve values back, re-reads the child rows to refresh
' the totals, and hands the plan selectors to the shared calculator for a full recalculation.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices.Marshal
Imports System.Object

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The monthly amount box whose Validated event drives the university cost recalculation.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_college_school_val2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' 学資保険月間支払額入力後処理
    ''' </summary>
    Private Sub subeme_chi_edu_college_school_val2_Validated(sender As System.Object, e As System.EventArgs) Handles subeme_chi_edu_college_school_val2.Validated
        Dim cost As Double                                  '入力額
        Dim edu_up_per As Decimal                           '教育費上昇率
        Dim cost_u As Double
        Dim cost_n As Double
        ' Non-numeric text leaves cost at zero, so every derived yearly amount is then zero as
        ' well.
        If IsNumeric(Me.subeme_chi_edu_college_school_val2.Text) Then cost = CDbl(Me.subeme_chi_edu_college_school_val2.Text)

        'データバインドビューの更新
        Me.Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        'データベースに書き出し
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        'データセット（データテーブル）の定義
        Dim er2_dt As moneyDataSet.eme_chi_edu_tbl2_2DataTable
        Dim fph_dt As moneyDataSet.fam_pat_tblDataTable
        Dim cb_dt As moneyDataSet.increase_budget_pay_tblDataTable
        Dim far_dt As moneyDataSet.fam_stru_tblDataTable
        Dim em_dt As moneyDataSet.edu_mstDataTable
        Dim er_dt As moneyDataSet.eme_chi_edu_tblDataTable

        'データの取得
        er2_dt = Eme_chi_edu_tbl2_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        fph_dt = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" and read as year, month, day: element 0 feeds the year gap
        ' and elements 1 and 2 the April test further down.
        Dim com_date() As String = Split(fph_dt.Item(0).base_date, "/")
        cb_dt = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Only the first row of each fetched table is used; an empty result makes Item(0) throw
        ' before anything is calculated.
        edu_up_per = cb_dt.Item(0).education_up_per
        far_dt = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, er2_dt(0).child_edu_fs_no)

        '学資保険金等データ取得
        If er2_dt(0).collenge_mno = "国立" Then
            ' The national branch and the fallback build the same key, "大学" plus the college type;
            ' only a private college with a non-empty study type appends that study type to the
            ' key.
            em_dt = Edu_mstTableAdapter.GetData("大学" + er2_dt(0).collenge_mno)
        ElseIf er2_dt(0).collenge_mno = "私立" And er2_dt(0).study_mno <> "" Then
            em_dt = Edu_mstTableAdapter.GetData("大学" + er2_dt(0).collenge_mno + er2_dt(0).study_mno)
        Else
            em_dt = Edu_mstTableAdapter.GetData("大学" + er2_dt(0).collenge_mno)
        End If

        ' With no matching master row nothing further is calculated or written, though the edits
        ' saved above stay in the database.
        If em_dt.Rows.Count > 0 Then
            ' A working-adult entry zeroes both the first-year and later-year amounts, so every
            ' yearly value written below is zero.
            If er2_dt(0).collenge_mno = "社会人" Then
                '社会人（大学）の処理
                cost_u = 0
                cost_n = cost_u
            Else
                If er2_dt(0).sch_status_mno = "大学" Then               '入力学校が大学の場合
                    '入力学校学年が大学０年(未入学２年の場合）
                    If er2_dt(0).sch_status_grade <> 1 Then
                        ' For a university entry past grade 1, the amount is spread evenly over
                        ' school_age minus grade plus one remaining years and rounded up. For
                        ' 1,000,000 with school_age 4 and grade 2 this is 1,000,000 / 3, giving
                        ' 333,334 for each year. If the grade exceeds school_age, both amounts
                        ' stay zero.
                        If em_dt(0).school_age >= er2_dt(0).sch_status_grade Then
                            cost_u = Math.Ceiling(cost / (em_dt(0).school_age - er2_dt(0).sch_status_grade + 1))
                            cost_n = cost_u
                        End If
                    Else
                        '入力学校学年が大学１年(未入学１年の場合）
                        If er2_dt(0).area_mno = "仕送り" Then
                            ' For a grade 1 university entry, the amount is split in proportion to
                            ' the master's first-year and later-year costs. When the area is the
                            ' allowance type, the allowance money is added to each of those costs.
                            Dim cnt_all_val_wik As Double
                            ' The total weight is one first year plus school_age minus one later
                            ' years, allowance included; it is the common denominator for both
                            ' shares.
                            cnt_all_val_wik = CDbl(em_dt(0).first_year_money + em_dt(0).send_money + (em_dt(0).next_year_money + em_dt(0).send_money) * (em_dt(0).school_age - 1))
                            cost_u = Math.Ceiling(cost * CDbl(em_dt(0).first_year_money + em_dt(0).send_money) / cnt_all_val_wik)
                            cost_n = Math.Ceiling(cost * CDbl(em_dt(0).next_year_money + em_dt(0).send_money) / cnt_all_val_wik)
                        Else
                            Dim cnt_all_val_wok As Double
                            ' Without allowance, first_year_money 1,000,000, next_year_money
                            ' 800,000 and school_age 4 give a total of 3,400,000. An amount of
                            ' 1,700,000 then yields cost_u 500,000 and cost_n 400,000, both
                            ' rounded up.
                            cnt_all_val_wok = CDbl(em_dt(0).first_year_money + em_dt(0).next_year_money * (em_dt(0).school_age - 1))
                            cost_u = Math.Ceiling(cost * CDbl(em_dt(0).first_year_money) / cnt_all_val_wok)
                            cost_n = Math.Ceiling(cost * CDbl(em_dt(0).next_year_money) / cnt_all_val_wok)
                        End If
                    End If
                Else
                    ' Any school status other than university uses the same proportional
                    ' first-year and later-year split as a university grade 1 entry.
                    If er2_dt(0).area_mno = "仕送り" Then
                        Dim cnt_all_val_wik As Double
                        cnt_all_val_wik = CDbl(em_dt(0).first_year_money + em_dt(0).send_money + (em_dt(0).next_year_money + em_dt(0).send_money) * (em_dt(0).school_age - 1))
                        cost_u = Math.Ceiling(cost * CDbl(em_dt(0).first_year_money + em_dt(0).send_money) / cnt_all_val_wik)
                        cost_n = Math.Ceiling(cost * CDbl(em_dt(0).next_year_money + em_dt(0).send_money) / cnt_all_val_wik)
                    Else
                        Dim cnt_all_val_wok As Double
                        cnt_all_val_wok = CDbl(em_dt(0).first_year_money + em_dt(0).next_year_money * (em_dt(0).school_age - 1))
                        cost_u = Math.Ceiling(cost * CDbl(em_dt(0).first_year_money) / cnt_all_val_wok)
                        cost_n = Math.Ceiling(cost * CDbl(em_dt(0).next_year_money) / cnt_all_val_wok)
                    End If
                End If
            End If

            ' cnt is the exponent for the yearly increase. Each slot value uN_val is its base cost
            ' times (1 + rate / 100) raised to cnt, and cnt grows by one per later year. Slots not
            ' assigned in a branch keep the Double default of zero.
            Dim cnt As Double
            cnt = 0
            Dim u1_val As Double
            Dim u2_val As Double
            Dim u3_val As Double
            Dim u4_val As Double
            Dim u5_val As Double
            Dim u6_val As Double

            Dim cost1 As Double
            Dim cost2 As Double
            Dim cost3 As Double
            Dim cost4 As Double
            Dim cost5 As Double
            Dim cost6 As Double

            ' Each grade block zeroes the years already passed, gives the current grade's year
            ' exponent 0 and raises the exponent by one per following year. Grade 6 fills only
            ' year six, and only when school_age is at least 6.
            If er2_dt(0).sch_status_grade = 6 Then
                cost1 = 0
                u1_val = 0
                cost2 = 0
                u2_val = 0
                ' Years three and four are gated by school_age reaching 3 and 4. Years five and
                ' six share a single test for school_age of at least 6, so a five-year course
                ' fills no slot beyond four.
                If em_dt(0).school_age >= 3 Then
                    cost3 = 0
                    u3_val = 0
                End If
                If em_dt(0).school_age >= 4 Then
                    cost4 = 0
                    u4_val = 0
                End If
                If em_dt(0).school_age >= 6 Then
                    cost5 = 0
                    u5_val = 0
                    cnt = cnt + 0
                    cost6 = cost_n
                    u6_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
            End If
            ' For grade 5 with a rate of 2 and cost_n of 400,000, year five gets 400,000 and year
            ' six gets 400,000 times 1.02, which is 408,000.
            If er2_dt(0).sch_status_grade = 5 Then
                cost1 = 0
                u1_val = 0
                cost2 = 0
                u2_val = 0
                If em_dt(0).school_age >= 3 Then
                    cost3 = 0
                    u3_val = 0
                End If
                If em_dt(0).school_age >= 4 Then
                    cost4 = 0
                    u4_val = 0
                End If
                If em_dt(0).school_age >= 6 Then
                    cnt = cnt + 0
                    cost5 = cost_n
                    u5_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                    cnt = cnt + 1
                    cost6 = cost_n
                    u6_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
            End If
            If er2_dt(0).sch_status_grade = 4 Then
                cost1 = 0
                u1_val = 0
                cost2 = 0
                u2_val = 0
                If em_dt(0).school_age >= 3 Then
                    cost3 = 0
                    u3_val = 0
                End If
                If em_dt(0).school_age >= 4 Then
                    cnt = cnt + 0
                    cost4 = cost_n
                    u4_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 6 Then
                    cnt = cnt + 1
                    cost5 = cost_n
                    u5_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                    cnt = cnt + 1
                    cost6 = cost_n
                    u6_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
            End If
            If er2_dt(0).sch_status_grade = 3 Then
                cost1 = 0
                u1_val = 0
                cost2 = 0
                u2_val = 0
                If em_dt(0).school_age >= 3 Then
                    cnt = cnt + 0
                    cost3 = cost_n
                    u3_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 4 Then
                    cnt = cnt + 1
                    cost4 = cost_n
                    u4_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 6 Then
                    cnt = cnt + 1
                    cost5 = cost_n
                    u5_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                    cnt = cnt + 1
                    cost6 = cost_n
                    u6_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
            End If
            If er2_dt(0).sch_status_grade = 2 Then
                cost1 = 0
                u1_val = 0
                cnt = cnt + 0
                cost2 = cost_n
                u2_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                If em_dt(0).school_age >= 3 Then
                    cnt = cnt + 1
                    cost3 = cost_n
                    u3_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 4 Then
                    cnt = cnt + 1
                    cost4 = cost_n
                    u4_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 6 Then
                    cnt = cnt + 1
                    cost5 = cost_n
                    u5_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                    cnt = cnt + 1
                    cost6 = cost_n
                    u6_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
            End If
            ' Grade 1 is the only grade-based block that puts the first-year amount cost_u into
            ' year one; the later years use cost_n.
            If er2_dt(0).sch_status_grade = 1 Then
                cnt = cnt + 0
                cost1 = cost_u
                u1_val = cost_u * (1 + edu_up_per / 100) ^ cnt
                cnt = cnt + 1
                cost2 = cost_n
                u2_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                If em_dt(0).school_age >= 3 Then
                    cnt = cnt + 1
                    cost3 = cost_n
                    u3_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 4 Then
                    cnt = cnt + 1
                    cost4 = cost_n
                    u4_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 6 Then
                    cnt = cnt + 1
                    cost5 = cost_n
                    u5_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                    cnt = cnt + 1
                    cost6 = cost_n
                    u6_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
            End If
            ' Entries whose status is empty or kindergarten through high school are handled again
            ' here. This overwrites the slots set by any grade block above. The starting exponent
            ' comes from the child's age gap rather than zero.
            If er2_dt(0).sch_status_mno = "" Or er2_dt(0).sch_status_mno = "幼稚園" Or er2_dt(0).sch_status_mno = "小学校" Or er2_dt(0).sch_status_mno = "中学校" Or er2_dt(0).sch_status_mno = "高校" Then
                '入力学校が高卒以下の場合 入力学校の現時点での学年を求めて4月以降の費用を求める
                Dim nen_dif As Double
                ' Without a birthday on the family record the year gap starts at zero.
                If Not far_dt(0).Isfam_birthdayNull Then
                    Dim fam_bir_nen() As String = Split(far_dt(0).fam_birthday, "/")  '入力家族の誕生年月日の取得
                    nen_dif = com_date(0) - fam_bir_nen(0)                            '入力家族の誕生年と基準年の年度の差の算出
                    ' A birthday in January through March, or on April 1, adds one to the gap.
                    If (CDbl(fam_bir_nen(1)) = 4 And CDbl(fam_bir_nen(2)) = 1) Or (CDbl(fam_bir_nen(1)) < 4) Then
                        '入力家族が４月１日生れの場合入力日の年度が小学校１年となる
                        nen_dif = nen_dif + 1
                    End If
                End If
                ' A base date in January through March, or on April 1, subtracts one from the gap.
                If (CDbl(com_date(1)) = 4 And CDbl(com_date(2)) = 1) Or (CDbl(com_date(1)) < 4) Then
                    '基準日付が4月の場合求めた年度が小学校１年となる
                    nen_dif = nen_dif - 1
                End If
                Dim now_sch_grade As Integer
                ' The starting exponent is 19 minus the gap. A gap of 10, with birthday and base
                ' date both after April 1, gives 9 for year one and 10 for year two. A missing
                ' birthday with a base date after April 1 gives 19.
                now_sch_grade = 19 - nen_dif                                          '入力家族の入力現時点での学校の学年を算出
                cnt = now_sch_grade
                cost1 = cost_u
                u1_val = cost_u * (1 + edu_up_per / 100) ^ cnt
                cnt = cnt + 1
                cost2 = cost_n
                u2_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                If em_dt(0).school_age >= 3 Then
                    cnt = cnt + 1
                    cost3 = cost_n
                    u3_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 4 Then
                    cnt = cnt + 1
                    cost4 = cost_n
                    u4_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
                If em_dt(0).school_age >= 6 Then
                    cnt = cnt + 1
                    cost5 = cost_n
                    u5_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                    cnt = cnt + 1
                    cost6 = cost_n
                    u6_val = cost_n * (1 + edu_up_per / 100) ^ cnt
                End If
            End If
            '大学教育費　更新
            Eme_chi_edu_tblTableAdapter.uni_val_up(cost1, cost2, cost3, cost4, cost5, cost6, u1_val, u2_val, u3_val, u4_val, u5_val, u6_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, er2_dt(0).emergency_pat_no, er2_dt(0).child_edu_no)

            Dim er_dt2 As moneyDataSet.eme_chi_edu_tblDataTable
            Dim all_val As Double
            Dim up_all_val As Double
            ' Re-reads the child education rows, now including the update just written, with the
            ' fixed arguments 2 and 2.
            er_dt2 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 2)
            Dim nunvwn As Integer
            Dim nunvck As Integer
            Dim nusuu As Integer
            Dim unvck As Integer
            Dim now_wan As Integer
            Dim now_sch As Integer
            Dim unvwn As Integer

            If er_dt2.Rows.Count > 0 Then
                Dim er_dt2_cnt As Integer
                er_dt2_cnt = er_dt2.Rows.Count - 1
                For v_cnt As Integer = 0 To er_dt2_cnt
                    all_val = er_dt2.Item(v_cnt).kind_school_val + er_dt2.Item(v_cnt).ele_school_val + er_dt2.Item(v_cnt).mid_school_val + er_dt2.Item(v_cnt).high_school_val + er_dt2.Item(v_cnt).univ_school_val
                    ' all_val sums the five school-level totals of a row. up_all_val sums the
                    ' row's 24 increased yearly values, rounded to whole units with halves away
                    ' from zero. With no rows, both stay zero.
                    up_all_val = Math.Round(er_dt2.Item(v_cnt).kind1_upval + er_dt2.Item(v_cnt).kind2_upval + er_dt2.Item(v_cnt).kind3_upval + er_dt2.Item(v_cnt).kind4_upval + er_dt2.Item(v_cnt).kind5_upval + er_dt2.Item(v_cnt).kind6_upval + er_dt2.Item(v_cnt).ele1_upval + er_dt2.Item(v_cnt).ele2_upval + er_dt2.Item(v_cnt).ele3_upval + er_dt2.Item(v_cnt).ele4_upval + er_dt2.Item(v_cnt).ele5_upval + er_dt2.Item(v_cnt).ele6_upval + er_dt2.Item(v_cnt).mid1_upval + er_dt2.Item(v_cnt).mid2_upval + er_dt2.Item(v_cnt).mid3_upval + er_dt2.Item(v_cnt).high1_upval + er_dt2.Item(v_cnt).high2_upval + er_dt2.Item(v_cnt).high3_upval + er_dt2.Item(v_cnt).uni1_upval + er_dt2.Item(v_cnt).uni2_upval + er_dt2.Item(v_cnt).uni3_upval + er_dt2.Item(v_cnt).uni4_upval + er_dt2.Item(v_cnt).uni5_upval + er_dt2.Item(v_cnt).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If
            ' The labels show these totals, and the next two updates write the same figures to the
            ' child's row.
            subeme_chi_edu_all_val_label2.Text = all_val
            subeme_chi_edu_all_upval_label2.Text = up_all_val
            '右上教育費いる額-こども金額更新
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, er2_dt(0).emergency_pat_no, er2_dt(0).child_edu_no)

            '右上教育費計上昇加算額_更新
            Eme_chi_edu_tblTableAdapter.upall_val_up(up_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, er2_dt(0).emergency_pat_no, er2_dt(0).child_edu_no)
            ' The calculator receives the same plan and pattern selector controls before its full
            ' recalculation runs, so it reads the current selection.
            Me.cals.plan_sel_family_no = plan_sel_family_no
            Me.cals.sel_fami_pat_no = sel_fami_pat_no

            '全て更新の計算処理
            Me.cals.subeme_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
