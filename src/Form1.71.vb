' Recalculates a child's university cost projection each time the
' subeme_chi_edu_college_school_val5 text box is validated. The handler first saves pending edits.
' It then reloads the child's education row, the pattern's base date, the education growth rate
' and the child's birthday. It splits the entered amount into a first-year share and a later-year
' share using amounts from edu_mst, and spreads these over up to six yearly slots. Each slot is
' also grown by compound interest from a year offset and written back with uni_val_up. Totals are
' then re-read, shown in two labels, stored, and handed on to cals for the wider recalculation.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the total university amount; leaving it with valid input fires the Validated handler
    ''' below, which derives and stores every yearly figure from this one number.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_college_school_val5 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the text box passes validation. The binding source is committed and the dataset
    ''' saved first, so the queries that follow read a database state that already includes this
    ''' edit.
    ''' </summary>
    Private Sub subeme_chi_edu_college_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_school_val5.Validated
        Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        ' Every lookup uses the family and pattern numbers parsed with CInt from the two selection
        ' text boxes, so both must hold integer text or CInt throws before anything is computed.
        ' Only the first row of each result is used, and an empty result makes the (0) index
        ' throw.
        Dim dtSelect3 As moneyDataSet.eme_chi_edu_tbl2_5DataTable = Eme_chi_edu_tbl2_5TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim fampattb As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' base_date is split on "/" and parts 0, 1 and 2 are read later as year, month and day, so
        ' the stored value must have three parts in that order.
        Dim bases_date() As String = Split(fampattb(0).base_date, "/")
        Dim incstb As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' education_up_per is a yearly percentage; each grown value below is the plain value times
        ' (1 + education_up_per / 100) raised to a year offset.
        Dim education_up_per As Decimal = incstb(0).education_up_per
        ' The fam_stru row chosen by child_edu_fs_no supplies the birthday used for the starting
        ' offset in the pre-university case.
        Dim fam_strutb As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dtSelect3(0).child_edu_fs_no)
        Dim uni1, uni2, sumold As Double
        Dim input_val As Double
        ' If the text is not a number, TryParse leaves input_val at 0, so every plain and grown
        ' value written below becomes 0.
        Double.TryParse(subeme_chi_edu_college_school_val5.Text, input_val)
        Dim gak_type As String
        ' The edu_mst key is "大学" followed by collenge_mno. study_mno is appended only for "私立"
        ' rows whose study_mno is not empty; the first and last branches build the same key.
        If dtSelect3(0).collenge_mno = "国立" Then
            gak_type = "大学" & dtSelect3(0).collenge_mno
        ElseIf dtSelect3(0).collenge_mno = "私立" And dtSelect3(0).study_mno <> "" Then
            gak_type = "大学" & dtSelect3(0).collenge_mno & dtSelect3(0).study_mno
        Else
            gak_type = "大学" & dtSelect3(0).collenge_mno
        End If
        Dim edu_msttb As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(gak_type)
        ' When edu_mst has no row for the key, nothing after this is computed or written, although
        ' the save at the top has already happened.
        If edu_msttb.Rows.Count > 0 Then
            ' "社会人" rows get zero for both the first-year and later-year amounts.
            If dtSelect3(0).collenge_mno = "社会人" Then
                uni1 = 0
                uni2 = uni1
            Else
                If dtSelect3(0).sch_status_mno = "大学" Then
                    ' Already at university past the first grade: the input is split evenly over
                    ' the remaining school_age - grade + 1 years and rounded up. For example,
                    ' 1,000,000 with school_age 4 at grade 3 gives 500,000 each. A grade above
                    ' school_age leaves both amounts at 0.
                    If dtSelect3(0).sch_status_grade <> 1 Then
                        If edu_msttb(0).school_age >= dtSelect3(0).sch_status_grade Then
                            uni1 = Math.Ceiling(input_val / (edu_msttb(0).school_age - dtSelect3(0).sch_status_grade + 1))
                            uni2 = uni1
                        End If
                    Else
                        ' The input is split in proportion to the master amounts. The first year
                        ' weighs first_year_money and each of the other school_age - 1 years
                        ' weighs next_year_money, with send_money added to both when area_mno is
                        ' "仕送り".
                        If dtSelect3(0).area_mno = "仕送り" Then
                            sumold = edu_msttb(0).first_year_money + edu_msttb(0).send_money + (edu_msttb(0).next_year_money + edu_msttb(0).send_money) * (edu_msttb(0).school_age - 1)
                            uni1 = Math.Ceiling(input_val * CDbl(edu_msttb(0).first_year_money + edu_msttb(0).send_money) / sumold)
                            uni2 = Math.Ceiling(input_val * CDbl(edu_msttb(0).next_year_money + edu_msttb(0).send_money) / sumold)
                        Else
                            ' Example: first_year_money 800, next_year_money 600 and school_age 4
                            ' give sumold 800 + 600 × 3 = 2600. An input of 2,600,000 then yields
                            ' uni1 800,000 and uni2 600,000. Math.Ceiling rounds each share up, so
                            ' the shares can add up to slightly more than the input.
                            sumold = edu_msttb(0).first_year_money + (edu_msttb(0).next_year_money * (edu_msttb(0).school_age - 1))
                            uni1 = Math.Ceiling(input_val * CDbl(edu_msttb(0).first_year_money) / sumold)
                            uni2 = Math.Ceiling(input_val * CDbl(edu_msttb(0).next_year_money) / sumold)
                        End If
                    End If
                Else
                    ' Same proportional split as the grade-1 case above, used when sch_status_mno
                    ' is not "大学".
                    If dtSelect3(0).area_mno = "仕送り" Then
                        sumold = edu_msttb(0).first_year_money + edu_msttb(0).send_money + (edu_msttb(0).next_year_money + edu_msttb(0).send_money) * (edu_msttb(0).school_age - 1)
                        uni1 = Math.Ceiling(input_val * CDbl(edu_msttb(0).first_year_money + edu_msttb(0).send_money) / sumold)
                        uni2 = Math.Ceiling(input_val * CDbl(edu_msttb(0).next_year_money + edu_msttb(0).send_money) / sumold)
                    Else
                        sumold = edu_msttb(0).first_year_money + (edu_msttb(0).next_year_money * (edu_msttb(0).school_age - 1))
                        uni1 = Math.Ceiling(input_val * CDbl(edu_msttb(0).first_year_money) / sumold)
                        uni2 = Math.Ceiling(input_val * CDbl(edu_msttb(0).next_year_money) / sumold)
                    End If
                End If
            End If
            ' year_five is the compounding exponent. It starts at the current year's offset and
            ' goes up by one for each following year slot.
            Dim year_five As Double = 0

            Dim upval1 As Double
            Dim upval2 As Double
            Dim upval3 As Double
            Dim upval4 As Double
            Dim upval5 As Double
            Dim upval6 As Double

            ' Slots by year: val5 is the first university year, followed by val4, val3, val2, val1
            ' and val6 for the second to sixth years. Each upval holds the same slot grown by the
            ' rate, and any slot not set stays 0.
            Dim val1 As Double
            Dim val2 As Double
            Dim val3 As Double
            Dim val4 As Double
            Dim val5 As Double
            Dim val6 As Double

            ' Each grade branch zeroes the years already passed, gives the current year offset 0
            ' and counts up from there. The third and fourth years are filled only when school_age
            ' is at least 3 and 4; the fifth and sixth are filled together, and only when it is at
            ' least 6.
            If dtSelect3(0).sch_status_grade = 6 Then
                val5 = 0
                upval5 = 0
                val4 = 0
                upval4 = 0
                If edu_msttb(0).school_age >= 3 Then
                    val3 = 0
                    upval3 = 0
                End If
                If edu_msttb(0).school_age >= 4 Then
                    val2 = 0
                    upval2 = 0
                End If
                If edu_msttb(0).school_age >= 6 Then
                    val1 = 0
                    upval1 = 0
                    ' At grade 6 only the sixth slot is filled, with exponent 0, so upval6 equals
                    ' uni2.
                    year_five = year_five
                    val6 = uni2
                    upval6 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If

            End If
            If dtSelect3(0).sch_status_grade = 5 Then
                val5 = 0
                upval5 = 0
                val4 = 0
                upval4 = 0
                If edu_msttb(0).school_age >= 3 Then
                    val3 = 0
                    upval3 = 0
                End If
                If edu_msttb(0).school_age >= 4 Then
                    val2 = 0
                    upval2 = 0
                End If
                If edu_msttb(0).school_age >= 6 Then
                    year_five = year_five
                    val1 = uni2
                    upval1 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                    year_five = year_five + 1
                    val6 = uni2
                    upval6 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If

            End If

            ' Example at grade 4 with school_age 6 and a rate of 2: val2 gets uni2 at offset 0,
            ' val1 gets uni2 × 1.02 and val6 gets uni2 × 1.02².
            If dtSelect3(0).sch_status_grade = 4 Then
                val5 = 0
                upval5 = 0
                val4 = 0
                upval4 = 0
                If edu_msttb(0).school_age >= 3 Then
                    val3 = 0
                    upval3 = 0
                End If
                If edu_msttb(0).school_age >= 4 Then
                    year_five = year_five
                    val2 = uni2
                    upval2 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If
                If edu_msttb(0).school_age >= 6 Then
                    year_five = year_five + 1
                    val1 = uni2
                    upval1 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                    year_five = year_five + 1
                    val6 = uni2
                    upval6 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If

            End If

            If dtSelect3(0).sch_status_grade = 3 Then
                val5 = 0
                upval5 = 0
                val4 = 0
                upval4 = 0
                If edu_msttb(0).school_age >= 3 Then
                    year_five = year_five
                    val3 = uni2
                    upval3 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If
                If edu_msttb(0).school_age >= 4 Then
                    year_five = year_five + 1
                    val2 = uni2
                    upval2 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If
                If edu_msttb(0).school_age >= 6 Then
                    year_five = year_five + 1
                    val1 = uni2
                    upval1 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                    year_five = year_five + 1
                    val6 = uni2
                    upval6 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If

            End If

            ' Grades 2 and above use uni2 for every remaining year; only the grade-1 and
            ' pre-university cases put uni1 in the first slot.
            If dtSelect3(0).sch_status_grade = 2 Then
                val5 = 0
                upval5 = 0
                year_five = year_five
                val4 = uni2
                upval4 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                If edu_msttb(0).school_age >= 3 Then
                    year_five = year_five + 1
                    val3 = uni2
                    upval3 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If
                If edu_msttb(0).school_age >= 4 Then
                    year_five = year_five + 1
                    val2 = uni2
                    upval2 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If
                If edu_msttb(0).school_age >= 6 Then
                    year_five = year_five + 1
                    val1 = uni2
                    upval1 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                    year_five = year_five + 1
                    val6 = uni2
                    upval6 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If

            End If

            ' Grade 1 fills all six slots the same way as the pre-university case below, but its
            ' offset starts at 0.
            If dtSelect3(0).sch_status_grade = 1 Then
                year_five = year_five
                val5 = uni1
                upval5 = ((1 + (education_up_per / 100)) ^ year_five) * (uni1)
                year_five = year_five + 1
                val4 = uni2
                upval4 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                If edu_msttb(0).school_age >= 3 Then
                    year_five = year_five + 1
                    val3 = uni2
                    upval3 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If
                If edu_msttb(0).school_age >= 4 Then
                    year_five = year_five + 1
                    val2 = uni2
                    upval2 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If
                If edu_msttb(0).school_age >= 6 Then
                    year_five = year_five + 1
                    val1 = uni2
                    upval1 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                    year_five = year_five + 1
                    val6 = uni2
                    upval6 = ((1 + (education_up_per / 100)) ^ year_five) * (uni2)
                End If

            End If
            ' For a blank status or a pre-university school, every slot the grade branches could
            ' have set is overwritten under the same school_age conditions. Here the offset starts
            ' at 19 minus birth_yo instead of 0.
            If dtSelect3(0).sch_status_mno = "" Or _
             dtSelect3(0).sch_status_mno = "幼稚園" Or _
             dtSelect3(0).sch_status_mno = "小学校" Or _
             dtSelect3(0).sch_status_mno = "中学校" Or _
             dtSelect3(0).sch_status_mno = "高校" Then
                Dim birth_yo As Double

                Dim minus As Integer
                ' birth_yo is the base year minus the birth year, plus one when the birthday falls
                ' in January to March or on April 1. With no birthday it starts at 0. The string
                ' parts are converted to numbers implicitly.
                If Not (fam_strutb(0).Isfam_birthdayNull()) Then
                    Dim target_date As String = fam_strutb(0).fam_birthday
                    Dim target_dates() As String = Split(target_date, "/")
                    birth_yo = bases_date(0) - target_dates(0)
                    If (target_dates(1) = 4 And target_dates(2) = 1) Or target_dates(1) < 4 Then
                        birth_yo = birth_yo + 1
                    End If
                End If
                ' One is taken off when the base date itself is in January to March or on April 1.
                ' Example: a July birthday ten years before the base year, with a base date in
                ' May, gives birth_yo 10 and minus 9, so upval5 is uni1 grown over nine years.
                If (bases_date(1) = 4 And bases_date(2) = 1) Or bases_date(1) < 4 Then
                    birth_yo = birth_yo - 1
                End If

                minus = 19 - birth_yo

                year_five = minus

                val5 = uni1
                upval5 = ((1 + (education_up_per / 100)) ^ year_five) * uni1
                year_five = year_five + 1
                val4 = uni2
                upval4 = ((1 + (education_up_per / 100)) ^ year_five) * uni2

                If edu_msttb(0).school_age >= 3 Then
                    year_five = year_five + 1
                    val3 = uni2
                    upval3 = ((1 + (education_up_per / 100)) ^ year_five) * uni2
                End If
                If edu_msttb(0).school_age >= 4 Then
                    year_five = year_five + 1
                    val2 = uni2
                    upval2 = ((1 + (education_up_per / 100)) ^ year_five) * uni2
                End If
                If edu_msttb(0).school_age >= 6 Then
                    year_five = year_five + 1
                    val1 = uni2
                    upval1 = ((1 + (education_up_per / 100)) ^ year_five) * uni2
                    year_five = year_five + 1
                    val6 = uni2
                    upval6 = ((1 + (education_up_per / 100)) ^ year_five) * uni2
                End If

            End If
            ' Writes the six plain and six grown yearly values in slot order to the row keyed by
            ' family, pattern, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(CDec(val5), CDec(val4), CDec(val3), CDec(val2), CDec(val1), CDec(val6), CDec(upval5), CDec(upval4), CDec(upval3), CDec(upval2), CDec(upval1), CDec(upval6), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(dtSelect3(0).emergency_pat_no), CInt(dtSelect3(0).child_edu_no))
            ' Re-reads rows with the literal arguments 5 and 2 after the write, so the sums
            ' include the values just stored.
            Dim dtSelect4 As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 5, 2)

            Dim dtotal As Double
            Dim upall_val As Double
            If dtSelect4.Rows.Count > 0 Then
                ' dtotal and upall_val are assigned rather than added to on each pass, so after
                ' the loop they hold the sums of the last row only. With no rows, both stay 0.
                For i As Integer = 0 To dtSelect4.Rows.Count - 1
                    dtotal = _
                    dtSelect4(i).kind_school_val + _
                       dtSelect4(i).ele_school_val + _
                       dtSelect4(i).mid_school_val + _
                       dtSelect4(i).high_school_val + _
                       dtSelect4(i).univ_school_val

                    ' The grown sum across all 24 fields is rounded to whole units, with halves
                    ' going away from zero; the plain sum is not rounded.
                    upall_val = Math.Round(dtSelect4(i).kind1_upval + _
                    dtSelect4(i).kind2_upval + _
                    dtSelect4(i).kind3_upval + _
                    dtSelect4(i).kind4_upval + _
                    dtSelect4(i).kind5_upval + _
                    dtSelect4(i).kind6_upval + _
                    dtSelect4(i).ele1_upval + _
                    dtSelect4(i).ele2_upval + _
                       dtSelect4(i).ele3_upval + _
                       dtSelect4(i).ele4_upval + _
                       dtSelect4(i).ele5_upval + _
                       dtSelect4(i).ele6_upval + _
                       dtSelect4(i).mid1_upval + _
                       dtSelect4(i).mid2_upval + _
                       dtSelect4(i).mid3_upval + _
                       dtSelect4(i).high1_upval + _
                       dtSelect4(i).high2_upval + _
                       dtSelect4(i).high3_upval + _
                       dtSelect4(i).uni1_upval + _
                       dtSelect4(i).uni2_upval + _
                       dtSelect4(i).uni3_upval + _
                       dtSelect4(i).uni4_upval + _
                       dtSelect4(i).uni5_upval + _
                       dtSelect4(i).uni6_upval, _
                       0, MidpointRounding.AwayFromZero)
                Next
            End If
            subeme_chi_edu_all_val_label5.Text = dtotal
            subeme_chi_edu_all_upval_label5.Text = upall_val
            ' Both totals are stored under the same row key that uni_val_up used above.
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(dtotal), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(dtSelect3(0).emergency_pat_no), CInt(dtSelect3(0).child_edu_no))
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(upall_val), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(dtSelect3(0).emergency_pat_no), CInt(dtSelect3(0).child_edu_no))
            ' cals receives the form's two selection text boxes before subeme_chi_edu_all_cal is
            ' called with this form, so that call runs after every total here has been stored.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
