' Recalculates a child's elementary-school costs once the amount typed into the elementary-school
' box is confirmed. The handler saves pending edits and rereads the child's row, the plan's base
' date, the education growth rate and the child's birthday. It splits the typed total into a
' first-year and a later-year amount using the school master. The amounts fill six yearly slots,
' each also grown by the yearly rate, and are written back. The child-education rows are then
' summed into two totals, which are shown, saved and handed on through cals.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maininc_chi_edu_all_val_label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Input box for the child's total elementary-school amount; leaving it with an entry that
    ''' passes validation starts the recalculation below.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_ele_school_val7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the child's row whose school status, grade, school master number and family-structure
    ''' number steer the split.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl3_7TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl3_7TableAdapter
    Friend WithEvents maininc_chi_edu_all_upval_label7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs after the box passes validation, so Text holds the final entry; every query below is
    ''' keyed by plan_sel_family_no and sel_fami_pat_no.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_school_val7_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_val7.Validated

        ' Commits the bound edit and saves the data set before any reread, so the queries below
        ' see the value just typed rather than the stored one.
        Eme_chi_edu_tbl3_7BindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim Eme_chi_edu_tbl1_7 As moneyDataSet.eme_chi_edu_tbl3_7DataTable
        ' Row 0 of this table and of the three lookups below is read without a count check, so the
        ' family, pattern and child must already have rows there or an index error is raised.
        Eme_chi_edu_tbl1_7 = Eme_chi_edu_tbl3_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)


        Dim fam_pat_tbl1 As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl1 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim stbase_date1() As String
        ' The base date is split on "/" into year, month and day strings; the age logic below
        ' reads them in that order.
        stbase_date1 = Split(fam_pat_tbl1(0).base_date, "/")

        Dim Increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        Increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim Increase_budget_pay_tbl_edu_per As Decimal
        ' Yearly education growth as a percentage; 2 means each later year is multiplied by 1.02
        ' once more.
        Increase_budget_pay_tbl_edu_per = Increase_budget_pay_tbl(0).education_up_per

        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable
        ' Fetches the child's family-structure row, used only for the birthday in the pre-school
        ' branch.
        fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl1_7(0).child_edu_fs_no)

        Dim first_year_ele As Double
        Dim next_year_ele As Double
        Dim chi_amount1 As Double
        Dim input_val As Double
        ' A blank or non-numeric entry leaves input_val at 0, which makes every yearly amount 0.
        Double.TryParse(maininc_chi_edu_ele_school_val7.Text, input_val)

        Dim school_no1 As String
        ' The master key is the literal prefix joined with the child's school master number; if no
        ' master row matches, nothing below runs and no stored value changes.
        school_no1 = "小学校" & Eme_chi_edu_tbl1_7(0).ele_school_mno
        Dim edu_mst As moneyDataSet.edu_mstDataTable
        edu_mst = Edu_mstTableAdapter.GetData(school_no1)
        Dim ele_school_val6 As Double
        Dim ele_school_val5 As Double
        Dim ele_school_val4 As Double
        Dim ele_school_val3 As Double
        Dim ele_school_val2 As Double
        Dim ele_school_val1 As Double
        Dim ele_school_upval6 As Double
        Dim ele_school_upval5 As Double
        Dim ele_school_upval4 As Double
        Dim ele_school_upval3 As Double
        Dim ele_school_upval2 As Double
        Dim ele_school_upval1 As Double
        Dim i As Double
        Dim all_schoolval As Double
        Dim upall_schoolval As Double

        Dim Eme_chi_edu_tb As moneyDataSet.eme_chi_edu_tblDataTable
        Dim n_age As Integer
        Dim chi_age_cal As Double
        Dim i2 As Integer
        Dim j As Integer


        If edu_mst.Rows.Count > 0 Then

            ' Chooses how the typed total is split into a first-year amount and a later-year
            ' amount.
            If Eme_chi_edu_tbl1_7(0).sch_status_mno = "小学校" Then
                If Eme_chi_edu_tbl1_7(0).sch_status_grade <> 1 Then
                    ' Past first grade, the total is spread evenly over the remaining years, the
                    ' current one included, and rounded up; with school_age 6, grade 4 and input
                    ' 300000, three years give 100000 each.
                    first_year_ele = Ceiling(input_val / ((edu_mst(0).school_age - Eme_chi_edu_tbl1_7(0).sch_status_grade) + 1))
                    next_year_ele = first_year_ele
                Else
                    ' In first grade the total is split in proportion to the master's first-year
                    ' and later-year costs; with 150000 and 100000 over 6 years, chi_amount1 is
                    ' 650000, so an input of 1300000 gives 300000 and 200000.
                    chi_amount1 = edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1)
                    first_year_ele = Ceiling(input_val * edu_mst(0).first_year_money / chi_amount1)
                    next_year_ele = Ceiling(input_val * edu_mst(0).next_year_money / chi_amount1)
                End If
            ElseIf Eme_chi_edu_tbl1_7(0).sch_status_mno = "大学" Or Eme_chi_edu_tbl1_7(0).sch_status_mno = "高校" Or Eme_chi_edu_tbl1_7(0).sch_status_mno = "中学校" Then
                ' A child already in a later school stage gets no elementary cost, so every slot
                ' set below is 0.
                first_year_ele = 0
                next_year_ele = first_year_ele
            Else
                ' The same proportional split is used when the status is empty, kindergarten or
                ' any other value.
                chi_amount1 = edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1)
                first_year_ele = Ceiling(input_val * edu_mst(0).first_year_money / chi_amount1)
                next_year_ele = Ceiling(input_val * edu_mst(0).next_year_money / chi_amount1)
            End If

            ' i counts years from now and is the growth exponent; it starts at 0 for the current
            ' grade and rises by one per later year.
            i = 0

            ' In each grade block, years before the current grade get 0, the current and later
            ' years get next_year_ele, and each grown value is amount × (1 + rate/100)^i; a grade
            ' outside 1 to 6 leaves all twelve at 0.
            If Eme_chi_edu_tbl1_7(0).sch_status_grade = 6 Then

                ele_school_val1 = 0
                ele_school_upval1 = 0
                ele_school_val2 = 0
                ele_school_upval2 = 0
                ele_school_val3 = 0
                ele_school_upval3 = 0
                ele_school_val4 = 0
                ele_school_upval4 = 0
                ele_school_val5 = 0
                ele_school_upval5 = 0
                i = i
                ele_school_val6 = next_year_ele
                ele_school_upval6 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele
            End If

            ' Example: grade 5 with next_year_ele 100000 and rate 2 gives val5 = upval5 = 100000
            ' and upval6 = 102000.
            If Eme_chi_edu_tbl1_7(0).sch_status_grade = 5 Then
                ele_school_val1 = 0
                ele_school_upval1 = 0
                ele_school_val2 = 0
                ele_school_upval2 = 0
                ele_school_val3 = 0
                ele_school_upval3 = 0
                ele_school_val4 = 0
                ele_school_upval4 = 0
                i = i
                ele_school_val5 = next_year_ele
                ele_school_upval5 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val6 = next_year_ele
                ele_school_upval6 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele
            End If
            If Eme_chi_edu_tbl1_7(0).sch_status_grade = 4 Then
                ele_school_val1 = 0
                ele_school_upval1 = 0
                ele_school_val2 = 0
                ele_school_upval2 = 0
                ele_school_val3 = 0
                ele_school_upval3 = 0
                i = i
                ele_school_val4 = next_year_ele
                ele_school_upval4 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val5 = next_year_ele
                ele_school_upval5 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val6 = next_year_ele
                ele_school_upval6 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele


            End If

            If Eme_chi_edu_tbl1_7(0).sch_status_grade = 3 Then
                ele_school_val1 = 0
                ele_school_upval1 = 0
                ele_school_val2 = 0
                ele_school_upval2 = 0
                i = i
                ele_school_val3 = next_year_ele
                ele_school_upval3 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val4 = next_year_ele
                ele_school_upval4 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val5 = next_year_ele
                ele_school_upval5 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val6 = next_year_ele
                ele_school_upval6 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele
            End If

            If Eme_chi_edu_tbl1_7(0).sch_status_grade = 2 Then
                ele_school_val1 = 0
                ele_school_upval1 = 0
                i = i
                ele_school_val2 = next_year_ele
                ele_school_upval2 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val3 = next_year_ele
                ele_school_upval3 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val4 = next_year_ele
                ele_school_upval4 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val5 = next_year_ele
                ele_school_upval5 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val6 = next_year_ele
                ele_school_upval6 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele
            End If

            ' Only this block uses first_year_ele, for year one; years two to six take
            ' next_year_ele.
            If Eme_chi_edu_tbl1_7(0).sch_status_grade = 1 Then

                i = i
                ele_school_val1 = first_year_ele
                ele_school_upval1 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * first_year_ele
                i = i + 1
                ele_school_val2 = next_year_ele
                ele_school_upval2 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele
                i = i + 1
                ele_school_val3 = next_year_ele
                ele_school_upval3 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val4 = next_year_ele
                ele_school_upval4 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val5 = next_year_ele
                ele_school_upval5 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val6 = next_year_ele
                ele_school_upval6 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele


            End If

            ' With no school status or 幼稚園, this block overwrites all six years set by the grade
            ' blocks above, and the exponent starts at the number of years until entry.
            If Eme_chi_edu_tbl1_7(0).sch_status_mno = "" Or Eme_chi_edu_tbl1_7(0).sch_status_mno = "幼稚園" Then

                ' chi_age_cal starts as base year minus birth year; if the birthday is null it
                ' stays 0 and only the base-date adjustment below applies.
                If Not (fam_stru_tbl(0).Isfam_birthdayNull()) Then

                    Dim stbase_date2() As String
                    stbase_date2 = Split(fam_stru_tbl(0).fam_birthday, "/")

                    chi_age_cal = stbase_date1(0) - stbase_date2(0)

                    ' VB's And binds tighter than Or, so this reads (April and day 1) or month
                    ' before April; the string parts are compared to numbers by implicit
                    ' conversion, and such an early birthday adds one year.
                    If stbase_date2(1) = 4 And stbase_date2(2) = 1 Or stbase_date2(1) < 4 Then
                        chi_age_cal = chi_age_cal + 1
                    End If


                End If

                ' A base date on or before April 1 subtracts one, so the count follows school
                ' years that start in April rather than calendar years.
                If stbase_date1(1) = 4 And stbase_date1(2) = 1 Or stbase_date1(1) < 4 Then
                    chi_age_cal = chi_age_cal - 1
                End If

                ' n_age is the years until elementary entry at 7 on this count; a year difference
                ' of 5 with a May birthday and a June base date gives chi_age_cal 5 and n_age 2,
                ' so year one is grown twice.
                n_age = CInt(7 - chi_age_cal)

                i = n_age

                ele_school_val1 = first_year_ele
                ele_school_upval1 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * first_year_ele
                i = i + 1
                ele_school_val2 = next_year_ele
                ele_school_upval2 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele
                i = i + 1
                ele_school_val3 = next_year_ele
                ele_school_upval3 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val4 = next_year_ele
                ele_school_upval4 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val5 = next_year_ele
                ele_school_upval5 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

                i = i + 1
                ele_school_val6 = next_year_ele
                ele_school_upval6 = (1 + (Increase_budget_pay_tbl_edu_per / 100)) ^ i * next_year_ele

            End If

            ' Writes the twelve values to the row keyed by family, pattern, emergency pattern and
            ' child number; this comes before the reread so the totals include them.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele_school_val1, ele_school_val2, ele_school_val3, ele_school_val4, ele_school_val5, ele_school_val6, ele_school_upval1, ele_school_upval2, ele_school_upval3, ele_school_upval4, ele_school_upval5, ele_school_upval6, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl1_7(0).emergency_pat_no, Eme_chi_edu_tbl1_7(0).child_edu_no)

            ' Rereads the child-education rows selected by the fixed arguments 7 and 3.
            Eme_chi_edu_tb = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7, 3)

            If Eme_chi_edu_tb.Rows.Count > 0 Then
                j = Eme_chi_edu_tb.Rows.Count - 1
                ' Each pass overwrites both totals, so they hold the sums of the last row
                ' returned; with no rows both stay 0.
                For i2 = 0 To j
                    ' The plain total adds the five school-stage amounts.
                    all_schoolval = Eme_chi_edu_tb(i2).kind_school_val + Eme_chi_edu_tb(i2).ele_school_val + Eme_chi_edu_tb(i2).mid_school_val + Eme_chi_edu_tb(i2).high_school_val + Eme_chi_edu_tb(i2).univ_school_val
                    ' The grown total adds all twenty-four per-year grown values and rounds to a
                    ' whole number with halves away from zero, so 2.5 becomes 3.
                    upall_schoolval = Round(Eme_chi_edu_tb(i2).kind1_upval + Eme_chi_edu_tb(i2).kind2_upval + Eme_chi_edu_tb(i2).kind3_upval + Eme_chi_edu_tb(i2).kind4_upval + Eme_chi_edu_tb(i2).kind5_upval + Eme_chi_edu_tb(i2).kind6_upval + Eme_chi_edu_tb(i2).ele1_upval + Eme_chi_edu_tb(i2).ele2_upval + Eme_chi_edu_tb(i2).ele3_upval + Eme_chi_edu_tb(i2).ele4_upval + Eme_chi_edu_tb(i2).ele5_upval + Eme_chi_edu_tb(i2).ele6_upval + Eme_chi_edu_tb(i2).mid1_upval + Eme_chi_edu_tb(i2).mid2_upval + Eme_chi_edu_tb(i2).mid3_upval + Eme_chi_edu_tb(i2).high1_upval + Eme_chi_edu_tb(i2).high2_upval + Eme_chi_edu_tb(i2).high3_upval + Eme_chi_edu_tb(i2).uni1_upval + Eme_chi_edu_tb(i2).uni2_upval + Eme_chi_edu_tb(i2).uni3_upval + Eme_chi_edu_tb(i2).uni4_upval + Eme_chi_edu_tb(i2).uni5_upval + Eme_chi_edu_tb(i2).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            maininc_chi_edu_all_val_label7.Text = all_schoolval
            maininc_chi_edu_all_upval_label7.Text = upall_schoolval
            ' Stores both totals on the same child row that ele_val_up just updated.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_schoolval, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl1_7(0).emergency_pat_no, Eme_chi_edu_tbl1_7(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upall_schoolval, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl1_7(0).emergency_pat_no, Eme_chi_edu_tbl1_7(0).child_edu_no)
            ' cals receives the same selector controls before maininc_chi_edu_all_cal runs with
            ' this form, so it works on the same family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
