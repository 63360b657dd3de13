' Recomputes and saves education cost figures for one child plan when the user leaves the third
' middle-school box or the first high-school box. Each handler first commits the binding source
' and writes the whole dataset back, so the database queries that follow see the new entry. It
' then grows the entered amount by the plan's education increase rate over the years until that
' school year and stores it. Next it rebuilds the stage subtotal and the row's grand totals
' through the table adapter's update queries, and reloads both this form's table and the matching
' table on Form1. Last, it hands the family and plan text boxes to cals and calls chi_edu_all_cal
' with Form1.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets high1_val_text_Validated attach through its Handles clause; in this file
    ''' high2_val_text and high3_val_text are only read for the subtotal, which high_all_val
    ''' displays.
    ''' </summary>
    Friend WithEvents high1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents high2_val_text As System.Windows.Forms.TextBox
    Friend WithEvents high_all_val As System.Windows.Forms.Label
    Friend WithEvents high3_val_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every lookup below is keyed by family_no_text and fami_pat_no_text and reads row 0, so each
    ''' needs at least one row; otherwise an IndexOutOfRangeException stops the handler after the
    ''' dataset has already been saved.
    ''' </summary>
    Private Sub mid3_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles mid3_val_text.Validated
        Dim child_edu_tbl_fs_no_data As MoneyDataSet.child_edu_tblDataTable
        Dim fam_pat_tbl_base_data_data As MoneyDataSet.fam_pat_tblDataTable
        Dim fam_str_age_data As MoneyDataSet.fam_stru_tblDataTable
        Dim increase_budget_pay_tbl_edu_periodic_pay_data As MoneyDataSet.increase_budget_pay_tblDataTable
        Dim data_arr As String()
        Dim edu_periodic_pay As Decimal
        Dim fs_age As Integer
        Dim paraMid_all_val As Integer
        Dim fin_cal As Integer

        ' The save must run before the queries below: the totals loop reads mid3_val back from the
        ' database, so without it the grand total would miss the value just typed.
        ChildedutblBindingSource.EndEdit()                              '将childedutbl数据库的data保存在ChildedutblBindingSource中
        TableAdapterManager1.UpdateAll(Me.MoneyDataSet)                 '对Me.MoneyDataSet进行数据库更新

        '先选出出各家庭名下学生
        child_edu_tbl_fs_no_data = Me.Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        fam_pat_tbl_base_data_data = Me.Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        data_arr = Split(fam_pat_tbl_base_data_data(0).base_date, "/")
        increase_budget_pay_tbl_edu_periodic_pay_data = Me.Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' The rate is a percentage taken from the first increase row for this family and plan, so
        ' 2 means 2% a year.
        edu_periodic_pay = increase_budget_pay_tbl_edu_periodic_pay_data(0).education_up_per
        ' The age comes from the family-structure row matching the child_edu_fs_no of the first
        ' child row returned.
        fam_str_age_data = Me.Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_fs_no)
        ' An empty box counts as 0. A fractional entry is rounded to a whole amount.
        paraMid_all_val = box_val(mid3_val_text)
        ' Years of growth before this school year: a child aged 10 gives 15 - 10 - 1 = 4. At age
        ' 14 the count is 0 and the factor is 1; above that the exponent goes negative and shrinks
        ' the amount.
        fs_age = 15 - fam_str_age_data(0).age - 1
        ' The ^ operator yields a Double, and assigning it to an Integer rounds to the nearest
        ' whole number with ties to even. With rate 2, age 10 and 100000 entered: 1.02^4 =
        ' 1.08243216, times 100000 is 108243.216, stored as 108243.
        fin_cal = (1 + edu_periodic_pay / 100) ^ fs_age * paraMid_all_val
        ' This query writes straight to the database, keyed by the first row's child_edu_no, so
        ' the dataset does not hold the new value until the Fill further down.
        Me.Child_edu_tblTableAdapter.mid3_upval_up(fin_cal, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_no)

        ' Rebuilds the middle-school subtotal from all three boxes. An empty one counts as 0.
        mid_all_val.Text = box_val(mid1_val_text) + box_val(mid2_val_text) + box_val(mid3_val_text)
        ' The label text just displayed is what gets stored as the middle-school subtotal.
        Me.Child_edu_tblTableAdapter.mid_school_val_up(mid_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_no)

        Dim cc1 As Integer
        Dim child_edu_tbl_SUM_tol As Integer
        Dim child_edu_tbl_up_tol As Integer
        Dim childedutblDr As MoneyDataSet.child_edu_tblDataTable

        ' Re-reading after the save and the update queries lets the sums include both the new mid3
        ' entry and its grown value.
        childedutblDr = Me.Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        If childedutblDr.Rows.Count > 0 Then
            For cc1 = 0 To childedutblDr.Rows.Count - 1
                ' Adds the 24 stored amounts: six kind, six ele, three mid, three high and six uni
                ' columns. The result goes into an Integer, so a sum beyond its range throws an
                ' OverflowException.
                child_edu_tbl_SUM_tol = childedutblDr(cc1).kind1_val + childedutblDr(cc1).kind2_val + childedutblDr(cc1).kind3_val _
                        + childedutblDr(cc1).kind4_val + childedutblDr(cc1).kind5_val + childedutblDr(cc1).kind6_val _
                        + childedutblDr(cc1).ele1_val + childedutblDr(cc1).ele2_val + childedutblDr(cc1).ele3_val _
                        + childedutblDr(cc1).ele4_val + childedutblDr(cc1).ele5_val + childedutblDr(cc1).ele6_val _
                        + childedutblDr(cc1).mid1_val + childedutblDr(cc1).mid2_val + childedutblDr(cc1).mid3_val _
                        + childedutblDr(cc1).high1_val + childedutblDr(cc1).high2_val + childedutblDr(cc1).high3_val _
                        + childedutblDr(cc1).uni1_val + childedutblDr(cc1).uni2_val + childedutblDr(cc1).uni3_val _
                        + childedutblDr(cc1).uni4_val + childedutblDr(cc1).uni5_val + childedutblDr(cc1).uni6_val

                ' Same 24 positions, using the grown upval columns.
                child_edu_tbl_up_tol = childedutblDr(cc1).kind1_upval + childedutblDr(cc1).kind2_upval + childedutblDr(cc1).kind3_upval _
                        + childedutblDr(cc1).kind4_upval + childedutblDr(cc1).kind5_upval + childedutblDr(cc1).kind6_upval _
                        + childedutblDr(cc1).ele1_upval + childedutblDr(cc1).ele2_upval + childedutblDr(cc1).ele3_upval _
                        + childedutblDr(cc1).ele4_upval + childedutblDr(cc1).ele5_upval + childedutblDr(cc1).ele6_upval _
                        + childedutblDr(cc1).mid1_upval + childedutblDr(cc1).mid2_upval + childedutblDr(cc1).mid3_upval _
                        + childedutblDr(cc1).high1_upval + childedutblDr(cc1).high2_upval + childedutblDr(cc1).high3_upval _
                        + childedutblDr(cc1).uni1_upval + childedutblDr(cc1).uni2_upval + childedutblDr(cc1).uni3_upval _
                        + childedutblDr(cc1).uni4_upval + childedutblDr(cc1).uni5_upval + childedutblDr(cc1).uni6_upval
            Next
        End If
        ' The totals are shown first and then written to the database with the two update queries
        ' below.
        chi_edu_all_val_text.Text = child_edu_tbl_SUM_tol
        chi_edu_all_upval_text.Text = child_edu_tbl_up_tol
        Me.Child_edu_tblTableAdapter.all_val_up(child_edu_tbl_SUM_tol, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_no)
        Me.Child_edu_tblTableAdapter.upall_val_up(child_edu_tbl_up_tol, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_no)

        ' The update queries bypassed the dataset, so this reload is what brings their values into
        ' this form's bound table.
        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' With late binding the text is converted to a number for each comparison. Non-numeric
        ' text throws an InvalidCastException, and values outside 1 to 8 refresh no Form1 table.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, family_no_text.Text, fami_pat_no_text.Text)
        End If
        ' The TextBox controls themselves are handed over, not their text.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' This runs only after Form1's matching table has been reloaded.
        cals.chi_edu_all_cal(Form1)
    End Sub

    ''' <summary>
    ''' Same flow as the middle-school handler, for the first high-school box; only the year count
    ''' and the update queries differ.
    ''' </summary>
    Private Sub high1_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles high1_val_text.Validated
        Dim child_edu_tbl_fs_no_data As MoneyDataSet.child_edu_tblDataTable
        Dim fam_pat_tbl_base_data_data As MoneyDataSet.fam_pat_tblDataTable
        Dim fam_str_age_data As MoneyDataSet.fam_stru_tblDataTable
        Dim increase_budget_pay_tbl_edu_periodic_pay_data As MoneyDataSet.increase_budget_pay_tblDataTable
        Dim data_arr As String()
        Dim edu_periodic_pay As Decimal
        Dim fs_age As Integer
        Dim paraHigh_all_val As Integer
        Dim fin_cal As Integer

        ' The save again has to come first so the totals loop sees high1_val in the database.
        ChildedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        child_edu_tbl_fs_no_data = Me.Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        fam_pat_tbl_base_data_data = Me.Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        data_arr = Split(fam_pat_tbl_base_data_data(0).base_date, "/")
        increase_budget_pay_tbl_edu_periodic_pay_data = Me.Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' The percentage rate and, below, the child's age are read from row 0 of their lookups, as
        ' in the other handler.
        edu_periodic_pay = increase_budget_pay_tbl_edu_periodic_pay_data(0).education_up_per
        fam_str_age_data = Me.Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_fs_no)
        paraHigh_all_val = box_val(high1_val_text)
        ' Years of growth before the first high-school year: a child aged 10 gives 18 - 10 - 3 =
        ' 5. At age 15 the exponent is 0.
        fs_age = 18 - fam_str_age_data(0).age - 3
        ' With rate 2, age 10 and 100000 entered: 1.02^5 = 1.1040808032, times 100000 is
        ' 110408.08, rounded to 110408 on assignment to the Integer.
        fin_cal = (1 + edu_periodic_pay / 100) ^ fs_age * paraHigh_all_val
        ' The grown amount is written directly to high1_upval for the first row's child_edu_no.
        Me.Child_edu_tblTableAdapter.high1_upval_up(fin_cal, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_no)

        ' An empty high-school box counts as 0.
        high_all_val.Text = box_val(high1_val_text) + box_val(high2_val_text) + box_val(high3_val_text)
        ' The high-school subtotal label text is stored as shown.
        Me.Child_edu_tblTableAdapter.high_school_val_up(high_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_no)

        Dim cc1 As Integer
        Dim child_edu_tbl_SUM_tol As Integer
        Dim child_edu_tbl_up_tol As Integer

        Dim childedutblDr As MoneyDataSet.child_edu_tblDataTable

        ' Reloaded after the updates so the sums pick up the new high1 entry and its grown value.
        childedutblDr = Me.Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        If childedutblDr.Rows.Count > 0 Then
            For cc1 = 0 To childedutblDr.Rows.Count - 1
                ' The 24 entered amounts added into an Integer, which throws on overflow.
                child_edu_tbl_SUM_tol = childedutblDr(cc1).kind1_val + childedutblDr(cc1).kind2_val + childedutblDr(cc1).kind3_val _
                        + childedutblDr(cc1).kind4_val + childedutblDr(cc1).kind5_val + childedutblDr(cc1).kind6_val _
                        + childedutblDr(cc1).ele1_val + childedutblDr(cc1).ele2_val + childedutblDr(cc1).ele3_val _
                        + childedutblDr(cc1).ele4_val + childedutblDr(cc1).ele5_val + childedutblDr(cc1).ele6_val _
                        + childedutblDr(cc1).mid1_val + childedutblDr(cc1).mid2_val + childedutblDr(cc1).mid3_val _
                        + childedutblDr(cc1).high1_val + childedutblDr(cc1).high2_val + childedutblDr(cc1).high3_val _
                        + childedutblDr(cc1).uni1_val + childedutblDr(cc1).uni2_val + childedutblDr(cc1).uni3_val _
                        + childedutblDr(cc1).uni4_val + childedutblDr(cc1).uni5_val + childedutblDr(cc1).uni6_val

                ' The 24 grown amounts, summed the same way.
                child_edu_tbl_up_tol = childedutblDr(cc1).kind1_upval + childedutblDr(cc1).kind2_upval + childedutblDr(cc1).kind3_upval _
                        + childedutblDr(cc1).kind4_upval + childedutblDr(cc1).kind5_upval + childedutblDr(cc1).kind6_upval _
                        + childedutblDr(cc1).ele1_upval + childedutblDr(cc1).ele2_upval + childedutblDr(cc1).ele3_upval _
                        + childedutblDr(cc1).ele4_upval + childedutblDr(cc1).ele5_upval + childedutblDr(cc1).ele6_upval _
                        + childedutblDr(cc1).mid1_upval + childedutblDr(cc1).mid2_upval + childedutblDr(cc1).mid3_upval _
                        + childedutblDr(cc1).high1_upval + childedutblDr(cc1).high2_upval + childedutblDr(cc1).high3_upval _
                        + childedutblDr(cc1).uni1_upval + childedutblDr(cc1).uni2_upval + childedutblDr(cc1).uni3_upval _
                        + childedutblDr(cc1).uni4_upval + childedutblDr(cc1).uni5_upval + childedutblDr(cc1).uni6_upval
            Next
        End If
        chi_edu_all_val_text.Text = child_edu_tbl_SUM_tol
        chi_edu_all_upval_text.Text = child_edu_tbl_up_tol
        ' Both totals are saved against the first row's child_edu_no.
        Me.Child_edu_tblTableAdapter.all_val_up(child_edu_tbl_SUM_tol, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_no)
        Me.Child_edu_tblTableAdapter.upall_val_up(child_edu_tbl_up_tol, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_fs_no_data(0).child_edu_no)

        ' Refreshes this form's table, since the direct update queries did not touch the dataset.
        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' The same conversion rules as above apply: non-numeric text throws, and anything outside
        ' 1 to 8 leaves Form1 untouched.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, family_no_text.Text, fami_pat_no_text.Text)
        End If
        ' As in the other handler, the controls themselves go to cals, and the call follows the
        ' Form1 reload.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub
End Class
