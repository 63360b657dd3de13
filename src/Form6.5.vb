' Keeps the child education cost rows for one family member in step when the fifth or sixth
' elementary entry box loses focus after editing. Each of the two handlers saves the pending edit,
' projects the entered amount forward with compound growth, and writes the projected value and the
' six-box school total back through the table adapter. It then reads the member's rows again to
' refresh the overall totals, refills this form's table and the matching table on Form1, and hands
' the family and member text boxes to cals before calling its recalculation. Both handlers depend
' on family_no_text, fami_pat_no_text and edu_type holding whole numbers.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after ele5_val_text has validated; every later step reads from the database, so the
    ''' bound edit is committed and saved first.
    ''' </summary>
    Private Sub ele5_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele5_val_text.Validated
        ' Saving here means the GetData queries below see the value just typed rather than the old
        ' stored one.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim dataTable_sel As moneyDataSet.child_edu_tblDataTable ' 定義資料表物件
        ' Only row 0 is used later, for child_edu_no and child_edu_fs_no, so at least one
        ' child_edu row must exist for this family, member and type or indexing throws.
        dataTable_sel = Me.Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim dataSet As moneyDataSet.fam_pat_tblDataTable ' 定義資料集合物件
        dataSet = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text)) ' 取家庭之家庭成員資料集合資料
        Dim base_date() As String = Split(dataSet(0).base_date, "/")
        Dim dataTable_increase As moneyDataSet.increase_budget_pay_tblDataTable ' 定義資料表物件
        dataTable_increase = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' The growth rate is stored as a percentage and is taken from the first
        ' increase_budget_pay row, which must exist.
        Dim up_val_per As Decimal = dataTable_increase(0).education_up_per
        Dim dataTable_sel_stru As moneyDataSet.fam_stru_tblDataTable ' 定義資料表物件
        ' Looks up the child's family structure row so that the child's current age can set the
        ' growth exponent.
        dataTable_sel_stru = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), dataTable_sel(0).child_edu_fs_no) ' 取家庭之家庭成員資料表資料 
        ' An empty entry counts as 0.
        Dim ele5_num As Integer = box_val(ele5_val_text)
        Dim ele5_upnum1 As Integer
        ' The exponent is 10 minus the child's age, so a 6-year-old gives 4 and an 11-year-old
        ' gives -1, which discounts instead of growing.
        Dim up_flag5 As Integer = 12 - dataTable_sel_stru(0).age - 2
        ' With a 3 percent rate, age 6 and an entry of 10000, the result is 1.03^4 × 10000 =
        ' 11255.0881, stored as 11255 because assigning to Integer rounds to the nearest whole
        ' number, with halves going to even.
        ele5_upnum1 = (1 + up_val_per / 100) ^ up_flag5 * ele5_num
        ' Writes the projected amount to the row keyed by the first row's child_edu_no.
        Me.Child_edu_tblTableAdapter.ele5_upval_up(ele5_upnum1, family_no_text.Text, fami_pat_no_text.Text, dataTable_sel(0).child_edu_no)

        ' The school total comes from the six on-screen entries, not the database. An empty box
        ' counts as 0.
        ele_all_val.Text = box_val(ele1_val_text) + box_val(ele2_val_text) + box_val(ele3_val_text) + box_val(ele4_val_text) + box_val(ele5_val_text) + box_val(ele6_val_text)
        ' The total went into the label as text, so it is converted back to Integer before it is
        ' stored.
        Me.Child_edu_tblTableAdapter.ele_school_val_up(CInt(ele_all_val.Text), family_no_text.Text, fami_pat_no_text.Text, dataTable_sel(0).child_edu_no)
        Dim all_val As Integer
        Dim upall_val As Integer
        Dim dataTable_all As moneyDataSet.child_edu_tblDataTable ' 定義資料表物件
        ' Read again because the two updates above changed the database after dataTable_sel was
        ' fetched, and that earlier copy still holds the old values.
        dataTable_all = Me.Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        If dataTable_all.Rows.Count > 0 Then
            For j = 0 To (dataTable_all.Rows.Count - 1)
                ' Adds the 24 stage amounts (kind1–6, ele1–6, mid1–3, high1–3, uni1–6) and their
                ' projected counterparts; if no rows come back, both totals keep their default of
                ' 0.
                all_val = CInt(dataTable_all(j).kind1_val + dataTable_all(j).kind2_val + dataTable_all(j).kind3_val + dataTable_all(j).kind4_val + dataTable_all(j).kind5_val + dataTable_all(j).kind6_val + dataTable_all(j).ele1_val + dataTable_all(j).ele2_val + dataTable_all(j).ele3_val + dataTable_all(j).ele4_val + dataTable_all(j).ele5_val + dataTable_all(j).ele6_val + dataTable_all(j).mid1_val + dataTable_all(j).mid2_val + dataTable_all(j).mid3_val + dataTable_all(j).high1_val + dataTable_all(j).high2_val + dataTable_all(j).high3_val + dataTable_all(j).uni1_val + dataTable_all(j).uni2_val + dataTable_all(j).uni3_val + dataTable_all(j).uni4_val + dataTable_all(j).uni5_val + dataTable_all(j).uni6_val)
                upall_val = CInt(dataTable_all(j).kind1_upval + dataTable_all(j).kind2_upval + dataTable_all(j).kind3_upval + dataTable_all(j).kind4_upval + dataTable_all(j).kind5_upval + dataTable_all(j).kind6_upval + dataTable_all(j).ele1_upval + dataTable_all(j).ele2_upval + dataTable_all(j).ele3_upval + dataTable_all(j).ele4_upval + dataTable_all(j).ele5_upval + dataTable_all(j).ele6_upval + dataTable_all(j).mid1_upval + dataTable_all(j).mid2_upval + dataTable_all(j).mid3_upval + dataTable_all(j).high1_upval + dataTable_all(j).high2_upval + dataTable_all(j).high3_upval + dataTable_all(j).uni1_upval + dataTable_all(j).uni2_upval + dataTable_all(j).uni3_upval + dataTable_all(j).uni4_upval + dataTable_all(j).uni5_upval + dataTable_all(j).uni6_upval)
            Next
        End If
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = upall_val
        ' Both totals are stored on the row identified by the child_edu_no read at the start of
        ' the handler.
        Me.Child_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, dataTable_sel(0).child_edu_no)
        Me.Child_edu_tblTableAdapter.upall_val_up(upall_val, family_no_text.Text, fami_pat_no_text.Text, dataTable_sel(0).child_edu_no)
        ' Reloads this form's bound table so the grid and text boxes show the values just written
        ' by the update queries.
        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' edu_type's text is converted to a number for each comparison; values 1 to 8 select which
        ' of Form1's eight child_edu tables to refill, and any other value refills none.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If
        ' cals is given the text box controls themselves, not their text, and both must be set
        ' before chi_edu_all_cal runs with Form1.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub

    ''' <summary>
    ''' Follows the same steps as the fifth-box handler, but it projects ele6 and uses an exponent
    ''' offset of 1 instead of 2.
    ''' </summary>
    Private Sub ele6_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele6_val_text.Validated
        ' As in the fifth-box handler, the edit must reach the database before the queries below
        ' read it back.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim dataTable_sel As moneyDataSet.child_edu_tblDataTable ' 定義資料表物件
        dataTable_sel = Me.Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim dataSet As moneyDataSet.fam_pat_tblDataTable ' 定義資料集合物件
        dataSet = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text)) ' 取家庭之家庭成員資料集合資料
        Dim base_date() As String = Split(dataSet(0).base_date, "/")
        Dim dataTable_increase As moneyDataSet.increase_budget_pay_tblDataTable ' 定義資料表物件
        dataTable_increase = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim up_val_per As Decimal = dataTable_increase(0).education_up_per
        Dim dataTable_sel_stru As moneyDataSet.fam_stru_tblDataTable ' 定義資料表物件
        ' The child's age comes from the structure row matched by child_edu_fs_no in the first
        ' child_edu row.
        dataTable_sel_stru = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), dataTable_sel(0).child_edu_fs_no) ' 取家庭之家庭成員資料表資料 
        Dim ele6_num As Integer = box_val(ele6_val_text)
        Dim ele6_upnum1 As Integer
        ' This exponent is 11 minus the age, one more than for the fifth entry, so a 6-year-old
        ' gives 5.
        Dim up_flag6 As Integer = 12 - dataTable_sel_stru(0).age - 1
        ' With a 3 percent rate, age 6 and an entry of 10000, the result is 1.03^5 × 10000 ≈
        ' 11592.74, stored as 11593.
        ele6_upnum1 = (1 + up_val_per / 100) ^ up_flag6 * ele6_num
        Me.Child_edu_tblTableAdapter.ele6_upval_up(ele6_upnum1, family_no_text.Text, fami_pat_no_text.Text, dataTable_sel(0).child_edu_no)
        ' The school total again adds all six boxes, so editing ele6 also picks up any unsaved
        ' change shown in the other five.
        ele_all_val.Text = box_val(ele1_val_text) + box_val(ele2_val_text) + box_val(ele3_val_text) + box_val(ele4_val_text) + box_val(ele5_val_text) + box_val(ele6_val_text)
        Me.Child_edu_tblTableAdapter.ele_school_val_up(CInt(ele_all_val.Text), family_no_text.Text, fami_pat_no_text.Text, dataTable_sel(0).child_edu_no)
        Dim all_val As Integer
        Dim upall_val As Integer
        Dim dataTable_all As moneyDataSet.child_edu_tblDataTable ' 定義資料表物件
        ' Read after ele6_upval_up and ele_school_val_up so the totals include those new values.
        dataTable_all = Me.Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        If dataTable_all.Rows.Count > 0 Then
            For j = 0 To (dataTable_all.Rows.Count - 1)
                ' Uses the same 24 stage amounts as the fifth-box handler; any change to the set
                ' of stages has to be made in both places.
                all_val = CInt(dataTable_all(j).kind1_val + dataTable_all(j).kind2_val + dataTable_all(j).kind3_val + dataTable_all(j).kind4_val + dataTable_all(j).kind5_val + dataTable_all(j).kind6_val + dataTable_all(j).ele1_val + dataTable_all(j).ele2_val + dataTable_all(j).ele3_val + dataTable_all(j).ele4_val + dataTable_all(j).ele5_val + dataTable_all(j).ele6_val + dataTable_all(j).mid1_val + dataTable_all(j).mid2_val + dataTable_all(j).mid3_val + dataTable_all(j).high1_val + dataTable_all(j).high2_val + dataTable_all(j).high3_val + dataTable_all(j).uni1_val + dataTable_all(j).uni2_val + dataTable_all(j).uni3_val + dataTable_all(j).uni4_val + dataTable_all(j).uni5_val + dataTable_all(j).uni6_val)
                upall_val = CInt(dataTable_all(j).kind1_upval + dataTable_all(j).kind2_upval + dataTable_all(j).kind3_upval + dataTable_all(j).kind4_upval + dataTable_all(j).kind5_upval + dataTable_all(j).kind6_upval + dataTable_all(j).ele1_upval + dataTable_all(j).ele2_upval + dataTable_all(j).ele3_upval + dataTable_all(j).ele4_upval + dataTable_all(j).ele5_upval + dataTable_all(j).ele6_upval + dataTable_all(j).mid1_upval + dataTable_all(j).mid2_upval + dataTable_all(j).mid3_upval + dataTable_all(j).high1_upval + dataTable_all(j).high2_upval + dataTable_all(j).high3_upval + dataTable_all(j).uni1_upval + dataTable_all(j).uni2_upval + dataTable_all(j).uni3_upval + dataTable_all(j).uni4_upval + dataTable_all(j).uni5_upval + dataTable_all(j).uni6_upval)
            Next
        End If
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = upall_val
        ' The stored totals match what the two text boxes now display.
        Me.Child_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, dataTable_sel(0).child_edu_no)
        Me.Child_edu_tblTableAdapter.upall_val_up(upall_val, family_no_text.Text, fami_pat_no_text.Text, dataTable_sel(0).child_edu_no)
        ' Refilled only after all update queries have run, so the bound controls are not reloaded
        ' with partly updated data.
        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' Matches the fifth-box handler exactly; the tables on Form1 are reached through its
        ' default instance.
        If edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If
        ' Assigned immediately before the call, which relies on these two fields to know which
        ' family and member to recalculate.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub

End Class
