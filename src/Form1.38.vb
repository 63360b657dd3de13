' Recalculates the high-school part of an education cost plan when the user leaves either of two
' amount boxes, then saves it and refreshes the totals. Each handler saves pending grid edits and
' then reads back the child education row, the base date, the education increase rate, the family
' member's birthday and the school master row. It splits the entered total into first-year and
' later-year amounts and inflates each of the three years by the rate. It writes those values,
' re-reads the table to sum every school stage, then shows and stores the sums before passing the
' form to cals. The second handler repeats these steps on the _3 tables and labels.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Math
Imports System.Data
Imports System.Object
Imports Microsoft.VisualBasic.PowerPacks
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Amount box for the _3 rows; its Validated handler is the second method below.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_high_school_val3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Amount box for the _2 rows; leaving it after successful validation runs the first method
    ''' below.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_high_school_val2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Validated fires only after validation succeeds. The edit is ended and saved first so that
    ''' the GetData calls below read the values the user just entered.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_val2_Validated(sender As Object, e As EventArgs) Handles maineme_chi_edu_high_school_val2.Validated
        ' Both stay 0 when the re-read at the end returns no rows, and that 0 is then shown and
        ' saved.
        Dim all_val, all_upval As Double
        '↑all_valはmaineme_chi_edu_all_val_label2.text

        Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        ' Saves every pending change in the data set, so the child row read next already holds the
        ' user's school and status choices.
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_school_val As Double
        ' An empty or non-numeric box leaves high_school_val at 0, so every yearly amount below
        ' becomes 0 instead of failing.
        Double.TryParse(maineme_chi_edu_high_school_val2.Text, high_school_val)

        '追加した結果から値をまた取得し，更新をかける
        Dim chiDT As moneyDataSet.eme_chi_edu_tbl1_2DataTable
        ' Each (0) lookup below assumes a row exists for the selected family and pattern. An empty
        ' table, or family or pattern text that is not a number, throws.
        chiDT = Eme_chi_edu_tbl1_2TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim fampatDT As moneyDataSet.fam_pat_tblDataTable
        fampatDT = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' base_date is expected as year/month/day; the age calculation reads the three parts by
        ' index.
        Dim base_date = Split(fampatDT(0).base_date, "/") '現在日付年月日

        Dim increaseDT As moneyDataSet.increase_budget_pay_tblDataTable
        increaseDT = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' A percentage: 2 means each later year costs 1.02 times the year before.
        Dim edu_up_per = increaseDT(0).education_up_per

        Dim famDT As moneyDataSet.fam_stru_tblDataTable
        famDT = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chiDT(0).child_edu_fs_no)
        Dim high_school_price, high_school_next_price As Double

        ' The master key is the prefix plus the child's high-school type. Without a matching
        ' master row nothing below runs and nothing is saved.
        Dim sel_high_school_mno As String = "高校" + chiDT(0).high_school_mno
        Dim edu_mstDT As moneyDataSet.edu_mstDataTable
        edu_mstDT = Edu_mstTableAdapter.GetData(sel_high_school_mno)

        If edu_mstDT.Rows.Count > 0 Then

            '年の教育費
            If chiDT(0).sch_status_mno = "高校" Then
                ' Grade 2 or 3: the amount is spread evenly over the remaining years. With
                ' school_age 3 and grade 2 it is divided by 2, so 1,000,001 gives 500,001 per year
                ' because Ceiling rounds up.
                If chiDT(0).sch_status_grade <> 1 Then
                    high_school_price = Ceiling(high_school_val / CDbl(edu_mstDT(0).school_age - chiDT(0).sch_status_grade + 1))
                    high_school_next_price = high_school_price
                Else
                    ' Grade 1: the amount is split in proportion to the master's first-year and
                    ' later-year fees. With first 600, next 400 and school_age 3, dsp is 1,400,
                    ' and 1,400,000 gives 600,000 and then 400,000.
                    Dim dsp As Double = CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).next_year_money * (edu_mstDT(0).school_age - 1))
                    high_school_price = Ceiling(high_school_val * CDbl(edu_mstDT(0).first_year_money) / dsp)
                    high_school_next_price = Ceiling(high_school_val * CDbl(edu_mstDT(0).next_year_money) / dsp)
                End If

            ElseIf chiDT(0).sch_status_mno = "大学" Then
                ' A university student gets no high-school cost.
                high_school_price = 0
                high_school_next_price = high_school_price
            Else
                ' Any other status, including empty and the pre-high-school stages, uses the same
                ' proportional split as grade 1.
                Dim dsp1 As Double = CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).next_year_money * (edu_mstDT(0).school_age - 1))
                high_school_price = Ceiling(high_school_val * CDbl(edu_mstDT(0).first_year_money) / dsp1)
                high_school_next_price = Ceiling(high_school_val * CDbl(edu_mstDT(0).next_year_money) / dsp1)
            End If
            ' The grade checks below ignore the status, so a university student's grade also picks
            ' a branch, writing zeros because both prices are 0. The pre-high-school block runs
            ' last and overwrites all six values.
            Dim increase_year As Double = 0
            ' Each year has a plain amount and an inflated amount. Any year a branch does not set
            ' keeps 0.
            Dim high1_upval, high2_upval, high3_upval, high1_val, high2_val, high3_val As Double

            '17-卒業時
            If chiDT(0).sch_status_grade = 3 Then
                ' Grade 3: only the final year remains, priced now, so its exponent is 0.
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                '増額した年の教育費+前年度の7の計算
                increase_year = increase_year

                high3_val = high_school_next_price
                high3_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
            End If
            '2-就職した場合
            If chiDT(0).sch_status_grade = 2 Then
                ' Grade 2: year 2 uses exponent 0 and year 3 uses exponent 1.
                high1_val = 0
                high1_upval = 0
                '増額した年の教育費+前年度の7の計算
                increase_year = increase_year
                high2_val = high_school_next_price
                high2_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
                increase_year = increase_year + 1
                high3_val = high_school_next_price
                high3_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
            End If
            '1-1年生
            If chiDT(0).sch_status_grade = 1 Then
                '増額した年の教育費+前年度の7の計算
                increase_year = increase_year
                ' Grade 1: the exponents are 0, 1 and 2. At 2 percent, a 600,000 first year stays
                ' 600,000, and a 400,000 later year becomes 408,000 and then 416,160.
                high1_val = high_school_price
                high1_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_price
                increase_year = increase_year + 1
                high2_val = high_school_next_price
                high2_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
                increase_year = increase_year + 1
                high3_val = high_school_next_price
                high3_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
            End If
            '2-2　年生まで
            If chiDT(0).sch_status_mno = "" Or chiDT(0).sch_status_mno = "幼稚園" Or chiDT(0).sch_status_mno = "小学校" Or chiDT(0).sch_status_mno = "中学校" Then
                ' Counts age by school year, which starts on April 2. A birthday up to April 1
                ' adds one, and a base date up to April 1 takes one away. With no birthday the age
                ' stays 0 before that adjustment.
                Dim now_age As Double = 0
                '現在の年の計算==家族構成から取得した生年月日と同じ日付
                If famDT(0).Isfam_birthdayNull = True Then
                    '取得できないので何もしない
                Else
                    Dim fbirth = Split(famDT(0).fam_birthday, "/")
                    '現在年度の年齢
                    now_age = CDbl(base_date(0)) - CDbl(fbirth(0))
                    ' And binds tighter than Or, so this holds for April 1 or any month before
                    ' April.
                    If CDbl(fbirth(1)) = 4 And CDbl(fbirth(2)) = 1 Or CDbl(fbirth(1)) < 4 Then
                        now_age = now_age + 1
                    End If
                End If
                ' Example: birth month 5, base month 6 and years 14 apart give now_age 14, with
                ' neither adjustment applied.
                If CDbl(base_date(1)) = 4 And CDbl(base_date(2)) = 1 Or CDbl(base_date(1)) < 4 Then
                    now_age = now_age - 1
                End If
                ' Years left until high school starts at 16. now_age 14 gives 2, so the three
                ' years use exponents 2, 3 and 4. Without a birthday the exponents start at 16 or
                ' 17.
                Dim m_i_y As Integer = 16 - now_age
                increase_year = m_i_y
                high1_val = high_school_price
                high1_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_price
                increase_year = increase_year + 1
                high2_val = high_school_next_price
                high2_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
                increase_year = increase_year + 1
                high3_val = high_school_next_price
                high3_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
            End If

            ' Stores the six yearly values on the row keyed by family, pattern, emergency pattern
            ' and child number.
            Eme_chi_edu_tblTableAdapter.high_val_up(high1_val, high2_val, high3_val, high1_upval, high2_upval, high3_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chiDT(0).emergency_pat_no, chiDT(0).child_edu_no)

            Dim updateDT As moneyDataSet.eme_chi_edu_tblDataTable
            ' Re-reads after the write so the totals include the other school stages. The fixed 2
            ' and 1 choose this handler's rows.
            updateDT = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 2, 1)
            If updateDT.Rows.Count > 0 Then
                ' Each pass overwrites the sums, so with several rows only the last row's sums
                ' remain.
                For r = 0 To updateDT.Rows.Count - 1
                    ' The plain total adds the five stage amounts without rounding.
                    all_val = updateDT(r).kind_school_val + updateDT(r).ele_school_val + updateDT(r).mid_school_val + updateDT(r).high_school_val + updateDT(r).univ_school_val


                    ' Sums the 24 inflated yearly values and rounds to a whole unit, with halves
                    ' away from zero, so 2.5 becomes 3.
                    all_upval = Math.Round(updateDT(r).kind1_upval + updateDT(r).kind2_upval + updateDT(r).kind3_upval + updateDT(r).kind4_upval + updateDT(r).kind5_upval + updateDT(r).kind6_upval + updateDT(r).ele1_upval + updateDT(r).ele2_upval + updateDT(r).ele3_upval + updateDT(r).ele4_upval + updateDT(r).ele5_upval + updateDT(r).ele6_upval + updateDT(r).mid1_upval + updateDT(r).mid2_upval + updateDT(r).mid3_upval + updateDT(r).high1_upval + updateDT(r).high2_upval + updateDT(r).high3_upval + updateDT(r).uni1_upval + updateDT(r).uni2_upval + updateDT(r).uni3_upval + updateDT(r).uni4_upval + updateDT(r).uni5_upval + updateDT(r).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            ' The Double sums become label text through implicit conversion.
            maineme_chi_edu_all_val_label2.Text = all_val
            maineme_chi_edu_all_upval_label2.Text = all_upval


            ' Both totals go onto the same row that high_val_up changed.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chiDT(0).emergency_pat_no, chiDT(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chiDT(0).emergency_pat_no, chiDT(0).child_edu_no)


            ' cals reads the selection from these controls, so they are assigned before
            ' maineme_chi_edu_all_cal runs with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If


    End Sub
    ''' <summary>
    ''' Follows the same steps as the _2 handler, but uses the _3 binding source, table adapter and
    ''' labels, and re-reads with 3 instead of 2.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_val3_Validated(sender As Object, e As EventArgs) Handles maineme_chi_edu_high_school_val3.Validated
        Dim all_val, all_upval As Double
        '↑all_valはmaineme_chi_edu_all_val_label3.text

        Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        ' Has to run before the GetData below so the _3 row reflects the grid edits.
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_school_val As Double
        ' An unparsable entry becomes 0 here as well, giving zero for every year.
        Double.TryParse(maineme_chi_edu_high_school_val3.Text, high_school_val)

        '追加した結果から値をまた取得し，更新をかける
        Dim chiDT As moneyDataSet.eme_chi_edu_tbl1_3DataTable
        chiDT = Eme_chi_edu_tbl1_3TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim fampatDT As moneyDataSet.fam_pat_tblDataTable
        fampatDT = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim base_date = Split(fampatDT(0).base_date, "/") '現在日付年月日

        Dim increaseDT As moneyDataSet.increase_budget_pay_tblDataTable
        increaseDT = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim edu_up_per = increaseDT(0).education_up_per

        Dim famDT As moneyDataSet.fam_stru_tblDataTable
        famDT = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chiDT(0).child_edu_fs_no)
        Dim high_school_price, high_school_next_price As Double

        Dim sel_high_school_mno As String = "高校" + chiDT(0).high_school_mno
        Dim edu_mstDT As moneyDataSet.edu_mstDataTable
        edu_mstDT = Edu_mstTableAdapter.GetData(sel_high_school_mno)

        If edu_mstDT.Rows.Count > 0 Then

            '年の教育費
            If chiDT(0).sch_status_mno = "高校" Then
                If chiDT(0).sch_status_grade <> 1 Then
                    ' With school_age 3 and grade 3, this divides by 1, so the whole entry falls
                    ' on the final year.
                    high_school_price = Ceiling(high_school_val / CDbl(edu_mstDT(0).school_age - chiDT(0).sch_status_grade + 1))
                    high_school_next_price = high_school_price
                Else
                    Dim dsp As Double = CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).next_year_money * (edu_mstDT(0).school_age - 1))
                    high_school_price = Ceiling(high_school_val * CDbl(edu_mstDT(0).first_year_money) / dsp)
                    high_school_next_price = Ceiling(high_school_val * CDbl(edu_mstDT(0).next_year_money) / dsp)
                End If

            ElseIf chiDT(0).sch_status_mno = "大学" Then
                high_school_price = 0
                high_school_next_price = high_school_price
            Else
                Dim dsp1 As Double = CDbl(edu_mstDT(0).first_year_money + edu_mstDT(0).next_year_money * (edu_mstDT(0).school_age - 1))
                ' If the master's fees give a dsp of 0, the division gives NaN or infinity and
                ' Ceiling passes it on.
                high_school_price = Ceiling(high_school_val * CDbl(edu_mstDT(0).first_year_money) / dsp1)
                high_school_next_price = Ceiling(high_school_val * CDbl(edu_mstDT(0).next_year_money) / dsp1)
            End If
            Dim increase_year As Double = 0
            Dim high1_upval, high2_upval, high3_upval, high1_val, high2_val, high3_val As Double

            '17-卒業時
            If chiDT(0).sch_status_grade = 3 Then
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                '増額した年の教育費+前年度の7の計算
                increase_year = increase_year

                high3_val = high_school_next_price
                high3_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
            End If
            '2-就職した場合
            If chiDT(0).sch_status_grade = 2 Then
                high1_val = 0
                high1_upval = 0
                '増額した年の教育費+前年度の7の計算
                increase_year = increase_year
                high2_val = high_school_next_price
                high2_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
                increase_year = increase_year + 1
                high3_val = high_school_next_price
                high3_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
            End If
            '1-1年生
            If chiDT(0).sch_status_grade = 1 Then
                '増額した年の教育費+前年度の7の計算
                increase_year = increase_year
                high1_val = high_school_price
                high1_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_price
                increase_year = increase_year + 1
                high2_val = high_school_next_price
                high2_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
                increase_year = increase_year + 1
                high3_val = high_school_next_price
                high3_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
            End If
            '2-2　年生まで
            If chiDT(0).sch_status_mno = "" Or chiDT(0).sch_status_mno = "幼稚園" Or chiDT(0).sch_status_mno = "小学校" Or chiDT(0).sch_status_mno = "中学校" Then
                Dim now_age As Double = 0
                '現在の年の計算==家族構成から取得した生年月日と同じ日付
                If famDT(0).Isfam_birthdayNull = True Then
                    '取得できないので何もしない
                Else
                    Dim fbirth = Split(famDT(0).fam_birthday, "/")
                    '現在年度の年齢
                    now_age = CDbl(base_date(0)) - CDbl(fbirth(0))
                    ' Same school-year rule as the first handler: April 1 or any earlier month
                    ' counts as the previous year.
                    If CDbl(fbirth(1)) = 4 And CDbl(fbirth(2)) = 1 Or CDbl(fbirth(1)) < 4 Then
                        now_age = now_age + 1
                    End If
                End If
                If CDbl(base_date(1)) = 4 And CDbl(base_date(2)) = 1 Or CDbl(base_date(1)) < 4 Then
                    now_age = now_age - 1
                End If
                ' Assigning the Double to an Integer rounds it, but now_age is always a whole
                ' number here.
                Dim m_i_y As Integer = 16 - now_age
                increase_year = m_i_y
                high1_val = high_school_price
                high1_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_price
                increase_year = increase_year + 1
                high2_val = high_school_next_price
                high2_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
                increase_year = increase_year + 1
                high3_val = high_school_next_price
                high3_upval = (1 + edu_up_per / 100) ^ increase_year * high_school_next_price
            End If

            Eme_chi_edu_tblTableAdapter.high_val_up(high1_val, high2_val, high3_val, high1_upval, high2_upval, high3_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chiDT(0).emergency_pat_no, chiDT(0).child_edu_no)

            Dim updateDT As moneyDataSet.eme_chi_edu_tblDataTable
            ' The 3 selects this handler's rows, where the first handler passes 2.
            updateDT = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, 1)
            If updateDT.Rows.Count > 0 Then
                For r = 0 To updateDT.Rows.Count - 1
                    all_val = updateDT(r).kind_school_val + updateDT(r).ele_school_val + updateDT(r).mid_school_val + updateDT(r).high_school_val + updateDT(r).univ_school_val


                    ' Uses the same 24-value sum and away-from-zero rounding as the first handler.
                    all_upval = Math.Round(updateDT(r).kind1_upval + updateDT(r).kind2_upval + updateDT(r).kind3_upval + updateDT(r).kind4_upval + updateDT(r).kind5_upval + updateDT(r).kind6_upval + updateDT(r).ele1_upval + updateDT(r).ele2_upval + updateDT(r).ele3_upval + updateDT(r).ele4_upval + updateDT(r).ele5_upval + updateDT(r).ele6_upval + updateDT(r).mid1_upval + updateDT(r).mid2_upval + updateDT(r).mid3_upval + updateDT(r).high1_upval + updateDT(r).high2_upval + updateDT(r).high3_upval + updateDT(r).uni1_upval + updateDT(r).uni2_upval + updateDT(r).uni3_upval + updateDT(r).uni4_upval + updateDT(r).uni5_upval + updateDT(r).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            maineme_chi_edu_all_val_label3.Text = all_val
            maineme_chi_edu_all_upval_label3.Text = all_upval


            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chiDT(0).emergency_pat_no, chiDT(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chiDT(0).emergency_pat_no, chiDT(0).child_edu_no)


            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Runs only when the master row exists, like every save in this handler.
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub

End Class
