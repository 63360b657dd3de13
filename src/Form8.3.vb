' When the third kindergarten-year amount is edited, the handler saves it, recomputes its inflated
' value and the child's education totals in the database, and then refreshes summary tables on
' Form1. It first commits the bound edit, then reads three things through separate adapters: the
' child's education rows, the education growth percentage and the child's age. It writes the
' inflated value and the kindergarten total back by key, re-reads the rows to rebuild the grand
' totals, and refills this form's grid. Finally it gives the cals module the current family and
' plan and, depending on status_type, refills eight Form1 tables and runs the matching cals
' calculation.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every query below reads row 0, so each one must return at least one row for the current
    ''' family, plan, edu_type and status_type. If any returns none, indexing the empty table throws
    ''' and the later updates are not made.
    ''' </summary>
    Private Sub kind3_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind3_val_text.Validated
        ' EndEdit pushes the text box value into the bound row before UpdateAll writes the
        ' dataset. Without it, the database would still hold the old kind3_val, and the sums read
        ' back later would miss the edit.
        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)
        Dim pt_data1 As MoneyDataSet.eme_chi_edu_tblDataTable
        pt_data1 = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim pt_data2 As MoneyDataSet.fam_pat_tblDataTable
        pt_data2 = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date() As String = Split(pt_data2(0).base_date, "/")
        Dim pt_data3 As MoneyDataSet.increase_budget_pay_tblDataTable
        pt_data3 = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' The rate is a percentage, so a stored 3 means 3 percent growth per year in the formula
        ' below.
        Dim education_up_per As Decimal = pt_data3(0).education_up_per
        Dim pt_data4 As MoneyDataSet.fam_stru_tblDataTable
        ' The child_edu_fs_no from the first education row picks the family-structure member whose
        ' age sets the exponent.
        pt_data4 = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, pt_data1(0).child_edu_fs_no)
        Dim kind3_interval As Integer
        ' An empty box counts as 0.
        Dim kind3_val As Integer = box_val(kind3_val_text.Text)
        Dim kind3_upval As Integer

        ' The interval works out to 2 minus the age: age 0 gives 2 years, age 2 gives 0 (no
        ' growth), and an older child gives a negative exponent that shrinks the amount.
        kind3_interval = 6 - pt_data4(0).age - 4

        ' Worked number: with education_up_per 3, age 0 and kind3_val 10000, 1.03 ^ 2 * 10000 =
        ' 10609. The Double result is converted to Integer on assignment, so any fraction is
        ' rounded away.
        kind3_upval = (1 + education_up_per / 100) ^ (kind3_interval) * kind3_val


        ' The update is keyed by the emergency plan and child numbers taken from the first row
        ' read at the start, so it changes that one record.
        Eme_chi_edu_tblTableAdapter.kind3_upval_up(CDec(kind3_upval), family_no_text.Text, fami_pat_no_text.Text, pt_data1(0).emergency_pat_no, pt_data1(0).child_edu_no)
        ' Adds the six kindergarten years from the text boxes, not from the database. An empty box
        ' counts as 0.
        kind_all_val.Text = box_val(kind1_val_text.Text) + box_val(kind2_val_text.Text) + box_val(kind3_val_text.Text) + box_val(kind4_val_text.Text) + box_val(kind5_val_text.Text) + box_val(kind6_val_text.Text)
        Eme_chi_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, pt_data1(0).emergency_pat_no, pt_data1(0).child_edu_no) ' 顯示更動過的消費項目的總和
        Dim chi_edu_all_val As Integer
        Dim chi_edu_all_upval As Integer
        Dim pt_data11 As MoneyDataSet.eme_chi_edu_tblDataTable
        ' The rows are read again because pt_data1 was fetched before the two updates above and
        ' still holds the old kind3_upval and kindergarten total.
        pt_data11 = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' With no rows, both totals stay 0, and 0 is what gets shown and written back below.
        If pt_data11.Rows.Count > 0 Then
            ' Each pass assigns rather than adds, so after the loop the totals hold the sums of
            ' the last row returned. Each total spans the 24 yearly columns from kindergarten to
            ' university.
            For k = 0 To pt_data11.Rows.Count - 1
                chi_edu_all_val = pt_data11(k).kind1_val + pt_data11(k).kind2_val + pt_data11(k).kind3_val + pt_data11(k).kind4_val + pt_data11(k).kind5_val + pt_data11(k).kind6_val _
 + pt_data11(k).ele1_val + pt_data11(k).ele2_val + pt_data11(k).ele3_val + pt_data11(k).ele4_val + pt_data11(k).ele5_val + pt_data11(k).ele6_val _
 + pt_data11(k).mid1_val + pt_data11(k).mid2_val + pt_data11(k).mid3_val + pt_data11(k).high1_val + pt_data11(k).high2_val + pt_data11(k).high3_val _
 + pt_data11(k).uni1_val + pt_data11(k).uni2_val + pt_data11(k).uni3_val + pt_data11(k).uni4_val + pt_data11(k).uni5_val + pt_data11(k).uni6_val
                chi_edu_all_upval = pt_data11(k).kind1_upval + pt_data11(k).kind2_upval + pt_data11(k).kind3_upval + pt_data11(k).kind4_upval + pt_data11(k).kind5_upval + pt_data11(k).kind6_upval _
 + pt_data11(k).ele1_upval + pt_data11(k).ele2_upval + pt_data11(k).ele3_upval + pt_data11(k).ele4_upval + pt_data11(k).ele5_upval + pt_data11(k).ele6_upval _
 + pt_data11(k).mid1_upval + pt_data11(k).mid2_upval + pt_data11(k).mid3_upval + pt_data11(k).high1_upval + pt_data11(k).high2_upval + pt_data11(k).high3_upval _
 + pt_data11(k).uni1_upval + pt_data11(k).uni2_upval + pt_data11(k).uni3_upval + pt_data11(k).uni4_upval + pt_data11(k).uni5_upval + pt_data11(k).uni6_upval
            Next
        End If

        ' The Integer totals become text through implicit conversion when assigned to the boxes.
        chi_edu_all_val_text.Text = chi_edu_all_val
        chi_edu_all_upval_text.Text = chi_edu_all_upval

        ' Both totals are stored under the same keys as the earlier updates. The Fill that follows
        ' then reloads this form's table so the bound controls show what the database now holds.
        Eme_chi_edu_tblTableAdapter.all_val_up(CDec(chi_edu_all_val), family_no_text.Text, fami_pat_no_text.Text, pt_data1(0).emergency_pat_no, pt_data1(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(chi_edu_all_upval), family_no_text.Text, fami_pat_no_text.Text, pt_data1(0).emergency_pat_no, pt_data1(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' 因為影響 maineme_chi_edu_all_cal 這個 sub, 所以整個 Form1 的診斷表會自動影響表( eme_chi_edu_sche_tbl ), 因此要更新相關聯的表資料 

        cals.plan_sel_family_no = family_no_text
        ' These two assignments hand cals the current family and plan controls before any of its
        ' calculations run, so they must stay ahead of the branch below.
        cals.sel_fami_pat_no = fami_pat_no_text

        ' status_type selects which group of eight Form1 tables is reloaded and which cals routine
        ' recomputes from them. The tables are filled before the call so the routine reads fresh
        ' data. Values other than 1 to 4 refresh nothing, and non-numeric text makes CDbl throw.
        If CDbl(status_type.Text) = 1 Then
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)

            ' Each branch passes Form1 itself, so the routine works on the tables just refilled in
            ' that form's dataset.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf CDbl(status_type.Text) = 2 Then
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, family_no_text.Text, fami_pat_no_text.Text)

            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, family_no_text.Text, fami_pat_no_text.Text)

            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf CDbl(status_type.Text) = 3 Then
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, family_no_text.Text, fami_pat_no_text.Text)

            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf CDbl(status_type.Text) = 4 Then
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, family_no_text.Text, fami_pat_no_text.Text)

            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, family_no_text.Text, fami_pat_no_text.Text)

            ' Status 4 reloads the tbl4 group and finishes with subinc_chi_edu_all_cal, mirroring
            ' the three branches above.
            cals.subinc_chi_edu_all_cal(Form1)
        End If

    End Sub
End Class
