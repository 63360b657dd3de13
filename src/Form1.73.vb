' Recalculates a child's university cost plan whenever the college-cost text box passes
' validation. The handler saves pending edits, then reloads the child's education row, the plan's
' base date, the education growth rate, the child's family-structure row and a cost master row,
' all keyed by the family and pattern numbers typed on the form. It splits the entered total into
' a first-year amount and a later-year amount, spreads them over up to six university years with
' compound growth, and writes the twelve values back. It then totals the saved education rows,
' shows and stores those totals, and hands the form to cals.
Imports System
Imports System.Windows.Forms
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.Office.Interop
Imports System.Data
Imports System.Data.SqlClient
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_college_school_val7 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Both plan_sel_family_no and sel_fami_pat_no must hold integers, and every lookup below must
    ''' return at least one row, otherwise CInt or the row index throws.
    ''' </summary>
    Private Sub subeme_chi_edu_college_school_val7_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_school_val7.Validated
        Dim ay As String
        Dim as1 As Double

        ' The edit is committed and saved before any GetData call, so the reloads below see the
        ' value just typed rather than the previously stored one.
        Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim dtc As moneyDataSet.eme_chi_edu_tbl2_7DataTable
        dtc = Eme_chi_edu_tbl2_7TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim dte As moneyDataSet.fam_pat_tblDataTable
        dte = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' base_date is split on "/" and read as year, month, day; its parts drive the school-year
        ' age calculation further down.
        Dim fam_array() As String = Split(dte.Item(0).base_date, "/")

        Dim dto As moneyDataSet.increase_budget_pay_tblDataTable
        dto = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' education_up_per is a percentage, so a value of 2 becomes a yearly factor of 1.02.
        Dim ed_up_per As Decimal = dto(0).education_up_per
        Dim dtf As moneyDataSet.fam_stru_tblDataTable
        dtf = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dtc(0).child_edu_fs_no)
        Dim fir_sch_gra, next_sch_gra, amount_pay, hos_up_m, n_up_y, uni_val_up1, next_val_up1, third_val_up1, fourth_val_up1, fifth_val_up1, sixth_val_up1 As Double
        Dim uni_val_up6_m1, uni_val_up6_m2, uni_val_up6_m3, uni_val_up6_m4, uni_val_up6_m5, uni_val_up6_m6 As Double
        Dim ch_s_gra_val As Double
        Dim input_val As Double
        ' Empty or non-numeric text leaves input_val at 0, which makes every computed amount 0.
        Double.TryParse(Me.subeme_chi_edu_college_school_val7.Text, input_val)
        Dim i As Integer
        Dim dtd As moneyDataSet.edu_mstDataTable
        ' The master key is "大学" plus the establishment type; only the 私立 case with a non-empty
        ' study field also appends that field.
        If dtc(0).collenge_mno = "国立" Then
            ay = "大学" + dtc(0).collenge_mno
        ElseIf dtc(0).collenge_mno = "私立" And dtc(0).study_mno <> "" Then
            ay = "大学" + dtc(0).collenge_mno + dtc(0).study_mno
        Else
            ay = "大学" + dtc(0).collenge_mno
        End If
        dtd = Edu_mstTableAdapter.GetData(ay)

        ' With no matching master row nothing after this point runs, although the save above has
        ' already happened.
        If dtd.Rows.Count > 0 Then
            ' For 社会人 both base amounts are 0, so every yearly value written below is 0.
            If dtc(0).collenge_mno = "社会人" Then
                fir_sch_gra = 0
                next_sch_gra = fir_sch_gra
            Else
                If dtc(0).sch_status_mno = "大学" Then
                    If dtc(0).sch_status_grade = 1 Then  'college_school_1

                        ' The total is split in proportion to master costs with send_money added
                        ' to each year. Example: first_year_money 100, next_year_money 80,
                        ' send_money 50, school_age 4 gives as1 = 150 + 130 × 3 = 540; an input of
                        ' 540 yields 150 for the first year and 130 for each later year.
                        If dtc(0).area_mno = "仕送り" Then
                            as1 = dtd(0).first_year_money + dtd(0).send_money + (dtd(0).next_year_money + dtd(0).send_money) * (dtd(0).school_age - 1)
                            fir_sch_gra = Math.Ceiling(input_val * (dtd(0).first_year_money + dtd(0).send_money) / as1)
                            next_sch_gra = Math.Ceiling(input_val * (dtd(0).next_year_money + dtd(0).send_money) / as1)
                        Else
                            ' Same proportional split without send money. Example: 100 and 80 over
                            ' 4 years gives as1 = 340; an input of 340 yields 100 and 80.
                            as1 = CDbl(dtd(0).first_year_money + dtd(0).next_year_money * (dtd(0).school_age - 1))
                            fir_sch_gra = Math.Ceiling(input_val * dtd(0).first_year_money / as1)
                            next_sch_gra = Math.Ceiling(input_val * dtd(0).next_year_money / as1)
                        End If
                    ElseIf dtd(0).school_age >= dtc(0).sch_status_grade Then  'Next_college_school_1
                        fir_sch_gra = Math.Ceiling(input_val / CDbl(dtd(0).school_age - dtc(0).sch_status_grade + 1))
                        next_sch_gra = fir_sch_gra
                    End If
                Else
                    ' Any status other than 大学 uses the first-year proportional split, since the
                    ' whole course still lies ahead.
                    If dtc(0).area_mno = "仕送り" Then
                        as1 = dtd(0).first_year_money + dtd(0).send_money + (dtd(0).next_year_money + dtd(0).send_money) * (dtd(0).school_age - 1)
                        fir_sch_gra = Math.Ceiling(input_val * (dtd(0).first_year_money + dtd(0).send_money) / as1)
                        next_sch_gra = Math.Ceiling(input_val * (dtd(0).next_year_money + dtd(0).send_money) / as1)
                    Else
                        as1 = CDbl(dtd(0).first_year_money + dtd(0).next_year_money * (dtd(0).school_age - 1))
                        fir_sch_gra = Math.Ceiling(input_val * CDbl(dtd(0).first_year_money) / as1)
                        next_sch_gra = Math.Ceiling(input_val * CDbl(dtd(0).next_year_money) / as1)
                    End If
                End If
            End If
            ' n_up_y is the growth exponent. The current grade's year gets exponent 0 and each
            ' later year one more, so the growth-adjusted value is base × (1 + rate)^n_up_y.
            n_up_y = 0
            ' Each grade block zeroes the years already passed and fills the current and later
            ' years. Years three and four need school_age of at least 3 and 4. The fifth and sixth
            ' years are filled together only when school_age is at least 6, so a five-year course
            ' leaves both at 0.
            If dtc(0).sch_status_grade = 6 Then
                uni_val_up1 = 0
                uni_val_up6_m1 = 0
                next_val_up1 = 0
                uni_val_up6_m2 = 0
                If dtd(0).school_age >= 3 Then
                    third_val_up1 = 0
                    uni_val_up6_m3 = 0
                End If
                If dtd(0).school_age >= 4 Then
                    fourth_val_up1 = 0
                    uni_val_up6_m4 = 0
                End If
                If dtd(0).school_age >= 6 Then
                    fifth_val_up1 = 0
                    uni_val_up6_m5 = 0
                    n_up_y = n_up_y
                    sixth_val_up1 = next_sch_gra
                    uni_val_up6_m6 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
            End If
            If dtc(0).sch_status_grade = 5 Then
                uni_val_up1 = 0
                uni_val_up6_m1 = 0
                next_val_up1 = 0
                uni_val_up6_m2 = 0
                If dtd(0).school_age >= 3 Then
                    third_val_up1 = 0
                    uni_val_up6_m3 = 0
                End If
                If dtd(0).school_age >= 4 Then
                    fourth_val_up1 = 0
                    uni_val_up6_m4 = 0
                End If
                If dtd(0).school_age >= 6 Then
                    n_up_y = n_up_y
                    fifth_val_up1 = next_sch_gra
                    uni_val_up6_m5 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                    n_up_y = n_up_y + 1
                    sixth_val_up1 = next_sch_gra
                    uni_val_up6_m6 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
            End If
            If dtc(0).sch_status_grade = 4 Then
                uni_val_up1 = 0
                uni_val_up6_m1 = 0
                next_val_up1 = 0
                uni_val_up6_m2 = 0
                If dtd(0).school_age >= 3 Then
                    third_val_up1 = 0
                    uni_val_up6_m3 = 0
                End If
                If dtd(0).school_age >= 4 Then
                    n_up_y = n_up_y
                    fourth_val_up1 = next_sch_gra
                    uni_val_up6_m4 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 6 Then
                    n_up_y = n_up_y + 1
                    fifth_val_up1 = next_sch_gra
                    uni_val_up6_m5 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                    n_up_y = n_up_y + 1
                    sixth_val_up1 = next_sch_gra
                    uni_val_up6_m6 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
            End If
            If dtc(0).sch_status_grade = 3 Then
                uni_val_up1 = 0
                uni_val_up6_m1 = 0
                next_val_up1 = 0
                uni_val_up6_m2 = 0
                If dtd(0).school_age >= 3 Then
                    n_up_y = n_up_y
                    third_val_up1 = next_sch_gra
                    uni_val_up6_m3 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 4 Then
                    n_up_y = n_up_y + 1
                    fourth_val_up1 = next_sch_gra
                    uni_val_up6_m4 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 6 Then
                    n_up_y = n_up_y + 1
                    fifth_val_up1 = next_sch_gra
                    uni_val_up6_m5 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                    n_up_y = n_up_y + 1
                    sixth_val_up1 = next_sch_gra
                    uni_val_up6_m6 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
            End If
            ' From grade 2 up, every filled year uses the later-year amount; only grade 1 uses
            ' fir_sch_gra for its first year.
            If dtc(0).sch_status_grade = 2 Then
                uni_val_up1 = 0
                uni_val_up6_m1 = 0
                n_up_y = n_up_y
                next_val_up1 = next_sch_gra
                uni_val_up6_m2 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                If dtd(0).school_age >= 3 Then
                    n_up_y = n_up_y + 1
                    third_val_up1 = next_sch_gra
                    uni_val_up6_m3 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 4 Then
                    n_up_y = n_up_y + 1
                    fourth_val_up1 = next_sch_gra
                    uni_val_up6_m4 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 6 Then
                    n_up_y = n_up_y + 1
                    fifth_val_up1 = next_sch_gra
                    uni_val_up6_m5 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                    n_up_y = n_up_y + 1
                    sixth_val_up1 = next_sch_gra
                    uni_val_up6_m6 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
            End If
            If dtc(0).sch_status_grade = 1 Then
                n_up_y = n_up_y
                uni_val_up1 = fir_sch_gra
                uni_val_up6_m1 = (1 + ed_up_per / 100) ^ n_up_y * fir_sch_gra
                n_up_y = n_up_y + 1
                next_val_up1 = next_sch_gra
                uni_val_up6_m2 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                If dtd(0).school_age >= 3 Then
                    n_up_y = n_up_y + 1
                    third_val_up1 = next_sch_gra
                    uni_val_up6_m3 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 4 Then
                    n_up_y = n_up_y + 1
                    fourth_val_up1 = next_sch_gra
                    uni_val_up6_m4 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 6 Then
                    n_up_y = n_up_y + 1
                    fifth_val_up1 = next_sch_gra
                    uni_val_up6_m5 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                    n_up_y = n_up_y + 1
                    sixth_val_up1 = next_sch_gra
                    uni_val_up6_m6 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
            End If
            ' For pre-university statuses this block runs after the grade blocks and overwrites
            ' the years it reaches, starting the growth exponent at the number of years until
            ' university entry.
            If dtc(0).sch_status_mno = "" Or dtc(0).sch_status_mno = "幼稚園" Or dtc(0).sch_status_mno = "小学校" Or dtc(0).sch_status_mno = "中学校" Or dtc(0).sch_status_mno = "高校" Then
                ' With no birthday on record, ch_s_gra_val stays 0, so the exponent starts at 19
                ' or 20.
                If Not dtf(0).Isfam_birthdayNull Then
                    Dim sn1() As String
                    Dim sn As String
                    sn = dtf(0).fam_birthday
                    sn1 = Split(sn, "/")
                    ' The school-year age is the difference between the base year and the birth
                    ' year, plus one for a birthday between January 1 and April 1, when the child
                    ' enters school a year earlier.
                    ch_s_gra_val = CDbl(fam_array(0)) - CDbl(sn1(0))
                    If (sn1(1) = 4 And sn1(2) = 1) Or sn1(1) < 4 Then
                        ch_s_gra_val = ch_s_gra_val + 1
                    End If
                End If
                ' A base date between January 1 and April 1 still belongs to the previous school
                ' year, so one is taken off.
                If (fam_array(1) = 4 And fam_array(2) = 1) Or fam_array(1) < 4 Then
                    ch_s_gra_val = ch_s_gra_val - 1
                End If
                ' Example: a base year ten years after the birth year, with both dates after April
                ' 1, gives ch_s_gra_val 10. The first university year then grows by (1 + rate)^9
                ' and each later year by one more power.
                i = CInt(19 - ch_s_gra_val)
                n_up_y = i
                uni_val_up1 = fir_sch_gra
                uni_val_up6_m1 = (1 + ed_up_per / 100) ^ n_up_y * fir_sch_gra
                n_up_y = n_up_y + 1
                next_val_up1 = next_sch_gra
                uni_val_up6_m2 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                If dtd(0).school_age >= 3 Then
                    n_up_y = n_up_y + 1
                    third_val_up1 = next_sch_gra
                    uni_val_up6_m3 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 4 Then
                    n_up_y = n_up_y + 1
                    fourth_val_up1 = next_sch_gra
                    uni_val_up6_m4 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
                If dtd(0).school_age >= 6 Then
                    n_up_y = n_up_y + 1
                    fifth_val_up1 = next_sch_gra
                    uni_val_up6_m5 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                    n_up_y = n_up_y + 1
                    sixth_val_up1 = next_sch_gra
                    uni_val_up6_m6 = (1 + ed_up_per / 100) ^ n_up_y * next_sch_gra
                End If
            End If

            ' All six base values and six growth-adjusted values are stored in a single update
            ' keyed by family, pattern, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(uni_val_up1, next_val_up1, third_val_up1, fourth_val_up1, fifth_val_up1, sixth_val_up1, uni_val_up6_m1, uni_val_up6_m2, uni_val_up6_m3, uni_val_up6_m4, uni_val_up6_m5, uni_val_up6_m6, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dtc(0).emergency_pat_no, dtc(0).child_edu_no)

            Dim dtp As moneyDataSet.eme_chi_edu_tblDataTable
            dtp = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 7, 2)
            If dtp.Rows.Count > 0 Then
                ' amount_pay and hos_up_m are reassigned on each pass, so the last row's sums are
                ' kept. With no rows, both stay 0.
                For j As Integer = 0 To dtp.Rows.Count - 1
                    amount_pay = dtp(j).kind_school_val + dtp(j).ele_school_val + dtp(j).mid_school_val + dtp(j).high_school_val + dtp(j).univ_school_val
                    ' The growth-adjusted yearly values from kindergarten through university are
                    ' summed, then rounded to a whole number with halves going away from zero.
                    hos_up_m = Math.Round(dtp(j).kind1_upval + dtp(j).kind2_upval + dtp(j).kind3_upval + dtp(j).kind4_upval + dtp(j).kind5_upval + dtp(j).kind6_upval +
dtp(j).ele1_upval + dtp(j).ele2_upval + dtp(j).ele3_upval + dtp(j).ele4_upval + dtp(j).ele5_upval + dtp(j).ele6_upval +
dtp(j).mid1_upval + dtp(j).mid2_upval + dtp(j).mid3_upval + dtp(j).high1_upval + dtp(j).high2_upval + dtp(j).high3_upval +
dtp(j).uni1_upval + dtp(j).uni2_upval + dtp(j).uni3_upval + dtp(j).uni4_upval + dtp(j).uni5_upval + dtp(j).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The labels show the same totals that the two updates below store for this child's
            ' row.
            Me.subeme_chi_edu_all_val_label7.Text = amount_pay
            Me.subeme_chi_edu_all_upval_label7.Text = hos_up_m

            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(amount_pay), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), dtc(0).emergency_pat_no, dtc(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(CDbl(hos_up_m), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), dtc(0).emergency_pat_no, dtc(0).child_edu_no)
            ' cals is given the form's two selection text boxes and the form itself before its
            ' total calculation is called.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
