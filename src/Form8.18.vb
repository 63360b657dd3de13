' When the third high-school-year amount box loses focus, this handler saves it, projects that
' amount forward with a yearly education growth rate, and recomputes the child's high-school and
' all-stage education totals. It reads the family plan's growth percentage and the child's age,
' writes the grown value and the totals back through stored queries on the education-cost table
' adapter, and reloads the form's table. It then refills the eight tables on Form1 matching the
' status code and calls the matching summary routine in cals, so the main screen reflects the
' change.
Imports System.Data.OleDb.OleDbDataAdapter
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbConnection
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub high3_val_text_Validated(sender As Object, e As EventArgs) Handles high3_val_text.Validated
        ' The edit is committed to the dataset row before UpdateAll; otherwise the value just
        ' typed would still be pending in the binding source and would not reach the database.
        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)
        Dim CalData As moneyDataSet.eme_chi_edu_tblDataTable
        ' Each query below reads row (0) of its result, so every lookup assumes at least one
        ' matching row exists; an empty result throws on the index.
        CalData = Me.Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim CalData1 As moneyDataSet.fam_pat_tblDataTable
        CalData1 = Me.Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)

        Dim st_for As String = CalData1(0).base_date
        Dim ar() As String = Split(st_for, "/")

        Dim fund As moneyDataSet.increase_budget_pay_tblDataTable
        fund = Me.Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' Growth rate as a percentage per year, so 2 means 2%.
        Dim ratio As Decimal = fund(0).education_up_per


        Dim CalData2 As moneyDataSet.fam_stru_tblDataTable
        ' The child's family-structure row is chosen by the first education row's child_edu_fs_no,
        ' and its age sets the number of growth years.
        CalData2 = Me.Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, (CalData(0).child_edu_fs_no))

        ' An empty box counts as 0.
        Dim high3_num As Double
        Double.TryParse(high3_val_text.Text, high3_num)
        ' Assigning the Double to an Integer rounds it to the nearest whole number, so 1234.5
        ' becomes 1234 and 1235.5 becomes 1236 (banker's rounding).
        Dim byval0 As Integer = high3_num


        Dim high3_upval As Integer

        Dim dayup As Integer
        ' The exponent is 17 minus the child's age. Age 17 gives 0, so the amount stays unchanged,
        ' and an older child gives a negative exponent, which shrinks the amount.
        dayup = 18 - CalData2(0).age
        dayup = dayup - 1

        ' For example, byval0 = 100000, ratio = 2 and age 10 give dayup = 7 and 100000 × 1.02^7 ≈
        ' 114868.57, which is stored as 114869.
        high3_upval = byval0 * (1 + ratio / 100) ^ dayup

        Me.Eme_chi_edu_tblTableAdapter.high3_upval_up(high3_upval, family_no_text.Text, fami_pat_no_text.Text, CalData(0).emergency_pat_no, CalData(0).child_edu_no)
        ' The high-school total adds the unprojected third-year amount, not the grown one, to the
        ' other two year boxes as converted by box_val.
        high_all_val.Text = box_val(high1_val_text.Text) + box_val(high2_val_text.Text) + byval0
        ' Both writes are keyed by the emergency and child-education numbers of the first row read
        ' earlier.
        Me.Eme_chi_edu_tblTableAdapter.high_school_val_up(high_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, CalData(0).emergency_pat_no, CalData(0).child_edu_no)



        Dim chi_edu_all_val, chi_edu_all_upval As Integer
        Dim CalData0 As moneyDataSet.eme_chi_edu_tblDataTable
        ' The rows are read again after the writes above, so the sums include the new third-year
        ' amounts.
        CalData0 = Me.Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        If CalData0.Rows.Count > 0 Then
            ' Each pass overwrites both totals, so after the loop they hold the sums of the last
            ' row only. With no rows, both stay at 0.
            For x4 As Integer = 0 To CalData0.Rows.Count - 1
                ' This plain sum covers 24 stage amounts, from kind1 through uni6; upval below
                ' sums their grown counterparts in the same order.
                chi_edu_all_val = CalData0(x4).kind1_val + CalData0(x4).kind2_val + CalData0(x4).kind3_val + CalData0(x4).kind4_val + CalData0(x4).kind5_val + CalData0(x4).kind6_val + CalData0(x4).ele1_val + CalData0(x4).ele2_val + CalData0(x4).ele3_val + CalData0(x4).ele4_val + CalData0(x4).ele5_val + CalData0(x4).ele6_val + CalData0(x4).mid1_val + CalData0(x4).mid2_val + CalData0(x4).mid3_val + CalData0(x4).high1_val + CalData0(x4).high2_val + CalData0(x4).high3_val + CalData0(x4).uni1_val + CalData0(x4).uni2_val + CalData0(x4).uni3_val + CalData0(x4).uni4_val + CalData0(x4).uni5_val + CalData0(x4).uni6_val
                chi_edu_all_upval = CalData0(x4).kind1_upval + CalData0(x4).kind2_upval + CalData0(x4).kind3_upval + CalData0(x4).kind4_upval + CalData0(x4).kind5_upval + CalData0(x4).kind6_upval + CalData0(x4).ele1_upval + CalData0(x4).ele2_upval + CalData0(x4).ele3_upval + CalData0(x4).ele4_upval + CalData0(x4).ele5_upval + CalData0(x4).ele6_upval + CalData0(x4).mid1_upval + CalData0(x4).mid2_upval + CalData0(x4).mid3_upval + CalData0(x4).high1_upval + CalData0(x4).high2_upval + CalData0(x4).high3_upval + CalData0(x4).uni1_upval + CalData0(x4).uni2_upval + CalData0(x4).uni3_upval + CalData0(x4).uni4_upval + CalData0(x4).uni5_upval + CalData0(x4).uni6_upval

            Next
        End If
        chi_edu_all_val_text.Text = chi_edu_all_val
        chi_edu_all_upval_text.Text = chi_edu_all_upval


        ' The totals are stored against the first row's keys, although they were summed from the
        ' last row.
        Me.Eme_chi_edu_tblTableAdapter.all_val_up(chi_edu_all_val, family_no_text.Text, fami_pat_no_text.Text, CalData(0).emergency_pat_no, CalData(0).child_edu_no)
        Me.Eme_chi_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, family_no_text.Text, fami_pat_no_text.Text, CalData(0).emergency_pat_no, CalData(0).child_edu_no)

        ' Refilling the form's table makes its bound controls show the values just written by the
        ' stored queries, not the stale cached rows.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' The text box controls themselves are handed to cals, not copies of their text.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' The status text is compared with a number, so it must convert to one. Codes 1 to 4 each
        ' refresh their own eight tables on Form1 and run a different cals summary, and any other
        ' code refreshes nothing on Form1.
        If status_type.Text = 1 Then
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
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Status 2 uses the sub variant of the routine that status 1 calls as main.
            cals.subeme_chi_edu_all_cal(Form1)


        ElseIf status_type.Text = 3 Then
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Status 3 uses the main inc summary.
            cals.maininc_chi_edu_all_cal(Form1)



        ElseIf status_type.Text = 4 Then
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Status 4 uses the sub inc summary, which pairs with status 3 as status 2 pairs with
            ' status 1.
            cals.subinc_chi_edu_all_cal(Form1)


        End If


    End Sub
End Class
