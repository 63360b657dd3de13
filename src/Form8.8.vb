' Handles validation of the second ele amount box. It saves the user's edit, computes that
' amount's inflated value, writes it back, and recomputes the stage subtotal and the overall
' totals. It then refreshes Form1's eight child-education tables for the current status_type and
' runs the matching cals routine. The four key boxes (family_no_text, fami_pat_no_text, edu_type,
' status_type) are read by every query and update, so they must hold the current record's keys
' before this handler fires.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each step below depends on the previous one having reached the database, so reordering the
    ''' saves, updates and re-reads changes which values end up in the totals.
    ''' </summary>
    Private Sub ele2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele2_val_text.Validated

        '----------------------兒童教育費用----------------------
        Me.EmechiedutblBindingSource.EndEdit()         '更新
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        ' Only row 0 is used. Its emergency_pat_no and child_edu_no identify the row for every
        ' update in this handler, and an empty result makes Item(0) throw.
        Dim el2_tbl As moneyDataSet.eme_chi_edu_tblDataTable = Me.Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)
        Dim little_tbl_1 As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text)
        Dim pat_arr As String() = Split(little_tbl_1.Item(0).base_date, "/")
        '兒童教育費用增額比率
        Dim tbl_p As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text)
        ' This is a yearly percentage, so a stored 3 means 3 percent growth per year.
        Dim edu_per As Decimal = tbl_p.Item(0).education_up_per

        ' The family-structure row is found through the education row's child_edu_fs_no, and its
        ' age drives the number of growth years.
        Dim this_struc_tbl As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text, el2_tbl.Item(0).child_edu_fs_no)
        ' An empty box counts as 0.
        Dim ele2_val As Integer = box_val(Me.ele2_val_text.Text)

        Dim up_pat_edu_val As Integer
        ' The year count is 7 minus age: age 3 gives 4 years and age 7 gives 0, leaving the amount
        ' unchanged. Ages above 7 give a negative exponent, which shrinks the amount.
        Dim edu_years As Integer = (12 - this_struc_tbl.Item(0).age) - 5
        ' This compounds the amount: 10000 at 3 percent over 4 years gives 10000 * 1.03^4 =
        ' 11255.0881. Storing that in an Integer rounds it to 11255.
        up_pat_edu_val = (Math.Pow(Convert.ToDouble(1 + (edu_per / 100)), edu_years)) * ele2_val
        ' The inflated value is written to the row located by el2_tbl's two ids, separately from
        ' the raw amount saved via UpdateAll.
        Me.Eme_chi_edu_tblTableAdapter.ele2_upval_up(up_pat_edu_val, Me.family_no_text.Text, Me.fami_pat_no_text.Text, el2_tbl.Item(0).emergency_pat_no, el2_tbl.Item(0).child_edu_no)

        '支出合計
        Me.ele_all_val.Text = box_val(Me.ele1_val_text.Text) + box_val(Me.ele2_val_text.Text) + box_val(Me.ele3_val_text.Text) + box_val(Me.ele4_val_text.Text) + box_val(Me.ele5_val_text.Text) + box_val(Me.ele6_val_text.Text)
        ' The six ele fields are summed into the school-stage total. A blank box among them counts
        ' as 0.
        Me.Eme_chi_edu_tblTableAdapter.ele_school_val_up(Me.ele_all_val.Text, Me.family_no_text.Text, Me.fami_pat_no_text.Text, el2_tbl.Item(0).emergency_pat_no, el2_tbl.Item(0).child_edu_no)

        ' Both accumulators start at 0, so an empty re-read leaves 0 in both total boxes and in
        ' the stored totals.
        Dim temp_total_val_up As Integer
        Dim temp_year_total_val_up As Integer
        ' The rows are re-read after the two updates above, so the new ele2_upval and school-stage
        ' value are part of the sums.
        Dim um As moneyDataSet.eme_chi_edu_tblDataTable = Me.Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)
        If um.Rows.Count > 0 Then
            ' Each pass assigns rather than adds, so the values that survive the loop come from
            ' the last row returned.
            For j As Integer = 0 To um.Rows.Count - 1
                ' This adds the 24 raw amount columns: six kind, six ele, three mid, three high
                ' and six uni.
                temp_total_val_up = um.Item(j).kind1_val + _
um.Item(j).kind2_val + um.Item(j).kind3_val + um.Item(j).kind4_val + um.Item(j).kind5_val + um.Item(j).kind6_val + um.Item(j).ele1_val + um.Item(j).ele2_val + um.Item(j).ele3_val + _
um.Item(j).ele4_val + um.Item(j).ele5_val + um.Item(j).ele6_val + um.Item(j).mid1_val + um.Item(j).mid2_val + um.Item(j).mid3_val + um.Item(j).high1_val + _
um.Item(j).high2_val + um.Item(j).high3_val + um.Item(j).uni1_val + um.Item(j).uni2_val + um.Item(j).uni3_val + um.Item(j).uni4_val + um.Item(j).uni5_val + um.Item(j).uni6_val
                ' This adds the same 24 slots using their _upval columns, which hold the
                ' growth-adjusted amounts.
                temp_year_total_val_up = um.Item(j).kind1_upval + _
um.Item(j).kind2_upval + um.Item(j).kind3_upval + um.Item(j).kind4_upval + um.Item(j).kind5_upval + um.Item(j).kind6_upval + um.Item(j).ele1_upval + um.Item(j).ele2_upval + um.Item(j).ele3_upval + _
um.Item(j).ele4_upval + um.Item(j).ele5_upval + um.Item(j).ele6_upval + um.Item(j).mid1_upval + um.Item(j).mid2_upval + um.Item(j).mid3_upval + um.Item(j).high1_upval + _
um.Item(j).high2_upval + um.Item(j).high3_upval + um.Item(j).uni1_upval + um.Item(j).uni2_upval + um.Item(j).uni3_upval + um.Item(j).uni4_upval + um.Item(j).uni5_upval + um.Item(j).uni6_upval
            Next
        End If
        ' The Integer totals are converted to text for display.
        Me.chi_edu_all_val_text.Text = temp_total_val_up
        Me.chi_edu_all_upval_text.Text = temp_year_total_val_up

        ' Both totals are persisted on the same row that received the ele2 update.
        Me.Eme_chi_edu_tblTableAdapter.all_val_up(temp_total_val_up, Me.family_no_text.Text, Me.fami_pat_no_text.Text, el2_tbl.Item(0).emergency_pat_no, el2_tbl.Item(0).child_edu_no)
        Me.Eme_chi_edu_tblTableAdapter.upall_val_up(temp_year_total_val_up, Me.family_no_text.Text, Me.fami_pat_no_text.Text, el2_tbl.Item(0).emergency_pat_no, el2_tbl.Item(0).child_edu_no)
        ' The table is refilled so controls bound to MoneyDataSet show the values just written
        ' through the adapter.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)

        ' cals receives the text box controls themselves, so its later reads see whatever these
        ' boxes hold at that time.
        cals.plan_sel_family_no = Me.family_no_text
        cals.sel_fami_pat_no = Me.fami_pat_no_text

        '兒童教育費用計算函數
        If Me.status_type.Text = 1 Then
            '教育費用的家庭成員（備考欄）欄位 -子女教育資金.主版
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Each of the eight tables on Form1 is refilled with only the family and pattern keys.
            ' The fills must finish before the cals routine reads Form1's data.
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' This runs after all eight fills, so the calculation works on the refreshed Form1
            ' tables.
            cals.maineme_chi_edu_all_cal(Form1)

        ElseIf Me.status_type.Text = 2 Then
            '教育費用的家庭成員（備考欄）欄位  -子女教育資金.副版
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' status_type 2 uses the tbl2 set; the text is compared numerically, so non-numeric
            ' text raises a conversion error at the If.
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' The sub calculation reads the tbl2 tables just filled on Form1.
            cals.subeme_chi_edu_all_cal(Form1)

        ElseIf Me.status_type.Text = 3 Then
            '教育費用的家庭成員（備考欄）欄位  -子女教育資金.附帶.主版 
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' status_type 3 refreshes the tbl3 set with the same two keys.
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' The inc calculation follows the tbl3 fills in the same order as the other branches.
            cals.maininc_chi_edu_all_cal(Form1)

        ElseIf Me.status_type.Text = 4 Then
            '教育費用的家庭成員（備考欄）欄位  -子女教育資金.附帶.副版
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' status_type 4 refreshes the tbl4 set. Any value other than 1 to 4 skips every Form1
            ' refresh and cals call.
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' This is the last step of the handler; the local totals and database writes above are
            ' already complete whichever branch runs.
            cals.subinc_chi_edu_all_cal(Form1)


        End If

        '----------------------兒童教育費用----------------------

    End Sub
End Class
