' Recomputes a child's education-cost figures when the third or fourth elementary-year box passes
' validation. Each handler first saves pending edits. It then reads back from the database the
' child record, the growth percentage and the child's age, compounds the entered amount into a
' future value and stores it. Next it rebuilds the elementary subtotal from the six year boxes and
' the grand totals from all twenty-four stage columns, writes both back, and refreshes this form's
' table and the matching table on Form1. Finally it hands this form's family and pattern boxes to
' cals and calls chi_edu_all_cal with Form1.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub ele3_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele3_val_text.Validated
        ' Commits the bound row's pending edit into MoneyDataSet, then writes every changed table
        ' to the database; without this the GetData queries below would read the value as it was
        ' before the user typed.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim child_dt As moneyDataSet.child_edu_tblDataTable
        ' Rows for this family, pattern and education type. Only the first row is used, for
        ' child_edu_fs_no and child_edu_no, so an empty result makes the child_dt(0) reads below
        ' throw.
        child_dt = Child_edu_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))

        Dim fam_pat_dt As moneyDataSet.fam_pat_tblDataTable
        fam_pat_dt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        Dim Date_ary() As String
        Date_ary = Split(fam_pat_dt(0).base_date, "/")

        Dim inc_budget_pay_record_dt As moneyDataSet.increase_budget_pay_tblDataTable
        inc_budget_pay_record_dt = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ' The first row's education_up_per is a percentage rate, divided by 100 when it is
        ' compounded below.
        Dim edu_pay_inc_per As Decimal = inc_budget_pay_record_dt(0).education_up_per

        Dim fam_stru_dt As moneyDataSet.fam_stru_tblDataTable
        ' The child's age comes from the family-structure row linked through child_edu_fs_no.
        fam_stru_dt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_fs_no)
        Dim eleno3_val As Integer = box_val(Me.ele3_val_text)

        '-----------------------------------------------------
        Dim eleno3_upval As Integer
        ' The exponent is 12 minus age minus 4. For age 5 that is 3, and for any age above 8 it
        ' turns negative, which shrinks the amount instead of growing it.
        Dim inc_month As Integer = (12 - fam_stru_dt(0).age) - 4
        ' The ^ operator works in Double, and assigning the result to an Integer rounds it: 100000
        ' at 2 percent with exponent 3 gives 100000 * 1.061208 = 106120.8, stored as 106121.
        eleno3_upval = ((1 + (edu_pay_inc_per / 100)) ^ inc_month) * eleno3_val

        ' Stores the grown value directly in the database row for child_edu_no; the dataset copy
        ' is reloaded only later, by Fill.
        Child_edu_tblTableAdapter.ele3_upval_up(eleno3_upval, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_no)

        ' A blank year box counts as 0.
        Me.ele_all_val.Text = box_val(Me.ele1_val_text) + box_val(Me.ele2_val_text) + box_val(Me.ele3_val_text) + box_val(Me.ele4_val_text) + box_val(Me.ele5_val_text) + box_val(Me.ele6_val_text)
        ' The subtotal is read back from the box it was just written to, so the integer sum
        ' becomes text and is parsed again by CInt before being saved.
        Child_edu_tblTableAdapter.ele_school_val_up(CInt(Me.ele_all_val.Text), CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_no)
        '------------------------------------------------------
        Dim all_val As Integer
        Dim all_upval As Integer

        Dim all_dt As moneyDataSet.child_edu_tblDataTable
        ' Queried again after the updates above so that the sums include the values just saved.
        all_dt = Child_edu_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))
        If all_dt.Rows.Count > 0 Then
            For i As Integer = 0 To all_dt.Rows.Count - 1
                ' Each pass assigns the totals rather than adding to them, so when several rows
                ' come back, the figures shown and saved are those of the last row; with a single
                ' row they are that child's sum over all kind, ele, mid, high and uni columns.
                all_val = all_dt(i).kind1_val + all_dt(i).kind2_val + all_dt(i).kind3_val + all_dt(i).kind4_val + all_dt(i).kind5_val + all_dt(i).kind6_val + all_dt(i).ele1_val + all_dt(i).ele2_val + all_dt(i).ele3_val + all_dt(i).ele4_val + all_dt(i).ele5_val + all_dt(i).ele6_val + all_dt(i).mid1_val + all_dt(i).mid2_val + all_dt(i).mid3_val + all_dt(i).high1_val + all_dt(i).high2_val + all_dt(i).high3_val + all_dt(i).uni1_val + all_dt(i).uni2_val + all_dt(i).uni3_val + all_dt(i).uni4_val + all_dt(i).uni5_val + all_dt(i).uni6_val
                all_upval = all_dt(i).kind1_upval + all_dt(i).kind2_upval + all_dt(i).kind3_upval + all_dt(i).kind4_upval + all_dt(i).kind5_upval + all_dt(i).kind6_upval + all_dt(i).ele1_upval + all_dt(i).ele2_upval + all_dt(i).ele3_upval + all_dt(i).ele4_upval + all_dt(i).ele5_upval + all_dt(i).ele6_upval + all_dt(i).mid1_upval + all_dt(i).mid2_upval + all_dt(i).mid3_upval + all_dt(i).high1_upval + all_dt(i).high2_upval + all_dt(i).high3_upval + all_dt(i).uni1_upval + all_dt(i).uni2_upval + all_dt(i).uni3_upval + all_dt(i).uni4_upval + all_dt(i).uni5_upval + all_dt(i).uni6_upval
            Next
        End If
        ' Assigning the integers to Text stores their string form in the boxes.
        Me.chi_edu_all_val_text.Text = CInt(all_val)
        Me.chi_edu_all_upval_text.Text = CInt(all_upval)
        ' Both totals are written to the row of the first child_dt record, the one this form
        ' edits.
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_no)
        '--------------------------------------------------------------------

        Call Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))

        ' After this form's own table is reloaded just above, edu_type selects which of Form1's
        ' eight per-type child_edu tables is refilled so Form1 shows the new figures; a value
        ' outside 1 to 8 refreshes none of them.
        If CDbl(Me.edu_type.Text) = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        End If
        ' The text box controls themselves, not their text, are handed to cals, and both are set
        ' before chi_edu_all_cal runs with Form1.
        cals.plan_sel_family_no = Me.family_no_text
        cals.sel_fami_pat_no = Me.fami_pat_no_text

        cals.chi_edu_all_cal(Form1)
    End Sub

    ''' <summary>
    ''' Same sequence as the third-year handler, applied to the fourth-year box and the ele4_upval
    ''' column.
    ''' </summary>
    Private Sub ele4_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele4_val_text.Validated
        Me.ChildedutblBindingSource.EndEdit()
        ' The totals query further down reads the database, so the new fourth-year entry has to be
        ' written before it runs.
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim child_dt As moneyDataSet.child_edu_tblDataTable
        child_dt = Child_edu_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))

        Dim fam_pat_dt As moneyDataSet.fam_pat_tblDataTable
        fam_pat_dt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        Dim Date_ary() As String
        Date_ary = Split(fam_pat_dt(0).base_date, "/")

        Dim inc_budget_pay_record_dt As moneyDataSet.increase_budget_pay_tblDataTable
        inc_budget_pay_record_dt = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        Dim edu_pay_inc_per As Decimal = inc_budget_pay_record_dt(0).education_up_per

        Dim fam_stru_dt As moneyDataSet.fam_stru_tblDataTable
        fam_stru_dt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_fs_no)
        Dim eleno4_val As Integer = box_val(Me.ele4_val_text)

        '-----------------------------------------------------
        Dim eleno4_upval As Integer
        ' The offset is 3 rather than 4, so for the same age the fourth year gets one more
        ' compounding step than the third: age 5 gives exponent 4, and 100000 at 2 percent becomes
        ' 108243.216, stored as 108243.
        Dim inc_month As Integer = (12 - fam_stru_dt(0).age) - 3
        eleno4_upval = ((1 + (edu_pay_inc_per / 100)) ^ inc_month) * eleno4_val

        ' Written to the ele4 column of the same child_edu_no row.
        Child_edu_tblTableAdapter.ele4_upval_up(eleno4_upval, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_no)

        Me.ele_all_val.Text = box_val(Me.ele1_val_text) + box_val(Me.ele2_val_text) + box_val(Me.ele3_val_text) + box_val(Me.ele4_val_text) + box_val(Me.ele5_val_text) + box_val(Me.ele6_val_text)
        ' The elementary subtotal is rebuilt from all six boxes, not only the one that changed, so
        ' it stays consistent with every year on screen.
        Child_edu_tblTableAdapter.ele_school_val_up(CInt(Me.ele_all_val.Text), CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_no)
        '------------------------------------------------------
        Dim all_val As Integer
        Dim all_upval As Integer

        Dim all_dt As moneyDataSet.child_edu_tblDataTable
        ' Re-read after both updates; as in the third-year handler, each loop pass overwrites the
        ' totals instead of accumulating them.
        all_dt = Child_edu_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))
        If all_dt.Rows.Count > 0 Then
            For i As Integer = 0 To all_dt.Rows.Count - 1
                all_val = all_dt(i).kind1_val + all_dt(i).kind2_val + all_dt(i).kind3_val + all_dt(i).kind4_val + all_dt(i).kind5_val + all_dt(i).kind6_val + all_dt(i).ele1_val + all_dt(i).ele2_val + all_dt(i).ele3_val + all_dt(i).ele4_val + all_dt(i).ele5_val + all_dt(i).ele6_val + all_dt(i).mid1_val + all_dt(i).mid2_val + all_dt(i).mid3_val + all_dt(i).high1_val + all_dt(i).high2_val + all_dt(i).high3_val + all_dt(i).uni1_val + all_dt(i).uni2_val + all_dt(i).uni3_val + all_dt(i).uni4_val + all_dt(i).uni5_val + all_dt(i).uni6_val
                all_upval = all_dt(i).kind1_upval + all_dt(i).kind2_upval + all_dt(i).kind3_upval + all_dt(i).kind4_upval + all_dt(i).kind5_upval + all_dt(i).kind6_upval + all_dt(i).ele1_upval + all_dt(i).ele2_upval + all_dt(i).ele3_upval + all_dt(i).ele4_upval + all_dt(i).ele5_upval + all_dt(i).ele6_upval + all_dt(i).mid1_upval + all_dt(i).mid2_upval + all_dt(i).mid3_upval + all_dt(i).high1_upval + all_dt(i).high2_upval + all_dt(i).high3_upval + all_dt(i).uni1_upval + all_dt(i).uni2_upval + all_dt(i).uni3_upval + all_dt(i).uni4_upval + all_dt(i).uni5_upval + all_dt(i).uni6_upval
            Next
        End If
        Me.chi_edu_all_val_text.Text = CInt(all_val)
        Me.chi_edu_all_upval_text.Text = CInt(all_upval)
        ' Saved on the row of child_dt(0), matching the third-year handler.
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), child_dt(0).child_edu_no)
        '--------------------------------------------------------------------


        Call Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))
        ' Same edu_type dispatch to Form1's per-type tables as in the third-year handler.
        If CDbl(Me.edu_type.Text) = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf CDbl(Me.edu_type.Text) = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        End If
        ' Set before the chi_edu_all_cal call below, in the same order as the third-year handler.
        cals.plan_sel_family_no = Me.family_no_text
        cals.sel_fami_pat_no = Me.fami_pat_no_text

        cals.chi_edu_all_cal(Form1)
    End Sub
End Class
