' Recomputes a child's education costs when the user leaves one of two amount boxes, one for
' elementary school and one for middle school. Each handler commits the bound edit and saves the
' dataset. It then reads the base date, the education increase rate, the child's family-structure
' row and a school master row, and spreads the entered total over that school's years. It writes
' per-grade amounts and rate-inflated amounts through the eme_chi_edu_tbl adapter, reloads rows to
' get two totals for the labels, stores those totals and ends by calling cals. Both handlers need
' plan_sel_family_no and sel_fami_pat_no to hold integer text.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain total recomputed by the elementary handler, set from a_sum.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_val_label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Leaving this box runs the elementary recomputation in its Validated handler.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_ele_school_val8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Leaving this box runs the middle-school recomputation in its Validated handler.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_mid_school_val2 As System.Windows.Forms.TextBox
    Friend WithEvents Eme_chi_edu_tbl4_8TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl4_8TableAdapter
    ''' <summary>
    ''' Shows the rate-inflated total, rounded to a whole number, set from a_updsum.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_upval_label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Spreads the typed elementary total over the six grades, inflates each grade by the years
    ''' until it is reached, saves both sets and refreshes the totals. Every step after the master
    ''' lookup is skipped when that lookup finds no row.
    ''' </summary>
    Private Sub subinc_chi_edu_ele_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_val8.Validated

        ' EndEdit must come before UpdateAll so the value just typed is in the saved data that the
        ' later GetData calls read back.
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' TryParse leaves ele_total at 0 for empty or non-numeric text, so bad input spreads a
        ' zero total instead of throwing.
        Double.TryParse(subinc_chi_edu_ele_school_val8.Text, ele_total)

        ' CInt throws if either selection box is not integer text, and Item(0) here and below
        ' assumes each query returns at least one row.
        Dim a_dr_eme_chi_edu_tbl4_8 As moneyDataSet.eme_chi_edu_tbl4_8DataTable = Me.Eme_chi_edu_tbl4_8TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim a_dr_fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim now_year() As String
        ' base_date is split on "/" into year, month and day parts; the age logic below reads
        ' indices 0, 1 and 2 and converts each with CDbl.
        now_year = Split(a_dr_fam_pat_tbl.Item(0).base_date, "/")
        Dim a_dr_incre_bud_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' education_up_per is read as a percentage: 2 gives a yearly factor of 1.02 in the
        ' Math.Pow calls below.
        Dim increase_rate As Decimal = a_dr_incre_bud_pay_tbl.Item(0).education_up_per
        Dim a_dr_fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), a_dr_eme_chi_edu_tbl4_8.Item(0).child_edu_fs_no)
        Dim ele_val_first_year, ele_val_next_year As Double
        Dim never_money_1 As String
        Dim yearcount As Double
        Dim minyearfirst As Double
        ' The master key is "小学校" joined to ele_school_mno, so the master row chosen depends on
        ' that code.
        never_money_1 = "小学校" & a_dr_eme_chi_edu_tbl4_8.Item(0).ele_school_mno
        Dim a_dr_edu_mst_tbl8 As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(never_money_1)
        Dim ele_school_grade6, ele_school_grade5, ele_school_grade4, ele_school_grade3, ele_school_grade2, ele_school_grade1 As Double
        Dim minyear6, minyear5, minyear4, minyear3, minyear2, minyear1 As Double
        Dim a_dr_eme_chi_edu_tbl8 As moneyDataSet.eme_chi_edu_tblDataTable
        Dim grade As Integer
        Dim totalage As Double
        ' With no master row nothing more runs, but the dataset save above has already happened.
        If (a_dr_edu_mst_tbl8.Rows.Count > 0) Then
            ' Three cases: a child already in elementary school, a child past it (amounts zero),
            ' and any other status, including empty or 幼稚園, which uses the proportional split by
            ' first-year and next-year master amounts.
            If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_mno = "小学校") Then
                ' In grade 1 the total is split in proportion to the master amounts. With
                ' first_year_money 120000, next_year_money 100000 and school_age 6 the divisor is
                ' 620000, so a total of 310000 gives 60000 for the first year and 50000 for each
                ' later year. Ceiling rounds up, so the yearly sums can exceed the total slightly.
                If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_grade <> 1) Then
                    ' In a later grade the total is shared equally over the years left: school_age
                    ' 6, grade 4 and total 300000 gives 3 years of 100000 each, rounded up.
                    ele_val_first_year = Math.Ceiling(ele_total / Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).school_age - a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_grade + 1))
                    ele_val_next_year = ele_val_first_year
                Else
                    '次の年の合計を出します
                    minyearfirst = Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).first_year_money + a_dr_edu_mst_tbl8.Item(0).next_year_money * (a_dr_edu_mst_tbl8.Item(0).school_age - 1))
                    '初年度
                    ele_val_first_year = Math.Ceiling(ele_total * Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).first_year_money) / minyearfirst)
                    '次の年
                    ele_val_next_year = Math.Ceiling(ele_total * Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).next_year_money) / minyearfirst)

                End If
            ElseIf (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_mno = "大学") Or (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_mno = "高校") Or (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_mno = "中学校") Then
                ' A child already in middle school, high school or university gets no elementary
                ' cost.
                ele_val_first_year = 0
                ele_val_next_year = ele_val_first_year
            Else
                '次の年の合計を出します
                minyearfirst = Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).first_year_money + a_dr_edu_mst_tbl8.Item(0).next_year_money * (a_dr_edu_mst_tbl8.Item(0).school_age - 1))
                '初年度
                ele_val_first_year = Math.Ceiling(ele_total * Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).first_year_money) / minyearfirst)
                '次の年
                ele_val_next_year = Math.Ceiling(ele_total * Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).next_year_money) / minyearfirst)
            End If
            ' yearcount is the number of years from the base date to the grade being filled; it is
            ' the exponent in each inflation factor.
            yearcount = 0
            ' The grade blocks test only sch_status_grade, whatever the school status. Grades
            ' already passed are zeroed, the current grade gets offset 0 and each later grade one
            ' more year. A grade outside 1 to 6 matches no block and leaves all twelve values at
            ' their default 0.
            If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_grade = 6) Then
                ele_school_grade1 = 0
                minyear1 = 0
                ele_school_grade2 = 0
                minyear2 = 0
                ele_school_grade3 = 0
                minyear3 = 0
                ele_school_grade4 = 0
                minyear4 = 0
                ele_school_grade5 = 0
                minyear5 = 0
                yearcount = yearcount
                ele_school_grade6 = ele_val_next_year
                ' Math.Pow takes Doubles, so the Decimal factor is widened before the power is
                ' taken.
                minyear6 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
            End If
            If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_grade = 5) Then
                ele_school_grade1 = 0
                minyear1 = 0
                ele_school_grade2 = 0
                minyear2 = 0
                ele_school_grade3 = 0
                minyear3 = 0
                ele_school_grade4 = 0
                minyear4 = 0
                yearcount = yearcount
                ele_school_grade5 = ele_val_next_year
                minyear5 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade6 = ele_val_next_year
                minyear6 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
            End If
            ' Example with rate 2 and ele_val_next_year 100000: grade 4 gets 100000, grade 5 gets
            ' 102000 and grade 6 gets 104040 as inflated values.
            If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_grade = 4) Then
                ele_school_grade1 = 0
                minyear1 = 0
                ele_school_grade2 = 0
                minyear2 = 0
                ele_school_grade3 = 0
                minyear3 = 0
                yearcount = yearcount
                ele_school_grade4 = ele_val_next_year
                minyear4 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade5 = ele_val_next_year
                minyear5 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade6 = ele_val_next_year
                minyear6 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
            End If
            If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_grade = 3) Then
                ele_school_grade1 = 0
                minyear1 = 0
                ele_school_grade2 = 0
                minyear2 = 0
                yearcount = yearcount
                ele_school_grade3 = ele_val_next_year
                minyear3 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade4 = ele_val_next_year
                minyear4 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade5 = ele_val_next_year
                minyear5 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade6 = ele_val_next_year
                minyear6 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
            End If
            If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_grade = 2) Then
                ele_school_grade1 = 0
                minyear1 = 0
                yearcount = yearcount
                ele_school_grade2 = ele_val_next_year
                minyear2 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
                yearcount = yearcount + 1
                ele_school_grade3 = ele_val_next_year
                minyear3 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
                yearcount = yearcount + 1
                ele_school_grade4 = ele_val_next_year
                minyear4 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade5 = ele_val_next_year
                minyear5 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade6 = ele_val_next_year
                minyear6 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
            End If
            ' Only a child in grade 1 receives the first-year amount; the other grade blocks use
            ' the next-year amount even for their current grade.
            If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_grade = 1) Then

                yearcount = yearcount

                ele_school_grade1 = ele_val_first_year
                minyear1 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_first_year

                yearcount = yearcount + 1
                ele_school_grade2 = ele_val_next_year
                minyear2 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade3 = ele_val_next_year
                minyear3 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade4 = ele_val_next_year
                minyear4 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade5 = ele_val_next_year
                minyear5 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade6 = ele_val_next_year
                minyear6 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
            End If
            ' A child not yet in elementary school is placed by age. This block runs after the
            ' grade blocks, so its amounts replace anything they set.
            If (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_mno = "") Or (a_dr_eme_chi_edu_tbl4_8.Item(0).sch_status_mno = "幼稚園") Then
                ' Birthdays in January to March, or on April 1, count the child one year older,
                ' placing them in the earlier school year group. A null birthday skips this, so
                ' totalage stays 0.
                If (Not a_dr_fam_stru_tbl.Item(0).Isfam_birthdayNull) Then
                    Dim aryValue1() As String
                    Dim val1 As String
                    val1 = a_dr_fam_stru_tbl.Item(0).fam_birthday
                    aryValue1 = Split(val1, "/")
                    ' CDbl throws if a part is not numeric, and the birthday needs at least three
                    ' "/"-separated parts.
                    totalage = CDbl(now_year(0)) - CDbl(aryValue1(0))
                    If ((CDbl(aryValue1(1)) = 4 And CDbl(aryValue1(2)) = 1) Or (CDbl(aryValue1(1)) < 4)) Then
                        totalage = totalage + 1
                    End If
                End If
                ' A base date in January to March, or on April 1, belongs to the school year that
                ' began in the previous calendar year, so one year is taken off.
                If ((CDbl(now_year(1)) = 4 And CDbl(now_year(2)) = 1) Or (CDbl(now_year(1)) < 4)) Then
                    totalage = totalage - 1
                End If
                ' grade becomes the number of years until grade 1. Born in month 6 of some year,
                ' with a base date in month 5 five years later: totalage is 5, neither adjustment
                ' applies, and grade 1 is inflated over 2 years. With no birthday totalage is 0 or
                ' -1, giving 7 or 8.
                grade = CInt(7 - totalage)
                yearcount = grade
                ele_school_grade1 = ele_val_first_year
                ' Here grade 1 always receives the first-year amount, whatever grade value is
                ' stored.
                minyear1 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_first_year
                yearcount = yearcount + 1
                ele_school_grade2 = ele_val_next_year
                minyear2 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
                yearcount = yearcount + 1
                ele_school_grade3 = ele_val_next_year
                minyear3 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
                yearcount = yearcount + 1
                ele_school_grade4 = ele_val_next_year
                minyear4 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade5 = ele_val_next_year
                minyear5 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year

                yearcount = yearcount + 1
                ele_school_grade6 = ele_val_next_year
                minyear6 = Math.Pow((1 + increase_rate / 100), yearcount) * ele_val_next_year
            End If
            ' Writes the six amounts and six inflated amounts for the row picked by family,
            ' pattern, emergency_pat_no and child_edu_no. The selection boxes' text is passed as
            ' it stands.
            Me.Eme_chi_edu_tblTableAdapter.ele_val_up(ele_school_grade1, ele_school_grade2, ele_school_grade3, ele_school_grade4, ele_school_grade5, ele_school_grade6, minyear1, minyear2, minyear3, minyear4, minyear5, minyear6, plan_sel_family_no.Text, sel_fami_pat_no.Text, a_dr_eme_chi_edu_tbl4_8.Item(0).emergency_pat_no, a_dr_eme_chi_edu_tbl4_8.Item(0).child_edu_no)
            ' Reloads after the write so the totals include the values just stored. The literal 8
            ' and 4 select this handler's rows; the middle-school handler passes 2 and 4.
            a_dr_eme_chi_edu_tbl8 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 8, 4)
            Dim a_sum, a_updsum As Double
            Dim k As Integer
            If a_dr_eme_chi_edu_tbl8.Rows.Count > 0 Then
                ' Each pass assigns rather than adds, so after the loop the two totals hold the
                ' last row's figures, and stay 0 when no row comes back.
                For k = 0 To a_dr_eme_chi_edu_tbl8.Rows.Count - 1
                    a_sum = a_dr_eme_chi_edu_tbl8.Item(k).kind_school_val + a_dr_eme_chi_edu_tbl8.Item(k).ele_school_val + a_dr_eme_chi_edu_tbl8.Item(k).mid_school_val + a_dr_eme_chi_edu_tbl8.Item(k).high_school_val + a_dr_eme_chi_edu_tbl8.Item(k).univ_school_val
                    ' Only the inflated total is rounded, to whole units with halves going up in
                    ' size: 1234.5 becomes 1235.
                    a_updsum = Math.Round(a_dr_eme_chi_edu_tbl8.Item(k).kind1_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind2_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind3_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind4_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind5_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind6_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele1_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele2_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele3_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele4_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele5_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele6_upval + a_dr_eme_chi_edu_tbl8.Item(k).mid1_upval + a_dr_eme_chi_edu_tbl8.Item(k).mid2_upval + a_dr_eme_chi_edu_tbl8.Item(k).mid3_upval + a_dr_eme_chi_edu_tbl8.Item(k).high1_upval + a_dr_eme_chi_edu_tbl8.Item(k).high2_upval + a_dr_eme_chi_edu_tbl8.Item(k).high3_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni1_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni2_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni3_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni4_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni5_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double totals become label text by implicit conversion.
            Me.subinc_chi_edu_all_val_label8.Text = a_sum
            Me.subinc_chi_edu_all_upval_label8.Text = a_updsum
            ' Both totals are stored back on the same keyed row that ele_val_up wrote.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(a_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, a_dr_eme_chi_edu_tbl4_8.Item(0).emergency_pat_no, a_dr_eme_chi_edu_tbl4_8.Item(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(a_updsum, plan_sel_family_no.Text, sel_fami_pat_no.Text, a_dr_eme_chi_edu_tbl4_8.Item(0).emergency_pat_no, a_dr_eme_chi_edu_tbl4_8.Item(0).child_edu_no)
            ' cals receives the two selection controls before subinc_chi_edu_all_cal runs, so that
            ' call works on the same family and pattern as this handler.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub

    ''' <summary>
    ''' Middle-school counterpart of the elementary handler: it spreads the typed total over three
    ''' grades using the "中学校" master row, writes the amounts through mid_val_up and refreshes
    ''' label2 and the stored totals.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_val2.Validated

        ' The bound edit is committed and saved first, so the GetData calls below read the value
        ' just typed.
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' Empty or non-numeric text leaves mid_total at 0.
        Double.TryParse(subinc_chi_edu_mid_school_val2.Text, mid_total)

        Dim a_dr_eme_chi_edu_tbl4_2 As moneyDataSet.eme_chi_edu_tbl4_2DataTable = Me.Eme_chi_edu_tbl4_2TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim a_dr_fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim now_year() As String
        now_year = Split(a_dr_fam_pat_tbl.Item(0).base_date, "/")
        Dim a_dr_incre_bud_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim increase_rate As Decimal = a_dr_incre_bud_pay_tbl.Item(0).education_up_per
        Dim a_dr_fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), a_dr_eme_chi_edu_tbl4_2.Item(0).child_edu_fs_no)
        Dim mid_val_first_year, mid_val_next_year As Double
        Dim never_money_1 As String
        Dim yearcount As Double
        Dim minyearfirst As Double
        ' The master key is "中学校" joined to mid_school_mno.
        never_money_1 = "中学校" & a_dr_eme_chi_edu_tbl4_2.Item(0).mid_school_mno
        Dim a_dr_edu_mst_tbl8 As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(never_money_1)
        Dim mid_school_grade3, mid_school_grade2, mid_school_grade1 As Double
        Dim minyear3, minyear2, minyear1 As Double
        Dim a_dr_eme_chi_edu_tbl8 As moneyDataSet.eme_chi_edu_tblDataTable
        Dim grade As Integer
        Dim totalage As Double
        ' When the master lookup finds no row, only the save above takes effect.
        If (a_dr_edu_mst_tbl8.Rows.Count > 0) Then
            ' A child already in middle school gets the current-school split, one in high school
            ' or university gets zero, and any other status uses the proportional split.
            If (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_mno = "中学校") Then
                ' Grade 2 or 3 shares the total equally over the years left: school_age 3, grade 2
                ' and total 200000 gives 100000 per year, rounded up.
                If (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_grade <> 1) Then
                    mid_val_first_year = Math.Ceiling(mid_total / Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).school_age - a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_grade + 1))
                    mid_val_next_year = mid_val_first_year
                Else
                    '次の年の合計を出します
                    minyearfirst = Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).first_year_money + a_dr_edu_mst_tbl8.Item(0).next_year_money * (a_dr_edu_mst_tbl8.Item(0).school_age - 1))
                    '初年度
                    mid_val_first_year = Math.Ceiling(mid_total * Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).first_year_money) / minyearfirst)
                    '次の年
                    mid_val_next_year = Math.Ceiling(mid_total * Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).next_year_money) / minyearfirst)

                End If
            ElseIf (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_mno = "大学") Or (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_mno = "高校") Then
                ' Past middle school, no middle-school cost remains.
                mid_val_first_year = 0
                mid_val_next_year = mid_val_first_year
            Else
                '次の年の合計を出します
                minyearfirst = Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).first_year_money + a_dr_edu_mst_tbl8.Item(0).next_year_money * (a_dr_edu_mst_tbl8.Item(0).school_age - 1))
                '初年度
                mid_val_first_year = Math.Ceiling(mid_total * Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).first_year_money) / minyearfirst)
                '次の年
                mid_val_next_year = Math.Ceiling(mid_total * Convert.ToDouble(a_dr_edu_mst_tbl8.Item(0).next_year_money) / minyearfirst)
            End If
            yearcount = 0
            ' Grade 3 keeps only its own amount, at offset 0; the earlier grades are zeroed.
            If (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_grade = 3) Then
                mid_school_grade1 = 0
                minyear1 = 0
                mid_school_grade2 = 0
                minyear2 = 0
                yearcount = yearcount
                mid_school_grade3 = mid_val_next_year
                minyear3 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_next_year
            End If
            ' Example with rate 2 and mid_val_next_year 100000: grade 2 gets 100000 and grade 3
            ' gets 102000 as inflated values.
            If (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_grade = 2) Then
                mid_school_grade1 = 0
                minyear1 = 0
                yearcount = yearcount
                mid_school_grade2 = mid_val_next_year
                minyear2 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_next_year
                yearcount = yearcount + 1
                mid_school_grade3 = mid_val_next_year
                minyear3 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_next_year
            End If
            ' Only grade 1 uses the first-year amount for its own year.
            If (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_grade = 1) Then

                yearcount = yearcount

                mid_school_grade1 = mid_val_first_year
                minyear1 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_first_year

                yearcount = yearcount + 1
                mid_school_grade2 = mid_val_next_year
                minyear2 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_next_year

                yearcount = yearcount + 1
                mid_school_grade3 = mid_val_next_year
                minyear3 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_next_year
            End If
            ' Elementary pupils are also placed by age here. Their elementary grade number can
            ' match a middle-school grade block above, but this later block replaces whatever that
            ' block set.
            If (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_mno = "") Or (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_mno = "幼稚園") Or (a_dr_eme_chi_edu_tbl4_2.Item(0).sch_status_mno = "小学校") Then
                If (Not a_dr_fam_stru_tbl.Item(0).Isfam_birthdayNull) Then
                    Dim aryValue1() As String
                    Dim val1 As String
                    val1 = a_dr_fam_stru_tbl.Item(0).fam_birthday
                    aryValue1 = Split(val1, "/")
                    totalage = CDbl(now_year(0)) - CDbl(aryValue1(0))
                    ' Birthdays up to April 1 count the child one year older, as in the elementary
                    ' handler; with a null birthday totalage starts at 0.
                    If ((CDbl(aryValue1(1)) = 4 And CDbl(aryValue1(2)) = 1) Or (CDbl(aryValue1(1)) < 4)) Then
                        totalage = totalage + 1
                    End If
                End If
                ' A base date on or before April 1 belongs to the school year that began the
                ' previous calendar year, so one year is taken off.
                If ((CDbl(now_year(1)) = 4 And CDbl(now_year(2)) = 1) Or (CDbl(now_year(1)) < 4)) Then
                    totalage = totalage - 1
                End If
                ' grade counts the years until the first middle-school year: a totalage of 10
                ' gives 3, so the first year is inflated by the factor cubed.
                grade = CInt(13 - totalage)
                yearcount = grade
                mid_school_grade1 = mid_val_first_year
                minyear1 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_first_year
                yearcount = yearcount + 1
                mid_school_grade2 = mid_val_next_year
                minyear2 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_next_year
                yearcount = yearcount + 1
                mid_school_grade3 = mid_val_next_year
                minyear3 = Math.Pow((1 + increase_rate / 100), yearcount) * mid_val_next_year
            End If
            ' Writes the three amounts and three inflated amounts for the row picked by family,
            ' pattern, emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(mid_school_grade1, mid_school_grade2, mid_school_grade3, minyear1, minyear2, minyear3, plan_sel_family_no.Text, sel_fami_pat_no.Text, a_dr_eme_chi_edu_tbl4_2.Item(0).emergency_pat_no, a_dr_eme_chi_edu_tbl4_2.Item(0).child_edu_no)
            ' The literal 2 and 4 select this handler's rows, and the reload picks up the values
            ' just written.
            a_dr_eme_chi_edu_tbl8 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 2, 4)
            Dim a_sum, a_updsum As Double
            Dim k As Integer
            If a_dr_eme_chi_edu_tbl8.Rows.Count > 0 Then
                ' Each pass assigns the totals, so the last row returned supplies the figures, and
                ' no rows leave both at 0.
                For k = 0 To a_dr_eme_chi_edu_tbl8.Rows.Count - 1
                    a_sum = a_dr_eme_chi_edu_tbl8.Item(k).kind_school_val + a_dr_eme_chi_edu_tbl8.Item(k).ele_school_val + a_dr_eme_chi_edu_tbl8.Item(k).mid_school_val + a_dr_eme_chi_edu_tbl8.Item(k).high_school_val + a_dr_eme_chi_edu_tbl8.Item(k).univ_school_val
                    ' The inflated total is rounded to whole units, with halves going up in size.
                    a_updsum = Math.Round(a_dr_eme_chi_edu_tbl8.Item(k).kind1_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind2_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind3_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind4_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind5_upval + a_dr_eme_chi_edu_tbl8.Item(k).kind6_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele1_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele2_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele3_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele4_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele5_upval + a_dr_eme_chi_edu_tbl8.Item(k).ele6_upval + a_dr_eme_chi_edu_tbl8.Item(k).mid1_upval + a_dr_eme_chi_edu_tbl8.Item(k).mid2_upval + a_dr_eme_chi_edu_tbl8.Item(k).mid3_upval + a_dr_eme_chi_edu_tbl8.Item(k).high1_upval + a_dr_eme_chi_edu_tbl8.Item(k).high2_upval + a_dr_eme_chi_edu_tbl8.Item(k).high3_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni1_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni2_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni3_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni4_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni5_upval + a_dr_eme_chi_edu_tbl8.Item(k).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            Me.subinc_chi_edu_all_val_label2.Text = a_sum
            Me.subinc_chi_edu_all_upval_label2.Text = a_updsum
            ' Stores both totals on the row that mid_val_up updated.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(a_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, a_dr_eme_chi_edu_tbl4_2.Item(0).emergency_pat_no, a_dr_eme_chi_edu_tbl4_2.Item(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(a_updsum, plan_sel_family_no.Text, sel_fami_pat_no.Text, a_dr_eme_chi_edu_tbl4_2.Item(0).emergency_pat_no, a_dr_eme_chi_edu_tbl4_2.Item(0).child_edu_no)
            ' The selection controls must be set on cals before subinc_chi_edu_all_cal is called
            ' with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
