' Recalculates a child's elementary-school education cost whenever the amount box on this form is
' validated, then stores and totals the result. The handler first saves pending edits. It then
' re-reads the child education record, the pattern's base date, the education increase rate and
' the child's family row, and looks up the elementary-school master row. It splits the entered
' total into yearly amounts for grades one to six and inflates each by the rate, compounded per
' year from the current grade or from the child's age. Finally it writes the twelve values,
' re-sums all stages and refreshes two labels before handing off to cals.
Imports System.Data
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label that receives the summed base education amounts after each recalculation.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_val_label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Entry box for the elementary-school total; leaving it with a value that passes validation
    ''' triggers the recalculation below.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_ele_school_val4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Adapter that reads the child education record selected by family number and pattern number.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl3_4TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl3_4TableAdapter
    ''' <summary>
    ''' Label that receives the summed inflation-adjusted amounts, rounded to whole units.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_upval_label4 As System.Windows.Forms.Label


    ''' <summary>
    ''' Runs after the box validates, so the entered text is final. Every query below is keyed by
    ''' plan_sel_family_no and sel_fami_pat_no, and each Item(0) read needs at least one matching
    ''' row.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_val4.Validated
        ' Edits are committed and saved to the database before the record is re-read, so GetData
        ' on the next line returns the value just entered rather than the previously stored one.
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim Eme_chi_edu_tbl3_4DataTable1 As moneyDataSet.eme_chi_edu_tbl3_4DataTable = Eme_chi_edu_tbl3_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim Fam_pat_tblDataTable1 As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)


        ' The base date is split on "/" into year, month and day; these parts are later compared
        ' and subtracted as numbers through implicit conversion.
        Dim src() As String = Split(Fam_pat_tblDataTable1.Item(0).base_date, "/")

        Dim Increase_budget_pay_tblDataTable1 As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Yearly increase rate in percent; a value of 2 multiplies each later school year by a
        ' further 1.02.
        Dim edu As Decimal = Increase_budget_pay_tblDataTable1.Item(0).education_up_per

        ' The child's family-structure row, found through child_edu_fs_no, supplies the birthday
        ' used when the child is not yet in elementary school.
        Dim fam_stru_tblDataTable1 As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_4DataTable1(0).child_edu_fs_no)

        Dim mid_val1 As Double
        Dim mid_val As Double
        Dim base_d_val As Double
        Dim input_val As Double
        ' Text that does not parse leaves input_val at 0, so every yearly amount and its inflated
        ' value come out as 0.
        Double.TryParse(maininc_chi_edu_ele_school_val4.Text, input_val)


        ' The master key joins the elementary-school label with the school-type code from the
        ' record.
        Dim ele_school_str As String = "小学校" & Eme_chi_edu_tbl3_4DataTable1.Item(0).ele_school_mno
        Dim Edu_mstDataTable1 As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(ele_school_str)

        ' With no master row, nothing is recalculated, stored or displayed, and both labels keep
        ' their old text.
        If Edu_mstDataTable1.Rows.Count > 0 Then

            If Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_mno = "小学校" Then

                ' A child already past first grade has the total split evenly over the grades
                ' left, rounded up. For example, school_age 6, grade 4 and input 300000 give
                ' 300000 / 3 = 100000 per year.
                If Not Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_grade = 1 Then
                    mid_val = Math.Ceiling(input_val / (Edu_mstDataTable1.Item(0).school_age - Eme_chi_edu_tbl3_4DataTable1(0).sch_status_grade + 1))
                    mid_val1 = mid_val
                Else

                    ' For a first-grader, the total is shared in proportion to one first-year cost
                    ' and school_age - 1 later-year costs. With first_year_money 100000,
                    ' next_year_money 90000 and school_age 6, base_d_val is 550000. An input of
                    ' 550000 then gives mid_val 100000 for the first year and mid_val1 90000 for
                    ' each later year.
                    base_d_val = Edu_mstDataTable1.Item(0).first_year_money + (Edu_mstDataTable1.Item(0).next_year_money * (Edu_mstDataTable1.Item(0).school_age - 1))
                    mid_val = Math.Ceiling(input_val * Edu_mstDataTable1.Item(0).first_year_money / base_d_val)
                    mid_val1 = Math.Ceiling(input_val * Edu_mstDataTable1.Item(0).next_year_money / base_d_val)

                End If


            ElseIf Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_mno = "大学" Or Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_mno = "高校" Or Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_mno = "中学校" Then

                ' A child already at junior high school level or above gets zero for every
                ' elementary year.
                mid_val = 0
                mid_val1 = mid_val

            Else
                ' Any other status, such as a child not yet in elementary school, uses the same
                ' proportional split as a first-grader.
                base_d_val = Edu_mstDataTable1.Item(0).first_year_money + (Edu_mstDataTable1.Item(0).next_year_money * (Edu_mstDataTable1.Item(0).school_age - 1))
                mid_val = Math.Ceiling(input_val * Edu_mstDataTable1.Item(0).first_year_money / base_d_val)
                mid_val1 = Math.Ceiling(input_val * Edu_mstDataTable1.Item(0).next_year_money / base_d_val)

            End If

            ' Exponent of the yearly increase; it starts at 0 for the current grade and rises by
            ' one for each later grade.
            Dim child_edu_age_down As Double = 0


            '小学１年生初期値
            Dim eme_chi_edu_min1_1 As Double

            '小学１年生増加値
            Dim eme_chi_edu_upval1_1 As Double

            '小学２年生初期値
            Dim eme_chi_edu_min2_1 As Double

            '小学２年生増加値
            Dim eme_chi_edu_upval2_1 As Double

            '小学３年生初期値
            Dim eme_chi_edu_min3_1 As Double

            '小学３年生増加値
            Dim eme_chi_edu_upval3_1 As Double

            '小学４年生初期値
            Dim eme_chi_edu_min4_1 As Double

            '小学４年生増加値
            Dim eme_chi_edu_upval4_1 As Double

            '小学５年生初期値
            Dim eme_chi_edu_min5_1 As Double


            '小学５年生増加値
            Dim eme_chi_edu_upval5_1 As Double

            '小学６年生初期値
            Dim eme_chi_edu_min6_1 As Double

            '小学６年生増加値
            Dim eme_chi_edu_upval6_1 As Double


            ' The grade-based blocks fill only the current and later grades, and earlier grades
            ' stay zero. At grade 6 the exponent is 0, so the inflated value equals mid_val1.
            If Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_grade = 6 Then

                eme_chi_edu_min1_1 = 0
                eme_chi_edu_min2_1 = 0
                eme_chi_edu_min3_1 = 0
                eme_chi_edu_min4_1 = 0
                eme_chi_edu_min5_1 = 0
                eme_chi_edu_upval1_1 = 0
                eme_chi_edu_upval2_1 = 0
                eme_chi_edu_upval3_1 = 0
                eme_chi_edu_upval4_1 = 0
                eme_chi_edu_upval5_1 = 0
                child_edu_age_down = child_edu_age_down
                eme_chi_edu_min6_1 = mid_val1
                eme_chi_edu_upval6_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
            End If


            ' At grade 5, with edu 2 and mid_val1 100000, the fifth-year inflated value is 100000
            ' and the sixth-year value is 102000.
            If Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_grade = 5 Then

                eme_chi_edu_min1_1 = 0
                eme_chi_edu_min2_1 = 0
                eme_chi_edu_min3_1 = 0
                eme_chi_edu_min4_1 = 0
                eme_chi_edu_upval1_1 = 0
                eme_chi_edu_upval2_1 = 0
                eme_chi_edu_upval3_1 = 0
                eme_chi_edu_upval4_1 = 0
                child_edu_age_down = child_edu_age_down
                eme_chi_edu_min5_1 = mid_val1
                eme_chi_edu_upval5_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min6_1 = mid_val1
                eme_chi_edu_upval6_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1

            End If

            If Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_grade = 4 Then

                eme_chi_edu_min1_1 = 0
                eme_chi_edu_min2_1 = 0
                eme_chi_edu_min3_1 = 0
                eme_chi_edu_upval1_1 = 0
                eme_chi_edu_upval2_1 = 0
                eme_chi_edu_upval3_1 = 0
                child_edu_age_down = child_edu_age_down
                eme_chi_edu_min4_1 = mid_val1
                eme_chi_edu_upval4_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min5_1 = mid_val1
                eme_chi_edu_upval5_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min6_1 = mid_val1
                eme_chi_edu_upval6_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1

            End If

            If Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_grade = 3 Then

                eme_chi_edu_min1_1 = 0
                eme_chi_edu_min2_1 = 0
                eme_chi_edu_upval1_1 = 0
                eme_chi_edu_upval2_1 = 0
                child_edu_age_down = child_edu_age_down
                eme_chi_edu_min3_1 = mid_val1
                eme_chi_edu_upval3_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min4_1 = mid_val1
                eme_chi_edu_upval4_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min5_1 = mid_val1
                eme_chi_edu_upval5_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min6_1 = mid_val1
                eme_chi_edu_upval6_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1

            End If

            If Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_grade = 2 Then

                eme_chi_edu_min1_1 = 0
                eme_chi_edu_upval1_1 = 0
                child_edu_age_down = child_edu_age_down
                eme_chi_edu_min2_1 = mid_val1
                eme_chi_edu_upval2_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min3_1 = mid_val1
                eme_chi_edu_upval3_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min4_1 = mid_val1
                eme_chi_edu_upval4_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min5_1 = mid_val1
                eme_chi_edu_upval5_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min6_1 = mid_val1
                eme_chi_edu_upval6_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
            End If

            ' Only the first-grade slot takes mid_val, the first-year share; grades two to six
            ' take mid_val1 with exponents 1 to 5.
            If Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_grade = 1 Then

                child_edu_age_down = child_edu_age_down
                eme_chi_edu_min1_1 = mid_val
                eme_chi_edu_upval1_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min2_1 = mid_val1
                eme_chi_edu_upval2_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min3_1 = mid_val1
                eme_chi_edu_upval3_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min4_1 = mid_val1
                eme_chi_edu_upval4_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min5_1 = mid_val1
                eme_chi_edu_upval5_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min6_1 = mid_val1
                eme_chi_edu_upval6_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1

            End If

            ' For a status outside the four named ones, any grade-based values above are replaced
            ' by a full six-year schedule. Its exponent starts at the number of years until first
            ' grade.
            If Not (Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_mno = "小学校" Or Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_mno = "大学" Or Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_mno = "高校" Or Eme_chi_edu_tbl3_4DataTable1.Item(0).sch_status_mno = "中学校") Then

                Dim child_edu_age_down1 As Double

                Dim fam_birthday As String
                ' Without a birthday, child_edu_age_down1 stays 0 before the base-date adjustment,
                ' so the starting exponent becomes 7 or 8.
                If Not fam_stru_tblDataTable1.Item(0).Isfam_birthdayNull Then
                    fam_birthday = fam_stru_tblDataTable1.Item(0).fam_birthday
                    Dim str() As String = Split(fam_birthday, "/")
                    ' Age in years is the base year minus the birth year, plus one for a birth on
                    ' 1 April or before April. And binds tighter than Or, so the test reads (month
                    ' = 4 And day = 1) Or month < 4.
                    child_edu_age_down1 = src(0) - str(0)
                    If str(1) = 4 And str(2) = 1 Or str(1) < 4 Then
                        child_edu_age_down1 = child_edu_age_down1 + 1
                    End If

                End If

                ' One year is taken off when the base date itself falls on 1 April or before
                ' April, so the count follows a school year that starts in April.
                If src(1) = 4 And src(2) = 1 Or src(1) < 4 Then
                    child_edu_age_down1 = child_edu_age_down1 - 1
                End If

                ' Example: a May birthday and a June base date six years apart give 6 with no
                ' adjustments, so the schedule starts with exponent 1. A March birthday in the
                ' same birth year gives 7 and exponent 0.
                Dim child_edu_start_age As Integer = CInt(7 - child_edu_age_down1)
                child_edu_age_down = child_edu_start_age

                eme_chi_edu_min1_1 = mid_val
                eme_chi_edu_upval1_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min2_1 = mid_val1
                eme_chi_edu_upval2_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min3_1 = mid_val1
                eme_chi_edu_upval3_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min4_1 = mid_val1
                eme_chi_edu_upval4_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min5_1 = mid_val1
                eme_chi_edu_upval5_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1
                child_edu_age_down = child_edu_age_down + 1
                eme_chi_edu_min6_1 = mid_val1
                eme_chi_edu_upval6_1 = System.Math.Pow((1 + (edu / 100)), child_edu_age_down) * mid_val1

            End If

            ' Writes the six base and six inflated yearly amounts to the record identified by
            ' family, pattern, emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.ele_val_up(eme_chi_edu_min1_1, eme_chi_edu_min2_1, eme_chi_edu_min3_1, eme_chi_edu_min4_1, eme_chi_edu_min5_1, eme_chi_edu_min6_1, eme_chi_edu_upval1_1, eme_chi_edu_upval2_1, eme_chi_edu_upval3_1, eme_chi_edu_upval4_1, eme_chi_edu_upval5_1, eme_chi_edu_upval6_1, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_4DataTable1.Item(0).emergency_pat_no, Eme_chi_edu_tbl3_4DataTable1.Item(0).child_edu_no)

            Dim eme_chi_edu_tblDataTable1 As moneyDataSet.eme_chi_edu_tblDataTable
            ' Re-reads the stored rows after the update, with the literal arguments 4 and 3, so
            ' the totals include the values just written.
            eme_chi_edu_tblDataTable1 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 3)


            Dim plan_sel_all_val As Double
            Dim plan_sel_upall_val2 As Double

            If eme_chi_edu_tblDataTable1.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so with several rows the labels and stored
                ' totals reflect the last row read.
                For i = 0 To eme_chi_edu_tblDataTable1.Rows.Count - 1

                    ' The base total is the plain sum of the five stage amounts.
                    plan_sel_all_val = eme_chi_edu_tblDataTable1(i).kind_school_val + eme_chi_edu_tblDataTable1(i).ele_school_val + eme_chi_edu_tblDataTable1(i).mid_school_val + eme_chi_edu_tblDataTable1(i).high_school_val + eme_chi_edu_tblDataTable1(i).univ_school_val


                    ' The sum of all twenty-four yearly inflated values is rounded to a whole
                    ' number with halves away from zero, so 2.5 becomes 3 rather than 2.
                    plan_sel_upall_val2 = CDbl(System.Math.Round(eme_chi_edu_tblDataTable1(i).kind1_upval + eme_chi_edu_tblDataTable1(i).kind2_upval + eme_chi_edu_tblDataTable1(i).kind3_upval + eme_chi_edu_tblDataTable1(i).kind4_upval + eme_chi_edu_tblDataTable1(i).kind5_upval + eme_chi_edu_tblDataTable1(i).kind6_upval + eme_chi_edu_tblDataTable1(i).ele1_upval + eme_chi_edu_tblDataTable1(i).ele2_upval + eme_chi_edu_tblDataTable1(i).ele3_upval + eme_chi_edu_tblDataTable1(i).ele4_upval + eme_chi_edu_tblDataTable1(i).ele5_upval + eme_chi_edu_tblDataTable1(i).ele6_upval + eme_chi_edu_tblDataTable1(i).mid1_upval + eme_chi_edu_tblDataTable1(i).mid2_upval + eme_chi_edu_tblDataTable1(i).mid3_upval + eme_chi_edu_tblDataTable1(i).high1_upval + eme_chi_edu_tblDataTable1(i).high2_upval + eme_chi_edu_tblDataTable1(i).high3_upval + eme_chi_edu_tblDataTable1(i).uni1_upval + eme_chi_edu_tblDataTable1(i).uni2_upval + eme_chi_edu_tblDataTable1(i).uni3_upval + eme_chi_edu_tblDataTable1(i).uni4_upval + eme_chi_edu_tblDataTable1(i).uni5_upval + eme_chi_edu_tblDataTable1(i).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next

            End If

            ' If the query returned no rows, both totals stay 0 and 0 is shown.
            maininc_chi_edu_all_val_label4.Text = plan_sel_all_val

            maininc_chi_edu_all_upval_label4.Text = plan_sel_upall_val2


            ' Both totals are saved back to the same record, keyed as in the ele_val_up call.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(plan_sel_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_4DataTable1.Item(0).emergency_pat_no, Eme_chi_edu_tbl3_4DataTable1.Item(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(plan_sel_upall_val2, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_4DataTable1.Item(0).emergency_pat_no, Eme_chi_edu_tbl3_4DataTable1.Item(0).child_edu_no)

            ' The two selection controls are assigned to cals before maininc_chi_edu_all_cal is
            ' called with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)


        End If

    End Sub
End Class
