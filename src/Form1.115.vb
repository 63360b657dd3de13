' Two Validated handlers recompute the high-school costs in a child's education plan when the user
' leaves one of two amount boxes, one for pattern 6 and one for pattern 7. Each handler first
' commits the bound edit and saves the dataset, then reloads the plan rows from the database. It
' splits the typed total into a first-year amount and a later-year amount using an education
' master row, and assigns them to the three high-school years, compounding a yearly increase rate
' by the number of years away from the base date. The six values are written back, the row totals
' are re-read, shown in two labels and stored, and then cals gets the two selection controls and
' recalculates using this form. Both handlers depend on plan_sel_family_no and sel_fami_pat_no
' holding the current family and pattern numbers.
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices.Marshal

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Amount box for the pattern-7 high-school total; its Validated event drives the second
    ''' handler below.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_high_school_val7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Amount box for the pattern-6 high-school total; its Validated event drives the first handler
    ''' below.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_high_school_val6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the pattern-6 box passes validation. Only the save happens unless the education
    ''' master has a row for the child's high-school key.
    ''' </summary>
    Private Sub subinc_chi_edu_high_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_val6.Validated
        ' The pending edit is committed and all dataset changes are saved before any query, so
        ' that the GetData calls below read the value just typed from the database rather than an
        ' older one.
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()

        '更新データセットの内容を該当するデータベーステーブルへ更新します。
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim high_total As Double
        ' A blank or non-numeric entry leaves high_total at 0, so every derived amount becomes 0
        ' instead of an error being raised.
        Double.TryParse(subinc_chi_edu_high_school_val6.Text, high_total)

        ' The Item(0) accesses below assume each of these queries returns at least one row for the
        ' selected family and pattern.
        Dim eme_chi_edu_tbl4_6DataTable As MoneyDataSet.eme_chi_edu_tbl4_6DataTable = Eme_chi_edu_tbl4_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tblDataTable As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split on slashes into year, month and day text, and these parts are later
        ' compared and subtracted as numbers through Visual Basic's implicit string conversion.
        Dim bas_year_strings As String() = Split(fam_pat_tblDataTable.Item(0).base_date, "/")

        Dim increase_budget_pay_tblDataTable As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Yearly education increase in percent; a value of 2 gives a factor of 1.02 for each year
        ' of compounding below.
        Dim edu_up_per As Decimal = increase_budget_pay_tblDataTable.Item(0).education_up_per

        ' Family row of the child this plan entry belongs to; only its birthday is used, and only
        ' for children not yet in high school.
        Dim fam_stru_tblDataTable As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_6DataTable.Item(0).child_edu_fs_no)

        Dim high_school_val As Double
        Dim high_school_val1 As Double
        Dim unv_school_val As Double
        Dim high1_val, high2_val, high3_val As Double
        Dim high1_upval, high2_upval, high3_upval As Double
        Dim high_school_key As String
        Dim edu_mstDataTable As MoneyDataSet.edu_mstDataTable

        ' The master key is the fixed prefix joined to the chosen high-school kind. Without a
        ' matching master row the recalculation and label refresh are skipped.
        high_school_key = "高校" + eme_chi_edu_tbl4_6DataTable.Item(0).high_school_mno
        edu_mstDataTable = Edu_mstTableAdapter.GetData(high_school_key)
        If edu_mstDataTable.Rows.Count > 0 Then
            ' high_school_val1 is the first-year amount and high_school_val is the amount for each
            ' later year; the code after this only chooses which of the two each year receives.
            If eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_grade <> 1 Then
                    ' Past first grade, the total is split evenly over the years left (school_age
                    ' minus grade plus one) and rounded up: 900000 with school_age 3 and grade 2
                    ' gives 450000 per year.
                    high_school_val1 = Math.Ceiling(high_total / CDbl(edu_mstDataTable.Item(0).school_age - eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_grade + 1))
                    high_school_val = high_school_val1
                Else
                    ' In first grade, the total is split in proportion to the master first-year
                    ' and later-year fees. With first 500000, next 400000 and school_age 3, the
                    ' weight sum is 1300000, so a total of 1300000 yields 500000 and then 400000.
                    unv_school_val = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).next_year_money * (edu_mstDataTable.Item(0).school_age - 1)
                    high_school_val1 = Math.Ceiling(high_total * CDbl(edu_mstDataTable.Item(0).first_year_money) / unv_school_val)
                    high_school_val = Math.Ceiling(high_total * CDbl(edu_mstDataTable.Item(0).next_year_money) / unv_school_val)
                End If
            ElseIf eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_mno = "大学" Then
                ' A child already at university gets no high-school amounts.
                high_school_val1 = 0
                high_school_val = high_school_val1
            Else
                ' Any other status, including a blank one or one for a child not yet in high
                ' school, uses the same proportional split as first grade.
                unv_school_val = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).next_year_money * (edu_mstDataTable.Item(0).school_age - 1)
                high_school_val1 = Math.Ceiling(high_total * CDbl(edu_mstDataTable.Item(0).first_year_money) / unv_school_val)
                high_school_val = Math.Ceiling(high_total * CDbl(edu_mstDataTable.Item(0).next_year_money) / unv_school_val)
            End If
            ' i is the number of years after the base date and serves as the compounding exponent.
            Dim i As Double = 0

            ' Grade 3 keeps only the final year, with exponent 0 because it is the current year.
            ' These grade checks ignore the status.
            If eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_grade = 3 Then
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                i = i
                high3_val = high_school_val
                high3_upval = (1 + edu_up_per / 100) ^ i * high_school_val
            End If


            ' Grade 2 places the current year at exponent 0 and the third year one year out, so a
            ' 2 percent rate makes the third year 1.02 times the amount.
            If eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_grade = 2 Then
                high1_val = 0
                high1_upval = 0
                i = i
                high2_val = high_school_val
                high2_upval = (1 + edu_up_per / 100) ^ i * high_school_val
                i = i + 1
                high3_val = high_school_val
                high3_upval = (1 + edu_up_per / 100) ^ i * high_school_val
            End If


            ' Grade 1 fills all three years with exponents 0, 1 and 2, and only the first year
            ' uses the first-year amount.
            If eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_grade = 1 Then
                i = i
                high1_val = high_school_val1
                high1_upval = (1 + edu_up_per / 100) ^ i * high_school_val1
                i = i + 1
                high2_val = high_school_val
                high2_upval = (1 + edu_up_per / 100) ^ i * high_school_val
                i = i + 1
                high3_val = high_school_val
                high3_upval = (1 + edu_up_per / 100) ^ i * high_school_val
            End If

            ' For children below high school, this block runs after the grade blocks and
            ' overwrites all six values. The exponent starts at the number of years until
            ' high-school entry instead of 0, so the block must stay after them.
            If eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_mno = "" Or eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl4_6DataTable.Item(0).sch_status_mno = "中学校" Then
                Dim fam_age As Double
                ' fam_age is a school-year age: the year difference, plus one for a birthday on or
                ' before April 1. Without a birthday it stays at 0.
                If fam_stru_tblDataTable.Item(0).Isfam_birthdayNull = False Then
                    Dim fam_birthday_strings As String()
                    fam_birthday_strings = Split(fam_stru_tblDataTable.Item(0).fam_birthday, "/")
                    fam_age = bas_year_strings(0) - fam_birthday_strings(0)
                    ' And binds tighter than Or, so the test reads as exactly April 1 or any
                    ' earlier month.
                    If fam_birthday_strings(1) = 4 And fam_birthday_strings(2) = 1 Or fam_birthday_strings(1) < 4 Then
                        fam_age = fam_age + 1
                    End If
                End If
                ' This applies whether or not a birthday exists: a base date on or before April 1
                ' lowers the age by one.
                If bas_year_strings(1) = 4 And bas_year_strings(2) = 1 Or bas_year_strings(1) < 4 Then
                    fam_age = fam_age - 1
                End If
                Dim lave_age As Integer
                ' Example: a year difference of 10, birth month 5 and base month 6 give fam_age 10
                ' and lave_age 6, so the three years compound with exponents 6, 7 and 8.
                lave_age = 16 - fam_age


                i = lave_age
                high1_val = high_school_val1
                high1_upval = (1 + edu_up_per / 100) ^ i * high_school_val1
                i = i + 1
                high2_val = high_school_val
                high2_upval = (1 + edu_up_per / 100) ^ i * high_school_val
                i = i + 1

                high3_val = high_school_val
                high3_upval = (1 + edu_up_per / 100) ^ i * high_school_val
            End If


            ' Stores the three plain and three increased year values in the plan row identified by
            ' family, pattern, emergency pattern and child-education numbers.
            Eme_chi_edu_tblTableAdapter.high_val_up(high1_val, high2_val, high3_val, high1_upval, high2_upval, high3_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_6DataTable.Item(0).emergency_pat_no, eme_chi_edu_tbl4_6DataTable.Item(0).child_edu_no)


            Dim i6_i1_upval As Double
            Dim i6_j1_upval As Double
            ' Re-reads the plan rows after the write above, with fixed arguments 6 and 4 for this
            ' handler. The selection texts must convert to integers or CInt throws.
            Dim eme_chi_edu_tblDataTable As MoneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 6, 4)

            If eme_chi_edu_tblDataTable.Rows.Count > 0 Then
                ' Each pass assigns rather than adds, so with several rows the totals left
                ' afterwards come from the last row; with no rows they stay 0.
                For i6 As Integer = 0 To eme_chi_edu_tblDataTable.Rows.Count - 1
                    ' Base total: the plain sum of the five stage amounts of the row.
                    i6_i1_upval = eme_chi_edu_tblDataTable(i6).kind_school_val + eme_chi_edu_tblDataTable(i6).ele_school_val + eme_chi_edu_tblDataTable(i6).mid_school_val + eme_chi_edu_tblDataTable(i6).high_school_val + eme_chi_edu_tblDataTable(i6).univ_school_val
                    ' Increased total: the twenty-four yearly increased amounts are summed and
                    ' rounded to a whole number with halves going away from zero, so 123.5 becomes
                    ' 124.
                    i6_j1_upval = Math.Round(eme_chi_edu_tblDataTable(i6).kind1_upval + eme_chi_edu_tblDataTable(i6).kind2_upval + eme_chi_edu_tblDataTable(i6).kind3_upval + eme_chi_edu_tblDataTable(i6).kind4_upval + eme_chi_edu_tblDataTable(i6).kind5_upval + eme_chi_edu_tblDataTable(i6).kind6_upval + eme_chi_edu_tblDataTable(i6).ele1_upval + eme_chi_edu_tblDataTable(i6).ele2_upval + eme_chi_edu_tblDataTable(i6).ele3_upval + eme_chi_edu_tblDataTable(i6).ele4_upval + eme_chi_edu_tblDataTable(i6).ele5_upval + eme_chi_edu_tblDataTable(i6).ele6_upval + eme_chi_edu_tblDataTable(i6).mid1_upval + eme_chi_edu_tblDataTable(i6).mid2_upval + eme_chi_edu_tblDataTable(i6).mid3_upval + eme_chi_edu_tblDataTable(i6).high1_upval + eme_chi_edu_tblDataTable(i6).high2_upval + eme_chi_edu_tblDataTable(i6).high3_upval + eme_chi_edu_tblDataTable(i6).uni1_upval + eme_chi_edu_tblDataTable(i6).uni2_upval + eme_chi_edu_tblDataTable(i6).uni3_upval + eme_chi_edu_tblDataTable(i6).uni4_upval + eme_chi_edu_tblDataTable(i6).uni5_upval + eme_chi_edu_tblDataTable(i6).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If

            ' The same two totals are shown in this pattern's labels and then saved back to the
            ' plan row.
            subinc_chi_edu_all_val_label6.Text = i6_i1_upval
            subinc_chi_edu_all_upval_label6.Text = i6_j1_upval
            Eme_chi_edu_tblTableAdapter.all_val_up(i6_i1_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_6DataTable.Item(0).emergency_pat_no, eme_chi_edu_tbl4_6DataTable.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(i6_j1_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_6DataTable.Item(0).emergency_pat_no, eme_chi_edu_tbl4_6DataTable.Item(0).child_edu_no)
            ' cals receives this form's two selection controls before its recalculation is called
            ' with the form itself, so it works on the same family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Performs the same recalculation as the pattern-6 handler, but uses the pattern-7 box,
    ''' binding source, table and labels, and the argument 7 when the totals are re-read.
    ''' </summary>
    Private Sub subinc_chi_edu_high_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_val7.Validated
        ' Saving must come first here as well, because the queries below read from the database,
        ' not from the in-memory dataset.
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()

        '更新データセットの内容を該当するデータベースデータベースへ更新します。
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim high_total As Double
        ' Unparsable text becomes 0, which zeroes every amount below.
        Double.TryParse(subinc_chi_edu_high_school_val7.Text, high_total)

        Dim eme_chi_edu_tbl4_7DataTable As MoneyDataSet.eme_chi_edu_tbl4_7DataTable = Eme_chi_edu_tbl4_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tblDataTable As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim bas_year_strings As String() = Split(fam_pat_tblDataTable.Item(0).base_date, "/")

        Dim increase_budget_pay_tblDataTable As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim edu_up_per As Decimal = increase_budget_pay_tblDataTable.Item(0).education_up_per

        ' The child is found through child_edu_fs_no of the pattern-7 row.
        Dim fam_stru_tblDataTable As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_7DataTable.Item(0).child_edu_fs_no)

        Dim high_school_val As Double
        Dim high_school_val1 As Double
        Dim unv_school_val As Double
        Dim high1_val, high2_val, high3_val As Double
        Dim high1_upval, high2_upval, high3_upval As Double

        Dim high_school_key As String
        Dim edu_mstDataTable As MoneyDataSet.edu_mstDataTable

        high_school_key = "高校" + eme_chi_edu_tbl4_7DataTable.Item(0).high_school_mno
        edu_mstDataTable = Edu_mstTableAdapter.GetData(high_school_key)
        ' Without a master row for the key, only the save above takes effect.
        If edu_mstDataTable.Rows.Count > 0 Then
            If eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_grade <> 1 Then
                    ' Even split over the remaining years. Grade 3 with school_age 3 divides by 1,
                    ' so the whole total goes to the last year.
                    high_school_val1 = Math.Ceiling(high_total / CDbl(edu_mstDataTable.Item(0).school_age - eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_grade + 1))
                    high_school_val = high_school_val1
                Else
                    ' First grade: proportional split by the master first-year and later-year
                    ' fees, each part rounded up.
                    unv_school_val = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).next_year_money * (edu_mstDataTable.Item(0).school_age - 1)
                    high_school_val1 = Math.Ceiling(high_total * CDbl(edu_mstDataTable.Item(0).first_year_money) / unv_school_val)
                    high_school_val = Math.Ceiling(high_total * CDbl(edu_mstDataTable.Item(0).next_year_money) / unv_school_val)
                End If
            ElseIf eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_mno = "大学" Then
                ' University status zeroes both amounts.
                high_school_val1 = 0
                high_school_val = high_school_val1
            Else
                unv_school_val = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).next_year_money * (edu_mstDataTable.Item(0).school_age - 1)
                high_school_val1 = Math.Ceiling(high_total * CDbl(edu_mstDataTable.Item(0).first_year_money) / unv_school_val)
                high_school_val = Math.Ceiling(high_total * CDbl(edu_mstDataTable.Item(0).next_year_money) / unv_school_val)
            End If
            ' The exponent starts at 0 for the current year.
            Dim i As Double = 0

            ' Only the third year is filled, unraised.
            If eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_grade = 3 Then
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                i = i
                high3_val = high_school_val
                high3_upval = (1 + edu_up_per / 100) ^ i * high_school_val
            End If


            ' The second year is unraised and the third is raised once.
            If eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_grade = 2 Then
                high1_val = 0
                high1_upval = 0
                i = i
                high2_val = high_school_val
                high2_upval = (1 + edu_up_per / 100) ^ i * high_school_val
                i = i + 1
                high3_val = high_school_val
                high3_upval = (1 + edu_up_per / 100) ^ i * high_school_val
            End If


            ' Three years with exponents 0, 1 and 2.
            If eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_grade = 1 Then
                i = i
                high1_val = high_school_val1
                high1_upval = (1 + edu_up_per / 100) ^ i * high_school_val1
                i = i + 1
                high2_val = high_school_val
                high2_upval = (1 + edu_up_per / 100) ^ i * high_school_val
                i = i + 1
                high3_val = high_school_val
                high3_upval = (1 + edu_up_per / 100) ^ i * high_school_val
            End If
            ' The status check overrides the grade blocks above for children not yet in high
            ' school.
            If eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_mno = "" Or eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl4_7DataTable.Item(0).sch_status_mno = "中学校" Then
                Dim fam_age As Double
                If fam_stru_tblDataTable.Item(0).Isfam_birthdayNull = False Then
                    Dim fam_birthday_strings As String()
                    fam_birthday_strings = Split(fam_stru_tblDataTable.Item(0).fam_birthday, "/")
                    fam_age = bas_year_strings(0) - fam_birthday_strings(0)
                    ' Read as (April and day 1) or a month before April; such birthdays count one
                    ' year older.
                    If fam_birthday_strings(1) = 4 And fam_birthday_strings(2) = 1 Or fam_birthday_strings(1) < 4 Then
                        fam_age = fam_age + 1
                    End If
                End If
                ' A base date on or before April 1 counts as the previous school year.
                If bas_year_strings(1) = 4 And bas_year_strings(2) = 1 Or bas_year_strings(1) < 4 Then
                    fam_age = fam_age - 1
                End If
                Dim lave_age As Integer
                ' With no birthday and a base date after April 1, fam_age stays 0, so lave_age is
                ' 16.
                lave_age = 16 - fam_age


                i = lave_age
                high1_val = high_school_val1
                high1_upval = (1 + edu_up_per / 100) ^ i * high_school_val1
                i = i + 1
                high2_val = high_school_val
                high2_upval = (1 + edu_up_per / 100) ^ i * high_school_val
                i = i + 1

                high3_val = high_school_val
                high3_upval = (1 + edu_up_per / 100) ^ i * high_school_val
            End If


            ' Writes the six values into the pattern-7 plan row.
            Eme_chi_edu_tblTableAdapter.high_val_up(high1_val, high2_val, high3_val, high1_upval, high2_upval, high3_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_7DataTable.Item(0).emergency_pat_no, eme_chi_edu_tbl4_7DataTable.Item(0).child_edu_no)


            Dim eme_chi_edu_tblDataTable As MoneyDataSet.eme_chi_edu_tblDataTable

            ' Fixed arguments 7 and 4 select the rows re-read for this pattern.
            eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 7, 4)
            Dim i7_i1_upval, i7_j1_upval As Double
            If eme_chi_edu_tblDataTable.Rows.Count > 0 Then
                ' As in the pattern-6 handler, the last row read determines the two totals.
                For i7 As Integer = 0 To eme_chi_edu_tblDataTable.Rows.Count - 1
                    i7_i1_upval = eme_chi_edu_tblDataTable(i7).kind_school_val + eme_chi_edu_tblDataTable(i7).ele_school_val + eme_chi_edu_tblDataTable(i7).mid_school_val + eme_chi_edu_tblDataTable(i7).high_school_val + eme_chi_edu_tblDataTable(i7).univ_school_val
                    ' Rounding applies only to the increased total; the base sum is left
                    ' unrounded.
                    i7_j1_upval = Math.Round(eme_chi_edu_tblDataTable(i7).kind1_upval + eme_chi_edu_tblDataTable(i7).kind2_upval + eme_chi_edu_tblDataTable(i7).kind3_upval + eme_chi_edu_tblDataTable(i7).kind4_upval + eme_chi_edu_tblDataTable(i7).kind5_upval + eme_chi_edu_tblDataTable(i7).kind6_upval + eme_chi_edu_tblDataTable(i7).ele1_upval + eme_chi_edu_tblDataTable(i7).ele2_upval + eme_chi_edu_tblDataTable(i7).ele3_upval + eme_chi_edu_tblDataTable(i7).ele4_upval + eme_chi_edu_tblDataTable(i7).ele5_upval + eme_chi_edu_tblDataTable(i7).ele6_upval + eme_chi_edu_tblDataTable(i7).mid1_upval + eme_chi_edu_tblDataTable(i7).mid2_upval + eme_chi_edu_tblDataTable(i7).mid3_upval + eme_chi_edu_tblDataTable(i7).high1_upval + eme_chi_edu_tblDataTable(i7).high2_upval + eme_chi_edu_tblDataTable(i7).high3_upval + eme_chi_edu_tblDataTable(i7).uni1_upval + eme_chi_edu_tblDataTable(i7).uni2_upval + eme_chi_edu_tblDataTable(i7).uni3_upval + eme_chi_edu_tblDataTable(i7).uni4_upval + eme_chi_edu_tblDataTable(i7).uni5_upval + eme_chi_edu_tblDataTable(i7).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' Labels for pattern 7 show the totals before they are stored.
            subinc_chi_edu_all_val_label7.Text = i7_i1_upval
            subinc_chi_edu_all_upval_label7.Text = i7_j1_upval
            Eme_chi_edu_tblTableAdapter.all_val_up(i7_i1_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_7DataTable.Item(0).emergency_pat_no, eme_chi_edu_tbl4_7DataTable.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(i7_j1_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_7DataTable.Item(0).emergency_pat_no, eme_chi_edu_tbl4_7DataTable.Item(0).child_edu_no)
            ' The same selection controls are handed over so the final recalculation uses this
            ' family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
