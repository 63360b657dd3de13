' Recalculates a child's high-school education costs whenever one of two bound text boxes passes
' validation, each box driving its own record (the tbl4_4 and tbl4_5 tables). Each handler saves
' the typed total and reads the plan's base date, an education growth percentage, the child's
' family-structure row and a school master row. It then splits the total into a first-year amount
' and a later-year amount according to the child's current stage and grade. It compounds those
' amounts by the percentage over the years until each school year, and writes them back with
' high_val_up. It then re-reads the rows to build a plain total and a grown total, shows both in
' labels, saves them, and only then hands the form to cals.
Option Explicit On

Imports Microsoft.Office.Interop ' Excelを操作するコードを書くため
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both boxes are declared WithEvents so the Handles clauses of the two Validated handlers
    ''' below can attach to them; each box feeds its own record and its own pair of labels.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_high_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents subinc_chi_edu_high_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs only after validation succeeds, when focus leaves the box, not on each keystroke. Every
    ''' row lookup below reads index 0 without checking the count, so rows must already exist for
    ''' the selected family number and pattern number.
    ''' </summary>
    Private Sub subinc_chi_edu_high_school_val4_Validated(sender As Object, e As EventArgs) Handles subinc_chi_edu_high_school_val4.Validated

        ' EndEdit commits the bound edit to the dataset and UpdateAll writes pending dataset
        ' changes to the database; both run before the queries below, which read from the database
        ' rather than from the in-memory dataset.
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_total As Double
        ' A blank or non-numeric entry leaves high_total at 0, which carries through as 0 in every
        ' split below as long as the divisor is nonzero.
        Double.TryParse(subinc_chi_edu_high_school_val4.Text, high_total)

        Dim eme_chi_edu_tbl4_4Table As moneyDataSet.eme_chi_edu_tbl4_4DataTable
        ' Row 0 of this table supplies the stage, grade, school kind and the keys used for every
        ' write further down.
        eme_chi_edu_tbl4_4Table = eme_chi_edu_tbl4_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim tbl1Table As moneyDataSet.fam_pat_tblDataTable
        tbl1Table = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split on slashes into year, month and day parts; only the
        ' before-high-school branch uses them, to count school years.
        Dim base_valmem As String = tbl1Table(0).base_date
        Dim bud_val_mem() As String
        bud_val_mem = Split(base_valmem, "/")

        Dim increase_budget_pay_tblTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage, so a value of 2 gives a yearly factor of 1.02 in the
        ' compounding below.
        Dim edu_up_per_guide As Decimal = increase_budget_pay_tblTable(0).education_up_per


        Dim fam_stru_tblTable As moneyDataSet.fam_stru_tblDataTable
        ' Finds the family member tied to this education record through child_edu_fs_no; only the
        ' birthday is used from it.
        fam_stru_tblTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_4Table(0).child_edu_fs_no)

        Dim high_school_fir_val, high_school_nex_val As Double
        Dim cal_suma As Double
        ' The master key is the literal high-school prefix joined to high_school_mno, so each kind
        ' of high school has its own first-year cost, later-year cost and school_age.
        Dim high_sch As String = "高校" + eme_chi_edu_tbl4_4Table(0).high_school_mno
        Dim edu_mstTable As moneyDataSet.edu_mstDataTable
        edu_mstTable = Edu_mstTableAdapter.GetData(high_sch)

        Dim high_upval, high1_upval, high2_upval, univ_upval As Double

        Dim eme_chi_edu_tblTable As moneyDataSet.eme_chi_edu_tblDataTable
        Dim high_school_val, all_upval, high_val As Double


        ' With no master row for that key nothing is recalculated, saved or passed to cals; the
        ' typed total is already stored, but the derived values keep their old contents.
        If edu_mstTable.Rows.Count > 0 Then

            ' sch_status_mno holds the current stage: high school, university, or anything else,
            ' which this code treats as not yet in high school.
            If eme_chi_edu_tbl4_4Table(0).sch_status_mno = "高校" Then
                ' The child is already past the first high-school year, so the total is spread
                ' evenly over the years left and rounded up. With a 3-year school in grade 2 and
                ' 1,000,000 entered, 2 years remain at 500,000 each.
                If eme_chi_edu_tbl4_4Table(0).sch_status_grade <> 1 Then
                    high_school_fir_val = Math.Ceiling(high_total / _
                                                    ((edu_mstTable(0).school_age - eme_chi_edu_tbl4_4Table(0).sch_status_grade) + 1))
                    high_school_nex_val = high_school_fir_val
                Else
                    ' In first grade the total is split in proportion to the master costs. With
                    ' 600,000 first, 400,000 next and 3 years, cal_suma is 1,400,000 and a
                    ' 1,000,000 total gives ceil(428,571.4) = 428,572 and ceil(285,714.3) =
                    ' 285,715. Rounding up can make the years add to slightly more than the total,
                    ' 1,000,002 here.
                    cal_suma = edu_mstTable(0).first_year_money + _
                        (edu_mstTable(0).next_year_money * (edu_mstTable(0).school_age - 1))
                    high_school_fir_val = Math.Ceiling(high_total * _
                    edu_mstTable(0).first_year_money / cal_suma)
                    high_school_nex_val = Math.Ceiling(high_total * _
                    edu_mstTable(0).next_year_money / cal_suma)
                End If
            ElseIf eme_chi_edu_tbl4_4Table(0).sch_status_mno = "大学" Then
                ' At university no high-school years remain, so both yearly amounts are 0 and
                ' every value written below is 0 too.
                high_school_fir_val = 0
                high_school_nex_val = high_school_fir_val
            Else
                ' Before high school the whole course lies ahead, so the same proportional split
                ' as first grade is used.
                cal_suma = edu_mstTable(0).first_year_money + _
                        (edu_mstTable(0).next_year_money * (edu_mstTable(0).school_age - 1))
                high_school_fir_val = Math.Ceiling(high_total * _
                edu_mstTable(0).first_year_money / cal_suma)
                high_school_nex_val = Math.Ceiling(high_total * _
                edu_mstTable(0).next_year_money / cal_suma)
            End If

            ' count_val is the number of years of growth applied. The three grade blocks are
            ' separate If statements, and for a grade of 1, 2 or 3 exactly one matches; for any
            ' other grade none match and the values stay 0.
            Dim count_val As Double = 0
            ' In third grade only the current year is left: high_school_val is the later-year
            ' amount, and all_upval equals it because the factor raised to 0 is 1.
            If eme_chi_edu_tbl4_4Table(0).sch_status_grade = 3 Then
                high2_upval = 0
                high_upval = 0
                high1_upval = 0
                univ_upval = 0
                count_val = count_val
                high_school_val = high_school_nex_val
                all_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
            End If
            ' In second grade two years are left. With a later-year amount of 285,715 and 2
            ' percent, univ_upval stays 285,715 and all_upval becomes 285,715 × 1.02 = 291,429.3,
            ' left unrounded.
            If eme_chi_edu_tbl4_4Table(0).sch_status_grade = 2 Then
                high2_upval = 0
                high_upval = 0
                count_val = count_val
                high1_upval = high_school_nex_val
                univ_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
                count_val = count_val + 1
                high_school_val = high_school_nex_val
                all_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
            End If
            ' In first grade all three years are left, so the amounts grow by 0, 1 and 2 years: at
            ' 2 percent the factors are 1, 1.02 and 1.0404.
            If eme_chi_edu_tbl4_4Table(0).sch_status_grade = 1 Then
                count_val = count_val
                high2_upval = high_school_fir_val
                high_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_fir_val
                count_val = count_val + 1
                high1_upval = high_school_nex_val
                univ_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
                count_val = count_val + 1
                high_school_val = high_school_nex_val
                all_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
            End If

            ' For a child not yet in high school this block runs after the grade blocks and
            ' overwrites whatever they set. The starting exponent becomes the number of years
            ' until high school.
            If eme_chi_edu_tbl4_4Table(0).sch_status_mno <> "高校" And _
            eme_chi_edu_tbl4_4Table(0).sch_status_mno <> "大学" Then
                Dim year_ch As Double
                ' With a null birthday year_ch stays 0 and may drop to -1 below, giving an
                ' exponent of 16 or 17.
                If fam_stru_tblTable(0).Isfam_birthdayNull = False Then
                    Dim baby_val() As String
                    Dim baby_val_mem As String = fam_stru_tblTable(0).fam_birthday
                    baby_val = Split(baby_val_mem, "/")
                    ' The date parts are strings, and the subtraction relies on implicit numeric
                    ' conversion; a part that is not numeric throws here.
                    year_ch = bud_val_mem(0) - baby_val(0)
                    ' And binds tighter than Or, so this reads (April and day 1) or (month before
                    ' April). A birthday on or before April 1 of its year adds one to year_ch.
                    If baby_val(1) = 4 And baby_val(2) = 1 Or baby_val(1) < 4 Then
                        year_ch = year_ch + 1
                    End If
                End If
                ' The same on-or-before-April-1 test, applied to the base date, takes one off
                ' year_ch.
                If bud_val_mem(1) = 4 And bud_val_mem(2) = 1 Or bud_val_mem(1) < 4 Then
                    year_ch = year_ch - 1
                End If
                ' Example: the base year is 10 after the birth year, the birth month is May and
                ' the base month is June. Neither adjustment applies, so year_ch is 10 and the
                ' exponent starts at 6. At 2 percent the three high-school years then grow by
                ' 1.02^6, 1.02^7 and 1.02^8.
                Dim size_count As Integer = 16 - year_ch
                count_val = size_count
                high2_upval = high_school_fir_val
                high_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_fir_val
                count_val = count_val + 1
                high1_upval = high_school_nex_val
                univ_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
                count_val = count_val + 1
                high_school_val = high_school_nex_val
                all_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
            End If

            ' Writes the six computed values to the eme_chi_edu_tbl row keyed by family number,
            ' pattern number, emergency_pat_no and child_edu_no. The reload below must come after
            ' this write so that it includes the new values.
            Eme_chi_edu_tblTableAdapter.high_val_up(high2_upval, high1_upval, high_school_val, high_upval, _
                                               univ_upval, all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, _
                                               eme_chi_edu_tbl4_4Table(0).emergency_pat_no, eme_chi_edu_tbl4_4Table(0).child_edu_no)


            ' Re-reads this plan's rows with the literal arguments 4 and 4, so the totals include
            ' the values just written together with the other stages' stored values.
            eme_chi_edu_tblTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, _
                            sel_fami_pat_no.Text, 4, 4)

            Dim up_val_sum As Double

            If eme_chi_edu_tblTable.Rows.Count > 0 Then

                ' Each pass overwrites high_val and up_val_sum, so the totals shown and saved come
                ' from the last row returned; with no rows both stay 0.
                For i As Integer = 0 To eme_chi_edu_tblTable.Rows.Count - 1

                    ' high_val adds all five stage totals of the row, not just the high-school
                    ' one.
                    high_val = eme_chi_edu_tblTable(i).kind_school_val + eme_chi_edu_tblTable(i).ele_school_val + _
                                eme_chi_edu_tblTable(i).mid_school_val + eme_chi_edu_tblTable(i).high_school_val + _
                                eme_chi_edu_tblTable(i).univ_school_val

                    ' Every grown yearly amount across all stages is summed and rounded to a whole
                    ' number with halves going away from zero, so 1,234.5 becomes 1,235 instead of
                    ' the default banker's 1,234.
                    up_val_sum = Math.Round(eme_chi_edu_tblTable(i).kind1_upval + eme_chi_edu_tblTable(i).kind2_upval + _
                                eme_chi_edu_tblTable(i).kind3_upval + eme_chi_edu_tblTable(i).kind4_upval + _
                                eme_chi_edu_tblTable(i).kind5_upval + eme_chi_edu_tblTable(i).kind6_upval + _
                                eme_chi_edu_tblTable(i).ele1_upval + eme_chi_edu_tblTable(i).ele2_upval + _
                                eme_chi_edu_tblTable(i).ele3_upval + eme_chi_edu_tblTable(i).ele4_upval + _
                                eme_chi_edu_tblTable(i).ele5_upval + eme_chi_edu_tblTable(i).ele6_upval + _
                                eme_chi_edu_tblTable(i).mid1_upval + eme_chi_edu_tblTable(i).mid2_upval + _
                                eme_chi_edu_tblTable(i).mid3_upval + _
                                eme_chi_edu_tblTable(i).high1_upval + eme_chi_edu_tblTable(i).high2_upval + _
                                eme_chi_edu_tblTable(i).high3_upval + _
                                eme_chi_edu_tblTable(i).uni1_upval + eme_chi_edu_tblTable(i).uni2_upval + _
                                eme_chi_edu_tblTable(i).uni3_upval + eme_chi_edu_tblTable(i).uni4_upval + _
                                eme_chi_edu_tblTable(i).uni5_upval + eme_chi_edu_tblTable(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next

            End If

            ' The Double totals are converted to text implicitly for the labels.
            subinc_chi_edu_all_val_label4.Text = high_val

            subinc_chi_edu_all_upval_label4.Text = up_val_sum

            ' Both totals go back to the same row key that high_val_up used, first the plain sum
            ' and then the grown sum.
            Eme_chi_edu_tblTableAdapter.all_val_up(high_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, _
                                          eme_chi_edu_tbl4_4Table(0).emergency_pat_no, eme_chi_edu_tbl4_4Table(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(up_val_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, _
                                          eme_chi_edu_tbl4_4Table(0).emergency_pat_no, eme_chi_edu_tbl4_4Table(0).child_edu_no)

            ' cals receives this form's family and pattern controls before subinc_chi_edu_all_cal
            ' is called with the form. The call comes only after both totals for this record are
            ' saved.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)

        End If
    End Sub
    ''' <summary>
    ''' Same calculation as the tbl4_4 handler above, but it reads eme_chi_edu_tbl4_5, re-reads
    ''' totals with the literal arguments 5 and 4, and fills the label5 pair. A change to either
    ''' handler's arithmetic needs the same change in the other to keep the two boxes consistent.
    ''' </summary>
    Private Sub subinc_chi_edu_high_school_val5_Validated(sender As Object, e As EventArgs) Handles subinc_chi_edu_high_school_val5.Validated
        ' The save comes before the queries here for the same reason as in the first handler.
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_total As Double
        Double.TryParse(subinc_chi_edu_high_school_val5.Text, high_total)

        Dim eme_chi_edu_tbl4_5Table As moneyDataSet.eme_chi_edu_tbl4_5DataTable
        eme_chi_edu_tbl4_5Table = eme_chi_edu_tbl4_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim tbl1Table As moneyDataSet.fam_pat_tblDataTable
        tbl1Table = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim base_valmem As String = tbl1Table(0).base_date
        Dim bud_val_mem() As String
        bud_val_mem = Split(base_valmem, "/")

        Dim increase_budget_pay_tblTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim edu_up_per_guide As Decimal = increase_budget_pay_tblTable(0).education_up_per


        Dim fam_stru_tblTable As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tblTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl4_5Table(0).child_edu_fs_no)

        Dim high_school_fir_val, high_school_nex_val As Double
        Dim cal_suma As Double
        Dim high_sch As String = "高校" + eme_chi_edu_tbl4_5Table(0).high_school_mno
        Dim edu_mstTable As moneyDataSet.edu_mstDataTable
        edu_mstTable = Edu_mstTableAdapter.GetData(high_sch)

        Dim high_upval, high1_upval, high2_upval, univ_upval As Double

        Dim eme_chi_edu_tblTable As moneyDataSet.eme_chi_edu_tblDataTable
        Dim high_school_val, all_upval, high_val As Double


        If edu_mstTable.Rows.Count > 0 Then

            ' Stage and grade choose the split as in the first handler: an even split over the
            ' remaining years after first grade, a cost-proportional split in first grade or
            ' before high school, and zeros at university.
            If eme_chi_edu_tbl4_5Table(0).sch_status_mno = "高校" Then
                If eme_chi_edu_tbl4_5Table(0).sch_status_grade <> 1 Then
                    high_school_fir_val = Math.Ceiling(high_total / _
                                                    ((edu_mstTable(0).school_age - eme_chi_edu_tbl4_5Table(0).sch_status_grade) + 1))
                    high_school_nex_val = high_school_fir_val
                Else
                    cal_suma = edu_mstTable(0).first_year_money + _
                        (edu_mstTable(0).next_year_money * (edu_mstTable(0).school_age - 1))
                    high_school_fir_val = Math.Ceiling(high_total * _
                    edu_mstTable(0).first_year_money / cal_suma)
                    high_school_nex_val = Math.Ceiling(high_total * _
                    edu_mstTable(0).next_year_money / cal_suma)
                End If
            ElseIf eme_chi_edu_tbl4_5Table(0).sch_status_mno = "大学" Then
                high_school_fir_val = 0
                high_school_nex_val = high_school_fir_val
            Else
                cal_suma = edu_mstTable(0).first_year_money + _
                        (edu_mstTable(0).next_year_money * (edu_mstTable(0).school_age - 1))
                high_school_fir_val = Math.Ceiling(high_total * _
                edu_mstTable(0).first_year_money / cal_suma)
                high_school_nex_val = Math.Ceiling(high_total * _
                edu_mstTable(0).next_year_money / cal_suma)
            End If

            Dim count_val As Double = 0
            ' Growth exponents follow the first handler: 0 in third grade, 0 then 1 in second
            ' grade, and 0, 1 and 2 in first grade.
            If eme_chi_edu_tbl4_5Table(0).sch_status_grade = 3 Then
                high2_upval = 0
                high_upval = 0
                high1_upval = 0
                univ_upval = 0
                count_val = count_val
                high_school_val = high_school_nex_val
                all_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
            End If
            If eme_chi_edu_tbl4_5Table(0).sch_status_grade = 2 Then
                high2_upval = 0
                high_upval = 0
                count_val = count_val
                high1_upval = high_school_nex_val
                univ_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
                count_val = count_val + 1
                high_school_val = high_school_nex_val
                all_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
            End If
            If eme_chi_edu_tbl4_5Table(0).sch_status_grade = 1 Then
                count_val = count_val
                high2_upval = high_school_fir_val
                high_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_fir_val
                count_val = count_val + 1
                high1_upval = high_school_nex_val
                univ_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
                count_val = count_val + 1
                high_school_val = high_school_nex_val
                all_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
            End If

            ' Before high school this overrides the grade blocks, starting the exponent at 16
            ' minus the school-year count derived from the birthday and the base date.
            If eme_chi_edu_tbl4_5Table(0).sch_status_mno <> "高校" And _
            eme_chi_edu_tbl4_5Table(0).sch_status_mno <> "大学" Then
                Dim year_ch As Double
                If fam_stru_tblTable(0).Isfam_birthdayNull = False Then
                    Dim baby_val() As String
                    Dim baby_val_mem As String = fam_stru_tblTable(0).fam_birthday
                    baby_val = Split(baby_val_mem, "/")
                    year_ch = bud_val_mem(0) - baby_val(0)
                    If baby_val(1) = 4 And baby_val(2) = 1 Or baby_val(1) < 4 Then
                        year_ch = year_ch + 1
                    End If
                End If
                If bud_val_mem(1) = 4 And bud_val_mem(2) = 1 Or bud_val_mem(1) < 4 Then
                    year_ch = year_ch - 1
                End If
                Dim size_count As Integer = 16 - year_ch
                count_val = size_count
                high2_upval = high_school_fir_val
                high_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_fir_val
                count_val = count_val + 1
                high1_upval = high_school_nex_val
                univ_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
                count_val = count_val + 1
                high_school_val = high_school_nex_val
                all_upval = (1 + edu_up_per_guide / 100) ^ count_val * high_school_nex_val
            End If

            ' Saves to the row identified by this record's emergency_pat_no and child_edu_no, not
            ' the tbl4_4 record's.
            Eme_chi_edu_tblTableAdapter.high_val_up(high2_upval, high1_upval, high_school_val, high_upval, _
                                               univ_upval, all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, _
                                               eme_chi_edu_tbl4_5Table(0).emergency_pat_no, eme_chi_edu_tbl4_5Table(0).child_edu_no)


            ' The literal 5 in place of 4 is this query's only difference from the first handler.
            eme_chi_edu_tblTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, _
                            sel_fami_pat_no.Text, 5, 4)

            Dim up_val_sum As Double

            If eme_chi_edu_tblTable.Rows.Count > 0 Then

                For i As Integer = 0 To eme_chi_edu_tblTable.Rows.Count - 1

                    high_val = eme_chi_edu_tblTable(i).kind_school_val + eme_chi_edu_tblTable(i).ele_school_val + _
                                eme_chi_edu_tblTable(i).mid_school_val + eme_chi_edu_tblTable(i).high_school_val + _
                                eme_chi_edu_tblTable(i).univ_school_val

                    ' Rounded half away from zero, as in the first handler.
                    up_val_sum = Math.Round(eme_chi_edu_tblTable(i).kind1_upval + eme_chi_edu_tblTable(i).kind2_upval + _
                                eme_chi_edu_tblTable(i).kind3_upval + eme_chi_edu_tblTable(i).kind4_upval + _
                                eme_chi_edu_tblTable(i).kind5_upval + eme_chi_edu_tblTable(i).kind6_upval + _
                                eme_chi_edu_tblTable(i).ele1_upval + eme_chi_edu_tblTable(i).ele2_upval + _
                                eme_chi_edu_tblTable(i).ele3_upval + eme_chi_edu_tblTable(i).ele4_upval + _
                                eme_chi_edu_tblTable(i).ele5_upval + eme_chi_edu_tblTable(i).ele6_upval + _
                                eme_chi_edu_tblTable(i).mid1_upval + eme_chi_edu_tblTable(i).mid2_upval + _
                                eme_chi_edu_tblTable(i).mid3_upval + _
                                eme_chi_edu_tblTable(i).high1_upval + eme_chi_edu_tblTable(i).high2_upval + _
                                eme_chi_edu_tblTable(i).high3_upval + _
                                eme_chi_edu_tblTable(i).uni1_upval + eme_chi_edu_tblTable(i).uni2_upval + _
                                eme_chi_edu_tblTable(i).uni3_upval + eme_chi_edu_tblTable(i).uni4_upval + _
                                eme_chi_edu_tblTable(i).uni5_upval + eme_chi_edu_tblTable(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next

            End If

            ' These are the label5 counterparts of the labels filled by the first handler.
            subinc_chi_edu_all_val_label5.Text = high_val

            subinc_chi_edu_all_upval_label5.Text = up_val_sum

            Eme_chi_edu_tblTableAdapter.all_val_up(high_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, _
                                          eme_chi_edu_tbl4_5Table(0).emergency_pat_no, eme_chi_edu_tbl4_5Table(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(up_val_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, _
                                          eme_chi_edu_tbl4_5Table(0).emergency_pat_no, eme_chi_edu_tbl4_5Table(0).child_edu_no)

            ' Runs last, after both totals for the tbl4_5 record are written.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)

        End If

    End Sub
End Class
