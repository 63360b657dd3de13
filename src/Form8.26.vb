' Recomputes and saves a child's education cost figures once the fourth university-year box has
' been validated. The handler first commits the form's pending edits to the database. It then
' reads the child's row, the plan's yearly percentage and the child's age, and derives a
' compounded value for that year. That value, the sum of the six university boxes and the grand
' totals are written back through table adapter queries, with a fresh read between writes so the
' later sums see the earlier ones. Last, it refreshes one of four groups of tables on Form1 and
' runs the matching routine in cals.
Option Strict Off
Option Explicit On
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only after uni4_val_text has passed validation. Every key comes from family_no_text,
    ''' fami_pat_no_text, edu_type or status_type through CInt or CDbl, so an empty or non-numeric
    ''' key box throws at that step. An empty result from any first lookup makes the (0) row access
    ''' throw.
    ''' </summary>
    Private Sub uni4_val_text_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uni4_val_text.Validated
        ' Pushing the bound edit into the dataset and saving it with UpdateAll must come first.
        ' The GetData calls below query the database rather than the dataset, so without the save
        ' they would read the old box values.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim eme_chi_edu_tblTable As MoneyDataSet.eme_chi_edu_tblDataTable
        ' Only row 0 of this result feeds the calculation, and it supplies the emergency_pat_no
        ' and child_edu_no keys for every write below.
        eme_chi_edu_tblTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        Dim fam_pat_tblTable As MoneyDataSet.fam_pat_tblDataTable
        fam_pat_tblTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim uniarray() As String = Split(fam_pat_tblTable(0).base_date, "/")
        Dim increase_budget_pay_tblTable As MoneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' Used as a percentage compounded once per year in the formula below, so a value of 3
        ' gives a factor of 1.03 per year.
        Dim education_up_per As Decimal = increase_budget_pay_tblTable(0).education_up_per
        Dim fam_stru_tblTable As MoneyDataSet.fam_stru_tblDataTable

        ' Looks up the family-structure row whose number is stored on the child's education row;
        ' the age on that row sets the year count.
        fam_stru_tblTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_tblTable(0).child_edu_fs_no)
        Dim po As Double = 0
        ' Each filled pre-university year adds 1. With years 1 and 3
        ' filled, po is 2. With all six filled, it is 6.
        If eme_chi_edu_tblTable(0).preuni1_val <> 0 Then po = po + 1
        If eme_chi_edu_tblTable(0).preuni2_val <> 0 Then po = po + 1
        If eme_chi_edu_tblTable(0).preuni3_val <> 0 Then po = po + 1
        If eme_chi_edu_tblTable(0).preuni4_val <> 0 Then po = po + 1
        If eme_chi_edu_tblTable(0).preuni5_val <> 0 Then po = po + 1
        If eme_chi_edu_tblTable(0).preuni6_val <> 0 Then po = po + 1
        ' An empty box counts as 0.
        Dim u4 As Integer = box_val(uni4_val_text.Text)
        Dim yea As Integer
        Dim un_year As Integer
        ' Works out to 20 + po - age. For a child aged 10 with two pre-university years filled,
        ' un_year is 20 + 2 - 10 = 12. When the age is large enough to make the result negative,
        ' the factor below is less than 1.
        un_year = 23 + po - fam_stru_tblTable(0).age - 3
        ' Compounds u4 over un_year years. The ^ operator yields a Double, and assigning it to an
        ' Integer rounds it. With a rate of 2, un_year 12 and u4 100000, 1.02^12 is about 1.26824,
        ' so yea is 126824. An empty box gives 0.
        yea = (1 + (education_up_per / 100)) ^ un_year * u4
        ' Stores the compounded value on the row identified by the family and plan numbers plus
        ' the emergency and child keys from row 0.
        Eme_chi_edu_tblTableAdapter.uni4_upval_up(yea, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_tblTable(0).emergency_pat_no, eme_chi_edu_tblTable(0).child_edu_no)
        ' Adds all six university boxes through box_val, so empty ones contribute nothing. The
        ' total is shown in uni_all_val and then parsed back with CInt for the next write.
        uni_all_val.Text = box_val(uni1_val_text.Text) + box_val(uni2_val_text.Text) + box_val(uni3_val_text.Text) + box_val(uni4_val_text.Text) + box_val(uni5_val_text.Text) + box_val(uni6_val_text.Text)
        Eme_chi_edu_tblTableAdapter.univ_school_val_up(CInt(uni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_tblTable(0).emergency_pat_no, eme_chi_edu_tblTable(0).child_edu_no)
        Dim all_val_eme_chi_edu As Integer
        Dim all_uval_eme_chi_edu As Integer
        Dim eme_chi_edu_tblTable2 As MoneyDataSet.eme_chi_edu_tblDataTable
        ' Read again after the two writes above so the totals below include the new uni4 upval and
        ' the new university sum.
        eme_chi_edu_tblTable2 = Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        Dim v As Integer = eme_chi_edu_tblTable2.Rows.Count - 1
        Dim x As Integer
        If eme_chi_edu_tblTable2.Rows.Count > 0 Then
            ' Each pass overwrites both totals instead of adding to them, so after the loop they
            ' hold the sums of the last row only. With no rows, both stay 0.
            For x = 0 To v
                ' Adds the 24 stage values: six kind, six ele, three mid, three high and six uni.
                ' The next line adds the matching upval fields in the same order.
                all_val_eme_chi_edu = eme_chi_edu_tblTable2(x).kind1_val + eme_chi_edu_tblTable2(x).kind2_val + eme_chi_edu_tblTable2(x).kind3_val + eme_chi_edu_tblTable2(x).kind4_val + eme_chi_edu_tblTable2(x).kind5_val + eme_chi_edu_tblTable2(x).kind6_val + eme_chi_edu_tblTable2(x).ele1_val + eme_chi_edu_tblTable2(x).ele2_val + eme_chi_edu_tblTable2(x).ele3_val + eme_chi_edu_tblTable2(x).ele4_val + eme_chi_edu_tblTable2(x).ele5_val + eme_chi_edu_tblTable2(x).ele6_val + eme_chi_edu_tblTable2(x).mid1_val + eme_chi_edu_tblTable2(x).mid2_val + eme_chi_edu_tblTable2(x).mid3_val + eme_chi_edu_tblTable2(x).high1_val + eme_chi_edu_tblTable2(x).high2_val + eme_chi_edu_tblTable2(x).high3_val + eme_chi_edu_tblTable2(x).uni1_val + eme_chi_edu_tblTable2(x).uni2_val + eme_chi_edu_tblTable2(x).uni3_val + eme_chi_edu_tblTable2(x).uni4_val + eme_chi_edu_tblTable2(x).uni5_val + eme_chi_edu_tblTable2(x).uni6_val
                all_uval_eme_chi_edu = eme_chi_edu_tblTable2(x).kind1_upval + eme_chi_edu_tblTable2(x).kind2_upval + eme_chi_edu_tblTable2(x).kind3_upval + eme_chi_edu_tblTable2(x).kind4_upval + eme_chi_edu_tblTable2(x).kind5_upval + eme_chi_edu_tblTable2(x).kind6_upval + eme_chi_edu_tblTable2(x).ele1_upval + eme_chi_edu_tblTable2(x).ele2_upval + eme_chi_edu_tblTable2(x).ele3_upval + eme_chi_edu_tblTable2(x).ele4_upval + eme_chi_edu_tblTable2(x).ele5_upval + eme_chi_edu_tblTable2(x).ele6_upval + eme_chi_edu_tblTable2(x).mid1_upval + eme_chi_edu_tblTable2(x).mid2_upval + eme_chi_edu_tblTable2(x).mid3_upval + eme_chi_edu_tblTable2(x).high1_upval + eme_chi_edu_tblTable2(x).high2_upval + eme_chi_edu_tblTable2(x).high3_upval + eme_chi_edu_tblTable2(x).uni1_upval + eme_chi_edu_tblTable2(x).uni2_upval + eme_chi_edu_tblTable2(x).uni3_upval + eme_chi_edu_tblTable2(x).uni4_upval + eme_chi_edu_tblTable2(x).uni5_upval + eme_chi_edu_tblTable2(x).uni6_upval
            Next
        End If
        chi_edu_all_val_text.Text = all_val_eme_chi_edu
        chi_edu_all_upval_text.Text = all_uval_eme_chi_edu
        ' Both totals are written to the row keyed from the first query, which is not necessarily
        ' the row the loop ended on.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val_eme_chi_edu, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_tblTable(0).emergency_pat_no, eme_chi_edu_tblTable(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(all_uval_eme_chi_edu, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_tblTable(0).emergency_pat_no, eme_chi_edu_tblTable(0).child_edu_no)
        ' Refills the form's own bound table so its controls show the values just written.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))
        ' Set before any cals routine below runs; those routines receive only Form1 as an
        ' argument.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' status_type selects one of four groups. For a value of 1 to 4, the eight Form1 tables
        ' eme_chi_edu_tblN_1 to N_8 are refilled by family and plan number, and then the matching
        ' cals routine runs. Any other value refreshes nothing on Form1. CDbl means text such as
        ' "1.0" also matches.
        If CDbl(status_type.Text) = 1 Then
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Runs only after all eight fills, so it works on refreshed Form1 data. Statuses 2, 3
            ' and 4 follow the same pattern with subeme, maininc and subinc routines respectively.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf CDbl(status_type.Text) = 2 Then
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf CDbl(status_type.Text) = 3 Then
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf CDbl(status_type.Text) = 4 Then
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            cals.subinc_chi_edu_all_cal(Form1)
        End If
    End Sub
End Class
