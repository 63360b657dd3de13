' Recomputes the yearly middle-school costs for the third and fourth child entries of a plan when
' their middle-school cost boxes are validated. Each handler first saves the bound edit. It then
' reads the plan's base date, the education increase rate, the child's family-structure row and an
' education master row keyed by school text. From these it splits the typed total into a
' first-year and a later-year amount and grows each year's amount by compound increase. The six
' results are written back, and the child's full rows are reread, summed, shown and stored.
' Finally the shared cals object gets the selector boxes and runs its all-children recalculation.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.Office.Interop
Imports MONEY_BALANCE_PLANNING.Form5
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses on the two Validated handlers can attach to
    ''' these boxes.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_mid_school_val4 As System.Windows.Forms.TextBox
    Friend WithEvents subinc_chi_edu_mid_school_val3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' This Validated handler is for the third child's middle-school cost. It saves the edit,
    ''' splits the cost over the middle-school years and applies yearly education inflation counted
    ''' from the plan's base date. It then stores both series, refreshes the child's totals and
    ''' starts the overall recalculation. Every table read here must return a row, and both
    ''' selection boxes must hold numbers, or indexing or CInt throws.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_val3.Validated
        ' Ending the edit and running UpdateAll before any GetData call makes the reads below see
        ' the value just typed rather than the stored one.
        Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' The TryParse result is ignored, so text that does not parse leaves mid_total at 0, and
        ' every yearly amount below then comes out 0.
        Double.TryParse(subinc_chi_edu_mid_school_val3.Text, mid_total)
        Dim eme_chi_edu_tbl4_3_tbl As MoneyDataSet.eme_chi_edu_tbl4_3DataTable = Eme_chi_edu_tbl4_3TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        Dim fam_pat_tbl As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' The base date is split on "/" into parts. The first part is used as a whole-number count
        ' in the age step, and the second and third parts are compared with 4 and 1. Late binding
        ' converts these strings to numbers.
        Dim bezsplit As String() = Split(fam_pat_tbl(0).base_date, "/")

        Dim budjet_pay_tbl As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim edu_up_per As Decimal = budjet_pay_tbl(0).education_up_per

        Dim fam_stru_tbl As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl4_3_tbl(0).child_edu_fs_no)

        Dim bez1 As Double
        Dim bez2 As Double
        Dim agee1 As Double
        ' The lookup key is the fixed text "中学校" joined with the row's mid_school_mno. When the
        ' master has no row for it, the whole calculation is skipped, but the edit saved above
        ' stays saved.
        Dim mocl As String = "中学校" + eme_chi_edu_tbl4_3_tbl(0).mid_school_mno
        Dim edu_mst_tbl As MoneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(mocl)
        Dim val0634 As Double
        Dim val0635 As Double
        Dim val0636 As Double
        Dim val0679 As Double
        Dim val067a As Double
        Dim val067b As Double
        Dim val070a As Double
        If edu_mst_tbl.Rows.Count > 0 Then
            If eme_chi_edu_tbl4_3_tbl(0).sch_status_mno = "中学校" Then
                If eme_chi_edu_tbl4_3_tbl(0).sch_status_grade <> 1 Then
                    ' For a child already past the first grade, the total is spread evenly over
                    ' the remaining years. With school_age 3 and grade 2, the divisor is 3 - 2 + 1
                    ' = 2, so 1,000,000 gives 500,000 per year. Rounding up means the parts can
                    ' add up to slightly more than the total.
                    bez1 = Math.Ceiling(mid_total / (edu_mst_tbl(0).school_age - eme_chi_edu_tbl4_3_tbl(0).sch_status_grade + 1))
                    bez2 = bez1


                Else
                    ' The master's first-year and later-year amounts act as weights. For example,
                    ' first 400,000, next 300,000 and school_age 3 give agee1 = 1,000,000. A total
                    ' of 1,500,000 then yields bez1 = 600,000 and bez2 = 450,000. If agee1 were 0
                    ' the division would give a non-finite value.
                    agee1 = edu_mst_tbl(0).first_year_money + edu_mst_tbl(0).next_year_money * (edu_mst_tbl(0).school_age - 1)
                    bez1 = Math.Ceiling(mid_total * edu_mst_tbl(0).first_year_money / agee1)
                    bez2 = Math.Ceiling(mid_total * edu_mst_tbl(0).next_year_money / agee1)


                End If
            ElseIf eme_chi_edu_tbl4_3_tbl(0).sch_status_mno = "大学" Or eme_chi_edu_tbl4_3_tbl(0).sch_status_mno = "高校" Then
                ' When the status text is "大学" or "高校", no middle-school cost is left to spread,
                ' so every yearly value built from bez1 and bez2 becomes 0.
                bez1 = 0
                bez2 = bez1

            Else
                ' Every other status, including empty and "幼稚園" or "小学校", uses the same weighted
                ' split as a first-grader, because the child has all the middle-school years
                ' ahead.
                agee1 = edu_mst_tbl(0).first_year_money + (edu_mst_tbl(0).next_year_money * (edu_mst_tbl(0).school_age - 1))
                bez1 = Math.Ceiling(mid_total * edu_mst_tbl(0).first_year_money / agee1)
                bez2 = Math.Ceiling(mid_total * edu_mst_tbl(0).next_year_money / agee1)


            End If

            ' sahiti is the exponent of the yearly increase factor (1 + edu_up_per/100). It starts
            ' at 0 for the current year and goes up by one for each later year.
            Dim sahiti As Double = 0
            ' A third-year child keeps only the last year, with no increase applied. Grade 2 fills
            ' the last two years and grade 1 fills all three. These checks run for any status
            ' text, and any grade outside 1 to 3 leaves all six values at 0 unless the later
            ' status branch sets them.
            If eme_chi_edu_tbl4_3_tbl(0).sch_status_grade = 3 Then
                val0634 = 0
                val0679 = 0
                val0635 = 0
                val067a = 0
                sahiti = sahiti
                val0636 = bez2
                val067b = Math.Pow(1 + edu_up_per / 100, sahiti) * bez2

            End If
            If eme_chi_edu_tbl4_3_tbl(0).sch_status_grade = 2 Then
                val0634 = 0
                val0679 = 0
                sahiti = sahiti
                val0635 = bez2
                ' With edu_up_per 2 and bez2 450,000, this year's value is 450,000 and the next
                ' one is 1.02 × 450,000 = 459,000. The Decimal rate is widened to Double for
                ' Math.Pow.
                val067a = Math.Pow(1 + edu_up_per / 100, sahiti) * bez2
                sahiti = sahiti + 1
                val0636 = bez2
                val067b = Math.Pow(1 + edu_up_per / 100, sahiti) * bez2

            End If
            If eme_chi_edu_tbl4_3_tbl(0).sch_status_grade = 1 Then
                sahiti = sahiti
                val0634 = bez1
                val0679 = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez1
                sahiti = sahiti + 1
                val0635 = bez2
                val067a = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez2

                sahiti = sahiti + 1
                val0636 = bez2
                ' For a first-grader the third year uses exponent 2. Continuing the example, that
                ' is 1.0404 × 450,000 = 468,180.
                val067b = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez2

            End If
            ' For a child not yet in middle school, this branch replaces whatever the grade checks
            ' above produced. The exponent then starts at the number of years until middle school
            ' begins, rather than at 0.
            If eme_chi_edu_tbl4_3_tbl(0).sch_status_mno = "" Or eme_chi_edu_tbl4_3_tbl(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl4_3_tbl(0).sch_status_mno = "小学校" Then
                If Not fam_stru_tbl(0).Isfam_birthdayNull Then
                    Dim bezsplit0 As String
                    Dim bezsplit00() As String
                    bezsplit0 = fam_stru_tbl(0).fam_birthday
                    bezsplit00 = Split(bezsplit0, "/")
                    ' The difference of the first date parts gives a rough age. VB operator
                    ' precedence groups the test below as (second part = 4 And third part = 1) Or
                    ' (second part < 4). A birthday before the fourth month, or exactly on its
                    ' first day, adds one. The same condition on the base date then takes one
                    ' away.
                    val070a = bezsplit(0) - bezsplit00(0)

                    If bezsplit00(1) = 4 And bezsplit00(2) = 1 Or bezsplit00(1) < 4 Then
                        val070a = val070a + 1
                    End If

                End If
                If bezsplit(1) = 4 And bezsplit(2) = 1 Or bezsplit(1) < 4 Then
                    val070a = val070a - 1
                End If
                ' The first middle-school year starts 13 minus that adjusted age from now. For
                ' example, a difference of 8 with neither adjustment gives exponents 5, 6 and 7
                ' for the three years. With no birthday stored, val070a is only 0 or -1, so the
                ' exponent is 13 or 14.
                Dim sahitl As Integer = 13 - val070a
                sahiti = sahitl
                val0634 = bez1
                val0679 = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez1
                sahiti = sahiti + 1
                val0635 = bez2
                val067a = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez2

                sahiti = sahiti + 1
                val0636 = bez2
                val067b = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez2

            End If
            ' The six values are written to the general child-education table. The row is located
            ' by plan, pattern, emergency_pat_no and child_edu_no taken from the per-child row
            ' read above.
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(val0634, val0635, val0636, val0679, val067a, val067b, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl4_3_tbl(0).emergency_pat_no, eme_chi_edu_tbl4_3_tbl(0).child_edu_no)

            ' The rows are reread after mid_val_up so that the sums include the values just
            ' stored. The third argument matches this handler's child number (3 here, 4 in the
            ' fourth handler).
            Dim eme_chi_edu_tbl4_1_3 As MoneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 3, 4)
            Dim val0710 As Double
            Dim val070c As Double
            If eme_chi_edu_tbl4_1_3.Rows.Count > 0 Then
                Dim kako As Integer
                For kako = 0 To eme_chi_edu_tbl4_1_3.Rows.Count - 1
                    ' val0710 adds the plain stage totals, and val070c adds the twenty-four
                    ' inflated yearly values rounded to a whole number with midpoints away from
                    ' zero. Each pass overwrites both, so they hold the last row's sums. With no
                    ' rows they stay 0, and 0 is what gets shown and stored.
                    val0710 = eme_chi_edu_tbl4_1_3(kako).kind_school_val + eme_chi_edu_tbl4_1_3(kako).ele_school_val + eme_chi_edu_tbl4_1_3(kako).mid_school_val + eme_chi_edu_tbl4_1_3(kako).high_school_val + eme_chi_edu_tbl4_1_3(kako).univ_school_val
                    val070c = Math.Round(eme_chi_edu_tbl4_1_3(kako).kind1_upval + eme_chi_edu_tbl4_1_3(kako).kind2_upval + eme_chi_edu_tbl4_1_3(kako).kind3_upval + eme_chi_edu_tbl4_1_3(kako).kind4_upval + eme_chi_edu_tbl4_1_3(kako).kind5_upval + eme_chi_edu_tbl4_1_3(kako).kind6_upval + eme_chi_edu_tbl4_1_3(kako).ele1_upval + eme_chi_edu_tbl4_1_3(kako).ele2_upval + eme_chi_edu_tbl4_1_3(kako).ele3_upval + eme_chi_edu_tbl4_1_3(kako).ele4_upval + eme_chi_edu_tbl4_1_3(kako).ele5_upval + eme_chi_edu_tbl4_1_3(kako).ele6_upval + eme_chi_edu_tbl4_1_3(kako).mid1_upval + eme_chi_edu_tbl4_1_3(kako).mid2_upval + eme_chi_edu_tbl4_1_3(kako).mid3_upval + eme_chi_edu_tbl4_1_3(kako).high1_upval + eme_chi_edu_tbl4_1_3(kako).high2_upval + eme_chi_edu_tbl4_1_3(kako).high3_upval + eme_chi_edu_tbl4_1_3(kako).uni1_upval + eme_chi_edu_tbl4_1_3(kako).uni2_upval + eme_chi_edu_tbl4_1_3(kako).uni3_upval + eme_chi_edu_tbl4_1_3(kako).uni4_upval + eme_chi_edu_tbl4_1_3(kako).uni5_upval + eme_chi_edu_tbl4_1_3(kako).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next kako
            End If
            ' The Double results are turned into text by implicit conversion for the labels, and
            ' the same numbers are then written back to the row.
            Me.subinc_chi_edu_all_val_label3.Text = val0710
            Me.subinc_chi_edu_all_upval_label3.Text = val070c
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(val0710, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl4_3_tbl(0).emergency_pat_no, eme_chi_edu_tbl4_3_tbl(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(val070c, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl4_3_tbl(0).emergency_pat_no, eme_chi_edu_tbl4_3_tbl(0).child_edu_no)

            ' cals receives the selector text boxes themselves, not their text, and this must
            ' happen before subinc_chi_edu_all_cal, which is passed the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no


            cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub

    ''' <summary>
    ''' Handles the fourth child's middle-school cost box in the same way and the same order as the
    ''' third child's handler. It differs only in the per-child binding source and table adapter it
    ''' saves and reads, the child number 4 in the reread, and the labels ending in 4. Any change to
    ''' the split, exponent or totals logic needs to be made in both handlers to keep them
    ''' consistent.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_val4.Validated

        Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        Double.TryParse(subinc_chi_edu_mid_school_val4.Text, mid_total)
        Dim eme_chi_edu_tbl4_4_tbl As MoneyDataSet.eme_chi_edu_tbl4_4DataTable = Eme_chi_edu_tbl4_4TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        Dim fam_pat_tbl As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim bezsplit As String() = Split(fam_pat_tbl(0).base_date, "/")

        Dim budjet_pay_tbl As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim edu_up_per As Decimal = budjet_pay_tbl(0).education_up_per

        ' The family-structure row is chosen through child_edu_fs_no and supplies the birthday for
        ' the not-yet-in-middle-school branch. An empty result makes the index throw.
        Dim fam_stru_tbl As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl4_4_tbl(0).child_edu_fs_no)

        Dim bez1 As Double
        Dim bez2 As Double
        Dim agee1 As Double
        Dim mocl As String = "中学校" + eme_chi_edu_tbl4_4_tbl(0).mid_school_mno
        Dim edu_mst_tbl As MoneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(mocl)
        Dim val0634 As Double
        Dim val0635 As Double
        Dim val0636 As Double
        Dim val0679 As Double
        Dim val067a As Double
        Dim val067b As Double
        Dim val070a As Double
        If edu_mst_tbl.Rows.Count > 0 Then
            If eme_chi_edu_tbl4_4_tbl(0).sch_status_mno = "中学校" Then
                If eme_chi_edu_tbl4_4_tbl(0).sch_status_grade <> 1 Then
                    bez1 = Math.Ceiling(mid_total / (edu_mst_tbl(0).school_age - eme_chi_edu_tbl4_4_tbl(0).sch_status_grade + 1))
                    bez2 = bez1


                Else
                    agee1 = edu_mst_tbl(0).first_year_money + edu_mst_tbl(0).next_year_money * (edu_mst_tbl(0).school_age - 1)
                    bez1 = Math.Ceiling(mid_total * edu_mst_tbl(0).first_year_money / agee1)
                    bez2 = Math.Ceiling(mid_total * edu_mst_tbl(0).next_year_money / agee1)


                End If
            ElseIf eme_chi_edu_tbl4_4_tbl(0).sch_status_mno = "大学" Or eme_chi_edu_tbl4_4_tbl(0).sch_status_mno = "高校" Then
                bez1 = 0
                bez2 = bez1

            Else
                agee1 = edu_mst_tbl(0).first_year_money + (edu_mst_tbl(0).next_year_money * (edu_mst_tbl(0).school_age - 1))
                bez1 = Math.Ceiling(mid_total * edu_mst_tbl(0).first_year_money / agee1)
                bez2 = Math.Ceiling(mid_total * edu_mst_tbl(0).next_year_money / agee1)


            End If

            Dim sahiti As Double = 0
            If eme_chi_edu_tbl4_4_tbl(0).sch_status_grade = 3 Then
                val0634 = 0
                val0679 = 0
                val0635 = 0
                val067a = 0
                sahiti = sahiti
                val0636 = bez2
                val067b = Math.Pow(1 + edu_up_per / 100, sahiti) * bez2

            End If
            If eme_chi_edu_tbl4_4_tbl(0).sch_status_grade = 2 Then
                val0634 = 0
                val0679 = 0
                sahiti = sahiti
                val0635 = bez2
                val067a = Math.Pow(1 + edu_up_per / 100, sahiti) * bez2
                sahiti = sahiti + 1
                val0636 = bez2
                val067b = Math.Pow(1 + edu_up_per / 100, sahiti) * bez2

            End If
            If eme_chi_edu_tbl4_4_tbl(0).sch_status_grade = 1 Then
                sahiti = sahiti
                val0634 = bez1
                val0679 = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez1
                sahiti = sahiti + 1
                val0635 = bez2
                val067a = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez2

                sahiti = sahiti + 1
                val0636 = bez2
                val067b = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez2

            End If
            If eme_chi_edu_tbl4_4_tbl(0).sch_status_mno = "" Or eme_chi_edu_tbl4_4_tbl(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl4_4_tbl(0).sch_status_mno = "小学校" Then
                If Not fam_stru_tbl(0).Isfam_birthdayNull Then
                    Dim bezsplit0 As String
                    Dim bezsplit00() As String
                    bezsplit0 = fam_stru_tbl(0).fam_birthday
                    bezsplit00 = Split(bezsplit0, "/")
                    val070a = bezsplit(0) - bezsplit00(0)
                    If bezsplit00(1) = 4 And bezsplit00(2) = 1 Or bezsplit00(1) < 4 Then
                        val070a = val070a + 1
                    End If

                End If
                ' The base-date adjustment runs whether or not a birthday exists, so a missing
                ' birthday still yields an exponent based only on the base date.
                If bezsplit(1) = 4 And bezsplit(2) = 1 Or bezsplit(1) < 4 Then
                    val070a = val070a - 1
                End If
                Dim sahitl As Integer = 13 - val070a
                sahiti = sahitl
                val0634 = bez1
                val0679 = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez1
                sahiti = sahiti + 1
                val0635 = bez2
                val067a = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez2

                sahiti = sahiti + 1
                val0636 = bez2
                val067b = Math.Pow(1 + (edu_up_per / 100), sahiti) * bez2

            End If
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(val0634, val0635, val0636, val0679, val067a, val067b, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl4_4_tbl(0).emergency_pat_no, eme_chi_edu_tbl4_4_tbl(0).child_edu_no)

            ' Rows are reread for child 4 after mid_val_up so that the new middle-school values
            ' are included in the totals.
            Dim eme_chi_edu_tbl4_1_4 As MoneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 4, 4)
            Dim val0710 As Double
            Dim val070c As Double
            If eme_chi_edu_tbl4_1_4.Rows.Count > 0 Then
                Dim kako As Integer
                For kako = 0 To eme_chi_edu_tbl4_1_4.Rows.Count - 1
                    val0710 = eme_chi_edu_tbl4_1_4(kako).kind_school_val + eme_chi_edu_tbl4_1_4(kako).ele_school_val + eme_chi_edu_tbl4_1_4(kako).mid_school_val + eme_chi_edu_tbl4_1_4(kako).high_school_val + eme_chi_edu_tbl4_1_4(kako).univ_school_val
                    val070c = Math.Round(eme_chi_edu_tbl4_1_4(kako).kind1_upval + eme_chi_edu_tbl4_1_4(kako).kind2_upval + eme_chi_edu_tbl4_1_4(kako).kind3_upval + eme_chi_edu_tbl4_1_4(kako).kind4_upval + eme_chi_edu_tbl4_1_4(kako).kind5_upval + eme_chi_edu_tbl4_1_4(kako).kind6_upval + eme_chi_edu_tbl4_1_4(kako).ele1_upval + eme_chi_edu_tbl4_1_4(kako).ele2_upval + eme_chi_edu_tbl4_1_4(kako).ele3_upval + eme_chi_edu_tbl4_1_4(kako).ele4_upval + eme_chi_edu_tbl4_1_4(kako).ele5_upval + eme_chi_edu_tbl4_1_4(kako).ele6_upval + eme_chi_edu_tbl4_1_4(kako).mid1_upval + eme_chi_edu_tbl4_1_4(kako).mid2_upval + eme_chi_edu_tbl4_1_4(kako).mid3_upval + eme_chi_edu_tbl4_1_4(kako).high1_upval + eme_chi_edu_tbl4_1_4(kako).high2_upval + eme_chi_edu_tbl4_1_4(kako).high3_upval + eme_chi_edu_tbl4_1_4(kako).uni1_upval + eme_chi_edu_tbl4_1_4(kako).uni2_upval + eme_chi_edu_tbl4_1_4(kako).uni3_upval + eme_chi_edu_tbl4_1_4(kako).uni4_upval + eme_chi_edu_tbl4_1_4(kako).uni5_upval + eme_chi_edu_tbl4_1_4(kako).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next kako
            End If
            ' These labels are updated for the fourth child only, and the stored totals use this
            ' child's emergency_pat_no and child_edu_no.
            Me.subinc_chi_edu_all_val_label4.Text = val0710
            Me.subinc_chi_edu_all_upval_label4.Text = val070c
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(val0710, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl4_4_tbl(0).emergency_pat_no, eme_chi_edu_tbl4_4_tbl(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(val070c, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl4_4_tbl(0).emergency_pat_no, eme_chi_edu_tbl4_4_tbl(0).child_edu_no)

            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no


            ' The overall recalculation runs last, after both total columns have been stored for
            ' this child.
            cals.subinc_chi_edu_all_cal(Me)
        End If


    End Sub

End Class
