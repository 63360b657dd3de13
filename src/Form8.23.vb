' Recalculates one child's education cost plan after the fifth pre-university amount box passes
' validation. The handler saves pending edits, then reads the matching plan, family-pattern,
' budget-increase and family-member rows. It writes the inflated fifth-year amount, the six-box
' pre-university subtotal and the plan totals back through table adapter queries. It then reloads
' its own table and, depending on status_type, refreshes one group of eight tables on Form1's
' default instance and runs the matching cals total, after setting the cals selection fields to
' this form's family and pattern boxes.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every lookup below indexes row 0 with no empty check, so each query must return at least one
    ''' row for the current family_no and fami_pat_no; otherwise an exception stops the handler and
    ''' nothing after that point is written.
    ''' </summary>
    Private Sub preuni5_val_text_Validated(sender As Object, e As System.EventArgs) Handles preuni5_val_text.Validated
        ' Committing the binding source and saving the whole dataset first means the database
        ' queries that follow read the values just typed, not the previous ones.
        EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim aaa As moneyDataSet.eme_chi_edu_tblDataTable
        ' Only the first returned row's keys (emergency_pat_no, child_edu_no, child_edu_fs_no) are
        ' used for every later lookup and update.
        aaa = Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)


        Dim fam_pat_tbl1 As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl1 = Fam_pat_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text)

        Dim data As String
        data = fam_pat_tbl1(0).base_date
        Dim s() As String = Split(data, "/")

        Dim inc_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        inc_tbl = Increase_budget_pay_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text)

        ' education_up_per is a yearly percentage; 2 means amounts grow by a factor of 1.02 per
        ' year.
        Dim ages As Decimal = inc_tbl(0).education_up_per

        Dim fam_stru1 As moneyDataSet.fam_stru_tblDataTable
        ' Finds the family-structure row of the child this plan belongs to, which supplies the
        ' child's current age.
        fam_stru1 = Fam_stru_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text, aaa(0).child_edu_fs_no)
        ' A blank box counts as 0; fractional input is rounded.
        Dim value1 As Integer = box_val(Me.preuni5_val_text.Text)
        ' The exponent works out to 21 minus the child's age; an age above 21 gives a negative
        ' exponent, which shrinks the amount instead of growing it.
        Dim ages2 As Integer = 23 - fam_stru1(0).age - 2
        ' Compounds the entered amount over ages2 years; CInt rounds half to even and throws if
        ' the result is outside Integer range. Example: 2 percent, age 10 and entry 100000 give
        ' 1.02 ^ 11 ≈ 1.243374, so 124337 is stored.
        Dim ages_all2 As Integer = CInt((Convert.ToDouble(1 + (ages / 100)) ^ ages2) * value1)
        ' Writes to the database row directly, not through MoneyDataSet, so the in-memory tables
        ' stay stale until the Fill further down.
        Eme_chi_edu_tblTableAdapter.preuni5_upval_up(ages_all2, Me.family_no_text.Text, Me.fami_pat_no_text.Text, aaa(0).emergency_pat_no, aaa(0).child_edu_no)

        ' Sums the six entered values, not the inflated ones. A blank box counts as 0.
        Me.preuni_all_val.Text = box_val(Me.preuni1_val_text.Text) + box_val(Me.preuni2_val_text.Text) + box_val(Me.preuni3_val_text.Text) + box_val(Me.preuni4_val_text.Text) + box_val(Me.preuni5_val_text.Text) + box_val(Me.preuni6_val_text.Text)
        ' Parses back the subtotal just placed in the box and saves it unchanged, with no
        ' inflation applied.
        Eme_chi_edu_tblTableAdapter.preuni_school_val_up(CInt(Me.preuni_all_val.Text), Me.family_no_text.Text, Me.fami_pat_no_text.Text, aaa(0).emergency_pat_no, aaa(0).child_edu_no)

        Dim all_upval As Integer
        Dim all_val As Integer

        Dim aaa1 As moneyDataSet.eme_chi_edu_tblDataTable
        ' Queried again because the adapter updates above changed the database after aaa was read.
        aaa1 = Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)
        If aaa1.Rows.Count > 0 Then
            ' Each pass assigns rather than adds, so with several rows the totals kept are those
            ' of the last row; with no rows both stay 0.
            For i As Integer = 0 To aaa1.Rows.Count - 1
                ' Sums the kind, ele, mid, high and uni entry columns; the preuni columns are not
                ' part of this sum.
                all_val = CInt(aaa1(i).kind1_val + aaa1(i).kind2_val + aaa1(i).kind3_val + aaa1(i).kind4_val + aaa1(i).kind5_val + aaa1(i).kind6_val + aaa1(i).ele1_val + aaa1(i).ele2_val + aaa1(i).ele3_val + aaa1(i).ele4_val + aaa1(i).ele5_val + aaa1(i).ele6_val + aaa1(i).mid1_val + aaa1(i).mid2_val + aaa1(i).mid3_val + aaa1(i).high1_val + aaa1(i).high2_val + aaa1(i).high3_val + aaa1(i).uni1_val + aaa1(i).uni2_val + aaa1(i).uni3_val + aaa1(i).uni4_val + aaa1(i).uni5_val + aaa1(i).uni6_val)
                ' Covers the same twenty-four columns as the line above, taken from their inflated
                ' upval counterparts.
                all_upval = CInt(aaa1(i).kind1_upval + aaa1(i).kind2_upval + aaa1(i).kind3_upval + aaa1(i).kind4_upval + aaa1(i).kind5_upval + aaa1(i).kind6_upval + aaa1(i).ele1_upval + aaa1(i).ele2_upval + aaa1(i).ele3_upval + aaa1(i).ele4_upval + aaa1(i).ele5_upval + aaa1(i).ele6_upval + aaa1(i).mid1_upval + aaa1(i).mid2_upval + aaa1(i).mid3_upval + aaa1(i).high1_upval + aaa1(i).high2_upval + aaa1(i).high3_upval + aaa1(i).uni1_upval + aaa1(i).uni2_upval + aaa1(i).uni3_upval + aaa1(i).uni4_upval + aaa1(i).uni5_upval + aaa1(i).uni6_upval)
            Next
        End If
        Me.chi_edu_all_val_text.Text = all_val
        Me.chi_edu_all_upval_text.Text = all_upval

        ' Both totals go to the row identified by the first row of the original query, aaa(0).
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, Me.family_no_text.Text, Me.fami_pat_no_text.Text, aaa(0).emergency_pat_no, aaa(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, Me.family_no_text.Text, Me.fami_pat_no_text.Text, aaa(0).emergency_pat_no, aaa(0).child_edu_no)

        ' Reloads this form's table from the database so bound controls show the values the
        ' adapter queries wrote.
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)

        ' Hands over the text box controls themselves, not their text, so cals reads whatever they
        ' contain at the moment it runs.
        cals.plan_sel_family_no = Me.family_no_text
        cals.sel_fami_pat_no = Me.fami_pat_no_text
        ' CDbl throws on a non-numeric status_type, and a value other than 1 to 4 refreshes
        ' nothing on Form1. Each branch refills its eight tables for this family and pattern
        ' before running its total.
        If CDbl(Me.status_type.Text) = 1 Then
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)

            ' The total routine runs only after all eight fills; calling it earlier would total
            ' the tables' old contents.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf CDbl(Me.status_type.Text) = 2 Then
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)

            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf CDbl(Me.status_type.Text) = 3 Then
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)

            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf CDbl(Me.status_type.Text) = 4 Then
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)

            cals.subinc_chi_edu_all_cal(Form1)
        End If

    End Sub

End Class
