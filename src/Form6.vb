' Handles edits to two kindergarten-year amount boxes of a child education plan and keeps the
' database, this form and Form1 in step. When either box passes validation, the handler saves the
' data set. It then projects the entered amount forward by the education increase rate and writes
' three things straight to the database through table-adapter queries: the projected amount, the
' six-box kindergarten total and the row's overall totals. Next it re-reads the rows so that this
' form's data set and the matching table on Form1 show the written values. Finally it passes the
' family and pattern boxes to cals.chi_edu_all_cal. family_no_text, fami_pat_no_text and edu_type
' supply the keys every query uses, so they must hold valid values before either box is edited.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents kind_all_val As System.Windows.Forms.Label
    Friend WithEvents kind3_val_text As System.Windows.Forms.TextBox
    Friend WithEvents kind2_val_text As System.Windows.Forms.TextBox
    Friend WithEvents kind1_val_text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Saves every changed table of MoneyDataSet in one UpdateAll call at the start of each
    ''' handler.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ChildedutblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Child_edu_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tblTableAdapter
    ''' <summary>
    ''' Refilled at the end of each handler, after the direct-query writes, so its rows match the
    ''' database again.
    ''' </summary>
    Friend WithEvents MoneyDataSet As MONEY_BALANCE_PLANNING.moneyDataSet
    Friend WithEvents kind5_val_text As System.Windows.Forms.TextBox
    Friend WithEvents kind4_val_text As System.Windows.Forms.TextBox
    Friend WithEvents kind6_val_text As System.Windows.Forms.TextBox
    Friend WithEvents Fam_stru_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_stru_tblTableAdapter
    Friend WithEvents Fam_pat_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tblTableAdapter
    Friend WithEvents Increase_budget_pay_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_pay_tblTableAdapter
    ''' <summary>
    ''' Together with family_no_text and fami_pat_no_text this supplies the keys for all queries;
    ''' its text is also compared with 1 through 8 to pick which Form1 table to reload.
    ''' </summary>
    Friend WithEvents edu_type As System.Windows.Forms.TextBox
    Friend WithEvents fami_pat_no_text As System.Windows.Forms.TextBox
    Friend WithEvents family_no_text As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_all_val_text As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_all_upval_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Order matters here: save the edit, compute the projection, recompute totals from the
    ''' database, then refresh both forms and hand off to cals.
    ''' </summary>
    Private Sub kind3_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind3_val_text.Validated
        ' Pushes the pending edit from the bound control into its data set row so that UpdateAll
        ' saves the value just typed; without it the queries below would read the old value.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim child_edu_tbl As New moneyDataSet.child_edu_tblDataTable
        ' At least one matching row is required: every Item(0) below throws when its query returns
        ' nothing. Only the first row's child_edu_no and child_edu_fs_no are used as keys.
        child_edu_tbl = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim fam_pat_tbl As New moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date() As String '基準日
        base_date = Split(fam_pat_tbl.Item(0).base_date, "/")

        Dim increase_budget_pay_tbl As New moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' A yearly percentage, e.g. 2 means 2 percent per year.
        Dim edu_up_per As Decimal = increase_budget_pay_tbl.Item(0).education_up_per


        Dim fam_stru_tbl As New moneyDataSet.fam_stru_tblDataTable
        ' Finds the family-structure row linked to this education row to get the age used for the
        ' year count.
        fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_fs_no)

        Dim base_kind3_val As Integer = box_val(kind3_val_text)
        ' Years until this amount applies: 6 - age - 4, i.e. 2 - age. Age 0 gives 2; age 3 gives
        ' -1, which discounts the amount instead of raising it.
        Dim base_year As Integer = 6 - fam_stru_tbl.Item(0).age - 4
        ' ^ works in Double, and the result is rounded when stored in the Integer. Example: rate
        ' 2, age 0, amount 100000 gives 1.02^2 * 100000 = 104040.
        Dim kind3_upval As Integer = (1 + edu_up_per / 100) ^ base_year * base_kind3_val

        ' Writes straight to the database, not into MoneyDataSet, which is why the rows are
        ' fetched again and the data set refilled below.
        Child_edu_tblTableAdapter.kind3_upval_up(kind3_upval, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        ' An empty kindergarten box counts as 0.
        kind_all_val.Text = box_val(kind1_val_text) + box_val(kind2_val_text) + box_val(kind3_val_text) + box_val(kind4_val_text) + box_val(kind5_val_text) + box_val(kind6_val_text)
        ' Stores the six-box sum as the kindergarten total of the first fetched row.
        Child_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        Dim chi_edu_all_val, chi_edu_all_upval As Integer
        Dim child_edu_tbl1 As New moneyDataSet.child_edu_tblDataTable
        ' Fetched again because the two updates above bypassed the data set, so child_edu_tbl no
        ' longer matches the database.
        child_edu_tbl1 = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        If child_edu_tbl1.Rows.Count > 0 Then
            ' Each pass assigns rather than adds, so after the loop the totals are the sums of the
            ' last row returned; with no rows both stay 0.
            For i = 0 To child_edu_tbl1.Rows.Count - 1

                ' Adds 24 stored columns: six kindergarten, six elementary, three middle, three
                ' high and six university years.
                chi_edu_all_val = child_edu_tbl1(i).kind1_val + child_edu_tbl1(i).kind2_val + child_edu_tbl1(i).kind3_val + child_edu_tbl1(i).kind4_val _
                    + child_edu_tbl1(i).kind5_val + child_edu_tbl1(i).kind6_val + child_edu_tbl1(i).ele1_val + child_edu_tbl1(i).ele2_val + child_edu_tbl1(i).ele3_val + child_edu_tbl1(i).ele4_val _
                    + child_edu_tbl1(i).ele5_val + child_edu_tbl1(i).ele6_val + child_edu_tbl1(i).mid1_val + child_edu_tbl1(i).mid2_val + child_edu_tbl1(i).mid3_val + child_edu_tbl1(i).high1_val _
                    + child_edu_tbl1(i).high2_val + child_edu_tbl1(i).high3_val + child_edu_tbl1(i).uni1_val + child_edu_tbl1(i).uni2_val + child_edu_tbl1(i).uni3_val + child_edu_tbl1(i).uni4_val _
                    + child_edu_tbl1(i).uni5_val + child_edu_tbl1(i).uni6_val
                ' The same 24 years, using the projected columns that the upval updates fill.
                chi_edu_all_upval = child_edu_tbl1(i).kind1_upval + child_edu_tbl1(i).kind2_upval + child_edu_tbl1(i).kind3_upval + child_edu_tbl1(i).kind4_upval + child_edu_tbl1(i).kind5_upval + child_edu_tbl1(i).kind6_upval + child_edu_tbl1(i).ele1_upval + child_edu_tbl1(i).ele2_upval + child_edu_tbl1(i).ele3_upval _
                        + child_edu_tbl1(i).ele4_upval + child_edu_tbl1(i).ele5_upval + child_edu_tbl1(i).ele6_upval + child_edu_tbl1(i).mid1_upval _
                        + child_edu_tbl1(i).mid2_upval + child_edu_tbl1(i).mid3_upval + child_edu_tbl1(i).high1_upval + child_edu_tbl1(i).high2_upval + child_edu_tbl1(i).high3_upval + child_edu_tbl1(i).uni1_upval + child_edu_tbl1(i).uni2_upval _
                        + child_edu_tbl1(i).uni3_upval + child_edu_tbl1(i).uni4_upval + child_edu_tbl1(i).uni5_upval + child_edu_tbl1(i).uni6_upval

            Next
        End If

        chi_edu_all_val_text.Text = chi_edu_all_val
        chi_edu_all_upval_text.Text = chi_edu_all_upval

        ' Both totals go to the first row of the initial fetch, keyed by its child_edu_no.
        Child_edu_tblTableAdapter.all_val_up(chi_edu_all_val, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        ' Reloads this form's table so bound controls show the projected value and totals written
        ' above.
        Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' Each comparison converts edu_type's text to a number: text outside 1 to 8 reloads no
        ' Form1 table, and non-numeric or empty text raises a conversion error.
        If edu_type.Text = 1 Then
            ' Uses Form1's default instance, reloading its table for this education type with only
            ' the family and pattern keys.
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


        ' The text boxes themselves, not their text, are handed to cals. chi_edu_all_cal runs
        ' last, after every write and refill.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub

    ''' <summary>
    ''' Same flow as the year-three handler for the fourth kindergarten-year box; only the source
    ''' box, the year offset and the update query differ.
    ''' </summary>
    Private Sub kind4_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind4_val_text.Validated
        ' As above, the edit must reach the data set before UpdateAll so that the fresh value is
        ' saved first.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim child_edu_tbl As New moneyDataSet.child_edu_tblDataTable
        child_edu_tbl = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim fam_pat_tbl As New moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date() As String '基準日
        base_date = Split(fam_pat_tbl.Item(0).base_date, "/")

        Dim increase_budget_pay_tbl As New moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim edu_up_per As Decimal = increase_budget_pay_tbl.Item(0).education_up_per


        Dim fam_stru_tbl As New moneyDataSet.fam_stru_tblDataTable
        ' Requires a family-structure row for the first education row's child_edu_fs_no, or
        ' Item(0) throws.
        fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_fs_no)

        ' Holds the fourth-year box's amount despite the kind3 name.
        Dim base_kind3_val As Integer = box_val(kind4_val_text)
        ' Offset 3 instead of 4, so 3 - age years; age 0 gives 3, age 4 gives -1.
        Dim base_year As Integer = 6 - fam_stru_tbl.Item(0).age - 3
        ' Example: rate 2, age 0, amount 100000 gives 1.061208 * 100000 = 106120.8, stored as
        ' 106121.
        Dim kind3_upval As Integer = (1 + edu_up_per / 100) ^ base_year * base_kind3_val

        ' Writes to the fourth-year projected column, the one write that differs from the
        ' year-three handler.
        Child_edu_tblTableAdapter.kind4_upval_up(kind3_upval, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        ' Uses the same six boxes as the year-three handler.
        kind_all_val.Text = box_val(kind1_val_text) + box_val(kind2_val_text) + box_val(kind3_val_text) + box_val(kind4_val_text) + box_val(kind5_val_text) + box_val(kind6_val_text)
        ' Saves the six-box total to the first fetched row, as in the year-three handler.
        Child_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        Dim chi_edu_all_val, chi_edu_all_upval As Integer
        Dim child_edu_tbl1 As New moneyDataSet.child_edu_tblDataTable
        ' Refetched because the two direct updates above left child_edu_tbl out of date.
        child_edu_tbl1 = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        If child_edu_tbl1.Rows.Count > 0 Then
            ' As in the year-three handler, the totals end up as the last row's sums, or 0 when no
            ' rows come back.
            For i = 0 To child_edu_tbl1.Rows.Count - 1

                chi_edu_all_val = child_edu_tbl1(i).kind1_val + child_edu_tbl1(i).kind2_val + child_edu_tbl1(i).kind3_val + child_edu_tbl1(i).kind4_val _
                    + child_edu_tbl1(i).kind5_val + child_edu_tbl1(i).kind6_val + child_edu_tbl1(i).ele1_val + child_edu_tbl1(i).ele2_val + child_edu_tbl1(i).ele3_val + child_edu_tbl1(i).ele4_val _
                    + child_edu_tbl1(i).ele5_val + child_edu_tbl1(i).ele6_val + child_edu_tbl1(i).mid1_val + child_edu_tbl1(i).mid2_val + child_edu_tbl1(i).mid3_val + child_edu_tbl1(i).high1_val _
                    + child_edu_tbl1(i).high2_val + child_edu_tbl1(i).high3_val + child_edu_tbl1(i).uni1_val + child_edu_tbl1(i).uni2_val + child_edu_tbl1(i).uni3_val + child_edu_tbl1(i).uni4_val _
                    + child_edu_tbl1(i).uni5_val + child_edu_tbl1(i).uni6_val
                chi_edu_all_upval = child_edu_tbl1(i).kind1_upval + child_edu_tbl1(i).kind2_upval + child_edu_tbl1(i).kind3_upval + child_edu_tbl1(i).kind4_upval + child_edu_tbl1(i).kind5_upval + child_edu_tbl1(i).kind6_upval + child_edu_tbl1(i).ele1_upval + child_edu_tbl1(i).ele2_upval + child_edu_tbl1(i).ele3_upval _
                        + child_edu_tbl1(i).ele4_upval + child_edu_tbl1(i).ele5_upval + child_edu_tbl1(i).ele6_upval + child_edu_tbl1(i).mid1_upval _
                        + child_edu_tbl1(i).mid2_upval + child_edu_tbl1(i).mid3_upval + child_edu_tbl1(i).high1_upval + child_edu_tbl1(i).high2_upval + child_edu_tbl1(i).high3_upval + child_edu_tbl1(i).uni1_upval + child_edu_tbl1(i).uni2_upval _
                        + child_edu_tbl1(i).uni3_upval + child_edu_tbl1(i).uni4_upval + child_edu_tbl1(i).uni5_upval + child_edu_tbl1(i).uni6_upval

            Next
        End If

        chi_edu_all_val_text.Text = chi_edu_all_val
        chi_edu_all_upval_text.Text = chi_edu_all_upval

        ' Keyed on the initial fetch's first row, matching where the projected value was written.
        Child_edu_tblTableAdapter.all_val_up(chi_edu_all_val, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        ' Refill comes after all direct writes so the bound controls show the final values.
        Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        ' The same 1 to 8 mapping onto Form1's tables as in the year-three handler.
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


        ' Set just before the call so chi_edu_all_cal gets this form's current key boxes.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub
End Class
