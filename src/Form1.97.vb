' Recalculates a child's university costs after the college total textbox is validated, using the
' pattern's base date, the education increase rate, the child's family-structure row and an
' education master row chosen by college type. It splits the entered total into a first-year and a
' later-year amount and spreads them over up to six school years, once as flat amounts and once
' compounded by the yearly increase rate. It stores those twelve values, re-reads the rows to
' write back and display two totals, and finally hands the selection textboxes and the form to
' cals.
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports excel = Microsoft.Office.Interop.Excel
Imports dataGridView = System.Windows.Forms.DataGridView
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on the Validated handler below can attach to it.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_college_school_val5 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs the whole chain in a fixed order. The family and pattern numbers come from
    ''' plan_sel_family_no and sel_fami_pat_no. Each query result is read at index 0, so an empty
    ''' table throws there.
    ''' </summary>
    Private Sub maininc_chi_edu_college_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_school_val5.Validated
        'UPDATEの終了
        Eme_chi_edu_tbl3_5BindingSource.EndEdit()

        ' Edits are committed to the database before the GetData calls below re-read it, so the
        ' queries see the value just typed.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' Text that does not parse leaves college_total at 0, so every derived amount becomes 0.
        Double.TryParse(maininc_chi_edu_college_school_val5.Text, college_total)

        Dim chi_edu2 As moneyDataSet.eme_chi_edu_tbl3_5DataTable
        chi_edu2 = Eme_chi_edu_tbl3_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim famp As moneyDataSet.fam_pat_tblDataTable
        famp = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" into year, month and day. These parts feed the school-year
        ' age adjustment further down.
        Dim basedate() = Split(famp(0).base_date, "/")

        Dim incup As moneyDataSet.increase_budget_pay_tblDataTable
        incup = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' This is a percentage per year. For example, 2 gives a yearly factor of 1.02.
        Dim rate_edu_up As Decimal = incup(0).education_up_per

        Dim fs_tbl As moneyDataSet.fam_stru_tblDataTable
        ' child_edu_fs_no links the education row to this child's family-structure row, whose
        ' birthday is used for the age calculation.
        fs_tbl = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, chi_edu2(0).child_edu_fs_no)

        Dim first_money, next_money, sum_money As Double
        Dim edu_recode As String
        ' Builds the master lookup key from "大学" plus the college type. A non-empty study field is
        ' appended only for the 私立 type.
        If chi_edu2(0).collenge_mno = "国立" Then
            edu_recode = "大学" & chi_edu2(0).collenge_mno
        ElseIf chi_edu2(0).collenge_mno = "私立" And chi_edu2(0).study_mno <> "" Then
            edu_recode = "大学" & chi_edu2(0).collenge_mno & chi_edu2(0).study_mno
        Else
            edu_recode = "大学" & chi_edu2(0).collenge_mno
        End If
        Dim edu_mst As moneyDataSet.edu_mstDataTable
        edu_mst = Edu_mstTableAdapter.GetData(edu_recode)

        ' With no matching master row, nothing below runs, so no amounts are recalculated or
        ' saved.
        If edu_mst.Rows.Count > 0 Then
            ' For the 社会人 type, both yearly amounts are zero.
            If chi_edu2(0).collenge_mno = "社会人" Then
                first_money = 0
                next_money = first_money
            Else
                If chi_edu2(0).sch_status_mno = "大学" Then
                    If chi_edu2(0).sch_status_grade <> 1 Then
                        If edu_mst(0).school_age >= chi_edu2(0).sch_status_grade Then
                            ' A student already in university past the first year has the total
                            ' split evenly over the remaining years. Example: total 3,000,000,
                            ' school_age 4, grade 2 gives 3 remaining years and 1,000,000 per
                            ' year. If grade exceeds school_age, both amounts stay 0.
                            first_money = Math.Ceiling(college_total / Convert.ToDouble(edu_mst(0).school_age - chi_edu2(0).sch_status_grade + 1))
                            next_money = first_money
                        End If
                    Else
                        '大学以降の最初の就学費用
                        If chi_edu2(0).area_mno = "仕送り" Then
                            ' The total is split in proportion to the master's first-year and
                            ' later-year costs, each including the allowance. Example: first
                            ' 1,000,000, next 800,000, send 200,000, school_age 4 gives sum =
                            ' 1,200,000 + 1,000,000 × 3 = 4,200,000. A total of 4,200,000 then
                            ' yields first 1,200,000 and next 1,000,000.
                            sum_money = Convert.ToDouble(edu_mst(0).first_year_money + edu_mst(0).send_money + (edu_mst(0).next_year_money + edu_mst(0).send_money) * (edu_mst(0).school_age - 1))
                            first_money = Math.Ceiling(college_total * Convert.ToDouble(edu_mst(0).first_year_money + edu_mst(0).send_money) / sum_money)
                            next_money = Math.Ceiling(college_total * Convert.ToDouble(edu_mst(0).next_year_money + edu_mst(0).send_money) / sum_money)
                        Else
                            '自宅もしくは自宅外
                            sum_money = Convert.ToDouble(edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))
                            ' Same proportional split without the allowance. Example: first
                            ' 800,000, next 600,000, school_age 4 gives sum 2,600,000. Because of
                            ' Math.Ceiling, the yearly amounts can add up to slightly more than
                            ' the total.
                            first_money = Math.Ceiling(college_total * Convert.ToDouble(edu_mst(0).first_year_money) / sum_money)
                            next_money = Math.Ceiling(college_total * Convert.ToDouble(edu_mst(0).next_year_money) / sum_money)
                        End If
                    End If
                Else
                    '大学以降の就学費用
                    '大学以降の最初の就学費用
                    If chi_edu2(0).area_mno = "仕送り" Then
                        ' Students not yet in university use the same allowance-weighted split as
                        ' a first-year student.
                        sum_money = Convert.ToDouble(edu_mst(0).first_year_money + edu_mst(0).send_money + (edu_mst(0).next_year_money + edu_mst(0).send_money) * (edu_mst(0).school_age - 1))
                        first_money = Math.Ceiling(college_total * Convert.ToDouble(edu_mst(0).first_year_money + edu_mst(0).send_money) / sum_money)
                        next_money = Math.Ceiling(college_total * Convert.ToDouble(edu_mst(0).next_year_money + edu_mst(0).send_money) / sum_money)
                    Else
                        '自宅もしくは自宅外
                        sum_money = Convert.ToDouble(edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))
                        ' Students not yet in university use the same split without the allowance.
                        first_money = Math.Ceiling(college_total * Convert.ToDouble(edu_mst(0).first_year_money) / sum_money)
                        next_money = Math.Ceiling(college_total * Convert.ToDouble(edu_mst(0).next_year_money) / sum_money)
                    End If
                End If
            End If

            '3-5の就学上昇金額算出処理
            Dim yy As Integer
            ' pp is the exponent, meaning the number of years from the base date to that school
            ' year. m1 to m6 hold flat yearly amounts and m7 to m12 hold compounded ones. All
            ' start at 0, so any year not assigned is saved as 0.
            Dim pp As Double
            ' Years 3, 4 and the pair 5–6 are filled only when school_age reaches 3, 4 or 6. A
            ' five-year school_age therefore leaves m5 and m11 at 0.
            Dim m1, m2, m3, m4, m5, m6, m7, m8, m9, m10, m11, m12 As Double
            pp = 0
            ' In grade 6, only the sixth year remains. Earlier years are zeroed and year 6 uses
            ' exponent 0, so m12 equals next_money.
            If chi_edu2(0).sch_status_grade = 6 Then
                m1 = 0 : m7 = 0 : m2 = 0 : m8 = 0
                ' In a single-line If, both statements after Then, m3 and m9, belong to the
                ' condition.
                If edu_mst(0).school_age >= 3 Then m3 = 0 : m9 = 0
                If edu_mst(0).school_age >= 4 Then m4 = 0 : m10 = 0
                If edu_mst(0).school_age >= 6 Then
                    m5 = 0 : m11 = 0
                    pp = pp
                    m6 = next_money
                    m12 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
            End If
            ' In grade 5, years 5 and 6 remain, with exponents 0 and 1.
            If chi_edu2(0).sch_status_grade = 5 Then
                m1 = 0 : m7 = 0 : m2 = 0 : m8 = 0
                If edu_mst(0).school_age >= 3 Then m3 = 0 : m9 = 0
                If edu_mst(0).school_age >= 4 Then m4 = 0 : m10 = 0
                If edu_mst(0).school_age >= 6 Then
                    pp = pp
                    m5 = next_money
                    m11 = (1 + rate_edu_up / 100) ^ pp * next_money
                    pp = pp + 1
                    m6 = next_money
                    m12 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
            End If
            ' In grade 4, for example with rate 2 and next_money 1,000,000: m10 = 1,000,000, m11 =
            ' 1,020,000 and m12 = 1,040,400.
            If chi_edu2(0).sch_status_grade = 4 Then
                m1 = 0 : m7 = 0 : m2 = 0 : m8 = 0
                If edu_mst(0).school_age >= 3 Then m3 = 0 : m9 = 0
                If edu_mst(0).school_age >= 4 Then
                    pp = pp
                    m4 = next_money
                    m10 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 6 Then
                    pp = pp + 1
                    m5 = next_money
                    m11 = (1 + rate_edu_up / 100) ^ pp * next_money
                    pp = pp + 1
                    m6 = next_money
                    m12 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
            End If
            ' In grade 3, years 3 to 6 are filled. pp rises by one for each year that is present.
            If chi_edu2(0).sch_status_grade = 3 Then
                m1 = 0 : m7 = 0 : m2 = 0 : m8 = 0
                If edu_mst(0).school_age >= 3 Then
                    pp = pp
                    m3 = next_money
                    m9 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 4 Then
                    pp = pp + 1
                    m4 = next_money
                    m10 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 6 Then
                    pp = pp + 1
                    m5 = next_money
                    m11 = (1 + rate_edu_up / 100) ^ pp * next_money
                    pp = pp + 1
                    m6 = next_money
                    m12 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
            End If
            ' In grade 2, year 2 uses exponent 0 and each later year adds one.
            If chi_edu2(0).sch_status_grade = 2 Then
                m1 = 0 : m7 = 0
                pp = pp
                m2 = next_money
                m8 = (1 + rate_edu_up / 100) ^ pp * next_money
                If edu_mst(0).school_age >= 3 Then
                    pp = pp + 1
                    m3 = next_money
                    m9 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 4 Then
                    pp = pp + 1
                    m4 = next_money
                    m10 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 6 Then
                    pp = pp + 1
                    m5 = next_money
                    m11 = (1 + rate_edu_up / 100) ^ pp * next_money
                    pp = pp + 1
                    m6 = next_money
                    m12 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
            End If
            ' Grade 1 is the only grade block that uses first_money, for year 1 at exponent 0.
            If chi_edu2(0).sch_status_grade = 1 Then
                pp = pp
                m1 = first_money
                m7 = (1 + rate_edu_up / 100) ^ pp * first_money
                pp = pp + 1
                m2 = next_money
                m8 = (1 + rate_edu_up / 100) ^ pp * next_money
                If edu_mst(0).school_age >= 3 Then
                    pp = pp + 1
                    m3 = next_money
                    m9 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 4 Then
                    pp = pp + 1
                    m4 = next_money
                    m10 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 6 Then
                    pp = pp + 1
                    m5 = next_money
                    m11 = (1 + rate_edu_up / 100) ^ pp * next_money
                    pp = pp + 1
                    m6 = next_money
                    m12 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
            End If

            ' For students not yet in university, the values are recomputed starting from the
            ' number of years until university. This overwrites m1, m2, m7 and m8, and m3 to m6
            ' where their thresholds hold, even if a grade block above already set them.
            If chi_edu2(0).sch_status_mno = "" Or chi_edu2(0).sch_status_mno = "幼稚園" Or chi_edu2(0).sch_status_mno = "小学校" Or _
                chi_edu2(0).sch_status_mno = "中学校" Or chi_edu2(0).sch_status_mno = "高校" Then
                Dim age As Double
                ' With no birthday, age stays 0. pp then starts from 19, or 20 after the base-date
                ' adjustment.
                If fs_tbl(0).Isfam_birthdayNull = False Then
                    Dim fambrithd = fs_tbl(0).fam_birthday
                    Dim d() = Split(fambrithd, "/")

                    ' Counts age by school year. Someone born on 1 April or in January to March is
                    ' counted one year older.
                    age = CDbl(basedate(0)) - CDbl(d(0))
                    If (CDbl(d(1)) = 4 And CDbl(d(2)) = 1) Or CDbl(d(1)) < 4 Then age = age + 1
                End If

                ' If the base date itself falls on 1 April or in January to March, the earlier
                ' school year applies, so one year is subtracted.
                If (CDbl(basedate(1)) = 4 And CDbl(basedate(2)) = 1) Or CDbl(basedate(1)) < 4 Then age = age - 1

                ' Example: age 15 gives yy 4, so year 1 is compounded 4 times and year 2 five
                ' times.
                yy = 19 - age
                pp = yy
                m1 = first_money
                m7 = (1 + rate_edu_up / 100) ^ pp * first_money
                pp = pp + 1
                m2 = next_money
                m8 = (1 + rate_edu_up / 100) ^ pp * next_money
                If edu_mst(0).school_age >= 3 Then
                    pp = pp + 1
                    m3 = next_money
                    m9 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 4 Then
                    pp = pp + 1
                    m4 = next_money
                    m10 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
                If edu_mst(0).school_age >= 6 Then
                    pp = pp + 1
                    m5 = next_money
                    m11 = (1 + rate_edu_up / 100) ^ pp * next_money
                    pp = pp + 1
                    m6 = next_money
                    m12 = (1 + rate_edu_up / 100) ^ pp * next_money
                End If
            End If

            '就学上昇金額の更新
            Eme_chi_edu_tblTableAdapter.uni_val_up(m1, m2, m3, m4, m5, m6, m7, m8, m9, m10, m11, m12, plan_sel_family_no.Text, sel_fami_pat_no.Text, chi_edu2(0).emergency_pat_no, chi_edu2(0).child_edu_no)

            '就学金額の更新
            Dim edutbl3_5 As moneyDataSet.eme_chi_edu_tblDataTable
            'サブテーマを取り込む
            edutbl3_5 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 3)

            ' After uni_val_up saves the twelve values for this child's row, edutbl3_5 is re-read
            ' with the fixed arguments 5 and 3. Both sums stay 0 when no rows come back.
            Dim sumschval As Double
            Dim sumupschval As Double
            If edutbl3_5.Rows.Count > 0 Then
                ' Each pass overwrites both sums, so the labels and write-backs receive the values
                ' of the final row.
                For j = 0 To edutbl3_5.Rows.Count - 1
                    sumschval = edutbl3_5(j).kind_school_val + edutbl3_5(j).ele_school_val +
                        edutbl3_5(j).mid_school_val + edutbl3_5(j).high_school_val + edutbl3_5(j).univ_school_val

                    ' Rounds to whole units with midpoint away from zero, so 2.5 becomes 3.
                    sumupschval = Math.Round(edutbl3_5(j).kind1_upval + edutbl3_5(j).kind2_upval +
                   edutbl3_5(j).kind3_upval + edutbl3_5(j).kind4_upval + edutbl3_5(j).kind5_upval +
                   edutbl3_5(j).kind6_upval + edutbl3_5(j).ele1_upval + edutbl3_5(j).ele2_upval +
                   edutbl3_5(j).ele3_upval + edutbl3_5(j).ele4_upval + edutbl3_5(j).ele5_upval +
                   edutbl3_5(j).ele6_upval + edutbl3_5(j).mid1_upval + edutbl3_5(j).mid2_upval +
                    edutbl3_5(j).mid3_upval + edutbl3_5(j).high1_upval + edutbl3_5(j).high2_upval +
                    edutbl3_5(j).high3_upval + edutbl3_5(j).uni1_upval + edutbl3_5(j).uni2_upval +
                    edutbl3_5(j).uni3_upval + edutbl3_5(j).uni4_upval + edutbl3_5(j).uni5_upval +
                    edutbl3_5(j).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double values are converted implicitly to label text.
            maininc_chi_edu_all_val_label5.Text = sumschval
            maininc_chi_edu_all_upval_label5.Text = sumupschval

            ' Saves the two totals to this child's row, identified by emergency_pat_no and
            ' child_edu_no.
            Eme_chi_edu_tblTableAdapter.all_val_up(sumschval, plan_sel_family_no.Text, sel_fami_pat_no.Text, chi_edu2(0).emergency_pat_no, chi_edu2(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(sumupschval, plan_sel_family_no.Text, sel_fami_pat_no.Text, chi_edu2(0).emergency_pat_no, chi_edu2(0).child_edu_no)

            'income_planを読み込む
            'main_expenseを更新
            cals.plan_sel_family_no = plan_sel_family_no
            ' cals receives references to both selection textboxes, and then the form itself,
            ' before its calculation runs on the freshly saved totals.
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If

    End Sub
End Class
