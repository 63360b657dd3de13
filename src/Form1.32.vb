' Recalculates a child's elementary-school cost plan when its amount box loses focus, then saves
' and displays the results. The handler commits the edit, reloads the plan row, the base date, the
' education increase rate and the child's family row, and looks up the elementary master row. It
' splits the entered amount across six school years and grows each year by the rate, then writes
' the twelve values back through ele_val_up. It then re-reads the saved rows, totals them into two
' labels and two updates, and hands off to maineme_chi_edu_all_cal.
Imports System.Data.SqlClient
Imports system.IO
Imports EXCEL = Microsoft.Office.Interop.Excel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the nominal tuition total computed at the end of the handler.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_val_label4 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_ele_school_val4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reloads the plan rows after the save, so the calculation reads what was just stored.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_4TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl1_4TableAdapter
    ''' <summary>
    ''' Shows the rounded total of all rate-grown yearly amounts.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_upval_label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs after validation, so the box's text is final when the split is computed.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_val4.Validated
        ' EndEdit then UpdateAll must come first: they push the typed value into the dataset and
        ' the database, and without them the GetData calls below would return the old amounts.
        Eme_chi_edu_tbl1_4BindingSource.EndEdit()

        TableAdapterManager.UpdateAll(MoneyDataSet)


        Dim eme_chi_edu_tbl1_4_dt As moneyDataSet.eme_chi_edu_tbl1_4DataTable
        ' Every later use reads row 0 only, so at least one row must exist for the selected family
        ' and pattern.
        eme_chi_edu_tbl1_4_dt = Eme_chi_edu_tbl1_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl_dt As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl_dt = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split on "/" into year, month and day parts, which the kindergarten age
        ' calculation reads as indexes 0, 1 and 2.
        Dim date_set() As String = Split(fam_pat_tbl_dt(0).base_date, "/")

        Dim increase_budget_pay_tbl_dt As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl_dt = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' A percentage per year: 2 means each later year is multiplied by 1.02 once more.
        Dim educ_rate As Decimal = increase_budget_pay_tbl_dt(0).education_up_per

        Dim fam_stru_tbl_dt5 As moneyDataSet.fam_stru_tblDataTable
        ' The child's family row is found through child_edu_fs_no and is used only for its
        ' birthday.
        fam_stru_tbl_dt5 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_4_dt(0).child_edu_fs_no)

        Dim pay_total As Double
        Dim year_div_pay As Double
        Dim year_div_pay2 As Double
        Dim pay_i_sum As Double
        Dim ele_school_val As Double = 0
        ' Text that is not numeric leaves the amount at 0, so every yearly value becomes 0.
        If IsNumeric(maineme_chi_edu_ele_school_val4.Text) Then
            ele_school_val = CDbl(maineme_chi_edu_ele_school_val4.Text)
        End If


        Dim edu_mst_name As String
        ' The master key is "小学校" (elementary school) followed by the plan's ele_school_mno.
        edu_mst_name = "小学校" + eme_chi_edu_tbl1_4_dt(0).ele_school_mno
        Dim edu_mst_dt As moneyDataSet.edu_mstDataTable
        edu_mst_dt = Edu_mstTableAdapter.GetData(edu_mst_name)
        ' With no master row nothing below runs; the save above has still happened.
        If edu_mst_dt.Rows.Count > 0 Then
            If eme_chi_edu_tbl1_4_dt(0).sch_status_mno = "小学校" Then
                If eme_chi_edu_tbl1_4_dt(0).sch_status_grade <> 1 Then
                    ' For a child partway through elementary school, the cost is split evenly over
                    ' the remaining years, including the current one. For example, 600000 at grade
                    ' 4 with school_age 6 gives 3 years of 200000 each. Ceiling rounds each year
                    ' up, so the years can sum to more than the entry. Text that is not numeric
                    ' counts as 0.
                    year_div_pay = Math.Ceiling(ele_school_val / (CType(edu_mst_dt(0).school_age, Decimal) - eme_chi_edu_tbl1_4_dt(0).sch_status_grade + 1))
                    year_div_pay2 = year_div_pay
                Else
                    ' For a first-grader the amount is split in the ratio of the master's
                    ' first-year and later-year costs. With first 100, next 50 and school_age 6,
                    ' pay_total is 350, so 700 becomes 200 for year one and 100 for each later
                    ' year.
                    pay_total = edu_mst_dt(0).first_year_money + (edu_mst_dt(0).next_year_money * (edu_mst_dt(0).school_age - 1))
                    year_div_pay = Math.Ceiling(ele_school_val * edu_mst_dt(0).first_year_money / pay_total)
                    year_div_pay2 = Math.Ceiling(ele_school_val * edu_mst_dt(0).next_year_money / pay_total)
                End If
            ElseIf eme_chi_edu_tbl1_4_dt(0).sch_status_mno = "大学" Or eme_chi_edu_tbl1_4_dt(0).sch_status_mno = "高校" Or eme_chi_edu_tbl1_4_dt(0).sch_status_mno = "中学校" Then
                year_div_pay = 0
                year_div_pay2 = year_div_pay
            Else
                ' Kindergarten, empty and any other status get the same weighted split as a
                ' first-grader.
                pay_total = edu_mst_dt(0).first_year_money + (edu_mst_dt(0).next_year_money * (edu_mst_dt(0).school_age - 1))
                year_div_pay = Math.Ceiling(ele_school_val * edu_mst_dt(0).first_year_money / pay_total)
                year_div_pay2 = Math.Ceiling(ele_school_val * edu_mst_dt(0).next_year_money / pay_total)
            End If

            ' pay_i_sum is the exponent for rate growth and starts at 0 for the current year.
            pay_i_sum = 1 - 1

            ' valueN holds the nominal amount for elementary year N and valueN_1 the same amount
            ' grown by the rate; any year not filled below stays 0.
            Dim value1 As Double = 0
            Dim value1_1 As Double = 0
            Dim value2 As Double = 0
            Dim value2_1 As Double = 0
            Dim value3 As Double = 0
            Dim value3_1 As Double = 0
            Dim value4 As Double = 0
            Dim value4_1 As Double = 0
            Dim value5 As Double = 0
            Dim value5_1 As Double = 0
            Dim value6 As Double = 0
            Dim value6_1 As Double = 0


            ' At most one of these grade blocks runs. Each fills the current grade through year
            ' six, compounding one step per year. Grade 4 with 200000 per year at 2% gives 200000,
            ' 204000 and 208080. A grade outside 1 to 6 leaves all twelve at 0 unless the
            ' kindergarten block runs.
            If (eme_chi_edu_tbl1_4_dt(0).sch_status_grade) = 6 Then
                value1 = 0
                value1_1 = 0
                value2 = 0
                value2_1 = 0
                value3 = 0
                value3_1 = 0
                value4 = 0
                value4_1 = 0
                value5 = 0
                value5_1 = 0
                pay_i_sum = pay_i_sum


                value6 = year_div_pay2

                value6_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2

            End If

            If (eme_chi_edu_tbl1_4_dt(0).sch_status_grade) = 5 Then
                value1 = 0
                value1_1 = 0
                value2 = 0
                value2_1 = 0
                value3 = 0
                value3_1 = 0
                value4 = 0
                value4_1 = 0
                pay_i_sum = pay_i_sum

                value5 = year_div_pay2

                value5_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1


                value6 = year_div_pay2

                value6_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2

            End If

            If (eme_chi_edu_tbl1_4_dt(0).sch_status_grade) = 4 Then
                value1 = 0
                value1_1 = 0
                value2 = 0
                value2_1 = 0
                value3 = 0
                value3_1 = 0
                pay_i_sum = pay_i_sum

                value4 = year_div_pay2

                value4_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value5 = year_div_pay2

                value5_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1


                value6 = year_div_pay2

                value6_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2


            End If

            If (eme_chi_edu_tbl1_4_dt(0).sch_status_grade) = 3 Then
                value1 = 0
                value1_1 = 0
                value2 = 0
                value2_1 = 0
                pay_i_sum = pay_i_sum

                value3 = year_div_pay2

                value3_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value4 = year_div_pay2

                value4_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value5 = year_div_pay2

                value5_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1


                value6 = year_div_pay2

                value6_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2

            End If

            If (eme_chi_edu_tbl1_4_dt(0).sch_status_grade) = 2 Then
                value1 = 0
                value1_1 = 0
                pay_i_sum = pay_i_sum
                value2 = year_div_pay2

                value2_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value3 = year_div_pay2

                value3_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value4 = year_div_pay2

                value4_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value5 = year_div_pay2

                value5_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1


                value6 = year_div_pay2

                value6_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
            End If

            ' Only grade 1 uses year_div_pay for its first year, matching the weighted split's
            ' larger first-year share.
            If (eme_chi_edu_tbl1_4_dt(0).sch_status_grade) = 1 Then
                pay_i_sum = pay_i_sum
                value1 = year_div_pay

                value1_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay
                pay_i_sum = pay_i_sum + 1

                value2 = year_div_pay2

                value2_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value3 = year_div_pay2

                value3_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value4 = year_div_pay2

                value4_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value5 = year_div_pay2

                value5_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1


                value6 = year_div_pay2

                value6_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
            End If

            ' A kindergarten or empty status replaces anything the grade blocks set. Growth starts
            ' later because the child has not yet entered school.
            If eme_chi_edu_tbl1_4_dt(0).sch_status_mno = "" Or eme_chi_edu_tbl1_4_dt(0).sch_status_mno = "幼稚園" Then

                Dim ag As Double
                ' A null birthday leaves ag at 0 before the base-date adjustment.
                If Not fam_stru_tbl_dt5(0).Isfam_birthdayNull Then
                    Dim child_birthday As String
                    child_birthday = fam_stru_tbl_dt5(0).fam_birthday
                    Dim child_birthday_set() As String = Split(child_birthday, "/")
                    ag = CType(date_set(0), Double) - CType(child_birthday_set(0), Double)
                    ' A birthday before April 2 counts the child one school year older.
                    If (CType(child_birthday_set(1), Double) = 4 And CType(child_birthday_set(2), Double) = 1) Or CType(child_birthday_set(1), Double) < 4 Then
                        ag = ag + 1
                    End If
                End If

                ' A base date before April 2 falls in the previous school year, so one year is
                ' taken off.
                If (CType(date_set(1), Double) = 4 And CType(date_set(2), Double) = 1) Or CType(date_set(1), Double) < 4 Then
                    ag = ag - 1
                End If

                Dim pay As Integer
                ' pay is the exponent for the first school year. An ag of 5 gives 2, so year one
                ' is multiplied by (1+rate)^2 and year six by (1+rate)^7.
                pay = 7 - ag
                pay_i_sum = pay
                value1 = year_div_pay
                value1_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay
                pay_i_sum = pay_i_sum + 1

                value2 = year_div_pay2
                value2_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value3 = year_div_pay2
                value3_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value4 = year_div_pay2
                value4_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1

                value5 = year_div_pay2
                value5_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
                pay_i_sum = pay_i_sum + 1


                value6 = year_div_pay2
                value6_1 = ((1 + (educ_rate / 100)) ^ pay_i_sum) * year_div_pay2
            End If

            ' The twelve values are stored on the row keyed by family, pattern, emergency_pat_no
            ' and child_edu_no.
            Eme_chi_edu_tblTableAdapter.ele_val_up(value1, value2, value3, value4, value5,
                                                     value6, value1_1, value2_1, value3_1, value4_1,
                                                     value5_1, value6_1, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_4_dt(0).emergency_pat_no, eme_chi_edu_tbl1_4_dt(0).child_edu_no)

            Dim eme_chi_edu_tbl1_4_dt2 As moneyDataSet.eme_chi_edu_tblDataTable
            ' The saved rows are read back with the fixed arguments 4 and 1 to total them.
            eme_chi_edu_tbl1_4_dt2 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 1)

            Dim tuition_sum As Double

            Dim edu_upval_sum As Double
            If eme_chi_edu_tbl1_4_dt2.Rows.Count > 0 Then
                ' Each pass replaces both totals instead of adding to them, so what follows uses
                ' the last row's sums; with no rows both stay 0.
                For i = 0 To (eme_chi_edu_tbl1_4_dt2.Rows.Count) - 1

                    ' Nominal total of the five school stages' amounts.
                    tuition_sum = eme_chi_edu_tbl1_4_dt2(i).KIND_SCHOOL_VAL + eme_chi_edu_tbl1_4_dt2(i).ELE_SCHOOL_VAL + eme_chi_edu_tbl1_4_dt2(i).MID_SCHOOL_VAL + eme_chi_edu_tbl1_4_dt2(i).HIGH_SCHOOL_VAL + eme_chi_edu_tbl1_4_dt2(i).UNIV_SCHOOL_VAL


                    ' Sum of every stage's grown yearly amounts, rounded to a whole number with
                    ' halves away from zero, so 12345.5 becomes 12346.
                    edu_upval_sum = Math.Round(eme_chi_edu_tbl1_4_dt2(i).KIND1_UPVAL + eme_chi_edu_tbl1_4_dt2(i).KIND2_UPVAL + eme_chi_edu_tbl1_4_dt2(i).KIND3_UPVAL +
                                                              eme_chi_edu_tbl1_4_dt2(i).KIND4_UPVAL + eme_chi_edu_tbl1_4_dt2(i).KIND5_UPVAL + eme_chi_edu_tbl1_4_dt2(i).KIND6_UPVAL +
                                                              eme_chi_edu_tbl1_4_dt2(i).ELE1_UPVAL + eme_chi_edu_tbl1_4_dt2(i).ELE2_UPVAL + eme_chi_edu_tbl1_4_dt2(i).ELE3_UPVAL +
                                                              eme_chi_edu_tbl1_4_dt2(i).ELE4_UPVAL + eme_chi_edu_tbl1_4_dt2(i).ELE5_UPVAL + eme_chi_edu_tbl1_4_dt2(i).ELE6_UPVAL +
                                                              eme_chi_edu_tbl1_4_dt2(i).MID1_UPVAL + eme_chi_edu_tbl1_4_dt2(i).MID2_UPVAL + eme_chi_edu_tbl1_4_dt2(i).MID3_UPVAL +
                                                              eme_chi_edu_tbl1_4_dt2(i).HIGH1_UPVAL + eme_chi_edu_tbl1_4_dt2(i).HIGH2_UPVAL + eme_chi_edu_tbl1_4_dt2(i).HIGH3_UPVAL +
                                                              eme_chi_edu_tbl1_4_dt2(i).UNI1_UPVAL + eme_chi_edu_tbl1_4_dt2(i).UNI2_UPVAL + eme_chi_edu_tbl1_4_dt2(i).UNI3_UPVAL +
                                                              eme_chi_edu_tbl1_4_dt2(i).UNI4_UPVAL + eme_chi_edu_tbl1_4_dt2(i).UNI5_UPVAL + eme_chi_edu_tbl1_4_dt2(i).UNI6_UPVAL, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            ' The Double totals are converted to label text implicitly.
            maineme_chi_edu_all_val_label4.Text = tuition_sum
            maineme_chi_edu_all_upval_label4.Text = edu_upval_sum

            ' Stores the nominal total on the same plan row that ele_val_up updated.
            Eme_chi_edu_tblTableAdapter.all_val_up(tuition_sum,
                                                    plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_4_dt(0).emergency_pat_no, eme_chi_edu_tbl1_4_dt(0).child_edu_no)

            ' Stores the rounded grown total on that row.
            Eme_chi_edu_tblTableAdapter.upall_val_up(edu_upval_sum,
                                                    plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_4_dt(0).emergency_pat_no, eme_chi_edu_tbl1_4_dt(0).child_edu_no)

            ' Both selection controls are assigned before maineme_chi_edu_all_cal is called with
            ' the form, so they hold the current selection when it runs.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
