' Recomputes and saves one child's education cost figures when the second pre-university year's
' amount box passes validation. The handler first commits the bound edits to the database. It then
' reads the growth percentage and the child's age to project that year's amount forward. The
' projected value, the six-box pre-university total and the grand totals go back through
' table-adapter update queries, all keyed by the family number, pattern number, education type and
' status type text boxes, which must hold integers. It ends by reloading this form's table and,
' depending on the status type, eight tables on Form1 before passing them to a cals routine.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each lookup below reads row 0 of its result, so an empty result throws; the education,
    ''' family, budget and family-structure rows must already exist.
    ''' </summary>
    Private Sub preuni2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles preuni2_val_text.Validated
        ' Ending the edit first pushes the typed value into the dataset row; otherwise UpdateAll
        ' would save the old value.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        ' This read comes after the save, and its first row's keys (emergency_pat_no,
        ' child_edu_no, child_edu_fs_no) identify the row for every update that follows.
        Dim edutbl = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        Dim fampattbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim js() = Split(fampattbl(0).base_date, "/")
        ' education_up_per is a yearly growth rate in percent, taken from the first budget row for
        ' this family and pattern.
        Dim budtbl = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim edu_per = budtbl(0).education_up_per
        ' Looks up the family-structure member linked to this education row to get the child's
        ' current age.
        Dim famstrtbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), edutbl(0).child_edu_fs_no)
        Dim preuni2_val As Integer = box_val(preuni2_val_text.Text)
        Dim preuni2_upval As Integer
        ' The number of years to compound works out to 18 minus the age; for example, age 10 gives
        ' 23 - 10 - 5 = 8. An age above 18 gives a negative exponent, which shrinks the amount
        ' instead of growing it.
        Dim per As Integer = 23 - famstrtbl(0).age - 5
        ' Compound growth: with a rate of 2, 8 years and 100000 entered, 1.02^8 is about 1.17166,
        ' giving 117165.94, which the Integer assignment rounds to 117166. A result beyond the
        ' Integer range throws.
        preuni2_upval = (((1 + (edu_per / 100)) ^ per) * preuni2_val)
        ' Writes only the projected column of the matching row; the raw amount was already saved
        ' by UpdateAll.
        Eme_chi_edu_tblTableAdapter.preuni2_upval_up(preuni2_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), edutbl(0).emergency_pat_no, edutbl(0).child_edu_no)
        ' The stage total is taken from the six text boxes, not the database; an empty box counts
        ' as 0.
        preuni_all_val.Text = box_val(preuni1_val_text.Text) + box_val(preuni2_val_text.Text) + box_val(preuni3_val_text.Text) + box_val(preuni4_val_text.Text) + box_val(preuni5_val_text.Text) + box_val(preuni6_val_text.Text)
        ' The total is passed as the text box's string and converted by the call.
        Eme_chi_edu_tblTableAdapter.preuni_school_val_up(preuni_all_val.Text, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), edutbl(0).emergency_pat_no, edutbl(0).child_edu_no)
        Dim val, upval As Integer
        ' Re-read so that the sums below include the projected value and stage total just written.
        Dim edutbl2 = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        If edutbl2.Rows.Count > 0 Then
            For i = 0 To edutbl2.Rows.Count - 1
                ' Adds the 24 per-year amount fields of the kindergarten, elementary, middle, high
                ' and university stages (six, six, three, three and six fields).
                val = edutbl2(i).kind1_val + edutbl2(i).kind2_val + edutbl2(i).kind3_val + edutbl2(i).kind4_val + edutbl2(i).kind5_val + edutbl2(i).kind6_val + edutbl2(i).ele1_val + edutbl2(i).ele2_val + edutbl2(i).ele3_val + edutbl2(i).ele4_val + edutbl2(i).ele5_val + edutbl2(i).ele6_val + edutbl2(i).mid1_val + edutbl2(i).mid2_val + edutbl2(i).mid3_val + edutbl2(i).high1_val + edutbl2(i).high2_val + edutbl2(i).high3_val + edutbl2(i).uni1_val + edutbl2(i).uni2_val + edutbl2(i).uni3_val + edutbl2(i).uni4_val + edutbl2(i).uni5_val + edutbl2(i).uni6_val
                ' Same 24 fields, using their projected (upval) counterparts.
                upval = edutbl2(i).kind1_upval + edutbl2(i).kind2_upval + edutbl2(i).kind3_upval + edutbl2(i).kind4_upval + edutbl2(i).kind5_upval + edutbl2(i).kind6_upval + edutbl2(i).ele1_upval + edutbl2(i).ele2_upval + edutbl2(i).ele3_upval + edutbl2(i).ele4_upval + edutbl2(i).ele5_upval + edutbl2(i).ele6_upval + edutbl2(i).mid1_upval + edutbl2(i).mid2_upval + edutbl2(i).mid3_upval + edutbl2(i).high1_upval + edutbl2(i).high2_upval + edutbl2(i).high3_upval + edutbl2(i).uni1_upval + edutbl2(i).uni2_upval + edutbl2(i).uni3_upval + edutbl2(i).uni4_upval + edutbl2(i).uni5_upval + edutbl2(i).uni6_upval
            Next
        End If
        ' If no rows came back, val and upval keep their initial 0, and zeros are shown and saved.
        chi_edu_all_val_text.Text = val
        chi_edu_all_upval_text.Text = upval
        ' Both totals are written against the keys read before the updates, not against edutbl2.
        Eme_chi_edu_tblTableAdapter.all_val_up(val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), edutbl(0).emergency_pat_no, edutbl(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), edutbl(0).emergency_pat_no, edutbl(0).child_edu_no)
        ' Reloads the bound table so the form shows what the update queries stored rather than
        ' stale dataset values.
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        ' Hands the key text boxes themselves, not their values, to cals before any of its
        ' routines run.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' status_type.Text is compared with numbers through implicit conversion; a value other
        ' than 1 to 4 refreshes nothing on Form1.
        If status_type.Text = 1 Then
            ' Each branch reloads its status group's eight tables on Form1 for this family and
            ' pattern.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Called after the eight fills, so the routine receives Form1 with those tables
            ' already reloaded.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 2 Then
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Same order for status 2: fills first, then its own routine.
            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 3 Then
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Same order for status 3.
            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 4 Then
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Same order for status 4.
            cals.subinc_chi_edu_all_cal(Form1)
        End If
    End Sub
End Class
