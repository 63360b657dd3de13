' Partial form class that saves the pre-university cost entries. When the first of six entry boxes
' passes validation, it commits the bound edit and reads the education rate and child's age. It
' then projects that year's cost, writes the projection and the six-box sum through direct
' table-adapter queries, recomputes both education totals, and saves them. It then reloads this
' form's table and the eight Form1 tables for the current status before handing Form1 to a cals
' routine. The text boxes family_no_text, fami_pat_no_text, edu_type and status_type are the
' shared keys for every read and write.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The six preuni boxes hold per-year entries. preuni1's Validated handler below reads all six
    ''' to build the sum shown in preuni_all_val.
    ''' </summary>
    Friend WithEvents preuni6_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni3_val_text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The label stores the six-box sum as text, and CInt parses it back before it is saved.
    ''' </summary>
    Friend WithEvents preuni_all_val As System.Windows.Forms.Label
    Friend WithEvents preuni4_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni5_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni2_val_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Projects the first pre-university (大学準備) year's cost with the education rate and saves it.
    ''' Then it recomputes and saves the 大学準備 sum and both overall education totals, and refreshes the
    ''' Form1 tables for the current status.
    ''' </summary>
    Private Sub preuni1_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles preuni1_val_text.Validated
        ' EndEdit pushes the pending control value into the bound row, and UpdateAll writes it to
        ' the database. Without these two steps, the GetData reads below would return the
        ' previously stored values.
        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        ' Row 0 of this result supplies emergency_pat_no, child_edu_no and child_edu_fs_no for
        ' every later query. An empty result makes the (0) index throw before anything is written.
        Dim eme_chi_edu_tbl = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim date_columnName = Split(fam_pat_tbl(0).base_date, "/")

        Dim increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' education_up_per is a yearly percentage: 2 means the cost grows by 2% per year.
        Dim education_up_per = increase_budget_pay_tbl(0).education_up_per

        ' The family-structure row is chosen by the education row's child_edu_fs_no; only its age
        ' is used.
        Dim fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).child_edu_fs_no)

        ' An empty box counts as 0. A .5 fraction rounds to the nearest even integer.
        Dim now_val = box_val(preuni1_val_text.Text), up_val As Integer
        ' This works out to 17 minus age. For example, age 5 gives 12 years. An age above 17 gives
        ' a negative exponent, which shrinks the value when the rate is positive.
        Dim up_year As Integer = 23 - fam_stru_tbl(0).age - 6
        ' Worked example: rate 2, entry 100000 and 12 years give 1.02^12 ≈ 1.268242, so about
        ' 126824.18, which the Integer assignment rounds to 126824. A result beyond the Integer
        ' range throws OverflowException.
        up_val = Math.Pow(1 + education_up_per / 100, up_year) * now_val

        ' The projection is written straight to the database row keyed by family, pattern and row
        ' 0's emergency_pat_no and child_edu_no. The same four keys are used for every update
        ' below.
        Eme_chi_edu_tblTableAdapter.preuni1_upval_up(up_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)

        ' Sums the six entered 大学準備 values, not their projections. The label then holds
        ' the result as text.
        preuni_all_val.Text = box_val(preuni1_val_text.Text) + box_val(preuni2_val_text.Text) + box_val(preuni3_val_text.Text) + box_val(preuni4_val_text.Text) + _
        box_val(preuni5_val_text.Text) + box_val(preuni6_val_text.Text)
        ' The raw, unprojected sum is stored. An empty sum is not possible here because box_val
        ' turns each empty box into 0.
        Eme_chi_edu_tblTableAdapter.preuni_school_val_up(CInt(preuni_all_val.Text), family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)

        ' Both totals start at 0 and stay there unless the loop runs.
        Dim chi_edu_all_val As Integer, chi_edu_all_upval As Integer
        ' Read again after the two updates above so the sums include the new preuni1 projection
        ' and 大学準備 total. With no rows both totals stay 0, and 0 is saved.
        Dim eme_chi_edu_tbl1 = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' Each pass assigns rather than adds, so with several rows only the last row's sums remain
        ' and are saved.
        If eme_chi_edu_tbl1.Rows.Count > 0 Then
            For i As Integer = 0 To eme_chi_edu_tbl1.Rows.Count - 1
                ' The raw sum covers the 24 kind1-6, ele1-6, mid1-3, high1-3 and uni1-6 columns.
                ' No preuni column is among them.
                chi_edu_all_val = eme_chi_edu_tbl1(i).kind1_val + eme_chi_edu_tbl1(i).kind2_val + eme_chi_edu_tbl1(i).kind3_val + eme_chi_edu_tbl1(i).kind4_val + _
                                          eme_chi_edu_tbl1(i).kind5_val + eme_chi_edu_tbl1(i).kind6_val + eme_chi_edu_tbl1(i).ele1_val + eme_chi_edu_tbl1(i).ele2_val + _
                                    eme_chi_edu_tbl1(i).ele3_val + eme_chi_edu_tbl1(i).ele4_val + eme_chi_edu_tbl1(i).ele5_val + eme_chi_edu_tbl1(i).ele6_val + _
                                    eme_chi_edu_tbl1(i).mid1_val + eme_chi_edu_tbl1(i).mid2_val + eme_chi_edu_tbl1(i).mid3_val + _
                                    eme_chi_edu_tbl1(i).high1_val + eme_chi_edu_tbl1(i).high2_val + eme_chi_edu_tbl1(i).high3_val + _
                                    eme_chi_edu_tbl1(i).uni1_val + eme_chi_edu_tbl1(i).uni2_val + eme_chi_edu_tbl1(i).uni3_val + eme_chi_edu_tbl1(i).uni4_val + eme_chi_edu_tbl1(i).uni5_val + eme_chi_edu_tbl1(i).uni6_val
                ' The projected sum uses the matching 24 upval columns, again without any preuni
                ' column.
                chi_edu_all_upval = eme_chi_edu_tbl1(i).kind1_upval + eme_chi_edu_tbl1(i).kind2_upval + eme_chi_edu_tbl1(i).kind3_upval + eme_chi_edu_tbl1(i).kind4_upval + _
                        eme_chi_edu_tbl1(i).kind5_upval + eme_chi_edu_tbl1(i).kind6_upval + eme_chi_edu_tbl1(i).ele1_upval + eme_chi_edu_tbl1(i).ele2_upval + _
                        eme_chi_edu_tbl1(i).ele3_upval + eme_chi_edu_tbl1(i).ele4_upval + eme_chi_edu_tbl1(i).ele5_upval + eme_chi_edu_tbl1(i).ele6_upval + _
                        eme_chi_edu_tbl1(i).mid1_upval + eme_chi_edu_tbl1(i).mid2_upval + eme_chi_edu_tbl1(i).mid3_upval + _
                        eme_chi_edu_tbl1(i).high1_upval + eme_chi_edu_tbl1(i).high2_upval + eme_chi_edu_tbl1(i).high3_upval + _
                        eme_chi_edu_tbl1(i).uni1_upval + eme_chi_edu_tbl1(i).uni2_upval + eme_chi_edu_tbl1(i).uni3_upval + eme_chi_edu_tbl1(i).uni4_upval + eme_chi_edu_tbl1(i).uni5_upval + eme_chi_edu_tbl1(i).uni6_upval
            Next
        End If

        ' The Integer totals are converted implicitly to text for display.
        chi_edu_all_val_text.Text = chi_edu_all_val
        chi_edu_all_upval_text.Text = chi_edu_all_upval

        ' Both totals go to the row keyed by the first read's row 0, not to the row the loop
        ' finished on.
        Eme_chi_edu_tblTableAdapter.all_val_up(chi_edu_all_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl(0).emergency_pat_no, eme_chi_edu_tbl(0).child_edu_no)

        ' The updates above bypassed MoneyDataSet. Refilling the table makes the form's bound
        ' controls show the stored values.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' These fields receive the text box controls themselves, not their text.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        ' status_type.Text is compared as a number, so non-numeric text throws
        ' InvalidCastException. A status other than 1 to 4 skips the Form1 refresh entirely.
        If status_type.Text = 1 Then
            ' Status 1 reloads Form1's eight eme_chi_edu_tbl1_* tables for the family and pattern.
            ' The tables are filled before maineme_chi_edu_all_cal receives Form1.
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
            ' Status 2 follows the same pattern with the tbl2_* tables and subeme_chi_edu_all_cal.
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
            ' Status 3 follows it with the tbl3_* tables and maininc_chi_edu_all_cal.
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
            ' Status 4 follows it with the tbl4_* tables and subinc_chi_edu_all_cal.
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
