' Splits a total elementary-school tuition typed on the form into yearly fees and stores them,
' both as entered and with yearly education-cost inflation applied. The handler saves pending
' edits, reads the child's record, the family pattern's base date, the inflation rate, the family
' member's birthday and the school master row, and then computes the fees. It writes the fees back
' and rereads the child education rows to total them. It then passes the family and pattern
' selectors to cals and calls cals.chi_edu_all_cal so the overall education totals are
' recalculated.
Imports excel = Microsoft.Office.Interop.Excel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '小学校、中学校、高等学校、大学、なし
    '３）小学校学費を入力 =>１年生からの学費が出る

    Friend WithEvents chi_edu_ele_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the elementary tuition box is validated. It splits that total into six yearly
    ''' fees, inflates each fee, stores both sets, refreshes the child's totals and recalculates all
    ''' education costs.
    ''' </summary>
    Private Sub chi_edu_ele_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_val4.Validated

        Dim child_edu_tbl4Data As moneyDataSet.child_edu_tbl4DataTable
        Dim fam_pat_tblData As moneyDataSet.fam_pat_tblDataTable
        Dim increase_budget_pay_tblData As moneyDataSet.increase_budget_pay_tblDataTable
        Dim fam_stru_tblData As moneyDataSet.fam_stru_tblDataTable
        Dim edu_mstData As moneyDataSet.edu_mstDataTable
        Dim child_edu_tblData As moneyDataSet.child_edu_tblDataTable
        Dim ave As Decimal
        Dim ave1, ave2 As Double
        Dim all_val_1 As Double
        Dim kindgv As String
        Dim upper_school() As String
        ' Each school year has a pair of values, one as entered and one inflated: years 1 to 4 are
        ' 1/5, 2/6, 3/7 and 4/8, year 5 is 9/10 and year 6 is 11/12. Locals start at 0, so any
        ' year no branch sets is saved as 0.
        Dim up_yen_1, up_yen_2, up_yen_3, up_yen_4, up_yen_5, up_yen_6, up_yen_7, up_yen_8, up_yen_9, up_yen_10, up_yen_11, up_yen_12 As Double
        Dim index_num As Double
        Dim age_num As Double
        Dim school_val_up_sum As Double
        Dim upall_val_1 As Double

        ' Pending edits are committed and the whole dataset is written to the database first, so
        ' the queries below read the saved state.
        Me.Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Each lookup below is read through index (0), so every one of them needs at least one row
        ' for the selected family and pattern, or the handler throws.
        child_edu_tbl4Data = Child_edu_tbl4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        fam_pat_tblData = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" and used as year, month and day, with the month compared
        ' against 4 further down.
        upper_school = Split(fam_pat_tblData(0).base_date, "/")
        increase_budget_pay_tblData = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percent. A value of 2 gives a yearly factor of 1.02.
        ave = increase_budget_pay_tblData(0).education_up_per

        fam_stru_tblData = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text,
                                                           child_edu_tbl4Data(0).child_edu_fs_no)

        ' The master key is the fixed elementary prefix followed by the child's elementary-school
        ' kind code.
        kindgv = "小学校" + child_edu_tbl4Data(0).ele_school_mno
        edu_mstData = Edu_mstTableAdapter.GetData(kindgv)

        Dim ele_total As Double
        ' If the text does not parse, ele_total stays 0 and every fee written below is 0.
        Double.TryParse(chi_edu_ele_school_val4.Text, ele_total)
        ' With no master row, nothing is saved or recalculated.
        If edu_mstData.Rows.Count > 0 Then


            If child_edu_tbl4Data(0).sch_status_mno = "小学校" Then
                If child_edu_tbl4Data(0).sch_status_grade <> 1 Then

                    ' A child already in elementary school above grade 1 has the total split
                    ' evenly over the remaining years and rounded up. For example, 600000 with
                    ' school_age 6 at grade 3 gives 4 years of 150000.
                    ave1 = Math.Ceiling(ele_total / (edu_mstData(0).school_age - child_edu_tbl4Data(0).sch_status_grade + 1))
                    ave2 = ave1
                Else

                    ' From grade 1, the split follows the master's first-year and later-year
                    ' amounts. With 120 and 100 over 6 years, all_val_1 is 620, so a total of
                    ' 620000 gives ave1 120000 and ave2 100000.
                    all_val_1 = edu_mstData(0).first_year_money + edu_mstData(0).next_year_money * (edu_mstData(0).school_age - 1)

                    ave1 = Math.Ceiling(ele_total * edu_mstData(0).first_year_money / all_val_1)
                    ave2 = Math.Ceiling(ele_total * edu_mstData(0).next_year_money / all_val_1)
                End If
            ElseIf child_edu_tbl4Data(0).sch_status_mno = "大学" Or child_edu_tbl4Data(0).sch_status_mno = "高校" Or child_edu_tbl4Data(0).sch_status_mno = "中学校" Then
                ave1 = 0
                ave2 = ave1
            Else
                ' Any other status, such as none or kindergarten, uses the same proportional split
                ' as grade 1.
                all_val_1 = edu_mstData(0).first_year_money + edu_mstData(0).next_year_money * (edu_mstData(0).school_age - 1)

                ave1 = Math.Ceiling(ele_total * edu_mstData(0).first_year_money / all_val_1)
                ave2 = Math.Ceiling(ele_total * edu_mstData(0).next_year_money / all_val_1)
            End If

            ' index_num counts the years from the current one. Year one is not inflated because
            ' the factor to the power 0 is 1.
            index_num = 0
            ' The grade branches run whatever the status is. The years before the current grade
            ' are zeroed, and inflation starts at the current grade. For a child already past
            ' elementary school, ave1 and ave2 are 0, so every value stays 0.
            If child_edu_tbl4Data(0).sch_status_grade = 6 Then
                up_yen_1 = 0
                up_yen_5 = 0
                up_yen_2 = 0
                up_yen_6 = 0
                up_yen_3 = 0
                up_yen_7 = 0
                up_yen_4 = 0
                up_yen_8 = 0
                up_yen_9 = 0
                up_yen_10 = 0

                index_num = index_num
                up_yen_11 = ave2

                up_yen_12 = Math.Pow(1 + ave / 100, index_num) * ave2
            End If

            ' For example, at grade 5 with a rate of 2, year 5 keeps ave2 and year 6 becomes ave2
            ' × 1.02.
            If child_edu_tbl4Data(0).sch_status_grade = 5 Then
                up_yen_1 = 0
                up_yen_5 = 0
                up_yen_2 = 0
                up_yen_6 = 0
                up_yen_3 = 0
                up_yen_7 = 0
                up_yen_4 = 0
                up_yen_8 = 0

                index_num = index_num
                up_yen_9 = ave2
                up_yen_10 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_11 = ave2
                up_yen_12 = Math.Pow(1 + ave / 100, index_num) * ave2
            End If

            If child_edu_tbl4Data(0).sch_status_grade = 4 Then
                up_yen_1 = 0
                up_yen_5 = 0
                up_yen_2 = 0
                up_yen_6 = 0
                up_yen_3 = 0
                up_yen_7 = 0

                index_num = index_num
                up_yen_4 = ave2
                up_yen_8 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_9 = ave2
                up_yen_10 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_11 = ave2
                up_yen_12 = Math.Pow(1 + ave / 100, index_num) * ave2
            End If
            If child_edu_tbl4Data(0).sch_status_grade = 3 Then
                up_yen_1 = 0
                up_yen_5 = 0
                up_yen_2 = 0
                up_yen_6 = 0
                index_num = index_num
                up_yen_3 = ave2
                up_yen_7 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_4 = ave2
                up_yen_8 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_9 = ave2
                up_yen_10 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_11 = ave2
                up_yen_12 = Math.Pow(1 + ave / 100, index_num) * ave2
            End If

            If child_edu_tbl4Data(0).sch_status_grade = 2 Then
                up_yen_1 = 0
                up_yen_5 = 0
                index_num = index_num
                up_yen_2 = ave2
                up_yen_6 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_3 = ave2
                up_yen_7 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_4 = ave2
                up_yen_8 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_9 = ave2
                up_yen_10 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_11 = ave2
                up_yen_12 = Math.Pow(1 + ave / 100, index_num) * ave2
            End If
            ' Only grade 1 uses ave1 for the first year, because that is the only in-school case
            ' where ave1 and ave2 can differ.
            If child_edu_tbl4Data(0).sch_status_grade = 1 Then
                index_num = index_num

                up_yen_1 = ave1
                up_yen_5 = Math.Pow(1 + ave / 100, index_num) * ave1
                index_num = index_num + 1
                up_yen_2 = ave2
                up_yen_6 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_3 = ave2
                up_yen_7 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_4 = ave2
                up_yen_8 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_9 = ave2
                up_yen_10 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_11 = ave2
                up_yen_12 = Math.Pow(1 + ave / 100, index_num) * ave2

            End If

            ' This branch runs last, so for children with no status or in kindergarten it replaces
            ' whatever the grade branches set. Inflation starts from the number of years until
            ' elementary school.
            If child_edu_tbl4Data(0).sch_status_mno = "" Or child_edu_tbl4Data(0).sch_status_mno = "幼稚園" Then
                'find next age index-------------------

                If Not fam_stru_tblData(0).Isfam_birthdayNull Then
                    Dim test As String = fam_stru_tblData(0).fam_birthday
                    Dim strAry() As String
                    strAry = Split(test, "/", -1, CompareMethod.Binary)
                    ' The age in years is the base-date year minus the birth year. If the birthday
                    ' is null, age_num keeps its previous value, which is 0 on this path.
                    age_num = upper_school(0) - strAry(0)


                    ' A birthday on or before April 1 counts the child one school year older,
                    ' which matches an April 1 cutoff.
                    If (strAry(1) = 4 And strAry(2) = 1) Or (strAry(1) < 4) Then
                        age_num = age_num + 1
                    End If
                End If

                ' A base date on or before April 1 still falls in the previous school year, so one
                ' year is taken off.
                If (upper_school(1) = 4 And upper_school(2) = 1) Or (upper_school(1) < 4) Then
                    age_num = age_num - 1
                End If

                ' Entry into elementary school is taken at school age 7. For example, a school age
                ' of 4 gives index 3, so the first-year fee is multiplied by (1 + rate/100)^3.
                index_num = 7 - age_num

                up_yen_1 = ave1
                up_yen_5 = Math.Pow(1 + ave / 100, index_num) * ave1
                index_num = index_num + 1
                up_yen_2 = ave2
                up_yen_6 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_3 = ave2
                up_yen_7 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_4 = ave2
                up_yen_8 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_9 = ave2
                up_yen_10 = Math.Pow(1 + ave / 100, index_num) * ave2
                index_num = index_num + 1
                up_yen_11 = ave2
                up_yen_12 = Math.Pow(1 + ave / 100, index_num) * ave2
            End If

            ' The parameters run as the six entered yearly fees first and then the six inflated
            ' ones, so the odd numbering of the locals is put back into year order here.
            Child_edu_tblTableAdapter.ele_val_up(up_yen_1, up_yen_2, up_yen_3, up_yen_4, up_yen_9, up_yen_11, up_yen_5, up_yen_6, up_yen_7, up_yen_8, up_yen_10, up_yen_12, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl4Data(0).child_edu_no)

            '---------Get other school val data
            child_edu_tblData = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4)

            '---------Calculate other school val
            If child_edu_tblData.Rows.Count > 0 Then

                ' Each pass overwrites both sums, so what is kept comes from the last row
                ' returned. With no rows, both stay 0.
                For d As Integer = 0 To child_edu_tblData.Rows.Count - 1
                    school_val_up_sum = child_edu_tblData(d).kind_school_val + child_edu_tblData(d).ele_school_val + child_edu_tblData(d).mid_school_val + child_edu_tblData(d).high_school_val + child_edu_tblData(d).univ_school_val

                    ' The inflated sum covers every stage: kindergarten, elementary, middle, high
                    ' school and university. It is rounded to a whole number, with halves rounded
                    ' away from zero.
                    upall_val_1 = Math.Round(child_edu_tblData(d).kind1_upval + child_edu_tblData(d).kind2_upval + child_edu_tblData(d).kind3_upval + child_edu_tblData(d).kind4_upval + child_edu_tblData(d).kind5_upval + child_edu_tblData(d).kind6_upval + child_edu_tblData(d).ele1_upval + child_edu_tblData(d).ele2_upval + child_edu_tblData(d).ele3_upval + child_edu_tblData(d).ele4_upval + child_edu_tblData(d).ele5_upval + child_edu_tblData(d).ele6_upval + child_edu_tblData(d).mid1_upval + child_edu_tblData(d).mid2_upval + child_edu_tblData(d).mid3_upval + child_edu_tblData(d).high1_upval + child_edu_tblData(d).high2_upval + child_edu_tblData(d).high3_upval + child_edu_tblData(d).uni1_upval + child_edu_tblData(d).uni2_upval + child_edu_tblData(d).uni3_upval + child_edu_tblData(d).uni4_upval + child_edu_tblData(d).uni5_upval + child_edu_tblData(d).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next



            End If

            ' The labels show the same sums that are written back to the child's row just below.
            chi_edu_all_val_label4.Text = school_val_up_sum
            chi_edu_all_upval_label4.Text = upall_val_1
            '----update all_val_up in child_edu_tbl than calculate all valur of child_edu_tbl1,2,3,4
            Child_edu_tblTableAdapter.all_val_up(school_val_up_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl4Data(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(upall_val_1, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl4Data(0).child_edu_no)
            ' cals reads the selectors from these controls, so they must be assigned before
            ' chi_edu_all_cal runs.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

        End If
    End Sub
End Class
