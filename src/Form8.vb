' Keeps one child's stored education costs and totals in step when the kind1_val_text box is left.
' The handler commits the pending edit and projects that box's amount with the plan's education
' growth rate. It then writes the kindergarten subtotal and the overall current and projected
' totals through table-adapter queries. All keys come from four text boxes (family_no_text,
' fami_pat_no_text, edu_type, status_type) read with CInt, and a status value of 1 to 4 picks
' which eight Form1 tables are refilled before a late-bound recalculation on cals runs against
' Form1.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Friend WithEvents MoneyDataSet As MONEY_BALANCE_PLANNING.moneyDataSet
    Friend WithEvents kind_all_val As System.Windows.Forms.Label
    Friend WithEvents TableAdapterManager1 As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.TableAdapterManager
    Friend WithEvents kind4_val_text As System.Windows.Forms.TextBox
    Friend WithEvents Fam_pat_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_pat_tblTableAdapter
    Friend WithEvents Fam_stru_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.fam_stru_tblTableAdapter
    Friend WithEvents kind5_val_text As System.Windows.Forms.TextBox
    Friend WithEvents kind6_val_text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the education-type key as text; each CInt on edu_type, status_type, fami_pat_no_text
    ''' or family_no_text throws InvalidCastException if its box is not numeric.
    ''' </summary>
    Friend WithEvents edu_type As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its value selects which group of Form1 tables is refilled; values other than 1 to 4 refresh
    ''' none.
    ''' </summary>
    Friend WithEvents status_type As System.Windows.Forms.TextBox
    Friend WithEvents fami_pat_no_text As System.Windows.Forms.TextBox
    Friend WithEvents family_no_text As System.Windows.Forms.TextBox
    Friend WithEvents kind1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents kind2_val_text As System.Windows.Forms.TextBox
    Friend WithEvents kind3_val_text As System.Windows.Forms.TextBox
    Friend WithEvents Increase_budget_pay_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.increase_budget_pay_tblTableAdapter
    ''' <summary>
    ''' Supplies the edited row whose pending changes EndEdit pushes into MoneyDataSet before the
    ''' save.
    ''' </summary>
    Friend WithEvents EmechiedutblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tblTableAdapter
    Friend WithEvents chi_edu_all_upval_text As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_all_val_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Declared As Object, so every member used on it is resolved at run time. It must be set
    ''' before the handler runs and must expose the members used on it, or the call fails at run
    ''' time.
    ''' </summary>
    Public cals As Object

    ''' <summary>
    ''' Saves the edited record, stores the projected first kindergarten-year cost, the kindergarten
    ''' subtotal and the overall totals, then reloads this form's table and the main screen's tables
    ''' for the same status. An empty amount box counts as 0.
    ''' </summary>
    Private Sub kind1_val_text_Validated(sender As Object, e As EventArgs) Handles kind1_val_text.Validated

        ' Commits the typed value into the dataset row; without it UpdateAll would not see the
        ' edit and the later database reads would miss it.
        EmechiedutblBindingSource.EndEdit()


        ' Writes the dataset to the database first, because every calculation below reads fresh
        ' rows from the database rather than from the dataset.
        TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        '記録した後と再表示する
        Dim cust_data As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))

        ' Index (0) is used on this and the other result tables below, so each query must return
        ' at least one row or the handler throws.
        Dim cust_data1 As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

        '教育費の上昇率
        Dim date_parts As String() = Split(cust_data1(0).base_date, "/")

        ' Supplies the plan's rate settings; only the first row is used.
        Dim cust_data_inc As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

        ' A percentage, so 2 means 2 percent growth per year.
        Dim udval As Decimal = cust_data_inc(0).education_up_per
        '子供の年齢と子供の項目番号
        Dim cust_data2 As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), cust_data(0).child_edu_fs_no)
        '計算
        '加入時項目１の金額
        Dim val1 As Integer = box_val(kind1_val_text.Text)

        ' Holds the amount stored in kind1_upval.
        Dim resval1 As Integer
        ' The expression reduces to minus the child's age, so the exponent below is zero or
        ' negative for a non-negative age.
        Dim year As Integer = 6 - cust_data2(0).age - 6
        ' The power is computed in Double and CInt rounds to the nearest integer. Example: val1
        ' 100000, rate 2, age 2 gives 1.02^-2 × 100000 = 96116.88, stored as 96117. A result
        ' beyond the Integer range throws OverflowException.
        resval1 = CInt((1 + udval / 100) ^ year * val1)
        '算出金額を記録
        Eme_chi_edu_tblTableAdapter.kind1_upval_up(resval1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), cust_data(0).emergency_pat_no, cust_data(0).child_edu_no)
        '記録後項目１の金額を表示
        kind_all_val.Text = box_val(kind1_val_text.Text) + box_val(kind2_val_text.Text) + box_val(kind3_val_text.Text) + box_val(kind4_val_text.Text) + box_val(kind5_val_text.Text) + box_val(kind6_val_text.Text)
        ' Adds the six kindergarten boxes; an empty box counts as 0. The label's text is
        ' read back as the subtotal that is stored.
        Eme_chi_edu_tblTableAdapter.kind_school_val_up(CInt(kind_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(status_type.Text), cust_data(0).child_edu_no)


        '次は現在と改定後の額を算出して記録
        Dim all_val As Integer
        ' Both totals stay 0 when the query below returns no rows.
        Dim all_upval As Integer

        ' Queried again after the two adapter updates, so the sums below include the new
        ' kind1_upval and kindergarten subtotal.
        Dim cust_data3 As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))

        If cust_data3.Rows.Count > 0 Then
            ' Each pass overwrites both totals rather than adding to them, so with several rows
            ' only the last row's sums are kept.
            For idx As Integer = 0 To cust_data3.Rows.Count - 1
                ' Sums the 24 current-cost fields (six kindergarten, six elementary, three middle,
                ' three high, six university) and converts the total once with CInt.
                all_val = CInt(cust_data3(idx).kind1_val + cust_data3(idx).kind2_val + cust_data3(idx).kind3_val + cust_data3(idx).kind4_val + cust_data3(idx).kind5_val + cust_data3(idx).kind6_val + cust_data3(idx).ele1_val + cust_data3(idx).ele2_val + cust_data3(idx).ele3_val + cust_data3(idx).ele4_val + cust_data3(idx).ele5_val + cust_data3(idx).ele6_val + cust_data3(idx).mid1_val + cust_data3(idx).mid2_val + cust_data3(idx).mid3_val + cust_data3(idx).high1_val + cust_data3(idx).high2_val + cust_data3(idx).high3_val + cust_data3(idx).uni1_val + cust_data3(idx).uni2_val + cust_data3(idx).uni3_val + cust_data3(idx).uni4_val + cust_data3(idx).uni5_val + cust_data3(idx).uni6_val)

                ' Same 24 positions using the projected upval fields.
                all_upval = CInt(cust_data3(idx).kind1_upval + cust_data3(idx).kind2_upval + cust_data3(idx).kind3_upval + cust_data3(idx).kind4_upval + cust_data3(idx).kind5_upval + cust_data3(idx).kind6_upval + cust_data3(idx).ele1_upval + cust_data3(idx).ele2_upval + cust_data3(idx).ele3_upval + cust_data3(idx).ele4_upval + cust_data3(idx).ele5_upval + cust_data3(idx).ele6_upval + cust_data3(idx).mid1_upval + cust_data3(idx).mid2_upval + cust_data3(idx).mid3_upval + cust_data3(idx).high1_upval + cust_data3(idx).high2_upval + cust_data3(idx).high3_upval + cust_data3(idx).uni1_upval + cust_data3(idx).uni2_upval + cust_data3(idx).uni3_upval + cust_data3(idx).uni4_upval + cust_data3(idx).uni5_upval + cust_data3(idx).uni6_upval)


            Next
        End If

        ' The Integer is converted implicitly to text for display.
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval
        ' Stored against the emergency pattern and child number of the first row read before the
        ' updates.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), cust_data(0).emergency_pat_no, cust_data(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), cust_data(0).emergency_pat_no, cust_data(0).child_edu_no)
        ' Refills this form's bound table so its controls show the values just written by the
        ' adapter queries.
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))


        ' Late-bound assignment of the TextBox objects themselves, not their Text, to members of
        ' cals.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text


        '要素再計算
        If CDbl(status_type.Text) = 1 Then
            ' Status 1 refreshes Form1's eight eme_chi_edu_tbl1_* tables for this family and
            ' pattern so the recalculation reads current rows.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Runs after all eight fills; calling it earlier would compute from stale Form1 data.
            cals.maineme_chi_edu_all_cal(Form1)

        ElseIf CDbl(status_type.Text) = 2 Then
            ' Status 2 refreshes the eight eme_chi_edu_tbl2_* tables on Form1.
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Recalculation for status 2, again only after its tables are refilled.
            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf CDbl(status_type.Text) = 3 Then
            ' Status 3 refreshes the eight eme_chi_edu_tbl3_* tables on Form1.
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Recalculation for status 3 against the refilled Form1 tables.
            cals.maininc_chi_edu_all_cal(Form1)

        ElseIf CDbl(status_type.Text) = 4 Then
            ' Status 4 refreshes the eight eme_chi_edu_tbl4_* tables on Form1.
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Recalculation for status 4; the comparisons use CDbl, so a status of "4.0" also
            ' matches.
            cals.subinc_chi_edu_all_cal(Form1)
        End If
    End Sub
End Class
