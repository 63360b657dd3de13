' Recomputes and saves a child's education cost figures whenever the ele1 or ele2 amount box
' passes validation. Each handler commits the bound edit, then reads back the child's education
' rows, the education increase rate and the child's age. It grows the entered amount by compound
' increase over the years until that grade, and writes it, the six-box school total and the row
' grand totals through table-adapter queries. It then refills this form's child_edu_tbl and the
' Form1 table chosen by edu_type, and passes the family and pattern boxes to the late-bound cals
' object before calling chi_edu_all_cal with Form1.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared As Object, so plan_sel_family_no, sel_fami_pat_no and chi_edu_all_cal are resolved
    ''' by late binding at run time. Both handlers assign the two properties before making the call,
    ''' and throw if cals is still Nothing.
    ''' </summary>
    Public cals As Object
    ''' <summary>
    ''' The six ele amount boxes are all read on every recalculation to build the school total, so
    ''' each one's text affects the figure written by either handler.
    ''' </summary>
    Friend WithEvents ele4_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele5_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele2_val_text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Although a Label, its Text is written with the six-box sum and then parsed back with CInt to
    ''' send the school total to the database.
    ''' </summary>
    Friend WithEvents ele_all_val As System.Windows.Forms.Label
    Friend WithEvents ele6_val_text As System.Windows.Forms.TextBox
    Friend WithEvents ele3_val_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after ele1_val_text validates. It stores the inflated ele1 figure, the school total and
    ''' the grand totals, then refreshes both forms' tables. Each lookup below indexes row (0), so a
    ''' missing child_edu, increase_budget_pay or fam_stru row raises an exception partway through,
    ''' after the earlier writes have already been made.
    ''' </summary>
    Private Sub ele1_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele1_val_text.Validated
        ' EndEdit and UpdateAll must run first so the typed amount reaches the database. Without
        ' them, the GetData reads below would return the old ele1 value, and the later Fill would
        ' discard the pending edit.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim child_edu_tbl_data As moneyDataSet.child_edu_tblDataTable
        ' Every CInt on the family, pattern and edu_type boxes throws InvalidCastException if the
        ' text is not numeric.
        child_edu_tbl_data = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam_pat_tbl_data As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl_data = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim strAry2031 As String() = Split(fam_pat_tbl_data(0).base_date, "/")
        Dim increase_budget_pay_tbl_data As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl_data = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' The rate is a percentage, so a stored 2 means 2 percent a year.
        Dim lv_ed_up_p As Decimal = increase_budget_pay_tbl_data(0).education_up_per
        Dim fam_stru_tbl_data As moneyDataSet.fam_stru_tblDataTable
        ' The child's age comes from the fam_stru row named by child_edu_fs_no on the first
        ' education row.
        fam_stru_tbl_data = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_fs_no)
        Dim ele1_val As Integer
        ele1_val = box_val(ele1_val_text)
        Dim ele1_upval As Integer
        Dim year_cnt As Integer
        ' Reduces to 6 minus the child's age. A child aged 3 gives 3 years. A child older than 6
        ' gives a negative count, and the stored value then falls below the entered amount.
        year_cnt = 12 - fam_stru_tbl_data(0).age - 6
        ' Math.Pow works in Double, and assigning to Integer rounds to the nearest whole number,
        ' with ties to even. For an entry of 100000 at 2 percent over 3 years, 1.02^3 = 1.061208,
        ' so the product is 106120.8 and 106121 is stored.
        ele1_upval = Math.Pow(1 + (lv_ed_up_p / 100), year_cnt) * ele1_val
        ' Writes the result straight to the database through a query, bypassing the in-memory
        ' dataset. The Fill further down is what shows it on the form.
        Child_edu_tblTableAdapter.ele1_upval_up(ele1_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_no)
        ' The school total is summed from the six text boxes, not from the database. An empty box
        ' counts as 0.
        ele_all_val.Text = CStr(box_val(ele1_val_text) + box_val(ele2_val_text) + box_val(ele3_val_text) + box_val(ele4_val_text) + box_val(ele5_val_text) + box_val(ele6_val_text))
        ' Saved before the rows are read again so that the total written here matches the boxes on
        ' screen.
        Child_edu_tblTableAdapter.ele_school_val_up(CInt(ele_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_no)
        Dim chi_edu_all_val As Integer
        Dim chi_edu_all_upval As Integer
        Dim child_edu_tbl_data2 As moneyDataSet.child_edu_tblDataTable
        ' Read again after the two writes above so the per-row sums include the new ele1_upval and
        ' school total.
        child_edu_tbl_data2 = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' When no rows come back, both totals keep their Integer default of 0, and 0 is shown and
        ' written below.
        If child_edu_tbl_data2.Rows.Count > 0 Then
            Dim cnt As Integer
            For cnt = 0 To child_edu_tbl_data2.Rows.Count - 1
                ' Adds the 24 plain amount columns of the row: six kind, six ele, three mid, three
                ' high and six uni.
                chi_edu_all_val = child_edu_tbl_data2(cnt).kind1_val + child_edu_tbl_data2(cnt).kind2_val + child_edu_tbl_data2(cnt).kind3_val + child_edu_tbl_data2(cnt).kind4_val + child_edu_tbl_data2(cnt).kind5_val + child_edu_tbl_data2(cnt).kind6_val + child_edu_tbl_data2(cnt).ele1_val + child_edu_tbl_data2(cnt).ele2_val + child_edu_tbl_data2(cnt).ele3_val + child_edu_tbl_data2(cnt).ele4_val + child_edu_tbl_data2(cnt).ele5_val + child_edu_tbl_data2(cnt).ele6_val + child_edu_tbl_data2(cnt).mid1_val + child_edu_tbl_data2(cnt).mid2_val + child_edu_tbl_data2(cnt).mid3_val + child_edu_tbl_data2(cnt).high1_val + child_edu_tbl_data2(cnt).high2_val + child_edu_tbl_data2(cnt).high3_val + child_edu_tbl_data2(cnt).uni1_val + child_edu_tbl_data2(cnt).uni2_val + child_edu_tbl_data2(cnt).uni3_val + child_edu_tbl_data2(cnt).uni4_val + child_edu_tbl_data2(cnt).uni5_val + child_edu_tbl_data2(cnt).uni6_val
                ' Adds the matching 24 inflated upval columns in the same order.
                chi_edu_all_upval = child_edu_tbl_data2(cnt).kind1_upval + child_edu_tbl_data2(cnt).kind2_upval + child_edu_tbl_data2(cnt).kind3_upval + child_edu_tbl_data2(cnt).kind4_upval + child_edu_tbl_data2(cnt).kind5_upval + child_edu_tbl_data2(cnt).kind6_upval + child_edu_tbl_data2(cnt).ele1_upval + child_edu_tbl_data2(cnt).ele2_upval + child_edu_tbl_data2(cnt).ele3_upval + child_edu_tbl_data2(cnt).ele4_upval + child_edu_tbl_data2(cnt).ele5_upval + child_edu_tbl_data2(cnt).ele6_upval + child_edu_tbl_data2(cnt).mid1_upval + child_edu_tbl_data2(cnt).mid2_upval + child_edu_tbl_data2(cnt).mid3_upval + child_edu_tbl_data2(cnt).high1_upval + child_edu_tbl_data2(cnt).high2_upval + child_edu_tbl_data2(cnt).high3_upval + child_edu_tbl_data2(cnt).uni1_upval + child_edu_tbl_data2(cnt).uni2_upval + child_edu_tbl_data2(cnt).uni3_upval + child_edu_tbl_data2(cnt).uni4_upval + child_edu_tbl_data2(cnt).uni5_upval + child_edu_tbl_data2(cnt).uni6_upval
            Next
        End If
        chi_edu_all_val_text.Text = CStr(chi_edu_all_val)
        chi_edu_all_upval_text.Text = CStr(chi_edu_all_upval)
        ' Both totals are written to the row whose child_edu_no came from the first read.
        Child_edu_tblTableAdapter.all_val_up(chi_edu_all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_no)
        ' Refills this form's child_edu_tbl so the bound controls show the values that the direct
        ' queries wrote.
        Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' Only edu_type values 1 through 8 refresh a Form1 table. Any other value leaves Form1
        ' unrefreshed but still runs the cals call below.
        If CDbl(edu_type.Text) = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If
        ' The TextBox controls themselves are passed, not their text, and both must be set before
        ' chi_edu_all_cal runs.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub

    ''' <summary>
    ''' Same sequence as the ele1 handler, except that it applies to ele2_val_text, uses a shorter
    ''' year offset and writes the ele2_upval column.
    ''' </summary>
    Private Sub ele2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ele2_val_text.Validated
        ' Commits and saves the typed ele2 amount before any read, so the queries below do not
        ' recompute from the stale database value.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim child_edu_tbl_data As moneyDataSet.child_edu_tblDataTable
        child_edu_tbl_data = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam_pat_tbl_data As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl_data = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim strAry2031 As String() = Split(fam_pat_tbl_data(0).base_date, "/")
        Dim increase_budget_pay_tbl_data As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl_data = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim lv_ed_up_p As Decimal = increase_budget_pay_tbl_data(0).education_up_per
        Dim fam_stru_tbl_data As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tbl_data = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_fs_no)
        Dim ele2_val As Integer
        ele2_val = box_val(ele2_val_text)
        Dim ele2_upval As Integer
        Dim year_cnt As Integer
        ' Reduces to 7 minus the child's age, one more year than ele1. A child aged 3 gives 4
        ' years.
        year_cnt = 12 - fam_stru_tbl_data(0).age - 5
        ' For 100000 at 2 percent over 4 years, 1.02^4 = 1.08243216, so 108243.216 rounds to
        ' 108243.
        ele2_upval = Math.Pow(1 + (lv_ed_up_p / 100), year_cnt) * ele2_val
        ' Direct database write; only the Fill further down brings it into the bound dataset.
        Child_edu_tblTableAdapter.ele2_upval_up(ele2_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_no)
        ' The school total is summed from the six text boxes, not from the database. An empty box
        ' counts as 0.
        ele_all_val.Text = CStr(box_val(ele1_val_text) + box_val(ele2_val_text) + box_val(ele3_val_text) + box_val(ele4_val_text) + box_val(ele5_val_text) + box_val(ele6_val_text))
        Child_edu_tblTableAdapter.ele_school_val_up(CInt(ele_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_no)
        Dim chi_edu_all_val As Integer
        Dim chi_edu_all_upval As Integer
        Dim child_edu_tbl_data2 As moneyDataSet.child_edu_tblDataTable
        ' Re-read after the ele2_upval and school-total writes so the row sums include them.
        child_edu_tbl_data2 = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        If child_edu_tbl_data2.Rows.Count > 0 Then
            Dim cnt As Integer
            For cnt = 0 To child_edu_tbl_data2.Rows.Count - 1
                chi_edu_all_val = child_edu_tbl_data2(cnt).kind1_val + child_edu_tbl_data2(cnt).kind2_val + child_edu_tbl_data2(cnt).kind3_val + child_edu_tbl_data2(cnt).kind4_val + child_edu_tbl_data2(cnt).kind5_val + child_edu_tbl_data2(cnt).kind6_val + child_edu_tbl_data2(cnt).ele1_val + child_edu_tbl_data2(cnt).ele2_val + child_edu_tbl_data2(cnt).ele3_val + child_edu_tbl_data2(cnt).ele4_val + child_edu_tbl_data2(cnt).ele5_val + child_edu_tbl_data2(cnt).ele6_val + child_edu_tbl_data2(cnt).mid1_val + child_edu_tbl_data2(cnt).mid2_val + child_edu_tbl_data2(cnt).mid3_val + child_edu_tbl_data2(cnt).high1_val + child_edu_tbl_data2(cnt).high2_val + child_edu_tbl_data2(cnt).high3_val + child_edu_tbl_data2(cnt).uni1_val + child_edu_tbl_data2(cnt).uni2_val + child_edu_tbl_data2(cnt).uni3_val + child_edu_tbl_data2(cnt).uni4_val + child_edu_tbl_data2(cnt).uni5_val + child_edu_tbl_data2(cnt).uni6_val
                chi_edu_all_upval = child_edu_tbl_data2(cnt).kind1_upval + child_edu_tbl_data2(cnt).kind2_upval + child_edu_tbl_data2(cnt).kind3_upval + child_edu_tbl_data2(cnt).kind4_upval + child_edu_tbl_data2(cnt).kind5_upval + child_edu_tbl_data2(cnt).kind6_upval + child_edu_tbl_data2(cnt).ele1_upval + child_edu_tbl_data2(cnt).ele2_upval + child_edu_tbl_data2(cnt).ele3_upval + child_edu_tbl_data2(cnt).ele4_upval + child_edu_tbl_data2(cnt).ele5_upval + child_edu_tbl_data2(cnt).ele6_upval + child_edu_tbl_data2(cnt).mid1_upval + child_edu_tbl_data2(cnt).mid2_upval + child_edu_tbl_data2(cnt).mid3_upval + child_edu_tbl_data2(cnt).high1_upval + child_edu_tbl_data2(cnt).high2_upval + child_edu_tbl_data2(cnt).high3_upval + child_edu_tbl_data2(cnt).uni1_upval + child_edu_tbl_data2(cnt).uni2_upval + child_edu_tbl_data2(cnt).uni3_upval + child_edu_tbl_data2(cnt).uni4_upval + child_edu_tbl_data2(cnt).uni5_upval + child_edu_tbl_data2(cnt).uni6_upval
            Next
        End If
        chi_edu_all_val_text.Text = CStr(chi_edu_all_val)
        chi_edu_all_upval_text.Text = CStr(chi_edu_all_upval)
        ' As in the ele1 handler, the totals go to the child_edu_no taken from the first read.
        Child_edu_tblTableAdapter.all_val_up(chi_edu_all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl_data(0).child_edu_no)
        ' Refreshes the bound table on this form so the new values appear.
        Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' The Form1 table refreshed is picked by edu_type, 1 through 8, mirroring the ele1
        ' handler.
        If CDbl(edu_type.Text) = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' Runs last, after every write and refill, so the calculation sees the updated child_edu
        ' data.
        cals.chi_edu_all_cal(Form1)
    End Sub

End Class
