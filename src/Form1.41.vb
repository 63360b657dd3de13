' Recomputes a child's high-school education cost when the matching amount box is validated. The
' handler saves pending edits and reloads the child's plan rows. It splits the entered total into
' per-year amounts using the school master's first-year and later-year weights, and inflates each
' year by the plan's education growth rate. It then writes the six figures back, re-reads the rows
' to show and store the plain and inflated totals, and hands the form to cals.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the total high-school cost as typed; the handler treats text that does not parse as a
    ''' number as 0.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_high_school_val8 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every lookup below indexes row 0, so the plan, pattern, growth-rate and family-structure
    ''' rows must exist, or the handler throws before anything is written.
    ''' </summary>
    Private Sub maineme_chi_edu_high_school_val8_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_high_school_val8.Validated
        ' Commits the bound edit and saves all adapters first, so the GetData calls below read the
        ' saved values rather than the ones from before this edit.
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim eme_chi_edu_tbl1_8_dt1 As moneyDataSet.eme_chi_edu_tbl1_8DataTable = Me.Eme_chi_edu_tbl1_8TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tblDataT1 As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Splits base_date on "/" into year, month and day parts, which the age calculation
        ' further down uses.
        Dim datetodaya() = Split(fam_pat_tblDataT1(0).base_date, "/")
        Dim ince_budget_pay_tblDt1 As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Yearly education growth in percent; each year is multiplied by (1 + rate/100) raised to
        ' its offset in years from now.
        Dim edumod As Decimal = ince_budget_pay_tblDt1(0).education_up_per
        Dim Fam_stru_tblDt1 As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tbl1_8_dt1(0).child_edu_fs_no)
        Dim nextval As Double
        Dim firstval As Double
        Dim totyear As Integer
        Dim HschoolName As String
        Dim all_valdividesyear As Double
        Dim all_valdividesyearnext As Double
        Dim edu_mstDt3 As moneyDataSet.edu_mstDataTable
        Dim all_valdividesyearcam As Double
        ' The master row is found by "高校" joined to the row's high-school code; if none matches,
        ' nothing is recalculated or saved.
        HschoolName = "高校" + eme_chi_edu_tbl1_8_dt1(0).high_school_mno
        edu_mstDt3 = Me.Edu_mstTableAdapter.GetData(HschoolName)
        Dim firstyear As Double
        Dim secnyear As Double
        Dim nextyearfirst As Double
        Dim nextyear1 As Double
        Dim nextyear2 As Double
        Dim nextyear3 As Double
        Dim totyearup As Double
        Dim staytotyear As Double
        Dim totsanyear As Double
        Dim all_valeme_chi_edu_tbl1_8 As Double
        Dim all_upvaleme_chi_edu_tbl1_8 As Double
        Dim high_school_val As Double
        ' TryParse leaves 0 on failure, so a non-numeric box yields all-zero years.
        Double.TryParse(maineme_chi_edu_high_school_val8.Text, high_school_val)
        If edu_mstDt3.Rows.Count > 0 Then
            If eme_chi_edu_tbl1_8_dt1(0).sch_status_mno = "高校" Then
                ' Past first year, the total is spread evenly over the remaining years and rounded
                ' up; 900 with school_age 3 and grade 2 gives 450 for both amounts.
                If eme_chi_edu_tbl1_8_dt1(0).sch_status_grade <> 1 Then
                    all_valdividesyearcam = Math.Ceiling(high_school_val / (edu_mstDt3(0).school_age - eme_chi_edu_tbl1_8_dt1(0).sch_status_grade + 1))
                    all_valdividesyearnext = all_valdividesyearcam
                Else
                    ' Weights the first year by first_year_money and each later year by
                    ' next_year_money: with 50, 40 and school_age 3 the weights total 130, so 1300
                    ' splits into 500 for the first year and 400 for each later year.
                    totyearup = edu_mstDt3(0).first_year_money + (edu_mstDt3(0).next_year_money * (edu_mstDt3(0).school_age - 1))
                    all_valdividesyearcam = Math.Ceiling(high_school_val * edu_mstDt3(0).first_year_money / totyearup)
                    all_valdividesyearnext = Math.Ceiling(high_school_val * edu_mstDt3(0).next_year_money / totyearup)
                End If
            ElseIf eme_chi_edu_tbl1_8_dt1(0).sch_status_mno = "大学" Then
                ' A student already at university gets no high-school cost.
                all_valdividesyearcam = 0
                all_valdividesyearnext = all_valdividesyearcam
            Else
                ' Any other status uses the same weighted split as a first-year student.
                totyearup = edu_mstDt3(0).first_year_money + (edu_mstDt3(0).next_year_money * (edu_mstDt3(0).school_age - 1))
                all_valdividesyearcam = Math.Ceiling(high_school_val * edu_mstDt3(0).first_year_money / totyearup)
                all_valdividesyearnext = Math.Ceiling(high_school_val * edu_mstDt3(0).next_year_money / totyearup)
            End If
            staytotyear = 0
            ' The grade branches fill only the years still ahead, whatever the status. Grade 3
            ' fills just the third year, grade 2 the second and third, and grade 1 all three. The
            ' nearest year gets exponent 0 and each later year one power higher.
            If eme_chi_edu_tbl1_8_dt1(0).sch_status_grade = 3 Then
                firstyear = 0
                nextyear3 = 0
                secnyear = 0
                nextyear2 = 0
                staytotyear = staytotyear

                nextyear1 = all_valdividesyearnext
                nextyearfirst = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearnext
            End If
            If eme_chi_edu_tbl1_8_dt1(0).sch_status_grade = 2 Then
                firstyear = 0
                nextyear3 = 0
                staytotyear = staytotyear
                secnyear = all_valdividesyearnext
                nextyear2 = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearnext
                staytotyear = staytotyear + 1
                nextyear1 = all_valdividesyearnext
                nextyearfirst = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearnext
            End If
            If eme_chi_edu_tbl1_8_dt1(0).sch_status_grade = 1 Then
                staytotyear = staytotyear
                firstyear = all_valdividesyearcam
                nextyear3 = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearcam
                staytotyear = staytotyear + 1
                secnyear = all_valdividesyearnext
                nextyear2 = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearnext
                staytotyear = staytotyear + 1
                nextyear1 = all_valdividesyearnext
                nextyearfirst = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearnext
            End If
            ' For these statuses the exponents start at the years remaining until entry instead of
            ' 0. This block sets all six values, replacing whatever a grade branch set.
            If eme_chi_edu_tbl1_8_dt1(0).sch_status_mno = "" Or eme_chi_edu_tbl1_8_dt1(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl1_8_dt1(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl1_8_dt1(0).sch_status_mno = "中学校" Then
                Dim Fam_stru_tblDt2 As moneyDataSet.fam_stru_tblDataTable
                Dim datetodayafam() As String
                Dim datetodayafamsame As Double
                If Not Fam_stru_tblDt1(0).Isfam_birthdayNull Then
                    datetodayafam = Split(Fam_stru_tblDt1(0).fam_birthday, "/")
                    ' Age in school years is the base year minus the birth year, plus 1 if the
                    ' birth month is below 4 or is month 4 day 1.
                    datetodayafamsame = datetodaya(0) - datetodayafam(0)
                    If (datetodayafam(1) = 4 And datetodayafam(2) = 1) Or datetodayafam(1) < 4 Then
                        datetodayafamsame = datetodayafamsame + 1
                    End If
                End If
                ' The age drops by 1 when the base date itself falls in month 1 to 3 or on month 4
                ' day 1.
                If (datetodaya(1) = 4 And datetodaya(2) = 1) Or datetodaya(1) < 4 Then
                    datetodayafamsame = datetodayafamsame - 1
                End If
                ' With the birth year 10 before the base year, birth month 5 and base month 6, the
                ' age is 10 and totyear is 6, so the three years use exponents 6, 7 and 8. With no
                ' birthday stored the age starts at 0, giving 16 or 17.
                totyear = 16 - datetodayafamsame
                staytotyear = totyear
                firstyear = all_valdividesyearcam
                nextyear3 = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearcam
                staytotyear = staytotyear + 1
                secnyear = all_valdividesyearnext
                nextyear2 = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearnext
                staytotyear = staytotyear + 1
                nextyear1 = all_valdividesyearnext
                nextyearfirst = (1 + (edumod / 100)) ^ staytotyear * all_valdividesyearnext
            End If
            ' Stores the raw amounts firstyear, secnyear and nextyear1 and the inflated nextyear3,
            ' nextyear2 and nextyearfirst in the order the query takes them.
            Eme_chi_edu_tblTableAdapter.high_val_up(firstyear, secnyear, nextyear1, nextyear3, nextyear2, nextyearfirst, _
                CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(eme_chi_edu_tbl1_8_dt1(0).emergency_pat_no), _
                CInt(eme_chi_edu_tbl1_8_dt1(0).child_edu_no))
            Dim ke1 As Integer
            Dim eme_chi_edu_tbl_dt2 As moneyDataSet.eme_chi_edu_tblDataTable
            ' Re-reads the stored rows so the totals include the figures just written.
            eme_chi_edu_tbl_dt2 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 8, 1)
            If eme_chi_edu_tbl_dt2.Rows.Count > 0 Then
                ' Each pass assigns rather than adds, so the totals come from the last row
                ' returned; with no rows both stay 0.
                For ke1 = 0 To eme_chi_edu_tbl_dt2.Rows.Count - 1
                    all_valeme_chi_edu_tbl1_8 = eme_chi_edu_tbl_dt2(ke1).kind_school_val + eme_chi_edu_tbl_dt2(ke1).ele_school_val + _
                     eme_chi_edu_tbl_dt2(ke1).mid_school_val + eme_chi_edu_tbl_dt2(ke1).high_school_val + eme_chi_edu_tbl_dt2(ke1).univ_school_val
                    ' The inflated amounts of every stage are summed and rounded half away from
                    ' zero to a whole number, so 1234.5 becomes 1235.
                    all_upvaleme_chi_edu_tbl1_8 = Math.Round(eme_chi_edu_tbl_dt2(ke1).kind1_upval + eme_chi_edu_tbl_dt2(ke1).kind2_upval + eme_chi_edu_tbl_dt2(ke1).kind3_upval + eme_chi_edu_tbl_dt2(ke1).kind4_upval + _
                        eme_chi_edu_tbl_dt2(ke1).kind5_upval + eme_chi_edu_tbl_dt2(ke1).kind6_upval + eme_chi_edu_tbl_dt2(ke1).ele1_upval + _
                         eme_chi_edu_tbl_dt2(ke1).ele2_upval + eme_chi_edu_tbl_dt2(ke1).ele3_upval + eme_chi_edu_tbl_dt2(ke1).ele4_upval + _
                         eme_chi_edu_tbl_dt2(ke1).ele5_upval + eme_chi_edu_tbl_dt2(ke1).ele6_upval + eme_chi_edu_tbl_dt2(ke1).mid1_upval + eme_chi_edu_tbl_dt2(ke1).mid2_upval + eme_chi_edu_tbl_dt2(ke1).mid3_upval + _
                         eme_chi_edu_tbl_dt2(ke1).high1_upval + eme_chi_edu_tbl_dt2(ke1).high2_upval + eme_chi_edu_tbl_dt2(ke1).high3_upval + eme_chi_edu_tbl_dt2(ke1).uni1_upval + eme_chi_edu_tbl_dt2(ke1).uni2_upval + eme_chi_edu_tbl_dt2(ke1).uni3_upval + eme_chi_edu_tbl_dt2(ke1).uni4_upval + eme_chi_edu_tbl_dt2(ke1).uni5_upval + eme_chi_edu_tbl_dt2(ke1).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            maineme_chi_edu_all_val_label8.Text = all_valeme_chi_edu_tbl1_8
            maineme_chi_edu_all_upval_label8.Text = all_upvaleme_chi_edu_tbl1_8

            ' Both totals go to the same row that high_val_up updated.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_valeme_chi_edu_tbl1_8, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(eme_chi_edu_tbl1_8_dt1(0).emergency_pat_no), CInt(eme_chi_edu_tbl1_8_dt1(0).child_edu_no))
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upvaleme_chi_edu_tbl1_8, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(eme_chi_edu_tbl1_8_dt1(0).emergency_pat_no), CInt(eme_chi_edu_tbl1_8_dt1(0).child_edu_no))

            ' cals gets the selection controls before maineme_chi_edu_all_cal runs with this form,
            ' after both totals are stored.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub
End Class
