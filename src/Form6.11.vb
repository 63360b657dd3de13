' Recomputes a child's pre-university education cost when the fifth or sixth pre-university entry
' box passes validation. Each handler first commits the bound edit and saves the whole dataset. It
' then reads the plan's education growth percentage and the child's age, grows the typed amount
' over a slot-specific number of years, and writes the result straight to the database. Next it
' rewrites the pre-university total and the overall raw and grown totals, and reloads this form's
' table and the matching one of eight tables on Form1. Finally it hands the family and plan boxes
' to cals for its recalculation.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: EndEdit and UpdateAll run first so the GetData queries below read the value
    ''' just typed, not the one stored before.
    ''' </summary>
    Private Sub preuni5_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles preuni5_val_text.Validated
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        ' Every (0) index below needs at least one row from its query; an empty result for this
        ' family, plan or edu_type throws before anything is written.
        Dim child_edu_tbl_data = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim fam_pat_tbl_data = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date_split = Split(fam_pat_tbl_data(0).base_date, "/")
        Dim increase_budget_pay_data = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' education_up_per is a percentage, so a stored 2 becomes the factor 1.02 in the growth
        ' formula below.
        Dim educate_up_per = increase_budget_pay_data(0).education_up_per

        ' The age comes from the family structure row linked by the first child row's
        ' child_edu_fs_no, so only that child is used even if several rows match.
        Dim fam_stru_tbl_data = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_fs_no)
        Dim pre_val, up_val As Integer
        ' An empty entry counts as 0.
        pre_val = box_val(preuni5_val_text)
        Dim pre_val1 As Integer
        Dim years As Integer
        ' For slot 5 the exponent is 21 minus the age: a 10-year-old gives 11 years, while an age
        ' of 21 or more gives zero or a negative exponent, which keeps or shrinks the amount.
        years = 23 - fam_stru_tbl_data(0).age - 2
        ' Assigning the Double result to an Integer rounds it: 10000 at 2% over 11 years is 10000
        ' × 1.02^11 ≈ 12433.74, stored as 12434.
        pre_val1 = pre_val * (1 + educate_up_per / 100) ^ years
        ' This writes the grown value by key directly to the database and bypasses MoneyDataSet;
        ' the Fill further down brings it back into the bound table.
        Child_edu_tblTableAdapter.preuni5_upval_up(pre_val1, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_no)

        '----------------------------------以下是合計計算-------------------------------------
        preuni_all_val.Text = box_val(preuni1_val_text) + box_val(preuni2_val_text) + box_val(preuni3_val_text) + box_val(preuni4_val_text) + box_val(preuni5_val_text) + box_val(preuni6_val_text)
        ' The total above is summed from the six text boxes, not the database. An empty box counts
        ' as 0.
        Child_edu_tblTableAdapter.preuni_school_val_up(preuni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_no)

        Dim cal1 As Integer
        Dim cal1_up As Integer
        ' Rows are fetched again so the sums below see what UpdateAll saved at the start of the
        ' handler.
        Dim child_edu_tbl_data1 = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        If child_edu_tbl_data1.Rows.Count > 0 Then
            ' Each pass assigns rather than adds, so after the loop cal1 and cal1_up hold the sums
            ' of the last row returned; with no rows both stay 0.
            For i = 0 To child_edu_tbl_data1.Rows.Count - 1
                ' The sums cover the kind, ele, mid, high and uni columns; the preuni columns are
                ' not among them.
                cal1 = child_edu_tbl_data1(i).kind1_val + child_edu_tbl_data1(i).kind2_val + child_edu_tbl_data1(i).kind3_val + child_edu_tbl_data1(i).kind4_val + child_edu_tbl_data1(i).kind5_val + child_edu_tbl_data1(i).kind6_val +
    child_edu_tbl_data1(i).ele1_val + child_edu_tbl_data1(i).ele2_val + child_edu_tbl_data1(i).ele3_val + child_edu_tbl_data1(i).ele4_val + child_edu_tbl_data1(i).ele5_val + child_edu_tbl_data1(i).ele6_val +
    child_edu_tbl_data1(i).mid1_val + child_edu_tbl_data1(i).mid2_val + child_edu_tbl_data1(i).mid3_val +
    child_edu_tbl_data1(i).high1_val + child_edu_tbl_data1(i).high2_val + child_edu_tbl_data1(i).high3_val +
    child_edu_tbl_data1(i).uni1_val + child_edu_tbl_data1(i).uni2_val + child_edu_tbl_data1(i).uni3_val + child_edu_tbl_data1(i).uni4_val + child_edu_tbl_data1(i).uni5_val + child_edu_tbl_data1(i).uni6_val
                cal1_up = child_edu_tbl_data1(i).kind1_upval + child_edu_tbl_data1(i).kind2_upval + child_edu_tbl_data1(i).kind3_upval + child_edu_tbl_data1(i).kind4_upval + child_edu_tbl_data1(i).kind5_upval + child_edu_tbl_data1(i).kind6_upval +
    child_edu_tbl_data1(i).ele1_upval + child_edu_tbl_data1(i).ele2_upval + child_edu_tbl_data1(i).ele3_upval + child_edu_tbl_data1(i).ele4_upval + child_edu_tbl_data1(i).ele5_upval + child_edu_tbl_data1(i).ele6_upval +
    child_edu_tbl_data1(i).mid1_upval + child_edu_tbl_data1(i).mid2_upval + child_edu_tbl_data1(i).mid3_upval +
    child_edu_tbl_data1(i).high1_upval + child_edu_tbl_data1(i).high2_upval + child_edu_tbl_data1(i).high3_upval +
    child_edu_tbl_data1(i).uni1_upval + child_edu_tbl_data1(i).uni2_upval + child_edu_tbl_data1(i).uni3_upval + child_edu_tbl_data1(i).uni4_upval + child_edu_tbl_data1(i).uni5_upval + child_edu_tbl_data1(i).uni6_upval
            Next
        End If
        chi_edu_all_val_text.Text = cal1
        chi_edu_all_upval_text.Text = cal1_up

        ' Both totals are stored against the child_edu_no of the first row read at the top, not
        ' the row the loop last summed.
        Child_edu_tblTableAdapter.all_val_up(cal1, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_no)

        Child_edu_tblTableAdapter.upall_val_up(cal1_up, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_no)

        ' Reloading replaces this form's cached rows with the database state, including the values
        ' the update queries above wrote directly.
        Child_edu_tblTableAdapter.Fill(MoneyDataSet.child_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' edu_type.Text is compared with a number through implicit conversion, so non-numeric or
        ' empty text throws here; values outside 1 to 8 refresh nothing on Form1.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, family_no_text.Text, fami_pat_no_text.Text)
        End If

        '----------------------------------以上是合計計算-------------------------------------

        '--------------------------------子女教育費和金----------------------

        cals.plan_sel_family_no = family_no_text
        ' cals is given the text box controls themselves rather than their strings, and both are
        ' set before chi_edu_all_cal is called with Form1.
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
        '--------------------------------子女教育費和金----------------------

    End Sub

    ''' <summary>
    ''' Same sequence as the slot 5 handler; only the box read, the update query and a growth
    ''' exponent one year larger differ.
    ''' </summary>
    Private Sub preuni6_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles preuni6_val_text.Validated
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        ' As in slot 5, each (0) index below needs a matching row, or the handler throws before
        ' writing.
        Dim child_edu_tbl_data = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim fam_pat_tbl_data = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date_split = Split(fam_pat_tbl_data(0).base_date, "/")
        Dim increase_budget_pay_data = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim educate_up_per = increase_budget_pay_data(0).education_up_per

        Dim fam_stru_tbl_data = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_fs_no)
        Dim pre_val, up_val As Integer
        ' An empty entry counts as 0, as in slot 5.
        pre_val = box_val(preuni6_val_text)
        Dim pre_val1 As Integer
        Dim years As Integer
        ' For slot 6 the exponent is 22 minus the age: a 10-year-old gives 12 years, so 10000 at
        ' 2% becomes about 12682.42, stored as 12682.
        years = 23 - fam_stru_tbl_data(0).age - 1
        pre_val1 = pre_val * (1 + educate_up_per / 100) ^ years
        ' Written directly to the database like slot 5, and reloaded into MoneyDataSet by the Fill
        ' below.
        Child_edu_tblTableAdapter.preuni6_upval_up(pre_val1, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_no)
        '----------------------------------以下是合計計算-------------------------------------
        preuni_all_val.Text = box_val(preuni1_val_text) + box_val(preuni2_val_text) + box_val(preuni3_val_text) + box_val(preuni4_val_text) + box_val(preuni5_val_text) + box_val(preuni6_val_text)
        ' The total is again summed from the text boxes.
        Child_edu_tblTableAdapter.preuni_school_val_up(preuni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_no)


        Dim cal1 As Integer
        Dim cal1_up As Integer
        ' Same loop as slot 5: cal1 and cal1_up are overwritten on each pass, so the last row
        ' returned decides both totals.
        Dim child_edu_tbl_data1 = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        If child_edu_tbl_data1.Rows.Count > 0 Then
            For i = 0 To child_edu_tbl_data1.Rows.Count - 1
                cal1 = child_edu_tbl_data1(i).kind1_val + child_edu_tbl_data1(i).kind2_val + child_edu_tbl_data1(i).kind3_val + child_edu_tbl_data1(i).kind4_val + child_edu_tbl_data1(i).kind5_val + child_edu_tbl_data1(i).kind6_val +
    child_edu_tbl_data1(i).ele1_val + child_edu_tbl_data1(i).ele2_val + child_edu_tbl_data1(i).ele3_val + child_edu_tbl_data1(i).ele4_val + child_edu_tbl_data1(i).ele5_val + child_edu_tbl_data1(i).ele6_val +
    child_edu_tbl_data1(i).mid1_val + child_edu_tbl_data1(i).mid2_val + child_edu_tbl_data1(i).mid3_val +
    child_edu_tbl_data1(i).high1_val + child_edu_tbl_data1(i).high2_val + child_edu_tbl_data1(i).high3_val +
    child_edu_tbl_data1(i).uni1_val + child_edu_tbl_data1(i).uni2_val + child_edu_tbl_data1(i).uni3_val + child_edu_tbl_data1(i).uni4_val + child_edu_tbl_data1(i).uni5_val + child_edu_tbl_data1(i).uni6_val
                cal1_up = child_edu_tbl_data1(i).kind1_upval + child_edu_tbl_data1(i).kind2_upval + child_edu_tbl_data1(i).kind3_upval + child_edu_tbl_data1(i).kind4_upval + child_edu_tbl_data1(i).kind5_upval + child_edu_tbl_data1(i).kind6_upval +
    child_edu_tbl_data1(i).ele1_upval + child_edu_tbl_data1(i).ele2_upval + child_edu_tbl_data1(i).ele3_upval + child_edu_tbl_data1(i).ele4_upval + child_edu_tbl_data1(i).ele5_upval + child_edu_tbl_data1(i).ele6_upval +
    child_edu_tbl_data1(i).mid1_upval + child_edu_tbl_data1(i).mid2_upval + child_edu_tbl_data1(i).mid3_upval +
    child_edu_tbl_data1(i).high1_upval + child_edu_tbl_data1(i).high2_upval + child_edu_tbl_data1(i).high3_upval +
    child_edu_tbl_data1(i).uni1_upval + child_edu_tbl_data1(i).uni2_upval + child_edu_tbl_data1(i).uni3_upval + child_edu_tbl_data1(i).uni4_upval + child_edu_tbl_data1(i).uni5_upval + child_edu_tbl_data1(i).uni6_upval
            Next
        End If
        chi_edu_all_val_text.Text = cal1
        chi_edu_all_upval_text.Text = cal1_up

        ' Both totals are keyed by the first row's child_edu_no read at the top of the handler.
        Child_edu_tblTableAdapter.all_val_up(cal1, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(cal1_up, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl_data(0).child_edu_no)

        ' Reloads this form's rows so the bound controls show the values written directly above.
        Child_edu_tblTableAdapter.Fill(MoneyDataSet.child_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' Non-numeric edu_type text throws on this comparison; a number outside 1 to 8 leaves
        ' every Form1 table unrefreshed.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, family_no_text.Text, fami_pat_no_text.Text)
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, family_no_text.Text, fami_pat_no_text.Text)
        End If

        '----------------------------------以上是合計計算-------------------------------------

        '--------------------------------子女教育費和金----------------------

        cals.plan_sel_family_no = family_no_text
        ' As in slot 5, the controls themselves are assigned, and both are set before
        ' chi_edu_all_cal runs against Form1.
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
        '--------------------------------子女教育費和金----------------------

    End Sub
End Class
