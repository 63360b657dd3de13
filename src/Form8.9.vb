' When the third elementary-year amount box passes validation, the handler saves the form's data,
' grows the entered amount by a percentage over a number of years, and writes the result back. It
' then recomputes and stores the elementary subtotal and the row-level totals for the current
' family and pattern. Every lookup is keyed by the family and pattern number boxes, and some also
' use the education and status type boxes, so those boxes must already hold the current keys.
' After the database writes, the form's own table is refilled. The status type then picks which
' group of eight Form1 tables is refilled and which cals routine runs against Form1.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only ele3_val_text triggers this handler; the other five elementary boxes are read below
    ''' only for their current text.
    ''' </summary>
    Private Sub ele3_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele3_val_text.Validated
        ' EndEdit pushes the bound edit into MoneyDataSet and UpdateAll writes it to the database;
        ' this must come first because each later GetData reads from the database, so otherwise
        ' the sums below would see the previous ele3 value.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim Value As Integer
        Dim Value2 As Integer
        Dim Value3 As Integer
        Dim chieduDataTable1 As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tblDataTable
        Dim chieduDataTable2 As MONEY_BALANCE_PLANNING.moneyDataSet.fam_pat_tblDataTable
        Dim chieduDataTable3 As MONEY_BALANCE_PLANNING.moneyDataSet.increase_budget_pay_tblDataTable
        Dim famstruDataTable As MONEY_BALANCE_PLANNING.moneyDataSet.fam_stru_tblDataTable

        ' Each lookup here reads row 0 without checking the row count, so each query must return
        ' at least one row for the keys in the boxes.
        chieduDataTable1 = Me.Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)
        chieduDataTable2 = Me.Fam_pat_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text)
        Dim p() As String
        p = Split(chieduDataTable2(0).base_date, "/")
        chieduDataTable3 = Me.Increase_budget_pay_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text)
        Dim pct As Decimal
        ' The percentage becomes a growth factor of 1 + pct / 100, so 2 gives 1.02.
        pct = CDec(chieduDataTable3(0).education_up_per)
        ' Finds the family-structure row for the child that the first education row points to
        ' through child_edu_fs_no; its age sets the number of growth years.
        famstruDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text, chieduDataTable1(0).child_edu_fs_no)
        ' An empty box counts as 0.
        Value = box_val(Me.ele3_val_text.Text)
        ' The exponent is (12 - age) - 4, that is 8 - age: age 5 gives 3, age 8 gives 0 (no
        ' growth), and an age above 8 gives a negative exponent that shrinks the amount.
        Value3 = (12 - famstruDataTable(0).age) - 4
        ' ^ works in Double and CInt rounds to the nearest integer with halves going to even; for
        ' example, 10000 at 2% with exponent 3 is 10000 × 1.061208 = 10612.08, stored as 10612.
        Value2 = CInt(Value * (((1 + pct / 100) ^ Value3)))
        ' Writes the grown amount to the row identified by the first row's emergency_pat_no and
        ' child_edu_no, the same keys every later write uses.
        Me.Eme_chi_edu_tblTableAdapter.ele3_upval_up(Value2, Me.family_no_text.Text, Me.fami_pat_no_text.Text, chieduDataTable1(0).emergency_pat_no, chieduDataTable1(0).child_edu_no)
        ' A blank elementary box counts as 0.
        Me.ele_all_val.Text = box_val(Me.ele1_val_text.Text) + box_val(Me.ele2_val_text.Text) + box_val(Me.ele3_val_text.Text) + box_val(Me.ele4_val_text.Text) + box_val(Me.ele5_val_text.Text) + box_val(Me.ele6_val_text.Text)
        ' The subtotal comes from the boxes' current text, not the database, so values showing in
        ' the other five boxes are included as displayed.
        Me.Eme_chi_edu_tblTableAdapter.ele_school_val_up(Me.ele_all_val.Text, Me.family_no_text.Text, Me.fami_pat_no_text.Text, chieduDataTable1(0).emergency_pat_no, chieduDataTable1(0).child_edu_no)
        Dim childeduDataTable4 As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tblDataTable
        Dim val As Integer
        Dim val_up As Integer
        Dim i As Integer
        Dim count As Integer
        ' Re-reads after the two writes above, so the up-value sums include the amount
        ' ele3_upval_up just stored.
        childeduDataTable4 = Me.Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)
        count = childeduDataTable4.Rows.Count
        ' With no rows the loop is skipped, and val and val_up keep their default of 0, which is
        ' then shown and stored.
        If count > 0 Then
            For i = 0 To (count - 1)
                ' Adds the 24 base amount columns of the row (kind1–6, ele1–6, mid1–3, high1–3,
                ' uni1–6); CInt rounds the result to an Integer.
                val = CInt(childeduDataTable4(i).kind1_val + childeduDataTable4(i).kind2_val + childeduDataTable4(i).kind3_val + childeduDataTable4(i).kind4_val + childeduDataTable4(i).kind5_val + childeduDataTable4(i).kind6_val + childeduDataTable4(i).ele1_val + childeduDataTable4(i).ele2_val + childeduDataTable4(i).ele3_val + childeduDataTable4(i).ele4_val + childeduDataTable4(i).ele5_val + childeduDataTable4(i).ele6_val + childeduDataTable4(i).mid1_val + childeduDataTable4(i).mid2_val + childeduDataTable4(i).mid3_val + childeduDataTable4(i).high1_val + childeduDataTable4(i).high2_val + childeduDataTable4(i).high3_val + childeduDataTable4(i).uni1_val + childeduDataTable4(i).uni2_val + childeduDataTable4(i).uni3_val + childeduDataTable4(i).uni4_val + childeduDataTable4(i).uni5_val + childeduDataTable4(i).uni6_val)
                ' Sums the same 24 positions, but over the grown upval columns.
                val_up = CInt(childeduDataTable4(i).kind1_upval + childeduDataTable4(i).kind2_upval + childeduDataTable4(i).kind3_upval + childeduDataTable4(i).kind4_upval + childeduDataTable4(i).kind5_upval + childeduDataTable4(i).kind6_upval + childeduDataTable4(i).ele1_upval + childeduDataTable4(i).ele2_upval + childeduDataTable4(i).ele3_upval + childeduDataTable4(i).ele4_upval + childeduDataTable4(i).ele5_upval + childeduDataTable4(i).ele6_upval + childeduDataTable4(i).mid1_upval + childeduDataTable4(i).mid2_upval + childeduDataTable4(i).mid3_upval + childeduDataTable4(i).high1_upval + childeduDataTable4(i).high2_upval + childeduDataTable4(i).high3_upval + childeduDataTable4(i).uni1_upval + childeduDataTable4(i).uni2_upval + childeduDataTable4(i).uni3_upval + childeduDataTable4(i).uni4_upval + childeduDataTable4(i).uni5_upval + childeduDataTable4(i).uni6_upval)
            Next
        End If
        ' The integer totals are turned into text implicitly when assigned.
        Me.chi_edu_all_val_text.Text = val
        Me.chi_edu_all_upval_text.Text = val_up
        ' Both totals go to the same row keyed by the first row's emergency_pat_no and
        ' child_edu_no.
        Me.Eme_chi_edu_tblTableAdapter.all_val_up(val, Me.family_no_text.Text, Me.fami_pat_no_text.Text, chieduDataTable1(0).emergency_pat_no, chieduDataTable1(0).child_edu_no)
        Me.Eme_chi_edu_tblTableAdapter.upall_val_up(val_up, Me.family_no_text.Text, Me.fami_pat_no_text.Text, chieduDataTable1(0).emergency_pat_no, chieduDataTable1(0).child_edu_no)
        ' Refills the local eme_chi_edu_tbl from the database, replacing the rows held before, so
        ' bound controls show the values written by the adapter queries.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)
        ' cals receives the key text boxes themselves rather than their text, so it reads whatever
        ' they hold when its routines run.
        Me.cals.plan_sel_family_no = Me.family_no_text
        Me.cals.sel_fami_pat_no = Me.fami_pat_no_text
        ' The status text is compared to an integer by implicit conversion, so non-numeric text
        ' throws. Values other than 1 to 4 refresh nothing on Form1.
        If Me.status_type.Text = 1 Then
            ' Refills Form1's eight status-1 tables for this family and pattern, so the
            ' calculation below sees the totals just written.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Runs only after all eight fills, so the status-1 calculation on Form1 works from
            ' freshly loaded tables.
            Me.cals.maineme_chi_edu_all_cal(Form1)
        ElseIf Me.status_type.Text = 2 Then
            ' Status 2 follows the same pattern with the tbl2 tables.
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' The status-2 calculation likewise runs after its eight fills.
            Me.cals.subeme_chi_edu_all_cal(Form1)
        ElseIf Me.status_type.Text = 3 Then
            ' Status 3 refills the tbl3 group.
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Runs after the eight tbl3 fills.
            Me.cals.maininc_chi_edu_all_cal(Form1)
        ElseIf Me.status_type.Text = 4 Then
            ' Status 4 refills the tbl4 group.
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Runs after the eight tbl4 fills, ending the handler.
            Me.cals.subinc_chi_edu_all_cal(Form1)
        End If

    End Sub
End Class
