' Recalculates a child's elementary-school education cost when its amount box passes validation.
' The handler first saves pending edits. It then spreads the entered total over six school years,
' either evenly or weighted by the education master's first-year and following-year amounts. Each
' year is compounded by the plan's education increase rate from that year's offset. The twelve
' yearly values are written back, the all-school totals are re-read into two labels and the
' database, and the form is then passed to cals.subinc_chi_edu_all_cal.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO.StringReader
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subinc_chi_edu_all_val_label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Validated event below drives the whole recalculation, so the value is read only after
    ''' the user leaves the box.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_ele_school_val3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the education row for the selected family and pattern; row 0 of its result supplies
    ''' school status, grade and the keys used for every later write.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl4_3TableAdapter
    Friend WithEvents subinc_chi_edu_all_upval_label3 As System.Windows.Forms.Label


    '被教育者用g(学校)
    Private Sub subinc_chi_edu_ele_school_val3_Validated(sender As Object, e As System.EventArgs) Handles subinc_chi_edu_ele_school_val3.Validated
        ' EndEdit commits the typed value to the dataset before UpdateAll saves it; without it the
        ' value just entered would not be stored.
        Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' TryParse leaves ele_total at 0 when the text is not a number, so every yearly amount
        ' below becomes 0.
        Double.TryParse(subinc_chi_edu_ele_school_val3.Text, ele_total)
        Dim tbl409 As moneyDataSet.eme_chi_edu_tbl4_3DataTable = Eme_chi_edu_tbl4_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim famtbl01 As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Splitting on "/" gives year, month and day parts, which the pre-school branch compares
        ' with numbers through implicit conversion.
        Dim kijyunbi() As String = Split(famtbl01(0).base_date, "/")  '基準日
        Dim zoutbl08 As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The rate is a percentage per year, applied as (1 + r / 100) raised to the year offset.
        Dim r As Decimal = zoutbl08(0).education_up_per
        Dim zoutbl02 As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, tbl409(0).child_edu_fs_no)

        Dim hosp_month As Double, hosp_month2 As Double, sum_val As Double, school_age As String

        ' The master key joins the status label with ele_school_mno. When no master row matches,
        ' nothing past the save above runs.
        school_age = "小学校" + tbl409(0).ele_school_mno
        Dim eduTbl4 As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(school_age)

        If eduTbl4.Rows.Count > 0 Then
            If tbl409(0).sch_status_mno = "小学校" Then

                If tbl409(0).sch_status_grade <> 1 Then   '小学校入小学校に年数相当の授業料を追加

                    ' Spreads the total evenly over the years left, counting the current one.
                    ' Example: total 400000, school_age 6, grade 3 gives 400000 / 4 = 100000 per
                    ' year, rounded up.
                    hosp_month = Math.Ceiling(ele_total / (eduTbl4(0).school_age - tbl409(0).sch_status_grade + 1))
                    hosp_month2 = hosp_month

                Else
                    '小学校入学前時

                    sum_val = eduTbl4(0).first_year_money + (eduTbl4(0).next_year_money * (eduTbl4(0).school_age - 1))
                    ' Splits the total in proportion to the master amounts. Example: total 600000,
                    ' first 150000, next 100000, school_age 6 gives sum_val 650000. The first year
                    ' is ceil(138461.5) = 138462 and each later year is ceil(92307.7) = 92308.
                    hosp_month = Math.Ceiling((ele_total * eduTbl4(0).first_year_money) / sum_val)
                    hosp_month2 = Math.Ceiling((ele_total * eduTbl4(0).next_year_money) / sum_val)

                End If

            ElseIf tbl409(0).sch_status_mno = "大学" Or tbl409(0).sch_status_mno = "高校" Or tbl409(0).sch_status_mno = "中学校" Then

                ' A child already past elementary school gets zero for every elementary year.
                hosp_month = 0
                hosp_month2 = hosp_month

            Else
                '小，中学校以外進学（在籍）時

                sum_val = eduTbl4(0).first_year_money + (eduTbl4(0).next_year_money * (eduTbl4(0).school_age - 1))
                ' Same weighted split as the first-grade case, used when the status names none of
                ' the four school levels.
                hosp_month = Math.Ceiling((ele_total * eduTbl4(0).first_year_money) / sum_val)
                hosp_month2 = Math.Ceiling((ele_total * eduTbl4(0).next_year_money) / sum_val)

            End If


            ' Offset used as the exponent for the increase rate; it is 0 for the year the cost
            ' starts and rises by one per following year.
            Dim startyear As Double
            startyear = 0

            '被教育者用l(小学校)
            Dim kodo1_4_3 As Double = 0
            Dim kodo2_4_3 As Double = 0
            Dim kodo3_4_3 As Double = 0
            Dim kodo4_4_3 As Double = 0
            Dim kodo5_4_3 As Double = 0
            Dim kodo6_4_3 As Double = 0
            '被教育者用l(小学校)上昇率適用後
            Dim kodo1_4_3_1 As Double = 0
            Dim kodo2_4_3_1 As Double = 0
            Dim kodo3_4_3_1 As Double = 0
            Dim kodo4_4_3_1 As Double = 0
            Dim kodo5_4_3_1 As Double = 0
            Dim kodo6_4_3_1 As Double = 0


            ' Grade blocks 1 to 6 each zero the years before the current grade and fill the
            ' current and later years. A grade outside 1 to 6 leaves all twelve values at 0. For
            ' grade 6 only the last year is set, at offset 0, so its raised value equals the base.
            If tbl409(0).sch_status_grade = 6 Then
                kodo1_4_3 = 0
                kodo1_4_3_1 = 0
                kodo2_4_3 = 0
                kodo2_4_3_1 = 0
                kodo3_4_3 = 0
                kodo3_4_3_1 = 0
                kodo4_4_3 = 0
                kodo4_4_3_1 = 0
                kodo5_4_3 = 0
                kodo5_4_3_1 = 0
                startyear = startyear

                kodo6_4_3 = hosp_month2

                kodo6_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

            End If


            If tbl409(0).sch_status_grade = 5 Then   '卒業学年が5年生のとき

                kodo1_4_3 = 0
                kodo1_4_3_1 = 0
                kodo2_4_3 = 0
                kodo2_4_3_1 = 0
                kodo3_4_3 = 0
                kodo3_4_3_1 = 0
                kodo4_4_3 = 0
                kodo4_4_3_1 = 0

                startyear = startyear

                kodo5_4_3 = hosp_month2

                kodo5_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                ' Each following year adds one compounding step. With r = 2 and hosp_month2 =
                ' 100000, year 5 stays 100000 and year 6 becomes 102000.
                startyear = startyear + 1

                kodo6_4_3 = hosp_month2

                kodo6_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2


            End If

            ' Three years at offsets 0, 1 and 2. With r = 2 and 100000 this gives 100000, 102000
            ' and 104040.
            If tbl409(0).sch_status_grade = 4 Then   '卒業学年が4年生のとき

                kodo1_4_3 = 0
                kodo1_4_3_1 = 0
                kodo2_4_3 = 0
                kodo2_4_3_1 = 0
                kodo3_4_3 = 0
                kodo3_4_3_1 = 0

                startyear = startyear

                kodo4_4_3 = hosp_month2

                kodo4_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo5_4_3 = hosp_month2

                kodo5_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo6_4_3 = hosp_month2

                kodo6_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2


            End If
            '卒業学年が3年生のとき
            If tbl409(0).sch_status_grade = 3 Then

                kodo1_4_3 = 0
                kodo1_4_3_1 = 0
                kodo2_4_3 = 0
                kodo2_4_3_1 = 0

                startyear = startyear

                kodo3_4_3 = hosp_month2

                kodo3_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo4_4_3 = hosp_month2

                kodo4_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo5_4_3 = hosp_month2

                kodo5_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo6_4_3 = hosp_month2

                kodo6_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

            End If

            '卒業学年が2年生のとき
            If tbl409(0).sch_status_grade = 2 Then

                kodo1_4_3 = 0
                kodo1_4_3_1 = 0

                startyear = startyear

                kodo2_4_3 = hosp_month2

                kodo2_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo3_4_3 = hosp_month2

                kodo3_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo4_4_3 = hosp_month2

                kodo4_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo5_4_3 = hosp_month2

                kodo5_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo6_4_3 = hosp_month2

                kodo6_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2


            End If

            '小学入学前のとき
            If tbl409(0).sch_status_grade = 1 Then


                startyear = startyear

                ' Only grade 1 uses hosp_month for year 1, so a first grader's first year takes
                ' the first-year share of the weighted split.
                kodo1_4_3 = hosp_month

                kodo1_4_3_1 = (1 + r / 100) ^ startyear * hosp_month

                startyear = startyear + 1

                kodo2_4_3 = hosp_month2

                kodo2_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo3_4_3 = hosp_month2

                kodo3_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo4_4_3 = hosp_month2

                kodo4_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo5_4_3 = hosp_month2

                kodo5_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

                startyear = startyear + 1

                kodo6_4_3 = hosp_month2

                kodo6_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2


            End If

            ' An empty or pre-elementary status means the child has not yet entered elementary school. All six years are rewritten
            ' here, starting at the entry offset, and this overrides any grade block above.
            If tbl409(0).sch_status_mno <> "小学校" And tbl409(0).sch_status_mno <> "大学" And tbl409(0).sch_status_mno <> "高校" And tbl409(0).sch_status_mno <> "中学校" Then

                ' Counts school years between birth and the base date. If the birthday is null it
                ' starts at 0 and only the base-date adjustment below applies.
                Dim keikaNIS As Double
                If Not zoutbl02(0).Isfam_birthdayNull Then
                    Dim fam_birth() As String
                    Dim school_birth As String = zoutbl02(0).fam_birthday
                    fam_birth = Split(school_birth, "/")  '生年月日
                    keikaNIS = kijyunbi(0) - fam_birth(0)
                    ' And binds before Or, so a birthday in January to March or on April 1 adds
                    ' one school year.
                    If (fam_birth(1) = 4) And (fam_birth(2) = 1) Or (fam_birth(1) < 4) Then
                        keikaNIS = keikaNIS + 1
                    End If
                End If

                ' A base date in January to March or on April 1 belongs to the previous school
                ' year, so one is taken off.
                If (kijyunbi(1) = 4) And (kijyunbi(2) = 1) Or (kijyunbi(1) < 4) Then
                    keikaNIS = keikaNIS - 1
                End If

                ' Years until elementary entry become the first exponent. Example: keikaNIS 5
                ' gives remainage 2, so year 1 is hosp_month * 1.02^2 at r = 2. If keikaNIS is
                ' above 7 the offset is negative and the amounts are divided down instead.
                Dim remainage As Integer = 7 - keikaNIS   '基準日時点での被教育者年齢、就学年より引く
                startyear = remainage
                kodo1_4_3 = hosp_month
                kodo1_4_3_1 = (1 + r / 100) ^ startyear * hosp_month
                startyear = startyear + 1

                kodo2_4_3 = hosp_month2
                kodo2_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2
                startyear = startyear + 1

                kodo3_4_3 = hosp_month2
                kodo3_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2
                startyear = startyear + 1

                kodo4_4_3 = hosp_month2
                kodo4_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2
                startyear = startyear + 1

                kodo5_4_3 = hosp_month2
                kodo5_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2
                startyear = startyear + 1

                kodo6_4_3 = hosp_month2
                kodo6_4_3_1 = (1 + r / 100) ^ startyear * hosp_month2

            End If

            ' Writes the six base and six raised yearly amounts to the row matching family,
            ' pattern, emergency pattern and child education number.
            Eme_chi_edu_tblTableAdapter.ele_val_up(kodo1_4_3, kodo2_4_3, kodo3_4_3, kodo4_4_3, kodo5_4_3, kodo6_4_3, kodo1_4_3_1, kodo2_4_3_1, kodo3_4_3_1, kodo4_4_3_1, kodo5_4_3_1, kodo6_4_3_1, plan_sel_family_no.Text, sel_fami_pat_no.Text, tbl409(0).emergency_pat_no, tbl409(0).child_edu_no) 'update ele_val_up

            ' Re-reads after the write so the totals include the new elementary values; the 3 and
            ' 4 arguments select the rows to total.
            Dim tbl406 As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 4)
            Dim all_cal_sum As Double = 0.0, upall_cal_sum As Double = 0.0
            If tbl406.Rows.Count > 0 Then
                For i As Integer = 0 To tbl406.Rows.Count - 1 Step 1
                    ' Each pass assigns rather than adds, so the sums kept are those of the last
                    ' row. With no rows, both stay 0.
                    all_cal_sum = tbl406(i).kind_school_val + tbl406(i).ele_school_val + tbl406(i).mid_school_val + tbl406(i).high_school_val + tbl406(i).univ_school_val
                    ' The raised total is rounded to whole units with halves away from zero, so
                    ' 1234.5 becomes 1235.
                    upall_cal_sum = Math.Round(tbl406(i).kind1_upval + tbl406(i).kind2_upval + tbl406(i).kind3_upval + tbl406(i).kind4_upval + tbl406(i).kind5_upval + tbl406(i).kind6_upval + tbl406(i).ele1_upval + tbl406(i).ele2_upval + tbl406(i).ele3_upval + tbl406(i).ele4_upval + tbl406(i).ele5_upval + tbl406(i).ele6_upval + tbl406(i).mid1_upval + tbl406(i).mid2_upval + tbl406(i).mid3_upval + tbl406(i).high1_upval + tbl406(i).high2_upval + tbl406(i).high3_upval + tbl406(i).uni1_upval + tbl406(i).uni2_upval + tbl406(i).uni3_upval + tbl406(i).uni4_upval + tbl406(i).uni5_upval + tbl406(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double totals are converted implicitly to label text.
            subinc_chi_edu_all_val_label3.Text = all_cal_sum
            subinc_chi_edu_all_upval_label3.Text = upall_cal_sum
            ' Both totals are stored on the same keyed row that ele_val_up wrote.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_cal_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, tbl409(0).emergency_pat_no, tbl409(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upall_cal_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, tbl409(0).emergency_pat_no, tbl409(0).child_edu_no)
            ' The selection controls are handed to cals before the call, which then receives the
            ' whole form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)


        End If

    End Sub
End Class
