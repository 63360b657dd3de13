' Recalculates the high-school portion of a child's education budget when either of two amount
' text boxes has been validated. Each handler commits the bound edit and reloads several rows: the
' child's education row, the plan's base date, the education increase rate, the family member's
' birthday and a school cost master row. It splits the entered amount into three yearly amounts
' and grows each one by the increase rate, compounded over a year offset. The results are written
' back through the table adapter, and the per-row totals are re-read, shown on labels and stored.
' Finally cals.subeme_chi_edu_all_cal is run with this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses of the two Validated handlers below can bind to
    ''' these boxes: val6 feeds the first handler and val7 the second.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_high_school_val7 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_high_school_val6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the val6 box passes validation, so the typed value is the one split below. It
    ''' requires at least one row in each reloaded table except edu_mst, since each is read through
    ''' index 0 without a count check.
    ''' </summary>
    Private Sub subeme_chi_edu_high_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_val6.Validated
        ' Ending the edit and saving the whole dataset before the reads below makes the reloaded
        ' rows include what was just typed; reversing the order would read the previous values
        ' from the database.
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim childedudt As moneyDataSet.eme_chi_edu_tbl2_6DataTable
        ' Only row 0 is used from here on: its school status, grade, school number, family member
        ' number and the keys passed to the update queries.
        childedudt = Me.Eme_chi_edu_tbl2_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim patdt As moneyDataSet.fam_pat_tblDataTable
        patdt = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is expected as year/month/day; parts 0, 1 and 2 are later used as numbers
        ' through VB's implicit string conversion.
        Dim base_date As String() = Split(patdt(0).base_date, "/")


        Dim increaserate As moneyDataSet.increase_budget_pay_tblDataTable
        increaserate = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim rate As Decimal
        ' education_up_per is a percentage. Every yearly factor below is (1 + rate/100) raised to
        ' the year offset, so rate 2 gives 1, 1.02 and 1.0404 for offsets 0, 1 and 2.
        rate = increaserate(0).education_up_per
        Dim fam_struc_dt As moneyDataSet.fam_stru_tblDataTable
        fam_struc_dt = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, childedudt(0).child_edu_fs_no)
        Dim first, second, sum_val As Double
        ' The master key is the literal "高校" followed by the child's high_school_mno. If no
        ' edu_mst row matches, the check below skips all calculation, saving and totals.
        Dim maker As String = "高校" & childedudt(0).high_school_mno
        Dim edu_year_dt As moneyDataSet.edu_mstDataTable
        edu_year_dt = Me.Edu_mstTableAdapter.GetData(maker)
        Dim third_text, second_text, first_text As Double
        Dim third_upval, second_upval, first_upval As Double
        Dim idx As Double
        Dim all_val, all_upval As Double
        Dim data_edu1 As moneyDataSet.eme_chi_edu_tblDataTable
        Dim start_idx As Integer
        Dim var_count As Double
        Dim input_val As Double
        Double.TryParse(subeme_chi_edu_high_school_val6.Text, input_val)

        If edu_year_dt.Rows.Count > 0 Then
            If childedudt(0).sch_status_mno = "高校" Then
                If childedudt(0).sch_status_grade <> 1 Then
                    ' For grade 2 or later, the amount covers only the remaining years and is
                    ' split evenly, rounded up. Example: school_age 3, grade 2 and 1,000,001 give
                    ' 2 years of 500,001 each. Empty or non-numeric input in the text box counts
                    ' as zero.
                    first = Math.Ceiling(input_val / CDbl(edu_year_dt(0).school_age - childedudt(0).sch_status_grade + 1))
                    second = first
                Else
                    ' Grade 1 splits the input in proportion to the master's first-year and
                    ' later-year costs. Example: first_year_money 300, next_year_money 200 and
                    ' school_age 3 give sum_val 700, so input 1,400,000 gives first 600,000 and
                    ' second 400,000; the third year reuses second. Ceiling can push the
                    ' three-year sum a few units above the input.
                    sum_val = CDbl(edu_year_dt(0).first_year_money + edu_year_dt(0).next_year_money * (edu_year_dt(0).school_age - 1))
                    first = Math.Ceiling(input_val * CDbl(edu_year_dt(0).first_year_money) / sum_val)
                    second = Math.Ceiling(input_val * CDbl(edu_year_dt(0).next_year_money) / sum_val)
                End If
            Else
                ' With status "大学" both yearly amounts are zero, so whichever grade block runs
                ' below stores zeros.
                If childedudt(0).sch_status_mno = "大学" Then
                    first = 0
                    second = first
                Else
                    ' Any other status, including the empty one and "幼稚園", "小学校" and "中学校", gets
                    ' the same proportional split as grade 1; the start offset for these is set in
                    ' the status block further down.
                    sum_val = CDbl(edu_year_dt(0).first_year_money + edu_year_dt(0).next_year_money * (edu_year_dt(0).school_age - 1))
                    first = Math.Ceiling(input_val * CDbl(edu_year_dt(0).first_year_money) / sum_val)
                    second = Math.Ceiling(input_val * CDbl(edu_year_dt(0).next_year_money) / sum_val)
                End If
            End If

            ' The three grade blocks are independent Ifs and run whatever the status is. A grade
            ' outside 1 to 3 leaves all six values at zero unless the status block below sets
            ' them.
            idx = 0

            ' Grade 3 has only the final year left, so years one and two are zeroed and the third
            ' year is not grown (offset 0).
            If childedudt(0).sch_status_grade = 3 Then
                first_text = 0
                first_upval = 0
                second_text = 0
                second_upval = 0
                idx = idx
                third_text = second
                third_upval = Math.Pow(1 + (rate / 100), idx) * second
            End If

            ' Grade 2 keeps years two and three at offsets 0 and 1. For example, second 500,001 at
            ' rate 2 gives 500,001 and 510,001.02.
            If childedudt(0).sch_status_grade = 2 Then
                first_text = 0
                first_upval = 0
                idx = idx
                second_text = second
                second_upval = Math.Pow(1 + (rate / 100), idx) * second
                idx = idx + 1
                third_text = second
                third_upval = Math.Pow(1 + (rate / 100), idx) * second
            End If

            ' Grade 1 fills all three years at offsets 0, 1 and 2, with first feeding year one and
            ' second feeding years two and three.
            If childedudt(0).sch_status_grade = 1 Then
                idx = idx
                first_text = first
                first_upval = Math.Pow(1 + (rate / 100), idx) * first
                idx = idx + 1
                second_text = second
                second_upval = Math.Pow(1 + (rate / 100), idx) * second
                idx = idx + 1
                third_text = second
                third_upval = Math.Pow(1 + (rate / 100), idx) * second
            End If

            ' For these statuses this block overwrites whatever the grade blocks set. The offset
            ' starts at start_idx, which depends on the child's birthday relative to the base
            ' date.
            If childedudt(0).sch_status_mno = "" Or childedudt(0).sch_status_mno = "幼稚園" Or childedudt(0).sch_status_mno = "小学校" Or childedudt(0).sch_status_mno = "中学校" Then
                If fam_struc_dt(0).Isfam_birthdayNull = False Then
                    Dim bir_date As String()
                    Dim bir As String = fam_struc_dt(0).fam_birthday
                    bir_date = Split(bir, "/")
                    ' var_count is the year difference, plus one when the birthday falls on or
                    ' before April 1 of its year; with no birthday it stays 0.
                    var_count = base_date(0) - bir_date(0)
                    If (bir_date(1) = 4 And bir_date(2) = 1) Or bir_date(1) < 4 Then
                        var_count = var_count + 1
                    End If
                End If

                ' One is then taken off when the base date itself is on or before April 1.
                ' Example: year difference 10, birth month 3 and base month 5 give var_count 11
                ' and start_idx 5. Without a birthday start_idx is 16, or 17 after this step.
                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then
                    var_count = var_count - 1
                End If
                start_idx = CInt(16 - var_count)
                idx = start_idx
                first_text = first
                first_upval = Math.Pow(1 + (rate / 100), idx) * first
                idx = idx + 1
                second_text = second
                second_upval = Math.Pow(1 + (rate / 100), idx) * second
                idx = idx + 1
                third_text = second
                third_upval = Math.Pow(1 + (rate / 100), idx) * second
            End If

            ' Writes the three yearly amounts and their grown values to the row keyed by family
            ' number, pattern number, emergency_pat_no and child_edu_no, before the totals below
            ' are re-read from the database.
            Me.Eme_chi_edu_tblTableAdapter.high_val_up(first_text, second_text, third_text, first_upval, second_upval, third_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedudt(0).emergency_pat_no, childedudt(0).child_edu_no)
            ' Re-reads rows with the arguments 6 and 2, so the per-school sums include the values
            ' just written by high_val_up.
            data_edu1 = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6, 2)
            If data_edu1.Rows.Count > 0 Then
                ' Each pass overwrites all_val and all_upval, so the labels and stored totals hold
                ' the sums of the last row returned. With no rows both stay 0, and zeros are shown
                ' and saved.
                For th As Integer = 0 To data_edu1.Rows.Count - 1
                    all_val = data_edu1(th).kind_school_val + data_edu1(th).ele_school_val + data_edu1(th).mid_school_val + data_edu1(th).high_school_val + data_edu1(th).univ_school_val
                    ' Only the grown total is rounded, to whole units with halves away from zero:
                    ' 1,234.5 becomes 1,235, where the default banker's rounding would give 1,234.
                    all_upval = Math.Round(data_edu1(th).kind1_upval + data_edu1(th).kind2_upval + data_edu1(th).kind3_upval + data_edu1(th).kind4_upval + data_edu1(th).kind5_upval + data_edu1(th).kind6_upval + data_edu1(th).ele1_upval + data_edu1(th).ele2_upval + data_edu1(th).ele3_upval + data_edu1(th).ele4_upval + data_edu1(th).ele5_upval + data_edu1(th).ele6_upval + data_edu1(th).mid1_upval + data_edu1(th).mid2_upval + data_edu1(th).mid3_upval + data_edu1(th).high1_upval + data_edu1(th).high2_upval + data_edu1(th).high3_upval + data_edu1(th).uni1_upval + data_edu1(th).uni2_upval + data_edu1(th).uni3_upval + data_edu1(th).uni4_upval + data_edu1(th).uni5_upval + data_edu1(th).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            subeme_chi_edu_all_val_label6.Text = all_val
            subeme_chi_edu_all_upval_label6.Text = all_upval
            ' Both totals are stored against the same row keys used by high_val_up.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedudt(0).emergency_pat_no, childedudt(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedudt(0).emergency_pat_no, childedudt(0).child_edu_no)
            ' cals receives this form's family and pattern controls before subeme_chi_edu_all_cal
            ' is called with the form, so these assignments must come first.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Same calculation as the val6 handler, but driven by the val7 box. It uses the _7 binding
    ''' source and adapter, passes 7 when re-reading totals and fills the label7 controls. A change
    ''' to one handler needs the same change in the other.
    ''' </summary>
    Private Sub subeme_chi_edu_high_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_val7.Validated
        Me.Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim childedudt As moneyDataSet.eme_chi_edu_tbl2_7DataTable
        childedudt = Me.Eme_chi_edu_tbl2_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim patdt As moneyDataSet.fam_pat_tblDataTable
        patdt = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim base_date As String() = Split(patdt(0).base_date, "/")


        Dim increaserate As moneyDataSet.increase_budget_pay_tblDataTable
        increaserate = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim rate As Decimal
        rate = increaserate(0).education_up_per
        Dim fam_struc_dt As moneyDataSet.fam_stru_tblDataTable
        fam_struc_dt = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, childedudt(0).child_edu_fs_no)
        Dim first, second, sum_val As Double
        Dim maker As String = "高校" & childedudt(0).high_school_mno
        Dim edu_year_dt As moneyDataSet.edu_mstDataTable
        edu_year_dt = Me.Edu_mstTableAdapter.GetData(maker)
        Dim third_text, second_text, first_text As Double
        Dim third_upval, second_upval, first_upval As Double
        Dim idx As Double
        Dim all_val, all_upval As Double
        Dim data_edu1 As moneyDataSet.eme_chi_edu_tblDataTable
        Dim start_idx As Integer
        Dim var_count As Double
        Dim input_val As Double
        ' Text that doesn't parse leaves input_val at 0, so every yearly amount becomes 0.
        Double.TryParse(subeme_chi_edu_high_school_val7.Text, input_val)

        If edu_year_dt.Rows.Count > 0 Then
            If childedudt(0).sch_status_mno = "高校" Then
                If childedudt(0).sch_status_grade <> 1 Then
                    ' Dividing by the remaining years rounds up: an input of 3 at grade 2 and
                    ' school_age 3 gives 2 for each of the two years, 4 in all.
                    first = Math.Ceiling(input_val / CDbl(edu_year_dt(0).school_age - childedudt(0).sch_status_grade + 1))
                    second = first
                Else
                    sum_val = CDbl(edu_year_dt(0).first_year_money + edu_year_dt(0).next_year_money * (edu_year_dt(0).school_age - 1))
                    first = Math.Ceiling(input_val * CDbl(edu_year_dt(0).first_year_money) / sum_val)
                    second = Math.Ceiling(input_val * CDbl(edu_year_dt(0).next_year_money) / sum_val)
                End If
            Else
                If childedudt(0).sch_status_mno = "大学" Then
                    first = 0
                    second = first
                Else
                    sum_val = CDbl(edu_year_dt(0).first_year_money + edu_year_dt(0).next_year_money * (edu_year_dt(0).school_age - 1))
                    first = Math.Ceiling(input_val * CDbl(edu_year_dt(0).first_year_money) / sum_val)
                    second = Math.Ceiling(input_val * CDbl(edu_year_dt(0).next_year_money) / sum_val)
                End If
            End If

            idx = 0

            If childedudt(0).sch_status_grade = 3 Then
                first_text = 0
                first_upval = 0
                second_text = 0
                second_upval = 0
                idx = idx
                third_text = second
                third_upval = Math.Pow(1 + (rate / 100), idx) * second
            End If

            If childedudt(0).sch_status_grade = 2 Then
                first_text = 0
                first_upval = 0
                idx = idx
                second_text = second
                second_upval = Math.Pow(1 + (rate / 100), idx) * second
                idx = idx + 1
                third_text = second
                third_upval = Math.Pow(1 + (rate / 100), idx) * second
            End If

            If childedudt(0).sch_status_grade = 1 Then
                idx = idx
                first_text = first
                first_upval = Math.Pow(1 + (rate / 100), idx) * first
                idx = idx + 1
                second_text = second
                second_upval = Math.Pow(1 + (rate / 100), idx) * second
                idx = idx + 1
                third_text = second
                third_upval = Math.Pow(1 + (rate / 100), idx) * second
            End If

            If childedudt(0).sch_status_mno = "" Or childedudt(0).sch_status_mno = "幼稚園" Or childedudt(0).sch_status_mno = "小学校" Or childedudt(0).sch_status_mno = "中学校" Then
                If fam_struc_dt(0).Isfam_birthdayNull = False Then
                    Dim bir_date As String()
                    Dim bir As String = fam_struc_dt(0).fam_birthday
                    bir_date = Split(bir, "/")
                    var_count = base_date(0) - bir_date(0)
                    If (bir_date(1) = 4 And bir_date(2) = 1) Or bir_date(1) < 4 Then
                        var_count = var_count + 1
                    End If
                End If

                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then
                    var_count = var_count - 1
                End If
                ' start_idx uses the same age count as in the val6 handler. A larger var_count
                ' gives a smaller start offset and so less compounding.
                start_idx = CInt(16 - var_count)
                idx = start_idx
                first_text = first
                first_upval = Math.Pow(1 + (rate / 100), idx) * first
                idx = idx + 1
                second_text = second
                second_upval = Math.Pow(1 + (rate / 100), idx) * second
                idx = idx + 1
                third_text = second
                third_upval = Math.Pow(1 + (rate / 100), idx) * second
            End If

            Me.Eme_chi_edu_tblTableAdapter.high_val_up(first_text, second_text, third_text, first_upval, second_upval, third_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedudt(0).emergency_pat_no, childedudt(0).child_edu_no)
            ' Passes 7 instead of 6; the other argument, 2, is the same in both handlers.
            data_edu1 = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7, 2)
            If data_edu1.Rows.Count > 0 Then
                For th As Integer = 0 To data_edu1.Rows.Count - 1
                    all_val = data_edu1(th).kind_school_val + data_edu1(th).ele_school_val + data_edu1(th).mid_school_val + data_edu1(th).high_school_val + data_edu1(th).univ_school_val
                    all_upval = Math.Round(data_edu1(th).kind1_upval + data_edu1(th).kind2_upval + data_edu1(th).kind3_upval + data_edu1(th).kind4_upval + data_edu1(th).kind5_upval + data_edu1(th).kind6_upval + data_edu1(th).ele1_upval + data_edu1(th).ele2_upval + data_edu1(th).ele3_upval + data_edu1(th).ele4_upval + data_edu1(th).ele5_upval + data_edu1(th).ele6_upval + data_edu1(th).mid1_upval + data_edu1(th).mid2_upval + data_edu1(th).mid3_upval + data_edu1(th).high1_upval + data_edu1(th).high2_upval + data_edu1(th).high3_upval + data_edu1(th).uni1_upval + data_edu1(th).uni2_upval + data_edu1(th).uni3_upval + data_edu1(th).uni4_upval + data_edu1(th).uni5_upval + data_edu1(th).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Totals go to the label7 pair; the Doubles are turned into text by implicit
            ' conversion.
            subeme_chi_edu_all_val_label7.Text = all_val
            subeme_chi_edu_all_upval_label7.Text = all_upval
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedudt(0).emergency_pat_no, childedudt(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, childedudt(0).emergency_pat_no, childedudt(0).child_edu_no)
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            ' Called last, after both totals are saved, with cals already holding this form's
            ' family and pattern controls.
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
