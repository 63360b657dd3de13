' When the high-school total for child 8 is validated, the handler saves pending edits, splits
' that total into per-year high-school costs and grows each year by the education-cost increase
' rate. It then writes the six values, recomputes the child's overall totals, shows them in two
' labels and stores them. Every lookup is keyed by the family number and pattern number in
' plan_sel_family_no and sel_fami_pat_no. The recalculation only runs when a high-school master
' row exists, and it finishes by handing the form to cals.chi_edu_all_cal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents chi_edu_high_school_val8 As System.Windows.Forms.TextBox

    Private Sub chi_edu_high_school_val8_Validated(sender As Object, e As System.EventArgs) Handles chi_edu_high_school_val8.Validated

        ' The binding source must be committed before UpdateAll, or the typed edit would not be
        ' saved and the GetData calls below would read the old values.
        Me.Child_edu_tbl8BindingSource.EndEdit()

        'データセットに更新をかける
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' 子供テーブル(子供NO、家族NO等)を取得
        Dim data_child_edu_tbl8 As moneyDataSet.child_edu_tbl8DataTable = Child_edu_tbl8TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' 家族構成テーブルから家族を取得する
        Dim data_fam_pa As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' The base date is split on "/" into year, month and day, which are used later to work out
        ' the child's school-year age.
        Dim haru As String() = Split(data_fam_pa(0).base_date, "/")

        ' 予算増加テーブルを取得する
        Dim data_increase As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' 教育費用増率を転記する
        Dim ed_up As Decimal = data_increase(0).education_up_per

        ' 家族構成テーブルから誕生年月を取得する
        Dim data_fam_str As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, data_child_edu_tbl8(0).child_edu_fs_no)

        ' The master key is "高校" followed by the child's high-school master number, and it yields
        ' school_age, first_year_money and next_year_money.
        Dim kk As String = "高校" & data_child_edu_tbl8(0).high_school_mno
        Dim data_edu_mst = Edu_mstTableAdapter.GetData(kk)
        Dim high_total As Double
        ' If the text does not parse, high_total stays 0, so every year is computed as 0.
        Double.TryParse(chi_edu_high_school_val8.Text, high_total)
        ' When no master row exists, only the save above takes effect, and nothing is
        ' recalculated.
        If data_edu_mst.Rows.Count > 0 Then

            Dim t_h_s1, t_h_s2 As Double

            If data_child_edu_tbl8(0).sch_status_mno = "高校" Then

                If Not data_child_edu_tbl8(0).sch_status_grade = 1 Then

                    ' If the child is already past first year, the total is spread evenly over the
                    ' remaining years, rounded up. For example, school_age 3, grade 2 and total
                    ' 600000 give 2 years of 300000.
                    t_h_s1 = Math.Ceiling(high_total / (data_edu_mst(0).school_age - data_child_edu_tbl8(0).sch_status_grade + 1))
                    t_h_s2 = t_h_s1

                Else
                    ' Otherwise the total is split in proportion to the master's first-year and
                    ' later-year amounts. For example, 300 and 200 with school_age 3 give k4 700,
                    ' so a total of 700000 becomes 300000 and 200000.
                    Dim k4 As Double = data_edu_mst(0).first_year_money + data_edu_mst(0).next_year_money * (data_edu_mst(0).school_age - 1)

                    t_h_s1 = Math.Ceiling(high_total * data_edu_mst(0).first_year_money / k4)
                    t_h_s2 = Math.Ceiling(high_total * data_edu_mst(0).next_year_money / k4)
                End If
            ElseIf data_child_edu_tbl8(0).sch_status_mno = "大学" Then
                t_h_s1 = 0
                t_h_s2 = t_h_s1
            Else
                Dim k4 As Double = data_edu_mst(0).first_year_money + data_edu_mst(0).next_year_money * (data_edu_mst(0).school_age - 1)

                t_h_s1 = Math.Ceiling(high_total * data_edu_mst(0).first_year_money / k4)
                t_h_s2 = Math.Ceiling(high_total * data_edu_mst(0).next_year_money / k4)

            End If

            ' Any year not assigned below keeps the default 0.
            Dim hs1_val, hs2_val, hs3_val, hs1_upval, hs2_upval, hs3_upval As Double

            Dim k5 As Double
            k5 = 0

            ' k5 counts the years from now, so a year's grown value is its base times (1 +
            ' ed_up/100)^k5. For example, ed_up 2 and k5 1 multiply by 1.02.
            If data_child_edu_tbl8(0).sch_status_grade = 3 Then
                hs1_val = 0
                hs1_upval = 0
                hs2_val = 0
                hs2_upval = 0
                k5 = k5
                hs3_val = t_h_s2
                hs3_upval = (1 + ed_up / 100) ^ k5 * t_h_s2
            End If
            If data_child_edu_tbl8(0).sch_status_grade = 2 Then
                hs1_val = 0
                hs1_upval = 0
                k5 = k5
                hs2_val = t_h_s2
                hs2_upval = (1 + ed_up / 100) ^ k5 * t_h_s2
                k5 = k5 + 1
                hs3_val = t_h_s2
                hs3_upval = (1 + ed_up / 100) ^ k5 * t_h_s2

            End If
            If data_child_edu_tbl8(0).sch_status_grade = 1 Then

                k5 = k5
                hs1_val = t_h_s1
                hs1_upval = (1 + ed_up / 100) ^ k5 * t_h_s1
                k5 = k5 + 1
                hs2_val = t_h_s2
                hs2_upval = (1 + ed_up / 100) ^ k5 * t_h_s2
                k5 = k5 + 1
                hs3_val = t_h_s2
                hs3_upval = (1 + ed_up / 100) ^ k5 * t_h_s2
            End If

            ' For children not yet in high school, this block runs after the grade blocks and
            ' overwrites their values, starting the growth from the years left until high school.
            If data_child_edu_tbl8(0).sch_status_mno = "" Or data_child_edu_tbl8(0).sch_status_mno = "幼稚園" Or data_child_edu_tbl8(0).sch_status_mno = "小学校" Or data_child_edu_tbl8(0).sch_status_mno = "中学校" Then

                Dim d_1 As Double

                ' With no birthday, d_1 starts at 0 and only the base-date adjustment below
                ' applies.
                If Not data_fam_str(0).Isfam_birthdayNull Then
                    Dim z As String
                    z = data_fam_str(0).fam_birthday


                    Dim d_f As String() = Split(z, "/")
                    d_1 = CDbl(haru(0)) - CDbl(d_f(0))

                    ' A child born before April, or on April 1, counts one school year older.
                    If (CDbl(d_f(1)) = 4 And CDbl(d_f(2)) = 1) Or CDbl(d_f(1)) < 4 Then
                        d_1 = d_1 + 1

                    End If
                End If
                ' Before April 2 in the base year, the current school year has not turned, so one
                ' year is taken off.
                If (haru(1) = 4 And haru(2) = 1) Or haru(1) < 4 Then
                    d_1 = d_1 - 1
                End If
                ' The child's school-year age is subtracted from 16 to give the years until
                ' high-school first year. For example, d_1 10 gives 6.
                Dim d_2 As Double = 16.0 - d_1

                k5 = d_2
                hs1_val = t_h_s1
                hs1_upval = (1 + ed_up / 100) ^ k5 * t_h_s1
                k5 = k5 + 1
                hs2_val = t_h_s2
                hs2_upval = (1 + ed_up / 100) ^ k5 * t_h_s2
                k5 = k5 + 1
                hs3_val = t_h_s2
                hs3_upval = (1 + ed_up / 100) ^ k5 * t_h_s2

            End If

            ' The six per-year values are written to this child's row, identified by child_edu_no.
            Child_edu_tblTableAdapter.high_val_up(hs1_val, hs2_val, hs3_val, hs1_upval, hs2_upval, hs3_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, data_child_edu_tbl8(0).child_edu_no)

            Dim data_child_edu_tab As moneyDataSet.child_edu_tblDataTable

            ' The rows are reloaded for child 8 so the totals include the values just written.
            data_child_edu_tab = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 8)
            Dim l_1 As Double
            Dim u_1 As Double
            If data_child_edu_tab.Rows.Count > 0 Then

                ' Each pass overwrites l_1 and u_1, so the labels and stored totals take the sums
                ' of the last row.
                For m_1 As Integer = 0 To data_child_edu_tab.Rows.Count - 1

                    l_1 = data_child_edu_tab(m_1).kind_school_val + data_child_edu_tab(m_1).ele_school_val + data_child_edu_tab(m_1).mid_school_val + data_child_edu_tab(m_1).high_school_val + data_child_edu_tab(m_1).univ_school_val

                    ' The grown total is rounded to a whole amount with halves going away from
                    ' zero, so 2.5 becomes 3.
                    u_1 = Math.Round(data_child_edu_tab(m_1).kind1_upval + data_child_edu_tab(m_1).kind2_upval + data_child_edu_tab(m_1).kind3_upval + data_child_edu_tab(m_1).kind4_upval + data_child_edu_tab(m_1).kind5_upval + data_child_edu_tab(m_1).kind6_upval + data_child_edu_tab(m_1).ele1_upval + data_child_edu_tab(m_1).ele2_upval + data_child_edu_tab(m_1).ele3_upval + data_child_edu_tab(m_1).ele4_upval + data_child_edu_tab(m_1).ele5_upval + data_child_edu_tab(m_1).ele6_upval + data_child_edu_tab(m_1).mid1_upval + data_child_edu_tab(m_1).mid2_upval + data_child_edu_tab(m_1).mid3_upval + data_child_edu_tab(m_1).high1_upval + data_child_edu_tab(m_1).high2_upval + data_child_edu_tab(m_1).high3_upval + data_child_edu_tab(m_1).uni1_upval + data_child_edu_tab(m_1).uni2_upval + data_child_edu_tab(m_1).uni3_upval + data_child_edu_tab(m_1).uni4_upval + data_child_edu_tab(m_1).uni5_upval + data_child_edu_tab(m_1).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next m_1
            End If

            chi_edu_all_val_label8.Text = l_1
            chi_edu_all_upval_label8.Text = u_1

            Child_edu_tblTableAdapter.all_val_up(l_1, plan_sel_family_no.Text, sel_fami_pat_no.Text, data_child_edu_tbl8(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(u_1, plan_sel_family_no.Text, sel_fami_pat_no.Text, data_child_edu_tbl8(0).child_edu_no)
            ' cals reads the form's selection controls, so they are assigned before
            ' chi_edu_all_cal runs with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)


        End If
    End Sub
End Class
