' When the first university cost box passes validation, commits pending edits to the database,
' then inflates that cost by the family's education increase rate over the years until the child's
' projected first university year. It stores the inflated first-year cost and the six-year
' university sum on the current education row, then re-reads the rows to write grand totals of
' plain and inflated costs. It then refills the bound table and, depending on status_type 1 to 4,
' reloads eight matching tables on Form1 and runs one cals aggregate method. Every lookup is keyed
' by family_no_text and fami_pat_no_text and reads Item(0), so those keys must already match rows
' in each table queried.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The six university cost boxes are read through box_val and summed into the uni_all_val
    ''' label.
    ''' </summary>
    Friend WithEvents uni3_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni_all_val As System.Windows.Forms.Label
    Friend WithEvents uni6_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni4_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni5_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni2_val_text As System.Windows.Forms.TextBox

    Private Sub uni1_val_text_Validated(sender As Object, e As System.EventArgs) Handles uni1_val_text.Validated
        ' EndEdit pushes the typed value into the bound row before UpdateAll saves it; without
        ' this order the later GetData would read the old uni1 value back from the database.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim eme_chi_edutbl As moneyDataSet.eme_chi_edu_tblDataTable
        ' The query is filtered by the plan keys plus edu_type and status_type. Item(0) of this
        ' result supplies the emergency_pat_no and child_edu_no keys used by every update below.
        eme_chi_edutbl = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim fam_pattbl As moneyDataSet.fam_pat_tblDataTable

        fam_pattbl = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date1() = Split(fam_pattbl.Item(0).base_date, "/")

        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        Dim up_per_up1, up_per_up2, up_per_up3, up_per_up4, up_per_up5, up_per_up6, tol_up_per, edu_up_per As Decimal

        ' education_up_per is a percentage that is divided by 100 below, so 2 becomes the yearly
        ' factor 1.02.
        edu_up_per = increase_budget_pay_tbl.Item(0).education_up_per


        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable

        ' Finds the child's family-structure row through child_edu_fs_no on the first education
        ' row; its age sets the number of compounding years.
        fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_edutbl.Item(0).child_edu_fs_no)


        Dim aim22, uni_start_year As Double
        Dim aim24 As Integer
        aim22 = 0
        aim24 = 0
        uni_start_year = 0
        If eme_chi_edutbl.Item(0).preuni1_val <> 0 Then
            ' Each nonzero pre-university year adds 1. With only preuni1 and preuni2 set the
            ' result is 2.
            uni_start_year = uni_start_year + 1
        End If
        If eme_chi_edutbl.Item(0).preuni2_val <> 0 Then
            uni_start_year = uni_start_year + 1
        End If
        If eme_chi_edutbl.Item(0).preuni3_val <> 0 Then
            uni_start_year = uni_start_year + 1
        End If
        If eme_chi_edutbl.Item(0).preuni4_val <> 0 Then
            uni_start_year = uni_start_year + 1
        End If
        If eme_chi_edutbl.Item(0).preuni5_val <> 0 Then
            uni_start_year = uni_start_year + 1
        End If
        If eme_chi_edutbl.Item(0).preuni6_val <> 0 Then
            uni_start_year = uni_start_year + 1
        End If
        ' aim22 is 23 plus the count of nonzero pre-university years, and aim24 subtracts the
        ' child's age and 6, so aim24 = 17 + count - age. For example, two nonzero years and age
        ' 10 give aim22 = 25 and aim24 = 25 - 10 - 6 = 9. If age exceeds 17 + count, the exponent
        ' is negative and the factor below shrinks the cost.
        aim22 = 16 + 7 + uni_start_year
        aim24 = aim22 - fam_stru_tbl.Item(0).age - 6

        Dim uni1_val3, uni1_val4 As Integer
        ' An empty box counts as 0.
        uni1_val3 = box_val(uni1_val_text.Text)
        ' The ^ operator works in Double, and assigning the result to Integer rounds to the
        ' nearest whole number, with ties going to even. With a 2% rate, aim24 = 9 and an entered
        ' 100000, 1.02^9 is about 1.19509, giving 119509.
        uni1_val4 = ((((1 + (edu_up_per / 100)) ^ aim24) * uni1_val3))
        ' Stores the inflated first-year cost on the row identified by the plan keys and the first
        ' row's emergency_pat_no and child_edu_no.
        Me.Eme_chi_edu_tblTableAdapter.uni1_upval_up(uni1_val4, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edutbl.Item(0).emergency_pat_no, eme_chi_edutbl.Item(0).child_edu_no)

        ' This total is built from the six entered costs, not the inflated ones. An empty box
        ' counts as 0.
        uni_all_val.Text = box_val(uni1_val_text.Text) + box_val(uni2_val_text.Text) + box_val(uni3_val_text.Text) + box_val(uni4_val_text.Text) + box_val(uni5_val_text.Text) + box_val(uni6_val_text.Text)
        ' Passes the label text, which holds the sum just computed, as the new university total
        ' for the same row.
        Me.Eme_chi_edu_tblTableAdapter.univ_school_val_up(uni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edutbl.Item(0).emergency_pat_no, eme_chi_edutbl.Item(0).child_edu_no)
        Dim all_val, upall_val As Integer

        ' Reads the rows again so the sums below include the uni1 upval and university total just
        ' written.
        eme_chi_edutbl = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        If eme_chi_edutbl.Rows.Count > 0 Then
            For ii As Integer = 0 To (eme_chi_edutbl.Rows.Count - 1)
                ' all_val adds the 24 entered cost columns kind1-6, ele1-6, mid1-3, high1-3 and
                ' uni1-6. upall_val on the next line adds the matching 24 upval columns.
                all_val = (eme_chi_edutbl.Item(ii).kind1_val + eme_chi_edutbl.Item(ii).kind2_val + eme_chi_edutbl.Item(ii).kind3_val + eme_chi_edutbl.Item(ii).kind4_val + eme_chi_edutbl.Item(ii).kind5_val + eme_chi_edutbl.Item(ii).kind6_val + eme_chi_edutbl.Item(ii).ele1_val + eme_chi_edutbl.Item(ii).ele2_val + eme_chi_edutbl.Item(ii).ele3_val + eme_chi_edutbl.Item(ii).ele4_val + eme_chi_edutbl.Item(ii).ele5_val + eme_chi_edutbl.Item(ii).ele6_val + eme_chi_edutbl.Item(ii).mid1_val + eme_chi_edutbl.Item(ii).mid2_val + eme_chi_edutbl.Item(ii).mid3_val + eme_chi_edutbl.Item(ii).high1_val + eme_chi_edutbl.Item(ii).high2_val + eme_chi_edutbl.Item(ii).high3_val + eme_chi_edutbl.Item(ii).uni1_val + eme_chi_edutbl.Item(ii).uni2_val + eme_chi_edutbl.Item(ii).uni3_val + eme_chi_edutbl.Item(ii).uni4_val + eme_chi_edutbl.Item(ii).uni5_val + eme_chi_edutbl.Item(ii).uni6_val)
                upall_val = (eme_chi_edutbl.Item(ii).kind1_upval + eme_chi_edutbl.Item(ii).kind2_upval + eme_chi_edutbl.Item(ii).kind3_upval + eme_chi_edutbl.Item(ii).kind4_upval + eme_chi_edutbl.Item(ii).kind5_upval + eme_chi_edutbl.Item(ii).kind6_upval + eme_chi_edutbl.Item(ii).ele1_upval + eme_chi_edutbl.Item(ii).ele2_upval + eme_chi_edutbl.Item(ii).ele3_upval + eme_chi_edutbl.Item(ii).ele4_upval + eme_chi_edutbl.Item(ii).ele5_upval + eme_chi_edutbl.Item(ii).ele6_upval + eme_chi_edutbl.Item(ii).mid1_upval + eme_chi_edutbl.Item(ii).mid2_upval + eme_chi_edutbl.Item(ii).mid3_upval + eme_chi_edutbl.Item(ii).high1_upval + eme_chi_edutbl.Item(ii).high2_upval + eme_chi_edutbl.Item(ii).high3_upval + eme_chi_edutbl.Item(ii).uni1_upval + eme_chi_edutbl.Item(ii).uni2_upval + eme_chi_edutbl.Item(ii).uni3_upval + eme_chi_edutbl.Item(ii).uni4_upval + eme_chi_edutbl.Item(ii).uni5_upval + eme_chi_edutbl.Item(ii).uni6_upval)
            Next

        End If
        ' The Integer totals reach the two summary boxes by implicit conversion to text.
        Me.chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = upall_val
        ' Both totals are saved against the first row's emergency_pat_no and child_edu_no.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edutbl.Item(0).emergency_pat_no, eme_chi_edutbl.Item(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edutbl.Item(0).emergency_pat_no, eme_chi_edutbl.Item(0).child_edu_no)
        ' Fill reloads the bound table so the form's controls show the values written above rather
        ' than rows cached before the updates.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' Hands the two key text box controls themselves, not their text, to cals before one of
        ' its aggregate methods runs.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' status_type.Text is compared with a number, so VB converts the text to a number, and
        ' non-numeric text raises InvalidCastException. A value outside 1 to 4 reloads nothing on
        ' Form1 and calls no cals method.
        If status_type.Text = 1 Then

            ' Status 1 refills Form1's eight tbl1 tables for the plan before
            ' cals.maineme_chi_edu_all_cal is given Form1, so those tables already hold the rows
            ' saved above when the call runs.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.maineme_chi_edu_all_cal(Form1)

        ElseIf status_type.Text = 2 Then

            ' Status 2 follows the same order with the eight tbl2 tables and
            ' subeme_chi_edu_all_cal.
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.subeme_chi_edu_all_cal(Form1)

        ElseIf status_type.Text = 3 Then

            ' Status 3 follows the same order with the eight tbl3 tables and
            ' maininc_chi_edu_all_cal.
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, family_no_text.Text, fami_pat_no_text.Text)

            cals.maininc_chi_edu_all_cal(Form1)

        ElseIf status_type.Text = 4 Then
            ' Status 4 follows the same order with the eight tbl4 tables and
            ' subinc_chi_edu_all_cal.
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.subinc_chi_edu_all_cal(Form1)

        End If

    End Sub

End Class
