Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    '浪人・専門6年目
    Private Sub preuni6_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles preuni6_val_text.Validated
        ' Commits the pending edit in the binding source into MoneyDataSet before UpdateAll saves
        ' it, so the queries below read back the value just typed instead of the old one.
        EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        ' Re-reads the child-education rows filtered by family, pattern, education type and
        ' status; every later step uses row 0 only, so at least one row must match or the indexing
        ' throws.
        Dim eme_chi_edu_tbl As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' Education growth rate in percent, taken from the first budget-increase row of the same
        ' family and pattern.
        Dim edu_up_per As Decimal = increase_budget_pay_tbl(0).education_up_per
        ' Looks up the family-structure row referenced by child_edu_fs_no; its age sets how many
        ' years of growth apply.
        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).child_edu_fs_no)

        Dim preuni6_val As Integer = box_val(preuni6_val_text.Text)
        ' Years of compounding for this entry. Example: age 18 gives 23 - 18 - 1 = 4. At age 22
        ' the exponent is 0 and the value is unchanged, and above that it turns negative and
        ' shrinks the value.
        Dim up_year As Integer = 23 - fam_stru_tbl(0).age - 1
        ' Compounds the entered amount: with edu_up_per 2 and up_year 4, 1.02^4 = 1.08243216, so
        ' 100000 becomes CInt(108243.216) = 108243.
        Dim preuni6_upval As Integer = CInt((Convert.ToDouble(1 + (edu_up_per / 100)) ^ up_year) * preuni6_val)
        ' Stores the grown amount on the row identified by the family and pattern keys plus the
        ' emergency_pat_no and child_edu_no of row 0.
        Eme_chi_edu_tblTableAdapter.preuni6_upval_up(preuni6_upval, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)

        ' Rebuilds the six-year subtotal from the boxes on screen rather than from the database,
        ' so the other five boxes must already show their current values.
        preuni_all_val.Text = box_val(preuni1_val_text.Text) + box_val(preuni2_val_text.Text) + box_val(preuni3_val_text.Text) + box_val(preuni4_val_text.Text) + box_val(preuni5_val_text.Text) + box_val(preuni6_val_text.Text)
        ' The subtotal is read back from the label text just set and saved under the same row
        ' keys.
        Eme_chi_edu_tblTableAdapter.preuni_school_val_up(CInt(preuni_all_val.Text), family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)

        ' Recomputes the grand totals and refreshes this form and Form1; it runs after the two
        ' writes above so that it reads them.
        eme_chi_edu_all_up(eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)
    End Sub

    '大学2年目
    Private Sub uni2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uni2_val_text.Validated
        ' Same save-then-requery order as the preuni6 handler: the typed value reaches the
        ' database before the row is read back.
        EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim eme_chi_edu_tbl As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim edu_up_per As Decimal = increase_budget_pay_tbl(0).education_up_per
        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).child_edu_fs_no)
        '入学年に何人いるか計算用
        Dim yo As Double = 0
        ' yo counts how many of the six preuni years hold a non-zero value in the saved row; each
        ' such year pushes this entry one year later.
        If eme_chi_edu_tbl(0).preuni1_val <> 0 Then yo = yo + 1
        If eme_chi_edu_tbl(0).preuni2_val <> 0 Then yo = yo + 1
        If eme_chi_edu_tbl(0).preuni3_val <> 0 Then yo = yo + 1
        If eme_chi_edu_tbl(0).preuni4_val <> 0 Then yo = yo + 1
        If eme_chi_edu_tbl(0).preuni5_val <> 0 Then yo = yo + 1
        If eme_chi_edu_tbl(0).preuni6_val <> 0 Then yo = yo + 1

        Dim uni2_val As Integer = box_val(uni2_val_text.Text)
        ' Example: age 18 with two non-zero preuni years gives 23 + 2 - 18 - 5 = 2. yo is Double,
        ' so the sum is converted back to Integer on assignment.
        Dim up_year As Integer = 23 + yo - fam_stru_tbl(0).age - 5
        ' Same compound growth as preuni6 but without CInt: the Double product is converted
        ' implicitly, rounding to the nearest integer with halves going to even. At 2 percent over
        ' 2 years, 1.0404 times 50000 gives 52020.
        Dim uni2_upval As Integer = (1 + (edu_up_per / 100)) ^ up_year * uni2_val
        Eme_chi_edu_tblTableAdapter.uni2_upval_up(uni2_upval, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)

        ' Subtotal of the six university boxes as shown on screen; the Integer sum is turned into
        ' text for the label.
        uni_all_val.Text = box_val(uni1_val_text.Text) + box_val(uni2_val_text.Text) + box_val(uni3_val_text.Text) + box_val(uni4_val_text.Text) + box_val(uni5_val_text.Text) + box_val(uni6_val_text.Text)
        ' Passes the label text straight to the query, where it is converted implicitly to the
        ' parameter's type.
        Eme_chi_edu_tblTableAdapter.univ_school_val_up(uni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)

        ' Totals and both screens are refreshed only after the subtotal is stored.
        eme_chi_edu_all_up(eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)
    End Sub

    '総計金額再計算・DB更新・画面（本画面とForm1）反映
    Private Sub eme_chi_edu_all_up(ByVal emergency_pat_no As Integer, ByVal child_edu_no As Integer)
        ' Both totals stay 0 when the query returns no rows.
        Dim all_val As Integer
        Dim all_upval As Integer
        Dim dt_edu As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' Each pass assigns rather than adds, so the values written below come from the last row
        ' in dt_edu.
        For j = 0 To dt_edu.Rows.Count - 1
            ' Sum of the 24 per-year amounts in the kind, ele, mid, high and uni groups, before
            ' growth.
            all_val = dt_edu(j).kind1_val + dt_edu(j).kind2_val + dt_edu(j).kind3_val + dt_edu(j).kind4_val + dt_edu(j).kind5_val + dt_edu(j).kind6_val + dt_edu(j).ele1_val + dt_edu(j).ele2_val + dt_edu(j).ele3_val + dt_edu(j).ele4_val + dt_edu(j).ele5_val + dt_edu(j).ele6_val + dt_edu(j).mid1_val + dt_edu(j).mid2_val + dt_edu(j).mid3_val + dt_edu(j).high1_val + dt_edu(j).high2_val + dt_edu(j).high3_val + dt_edu(j).uni1_val + dt_edu(j).uni2_val + dt_edu(j).uni3_val + dt_edu(j).uni4_val + dt_edu(j).uni5_val + dt_edu(j).uni6_val
            ' The same 24 years, using the grown upval columns.
            all_upval = dt_edu(j).kind1_upval + dt_edu(j).kind2_upval + dt_edu(j).kind3_upval + dt_edu(j).kind4_upval + dt_edu(j).kind5_upval + dt_edu(j).kind6_upval + dt_edu(j).ele1_upval + dt_edu(j).ele2_upval + dt_edu(j).ele3_upval + dt_edu(j).ele4_upval + dt_edu(j).ele5_upval + dt_edu(j).ele6_upval + dt_edu(j).mid1_upval + dt_edu(j).mid2_upval + dt_edu(j).mid3_upval + dt_edu(j).high1_upval + dt_edu(j).high2_upval + dt_edu(j).high3_upval + dt_edu(j).uni1_upval + dt_edu(j).uni2_upval + dt_edu(j).uni3_upval + dt_edu(j).uni4_upval + dt_edu(j).uni5_upval + dt_edu(j).uni6_upval
        Next
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval
        ' Saves both totals onto the row named by the caller's emergency_pat_no and child_edu_no.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, emergency_pat_no, child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, family_no_text.Text, fami_pat_no_text.Text, emergency_pat_no, child_edu_no)

        ' Refills the bound table from the database so this form's controls show the upval and
        ' total values, which the queries wrote without going through the dataset.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' Hands the two key text boxes themselves, not their text, to cals before any of its
        ' calculations run.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' status_type.Text is compared numerically. Each status from 1 to 4 reloads its own eight
        ' tables on Form1 and then runs the matching cals calculation; any other value refreshes
        ' nothing on Form1.
        If status_type.Text = 1 Then
            ' Form1 here is the default form instance, whose tables are refilled for the same
            ' family and pattern keys.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)
            ' The calculation runs after all eight fills so that it sees the reloaded rows.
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
            cals.subinc_chi_edu_all_cal(Form1)
        End If
    End Sub

End Class
