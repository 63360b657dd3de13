' Recalculates and saves education cost figures when the first of six amount boxes passes
' validation. The handler commits pending edits, then reads the current rows, a growth percentage
' and the age on the linked family-structure row. It grows the entered amount by that rate and
' writes it back through table adapter queries keyed by family, pattern, emergency pattern and
' child_edu numbers. It then stores the six-box total, re-reads the rows to build overall plain
' and grown totals, and refreshes this form's table. Finally it refills the eight Form1 tables for
' the current status type and calls the matching cals routine, so Form1 shows the new figures.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Friend WithEvents ele_all_val As System.Windows.Forms.Label
    ''' <summary>
    ''' The six boxes are declared out of order. Only ele1_val_text has a handler in this file, but
    ''' that handler sums all six.
    ''' </summary>
    Friend WithEvents ele2_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele5_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele3_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele6_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele4_val_text As System.Windows.Forms.TextBox


    Private Sub ele1_val_text_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ele1_val_text.Validated


        ' Pending edits must be pushed into MoneyDataSet and written to the database first.
        ' Otherwise the GetData calls below would read the old values.
        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        Dim eme_chi_edu_tbl As moneyDataSet.eme_chi_edu_tblDataTable
        ' Every Item(0) below needs at least one row, so an empty result throws
        ' IndexOutOfRangeException here or later.
        eme_chi_edu_tbl = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)

        Dim base_date() As String = Split(fam_pat_tbl.Item(0).base_date, "/")

        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        Dim education_up_per As Decimal
        ' A percentage taken from the first row, so 2 means 2 percent a year.
        education_up_per = increase_budget_pay_tbl.Item(0).education_up_per


        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable
        ' The first education row's child_edu_fs_no picks the family-structure row, and its age
        ' sets the exponent below.
        fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_edu_tbl.Item(0).child_edu_fs_no)

        Dim ele1_val As Integer
        ' An empty box counts as 0. Other non-numeric text throws InvalidCastException.
        ele1_val = box_val(ele1_val_text.Text)
        Dim ele1_upval As Integer


        Dim ele1_ex As Integer
        ' This works out to 6 minus the age. An age of 3 gives 3 years of growth, and an age of 8
        ' gives -2, which shrinks the amount instead.
        ele1_ex = 12 - fam_stru_tbl.Item(0).age - 6
        ' Decimal ^ Integer is computed as Double and rounded into the Integer. With 2 percent,
        ' age 3 and 100000 entered, 1.02^3 = 1.061208 gives 106120.8, stored as 106121.
        ele1_upval = (1 + (education_up_per / 100)) ^ ele1_ex * ele1_val


        ' The grown value goes only to the row named by the first row's emergency_pat_no and
        ' child_edu_no. Other rows from GetData are left as they are.
        Eme_chi_edu_tblTableAdapter.ele1_upval_up(ele1_upval, (CInt(family_no_text.Text)), (CInt(fami_pat_no_text.Text)), (CInt(eme_chi_edu_tbl.Item(0).emergency_pat_no)), (CInt(eme_chi_edu_tbl.Item(0).child_edu_no)))


        ' Each of the six boxes must be empty or hold a whole number, or the conversion throws.
        ' The sum is shown in the label and then read back from it for saving.
        ele_all_val.Text = box_val(ele1_val_text.Text) + box_val(ele2_val_text.Text) + box_val(ele3_val_text.Text) + box_val(ele4_val_text.Text) + box_val(ele5_val_text.Text) + box_val(ele6_val_text.Text)
        ' The label text is converted back with CInt, so the label must hold only the number
        ' written just above.
        Eme_chi_edu_tblTableAdapter.ele_school_val_up((CInt(ele_all_val.Text)), (CInt(family_no_text.Text)), (CInt(fami_pat_no_text.Text)), (CInt(eme_chi_edu_tbl.Item(0).emergency_pat_no)), (CInt(eme_chi_edu_tbl.Item(0).child_edu_no)))


        Dim val As Integer
        Dim upval As Integer

        ' The rows are read again so the totals include ele1_upval and the school total that were
        ' just written.
        eme_chi_edu_tbl = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        If (eme_chi_edu_tbl.Rows.Count > 0) Then
            ' Each pass overwrites val and upval rather than adding to them. The figures shown and
            ' saved are therefore the 24-column sums of the last row returned. With no rows both
            ' stay 0, and Item(0) below then throws.
            For i = 0 To eme_chi_edu_tbl.Rows.Count - 1
                val = eme_chi_edu_tbl.Item(i).kind1_val + eme_chi_edu_tbl.Item(i).kind2_val + eme_chi_edu_tbl.Item(i).kind3_val + eme_chi_edu_tbl.Item(i).kind4_val + eme_chi_edu_tbl.Item(i).kind5_val + eme_chi_edu_tbl.Item(i).kind6_val + eme_chi_edu_tbl.Item(i).ele1_val + eme_chi_edu_tbl.Item(i).ele2_val + eme_chi_edu_tbl.Item(i).ele3_val + eme_chi_edu_tbl.Item(i).ele4_val + eme_chi_edu_tbl.Item(i).ele5_val + eme_chi_edu_tbl.Item(i).ele6_val + eme_chi_edu_tbl.Item(i).mid1_val + eme_chi_edu_tbl.Item(i).mid2_val + eme_chi_edu_tbl.Item(i).mid3_val + eme_chi_edu_tbl.Item(i).high1_val + eme_chi_edu_tbl.Item(i).high2_val + eme_chi_edu_tbl.Item(i).high3_val + eme_chi_edu_tbl.Item(i).uni1_val + eme_chi_edu_tbl.Item(i).uni2_val + eme_chi_edu_tbl.Item(i).uni3_val + eme_chi_edu_tbl.Item(i).uni4_val + eme_chi_edu_tbl.Item(i).uni5_val + eme_chi_edu_tbl.Item(i).uni6_val

                upval = eme_chi_edu_tbl.Item(i).kind1_upval + eme_chi_edu_tbl.Item(i).kind2_upval + eme_chi_edu_tbl.Item(i).kind3_upval + eme_chi_edu_tbl.Item(i).kind4_upval + eme_chi_edu_tbl.Item(i).kind5_upval + eme_chi_edu_tbl.Item(i).kind6_upval + eme_chi_edu_tbl.Item(i).ele1_upval + eme_chi_edu_tbl.Item(i).ele2_upval + eme_chi_edu_tbl.Item(i).ele3_upval + eme_chi_edu_tbl.Item(i).ele4_upval + eme_chi_edu_tbl.Item(i).ele5_upval + eme_chi_edu_tbl.Item(i).ele6_upval + eme_chi_edu_tbl.Item(i).mid1_upval + eme_chi_edu_tbl.Item(i).mid2_upval + eme_chi_edu_tbl.Item(i).mid3_upval + eme_chi_edu_tbl.Item(i).high1_upval + eme_chi_edu_tbl.Item(i).high2_upval + eme_chi_edu_tbl.Item(i).high3_upval + eme_chi_edu_tbl.Item(i).uni1_upval + eme_chi_edu_tbl.Item(i).uni2_upval + eme_chi_edu_tbl.Item(i).uni3_upval + eme_chi_edu_tbl.Item(i).uni4_upval + eme_chi_edu_tbl.Item(i).uni5_upval + eme_chi_edu_tbl.Item(i).uni6_upval

            Next

        End If
        ' The Integers are turned into text by implicit conversion, with no number formatting.
        chi_edu_all_val_text.Text = val
        chi_edu_all_upval_text.Text = upval

        ' Both totals are saved under the same keys as the earlier updates, taken from the freshly
        ' read first row.
        Eme_chi_edu_tblTableAdapter.all_val_up(val, (CInt(family_no_text.Text)), (CInt(fami_pat_no_text.Text)), (CInt(eme_chi_edu_tbl.Item(0).emergency_pat_no)), (CInt(eme_chi_edu_tbl.Item(0).child_edu_no)))
        Eme_chi_edu_tblTableAdapter.upall_val_up(upval, (CInt(family_no_text.Text)), (CInt(fami_pat_no_text.Text)), (CInt(eme_chi_edu_tbl.Item(0).emergency_pat_no)), (CInt(eme_chi_edu_tbl.Item(0).child_edu_no)))

        ' Unlike GetData, Fill reloads the form's own bound table, so the grid picks up the
        ' updated columns. Here edu_type and status_type must convert with CInt.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, (CInt(family_no_text.Text)), (CInt(fami_pat_no_text.Text)), (CInt(edu_type.Text)), (CInt(status_type.Text)))


        ' The TextBox controls themselves are handed over, not copies of their text, so later
        ' reads see whatever the boxes hold then.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text


        ' Comparing Text with a number converts the text to a number, so non-numeric status text
        ' throws here. A value other than 1 to 4 skips every Form1 refresh.
        If (status_type.Text = 1) Then
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' All eight tables for this status are refilled before the cals routine receives
            ' Form1. The routine is called only after the refills, so it works on the reloaded
            ' data.
            cals.maineme_chi_edu_all_cal(Form1)

        ElseIf (status_type.Text = 2) Then
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Status 2 follows the same pattern as status 1 with its own eight tables and a
            ' different cals routine.
            cals.subeme_chi_edu_all_cal(Form1)

        ElseIf (status_type.Text = 3) Then
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Status 3 refills its own eight tables and then calls maininc_chi_edu_all_cal.
            cals.maininc_chi_edu_all_cal(Form1)

        ElseIf (status_type.Text = 4) Then
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Status 4 refills its own eight tables and then calls subinc_chi_edu_all_cal.
            cals.subinc_chi_edu_all_cal(Form1)

        End If
    End Sub

    '金額の欄の値（空欄は 0）
    Private Function box_val(ByVal t As String) As Integer
        ' Text made only of spaces also counts as 0, because it is trimmed before the check.
        If t.Trim() = "" Then Return 0
        ' CInt parses with the current culture and rounds fractions to the nearest even number, so
        ' "12.5" gives 12 and "13.5" gives 14.
        Return CInt(t)
    End Function
End Class
