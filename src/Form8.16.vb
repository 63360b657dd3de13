' Handles an edit to high1_val_text by saving it, projecting the amount forward at the stored
' education increase rate, and storing both the raw and projected values. It then puts the sum of
' the three raw box entries into a label and rebuilds the 24-field raw and projected totals from
' the reloaded rows. These totals are written back and the form's own table is reloaded. Last,
' status_type (1 to 4) picks eight of Form1's tables to reload and the cals routine to run, so
' Form1 shows the new figures. Every query and update is keyed by the family and pattern numbers
' in this form's text boxes.
Option Explicit On
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Friend WithEvents high3_val_text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Set by the handler below to the sum of the three box entries. Its text is then passed to the
    ''' database as the high-school total.
    ''' </summary>
    Friend WithEvents high_all_val As System.Windows.Forms.Label
    Friend WithEvents high1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents high2_val_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after high1_val_text passes validation. The order of steps matters: the save comes
    ''' first so the queries read committed data, and the form table is refilled only after the
    ''' adapter updates so the bound grid is not stale.
    ''' </summary>
    Private Sub high1_val_text_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles high1_val_text.Validated
        ' Pushes pending control edits into MoneyDataSet so UpdateAll has them to send to the
        ' database.
        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        ' The first returned row supplies the keys for every later update. With no rows, Item(0)
        ' throws and nothing after this runs.
        Dim eme_chi_data As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim fam_pat_data As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_day As String() = Split(fam_pat_data.Item(0).base_date, "/")
        Dim increase_data As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' Annual increase as a percentage, for example 2 means 2% a year.
        Dim per As Decimal = increase_data.Item(0).education_up_per

        ' Looks up the child referenced by the first row to get the age used in the projection.
        Dim fam_stru_data As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_chi_data.Item(0).child_edu_fs_no)
        ' An empty box counts as 0.
        Dim val As Integer = box_val(high1_val_text.Text)
        Dim after_val As Integer
        ' Compounds the amount over (18 - age) - 3 years, that is, up to age 15. Example: val
        ' 100000, per 2 and age 10 give 100000 × 1.02^5 ≈ 110408.08. This is stored as 110408
        ' because the Double result is rounded to Integer on assignment. Age 15 leaves val
        ' unchanged, and an older age gives a negative exponent and a smaller value.
        after_val = val * ((1 + per / 100) ^ ((18 - fam_stru_data.Item(0).age) - 3))

        ' Writes the projected value to the row identified by the first row's emergency_pat_no and
        ' child_edu_no.
        Eme_chi_edu_tblTableAdapter.high1_upval_up(after_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_data.Item(0).emergency_pat_no, eme_chi_data.Item(0).child_edu_no)
        ' This sums the three raw entries, not the projected values. A blank box counts as 0.
        high_all_val.Text = box_val(high1_val_text.Text) + box_val(high2_val_text.Text) + box_val(high3_val_text.Text)
        ' Stores the raw three-box total for that same row, taken from the label text just set.
        Eme_chi_edu_tblTableAdapter.high_school_val_up(high_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, eme_chi_data.Item(0).emergency_pat_no, eme_chi_data.Item(0).child_edu_no)


        Dim all_val As Integer
        Dim allup_val As Integer
        ' Re-reads the rows after the updates so the totals include the newly written high1
        ' projection.
        Dim all_data As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        If all_data.Rows.Count > 0 Then
            For i As Integer = 0 To all_data.Rows.Count - 1
                ' Adds the 24 raw stage fields: six kind, six ele, three mid, three high and six
                ' uni. Each pass assigns rather than adds, so after the loop both totals come from
                ' the last row returned. With no rows, both stay 0.
                all_val = all_data(i).kind1_val + all_data(i).kind2_val + all_data(i).kind3_val + all_data(i).kind4_val + all_data(i).kind5_val + all_data(i).kind6_val + all_data(i).ele1_val + all_data(i).ele2_val + all_data(i).ele3_val + all_data(i).ele4_val + all_data(i).ele5_val + all_data(i).ele6_val + all_data(i).mid1_val + all_data(i).mid2_val + all_data(i).mid3_val + all_data(i).high1_val + all_data(i).high2_val + all_data(i).high3_val + all_data(i).uni1_val + all_data(i).uni2_val + all_data(i).uni3_val + all_data(i).uni4_val + all_data(i).uni5_val + all_data(i).uni6_val
                ' The same 24 stages, summed from their projected upval fields.
                allup_val = all_data(i).kind1_upval + all_data(i).kind2_upval + all_data(i).kind3_upval + all_data(i).kind4_upval + all_data(i).kind5_upval + all_data(i).kind6_upval + all_data(i).ele1_upval + all_data(i).ele2_upval + all_data(i).ele3_upval + all_data(i).ele4_upval + all_data(i).ele5_upval + all_data(i).ele6_upval + all_data(i).mid1_upval + all_data(i).mid2_upval + all_data(i).mid3_upval + all_data(i).high1_upval + all_data(i).high2_upval + all_data(i).high3_upval + all_data(i).uni1_upval + all_data(i).uni2_upval + all_data(i).uni3_upval + all_data(i).uni4_upval + all_data(i).uni5_upval + all_data(i).uni6_upval
            Next
        End If

        chi_edu_all_val_text.Text = all_val

        chi_edu_all_upval_text.Text = allup_val

        ' Both totals go to the row keyed from eme_chi_data's first row, fetched at the start.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_data.Item(0).emergency_pat_no, eme_chi_data.Item(0).child_edu_no)

        Eme_chi_edu_tblTableAdapter.upall_val_up(allup_val, family_no_text.Text, fami_pat_no_text.Text, eme_chi_data.Item(0).emergency_pat_no, eme_chi_data.Item(0).child_edu_no)

        ' Reloads the bound table so the form shows the values written through the adapter calls
        ' above.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' Passes the text box controls themselves to cals, not their text.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        ' status_type.Text is converted to a number for each comparison. A value outside 1 to 4
        ' skips the Form1 refresh, and non-numeric text raises a conversion error.
        If status_type.Text = 1 Then
            ' Each branch reloads that status's eight Form1 tables, keyed by the same family and
            ' pattern numbers, before its cals routine runs.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Called only after all eight reloads, so it receives Form1 with current tables.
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
            ' Status 2 follows the same reload-then-calculate pattern with its own table set and
            ' routine.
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
            ' Status 3 calculation, run after its eight tables are reloaded.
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
            ' Status 4 calculation, run after its eight tables are reloaded. No branch runs for
            ' any other status.
            cals.subinc_chi_edu_all_cal(Form1)
        End If

    End Sub
End Class
