' Two Validated handlers recompute the three high-school year amounts of a child's education plan
' when the user edits a total amount, one handler for the _4 set of table, text box and labels and
' one for the _5 set. Each commits the edit, then reads the family pattern's base date, the
' education increase rate, the child's family-structure row and the school master row keyed by
' "高校" plus high_school_mno. It splits the entered total across the remaining years and makes a
' growth-adjusted copy of each year, writes both with high_val_up, rereads eme_chi_edu_tbl and
' stores the summed totals. It finishes by handing the selection controls to cals and calling
' maininc_chi_edu_all_cal.
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Editing either box and leaving it raises Validated, which runs the matching handler below.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_high_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_high_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs only after the text box has passed validation, so the typed value is final when the
    ''' handler saves it.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_val4.Validated
        ' EndEdit must come before UpdateAll so the typed value is in the dataset when it is
        ' saved. Without it, the GetData call just below would read back the old value.
        Me.Eme_chi_edu_tbl3_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim eme_chi_edu_tbl3_4s As moneyDataSet.eme_chi_edu_tbl3_4DataTable
        ' Every later lookup uses row (0) of this table, so an empty result throws before anything
        ' is recalculated.
        eme_chi_edu_tbl3_4s = Eme_chi_edu_tbl3_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_table_inc As moneyDataSet.fam_pat_tblDataTable
        fam_pat_table_inc = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)


        Dim base_date_inc As String()
        ' The base date is split on "/" and its parts are later compared as numbers through
        ' implicit conversion, so it must be in year/month/day order.
        base_date_inc = Split(fam_pat_table_inc(0).base_date, "/")

        Dim increase_budget_pay_tbls As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbls = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim education_up_per As Decimal
        ' The rate is a percentage, so 2 gives a yearly factor of 1 + 2/100 = 1.02.
        education_up_per = increase_budget_pay_tbls(0).education_up_per

        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable
        ' The child's row is found by child_edu_fs_no. The only field used from it is the
        ' birthday.
        fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_4s(0).child_edu_fs_no)

        Dim kind_result As Double
        Dim trace_first_year_money_kind As Double
        Dim trace_next_year_money_kind As Double
        Dim input_val As Double
        ' TryParse sets input_val to 0 when the text is not a number, so a bad entry zeroes every
        ' split amount instead of throwing.
        Double.TryParse(maininc_chi_edu_high_school_val4.Text, input_val)

        Dim education_mno As String
        education_mno = "高校" + eme_chi_edu_tbl3_4s(0).high_school_mno

        Dim higher_education_mst_tables As moneyDataSet.edu_mstDataTable
        higher_education_mst_tables = Edu_mstTableAdapter.GetData(education_mno)

        Dim highsch_upval1 As Double
        Dim highsch_upval2 As Double
        Dim highsch_upval3 As Double
        Dim highsch_val1 As Double
        Dim highsch_val2 As Double
        Dim highsch_val3 As Double

        Dim year_val_next As Double

        Dim high_school_fee As Double
        Dim high_school_upfee As Double
        Dim eme_chi_edu_tbl3s As moneyDataSet.eme_chi_edu_tblDataTable
        Dim trace_yy As Double

        Dim fam_birth_year_interval As Double


        ' With no master row, nothing is recalculated or written back; only the save above has
        ' taken effect.
        If higher_education_mst_tables.Rows.Count > 0 Then
            If eme_chi_edu_tbl3_4s(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl3_4s(0).sch_status_grade <> 1 Then
                    ' This splits the entry evenly over the remaining years, school_age - grade +
                    ' 1, and rounds up. Example: 1,000,001 over 2 years gives 500,001 per year.
                    kind_result = Math.Ceiling((input_val / ((higher_education_mst_tables(0).school_age - eme_chi_edu_tbl3_4s(0).sch_status_grade) + 1)))
                    ' Later years get the same even share as the current year.
                    year_val_next = kind_result
                Else
                    ' This is the total weight of the whole course: the first year plus each later
                    ' year. With first_year_money 300,000, next_year_money 200,000 and school_age
                    ' 3, it is 700,000.
                    trace_first_year_money_kind = higher_education_mst_tables(0).first_year_money + (higher_education_mst_tables(0).next_year_money * (higher_education_mst_tables(0).school_age - 1))
                    ' The entered total is shared in proportion to the master amounts. With input
                    ' 1,400,000 and the weights above, the first year is 1,400,000 × 300,000 /
                    ' 700,000 = 600,000.
                    kind_result = Math.Ceiling((input_val * higher_education_mst_tables(0).first_year_money) / trace_first_year_money_kind)
                    ' Each later year is 1,400,000 × 200,000 / 700,000 = 400,000. Ceiling can push
                    ' the three-year sum slightly above the input when the division is not exact.
                    year_val_next = Math.Ceiling((input_val * higher_education_mst_tables(0).next_year_money) / trace_first_year_money_kind)
                End If
            ElseIf eme_chi_edu_tbl3_4s(0).sch_status_mno = "大学" Then
                ' A child already at university gets zero for every high-school year.
                kind_result = 0
                year_val_next = kind_result
            Else
                ' Any other status uses the same proportional split as a first-year high-school
                ' student, so the whole course lies ahead.
                trace_first_year_money_kind = higher_education_mst_tables(0).first_year_money + (higher_education_mst_tables(0).next_year_money * (higher_education_mst_tables(0).school_age - 1))
                kind_result = Math.Ceiling((input_val * higher_education_mst_tables(0).first_year_money) / trace_first_year_money_kind)
                year_val_next = Math.Ceiling((input_val * higher_education_mst_tables(0).next_year_money) / trace_first_year_money_kind)
            End If

            ' trace_yy is the exponent of the growth factor, counted in years from the base date.
            trace_yy = 0
            ' In the third grade only the last-year slot remains. The first two slots are cleared,
            ' and exponent 0 makes upval1 equal val1.
            If eme_chi_edu_tbl3_4s(0).sch_status_grade = 3 Then
                highsch_val3 = 0
                highsch_upval3 = 0
                highsch_val2 = 0
                highsch_upval2 = 0
                trace_yy = trace_yy
                highsch_val1 = year_val_next
                highsch_upval1 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
            End If

            ' In the second grade the current year grows with exponent 0 and the final year with
            ' 1. At 2%, 500,001 becomes 500,001 and then 510,001.02.
            If eme_chi_edu_tbl3_4s(0).sch_status_grade = 2 Then
                highsch_val3 = 0
                highsch_upval3 = 0
                trace_yy = trace_yy
                highsch_val2 = year_val_next
                highsch_upval2 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
                trace_yy += 1
                highsch_val1 = year_val_next
                highsch_upval1 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
            End If

            ' In the first grade the three slots use exponents 0, 1 and 2. highsch_val3 holds the
            ' first year and highsch_val1 the last.
            If eme_chi_edu_tbl3_4s(0).sch_status_grade = 1 Then
                trace_yy = trace_yy

                highsch_val3 = kind_result
                highsch_upval3 = (1 + (education_up_per / 100)) ^ trace_yy * kind_result

                trace_yy += 1

                highsch_val2 = year_val_next
                highsch_upval2 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next

                trace_yy += 1

                highsch_val1 = year_val_next
                highsch_upval1 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
            End If

            ' This block runs after the grade checks, so it overwrites what they set whenever the
            ' status is empty, kindergarten, elementary school or junior high school. The amounts
            ' then come from the proportional split, and the exponent starts at the number of
            ' years until the first high-school year.
            If eme_chi_edu_tbl3_4s(0).sch_status_mno = "" Or eme_chi_edu_tbl3_4s(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_4s(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl3_4s(0).sch_status_mno = "中学校" Then
                ' With no birthday the interval stays 0, so the exponent below becomes 16, or 17
                ' after the base-date adjustment.
                If Not fam_stru_tbl(0).Isfam_birthdayNull Then
                    Dim fam_birthdays As String
                    Dim base_date_infams As String()
                    fam_birthdays = fam_stru_tbl(0).fam_birthday
                    base_date_infams = Split(fam_birthdays, "/")
                    ' The year parts are strings, and they are subtracted through implicit numeric
                    ' conversion.
                    fam_birth_year_interval = base_date_inc(0) - base_date_infams(0)
                    ' A birthday from January to March, or on April 1, puts the child one school
                    ' year ahead, so one is added. Born in March fourteen years before the base
                    ' year gives 15.
                    If (base_date_infams(1) = 4 And base_date_infams(2) = 1) Or base_date_infams(1) < 4 Then
                        fam_birth_year_interval = fam_birth_year_interval + 1
                    End If
                End If

                ' A base date on or before April 1 still falls in the previous school year, so one
                ' is taken off.
                If (base_date_inc(1) = 4 And base_date_inc(2) = 1) Or base_date_inc(1) < 4 Then
                    fam_birth_year_interval = fam_birth_year_interval - 1
                End If

                ' 16 minus the interval gives the years until the first high-school year. An
                ' interval of 14 gives exponent 2, so the first year grows by 1.02² at 2%.
                trace_yy = CInt(16 - fam_birth_year_interval)

                highsch_val3 = kind_result
                highsch_upval3 = (1 + (education_up_per / 100)) ^ trace_yy * kind_result

                trace_yy += 1

                highsch_val2 = year_val_next
                highsch_upval2 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next

                trace_yy += 1

                highsch_val1 = year_val_next
                highsch_upval1 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
            End If

            ' All six values are written to the one child row chosen by family, pattern,
            ' emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.high_val_up(highsch_val3, highsch_val2, highsch_val1, highsch_upval3, highsch_upval2, highsch_upval1, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_4s(0).emergency_pat_no, eme_chi_edu_tbl3_4s(0).child_edu_no)


            ' Rows are reread after the write so the totals include the high-school values just
            ' stored.
            eme_chi_edu_tbl3s = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 3)

            If eme_chi_edu_tbl3s.Rows.Count > 0 Then
                Dim ii4 As Integer
                For ii4 = 0 To eme_chi_edu_tbl3s.Rows.Count - 1

                    ' The plain total adds the five stage amounts of the row.
                    high_school_fee = eme_chi_edu_tbl3s(ii4).kind_school_val + eme_chi_edu_tbl3s(ii4).ele_school_val + eme_chi_edu_tbl3s(ii4).mid_school_val + eme_chi_edu_tbl3s(ii4).high_school_val + eme_chi_edu_tbl3s(ii4).univ_school_val

                    ' The growth-adjusted total adds all 24 yearly upval columns and rounds to a
                    ' whole number away from zero, so 1,234.5 becomes 1,235.
                    high_school_upfee = Math.Round(eme_chi_edu_tbl3s(ii4).kind1_upval + eme_chi_edu_tbl3s(ii4).kind2_upval + eme_chi_edu_tbl3s(ii4).kind3_upval + eme_chi_edu_tbl3s(ii4).kind4_upval + eme_chi_edu_tbl3s(ii4).kind5_upval + eme_chi_edu_tbl3s(ii4).kind6_upval + eme_chi_edu_tbl3s(ii4).ele1_upval + eme_chi_edu_tbl3s(ii4).ele2_upval + eme_chi_edu_tbl3s(ii4).ele3_upval + eme_chi_edu_tbl3s(ii4).ele4_upval + eme_chi_edu_tbl3s(ii4).ele5_upval + eme_chi_edu_tbl3s(ii4).ele6_upval + eme_chi_edu_tbl3s(ii4).mid1_upval + eme_chi_edu_tbl3s(ii4).mid2_upval + eme_chi_edu_tbl3s(ii4).mid3_upval + eme_chi_edu_tbl3s(ii4).high1_upval + eme_chi_edu_tbl3s(ii4).high2_upval + eme_chi_edu_tbl3s(ii4).high3_upval + eme_chi_edu_tbl3s(ii4).uni1_upval + eme_chi_edu_tbl3s(ii4).uni2_upval + eme_chi_edu_tbl3s(ii4).uni3_upval + eme_chi_edu_tbl3s(ii4).uni4_upval + eme_chi_edu_tbl3s(ii4).uni5_upval + eme_chi_edu_tbl3s(ii4).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If


            ' Both totals stay 0 when the reread returns no rows, and those zeros are still shown
            ' and stored.
            maininc_chi_edu_all_val_label4.Text = high_school_fee
            maininc_chi_edu_all_upval_label4.Text = high_school_upfee

            ' The plain total and the growth total go to the same child row through two separate
            ' updates.
            Eme_chi_edu_tblTableAdapter.all_val_up(high_school_fee, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_4s(0).emergency_pat_no, eme_chi_edu_tbl3_4s(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(high_school_upfee, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_4s(0).emergency_pat_no, eme_chi_edu_tbl3_4s(0).child_edu_no)

            ' The selection controls are handed to cals before the call, because
            ' maininc_chi_edu_all_cal runs with whatever cals holds at that moment.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub


    ''' <summary>
    ''' Same steps as the val4 handler, using the _5 binding source, adapter and labels and passing
    ''' 5 to the final reread.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_val5.Validated

        ' Committing and saving first lets the read below see the value just typed.
        Me.Eme_chi_edu_tbl3_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim eme_chi_edu_tbl3_5s As moneyDataSet.eme_chi_edu_tbl3_5DataTable
        eme_chi_edu_tbl3_5s = Eme_chi_edu_tbl3_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tables As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tables = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim base_date_ins As String()
        base_date_ins = Split(fam_pat_tables(0).base_date, "/")

        Dim increase_budget_pay_tbls As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbls = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim education_up_per As Decimal
        education_up_per = increase_budget_pay_tbls(0).education_up_per

        Dim fam_stru_tbls As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tbls = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_5s(0).child_edu_fs_no)

        Dim kind_result As Double
        Dim trace_first_year_money_kind As Double
        Dim trace_next_year_money_kind As Double
        Dim input_val As Double
        ' A non-numeric entry leaves input_val at 0, so every amount written below becomes 0.
        Double.TryParse(maininc_chi_edu_high_school_val5.Text, input_val)

        Dim education_mno As String
        education_mno = "高校" + eme_chi_edu_tbl3_5s(0).high_school_mno

        Dim higher_education_mst_tables As moneyDataSet.edu_mstDataTable
        higher_education_mst_tables = Edu_mstTableAdapter.GetData(education_mno)

        Dim highsch_upval1 As Double
        Dim highsch_upval2 As Double
        Dim highsch_upval3 As Double
        Dim highsch_val1 As Double
        Dim highsch_val2 As Double
        Dim highsch_val3 As Double

        Dim year_val_next As Double

        Dim high_school_fee As Double
        Dim uni_bicycle_school As Double
        Dim high_school_upfee As Double
        Dim eme_chi_edu_tbl3s As moneyDataSet.eme_chi_edu_tblDataTable
        Dim trace_yy As Double

        Dim fam_birth_year_interval As Double

        If higher_education_mst_tables.Rows.Count > 0 Then
            If eme_chi_edu_tbl3_5s(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl3_5s(0).sch_status_grade <> 1 Then
                    ' An even split over the remaining years, rounded up: in the second grade of a
                    ' three-year course, 900,001 over 2 years gives 450,001 per year.
                    kind_result = Math.Ceiling(input_val / ((higher_education_mst_tables(0).school_age - eme_chi_edu_tbl3_5s(0).sch_status_grade) + 1))
                    year_val_next = kind_result
                Else
                    ' Weight of the whole course, used for the proportional split when the first
                    ' year is still ahead.
                    trace_first_year_money_kind = higher_education_mst_tables(0).first_year_money + (higher_education_mst_tables(0).next_year_money * (higher_education_mst_tables(0).school_age - 1))
                    kind_result = Math.Ceiling((input_val * higher_education_mst_tables(0).first_year_money) / trace_first_year_money_kind)
                    year_val_next = Math.Ceiling((input_val * higher_education_mst_tables(0).next_year_money) / trace_first_year_money_kind)
                End If
            ElseIf eme_chi_edu_tbl3_5s(0).sch_status_mno = "大学" Then
                kind_result = 0
                year_val_next = kind_result
            Else
                trace_first_year_money_kind = higher_education_mst_tables(0).first_year_money + (higher_education_mst_tables(0).next_year_money * (higher_education_mst_tables(0).school_age - 1))
                kind_result = Math.Ceiling((input_val * higher_education_mst_tables(0).first_year_money) / trace_first_year_money_kind)
                year_val_next = Math.Ceiling((input_val * higher_education_mst_tables(0).next_year_money) / trace_first_year_money_kind)
            End If

            ' The exponent starts at 0 for a child already in high school, so the current year is
            ' not grown.
            trace_yy = 0
            If eme_chi_edu_tbl3_5s(0).sch_status_grade = 3 Then
                highsch_val3 = 0
                highsch_upval3 = 0
                highsch_val2 = 0
                highsch_upval2 = 0
                trace_yy = trace_yy
                highsch_val1 = year_val_next
                highsch_upval1 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
            End If

            If eme_chi_edu_tbl3_5s(0).sch_status_grade = 2 Then
                highsch_val3 = 0
                highsch_upval3 = 0
                trace_yy = trace_yy
                highsch_val2 = year_val_next
                highsch_upval2 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
                trace_yy += 1
                highsch_val1 = year_val_next
                highsch_upval1 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
            End If

            If eme_chi_edu_tbl3_5s(0).sch_status_grade = 1 Then
                trace_yy = trace_yy

                highsch_val3 = kind_result
                highsch_upval3 = (1 + (education_up_per / 100)) ^ trace_yy * kind_result

                trace_yy += 1

                highsch_val2 = year_val_next
                highsch_upval2 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next

                trace_yy += 1

                highsch_val1 = year_val_next
                highsch_upval1 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
            End If

            ' This runs after the grade checks and replaces their results for a child not yet in
            ' high school. Its exponents start at the years remaining before high school.
            If eme_chi_edu_tbl3_5s(0).sch_status_mno = "" Or eme_chi_edu_tbl3_5s(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_5s(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl3_5s(0).sch_status_mno = "中学校" Then
                If Not fam_stru_tbls(0).Isfam_birthdayNull Then
                    Dim fam_birthdays As String
                    Dim base_date_infams As String()
                    fam_birthdays = fam_stru_tbls(0).fam_birthday
                    base_date_infams = Split(fam_birthdays, "/")
                    ' Base year minus birth year, through implicit numeric conversion of the split
                    ' strings.
                    fam_birth_year_interval = base_date_ins(0) - base_date_infams(0)
                    If (base_date_infams(1) = 4 And base_date_infams(2) = 1) Or base_date_infams(1) < 4 Then
                        fam_birth_year_interval = fam_birth_year_interval + 1
                    End If
                End If

                If (base_date_ins(1) = 4 And base_date_ins(2) = 1) Or base_date_ins(1) < 4 Then
                    fam_birth_year_interval = fam_birth_year_interval - 1
                End If

                ' With an interval of 15 the exponent starts at 1, then 2 and 3 for the later
                ' slots.
                trace_yy = CInt(16 - fam_birth_year_interval)

                highsch_val3 = kind_result
                highsch_upval3 = (1 + (education_up_per / 100)) ^ trace_yy * kind_result

                trace_yy += 1

                highsch_val2 = year_val_next
                highsch_upval2 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next

                trace_yy += 1

                highsch_val1 = year_val_next
                highsch_upval1 = (1 + (education_up_per / 100)) ^ trace_yy * year_val_next
            End If

            ' The row is identified by the keys of the _5 table's first row.
            Eme_chi_edu_tblTableAdapter.high_val_up(highsch_val3, highsch_val2, highsch_val1, highsch_upval3, highsch_upval2, highsch_upval1, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_5s(0).emergency_pat_no, eme_chi_edu_tbl3_5s(0).child_edu_no)

            ' The 5 selects the _5 set's rows, so these totals cover that set only.
            eme_chi_edu_tbl3s = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 3)

            If eme_chi_edu_tbl3s.Rows.Count > 0 Then
                Dim ii4 As Integer
                For ii4 = 0 To eme_chi_edu_tbl3s.Rows.Count - 1

                    high_school_fee = eme_chi_edu_tbl3s(ii4).kind_school_val + eme_chi_edu_tbl3s(ii4).ele_school_val + eme_chi_edu_tbl3s(ii4).mid_school_val + eme_chi_edu_tbl3s(ii4).high_school_val + eme_chi_edu_tbl3s(ii4).univ_school_val
                    ' 24 growth columns are summed and rounded away from zero to a whole number.
                    high_school_upfee = Math.Round(eme_chi_edu_tbl3s(ii4).kind1_upval + eme_chi_edu_tbl3s(ii4).kind2_upval + eme_chi_edu_tbl3s(ii4).kind3_upval + eme_chi_edu_tbl3s(ii4).kind4_upval + eme_chi_edu_tbl3s(ii4).kind5_upval + eme_chi_edu_tbl3s(ii4).kind6_upval + eme_chi_edu_tbl3s(ii4).ele1_upval + eme_chi_edu_tbl3s(ii4).ele2_upval + eme_chi_edu_tbl3s(ii4).ele3_upval + eme_chi_edu_tbl3s(ii4).ele4_upval + eme_chi_edu_tbl3s(ii4).ele5_upval + eme_chi_edu_tbl3s(ii4).ele6_upval + eme_chi_edu_tbl3s(ii4).mid1_upval + eme_chi_edu_tbl3s(ii4).mid2_upval + eme_chi_edu_tbl3s(ii4).mid3_upval + eme_chi_edu_tbl3s(ii4).high1_upval + eme_chi_edu_tbl3s(ii4).high2_upval + eme_chi_edu_tbl3s(ii4).high3_upval + eme_chi_edu_tbl3s(ii4).uni1_upval + eme_chi_edu_tbl3s(ii4).uni2_upval + eme_chi_edu_tbl3s(ii4).uni3_upval + eme_chi_edu_tbl3s(ii4).uni4_upval + eme_chi_edu_tbl3s(ii4).uni5_upval + eme_chi_edu_tbl3s(ii4).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Double totals are shown through implicit string conversion.
            maininc_chi_edu_all_val_label5.Text = high_school_fee
            maininc_chi_edu_all_upval_label5.Text = high_school_upfee


            Eme_chi_edu_tblTableAdapter.all_val_up(high_school_fee, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_5s(0).emergency_pat_no, eme_chi_edu_tbl3_5s(0).child_edu_no)

            ' The growth total is stored separately from the plain total written just above.
            Eme_chi_edu_tblTableAdapter.upall_val_up(high_school_upfee, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl3_5s(0).emergency_pat_no, eme_chi_edu_tbl3_5s(0).child_edu_no)

            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Runs only when a master row was found, after both totals have been stored.
            cals.maininc_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
