' Recomputes and saves one child's education cost figures when the sixth kindergarten amount box
' is left. The handler first saves pending edits. It then reads the rows keyed by the family,
' pattern, education type and status boxes, and raises the entered amount by a yearly percentage.
' It writes the raised amount, the six-box sum and the grand totals back through table adapter
' queries. Last, it reloads this form's table and, for status 1 to 4, reloads eight matching
' tables on Form1 and runs the matching total routine on cals.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the box passes validation. Each (0) index below needs a matching row. With no
    ''' eme_chi_edu, fam_pat, increase_budget_pay or fam_stru row, the handler throws partway
    ''' through, after the save but before the new figures are written.
    ''' </summary>
    Private Sub kind6_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind6_val_text.Validated
        Dim dd As moneyDataSet.eme_chi_edu_tblDataTable
        Dim da As moneyDataSet.fam_pat_tblDataTable
        Dim increase_budget_per_val As Integer
        Dim kk_school_val As Integer
        Dim family_base() As String
        Dim increase_budget_pay As moneyDataSet.increase_budget_pay_tblDataTable
        Dim increase_budget_pay_per As Decimal
        Dim val_date_inc As moneyDataSet.fam_stru_tblDataTable
        Dim val_year As Integer
        '----応急処置
        Me.EmechiedutblBindingSource.EndEdit()
        ' Pending edits are committed and saved before the queries run, so the reads below see
        ' what the user just typed rather than older stored values.
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        '----応急処置                

        dd = Me.Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)
        ' Split breaks the pattern's base_date into its slash-separated parts.
        da = Me.Fam_pat_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text)
        family_base = Split(da(0).base_date, "/")
        increase_budget_pay = Me.Increase_budget_pay_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text)
        ' The rate is a percentage: it is divided by 100 in the compounding below, so 2 means 2
        ' percent a year.
        increase_budget_pay_per = increase_budget_pay(0).education_up_per
        '----学校---------------------------------------------------------------------------------------------------------------
        val_date_inc = Me.Fam_stru_tblTableAdapter.GetDataBy1(Me.family_no_text.Text, Me.fami_pat_no_text.Text, dd(0).child_edu_fs_no)
        ' An empty box counts as 0. Text with a fraction is rounded.
        increase_budget_per_val = box_val(Me.kind6_val_text.Text)
        ' The number of years of increase is 5 minus the child's age, so a child aged 3 gives 2
        ' years. Age 5 leaves the amount unchanged, and an age above 5 gives a negative count,
        ' which shrinks the amount.
        val_year = 6 - val_date_inc(0).age - 1
        ' Compounds the entered amount as amount × (1 + per/100)^years. With 100000 entered, 2
        ' percent and 2 years, 1.02^2 = 1.0404, so 104040 is stored. The Decimal rate becomes a
        ' Double for Math.Pow, and CInt rounds the product to a whole number, throwing if it
        ' passes the Integer range.
        kk_school_val = CInt(System.Math.Pow(Convert.ToDouble(Decimal.Add(Decimal.One, Decimal.Divide(increase_budget_pay_per, New Decimal(100)))), val_year) * increase_budget_per_val)
        ' Stores the raised amount as kind6_upval on the row picked by emergency_pat_no and
        ' child_edu_no from the first read.
        Me.Eme_chi_edu_tblTableAdapter.kind6_upval_up(kk_school_val, Me.family_no_text.Text, Me.fami_pat_no_text.Text, dd(0).emergency_pat_no, dd(0).child_edu_no)
        ' This sum uses the entered amounts, not the raised ones. An empty box counts as 0.
        Me.kind_all_val.Text = box_val(Me.kind1_val_text.Text) + box_val(Me.kind2_val_text.Text) + box_val(Me.kind3_val_text.Text) + box_val(Me.kind4_val_text.Text) + box_val(Me.kind5_val_text.Text) + box_val(Me.kind6_val_text.Text)
        ' Saves the displayed sum as the row's kindergarten total, passing the box's text as the
        ' value.
        Me.Eme_chi_edu_tblTableAdapter.kind_school_val_up(Me.kind_all_val.Text, Me.family_no_text.Text, Me.fami_pat_no_text.Text, dd(0).emergency_pat_no, dd(0).child_edu_no)


        Dim total As Integer
        Dim total2 As Integer
        Dim dta As moneyDataSet.eme_chi_edu_tblDataTable
        ' Reads the rows again so the sums below include the values the update queries just wrote.
        dta = Me.Eme_chi_edu_tblTableAdapter.GetData(Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)
        ' With no rows, both totals keep their default of 0, and 0 is shown and saved.
        If dta.Rows.Count > 0 Then
            For count2 As Integer = 0 To dta.Rows.Count - 1
                ' total adds the 24 entered amounts across every stage: six kindergarten, six
                ' elementary, three middle, three high and six university columns. total2 adds the
                ' 24 matching raised amounts.
                total = dta(count2).kind1_val + dta(count2).kind2_val + dta(count2).kind3_val + dta(count2).kind4_val + dta(count2).kind5_val + dta(count2).kind6_val + dta(count2).ele1_val + dta(count2).ele2_val + dta(count2).ele3_val + dta(count2).ele4_val + dta(count2).ele5_val + dta(count2).ele6_val + dta(count2).mid1_val + dta(count2).mid2_val + dta(count2).mid3_val + dta(count2).high1_val + dta(count2).high2_val + dta(count2).high3_val + dta(count2).uni1_val + dta(count2).uni2_val + dta(count2).uni3_val + dta(count2).uni4_val + dta(count2).uni5_val + dta(count2).uni6_val
                total2 = dta(count2).kind1_upval + dta(count2).kind2_upval + dta(count2).kind3_upval + dta(count2).kind4_upval + dta(count2).kind5_upval + dta(count2).kind6_upval + dta(count2).ele1_upval + dta(count2).ele2_upval + dta(count2).ele3_upval + dta(count2).ele4_upval + dta(count2).ele5_upval + dta(count2).ele6_upval + dta(count2).mid1_upval + dta(count2).mid2_upval + dta(count2).mid3_upval + dta(count2).high1_upval + dta(count2).high2_upval + dta(count2).high3_upval + dta(count2).uni1_upval + dta(count2).uni2_upval + dta(count2).uni3_upval + dta(count2).uni4_upval + dta(count2).uni5_upval + dta(count2).uni6_upval
            Next
        End If
        ' The Integer totals are turned into text implicitly for display.
        Me.chi_edu_all_val_text.Text = total
        Me.chi_edu_all_upval_text.Text = total2
        ' Both grand totals go back to the same row that the earlier updates used.
        Me.Eme_chi_edu_tblTableAdapter.all_val_up(total, Me.family_no_text.Text, Me.fami_pat_no_text.Text, dd(0).emergency_pat_no, dd(0).child_edu_no)
        Me.Eme_chi_edu_tblTableAdapter.upall_val_up(total2, Me.family_no_text.Text, Me.fami_pat_no_text.Text, dd(0).emergency_pat_no, dd(0).child_edu_no)
        ' Refills this form's bound table so its controls show the figures the queries just saved.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)


        ' cals receives the text box controls themselves, not their text.
        Me.cals.plan_sel_family_no = family_no_text
        Me.cals.sel_fami_pat_no = fami_pat_no_text
        ' status_type picks which eight Form1 tables are reloaded and which total routine runs.
        ' The text is converted to a number for each comparison, so non-numeric text throws. Any
        ' value other than 1 to 4 refreshes nothing on Form1.
        If Me.status_type.Text = 1 Then
            ' Each Fill reloads one of Form1's status-1 tables for this family and pattern.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Runs only after all eight fills, so the status-1 total is built from the reloaded
            ' tables.
            Me.cals.maineme_chi_edu_all_cal(Form1)
        ElseIf Me.status_type.Text = 2 Then
            ' Status 2 follows the same pattern with its own eight tables.
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Total routine for status 2, run after its fills.
            Me.cals.subeme_chi_edu_all_cal(Form1)
        ElseIf Me.status_type.Text = 3 Then
            ' Status 3 reloads its own eight tables.
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Total routine for status 3.
            Me.cals.maininc_chi_edu_all_cal(Form1)
        ElseIf Me.status_type.Text = 4 Then
            ' Status 4 reloads its own eight tables.
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Total routine for status 4, the last step of the handler.
            Me.cals.subinc_chi_edu_all_cal(Form1)
        End If

    End Sub
End Class
