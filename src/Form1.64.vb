' Recomputes a child's high-school costs when an amount typed into either of two text boxes is
' validated, with one handler for the _2 tables and one for the _3 tables. Each handler saves
' pending edits, then reloads the child's row, the pattern's base date, the education rise rate
' and the child's family-structure row, and looks up the high-school master row. The typed total
' is split into first, second and third year amounts, each year is grown by the rise rate for the
' years until it is paid, and the results are written back with high_val_up. The handler then
' re-reads the totals row, sums the plain and grown amounts, shows the sums in that pattern's
' labels, stores them, and passes the form to cals. When no master row matches, nothing is
' computed or stored beyond the initial UpdateAll.
Option Explicit On

Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validating this box starts the _3 recalculation further down. The box below starts the _2
    ''' recalculation.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_high_school_val3 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_high_school_val2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Turns the total entered for the _2 pattern into per-year high-school amounts, plain and
    ''' grown, and then refreshes the pattern's overall education totals.
    ''' </summary>
    Private Sub subeme_chi_edu_high_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_val2.Validated
        ' The binding source is committed and saved first, so the rows reloaded below from the
        ' database include any edits still pending in it.
        Eme_chi_edu_tbl2_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim eme_chi_edu_tbl2_table As moneyDataSet.eme_chi_edu_tbl2_2DataTable
        ' Only the first row is used. The handler assumes that a row exists for this family and
        ' pattern number, and the same holds for the fam_pat, increase and fam_stru lookups below.
        eme_chi_edu_tbl2_table = Eme_chi_edu_tbl2_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl_table As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl_table = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim str_base_date() As String
        ' The base date is split into year, month and day strings. Later arithmetic and
        ' comparisons turn these strings into numbers implicitly, so three numeric parts are
        ' expected.
        str_base_date = Split(fam_pat_tbl_table.Item(0).base_date, "/")

        Dim increase_table As moneyDataSet.increase_budget_pay_tblDataTable
        increase_table = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim subeme_chi_edu_5_data As Decimal
        ' The rate is a percentage, so a value of 2 becomes a yearly growth factor of 1.02 in the
        ' Math.Pow calls.
        subeme_chi_edu_5_data = increase_table.Item(0).education_up_per

        Dim fam_stru_table As moneyDataSet.fam_stru_tblDataTable
        ' This row is found through the child's child_edu_fs_no and is used only for the birthday
        ' in the not-yet-started case.
        fam_stru_table = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, _
                                                      eme_chi_edu_tbl2_table.Item(0).child_edu_fs_no)
        Dim subeme_chi_edu_high_school_all_val As Double


        Dim high_school_name As String
        ' The master key is the literal "高校" followed by the row's high_school_mno, so the lookup
        ' finds the row only when the master name has that exact form.
        high_school_name = "高校" & eme_chi_edu_tbl2_table.Item(0).high_school_mno
        Dim high_school_table As moneyDataSet.edu_mstDataTable
        high_school_table = Edu_mstTableAdapter.GetData(high_school_name)

        Dim subeme_chi_edu_high_school As Double
        Dim subeme_chi_edu_high_school_2 As Double

        Dim up_pow_year As Double
        Dim subeme_chi_edu_high_school_val0 As Double
        Dim subeme_chi_edu_high_school_val1 As Double
        Dim subeme_chi_edu_high_school_up_val0 As Double
        Dim subeme_chi_edu_high_school_up_val1 As Double
        Dim subeme_chi_edu_high_school_up_val2 As Double
        Dim vals As Double
        Dim input_val As Double
        ' If the text does not parse, TryParse leaves input_val at 0, and every amount then comes
        ' out as zero instead of raising an error.
        Double.TryParse(subeme_chi_edu_high_school_val2.Text, input_val)
        Dim str_fam_birthday() As String
        Dim subage As Double
        Dim up_pow As Integer

        ' Without a master row, the whole recalculation is skipped, including the totals, the
        ' labels and the cals call.
        If high_school_table.Rows.Count > 0 Then
            If eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl2_table.Item(0).sch_status_grade <> 1 Then
                    ' Already past the first year: the entered amount is spread evenly over the
                    ' years left, rounded up. With school_age 3, grade 2 and 900001 entered, 2
                    ' years remain and each gets 450001.
                    subeme_chi_edu_high_school_all_val = _
                        Math.Ceiling(input_val / Convert.ToDouble((high_school_table.Item(0).school_age - eme_chi_edu_tbl2_table.Item(0).sch_status_grade + 1)))
                    subeme_chi_edu_high_school = subeme_chi_edu_high_school_all_val
                Else
                    ' The total is divided in proportion to the master's first-year and later-year
                    ' money. With first 500000, next 400000 and school_age 3, vals is 1300000. An
                    ' input of 650000 then gives 250000 for the first year and 200000 for each
                    ' later year. Both shares are rounded up, so their sum can be slightly larger
                    ' than the input.
                    vals = Convert.ToDouble(high_school_table.Item(0).first_year_money + high_school_table.Item(0).next_year_money * (high_school_table.Item(0).school_age - 1))
                    subeme_chi_edu_high_school_all_val = Math.Ceiling(input_val * Convert.ToDouble(high_school_table.Item(0).first_year_money) / vals)
                    subeme_chi_edu_high_school = Math.Ceiling(input_val * Convert.ToDouble(high_school_table.Item(0).next_year_money) / vals)
                End If
            ElseIf eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "大学" Then
                ' A child already at university has no high-school years left, so every amount
                ' below becomes zero.
                subeme_chi_edu_high_school_all_val = 0
                subeme_chi_edu_high_school = subeme_chi_edu_high_school_all_val
            Else
                ' Any other status, including the not-yet-started ones handled further down, uses
                ' the same proportional split as a first-year student.
                vals = Convert.ToDouble(high_school_table.Item(0).first_year_money + high_school_table.Item(0).next_year_money * (high_school_table.Item(0).school_age - 1))
                subeme_chi_edu_high_school_all_val = Math.Ceiling(input_val * Convert.ToDouble(high_school_table.Item(0).first_year_money) / vals)
                subeme_chi_edu_high_school = Math.Ceiling(input_val * Convert.ToDouble(high_school_table.Item(0).next_year_money) / vals)
            End If


            ' The results use these names: val1 is the first year, val0 the second year and _2 the
            ' third year. up_val0, up_val1 and up_val2 are the same three years after growth. The
            ' exponent counts years from the base date, so the current year keeps a factor of 1.
            ' The grade blocks run whatever the status is.
            up_pow_year = 0
            ' In third grade only the third year remains. The other years are zeroed, and the
            ' exponent of 0 makes the grown value equal the plain one.
            If eme_chi_edu_tbl2_table.Item(0).sch_status_grade = 3 Then
                subeme_chi_edu_high_school_val1 = 0
                subeme_chi_edu_high_school_up_val0 = 0
                subeme_chi_edu_high_school_val0 = 0
                subeme_chi_edu_high_school_up_val1 = 0
                up_pow_year = up_pow_year
                subeme_chi_edu_high_school_2 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val2 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school

            End If

            ' In second grade the second year is paid now and the third year one year later. With
            ' 450001 per year and a rate of 2, up_val1 is 450001 and up_val2 is 459001.02.
            If eme_chi_edu_tbl2_table.Item(0).sch_status_grade = 2 Then
                subeme_chi_edu_high_school_val1 = 0
                subeme_chi_edu_high_school_up_val0 = 0
                up_pow_year = up_pow_year
                subeme_chi_edu_high_school_val0 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val1 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_2 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val2 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school


            End If


            ' In first grade all three years remain, at exponents 0, 1 and 2. With shares of
            ' 250000 and 200000 and a rate of 2, the grown values are 250000, 204000 and 208080.
            If eme_chi_edu_tbl2_table.Item(0).sch_status_grade = 1 Then
                up_pow_year = up_pow_year
                subeme_chi_edu_high_school_val1 = subeme_chi_edu_high_school_all_val
                subeme_chi_edu_high_school_up_val0 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school_all_val
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_val0 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val1 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_2 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val2 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school

            End If

            ' An empty, kindergarten, primary or middle school status means high school has not
            ' started, so the rise is applied from the base date up to each high-school year. This
            ' block must stay after the grade blocks because it replaces their values.
            If eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "" Or eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "中学校" Then
                ' If the birthday is null, subage stays 0. That gives an exponent of 16, or 15
                ' after the base-date adjustment.
                If Not fam_stru_table.Item(0).Isfam_birthdayNull Then
                    str_fam_birthday = Split(fam_stru_table.Item(0).fam_birthday, "/")
                    ' The age is the base year minus the birth year, computed from the split
                    ' strings by implicit numeric conversion.
                    subage = str_base_date(0) - str_fam_birthday(0)
                    ' And binds tighter than Or, so this condition means "April 1, or any month
                    ' before April". Births on those days count one school year older.
                    If str_fam_birthday(1) = 4 And str_fam_birthday(2) = 1 Or str_fam_birthday(1) < 4 Then
                        subage = subage + 1
                    End If
                End If

                ' A base date on or before April 1 counts as the earlier school year, so one year
                ' is taken off.
                If str_base_date(1) = 4 And str_base_date(2) = 1 Or str_base_date(1) < 4 Then
                    subage = subage - 1
                End If
                ' With a year difference of 10, a June birthday and a May base date, subage is 10
                ' and up_pow is 6. The three high-school years then grow by the rate to the powers
                ' 6, 7 and 8.
                up_pow = CInt(16 - subage)
                up_pow_year = up_pow
                subeme_chi_edu_high_school_val1 = subeme_chi_edu_high_school_all_val
                subeme_chi_edu_high_school_up_val0 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school_all_val
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_val0 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val1 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_2 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val2 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school


            End If

            ' The plain amounts are passed in year order (first, second, third), then the three
            ' grown amounts, then the keys that pick the child's row.
            Eme_chi_edu_tblTableAdapter.high_val_up(subeme_chi_edu_high_school_val1, _
            subeme_chi_edu_high_school_val0, _
            subeme_chi_edu_high_school_2, _
            subeme_chi_edu_high_school_up_val0, _
            subeme_chi_edu_high_school_up_val1, _
            subeme_chi_edu_high_school_up_val2, _
            plan_sel_family_no.Text, _
            sel_fami_pat_no.Text, _
            eme_chi_edu_tbl2_table.Item(0).emergency_pat_no, _
            eme_chi_edu_tbl2_table.Item(0).child_edu_no)
            Dim subeme_chi_edu_all_val As Double
            Dim subeme_chi_edu_all_upval As Double
            Dim eme_chi_edu_tbl_table As moneyDataSet.eme_chi_edu_tblDataTable
            ' The totals rows are read with the fixed arguments 2 and 2. The _3 handler passes 3
            ' and 2.
            eme_chi_edu_tbl_table = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 2)
            If eme_chi_edu_tbl_table.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the last row's sums are the ones kept. If
                ' there are no rows, both totals stay at 0.
                For i As Integer = 0 To eme_chi_edu_tbl_table.Rows.Count - 1
                    ' The plain total is the sum of the five school-stage values and is not
                    ' rounded.
                    subeme_chi_edu_all_val = eme_chi_edu_tbl_table.Item(i).kind_school_val + eme_chi_edu_tbl_table.Item(i).ele_school_val + eme_chi_edu_tbl_table.Item(i).mid_school_val + eme_chi_edu_tbl_table.Item(i).high_school_val + eme_chi_edu_tbl_table.Item(i).univ_school_val
                    ' The 24 grown yearly values are summed and then rounded to a whole number,
                    ' with halves rounded away from zero, so 1234.5 becomes 1235.
                    subeme_chi_edu_all_upval = Math.Round(eme_chi_edu_tbl_table.Item(i).kind1_upval + eme_chi_edu_tbl_table.Item(i).kind2_upval + eme_chi_edu_tbl_table.Item(i).kind3_upval _
                    + eme_chi_edu_tbl_table.Item(i).kind4_upval + eme_chi_edu_tbl_table.Item(i).kind5_upval + eme_chi_edu_tbl_table.Item(i).kind6_upval _
                    + eme_chi_edu_tbl_table.Item(i).ele1_upval + eme_chi_edu_tbl_table.Item(i).ele2_upval + eme_chi_edu_tbl_table.Item(i).ele3_upval _
                    + eme_chi_edu_tbl_table.Item(i).ele4_upval + eme_chi_edu_tbl_table.Item(i).ele5_upval + eme_chi_edu_tbl_table.Item(i).ele6_upval _
                    + eme_chi_edu_tbl_table.Item(i).mid1_upval + eme_chi_edu_tbl_table.Item(i).mid2_upval + eme_chi_edu_tbl_table.Item(i).mid3_upval _
                    + eme_chi_edu_tbl_table.Item(i).high1_upval + eme_chi_edu_tbl_table.Item(i).high2_upval + eme_chi_edu_tbl_table.Item(i).high3_upval _
                    + eme_chi_edu_tbl_table.Item(i).uni1_upval + eme_chi_edu_tbl_table.Item(i).uni2_upval + eme_chi_edu_tbl_table.Item(i).uni3_upval _
                    + eme_chi_edu_tbl_table.Item(i).uni4_upval + eme_chi_edu_tbl_table.Item(i).uni5_upval + eme_chi_edu_tbl_table.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double totals are converted to text implicitly for the _2 labels.
            subeme_chi_edu_all_val_label2.Text = subeme_chi_edu_all_val
            subeme_chi_edu_all_upval_label2.Text = subeme_chi_edu_all_upval

            ' Both totals are stored against the same emergency_pat_no and child_edu_no that
            ' high_val_up used above.
            Eme_chi_edu_tblTableAdapter.all_val_up(subeme_chi_edu_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_table.Item(0).emergency_pat_no, eme_chi_edu_tbl2_table.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(subeme_chi_edu_all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_table.Item(0).emergency_pat_no, eme_chi_edu_tbl2_table.Item(0).child_edu_no)

            ' The two selection text boxes are handed to cals before subeme_chi_edu_all_cal runs
            ' with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)

        End If
    End Sub

    ''' <summary>
    ''' This handler mirrors the _2 handler but reads the val3 box and uses the _3 binding source,
    ''' adapter and labels. Its totals are read with 3 and 2. Any change to the formulas has to be
    ''' made in both handlers.
    ''' </summary>
    Private Sub subeme_chi_edu_high_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_val3.Validated
        ' The edit is committed and saved before the reload, for the same reason as in the _2
        ' handler.
        Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim eme_chi_edu_tbl2_table As moneyDataSet.eme_chi_edu_tbl2_3DataTable
        eme_chi_edu_tbl2_table = Eme_chi_edu_tbl2_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl_table As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl_table = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim str_base_date() As String
        str_base_date = Split(fam_pat_tbl_table.Item(0).base_date, "/")

        Dim increase_table As moneyDataSet.increase_budget_pay_tblDataTable
        increase_table = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim subeme_chi_edu_5_data As Decimal
        subeme_chi_edu_5_data = increase_table.Item(0).education_up_per

        Dim fam_stru_table As moneyDataSet.fam_stru_tblDataTable
        fam_stru_table = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, _
                                                      eme_chi_edu_tbl2_table.Item(0).child_edu_fs_no)
        Dim subeme_chi_edu_high_school_all_val As Double


        Dim high_school_name As String
        high_school_name = "高校" & eme_chi_edu_tbl2_table.Item(0).high_school_mno
        Dim high_school_table As moneyDataSet.edu_mstDataTable
        high_school_table = Edu_mstTableAdapter.GetData(high_school_name)

        Dim subeme_chi_edu_high_school As Double
        Dim subeme_chi_edu_high_school_2 As Double

        Dim up_pow_year As Double
        Dim subeme_chi_edu_high_school_val0 As Double
        Dim subeme_chi_edu_high_school_val1 As Double
        Dim subeme_chi_edu_high_school_up_val0 As Double
        Dim subeme_chi_edu_high_school_up_val1 As Double
        Dim subeme_chi_edu_high_school_up_val2 As Double
        Dim vals As Double
        Dim input_val As Double
        ' Text that does not parse leaves input_val at 0, and every amount becomes zero.
        Double.TryParse(subeme_chi_edu_high_school_val3.Text, input_val)
        Dim str_fam_birthday() As String
        Dim subage As Double
        Dim up_pow As Integer

        ' If no master row matches "高校" plus the row's code, nothing further is computed or
        ' stored.
        If high_school_table.Rows.Count > 0 Then
            If eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl2_table.Item(0).sch_status_grade <> 1 Then
                    ' For grades past the first, the total is divided evenly over school_age minus
                    ' grade plus 1 remaining years and rounded up.
                    subeme_chi_edu_high_school_all_val = _
                        Math.Ceiling(input_val / Convert.ToDouble((high_school_table.Item(0).school_age - eme_chi_edu_tbl2_table.Item(0).sch_status_grade + 1)))
                    subeme_chi_edu_high_school = subeme_chi_edu_high_school_all_val
                Else
                    ' The first-grade split is proportional to the master's first-year and
                    ' later-year money, and each share is rounded up.
                    vals = Convert.ToDouble(high_school_table.Item(0).first_year_money + high_school_table.Item(0).next_year_money * (high_school_table.Item(0).school_age - 1))
                    subeme_chi_edu_high_school_all_val = Math.Ceiling(input_val * Convert.ToDouble(high_school_table.Item(0).first_year_money) / vals)
                    subeme_chi_edu_high_school = Math.Ceiling(input_val * Convert.ToDouble(high_school_table.Item(0).next_year_money) / vals)
                End If
            ElseIf eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "大学" Then
                ' University status leaves no high-school years, so all amounts are zero.
                subeme_chi_edu_high_school_all_val = 0
                subeme_chi_edu_high_school = subeme_chi_edu_high_school_all_val
            Else
                ' Every other status is split in the same proportional way as first grade.
                vals = Convert.ToDouble(high_school_table.Item(0).first_year_money + high_school_table.Item(0).next_year_money * (high_school_table.Item(0).school_age - 1))
                subeme_chi_edu_high_school_all_val = Math.Ceiling(input_val * Convert.ToDouble(high_school_table.Item(0).first_year_money) / vals)
                subeme_chi_edu_high_school = Math.Ceiling(input_val * Convert.ToDouble(high_school_table.Item(0).next_year_money) / vals)
            End If


            ' The exponent starts at 0, so the year being paid at the base date is not grown.
            up_pow_year = 0
            ' In third grade only the third-year amount is kept, and it is not grown.
            If eme_chi_edu_tbl2_table.Item(0).sch_status_grade = 3 Then
                subeme_chi_edu_high_school_val1 = 0
                subeme_chi_edu_high_school_up_val0 = 0
                subeme_chi_edu_high_school_val0 = 0
                subeme_chi_edu_high_school_up_val1 = 0
                up_pow_year = up_pow_year
                subeme_chi_edu_high_school_2 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val2 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school

            End If

            ' In second grade, the second year is ungrown and the third year grows once.
            If eme_chi_edu_tbl2_table.Item(0).sch_status_grade = 2 Then
                subeme_chi_edu_high_school_val1 = 0
                subeme_chi_edu_high_school_up_val0 = 0
                up_pow_year = up_pow_year
                subeme_chi_edu_high_school_val0 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val1 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_2 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val2 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school


            End If


            ' In first grade the three years use exponents 0, 1 and 2.
            If eme_chi_edu_tbl2_table.Item(0).sch_status_grade = 1 Then
                up_pow_year = up_pow_year
                subeme_chi_edu_high_school_val1 = subeme_chi_edu_high_school_all_val
                subeme_chi_edu_high_school_up_val0 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school_all_val
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_val0 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val1 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_2 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val2 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school

            End If

            ' The not-yet-started calculation must stay after the grade blocks, because it
            ' overwrites every value they set.
            If eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "" Or eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl2_table.Item(0).sch_status_mno = "中学校" Then
                ' A null birthday leaves subage at 0, so the exponent is 16, or 15 after the
                ' base-date adjustment below.
                If Not fam_stru_table.Item(0).Isfam_birthdayNull Then
                    str_fam_birthday = Split(fam_stru_table.Item(0).fam_birthday, "/")
                    subage = str_base_date(0) - str_fam_birthday(0)
                    ' Births on April 1 or in January through March count one school year older.
                    ' And binds tighter than Or in this condition.
                    If str_fam_birthday(1) = 4 And str_fam_birthday(2) = 1 Or str_fam_birthday(1) < 4 Then
                        subage = subage + 1
                    End If
                End If

                ' A base date on or before April 1 counts as the earlier school year.
                If str_base_date(1) = 4 And str_base_date(2) = 1 Or str_base_date(1) < 4 Then
                    subage = subage - 1
                End If
                ' The first high-school year is grown 16 minus subage times, and each later year
                ' one more time.
                up_pow = CInt(16 - subage)
                up_pow_year = up_pow
                subeme_chi_edu_high_school_val1 = subeme_chi_edu_high_school_all_val
                subeme_chi_edu_high_school_up_val0 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school_all_val
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_val0 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val1 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school
                up_pow_year = up_pow_year + 1
                subeme_chi_edu_high_school_2 = subeme_chi_edu_high_school
                subeme_chi_edu_high_school_up_val2 = Math.Pow(1 + subeme_chi_edu_5_data / 100, up_pow_year) * subeme_chi_edu_high_school


            End If

            ' The arguments are the plain first, second and third year amounts, the three grown
            ' amounts, and then the row keys.
            Eme_chi_edu_tblTableAdapter.high_val_up(subeme_chi_edu_high_school_val1, _
            subeme_chi_edu_high_school_val0, _
            subeme_chi_edu_high_school_2, _
            subeme_chi_edu_high_school_up_val0, _
            subeme_chi_edu_high_school_up_val1, _
            subeme_chi_edu_high_school_up_val2, _
            plan_sel_family_no.Text, _
            sel_fami_pat_no.Text, _
            eme_chi_edu_tbl2_table.Item(0).emergency_pat_no, _
            eme_chi_edu_tbl2_table.Item(0).child_edu_no)
            Dim subeme_chi_edu_all_val As Double
            Dim subeme_chi_edu_all_upval As Double
            Dim eme_chi_edu_tbl_table As moneyDataSet.eme_chi_edu_tblDataTable
            ' Unlike the _2 handler, this reads the totals with 3 and 2.
            eme_chi_edu_tbl_table = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 2)
            If eme_chi_edu_tbl_table.Rows.Count > 0 Then
                ' The loop keeps the last row's sums. With no rows, both totals are 0.
                For i As Integer = 0 To eme_chi_edu_tbl_table.Rows.Count - 1
                    subeme_chi_edu_all_val = eme_chi_edu_tbl_table.Item(i).kind_school_val + eme_chi_edu_tbl_table.Item(i).ele_school_val + eme_chi_edu_tbl_table.Item(i).mid_school_val + eme_chi_edu_tbl_table.Item(i).high_school_val + eme_chi_edu_tbl_table.Item(i).univ_school_val
                    ' The grown sum is rounded to a whole number with halves away from zero. The
                    ' plain sum is not rounded.
                    subeme_chi_edu_all_upval = Math.Round(eme_chi_edu_tbl_table.Item(i).kind1_upval + eme_chi_edu_tbl_table.Item(i).kind2_upval + eme_chi_edu_tbl_table.Item(i).kind3_upval _
                    + eme_chi_edu_tbl_table.Item(i).kind4_upval + eme_chi_edu_tbl_table.Item(i).kind5_upval + eme_chi_edu_tbl_table.Item(i).kind6_upval _
                    + eme_chi_edu_tbl_table.Item(i).ele1_upval + eme_chi_edu_tbl_table.Item(i).ele2_upval + eme_chi_edu_tbl_table.Item(i).ele3_upval _
                    + eme_chi_edu_tbl_table.Item(i).ele4_upval + eme_chi_edu_tbl_table.Item(i).ele5_upval + eme_chi_edu_tbl_table.Item(i).ele6_upval _
                    + eme_chi_edu_tbl_table.Item(i).mid1_upval + eme_chi_edu_tbl_table.Item(i).mid2_upval + eme_chi_edu_tbl_table.Item(i).mid3_upval _
                    + eme_chi_edu_tbl_table.Item(i).high1_upval + eme_chi_edu_tbl_table.Item(i).high2_upval + eme_chi_edu_tbl_table.Item(i).high3_upval _
                    + eme_chi_edu_tbl_table.Item(i).uni1_upval + eme_chi_edu_tbl_table.Item(i).uni2_upval + eme_chi_edu_tbl_table.Item(i).uni3_upval _
                    + eme_chi_edu_tbl_table.Item(i).uni4_upval + eme_chi_edu_tbl_table.Item(i).uni5_upval + eme_chi_edu_tbl_table.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The totals are shown in the _3 labels through implicit string conversion.
            subeme_chi_edu_all_val_label3.Text = subeme_chi_edu_all_val
            subeme_chi_edu_all_upval_label3.Text = subeme_chi_edu_all_upval

            ' The totals are stored on the keys of the child's _3 row.
            Eme_chi_edu_tblTableAdapter.all_val_up(subeme_chi_edu_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_table.Item(0).emergency_pat_no, eme_chi_edu_tbl2_table.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(subeme_chi_edu_all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl2_table.Item(0).emergency_pat_no, eme_chi_edu_tbl2_table.Item(0).child_edu_no)

            ' The selection boxes are set on cals before it recalculates with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)

        End If
    End Sub

End Class
