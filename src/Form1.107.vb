' Recalculates a child's elementary-school costs for the fifth plan year whenever the tuition box
' for that year is validated. The handler saves pending edits and reads the child's school record,
' the pattern's base date, the education increase rate, the family structure and the school
' master. It then splits the entered total into amounts per grade and compounds each amount by the
' increase rate. The six plain and six increased amounts are written back, and the saved rows are
' summed into the two total labels and stored. Finally the shared cals object is given this form's
' family and pattern controls and reruns the aggregate calculation.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain total with no increase, as summed at the end of the validation handler.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_val_label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Entry box for the elementary-school total; leaving it with accepted input fires the
    ''' recalculation below.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_ele_school_val5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the child's school status and settings for the current family and pattern; the handler
    ''' uses only the first returned row.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_5TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl4_5TableAdapter
    ''' <summary>
    ''' Shows the total after the increase rate has been compounded, rounded to a whole number.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_upval_label5 As System.Windows.Forms.Label

#Region "教育費（５年次）"
    Private Sub subinc_chi_edu_ele_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_val5.Validated
        '子どもの小学校の授業料を入力した時、計算結果を再表示する
        Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        ' Persists the edited row before any of the queries below run, so the database reads that
        ' follow see the newly entered value rather than the previous one.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' The result of TryParse is ignored, so text that isn't a number leaves ele_total at 0 and
        ' the whole calculation proceeds with zero cost.
        Double.TryParse(subinc_chi_edu_ele_school_val5.Text, ele_total)
        '子供の学校情報を読込、計算を行う
        Dim rows1 As moneyDataSet.eme_chi_edu_tbl4_5DataTable
        ' Every later step indexes row 0 of this table, so at least one row must exist for the
        ' family and pattern or the handler throws.
        rows1 = Eme_chi_edu_tbl4_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        'ファミリー番号とファミリーパターン番号から、基準日を得る

        Dim fam_pat_rows As moneyDataSet.fam_pat_tblDataTable
        fam_pat_rows = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is expected as year/month/day; parts 0, 1 and 2 are read by the age
        ' calculation further down.
        Dim fam_base_date() As String = Split(fam_pat_rows(0).base_date, "/")

        'ファミリー番号とファミリーパターン番号から、教育費増加率を得る
        Dim increase_budget_pay_rows As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_rows = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' Treated as a percentage, so 2 means 2 % a year; it is divided by 100 each time it is
        ' used.
        Dim education_up_per As Decimal = increase_budget_pay_rows(0).education_up_per
        'ファミリー番号、ファミリーパターン番号、子供の教育費用番号から、家族構成を読み込む
        Dim fam_stru_tblrows As moneyDataSet.fam_stru_tblDataTable
        ' Looked up by the child's family-structure number so the birthday can be read for a child
        ' who hasn't started school.
        fam_stru_tblrows = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, rows1(0).child_edu_fs_no)
        Dim e_school_value_1st_grade As Double 'この学年に支払いをする第1学年時の費用
        Dim e_school_value_2nd_grade As Double 'この学年に支払いをする第2学年時の費用
        Dim school As String '設定した学校名の小学校であることを格納する

        ' Builds the master key from the fixed prefix and the chosen school code; if no master row
        ' matches, nothing is calculated, saved or displayed.
        school = "小学校" & rows1(0).ele_school_mno

        Dim edu_mst_rows As moneyDataSet.edu_mstDataTable
        edu_mst_rows = Edu_mstTableAdapter.GetData(school)

        If edu_mst_rows.Rows.Count > 0 Then
            If rows1(0).sch_status_mno = "小学校" Then
                ' A child already past grade 1 pays the entered total evenly over the grades left.
                ' Example: school_age 6, grade 4, total 300000 gives 300000 / (6 − 4 + 1) = 100000
                ' per year, rounded up.
                If rows1(0).sch_status_grade <> 1 Then
                    'この学年に支払いをする第1学年時の費用を求める
                    e_school_value_1st_grade = Math.Ceiling(ele_total / CDbl(edu_mst_rows(0).school_age - rows1(0).sch_status_grade + 1))
                    e_school_value_2nd_grade = e_school_value_1st_grade
                Else
                    Dim total_sch_age As Double
                    ' Weights are one first-year amount plus one next-year amount for every other
                    ' grade. Example: first 150, next 100, school_age 6 gives 150 + 100 × 5 = 650.
                    total_sch_age = CDbl(edu_mst_rows(0).first_year_money + edu_mst_rows(0).next_year_money * (edu_mst_rows(0).school_age - 1))
                    'この学年に支払いをする第1学年時の費用
                    e_school_value_1st_grade = Math.Ceiling(ele_total * CDbl(edu_mst_rows(0).first_year_money) / total_sch_age)
                    e_school_value_2nd_grade = Math.Ceiling(ele_total * CDbl(edu_mst_rows(0).next_year_money) / total_sch_age)
                End If
            ElseIf rows1(0).sch_status_mno = "大学" Or rows1(0).sch_status_mno = "高校" Or rows1(0).sch_status_mno = "中学校" Then
                ' A child already beyond elementary school owes nothing more at this level, so
                ' both amounts are zero.
                e_school_value_1st_grade = 0
                e_school_value_2nd_grade = e_school_value_1st_grade
            Else
                ' Any other status, including empty or kindergarten, uses the same weighted split
                ' as a child starting in grade 1.
                Dim total_sch_age As Double
                total_sch_age = CDbl(edu_mst_rows(0).first_year_money + edu_mst_rows(0).next_year_money * (edu_mst_rows(0).school_age - 1))
                'この学年に支払いをする第1学年時の費用
                e_school_value_1st_grade = Math.Ceiling(ele_total * CDbl(edu_mst_rows(0).first_year_money) / total_sch_age)
                e_school_value_2nd_grade = Math.Ceiling(ele_total * CDbl(edu_mst_rows(0).next_year_money) / total_sch_age)
            End If

            Dim age As Double

            ' Exponent for compounding the increase rate; it starts at 0 for the current grade and
            ' rises by one for each later grade.
            Dim part_cnt As Integer = 0

            Dim in_value_1 As Double = 0
            Dim in_value_2 As Double = 0
            Dim in_value_3 As Double = 0
            Dim in_value_4 As Double = 0
            Dim in_value_5 As Double = 0
            Dim in_value_6 As Double = 0

            Dim up_value_1 As Double = 0
            Dim up_value_2 As Double = 0
            Dim up_value_3 As Double = 0
            Dim up_value_4 As Double = 0
            Dim up_value_5 As Double = 0
            Dim up_value_6 As Double = 0

            ' These grade checks don't look at the school status, so a child at a later school
            ' level with a matching grade still enters a branch, but every amount is zero from
            ' above.
            If rows1(0).sch_status_grade = 6 Then
                'In vals
                in_value_1 = 0
                in_value_2 = 0
                in_value_3 = 0
                in_value_4 = 0
                in_value_5 = 0
                ' Only the final grade remains, and with exponent 0 the increased amount equals
                ' the plain amount.
                in_value_6 = e_school_value_2nd_grade
                part_cnt = part_cnt
                'Up vals
                up_value_1 = 0
                up_value_2 = 0
                up_value_3 = 0
                up_value_4 = 0
                up_value_5 = 0
                up_value_6 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
            End If
            ' Grades before the current one stay zero; from the current grade on, the plain amount
            ' is the same each year and the increased amount gains one more power of the rate.
            ' Example: rate 2 and amount 100000 give 100000 for grade 5 and 102000 for grade 6.
            If rows1(0).sch_status_grade = 5 Then
                'In vals
                in_value_1 = 0
                in_value_2 = 0
                in_value_3 = 0
                in_value_4 = 0
                in_value_5 = e_school_value_2nd_grade
                part_cnt = part_cnt
                in_value_6 = e_school_value_2nd_grade
                'Up vals
                up_value_1 = 0
                up_value_2 = 0
                up_value_3 = 0
                up_value_4 = 0
                up_value_5 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_6 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
            End If
            If rows1(0).sch_status_grade = 4 Then
                'In vals
                in_value_1 = 0
                in_value_2 = 0
                in_value_3 = 0
                in_value_4 = e_school_value_2nd_grade
                part_cnt = part_cnt
                in_value_5 = e_school_value_2nd_grade
                in_value_6 = e_school_value_2nd_grade
                'Up vals
                up_value_1 = 0
                up_value_2 = 0
                up_value_3 = 0
                up_value_4 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_5 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_6 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
            End If
            If rows1(0).sch_status_grade = 3 Then
                'In vals
                in_value_1 = 0
                in_value_2 = 0
                part_cnt = part_cnt
                in_value_3 = e_school_value_2nd_grade
                in_value_4 = e_school_value_2nd_grade
                in_value_5 = e_school_value_2nd_grade
                in_value_6 = e_school_value_2nd_grade
                'Up vals
                up_value_1 = 0
                up_value_2 = 0
                up_value_3 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_4 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_5 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_6 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
            End If
            If rows1(0).sch_status_grade = 2 Then
                'In vals
                in_value_1 = 0
                part_cnt = part_cnt
                in_value_2 = e_school_value_2nd_grade
                in_value_3 = e_school_value_2nd_grade
                in_value_4 = e_school_value_2nd_grade
                in_value_5 = e_school_value_2nd_grade
                in_value_6 = e_school_value_2nd_grade
                'Up vals
                up_value_1 = 0
                up_value_2 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_3 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_4 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_5 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                up_value_6 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
            End If
            ' Only this branch uses the first-year amount, for grade 1; grades 2 to 6 use the
            ' next-year amount, with exponents 0 through 5.
            If rows1(0).sch_status_grade = 1 Then
                part_cnt = part_cnt
                'In vals
                in_value_1 = e_school_value_1st_grade
                up_value_1 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_1st_grade
                part_cnt = part_cnt + 1
                in_value_2 = e_school_value_2nd_grade
                up_value_2 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                in_value_3 = e_school_value_2nd_grade
                up_value_3 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                in_value_4 = e_school_value_2nd_grade
                up_value_4 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                in_value_5 = e_school_value_2nd_grade
                up_value_5 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                in_value_6 = e_school_value_2nd_grade
                up_value_6 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
            End If
            ' An empty or kindergarten status means the child has not started school yet. Age is
            ' the base-date year minus the birth year, adjusted for the April school-year start,
            ' and the increase exponent for grade 1 then starts at 7 - age. If the birthday is
            ' null, age stays 0 and the exponent starts at 7.
            If rows1(0).sch_status_mno = "" Or rows1(0).sch_status_mno = "幼稚園" Then
                ' This block comes after the grade branches, so for these statuses it overwrites
                ' any amounts they set; the birthday step runs only when a birthday is recorded.
                If Not fam_stru_tblrows(0).Isfam_birthdayNull Then
                    Dim children_info() As String
                    children_info = Split(fam_stru_tblrows(0).fam_birthday, "/")
                    ' Starts as the difference between the base-date year and the birth year.
                    age = CDbl(fam_base_date(0)) - CDbl(children_info(0))
                    ' And binds tighter than Or, so this reads as born on April 1 or in January to
                    ' March, which puts the child one school year ahead.
                    If CDbl(children_info(1)) = 4 And CDbl(children_info(2)) = 1 Or CDbl(children_info(1)) < 4 Then
                        age = age + 1
                    End If
                End If

                ' The same test on the base date: on or before April 1 the school year hasn't
                ' turned, so one is taken off. This also runs when the birthday is null, so age
                ' can end at −1 and the exponent at 8.
                If CDbl(fam_base_date(1)) = 4 And CDbl(fam_base_date(2)) = 1 Or CDbl(fam_base_date(1)) < 4 Then
                    age = age - 1
                End If

                ' Example: born in May of one year with a base date in June four years later gives
                ' age 4, so grade 1 is compounded 3 times and grade 6 eight times.
                Dim pats_cnt As Integer = 7 - age
                part_cnt = pats_cnt

                'In vals
                in_value_1 = e_school_value_1st_grade
                up_value_1 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_1st_grade
                part_cnt = part_cnt + 1
                in_value_2 = e_school_value_2nd_grade
                up_value_2 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                in_value_3 = e_school_value_2nd_grade
                up_value_3 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                in_value_4 = e_school_value_2nd_grade
                up_value_4 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                in_value_5 = e_school_value_2nd_grade
                up_value_5 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
                part_cnt = part_cnt + 1
                in_value_6 = e_school_value_2nd_grade
                up_value_6 = (1 + CDec(education_up_per) / 100) ^ part_cnt * e_school_value_2nd_grade
            End If
            'Update values
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            Eme_chi_edu_tblTableAdapter.ele_val_up(in_value_1, in_value_2, in_value_3, in_value_4, in_value_5, in_value_6, up_value_1, up_value_2, up_value_3, up_value_4, up_value_5, up_value_6, plan_sel_family_no.Text, sel_fami_pat_no.Text, rows1(0).emergency_pat_no, rows1(0).child_edu_no)
            ' The six plain and six increased amounts were just written for this child's emergency
            ' pattern and education number; rows are now read back with the fixed arguments 5 and
            ' 4 to rebuild the totals.
            Dim rows1_2nd As moneyDataSet.eme_chi_edu_tblDataTable
            rows1_2nd = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 4)
            ' Both totals start at 0, which is what the labels show and store if the query returns
            ' no rows.
            Dim val_sum As Integer
            Dim sumup_val As Double

            If rows1_2nd.Rows.Count > 0 Then
                ' Each pass overwrites the two totals, so with several rows only the last row's
                ' sums remain.
                For i As Integer = 0 To rows1_2nd.Rows.Count - 1
                    ' Assigning to an Integer rounds the summed fields to a whole number.
                    val_sum = rows1_2nd(i).kind_school_val + rows1_2nd(i).ele_school_val + rows1_2nd(i).mid_school_val + rows1_2nd(i).high_school_val + rows1_2nd(i).univ_school_val

                    ' The twenty-four increased amounts across all school levels are added and
                    ' rounded half away from zero, so 12345.5 becomes 12346.
                    sumup_val = CDbl(Math.Round(rows1_2nd(i).kind1_upval + rows1_2nd(i).kind2_upval + rows1_2nd(i).kind3_upval + rows1_2nd(i).kind4_upval + rows1_2nd(i).kind5_upval + rows1_2nd(i).kind6_upval + rows1_2nd(i).ele1_upval + rows1_2nd(i).ele2_upval + rows1_2nd(i).ele3_upval + rows1_2nd(i).ele4_upval + rows1_2nd(i).ele5_upval + rows1_2nd(i).ele6_upval + rows1_2nd(i).mid1_upval + rows1_2nd(i).mid2_upval + rows1_2nd(i).mid3_upval + rows1_2nd(i).high1_upval + rows1_2nd(i).high2_upval + rows1_2nd(i).high3_upval + rows1_2nd(i).uni1_upval + rows1_2nd(i).uni2_upval + rows1_2nd(i).uni3_upval + rows1_2nd(i).uni4_upval + rows1_2nd(i).uni5_upval + rows1_2nd(i).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If

            subinc_chi_edu_all_val_label5.Text = val_sum
            subinc_chi_edu_all_upval_label5.Text = sumup_val

            ' Stores the same two totals that were just displayed back on this child's row.
            Eme_chi_edu_tblTableAdapter.all_val_up(val_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, rows1(0).emergency_pat_no, rows1(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(sumup_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, rows1(0).emergency_pat_no, rows1(0).child_edu_no)

            '再計算を行う
            Me.cals.plan_sel_family_no = Me.plan_sel_family_no
            Me.cals.sel_fami_pat_no = Me.sel_fami_pat_no
            Me.cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub
#End Region
End Class
