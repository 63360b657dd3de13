' Recomputes a child's high-school education costs when its entry box is validated. The handler
' saves the edit, then reloads the child's education row, the base date, the education growth rate
' and the family member row. It splits the entered amount into per-year amounts, grows later years
' by the rate and writes them back. It then rereads the education rows, shows plain and grown
' totals in two labels and saves them. Finally it passes the selection controls to cals and calls
' its recalculation with this form.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System
Imports System.Data.SqlClient
Imports System.Threading.Thread


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the whole high-school amount for the child; its Validated event drives the
    ''' recalculation below.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_high_school_val8 As System.Windows.Forms.TextBox

    Private Sub maininc_chi_edu_high_school_val8_Validated(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_high_school_val8.Validated
        ' Committing the bound edit and writing every table first means the GetData calls below
        ' read the value just typed.
        Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)

        Dim eme_chi_edu_data As moneyDataSet.eme_chi_edu_tbl3_8DataTable
        ' Every read is keyed by the selected family and pattern numbers; CInt throws if either
        ' box is not numeric, and each (0) index throws when its query returns no rows.
        eme_chi_edu_data = Eme_chi_edu_tbl3_8TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim fam_pat_data As moneyDataSet.fam_pat_tblDataTable
        fam_pat_data = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The base date is split on "/" so year, month and day can be compared as numbers in the
        ' age calculation.
        Dim base_date_list() As String = Split(fam_pat_data(0).base_date, "/")
        '教育資金増減率
        Dim increase_budget_pay_data As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_data = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim edu_up As Decimal = increase_budget_pay_data(0).education_up_per
        Dim fam_str_data As moneyDataSet.fam_stru_tblDataTable
        fam_str_data = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_data(0).child_edu_fs_no)
        ''高校コスト
        Dim high_up As Double
        Dim high_val As Double
        Dim high As Double
        Dim input_val As Double
        ' Text that does not parse leaves input_val at 0, so every derived amount becomes 0.
        Double.TryParse(maininc_chi_edu_high_school_val8.Text, input_val)
        Dim edu_mst_key As String = "高校" & eme_chi_edu_data(0).high_school_mno
        Dim edu_mst_data As moneyDataSet.edu_mstDataTable
        edu_mst_data = Edu_mstTableAdapter.GetData(edu_mst_key)
        ' With no master row for this school, nothing is recalculated beyond the save above.
        If edu_mst_data.Rows.Count > 0 Then
            If eme_chi_edu_data(0).sch_status_mno = "高校" Then
                If Not eme_chi_edu_data(0).sch_status_grade = 1 Then
                    ' Already past the first year, the amount is spread evenly over the remaining
                    ' years: school_age 3, grade 2, input 400000 gives 400000 / 2 = 200000 per
                    ' year.
                    high_val = Math.Ceiling(input_val / (edu_mst_data(0).school_age - eme_chi_edu_data(0).sch_status_grade + 1))
                    high_up = high_val
                Else
                    ' In the first year, or before high school, the amount is split by the
                    ' master's yearly weights: first 300, next 200, school_age 3 gives 700, so
                    ' 700000 becomes 300000 for the first year and 200000 for each later year.
                    high = edu_mst_data(0).first_year_money + edu_mst_data(0).next_year_money * (edu_mst_data(0).school_age - 1)
                    high_val = Math.Ceiling(input_val * edu_mst_data(0).first_year_money / high)
                    high_up = Math.Ceiling(input_val * edu_mst_data(0).next_year_money / high)
                End If
            ElseIf eme_chi_edu_data(0).sch_status_mno = "大学" Then
                high_val = 0
                high_up = high_val
            Else
                high = edu_mst_data(0).first_year_money + edu_mst_data(0).next_year_money * (edu_mst_data(0).school_age - 1)
                high_val = Math.Ceiling(input_val * edu_mst_data(0).first_year_money / high)
                high_up = Math.Ceiling(input_val * edu_mst_data(0).next_year_money / high)
            End If
            Dim t As Double = 0
            Dim high_val10 As Double
            Dim high_val11 As Double
            Dim high_val12 As Double
            Dim high_up10 As Double
            Dim high_up11 As Double
            Dim high_up12 As Double

            ' These grade blocks test only the grade, not the school status. The passes advance t
            ' by one, growing each later year by (1 + edu_up/100)^t from t = 0.
            If eme_chi_edu_data(0).sch_status_grade = 3 Then
                high_val12 = 0
                high_up12 = 0
                high_val11 = 0
                high_up11 = 0
                t = t
                high_up10 = high_up
                high_val10 = (1 + edu_up / 100) ^ t * high_up

            End If
            If eme_chi_edu_data(0).sch_status_grade = 2 Then
                high_val12 = 0
                high_up12 = 0
                t = t
                high_val11 = high_up
                high_up11 = (1 + edu_up / 100) ^ t * high_up
                t = t + 1
                high_up10 = high_up
                high_val10 = (1 + edu_up / 100) ^ t * high_up
            End If
            If eme_chi_edu_data(0).sch_status_grade = 1 Then
                t = t
                high_val12 = high_val
                high_up12 = (1 + edu_up / 100) ^ t * high_val
                t = t + 1
                high_val11 = high_up
                high_up11 = (1 + edu_up / 100) ^ t * high_up
                t = t + 1
                high_up10 = high_up
                high_val10 = (1 + edu_up / 100) ^ t * high_up
            End If
            ' Before high school, t starts at the years until school-year age 16, so each year
            ' grows from further out.
            If eme_chi_edu_data(0).sch_status_mno = "" Or eme_chi_edu_data(0).sch_status_mno = "幼稚園" Or eme_chi_edu_data(0).sch_status_mno = "小学校" Or eme_chi_edu_data(0).sch_status_mno = "中学校" Then

                Dim age_year As Double = 0
                ' A birthday on or before April 1 of its year adds one, and a base date on or
                ' before April 1 subtracts one. Example: birth year ten before the base year,
                ' birth month 6, base month 5 gives age 10 and t = 6, 7, 8. Without a birthday the
                ' age stays 0 or −1.
                If Not fam_str_data(0).Isfam_birthdayNull Then

                    Dim birthday As String
                    birthday = fam_str_data(0).fam_birthday
                    Dim year_list() As String = Split(birthday, "/")
                    age_year = base_date_list(0) - year_list(0)
                    If (year_list(1) = 4 And year_list(2) = 1) Or year_list(1) < 4 Then
                        age_year = age_year + 1
                    End If
                End If

                If (base_date_list(1) = 4 And base_date_list(2) = 1) Or base_date_list(1) < 4 Then
                    age_year = age_year - 1
                End If

                high = CInt(16 - age_year)
                t = high
                high_val12 = high_val
                high_up12 = (1 + edu_up / 100) ^ t * high_val
                t = t + 1
                high_val11 = high_up
                high_up11 = (1 + edu_up / 100) ^ t * high_up
                t = t + 1
                high_up10 = high_up
                high_val10 = (1 + edu_up / 100) ^ t * high_up
            End If
            ' The first three amounts are the plain yearly ones, the last three the grown ones,
            ' keyed by this child's emergency pattern and education numbers.
            Eme_chi_edu_tblTableAdapter.high_val_up(high_val12, high_val11, high_up10, high_up12, high_up11, high_val10, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_data(0).emergency_pat_no, eme_chi_edu_data(0).child_edu_no)

            Dim eme_chi_edu_all_data As moneyDataSet.eme_chi_edu_tblDataTable
            ' These fixed arguments select the education rows that are summed for the labels.
            eme_chi_edu_all_data = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 8, 3)
            Dim val_sum As Double

            Dim up_sum As Double

            If eme_chi_edu_all_data.Rows.Count > 0 Then

                ' Each pass overwrites both sums, so the labels and saved totals come from the
                ' last row returned. The grown sum rounds halves away from zero. With no rows,
                ' both stay 0.
                For i As Integer = 0 To eme_chi_edu_all_data.Rows.Count - 1
                    val_sum = eme_chi_edu_all_data(i).kind_school_val + eme_chi_edu_all_data(i).ele_school_val + eme_chi_edu_all_data(i).mid_school_val + eme_chi_edu_all_data(i).high_school_val + eme_chi_edu_all_data(i).univ_school_val
                    up_sum = Math.Round(eme_chi_edu_all_data(i).kind1_upval + eme_chi_edu_all_data(i).kind2_upval + eme_chi_edu_all_data(i).kind3_upval + eme_chi_edu_all_data(i).kind4_upval + eme_chi_edu_all_data(i).kind5_upval + eme_chi_edu_all_data(i).kind6_upval + eme_chi_edu_all_data(i).ele1_upval + eme_chi_edu_all_data(i).ele2_upval + eme_chi_edu_all_data(i).ele3_upval + eme_chi_edu_all_data(i).ele4_upval + eme_chi_edu_all_data(i).ele5_upval + eme_chi_edu_all_data(i).ele6_upval + eme_chi_edu_all_data(i).mid1_upval + eme_chi_edu_all_data(i).mid2_upval + eme_chi_edu_all_data(i).mid3_upval + eme_chi_edu_all_data(i).high1_upval + eme_chi_edu_all_data(i).high2_upval + eme_chi_edu_all_data(i).high3_upval + eme_chi_edu_all_data(i).uni1_upval + eme_chi_edu_all_data(i).uni2_upval + eme_chi_edu_all_data(i).uni3_upval + eme_chi_edu_all_data(i).uni4_upval + eme_chi_edu_all_data(i).uni5_upval + eme_chi_edu_all_data(i).uni6_upval, MidpointRounding.AwayFromZero)
                Next
            End If

            maininc_chi_edu_all_val_label8.Text = val_sum
            maininc_chi_edu_all_upval_label8.Text = up_sum
            Eme_chi_edu_tblTableAdapter.all_val_up(val_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_data(0).emergency_pat_no, eme_chi_edu_data(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(up_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_data(0).emergency_pat_no, eme_chi_edu_data(0).child_edu_no)
            ' cals gets the same selection controls before its recalculation runs on this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If

    End Sub
End Class
