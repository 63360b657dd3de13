' Recalculates the stored middle-school costs for children 5 and 6 whenever their middle-school
' amount box loses focus after validation. Each handler first saves the edit, then reloads the
' child, pattern, growth-rate and family rows. It splits the entered total into a first-year and a
' later-year amount and places those amounts in the middle-school years still ahead, both flat and
' grown by the education rate. It writes those six values back, re-sums the child's stored totals,
' shows and stores the sums, and finally hands the form to the shared calculator object.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text box for child 5's middle-school total; its Validated event drives the recalculation
    ''' below.
    ''' </summary>
    Friend WithEvents chi_edu_mid_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_mid_school_val6 As System.Windows.Forms.TextBox

#Region "子供関連"

    ''' <summary>
    ''' Runs after child 5's amount validates. The plan and pattern text boxes must hold integers,
    ''' since CInt throws otherwise. Every lookup below reads row (0), so each query is expected to
    ''' return at least one row.
    ''' </summary>
    Private Sub chi_edu_mid_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_val5.Validated
        Me.Child_edu_tbl5BindingSource.EndEdit()

        ' Saving before any reload matters: the re-sum further down reads mid_school_val back from
        ' the database, so skipping UpdateAll would total the old amount.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim child_edu_tbl As moneyDataSet.child_edu_tbl5DataTable
        child_edu_tbl = Child_edu_tbl5TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim pat_tblrow As moneyDataSet.fam_pat_tblDataTable
        pat_tblrow = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_dates() As String
        ' base_date is split on "/" into year, month and day strings; they are compared and
        ' subtracted as numbers below through implicit conversion.
        base_dates = Split(pat_tblrow(0).base_date, "/")
        Dim distribution_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        distribution_tbl = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim education_up_per As Decimal
        ' Percentage growth per year, so 2 gives a yearly factor of 1.02 in the powers below.
        education_up_per = distribution_tbl(0).education_up_per
        Dim fam_struc_tbl As moneyDataSet.fam_stru_tblDataTable
        ' The family-structure row linked through child_edu_fs_no supplies the birthday used to
        ' count years until middle school.
        fam_struc_tbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_fs_no)
        '子供の教育costの計算
        Dim year_val As Double
        Dim next_year_val As Double
        Dim total_money As Double
        Dim mid_school_tbl As moneyDataSet.edu_mstDataTable
        Dim key As String
        ' The master table is keyed by the middle-school text plus the child's chosen school code.
        key = "中学校" + child_edu_tbl(0).mid_school_mno
        mid_school_tbl = Edu_mstTableAdapter.GetData(key)
        Dim upgradeto6first As Double = 0.0
        Dim upgradeto6second As Double = 0.0
        Dim upgradeto6third As Double = 0.0
        Dim upgradeto12first As Double = 0.0
        Dim upgradeto12second As Double = 0.0
        Dim upgradeto12third As Double = 0.0
        Dim upgradetime As Double = 0.0


        Dim fact_cal As Double
        Dim all_upval As Double

        Dim child_edu_list As moneyDataSet.child_edu_tblDataTable

        Dim insidecount As Double

        Dim mid_total As Double
        ' Non-numeric input leaves mid_total at 0, so every computed amount becomes 0 rather than
        ' raising an error.
        Double.TryParse(Me.chi_edu_mid_school_val5.Text, mid_total)
        ' With no master row, nothing below is recalculated or stored, although the edit itself
        ' was already saved above.
        If mid_school_tbl.Rows.Count > 0 Then
            ' For a child already in middle school past the first year, the entered amount is
            ' spread evenly over the remaining years and rounded up. For example, a three-year
            ' school in grade 2 turns 100000 into 50000 per year.
            If child_edu_tbl(0).sch_status_mno = "中学校" Then
                ' 年中行事sNo.32
                If child_edu_tbl(0).sch_status_grade <> 1 Then
                    ' 進学年次子供がi次年以降の額×（（学校年限－進学年次子供）＋1）
                    year_val = Math.Ceiling(mid_total / (mid_school_tbl(0).school_age - child_edu_tbl(0).sch_status_grade + 1))
                    ' For this branch, each remaining year gets the same amount.
                    next_year_val = year_val
                Else
                    ' For a first-year child the total is split in the master's own ratio.
                    ' Example: first_year_money 200000, next_year_money 100000, school_age 3 gives
                    ' total_money 400000. An entry of 300000 then yields 150000 for the first year
                    ' and 75000 for each later year, each rounded up.
                    total_money = mid_school_tbl(0).first_year_money + mid_school_tbl(0).next_year_money * (mid_school_tbl(0).school_age - 1)
                    year_val = Math.Ceiling(mid_total * mid_school_tbl(0).first_year_money / total_money)
                    next_year_val = Math.Ceiling(mid_total * mid_school_tbl(0).next_year_money / total_money)
                End If
            ElseIf child_edu_tbl(0).sch_status_mno = "大学" Or child_edu_tbl(0).sch_status_mno = "高校" Then
                ' A child already in high school or university has no middle-school years left, so
                ' both amounts are zero.
                year_val = 0.0
                next_year_val = 0.0
            Else
                ' A child not yet in middle school gets the same ratio split as a first-year
                ' student.
                total_money = mid_school_tbl(0).first_year_money + mid_school_tbl(0).next_year_money * (mid_school_tbl(0).school_age - 1)
                year_val = Math.Ceiling(mid_total * mid_school_tbl(0).first_year_money / total_money)
                next_year_val = Math.Ceiling(mid_total * mid_school_tbl(0).next_year_money / total_money)
            End If
            '年次を計算
            '2009/10/29 No.184　修正　開始　-------------------------

            insidecount = 0
            ' The six results are the three middle-school years as flat amounts and as amounts
            ' grown by the rate. Grade 3 has only the final year left, and that year is not grown
            ' (exponent 0).
            If child_edu_tbl(0).sch_status_grade = 3 Then
                upgradeto6first = 0.0
                upgradeto12first = 0.0
                upgradeto6second = 0.0
                upgradeto12second = 0.0
                insidecount = insidecount

                upgradeto6third = next_year_val
                upgradeto12third = next_year_val * (1 + education_up_per / 100) ^ insidecount
            End If
            ' Grade 2 fills the second and third years with exponents 0 and 1; the first year
            ' stays zero.
            If child_edu_tbl(0).sch_status_grade = 2 Then
                upgradeto6first = 0.0
                upgradeto12first = 0.0

                insidecount = insidecount
                upgradeto6second = next_year_val
                upgradeto12second = next_year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6third = next_year_val
                upgradeto12third = next_year_val * (1 + education_up_per / 100) ^ insidecount
            End If
            ' Grade 1 fills all three years with exponents 0, 1 and 2. The grade tests run for any
            ' status; for high school or university the amounts are already zero, and the block
            ' below overwrites these results for younger children.
            If child_edu_tbl(0).sch_status_grade = 1 Then
                insidecount = insidecount
                upgradeto6first = year_val
                upgradeto12first = year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6second = next_year_val
                upgradeto12second = next_year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6third = next_year_val
                upgradeto12third = next_year_val * (1 + education_up_per / 100) ^ insidecount
            End If
            ' For a child before middle school, growth starts from the years remaining until
            ' entry, not from 0.
            If child_edu_tbl(0).sch_status_mno = "" Or child_edu_tbl(0).sch_status_mno = "幼稚園" Or child_edu_tbl(0).sch_status_mno = "小学校" Then
                Dim final_month As String
                Dim last_year As Double
                ' With no birthday, last_year stays at 0, so the exponent becomes 13 or 14 after
                ' the base-date step.
                If fam_struc_tbl(0).Isfam_birthdayNull() = False Then
                    final_month = fam_struc_tbl(0).fam_birthday
                    Dim children_month() As String
                    children_month = Split(final_month, "/")
                    ' The gap in calendar years is raised by one for a birth on or before April 1,
                    ' which matches an April school-year start.
                    last_year = base_dates(0) - children_month(0)
                    If (children_month(1) = 4 And children_month(2) = 1) Or children_month(1) < 4 Then
                        last_year = last_year + 1
                    End If
                End If
                ' A base date on or before April 1 still falls in the previous school year, so one
                ' year is taken off.
                If (base_dates(1) = 4 And base_dates(2) = 1) Or base_dates(1) < 4 Then
                    last_year = last_year - 1
                End If

                Dim current_grades As Double
                ' Example: base 2010/5/1 and birthday 2000/6/15 give last_year 10 with no
                ' adjustment, so current_grades is 3. The three middle-school years are then grown
                ' by powers 3, 4 and 5.
                current_grades = 13 - last_year
                insidecount = current_grades
                upgradeto6first = year_val
                upgradeto12first = year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6second = next_year_val
                upgradeto12second = next_year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6third = next_year_val
                upgradeto12third = next_year_val * (1 + education_up_per / 100) ^ insidecount

            End If
            ' Stores the three flat and three grown amounts on this child's education row,
            ' identified by child_edu_no.
            Child_edu_tblTableAdapter.mid_val_up(CDec(upgradeto6first), CDec(upgradeto6second), CDec(upgradeto6third), CDec(upgradeto12first), CDec(upgradeto12second), CDec(upgradeto12third), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_no)

            '上げるケースを計算
            child_edu_list = Child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 5)
            ' Argument 5 selects child 5's rows; when none come back, both sums stay at 0.
            If child_edu_list.Rows.Count > 0 Then
                ' Each pass overwrites the sums, so with several rows only the last row's values
                ' are shown and stored.
                For ik As Integer = 0 To child_edu_list.Rows.Count - 1
                    ' fact_cal is the unadjusted total of the five school stages, including the
                    ' middle-school amount just saved.
                    fact_cal = child_edu_list(ik).kind_school_val + child_edu_list(ik).ele_school_val + child_edu_list(ik).mid_school_val + child_edu_list(ik).high_school_val + child_edu_list(ik).univ_school_val
                    ' all_upval adds every per-year grown amount across all stages and rounds to a
                    ' whole number, with halves going up: 12345.5 becomes 12346.
                    all_upval = Math.Round(child_edu_list(ik).kind1_upval + child_edu_list(ik).kind2_upval + child_edu_list(ik).kind3_upval + child_edu_list(ik).kind4_upval + child_edu_list(ik).kind5_upval + child_edu_list(ik).kind6_upval + child_edu_list(ik).ele1_upval + child_edu_list(ik).ele2_upval + child_edu_list(ik).ele3_upval + child_edu_list(ik).ele4_upval + child_edu_list(ik).ele5_upval + child_edu_list(ik).ele6_upval + child_edu_list(ik).mid1_upval + child_edu_list(ik).mid2_upval + child_edu_list(ik).mid3_upval + child_edu_list(ik).high1_upval + child_edu_list(ik).high2_upval + child_edu_list(ik).high3_upval + child_edu_list(ik).uni1_upval + child_edu_list(ik).uni2_upval + child_edu_list(ik).uni3_upval + child_edu_list(ik).uni4_upval + child_edu_list(ik).uni5_upval + child_edu_list(ik).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The labels show the two totals before they are written back to the same child row.
            Me.chi_edu_all_val_label5.Text = fact_cal
            Me.chi_edu_all_upval_label5.Text = all_upval
            Child_edu_tblTableAdapter.all_val_up(CDec(fact_cal), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_no)
            '上昇率
            Child_edu_tblTableAdapter.upall_val_up(CDec(all_upval), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_no)


            ' The calculator needs the plan and pattern boxes assigned before chi_edu_all_cal runs
            ' on this form.
            Me.cals.plan_sel_family_no = Me.plan_sel_family_no
            Me.cals.sel_fami_pat_no = Me.sel_fami_pat_no
            Me.cals.chi_edu_all_cal(Me)
        End If

    End Sub
    ''' <summary>
    ''' Same recalculation for child 6. It uses the tbl6 binding source and adapter, list key 6 and
    ''' the label6 controls, so a change to one handler usually needs the same change here.
    ''' </summary>
    Private Sub chi_edu_mid_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_val6.Validated
        Me.Child_edu_tbl6BindingSource.EndEdit()

        ' Writes the edit to the database first so the reloads and the later re-sum see the new
        ' amount.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim child_edu_tbl As moneyDataSet.child_edu_tbl6DataTable
        child_edu_tbl = Child_edu_tbl6TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim pat_tblrow As moneyDataSet.fam_pat_tblDataTable
        pat_tblrow = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_dates() As String
        base_dates = Split(pat_tblrow(0).base_date, "/")
        Dim distribution_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        distribution_tbl = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim education_up_per As Decimal
        education_up_per = distribution_tbl(0).education_up_per
        Dim fam_struc_tbl As moneyDataSet.fam_stru_tblDataTable
        ' Birthday source for the before-middle-school branch; row (0) must exist here too.
        fam_struc_tbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_fs_no)
        '子供の教育costの計算
        Dim year_val As Double
        Dim next_year_val As Double
        Dim total_money As Double
        Dim mid_school_tbl As moneyDataSet.edu_mstDataTable
        Dim key As String
        key = "中学校" + child_edu_tbl(0).mid_school_mno
        ' An empty result stops everything after the save, so no stored amounts change.
        mid_school_tbl = Edu_mstTableAdapter.GetData(key)
        Dim upgradeto6first As Double = 0.0
        Dim upgradeto6second As Double = 0.0
        Dim upgradeto6third As Double = 0.0
        Dim upgradeto12first As Double = 0.0
        Dim upgradeto12second As Double = 0.0
        Dim upgradeto12third As Double = 0.0
        Dim upgradetime As Double = 0.0


        Dim fact_cal As Double
        Dim all_upval As Double

        Dim child_edu_list As moneyDataSet.child_edu_tblDataTable

        Dim insidecount As Double

        Dim mid_total As Double
        ' Unparseable text becomes 0, which zeroes every derived amount.
        Double.TryParse(Me.chi_edu_mid_school_val6.Text, mid_total)
        If mid_school_tbl.Rows.Count > 0 Then
            If child_edu_tbl(0).sch_status_mno = "中学校" Then
                ' 年中行事sNo.32
                If child_edu_tbl(0).sch_status_grade <> 1 Then
                    ' 進学年次子供がi次年以降の額×（（学校年限－進学年次子供）＋1）
                    year_val = Math.Ceiling(mid_total / (mid_school_tbl(0).school_age - child_edu_tbl(0).sch_status_grade + 1))
                    ' The remaining years share the total evenly, rounded up.
                    next_year_val = year_val
                Else
                    ' First-year split in the master's first-to-later ratio; the first year takes
                    ' first_year_money divided by total_money of the entry, and the later years
                    ' take next_year_money divided by total_money.
                    total_money = mid_school_tbl(0).first_year_money + mid_school_tbl(0).next_year_money * (mid_school_tbl(0).school_age - 1)
                    year_val = Math.Ceiling(mid_total * mid_school_tbl(0).first_year_money / total_money)
                    next_year_val = Math.Ceiling(mid_total * mid_school_tbl(0).next_year_money / total_money)
                End If
            ElseIf child_edu_tbl(0).sch_status_mno = "大学" Or child_edu_tbl(0).sch_status_mno = "高校" Then
                ' High school or university leaves no middle-school years to cost.
                year_val = 0.0
                next_year_val = 0.0
            Else
                ' Children not yet in middle school use the ratio split too.
                total_money = mid_school_tbl(0).first_year_money + mid_school_tbl(0).next_year_money * (mid_school_tbl(0).school_age - 1)
                year_val = Math.Ceiling(mid_total * mid_school_tbl(0).first_year_money / total_money)
                next_year_val = Math.Ceiling(mid_total * mid_school_tbl(0).next_year_money / total_money)
            End If
            '年次を計算
            '2009/10/29 No.184　修正　開始　-------------------------

            insidecount = 0
            ' Final year only, with no growth.
            If child_edu_tbl(0).sch_status_grade = 3 Then
                upgradeto6first = 0.0
                upgradeto12first = 0.0
                upgradeto6second = 0.0
                upgradeto12second = 0.0
                insidecount = insidecount

                upgradeto6third = next_year_val
                upgradeto12third = next_year_val * (1 + education_up_per / 100) ^ insidecount
            End If
            ' Two years left, grown by powers 0 and 1.
            If child_edu_tbl(0).sch_status_grade = 2 Then
                upgradeto6first = 0.0
                upgradeto12first = 0.0

                insidecount = insidecount
                upgradeto6second = next_year_val
                upgradeto12second = next_year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6third = next_year_val
                upgradeto12third = next_year_val * (1 + education_up_per / 100) ^ insidecount
            End If
            ' All three years, grown by powers 0, 1 and 2.
            If child_edu_tbl(0).sch_status_grade = 1 Then
                insidecount = insidecount
                upgradeto6first = year_val
                upgradeto12first = year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6second = next_year_val
                upgradeto12second = next_year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6third = next_year_val
                upgradeto12third = next_year_val * (1 + education_up_per / 100) ^ insidecount
            End If
            ' Before middle school, these results replace the grade-based ones, with growth
            ' starting at the years until entry.
            If child_edu_tbl(0).sch_status_mno = "" Or child_edu_tbl(0).sch_status_mno = "幼稚園" Or child_edu_tbl(0).sch_status_mno = "小学校" Then
                Dim final_month As String
                Dim last_year As Double
                If fam_struc_tbl(0).Isfam_birthdayNull() = False Then
                    final_month = fam_struc_tbl(0).fam_birthday
                    Dim children_month() As String
                    children_month = Split(final_month, "/")
                    ' Age gap in calendar years, plus one for a birthday on or before April 1.
                    last_year = base_dates(0) - children_month(0)
                    If (children_month(1) = 4 And children_month(2) = 1) Or children_month(1) < 4 Then
                        last_year = last_year + 1
                    End If
                End If
                ' Base dates up to April 1 count in the prior school year.
                If (base_dates(1) = 4 And base_dates(2) = 1) Or base_dates(1) < 4 Then
                    last_year = last_year - 1
                End If

                Dim current_grades As Double
                ' The number of school years until middle school, for example 3 for a fourth-grade
                ' child, becomes the first exponent.
                current_grades = 13 - last_year
                insidecount = current_grades
                upgradeto6first = year_val
                upgradeto12first = year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6second = next_year_val
                upgradeto12second = next_year_val * (1 + education_up_per / 100) ^ insidecount
                insidecount = insidecount + 1
                upgradeto6third = next_year_val
                upgradeto12third = next_year_val * (1 + education_up_per / 100) ^ insidecount

            End If
            ' Persists the six middle-school values for child 6's row.
            Child_edu_tblTableAdapter.mid_val_up(CDec(upgradeto6first), CDec(upgradeto6second), CDec(upgradeto6third), CDec(upgradeto12first), CDec(upgradeto12second), CDec(upgradeto12third), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_no)

            '上げるケースを計算
            child_edu_list = Child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 6)
            ' Key 6 reads child 6's rows; with none, both totals remain 0.
            If child_edu_list.Rows.Count > 0 Then
                For ik As Integer = 0 To child_edu_list.Rows.Count - 1
                    fact_cal = child_edu_list(ik).kind_school_val + child_edu_list(ik).ele_school_val + child_edu_list(ik).mid_school_val + child_edu_list(ik).high_school_val + child_edu_list(ik).univ_school_val
                    ' Grown amounts across all stages are summed and rounded away from zero to
                    ' whole units.
                    all_upval = Math.Round(child_edu_list(ik).kind1_upval + child_edu_list(ik).kind2_upval + child_edu_list(ik).kind3_upval + child_edu_list(ik).kind4_upval + child_edu_list(ik).kind5_upval + child_edu_list(ik).kind6_upval + child_edu_list(ik).ele1_upval + child_edu_list(ik).ele2_upval + child_edu_list(ik).ele3_upval + child_edu_list(ik).ele4_upval + child_edu_list(ik).ele5_upval + child_edu_list(ik).ele6_upval + child_edu_list(ik).mid1_upval + child_edu_list(ik).mid2_upval + child_edu_list(ik).mid3_upval + child_edu_list(ik).high1_upval + child_edu_list(ik).high2_upval + child_edu_list(ik).high3_upval + child_edu_list(ik).uni1_upval + child_edu_list(ik).uni2_upval + child_edu_list(ik).uni3_upval + child_edu_list(ik).uni4_upval + child_edu_list(ik).uni5_upval + child_edu_list(ik).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Displays the flat and grown totals for child 6.
            Me.chi_edu_all_val_label6.Text = fact_cal
            Me.chi_edu_all_upval_label6.Text = all_upval
            ' Stores the flat total, then the grown total, on the row matched by child_edu_no.
            Child_edu_tblTableAdapter.all_val_up(CDec(fact_cal), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_no)
            '上昇率
            Child_edu_tblTableAdapter.upall_val_up(CDec(all_upval), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_no)

            ' Both references must be set before the calculator is called.
            Me.cals.plan_sel_family_no = Me.plan_sel_family_no
            Me.cals.sel_fami_pat_no = Me.sel_fami_pat_no

            ' Passes the whole form so the shared calculation can run after child 6's values are
            ' stored.
            Me.cals.chi_edu_all_cal(Me)
        End If

    End Sub

#End Region
End Class
