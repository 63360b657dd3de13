' Recomputes and saves a plan's child-education figures after the fifth elementary-year amount is
' edited. It saves the edit, then computes that year's inflated cost from the plan's education
' increase rate and the child's age. It stores that cost and the elementary subtotal through
' table-adapter update queries, then re-reads the rows to total the plain and inflated amounts
' across all 24 school years. The totals go to two text boxes and the database, and the local
' table is refilled. Then, depending on status type 1 to 4, it refills eight tables on Form1 and
' runs the matching cals routine. Each re-read comes after the writes it must see.
Imports System.Data.SqlServerCe
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub ele5_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele5_val_text.Validated
        ' The pending edit is committed and written to the database first, so the GetData queries
        ' below read the value just typed rather than the old one.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim eme As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tblDataTable
        Dim fampats As MONEY_BALANCE_PLANNING.moneyDataSet.fam_pat_tblDataTable
        Dim words()
        Dim fams As MONEY_BALANCE_PLANNING.moneyDataSet.fam_stru_tblDataTable
        Dim eleval As Integer
        Dim eleupval As Integer
        Dim subs As Integer
        Dim upsubs As Integer
        Dim i As Integer
        Dim up_rate As Decimal
        ' Row 0 of this result supplies the child and key numbers that every later update uses, so
        ' an empty result throws at eme(0) before anything is written.
        eme = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        fampats = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        words = Split(fampats(0).base_date, "/")
        Dim up As MONEY_BALANCE_PLANNING.moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' The rate is a percentage taken from the first increase row, so a stored 2 means 2
        ' percent a year.
        up_rate = up(0).education_up_per
        ' The family-structure row is chosen by the child number held on the education row, and
        ' its age sets how many years of growth apply.
        fams = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme(0).child_edu_fs_no)
        eleval = box_val(ele5_val_text.Text)
        ' The year count is 10 minus the age, so a child aged 5 gives 5 years; an age above 10
        ' makes it negative and the power below then shrinks the value.
        Dim re As Integer = 12 - fams(0).age - 2
        ' For example, 100000 at 2 percent over 5 years gives 100000 × 1.02^5 ≈ 110408.08; the ^
        ' result is a Double, and assigning it to an Integer rounds to 110408.
        eleupval = eleval * ((1 + (up_rate / 100)) ^ re)
        ' The new inflated figure goes only into the fifth-year column of the row keyed by family,
        ' plan, emergency plan number and child education number.
        Eme_chi_edu_tblTableAdapter.ele5_upval_up(eleupval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(eme(0).emergency_pat_no), CInt(eme(0).child_edu_no))
        ' Sums the six elementary years from their text boxes; a blank box counts as 0.
        ele_all_val.Text = box_val(ele1_val_text.Text) + box_val(ele2_val_text.Text) + box_val(ele3_val_text.Text) + box_val(ele4_val_text.Text) + box_val(ele5_val_text.Text) + box_val(ele6_val_text.Text)
        ' The subtotal is read back from the text box with CInt, so it is stored exactly as shown
        ' on screen.
        Eme_chi_edu_tblTableAdapter.ele_school_val_up(CInt(ele_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(eme(0).emergency_pat_no), CInt(eme(0).child_edu_no))
        ' Re-querying after the two updates gives rows that already hold the new fifth-year and
        ' elementary figures used in the totals below.
        Dim eme_all As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        ' With no rows the loop is skipped, and both totals stay at 0 when written below.
        If eme_all.Rows.Count > 0 Then
            ' Each pass assigns subs and upsubs rather than adding to them, so after the loop they
            ' hold the last row's totals.
            For i = 0 To eme_all.Rows.Count - 1
                ' The sum covers 24 year columns: six kindergarten, six elementary, three middle,
                ' three high and six university.
                subs = eme_all(i).kind1_val + eme_all(i).kind2_val + eme_all(i).kind3_val + eme_all(i).kind4_val + eme_all(i).kind5_val + eme_all(i).kind6_val + eme_all(i).ele1_val + eme_all(i).ele2_val + eme_all(i).ele3_val + eme_all(i).ele4_val + eme_all(i).ele5_val + eme_all(i).ele6_val + eme_all(i).mid1_val + eme_all(i).mid2_val + eme_all(i).mid3_val _
                 + eme_all(i).high1_val + eme_all(i).high2_val + eme_all(i).high3_val + eme_all(i).uni1_val + eme_all(i).uni2_val + eme_all(i).uni3_val + eme_all(i).uni4_val + eme_all(i).uni5_val + eme_all(i).uni6_val
                ' The same 24 columns in their inflated form give the inflated total.
                upsubs = eme_all(i).kind1_upval + eme_all(i).kind2_upval + eme_all(i).kind3_upval + eme_all(i).kind4_upval + eme_all(i).kind5_upval + eme_all(i).kind6_upval + eme_all(i).ele1_upval + eme_all(i).ele2_upval + eme_all(i).ele3_upval + eme_all(i).ele4_upval + eme_all(i).ele5_upval + eme_all(i).ele6_upval + eme_all(i).mid1_upval + eme_all(i).mid2_upval + eme_all(i).mid3_upval _
                      + eme_all(i).high1_upval + eme_all(i).high2_upval + eme_all(i).high3_upval + eme_all(i).uni1_upval + eme_all(i).uni2_upval + eme_all(i).uni3_upval + eme_all(i).uni4_upval + eme_all(i).uni5_upval + eme_all(i).uni6_upval
            Next

        End If
        chi_edu_all_val_text.Text = subs
        chi_edu_all_upval_text.Text = upsubs
        ' Both totals are written to the row identified by the keys of eme(0), the row read at the
        ' start.
        Eme_chi_edu_tblTableAdapter.all_val_up(subs, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(eme(0).emergency_pat_no), CInt(eme(0).child_edu_no))
        Eme_chi_edu_tblTableAdapter.upall_val_up(upsubs, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(eme(0).emergency_pat_no), CInt(eme(0).child_edu_no))
        ' Refilling the form's own table makes the bound controls show the database values just
        ' written.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        ' The text box controls themselves, not their text, are handed to cals before any cals
        ' routine below runs.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' The string is converted to a number for comparison, and a status outside 1 to 4 skips
        ' the Form1 refresh entirely.
        If status_type.Text = 1 Then
            ' Each status branch refills its own eight Form1 tables for this family and plan
            ' before recalculating, so the calculation reads current data.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Each status value runs its own cals routine with Form1 passed in, and this one
            ' belongs to status 1.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 2 Then
            ' Status 2 refills the tbl2 group of tables in the same order as status 1.
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' The status-2 recalculation runs only after all eight of its tables have been
            ' refilled.
            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 3 Then
            ' Status 3 refills the tbl3 group, following the same pattern.
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 4 Then
            ' Status 4 refills the tbl4 group, and its cals routine then runs last.
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            cals.subinc_chi_edu_all_cal(Form1)
        End If
    End Sub
End Class
