' Recalculates a child's elementary-school cost plan after the amount box is validated. The
' handler saves pending edits, then reads the child record, the base date, the yearly education
' increase rate, the family member and the matching school master row. It splits the entered total
' into a first-year and a later-year amount and places them in six grade slots, starting at the
' current grade or at the projected first grade for a child not yet in school. Each slot also gets
' an inflated value compounded by years ahead. The slots and recomputed totals are written back,
' and the overall education calculation is rerun.
Imports MONEY_BALANCE_PLANNING.moneyDataSet
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters
Imports System.Data.SqlClient


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents chi_edu_ele_school_val3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs when the box passes validation, so the saved text is the value the user just committed.
    ''' </summary>
    Private Sub chi_edu_ele_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_val3.Validated

        ' EndEdit must come before UpdateAll so the typed amount reaches the database before the
        ' rows are read back below.
        Child_edu_tbl3BindingSource.EndEdit()
        '.. update data source()
        Me.TableAdapterManager.UpdateAll(MoneyDataSet)

        ' Each lookup is keyed by the selected family and pattern, and (0) means each of these
        ' tables must return at least one row or indexing throws.
        Dim child_edu_tbl3DT As child_edu_tbl3DataTable = Child_edu_tbl3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tblDT As fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' base_date is split on "/" into year, month and day, and the parts are compared with
        ' numbers later through implicit conversion.
        Dim base_dateString() = Split(fam_pat_tblDT(0).base_date, "/")
        Dim increase_budget_pay_tblDT As increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' A percentage, so 2 means each year ahead is multiplied by 1.02.
        Dim educationup As Decimal = increase_budget_pay_tblDT(0).education_up_per

        Dim fam_stru_tblDT As fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl3DT(0).child_edu_fs_no)


        '. ele school
        Dim ele1_school_val As Double
        Dim ele2_school_val As Double
        Dim all_school_val As Double
        ' The master row is named by appending ele_school_mno to "小学校".
        Dim ele_na As String = "小学校" & child_edu_tbl3DT(0).ele_school_mno

        Dim eduDT As edu_mstDataTable = Edu_mstTableAdapter.GetData(ele_na)

        Dim ele_total As Double
        ' Text that does not parse leaves ele_total at 0, which spreads as zero amounts.
        Double.TryParse(chi_edu_ele_school_val3.Text, ele_total)
        ' Without a master row nothing below runs, although the edit has already been saved.
        If eduDT.Rows.Count > 0 Then
            If child_edu_tbl3DT(0).sch_status_mno = "小学校" Then
                If child_edu_tbl3DT(0).sch_status_grade <> 1 Then
                    ' Past first grade, the entered amount is spread evenly over the current and
                    ' remaining years, rounded up. For example, 300000 with school_age 6 at grade
                    ' 4 divides by 3, giving 100000 a year.
                    ele1_school_val = Math.Ceiling(ele_total / (eduDT(0).school_age - child_edu_tbl3DT(0).sch_status_grade + 1))
                    ' Later years get the same even share as the current year.
                    ele2_school_val = ele1_school_val
                Else
                    ' Grade 1 splits the total in proportion to the master costs. For example,
                    ' first_year_money 150000, next_year_money 100000 and school_age 6 give
                    ' 650000, so a total of 650000 becomes 150000 for the first year and 100000
                    ' for each later year.
                    all_school_val = eduDT(0).first_year_money + eduDT(0).next_year_money * (eduDT(0).school_age - 1)
                    ele1_school_val = Math.Ceiling(ele_total * eduDT(0).first_year_money / all_school_val)
                    ele2_school_val = Math.Ceiling(ele_total * eduDT(0).next_year_money / all_school_val)
                End If
            ElseIf child_edu_tbl3DT(0).sch_status_mno = "大学" Or child_edu_tbl3DT(0).sch_status_mno = "高校" Or child_edu_tbl3DT(0).sch_status_mno = "中学校" Then
                ' Children past elementary school get zero, so any grade branch below only writes
                ' zeros.
                ele1_school_val = 0
                ele2_school_val = ele1_school_val

            Else
                ' A child not yet in school uses the same proportional split as first grade.
                all_school_val = eduDT(0).first_year_money + eduDT(0).next_year_money * (eduDT(0).school_age - 1)
                ele1_school_val = Math.Ceiling(ele_total * eduDT(0).first_year_money / all_school_val)
                ele2_school_val = Math.Ceiling(ele_total * eduDT(0).next_year_money / all_school_val)
            End If
            ' p is the number of years ahead of the current grade, used as the compounding
            ' exponent.
            Dim p As Double = 0
            Dim ele1 As Double
            Dim ele2 As Double
            Dim ele3 As Double
            Dim ele4 As Double
            Dim ele5 As Double
            Dim ele6 As Double

            Dim ele1_upval As Double
            Dim ele2_upval As Double
            Dim ele3_upval As Double
            Dim ele4_upval As Double
            Dim ele5_upval As Double
            Dim ele6_upval As Double
            ' Only one grade branch matches. Slots before the current grade are zero, and a grade
            ' outside 1 to 6 leaves every slot at its default 0.
            If child_edu_tbl3DT(0).sch_status_grade = 6 Then
                ele1 = 0
                ele1_upval = 0
                ele2 = 0
                ele2_upval = 0
                ele3 = 0
                ele3_upval = 0
                ele4 = 0
                ele4_upval = 0
                ele5 = 0
                ele5_upval = 0
                p = p
                ele6 = ele2_school_val
                ' With p at 0 the current year is not inflated.
                ele6_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade

            End If
            If child_edu_tbl3DT(0).sch_status_grade = 5 Then
                ele1 = 0
                ele1_upval = 0
                ele2 = 0
                ele2_upval = 0
                ele3 = 0
                ele3_upval = 0
                ele4 = 0
                ele4_upval = 0
                p = p
                ele5 = ele2_school_val
                ' With rate 2, grade 5 gives ele5_upval equal to the amount and ele6_upval 1.02
                ' times it.
                ele5_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele6 = ele2_school_val
                ele6_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
            End If


            If child_edu_tbl3DT(0).sch_status_grade = 4 Then
                ele1 = 0
                ele1_upval = 0
                ele2 = 0
                ele2_upval = 0
                ele3 = 0
                ele3_upval = 0
                p = p
                ele4 = ele2_school_val
                ele4_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele5 = ele2_school_val
                ele5_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele6 = ele2_school_val
                ele6_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
            End If

            If child_edu_tbl3DT(0).sch_status_grade = 3 Then
                ele1 = 0
                ele1_upval = 0
                ele2 = 0
                ele2_upval = 0
                p = p
                ele3 = ele2_school_val
                ele3_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele4 = ele2_school_val
                ele4_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele5 = ele2_school_val
                ele5_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele6 = ele2_school_val
                ele6_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
            End If
            If child_edu_tbl3DT(0).sch_status_grade = 2 Then
                ele1 = 0
                ele1_upval = 0
                p = p
                ele2 = ele2_school_val
                ele2_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele3 = ele2_school_val
                ele3_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele4 = ele2_school_val
                ele4_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele5 = ele2_school_val
                ele5_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele6 = ele2_school_val
                ele6_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
            End If

            ' Only grade 1 uses the separate first-year amount, because the other grades have
            ' already passed that year.
            If child_edu_tbl3DT(0).sch_status_grade = 1 Then
                p = p
                ele1 = ele1_school_val
                ele1_upval = (1 + educationup / 100) ^ p * ele1_school_val 'res + 1 grade
                p = p + 1
                ele2 = ele2_school_val
                ele2_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele3 = ele2_school_val
                ele3_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele4 = ele2_school_val
                ele4_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele5 = ele2_school_val
                ele5_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele6 = ele2_school_val
                ele6_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
            End If
            ' This runs after the grade branches, so for an empty or pre-school status its values
            ' replace any set above.
            If child_edu_tbl3DT(0).sch_status_mno <> "小学校" And child_edu_tbl3DT(0).sch_status_mno <> "中学校" And child_edu_tbl3DT(0).sch_status_mno <> "高校" And child_edu_tbl3DT(0).sch_status_mno <> "大学" Then
                ' psy is the child's age counted in school years at the base date. If the birthday
                ' is null it starts at 0.
                Dim psy, pke As Double

                If Not fam_stru_tblDT(0).Isfam_birthdayNull Then
                    Dim fam_birthdayString As String = fam_stru_tblDT(0).fam_birthday
                    Dim fam_birthdayStringArray() = Split(fam_birthdayString, "/")
                    ' Year parts are subtracted after implicit conversion from the split strings.
                    psy = base_dateString(0) - fam_birthdayStringArray(0)

                    ' A birthday in January to March, or on April 1, counts one year older.
                    If (fam_birthdayStringArray(1) = 4 And fam_birthdayStringArray(2) = 1) Or (fam_birthdayStringArray(1) < 4) Then
                        psy = psy + 1
                    End If
                End If

                ' A base date on or before April 1 counts one year less, balancing the birthday
                ' rule.
                If (base_dateString(1) = 4 And base_dateString(2) = 1) Or (base_dateString(1) < 4) Then
                    psy = psy - 1
                End If

                ' pke is the number of years until first grade. A year difference of 4 with
                ' neither adjustment gives psy 4, so p starts at 3 and ele1_upval is 1.02^3 times
                ' the first-year amount at a 2% rate.
                pke = 7 - psy
                p = pke
                ele1 = ele1_school_val
                ele1_upval = (1 + educationup / 100) ^ p * ele1_school_val 'res + 1 grade
                p = p + 1
                ele2 = ele2_school_val
                ele2_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele3 = ele2_school_val
                ele3_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele4 = ele2_school_val
                ele4_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele5 = ele2_school_val
                ele5_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
                p = p + 1
                ele6 = ele2_school_val
                ele6_upval = (1 + educationup / 100) ^ p * ele2_school_val 'res + 1 grade
            End If

            ' Writes the six plain amounts and six inflated amounts into the child's row in
            ' child_edu_tbl.
            Child_edu_tblTableAdapter.ele_val_up(ele1, ele2, ele3, ele4, ele5, ele6, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl3DT(0).child_edu_no)
            ' Rereads the rows with the third argument 3 so the totals include the values just
            ' written.
            Dim child_edu_tblDT As child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3)
            Dim k As Double
            Dim ke As Double
            If child_edu_tblDT.Rows.Count > 0 Then
                ' Each pass overwrites k and ke, so the displayed and stored totals come from the
                ' last row returned. With no rows both stay 0.
                For g As Integer = 0 To child_edu_tblDT.Rows.Count - 1
                    ' k adds the plain totals of every school stage.
                    k = child_edu_tblDT(g).kind_school_val + child_edu_tblDT(g).ele_school_val + child_edu_tblDT(g).mid_school_val + child_edu_tblDT(g).high_school_val + child_edu_tblDT(g).univ_school_val
                    ' ke adds every inflated yearly slot and rounds to a whole amount, with halves
                    ' rounded away from zero.
                    ke = Math.Round(child_edu_tblDT(g).kind1_upval + child_edu_tblDT(g).kind2_upval + child_edu_tblDT(g).kind3_upval + child_edu_tblDT(g).kind4_upval + child_edu_tblDT(g).kind5_upval + child_edu_tblDT(g).kind6_upval + child_edu_tblDT(g).ele1_upval + child_edu_tblDT(g).ele2_upval + child_edu_tblDT(g).ele3_upval + child_edu_tblDT(g).ele4_upval + child_edu_tblDT(g).ele5_upval + child_edu_tblDT(g).ele6_upval + child_edu_tblDT(g).mid1_upval + child_edu_tblDT(g).mid2_upval + child_edu_tblDT(g).mid3_upval + child_edu_tblDT(g).high1_upval + child_edu_tblDT(g).high2_upval + child_edu_tblDT(g).high3_upval + child_edu_tblDT(g).uni1_upval + child_edu_tblDT(g).uni2_upval + child_edu_tblDT(g).uni3_upval + child_edu_tblDT(g).uni4_upval + child_edu_tblDT(g).uni5_upval + child_edu_tblDT(g).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If
            chi_edu_all_val_label3.Text = k
            chi_edu_all_upval_label3.Text = ke
            ' Both totals are persisted so the later calculation can read them back.
            Child_edu_tblTableAdapter.all_val_up(k, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl3DT(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(ke, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl3DT(0).child_edu_no)
            ' The calculator is given the current selection controls before chi_edu_all_cal runs
            ' on this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If


    End Sub

End Class
