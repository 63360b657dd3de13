' Two Validated handlers on Form6 recompute child-education costs after the third or fourth
' pre-university amount box is edited. Each handler first commits the edit to the database so that
' later reads see it. It then loads the pattern's education growth rate and the child's age,
' compounds the entered amount into a future value, and stores it. Next it re-totals the six
' pre-university boxes and rebuilds the overall plain and raised totals from the stored row.
' Finally it refreshes the matching table on Form1 and hands the family and pattern boxes to cals
' for the plan-wide recalculation.
#Region "Imports 宣言"
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
#End Region

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

#Region "子供の教育計算処理"
    ''' <summary>
    ''' Saves an edit to the third pre-university (大学準備) field, then rebuilds the raised cost, the
    ''' 大学準備 total and the overall totals, which leave the 大学準備 years out in every handler.
    ''' Finally it refreshes Form1 and recalculates the plan.
    ''' </summary>
    Private Sub preuni3_val_text_Validated(sender As System.Object, e As System.EventArgs) Handles preuni3_val_text.Validated
        ' EndEdit pushes the value still pending in the bound control into the current row;
        ' without it UpdateAll would not see the edit.
        ChildedutblBindingSource.EndEdit()
        ' The save has to come before the GetData calls below, because they read from the database
        ' rather than from MoneyDataSet.
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        Dim child_edu_flags As moneyDataSet.child_edu_tblDataTable
        ' Rows are keyed by family number, pattern number and edu_type. Every "(0)" index in this
        ' handler assumes the lookup returned at least one row, and an empty table throws.
        child_edu_flags = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        Dim pat_flags As moneyDataSet.fam_pat_tblDataTable
        pat_flags = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim base_date_array() As String = Split(pat_flags(0).base_date, "/")

        Dim inc_flags As moneyDataSet.increase_budget_pay_tblDataTable
        inc_flags = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' education_up_per is a yearly percentage, so 2 means 2% growth per year.
        Dim per_value As Decimal = inc_flags(0).education_up_per


        Dim famstru_flags As moneyDataSet.fam_stru_tblDataTable
        ' The child's family-structure row is found through child_edu_fs_no of the first education
        ' row, and its age drives the number of growth years.
        famstru_flags = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_fs_no)

        Dim preuni3_value As Integer = box_val(preuni3_val_text)
        Dim preuni3_upval As Integer
        ' The offset here is 4 and in the preuni4 handler it is 3. For a child aged 10 this gives
        ' 23 - 10 - 4 = 9 years. Past age 19 the exponent turns negative and the raised value ends
        ' up below the entered one.
        Dim up_year As Integer = (23 - famstru_flags(0).age - 4)
        ' Decimal raised to an Integer power yields a Double, which is rounded into the Integer.
        ' With 2% over 9 years, 100000 × 1.02^9 ≈ 119509.26, which is stored as 119509.
        preuni3_upval = (1 + (per_value / 100)) ^ up_year * preuni3_value
        ' Only the raised value goes through this dedicated update. The plain value already
        ' reached the database through UpdateAll.
        Child_edu_tblTableAdapter.preuni3_upval_up(preuni3_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_no)

        ' A blank box counts as 0. The total passes through the label's text and is parsed back
        ' on the next line.
        preuni_all_val.Text = box_val(preuni1_val_text) + box_val(preuni2_val_text) + box_val(preuni3_val_text) + box_val(preuni4_val_text) + box_val(preuni5_val_text) + box_val(preuni6_val_text)
        ' The six-box sum is written to the same row that is identified by child_edu_no.
        Child_edu_tblTableAdapter.preuni_school_val_up(CInt(preuni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_no)

        Dim all_val As Integer             '合計,表示用
        Dim all_upval As Integer           '合計,DB保存用
        Dim child_edu_flag As moneyDataSet.child_edu_tblDataTable
        ' The rows are read again so that the sums below reflect everything written since the
        ' first read.
        child_edu_flag = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        If child_edu_flag.Rows.Count > 0 Then
            ' Each pass overwrites both sums, so with several rows the totals come from the last
            ' row. With no rows both stay 0.
            For i = 0 To child_edu_flag.Rows.Count - 1
                all_val = child_edu_flag(i).kind1_val + child_edu_flag(i).kind2_val + child_edu_flag(i).kind3_val + child_edu_flag(i).kind4_val + child_edu_flag(i).kind5_val + child_edu_flag(i).kind6_val + child_edu_flag(i).ele1_val + child_edu_flag(i).ele2_val + child_edu_flag(i).ele3_val + child_edu_flag(i).ele4_val + child_edu_flag(i).ele5_val + child_edu_flag(i).ele6_val + child_edu_flag(i).mid1_val + child_edu_flag(i).mid2_val + child_edu_flag(i).mid3_val + child_edu_flag(i).high1_val + child_edu_flag(i).high2_val + child_edu_flag(i).high3_val + child_edu_flag(i).uni1_val + child_edu_flag(i).uni2_val + child_edu_flag(i).uni3_val + child_edu_flag(i).uni4_val + child_edu_flag(i).uni5_val + child_edu_flag(i).uni6_val
                all_upval = child_edu_flag(i).kind1_upval + child_edu_flag(i).kind2_upval + child_edu_flag(i).kind3_upval + child_edu_flag(i).kind4_upval + child_edu_flag(i).kind5_upval + child_edu_flag(i).kind6_upval + child_edu_flag(i).ele1_upval + child_edu_flag(i).ele2_upval + child_edu_flag(i).ele3_upval + child_edu_flag(i).ele4_upval + child_edu_flag(i).ele5_upval + child_edu_flag(i).ele6_upval + child_edu_flag(i).mid1_upval + child_edu_flag(i).mid2_upval + child_edu_flag(i).mid3_upval + child_edu_flag(i).high1_upval + child_edu_flag(i).high2_upval + child_edu_flag(i).high3_upval + child_edu_flag(i).uni1_upval + child_edu_flag(i).uni2_upval + child_edu_flag(i).uni3_upval + child_edu_flag(i).uni4_upval + child_edu_flag(i).uni5_upval + child_edu_flag(i).uni6_upval
            Next
        End If

        ' The Integer totals become label text through implicit string conversion.
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval

        ' Both totals are written to the row named by child_edu_no of the first row from the
        ' earlier read.
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_no)
        ' Refilling the form's own table makes the bound controls show the values just written by
        ' the direct updates.
        Child_edu_tblTableAdapter.Fill(MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' edu_type picks which of Form1's eight child tables is refilled. A value outside 1–8
        ' refills none of them, and non-numeric text throws InvalidCastException.
        If CDbl(edu_type.Text) = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If

        ' The text boxes themselves, not their text, are handed to cals before chi_edu_all_cal is
        ' called with Form1.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)

    End Sub

    ''' <summary>
    ''' Handles the fourth pre-university box the same way as the preuni3 handler. It differs only
    ''' in the field it raises and in a growth offset of 3 instead of 4.
    ''' </summary>
    Private Sub preuni4_val_text_Validated(sender As System.Object, e As System.EventArgs) Handles preuni4_val_text.Validated
        ' As above, the pending edit must be committed before the save so that the new amount is
        ' written.
        ChildedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        Dim child_edu_flags As moneyDataSet.child_edu_tblDataTable
        ' Index 0 on this result and on the lookups below throws when no row matches.
        child_edu_flags = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        Dim pat_flags As moneyDataSet.fam_pat_tblDataTable
        pat_flags = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim base_date_array() As String = Split(pat_flags(0).base_date, "/")

        Dim inc_flags As moneyDataSet.increase_budget_pay_tblDataTable
        inc_flags = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' The percentage is applied once per remaining year in the compounding below.
        Dim per_value As Decimal = inc_flags(0).education_up_per

        Dim famstru_flags As moneyDataSet.fam_stru_tblDataTable
        ' The age comes from the structure row linked through the first education row.
        famstru_flags = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_fs_no)

        Dim preuni4_value As Integer = box_val(preuni4_val_text)
        Dim preuni4_upval As Integer
        ' For a child aged 10 this is 23 - 10 - 3 = 10 years. At 2%, 100000 × 1.02^10 ≈ 121899.44,
        ' which is stored as 121899.
        Dim up_year As Integer = (23 - famstru_flags(0).age - 3)
        preuni4_upval = (1 + (per_value / 100)) ^ up_year * preuni4_value
        ' The rounded raised value is written only to the preuni4 raised field of the row
        ' identified by child_edu_no.
        Child_edu_tblTableAdapter.preuni4_upval_up(preuni4_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_no)

        ' A blank box counts as 0 here too, and the label's text is parsed back by CInt on the
        ' next line.
        preuni_all_val.Text = box_val(preuni1_val_text) + box_val(preuni2_val_text) + box_val(preuni3_val_text) + box_val(preuni4_val_text) + box_val(preuni5_val_text) + box_val(preuni6_val_text)
        Child_edu_tblTableAdapter.preuni_school_val_up(CInt(preuni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_no)

        Dim all_val As Integer             '合計,表示用
        Dim all_upval As Integer           '合計,DB保存用
        Dim child_edu_flag As moneyDataSet.child_edu_tblDataTable
        ' The re-read picks up the raised value and the pre-university total written just above.
        child_edu_flag = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        If child_edu_flag.Rows.Count > 0 Then
            ' As in the preuni3 handler, only the last row's sums survive the loop, and no rows
            ' leaves both totals at 0.
            For i = 0 To child_edu_flag.Rows.Count - 1
                all_val = child_edu_flag(i).kind1_val + child_edu_flag(i).kind2_val + child_edu_flag(i).kind3_val + child_edu_flag(i).kind4_val + child_edu_flag(i).kind5_val + child_edu_flag(i).kind6_val + child_edu_flag(i).ele1_val + child_edu_flag(i).ele2_val + child_edu_flag(i).ele3_val + child_edu_flag(i).ele4_val + child_edu_flag(i).ele5_val + child_edu_flag(i).ele6_val + child_edu_flag(i).mid1_val + child_edu_flag(i).mid2_val + child_edu_flag(i).mid3_val + child_edu_flag(i).high1_val + child_edu_flag(i).high2_val + child_edu_flag(i).high3_val + child_edu_flag(i).uni1_val + child_edu_flag(i).uni2_val + child_edu_flag(i).uni3_val + child_edu_flag(i).uni4_val + child_edu_flag(i).uni5_val + child_edu_flag(i).uni6_val
                all_upval = child_edu_flag(i).kind1_upval + child_edu_flag(i).kind2_upval + child_edu_flag(i).kind3_upval + child_edu_flag(i).kind4_upval + child_edu_flag(i).kind5_upval + child_edu_flag(i).kind6_upval + child_edu_flag(i).ele1_upval + child_edu_flag(i).ele2_upval + child_edu_flag(i).ele3_upval + child_edu_flag(i).ele4_upval + child_edu_flag(i).ele5_upval + child_edu_flag(i).ele6_upval + child_edu_flag(i).mid1_upval + child_edu_flag(i).mid2_upval + child_edu_flag(i).mid3_upval + child_edu_flag(i).high1_upval + child_edu_flag(i).high2_upval + child_edu_flag(i).high3_upval + child_edu_flag(i).uni1_upval + child_edu_flag(i).uni2_upval + child_edu_flag(i).uni3_upval + child_edu_flag(i).uni4_upval + child_edu_flag(i).uni5_upval + child_edu_flag(i).uni6_upval
            Next
        End If

        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval

        ' The totals go to the first row's child_edu_no, matching the earlier updates in this
        ' handler.
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_flags(0).child_edu_no)
        ' Refilling the table brings the directly updated fields back into the bound controls.
        Child_edu_tblTableAdapter.Fill(MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' Only edu_type values 1 to 8 refresh a table on Form1.
        If CDbl(edu_type.Text) = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If

        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' The plan recalculation runs last, after every stored value and Form1 table has been
        ' updated.
        cals.chi_edu_all_cal(Form1)

    End Sub

#End Region


End Class
