' Recomputes a child's middle-school education cost whenever the first- or second-year amount box
' passes validation. Each handler saves pending edits, reads the plan's education growth rate and
' the child's age, grows the typed amount by that rate over a number of years, and stores the
' result through table-adapter queries. It then totals the three middle-school boxes, recomputes
' the all-stage totals, and refreshes this form's grid and the matching grid on Form1. Last, it
' gives cals the family and plan boxes and calls chi_edu_all_cal. The two handlers differ only in
' the box they read, the year offset and the query that stores the grown amount.
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each year box is read through box_val. The first two raise Validated events, which the
    ''' handlers below catch to re-run the whole recalculation.
    ''' </summary>
    Friend WithEvents mid1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents mid2_val_text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows the sum of the three year boxes. The sum is parsed back with CInt and stored as the
    ''' middle-school total.
    ''' </summary>
    Friend WithEvents mid_all_val As System.Windows.Forms.Label
    Friend WithEvents mid3_val_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Grows the first-year amount by the plan's education rate, then rebuilds the middle-school
    ''' and all-stage totals.
    ''' </summary>
    Private Sub mid1_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles mid1_val_text.Validated
        ' Commits and saves the bound edit before anything is read back. The totals further down
        ' come from a fresh GetData query, so without this save they would use the value from
        ' before the edit.
        ChildedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        ' Each (0) index below assumes its query returns at least one row. An empty result, or a
        ' family, plan or type box that is not numeric, throws before anything is written.
        Dim Child_edu_tbl_tbl = Child_edu_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim splitsss() As String = Split((fam_pat_tbl(0).base_date), "/")

        Dim Increase_budget_pay_tbl_tbl = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' A yearly percentage: 2 means each year multiplies the amount by 1.02.
        Dim up As Decimal = Increase_budget_pay_tbl_tbl(0).education_up_per

        ' The child's age comes from the family-structure row chosen by child_edu_fs_no on the
        ' first education row.
        Dim Fam_stru_tbl_tbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_fs_no)
        Dim now1 As Integer = box_val(mid1_val_text)
        Dim result1 As Integer
        Dim num1 As Integer
        ' Years to compound for this school year: 15 minus the age minus 3. Age 5 gives 7. Age 14
        ' gives -2, so the exponent is negative and the amount shrinks.
        num1 = 15 - Fam_stru_tbl_tbl(0).age - 3
        ' Compound growth rounded by CInt. With up 2, num1 7 and 100000 typed, the factor 1.02^7 ≈
        ' 1.1487 gives 114869. A result beyond the Integer range throws here.
        result1 = CInt((1 + up / 100) ^ num1 * now1)
        ' Stores the grown amount on the row given by child_edu_no of the first education row read
        ' above.
        Child_edu_tblTableAdapter.mid1_upval_up(result1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_no)

        ' An empty middle-school box counts as 0.
        mid_all_val.Text = box_val(mid1_val_text) + box_val(mid2_val_text) + box_val(mid3_val_text)
        ' Stores the parsed label text, so the stored total always equals the displayed sum.
        Child_edu_tblTableAdapter.mid_school_val_up(CInt(mid_all_val.Text), CInt(Me.family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_no)
        Dim result3 As Integer
        Dim result3_2 As Integer
        result3 = 0
        result3_2 = 0
        Dim uni_val_tbl As moneyDataSet.child_edu_tblDataTable
        ' Read again after the writes above, so the totals include the new grown amount and
        ' middle-school sum.
        uni_val_tbl = Me.Child_edu_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))
        Dim x As Integer
        ' With no rows, both totals stay 0. Each pass assigns rather than adds, so after the loop
        ' both hold the sums of the last row visited. result3 holds the 24 stage amounts and
        ' result3_2 their 24 grown counterparts.
        If uni_val_tbl.Rows.Count > 0 Then
            For x = 0 To uni_val_tbl.Rows.Count - 1
                result3 = uni_val_tbl(x).kind1_val + uni_val_tbl(x).kind2_val + uni_val_tbl(x).kind3_val + uni_val_tbl(x).kind4_val + uni_val_tbl(x).kind5_val + uni_val_tbl(x).kind6_val + uni_val_tbl(x).ele1_val + uni_val_tbl(x).ele2_val + uni_val_tbl(x).ele3_val + uni_val_tbl(x).ele4_val + uni_val_tbl(x).ele5_val + uni_val_tbl(x).ele6_val + uni_val_tbl(x).mid1_val + uni_val_tbl(x).mid2_val + uni_val_tbl(x).mid3_val + uni_val_tbl(x).high1_val + uni_val_tbl(x).high2_val + uni_val_tbl(x).high3_val + uni_val_tbl(x).uni1_val + uni_val_tbl(x).uni2_val + uni_val_tbl(x).uni3_val + uni_val_tbl(x).uni4_val + uni_val_tbl(x).uni5_val + uni_val_tbl(x).uni6_val
                result3_2 = uni_val_tbl(x).kind1_upval + uni_val_tbl(x).kind2_upval + uni_val_tbl(x).kind3_upval + uni_val_tbl(x).kind4_upval + uni_val_tbl(x).kind5_upval + uni_val_tbl(x).kind6_upval + uni_val_tbl(x).ele1_upval + uni_val_tbl(x).ele2_upval + uni_val_tbl(x).ele3_upval + uni_val_tbl(x).ele4_upval + uni_val_tbl(x).ele5_upval + uni_val_tbl(x).ele6_upval + uni_val_tbl(x).mid1_upval + uni_val_tbl(x).mid2_upval + uni_val_tbl(x).mid3_upval + uni_val_tbl(x).high1_upval + uni_val_tbl(x).high2_upval + uni_val_tbl(x).high3_upval + uni_val_tbl(x).uni1_upval + uni_val_tbl(x).uni2_upval + uni_val_tbl(x).uni3_upval + uni_val_tbl(x).uni4_upval + uni_val_tbl(x).uni5_upval + uni_val_tbl(x).uni6_upval

            Next
        End If
        chi_edu_all_val_text.Text = result3
        chi_edu_all_upval_text.Text = result3_2
        ' Both totals go to the row of the first education row, not the row they were summed from.
        Child_edu_tblTableAdapter.all_val_up(result3, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(result3_2, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_no)

        ' Refills this form's grid so it shows the values just stored by the update queries.
        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))
        ' The edu_type text is compared with the numbers 1 to 8 through VB's implicit conversion.
        ' Only the Form1 table with that number is refilled, and any other value refills none.
        If Me.edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        End If

        ' Hands over the TextBox objects themselves, not their text. Both are assigned before
        ' chi_edu_all_cal runs against Form1.
        cals.plan_sel_family_no = Me.family_no_text
        cals.sel_fami_pat_no = Me.fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub

    ''' <summary>
    ''' Runs the same sequence as the first-year handler. Only the second-year box, the year offset
    ''' of 2 and the mid2_upval_up query differ.
    ''' </summary>
    Private Sub mid2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles mid2_val_text.Validated
        ChildedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        Dim Child_edu_tbl_tbl = Child_edu_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim splitsss() As String = Split((fam_pat_tbl(0).base_date), "/")

        Dim Increase_budget_pay_tbl_tbl = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim up As Decimal = Increase_budget_pay_tbl_tbl(0).education_up_per

        ' Picks the child's age the same way, through child_edu_fs_no of the first education row.
        Dim Fam_stru_tbl_tbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_fs_no)


        Dim now1 As Integer = box_val(mid2_val_text)
        Dim result1 As Integer
        Dim num2 As Integer
        ' One year fewer than the first-year offset subtracts, so one more year of growth. For age
        ' 5: 15 - 5 - 2 = 8, and with up 2 the factor is 1.02^8 ≈ 1.1717.
        num2 = 15 - Fam_stru_tbl_tbl(0).age - 2
        result1 = CInt((1 + up / 100) ^ num2 * now1)
        ' Stores the grown second-year amount on the same first education row that the first-year
        ' handler uses.
        Child_edu_tblTableAdapter.mid2_upval_up(result1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_no)

        ' Re-sums all three boxes, so the first- and third-year values are included even though
        ' only the second one changed.
        mid_all_val.Text = box_val(mid1_val_text) + box_val(mid2_val_text) + box_val(mid3_val_text)
        Child_edu_tblTableAdapter.mid_school_val_up(CInt(mid_all_val.Text), CInt(Me.family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_no)
        Dim result3 As Integer
        Dim result3_2 As Integer
        result3 = 0
        result3_2 = 0
        Dim uni_val_tbl As moneyDataSet.child_edu_tblDataTable
        ' Read after the second-year writes, so the new grown amount is part of these totals.
        uni_val_tbl = Me.Child_edu_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))
        Dim x As Integer
        ' Same assignment per pass as above: the totals left are those of the last row visited,
        ' and both stay 0 when no rows come back.
        If uni_val_tbl.Rows.Count > 0 Then
            For x = 0 To uni_val_tbl.Rows.Count - 1
                result3 = uni_val_tbl(x).kind1_val + uni_val_tbl(x).kind2_val + uni_val_tbl(x).kind3_val + uni_val_tbl(x).kind4_val + uni_val_tbl(x).kind5_val + uni_val_tbl(x).kind6_val + uni_val_tbl(x).ele1_val + uni_val_tbl(x).ele2_val + uni_val_tbl(x).ele3_val + uni_val_tbl(x).ele4_val + uni_val_tbl(x).ele5_val + uni_val_tbl(x).ele6_val + uni_val_tbl(x).mid1_val + uni_val_tbl(x).mid2_val + uni_val_tbl(x).mid3_val + uni_val_tbl(x).high1_val + uni_val_tbl(x).high2_val + uni_val_tbl(x).high3_val + uni_val_tbl(x).uni1_val + uni_val_tbl(x).uni2_val + uni_val_tbl(x).uni3_val + uni_val_tbl(x).uni4_val + uni_val_tbl(x).uni5_val + uni_val_tbl(x).uni6_val
                result3_2 = uni_val_tbl(x).kind1_upval + uni_val_tbl(x).kind2_upval + uni_val_tbl(x).kind3_upval + uni_val_tbl(x).kind4_upval + uni_val_tbl(x).kind5_upval + uni_val_tbl(x).kind6_upval + uni_val_tbl(x).ele1_upval + uni_val_tbl(x).ele2_upval + uni_val_tbl(x).ele3_upval + uni_val_tbl(x).ele4_upval + uni_val_tbl(x).ele5_upval + uni_val_tbl(x).ele6_upval + uni_val_tbl(x).mid1_upval + uni_val_tbl(x).mid2_upval + uni_val_tbl(x).mid3_upval + uni_val_tbl(x).high1_upval + uni_val_tbl(x).high2_upval + uni_val_tbl(x).high3_upval + uni_val_tbl(x).uni1_upval + uni_val_tbl(x).uni2_upval + uni_val_tbl(x).uni3_upval + uni_val_tbl(x).uni4_upval + uni_val_tbl(x).uni5_upval + uni_val_tbl(x).uni6_upval

            Next
        End If
        chi_edu_all_val_text.Text = result3
        chi_edu_all_upval_text.Text = result3_2
        Child_edu_tblTableAdapter.all_val_up(result3, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(result3_2, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), Child_edu_tbl_tbl(0).child_edu_no)

        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), CInt(Me.edu_type.Text))
        ' Refreshes only the Form1 table numbered by edu_type, from 1 to 8.
        If Me.edu_type.Text = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ElseIf Me.edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        End If
        ' Points cals at this form's family and plan boxes before it recalculates the overall
        ' education totals on Form1.
        cals.plan_sel_family_no = Me.family_no_text
        cals.sel_fami_pat_no = Me.fami_pat_no_text
        cals.chi_edu_all_cal(Form1)

    End Sub
End Class
