' Recalculates a child's high-school education costs whenever the high-school amount box is
' validated, after first saving pending edits. The child's education row, the base date of the
' family pattern, the yearly education increase percent, the child's family-structure row and the
' school master row are all looked up by the keys in plan_sel_family_no and sel_fami_pat_no. The
' amount is split into three yearly values, and each value is compounded by the increase rate over
' the years until that grade. The results are written back. Totals are then re-read, shown in the
' labels, saved, and passed to cals.maineme_chi_edu_all_cal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maineme_chi_edu_high_school_val1 As System.Windows.Forms.TextBox

    Private Sub maineme_chi_edu_high_school_val1_Validated(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_high_school_val1.Validated
        ' Edits are committed and saved before the queries below, so that GetData reads the amount
        ' just typed.
        Me.Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_school_val As Double
        ' If the text is not numeric, TryParse leaves 0, and every yearly value below becomes 0.
        Double.TryParse(maineme_chi_edu_high_school_val1.Text, high_school_val)
        '教育の高校の値の表示

        Dim dt10 As moneyDataSet.eme_chi_edu_tbl1_1DataTable
        Dim dt3 As moneyDataSet.fam_pat_tblDataTable
        Dim dt4 As moneyDataSet.increase_budget_pay_tblDataTable
        Dim dt6 As moneyDataSet.edu_mstDataTable
        Dim dt7 As moneyDataSet.eme_chi_edu_tblDataTable
        Dim dt9 As moneyDataSet.fam_stru_tblDataTable
        Dim t, v As Double
        Dim s() As String
        Dim a As Decimal
        Dim b As Integer
        Dim first_val, next_val As Double
        Dim high1_val, high2_val, high3_val, high1_upval, high2_upval, high3_upval, up_years As Double
        Dim all_val, all_upval As Double
        Dim st As String

        dt10 = Eme_chi_edu_tbl1_1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        dt3 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' s holds the base date's year, month and day, which are used in the age calculation
        ' further down.
        s = Split(dt3.Item(0).base_date, "/")
        dt4 = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' a is a yearly percent; for example, 2 gives a growth factor of 1.02 per year.
        a = dt4.Item(0).education_up_per
        dt9 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, dt10.Item(0).child_edu_fs_no)

        '高校本人レコード取得
        st = "高校" + dt10.Item(0).high_school_mno
        ' The master key is "高校" joined with high_school_mno. If no master row matches, nothing is
        ' calculated or saved.
        dt6 = Edu_mstTableAdapter.GetData(st)

        '高校本人データの計算・更新
        If dt6.Rows.Count > 0 Then
            '高校本人データの計算
            If dt10.Item(0).sch_status_mno = "高校" Then
                If dt10.Item(0).sch_status_grade <> 1 Then
                    '本人高校２年以降
                    first_val = Math.Ceiling(high_school_val / (CDec(dt6.Item(0).school_age) - CDec(dt10.Item(0).sch_status_grade) + 1))
                    next_val = first_val

                Else
                    '本人高校１年
                    t = CDbl(dt6.Item(0).first_year_money + (dt6.Item(0).next_year_money * (dt6.Item(0).school_age - 1)))
                    ' The amount is prorated by the master's first-year and later-year money. For
                    ' example, with first 300, next 200 and age 3, t is 700, so 70000 gives first
                    ' 30000 and next 20000.
                    first_val = Math.Ceiling(high_school_val * CDec(dt6.Item(0).first_year_money) / t)
                    next_val = Math.Ceiling(high_school_val * CDec(dt6.Item(0).next_year_money) / t)
                End If
            Else
                If dt10.Item(0).sch_status_mno = "大学" Then
                    ' A child already at university has no high-school cost left.
                    first_val = 0
                    next_val = first_val
                Else
                    ' A child not yet in high school uses the same proration as grade 1.
                    t = CDbl(dt6.Item(0).first_year_money + (dt6.Item(0).next_year_money * (dt6.Item(0).school_age - 1)))
                    first_val = Math.Ceiling(high_school_val * CDec(dt6.Item(0).first_year_money) / t)
                    next_val = Math.Ceiling(high_school_val * CDec(dt6.Item(0).next_year_money) / t)
                End If
            End If

            ' up_years is the number of years of growth; each value is multiplied by
            ' (1+a/100)^up_years. A grade-3 child has only the current year, with no growth.
            up_years = 0
            If dt10.Item(0).sch_status_grade = 3 Then
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                up_years = up_years
                high3_val = next_val
                high3_upval = ((1 + CDec(a) / 100) ^ up_years) * next_val
            End If

            ' Grade 2: grade 2 grows 0 years and grade 3 grows 1 year.
            If dt10.Item(0).sch_status_grade = 2 Then
                high1_val = 0
                high1_upval = 0
                up_years = up_years
                high2_val = next_val
                high2_upval = ((1 + CDec(a) / 100) ^ up_years) * next_val
                up_years += 1
                high3_val = next_val
                high3_upval = ((1 + CDec(a) / 100) ^ up_years) * next_val
            End If

            ' Grade 1: growth is 0, 1 and 2 years for the three grades.
            If dt10.Item(0).sch_status_grade = 1 Then
                up_years = up_years
                high1_val = first_val
                high1_upval = ((1 + CDec(a) / 100) ^ up_years) * first_val
                up_years += 1
                high2_val = next_val
                high2_upval = ((1 + CDec(a) / 100) ^ up_years) * next_val
                up_years += 1
                high3_val = next_val
                high3_upval = ((1 + CDec(a) / 100) ^ up_years) * next_val
            End If

            ' For a pre-high-school child, this block runs after the grade blocks and overwrites
            ' their results, using the years until high-school entry.
            If dt10.Item(0).sch_status_mno = "" Or dt10.Item(0).sch_status_mno = "幼稚園" Or dt10.Item(0).sch_status_mno = "小学校" Or dt10.Item(0).sch_status_mno = "中学校" Then
                If dt9.Item(0).Isfam_birthdayNull = False Then
                    Dim s3 As String = dt9.Item(0).fam_birthday
                    Dim t2 = Split(s3, "/")
                    ' v is the base year minus the birth year. Being born from January to March,
                    ' or on April 1, adds 1 because it places the child in the earlier school
                    ' cohort. If no birthday is stored, v keeps its prior value.
                    v = CDbl(s(0)) - CDbl(t2(0))
                    If (CDbl(t2(1)) = 4 And CDbl(t2(2)) = 1) Or (CDbl(t2(1)) < 4) Then
                        v = v + 1
                    End If
                End If
                ' A base date from January through April 1 falls in the previous school year, so 1
                ' is taken off.
                If (CDbl(s(1)) = 4 And CDbl(s(2)) = 1) Or (CDbl(s(1)) < 4) Then
                    v = v - 1
                End If
                ' The school-year age v is turned into the years until the first year of high
                ' school. For example, v = 13 gives b = 3.
                b = CInt(16 - v)

                up_years = b
                high1_val = first_val
                high1_upval = ((1 + CDec(a) / 100) ^ up_years) * first_val
                up_years += 1
                high2_val = next_val
                high2_upval = ((1 + CDec(a) / 100) ^ up_years) * next_val
                up_years += 1
                high3_val = next_val
                high3_upval = ((1 + CDec(a) / 100) ^ up_years) * next_val
            End If

            ' The six values are saved to the row identified by family, pattern, emergency pattern
            ' number and child education number.
            Eme_chi_edu_tblTableAdapter.high_val_up(high1_val, high2_val, high3_val, high1_upval, high2_upval, high3_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                                                    dt10.Item(0).emergency_pat_no, dt10.Item(0).child_edu_no)

            dt7 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, 1)
            If dt7.Rows.Count > 0 Then
                For t2 As Integer = 0 To dt7.Rows.Count - 1
                    ' all_val adds up the five stage amounts. all_upval adds up all 24 yearly
                    ' grown values and rounds half away from zero to a whole number.
                    all_val = dt7.Item(t2).kind_school_val + dt7.Item(t2).ele_school_val + dt7.Item(t2).mid_school_val + dt7.Item(t2).high_school_val + dt7.Item(t2).univ_school_val

                    all_upval = Math.Round(dt7.Item(t2).kind1_upval + dt7.Item(t2).kind2_upval + dt7.Item(t2).kind3_upval + dt7.Item(t2).kind4_upval + dt7.Item(t2).kind5_upval + dt7.Item(t2).kind6_upval + dt7.Item(t2).ele1_upval + dt7.Item(t2).ele2_upval + dt7.Item(t2).ele3_upval + dt7.Item(t2).ele4_upval + dt7.Item(t2).ele5_upval + dt7.Item(t2).ele6_upval + dt7.Item(t2).mid1_upval + dt7.Item(t2).mid2_upval + dt7.Item(t2).mid3_upval + dt7.Item(t2).high1_upval + dt7.Item(t2).high2_upval + dt7.Item(t2).high3_upval + dt7.Item(t2).uni1_upval + dt7.Item(t2).uni2_upval + dt7.Item(t2).uni3_upval + dt7.Item(t2).uni4_upval + dt7.Item(t2).uni5_upval + dt7.Item(t2).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If
            maineme_chi_edu_all_val_label1.Text = all_val
            maineme_chi_edu_all_upval_label1.Text = all_upval
            ' Both totals are saved to the same child row as the high-school values.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                                                    dt10.Item(0).emergency_pat_no, dt10.Item(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                                                    dt10.Item(0).emergency_pat_no, dt10.Item(0).child_edu_no)

            ' cals needs both key controls assigned before maineme_chi_edu_all_cal runs with this
            ' form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
