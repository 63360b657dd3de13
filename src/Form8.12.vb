' Recomputes and stores the child-education figures after the sixth year-cost box of the ele stage
' passes validation. The handler first saves the bound edit. It then reads the plan row, the
' growth rate and the child's age through table adapters and grows the typed cost at that rate.
' Next it writes the grown value, the stage total and the overall totals back with adapter update
' queries. Finally it refills this form's bound table and, depending on status_type, eight tables
' on Form1, and then passes Form1 to the matching cals routine. Every query is keyed by the family
' and pattern numbers in this form's text boxes.
Imports Microsoft.VisualBasic

Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only after the box passes validation. Each (0) index below needs its query to return at
    ''' least one row; an empty result throws there, and no later step runs.
    ''' </summary>
    Private Sub ele6_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele6_val_text.Validated


        ' EndEdit pushes the typed value into MoneyDataSet before UpdateAll saves it. Without it,
        ' the database would keep the old ele6 value, and the re-read sums further down would miss
        ' it.
        EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim eme_chi_edu_tbl_Data As moneyDataSet.eme_chi_edu_tblDataTable

        ' Reads the records for this family, pattern, education type and status. The first row
        ' supplies the child_edu_fs_no, emergency_pat_no and child_edu_no keys used by every later
        ' update.
        eme_chi_edu_tbl_Data = Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim fam_pat_tbl_Data As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl_Data = Fam_pat_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text)

        Dim aaaaa As String
        aaaaa = fam_pat_tbl_Data(0).base_date

        Dim base_dates As String()
        base_dates = Split(aaaaa, "/")

        Dim increase_budget_pay_tbl_Data As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl_Data = Increase_budget_pay_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text)

        Dim ele_up As Decimal

        ' education_up_per is a yearly percentage, so 3 means growth of 3 percent per year.
        ele_up = increase_budget_pay_tbl_Data(0).education_up_per

        Dim fam_stru_tbl_Data As moneyDataSet.fam_stru_tblDataTable
        ' The family-structure row for the child linked to this record gives that child's current
        ' age.
        fam_stru_tbl_Data = Fam_stru_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text, eme_chi_edu_tbl_Data(0).child_edu_fs_no)


        Dim ele_1_t, ele_2_t As Integer

        ' An empty box counts as 0.
        ele_1_t = box_val(ele6_val_text.Text)

        Dim mmm As Integer

        ' Years of growth are 11 minus the child's age. Age 9 gives 2, and age 11 gives 0, so the
        ' value is unchanged. Ages above 11 give a negative exponent, which shrinks the value
        ' instead.
        mmm = 12 - fam_stru_tbl_Data(0).age - 1

        ' Compound growth is stored in an Integer, so the Double result is rounded. With a rate of
        ' 3, age 9 and 100000 typed: 1.03^2 = 1.0609, so 106090 is stored.
        ele_2_t = (1 + ele_up / 100) ^ mmm * ele_1_t

        ' Writes the grown figure straight to the database for the record keyed by family,
        ' pattern, emergency pattern and child education numbers. The bound table is not refreshed
        ' until the Fill further down.
        Eme_chi_edu_tblTableAdapter.ele6_upval_up(ele_2_t, Me.family_no_text.Text, Me.fami_pat_no_text.Text, eme_chi_edu_tbl_Data(0).emergency_pat_no, eme_chi_edu_tbl_Data(0).child_edu_no)

        ' The school-stage total adds the six year costs as typed, not the grown values. An empty
        ' box counts as 0.
        ele_all_val.Text = box_val(ele1_val_text.Text) + box_val(ele2_val_text.Text) + box_val(ele3_val_text.Text) + box_val(ele4_val_text.Text) + box_val(ele5_val_text.Text) + box_val(ele6_val_text.Text)

        ' The stage total goes to the database as the text box's string, after the Integer sum
        ' above has been converted to text.
        Eme_chi_edu_tblTableAdapter.ele_school_val_up(ele_all_val.Text, Me.family_no_text.Text, Me.fami_pat_no_text.Text, eme_chi_edu_tbl_Data(0).emergency_pat_no, eme_chi_edu_tbl_Data(0).child_edu_no)

        Dim val_all, uval_all As Integer

        val_all = 0
        uval_all = 0
        Dim eme_chi_edu_tbl_all_Data As moneyDataSet.eme_chi_edu_tblDataTable
        ' Queried again after the updates above, so the sums below see the saved ele6_val and the
        ' new ele6_upval rather than the first read.
        eme_chi_edu_tbl_all_Data = Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim i As Integer
        If eme_chi_edu_tbl_all_Data.Rows.Count > 0 Then
            For i = 0 To eme_chi_edu_tbl_all_Data.Rows.Count - 1
                ' Adds the 24 yearly costs of one row: six kind, six ele, three mid, three high
                ' and six uni. Each pass assigns rather than adds, so after the loop val_all and
                ' uval_all hold the last row's sums. With no rows, both stay 0.
                val_all = eme_chi_edu_tbl_all_Data(i).kind1_val + eme_chi_edu_tbl_all_Data(i).kind2_val + eme_chi_edu_tbl_all_Data(i).kind3_val + eme_chi_edu_tbl_all_Data(i).kind4_val + eme_chi_edu_tbl_all_Data(i).kind5_val + eme_chi_edu_tbl_all_Data(i).kind6_val + eme_chi_edu_tbl_all_Data(i).ele1_val + eme_chi_edu_tbl_all_Data(i).ele2_val + eme_chi_edu_tbl_all_Data(i).ele3_val + eme_chi_edu_tbl_all_Data(i).ele4_val + eme_chi_edu_tbl_all_Data(i).ele5_val + eme_chi_edu_tbl_all_Data(i).ele6_val + eme_chi_edu_tbl_all_Data(i).mid1_val + eme_chi_edu_tbl_all_Data(i).mid2_val + eme_chi_edu_tbl_all_Data(i).mid3_val + eme_chi_edu_tbl_all_Data(i).high1_val + eme_chi_edu_tbl_all_Data(i).high2_val + eme_chi_edu_tbl_all_Data(i).high3_val + eme_chi_edu_tbl_all_Data(i).uni1_val + eme_chi_edu_tbl_all_Data(i).uni2_val + eme_chi_edu_tbl_all_Data(i).uni3_val + eme_chi_edu_tbl_all_Data(i).uni4_val + eme_chi_edu_tbl_all_Data(i).uni5_val + eme_chi_edu_tbl_all_Data(i).uni6_val

                ' Same 24 year slots, but using the grown upval columns instead of the typed
                ' values.
                uval_all = eme_chi_edu_tbl_all_Data(i).kind1_upval + eme_chi_edu_tbl_all_Data(i).kind2_upval + eme_chi_edu_tbl_all_Data(i).kind3_upval + eme_chi_edu_tbl_all_Data(i).kind4_upval + eme_chi_edu_tbl_all_Data(i).kind5_upval + eme_chi_edu_tbl_all_Data(i).kind6_upval + eme_chi_edu_tbl_all_Data(i).ele1_upval + eme_chi_edu_tbl_all_Data(i).ele2_upval + eme_chi_edu_tbl_all_Data(i).ele3_upval + eme_chi_edu_tbl_all_Data(i).ele4_upval + eme_chi_edu_tbl_all_Data(i).ele5_upval + eme_chi_edu_tbl_all_Data(i).ele6_upval + eme_chi_edu_tbl_all_Data(i).mid1_upval + eme_chi_edu_tbl_all_Data(i).mid2_upval + eme_chi_edu_tbl_all_Data(i).mid3_upval + eme_chi_edu_tbl_all_Data(i).high1_upval + eme_chi_edu_tbl_all_Data(i).high2_upval + eme_chi_edu_tbl_all_Data(i).high3_upval + eme_chi_edu_tbl_all_Data(i).uni1_upval + eme_chi_edu_tbl_all_Data(i).uni2_upval + eme_chi_edu_tbl_all_Data(i).uni3_upval + eme_chi_edu_tbl_all_Data(i).uni4_upval + eme_chi_edu_tbl_all_Data(i).uni5_upval + eme_chi_edu_tbl_all_Data(i).uni6_upval

            Next
        End If

        chi_edu_all_val_text.Text = val_all
        chi_edu_all_upval_text.Text = uval_all
        ' Both totals are written to the record identified by the keys from the first read.
        Eme_chi_edu_tblTableAdapter.all_val_up(val_all, Me.family_no_text.Text, Me.fami_pat_no_text.Text, eme_chi_edu_tbl_Data(0).emergency_pat_no, eme_chi_edu_tbl_Data(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(uval_all, Me.family_no_text.Text, Me.fami_pat_no_text.Text, eme_chi_edu_tbl_Data(0).emergency_pat_no, eme_chi_edu_tbl_Data(0).child_edu_no)

        ' Refills the bound table because the adapter update queries change only the database.
        ' Without this step, the controls bound to it would keep showing the old values.
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)

        ' Passes the two key text boxes themselves to cals before the Form1 refresh below.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' status_type picks which set of eight Form1 tables is refilled and which cals routine
        ' runs. The text is compared as a number, and a value outside 1 to 4 refreshes nothing on
        ' Form1.
        If status_type.Text = 1 Then
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' The cals routine runs only after all eight tables have been refilled, so it works on
            ' current data. Every branch keeps this same order.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 2 Then
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 3 Then
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 4 Then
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
