' Recalculates and stores a child's education costs after the third-year middle-school amount is
' edited on this form. The handler first saves pending edits. It then reads the plan row, the
' yearly growth rate and the child's age, and projects the entered amount forward. The projected
' value, the middle-school subtotal and the overall totals are written back through the table
' adapter's query methods. Finally it reloads this form's table and one set of eight tables on
' Form1, chosen by the status type, and has cals recompute that set.
Option Explicit On
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every lookup below reads row 0 without a count check, so the family number, pattern number,
    ''' education type and status type boxes must match existing rows in the education, pattern,
    ''' budget-increase and family-structure tables, or an IndexOutOfRangeException is raised.
    ''' </summary>
    Private Sub mid3_val_text_Validated(sender As Object, e As EventArgs) Handles mid3_val_text.Validated
        ' Committing the binding source and saving all tables first puts the edited mid3 value in
        ' the database, so the GetData reads and the later Fill see it rather than the previous
        ' value.
        Me.EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(Me.MoneyDataSet)


        ' The first row supplies the emergency pattern number and child education number used as
        ' keys for every update query below, and its child_edu_fs_no selects the child's
        ' family-structure row.
        Dim eme_chi_edu_tbl_datas As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim fam_pat_tbls As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim dates() As String = Split(fam_pat_tbls(0).base_date, "/")

        Dim increase_budget_pay_tbldtas As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' education_up_per is a percentage, so a value of 2 means growth of 2 percent a year.
        Dim up_per As Decimal = increase_budget_pay_tbldtas(0).education_up_per

        Dim fam_stru_tble_data As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl_datas(0).child_edu_fs_no)
        ' An empty box counts as 0.
        Dim mid3_num As Double
        Double.TryParse(mid3_val_text.Text, mid3_num)
        ' TryParse also leaves 0 for text that is not a number, and converting the Double to
        ' Integer rounds to the nearest whole number with halves going to the even one, so 2.5
        ' becomes 2 and 3.5 becomes 4.
        Dim varmid3 As Integer = mid3_num
        Dim upval_mid3 As Integer
        ' re3 is 14 minus the child's current age, so age 10 gives 4, and an age of 14 or more
        ' gives 0 or a negative exponent, so the factor is 1 or less.
        Dim re3 = 15 - fam_stru_tble_data(0).age - 1
        ' Compounds the entry over re3 years; with up_per 2, re3 4 and an entry of 100000, 1.02^4
        ' is 1.08243216, and assigning 108243.216 to an Integer rounds it to 108243, while a
        ' result above Integer.MaxValue raises OverflowException.
        upval_mid3 = System.Math.Pow(1 + (up_per / 100), re3) * varmid3 '利上げ


        ' Writes the projected figure straight to the database row keyed by family, pattern,
        ' emergency pattern and child education numbers, without passing through the dataset.
        Eme_chi_edu_tblTableAdapter.mid3_upval_up(upval_mid3, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl_datas(0).emergency_pat_no, eme_chi_edu_tbl_datas(0).child_edu_no)

        ' This sums the raw entries from the three text boxes, not the projected values. An empty
        ' box counts as 0.
        mid_all_val.Text = box_val(mid1_val_text.Text) + box_val(mid2_val_text.Text) + varmid3
        ' The subtotal is passed to the query as the text box string.
        Eme_chi_edu_tblTableAdapter.mid_school_val_up(mid_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl_datas(0).emergency_pat_no, eme_chi_edu_tbl_datas(0).child_edu_no)

        Dim all_val As Integer
        Dim all_upval As Integer
        ' Reading again after the query updates makes the sums below include the new mid3
        ' projection and middle-school subtotal.
        Dim tbl_eme_chi_edu_tbl_datas As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)


        ' With no rows both totals stay 0 and 0 is written back.
        If tbl_eme_chi_edu_tbl_datas.Rows.Count > 0 Then
            '子供の教育費について
            For i As Integer = 0 To tbl_eme_chi_edu_tbl_datas.Rows.Count - 1
                ' Each pass assigns rather than adds, so after the loop all_val and all_upval hold
                ' the sums of the last row's 24 fields kind1 to kind6, ele1 to ele6, mid1 to mid3,
                ' high1 to high3 and uni1 to uni6.
                all_val = tbl_eme_chi_edu_tbl_datas(i).kind1_val + tbl_eme_chi_edu_tbl_datas(i).kind2_val + tbl_eme_chi_edu_tbl_datas(i).kind3_val + tbl_eme_chi_edu_tbl_datas(i).kind4_val + tbl_eme_chi_edu_tbl_datas(i).kind5_val + tbl_eme_chi_edu_tbl_datas(i).kind6_val + tbl_eme_chi_edu_tbl_datas(i).ele1_val + tbl_eme_chi_edu_tbl_datas(i).ele2_val + tbl_eme_chi_edu_tbl_datas(i).ele3_val + tbl_eme_chi_edu_tbl_datas(i).ele4_val + tbl_eme_chi_edu_tbl_datas(i).ele5_val + tbl_eme_chi_edu_tbl_datas(i).ele6_val + tbl_eme_chi_edu_tbl_datas(i).mid1_val + tbl_eme_chi_edu_tbl_datas(i).mid2_val + tbl_eme_chi_edu_tbl_datas(i).mid3_val + tbl_eme_chi_edu_tbl_datas(i).high1_val + tbl_eme_chi_edu_tbl_datas(i).high2_val + tbl_eme_chi_edu_tbl_datas(i).high3_val + tbl_eme_chi_edu_tbl_datas(i).uni1_val + tbl_eme_chi_edu_tbl_datas(i).uni2_val + tbl_eme_chi_edu_tbl_datas(i).uni3_val + tbl_eme_chi_edu_tbl_datas(i).uni4_val + tbl_eme_chi_edu_tbl_datas(i).uni5_val + tbl_eme_chi_edu_tbl_datas(i).uni6_val
                all_upval = tbl_eme_chi_edu_tbl_datas(i).kind1_upval + tbl_eme_chi_edu_tbl_datas(i).kind2_upval + tbl_eme_chi_edu_tbl_datas(i).kind3_upval + tbl_eme_chi_edu_tbl_datas(i).kind4_upval + tbl_eme_chi_edu_tbl_datas(i).kind5_upval + tbl_eme_chi_edu_tbl_datas(i).kind6_upval + tbl_eme_chi_edu_tbl_datas(i).ele1_upval + tbl_eme_chi_edu_tbl_datas(i).ele2_upval + tbl_eme_chi_edu_tbl_datas(i).ele3_upval + tbl_eme_chi_edu_tbl_datas(i).ele4_upval + tbl_eme_chi_edu_tbl_datas(i).ele5_upval + tbl_eme_chi_edu_tbl_datas(i).ele6_upval + tbl_eme_chi_edu_tbl_datas(i).mid1_upval + tbl_eme_chi_edu_tbl_datas(i).mid2_upval + tbl_eme_chi_edu_tbl_datas(i).mid3_upval + tbl_eme_chi_edu_tbl_datas(i).high1_upval + tbl_eme_chi_edu_tbl_datas(i).high2_upval + tbl_eme_chi_edu_tbl_datas(i).high3_upval + tbl_eme_chi_edu_tbl_datas(i).uni1_upval + tbl_eme_chi_edu_tbl_datas(i).uni2_upval + tbl_eme_chi_edu_tbl_datas(i).uni3_upval + tbl_eme_chi_edu_tbl_datas(i).uni4_upval + tbl_eme_chi_edu_tbl_datas(i).uni5_upval + tbl_eme_chi_edu_tbl_datas(i).uni6_upval
            Next
        End If

        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl_datas(0).emergency_pat_no, eme_chi_edu_tbl_datas(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl_datas(0).emergency_pat_no, eme_chi_edu_tbl_datas(0).child_edu_no)
        ' Reloading replaces this form's dataset rows with database values, including those
        ' written by the query methods, which the dataset would not otherwise show.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' These assign the text box controls themselves, not their text, to cals.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        ' status_type.Text is compared as a number, so "1" matches and non-numeric text raises
        ' InvalidCastException; a status outside 1 to 4 refreshes nothing on Form1.
        If status_type.Text = 1 Then

            ' All eight tables of a group are filled with the same family and pattern keys before
            ' the cals routine runs, so it works from the values just saved.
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
            ' The pairings are status 1 with the tbl1 tables and maineme_chi_edu_all_cal, 2 with
            ' tbl2 and subeme_chi_edu_all_cal, 3 with tbl3 and maininc_chi_edu_all_cal, and 4 with
            ' tbl4 and this call.
            cals.subinc_chi_edu_all_cal(Form1)

        End If

    End Sub

End Class
