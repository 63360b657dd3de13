' When uni6_val_text passes validation, the form's pending edits are saved to the database. A
' grown value for uni6 is then computed from the row's data and written back. After that, the six
' uni boxes and the full set of stored year values are totalled and saved on the same
' eme_chi_edu_tbl row. That row is found by family_no_text, fami_pat_no_text, edu_type and
' status_type, and every later update targets it by its emergency_pat_no and child_edu_no. Order
' matters: the save comes first so the queries read what was just typed, and the totals are summed
' only after the uni6 updates are stored. Finally status_type picks which group of eight Form1
' tables is refilled and which cals routine recomputes Form1.
Imports Microsoft.Office.Interop.Excel
Imports System
Imports System.Runtime.InteropServices.Marshal
Imports MONEY_BALANCE_PLANNING.Form1
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only after the box's Validating step accepts the entry. Every step below reads from the
    ''' database rather than from the bound tables, which is why the save comes first.
    ''' </summary>
    Private Sub uni6_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uni6_val_text.Validated
        '********明細表のタイプと修学ステータスタイプ他の変更*************

        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)

        Dim emechiedutbl_dt As moneyDataSet.eme_chi_edu_tblDataTable
        Dim famtbl_dt As moneyDataSet.fam_pat_tblDataTable
        Dim increase_budgettbl_dt As moneyDataSet.increase_budget_pay_tblDataTable

        ' Only row 0 of this result is used, both for the preuni values and for the keys of every
        ' update below. The query must therefore return at least one row for these four keys, or
        ' indexing it throws.
        emechiedutbl_dt = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, _
                                                             fami_pat_no_text.Text, _
                                                             edu_type.Text, _
                                                             status_type.Text)
        famtbl_dt = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, _
                                                      fami_pat_no_text.Text)

        Dim date_list As String() = Split(famtbl_dt(0).base_date, "/")
        increase_budgettbl_dt = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, _
                                                                            fami_pat_no_text.Text)
        ' edu_per is a yearly percentage taken from the first increase_budget_pay_tbl row of this
        ' family and pattern. A value of 2 means each year multiplies the value by 1.02 in the
        ' growth step below.
        Dim edu_per As Decimal = increase_budgettbl_dt(0).education_up_per

        ' The structure row is picked by the child_edu_fs_no stored on the eme_chi_edu_tbl row,
        ' and only its age is used, in per_num.
        Dim famstru_dt = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, emechiedutbl_dt(0).child_edu_fs_no)
        ' Declared as Double, so the per_num expression is computed in Double. It only ever holds
        ' a whole number from 0 to 6.
        Dim edu_no As Double = 0.0
        ' Each non-zero preuni value adds one, so edu_no is a count of extra years: with preuni1
        ' and preuni3 set it is 2, and with all six set it is 6.
        If emechiedutbl_dt(0).preuni1_val <> 0 Then
            edu_no = edu_no + 1
        End If
        If emechiedutbl_dt(0).preuni2_val <> 0 Then
            edu_no = edu_no + 1
        End If
        If emechiedutbl_dt(0).preuni3_val <> 0 Then
            edu_no = edu_no + 1
        End If
        If emechiedutbl_dt(0).preuni4_val <> 0 Then
            edu_no = edu_no + 1
        End If
        If emechiedutbl_dt(0).preuni5_val <> 0 Then
            edu_no = edu_no + 1
        End If
        If emechiedutbl_dt(0).preuni6_val <> 0 Then
            edu_no = edu_no + 1
        End If
        Dim uni6_val As Integer = 0
        ' An empty box counts as 0, and a fractional entry is rounded to a whole number.
        uni6_val = box_val(uni6_val_text.Text)
        Dim uni6up_val As Integer = 0
        Dim per_num As Integer = 0
        ' per_num is the number of growth years: 22 plus the extra years, minus the age. With
        ' edu_no 2 and age 5 it is 23 + 2 - 5 - 1 = 19. The Double result is converted to Integer
        ' on assignment. An age above 22 + edu_no makes per_num negative.
        per_num = 23 + edu_no - famstru_dt(0).age - 1
        ' Compound growth: with edu_per 2, per_num 3 and uni6_val 100000, 1.02 ^ 3 = 1.061208
        ' gives 106120.8, stored as 106121 after conversion to Integer. A per_num of 0 leaves the
        ' value as entered. A negative per_num gives less than the entry, for example 100000 /
        ' 1.02 ≈ 98039 for -1.
        uni6up_val = (1 + (edu_per / 100)) ^ per_num * uni6_val
        ' The grown value is saved on the row found above, keyed by family, pattern,
        ' emergency_pat_no and child_edu_no. This happens before the totals are read back from the
        ' database.
        Eme_chi_edu_tblTableAdapter.uni6_upval_up(uni6up_val, family_no_text.Text, fami_pat_no_text.Text, emechiedutbl_dt(0).emergency_pat_no, emechiedutbl_dt(0).child_edu_no)

        ' Sums all six year boxes; an empty box counts as 0. The label holds the
        ' result as text, and that text is what gets saved next.
        uni_all_val.Text = box_val(uni1_val_text.Text) + box_val(uni2_val_text.Text) + box_val(uni3_val_text.Text) + _
            box_val(uni4_val_text.Text) + box_val(uni5_val_text.Text) + box_val(uni6_val_text.Text)

        ' The label's text, not a number, is passed as the stored uni total, so the saved total is
        ' exactly the sum just placed in the label.
        Eme_chi_edu_tblTableAdapter.univ_school_val_up(uni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, emechiedutbl_dt(0).emergency_pat_no, emechiedutbl_dt(0).child_edu_no)

        ' Both totals start at 0 and keep that value when the query below returns no rows.
        Dim chi_edu_all_val As Integer
        Dim chi_edu_all_upval As Integer

        ' A second read with the same keys picks up the uni6 values stored by UpdateAll and by
        ' uni6_upval_up above. The loop depends on this, since it sums stored columns rather than
        ' the form's boxes.
        Dim emechiedutbl_all_dt As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, _
                                                         fami_pat_no_text.Text, _
                                                         edu_type.Text, _
                                                         status_type.Text)
        Dim j As Integer
        If emechiedutbl_all_dt.Rows.Count > 0 Then
            ' Each pass assigns rather than adds. When several rows match, the values left after
            ' the loop are the sums of the last row returned.
            For j = 0 To emechiedutbl_all_dt.Rows.Count - 1
                ' Twenty-four stored year columns are added: six kind, six ele, three mid, three
                ' high and six uni values.
                chi_edu_all_val = emechiedutbl_all_dt(j).kind1_val + emechiedutbl_all_dt(j).kind2_val + emechiedutbl_all_dt(j).kind3_val + emechiedutbl_all_dt(j).kind4_val + emechiedutbl_all_dt(j).kind5_val + emechiedutbl_all_dt(j).kind6_val + _
                   emechiedutbl_all_dt(j).ele1_val + emechiedutbl_all_dt(j).ele2_val + emechiedutbl_all_dt(j).ele3_val + emechiedutbl_all_dt(j).ele4_val + emechiedutbl_all_dt(j).ele5_val + emechiedutbl_all_dt(j).ele6_val + _
                   emechiedutbl_all_dt(j).mid1_val + emechiedutbl_all_dt(j).mid2_val + emechiedutbl_all_dt(j).mid3_val + _
                   emechiedutbl_all_dt(j).high1_val + emechiedutbl_all_dt(j).high2_val + emechiedutbl_all_dt(j).high3_val + _
                   emechiedutbl_all_dt(j).uni1_val + emechiedutbl_all_dt(j).uni2_val + emechiedutbl_all_dt(j).uni3_val + emechiedutbl_all_dt(j).uni4_val + emechiedutbl_all_dt(j).uni5_val + emechiedutbl_all_dt(j).uni6_val
                ' The same twenty-four columns are summed in their upval form, so this total lines
                ' up column for column with the plain total above.
                chi_edu_all_upval = emechiedutbl_all_dt(j).kind1_upval + emechiedutbl_all_dt(j).kind2_upval + emechiedutbl_all_dt(j).kind3_upval + emechiedutbl_all_dt(j).kind4_upval + emechiedutbl_all_dt(j).kind5_upval + emechiedutbl_all_dt(j).kind6_upval + _
                   emechiedutbl_all_dt(j).ele1_upval + emechiedutbl_all_dt(j).ele2_upval + emechiedutbl_all_dt(j).ele3_upval + emechiedutbl_all_dt(j).ele4_upval + emechiedutbl_all_dt(j).ele5_upval + emechiedutbl_all_dt(j).ele6_upval + _
                   emechiedutbl_all_dt(j).mid1_upval + emechiedutbl_all_dt(j).mid2_upval + emechiedutbl_all_dt(j).mid3_upval + _
                   emechiedutbl_all_dt(j).high1_upval + emechiedutbl_all_dt(j).high2_upval + emechiedutbl_all_dt(j).high3_upval + _
                   emechiedutbl_all_dt(j).uni1_upval + emechiedutbl_all_dt(j).uni2_upval + emechiedutbl_all_dt(j).uni3_upval + emechiedutbl_all_dt(j).uni4_upval + emechiedutbl_all_dt(j).uni5_upval + emechiedutbl_all_dt(j).uni6_upval

            Next j
        End If
        ' The Integer totals are shown as text, and the same two values are saved by the updates
        ' that follow.
        chi_edu_all_val_text.Text = chi_edu_all_val
        chi_edu_all_upval_text.Text = chi_edu_all_upval

        ' Both totals go to the row from the first query. The keys of its row 0 decide which row
        ' is updated, even when the loop summed a different row.
        Eme_chi_edu_tblTableAdapter.all_val_up(chi_edu_all_val, family_no_text.Text, fami_pat_no_text.Text, emechiedutbl_dt(0).emergency_pat_no, emechiedutbl_dt(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, family_no_text.Text, fami_pat_no_text.Text, emechiedutbl_dt(0).emergency_pat_no, emechiedutbl_dt(0).child_edu_no)
        ' Refilling the bound table makes the form show the values written by the adapter queries,
        ' which wrote to the database and not to MoneyDataSet.
        Eme_chi_edu_tblTableAdapter.Fill(MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)


        'sel_family_noを記憶する
        cals.plan_sel_family_no = family_no_text
        ' The text box controls themselves are handed to cals. This is set just before the branch
        ' below runs a cals routine on Form1.
        cals.sel_fami_pat_no = fami_pat_no_text

        ' status_type.Text is compared with a number, so the text is converted to a number first.
        ' A value other than 1 to 4 refreshes nothing on Form1. Each branch refills that status's
        ' eight Form1 tables, numbered _1 to _8, for this family and pattern. Only then does it
        ' call one cals routine with Form1.
        If status_type.Text = 1 Then
            'Form1_2へ移行
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)

            'Form1_3へ移行
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)

            'Form1_4へ移行
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)

            'Form1_5へ移行
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            'Form1_6へ移行
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            'Form1_7へ移行
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, _
                                                                                       family_no_text.Text, _
                                                                                       fami_pat_no_text.Text)

            'Form1_8へ移行　20140121
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            'Form1_9へ移行　20140121
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            ' Called only after all eight status 1 tables on Form1 have been refilled with the
            ' values just saved.
            cals.maineme_chi_edu_all_cal(Form1)

        ElseIf status_type.Text = 2 Then
            'Form2_2へ移行
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, _
                                                                            family_no_text.Text, _
                                                                            fami_pat_no_text.Text)
            'Form2_3へ移行
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)
            'Form2_4へ移行
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)

            'Form2_5へ移行
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)
            'Form2_6へ移行
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            'Form2_7へ移行
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, _
                                                                                        family_no_text.Text, _
                                                                                        fami_pat_no_text.Text)

            'Form2_8へ移行　20140121
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, _
                                                                         family_no_text.Text, _
                                                                        fami_pat_no_text.Text)

            'Form2_9へ移行　20140121
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, _
                                                                         family_no_text.Text, _
                                                                        fami_pat_no_text.Text)

            ' Status 2 uses subeme_chi_edu_all_cal, again only after its eight Form1 tables are
            ' refilled.
            cals.subeme_chi_edu_all_cal(Form1)

        ElseIf status_type.Text = 3 Then
            'Form3_2へ移行
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, _
                                                                            family_no_text.Text, _
                                                                            fami_pat_no_text.Text)

            'Form3_3へ移行
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)
            'Form3_4へ移行
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)
            'Form3_5へ移行
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)
            'Form3_6へ移行
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            'Form3_7へ移行
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, _
                                                                                        family_no_text.Text, _
                                                                                        fami_pat_no_text.Text)

            'Form3_8へ移行　20140121
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, _
                                                                                        family_no_text.Text, _
                                                                                        fami_pat_no_text.Text)

            'Form3_9へ移行　20140121
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, _
                                                                                    family_no_text.Text, _
                                                                                    fami_pat_no_text.Text)

            ' Status 3 uses maininc_chi_edu_all_cal once its eight Form1 tables hold the new
            ' values.
            cals.maininc_chi_edu_all_cal(Form1)

        ElseIf status_type.Text = 4 Then
            'Form4_2へ移行
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, _
                                                                            family_no_text.Text, _
                                                                            fami_pat_no_text.Text)

            'Form4_3へ移行
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)

            'Form4_4へ移行
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, _
                                                                           family_no_text.Text, _
                                                                           fami_pat_no_text.Text)

            'Form4_5へ移行
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            'Form4_6へ移行
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)
            'Form4_7へ移行
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, _
                                                                                       family_no_text.Text, _
                                                                                       fami_pat_no_text.Text)

            'Form4_8へ移行　20140121
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            'Form4_9へ移行　20140121
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, _
                                                                          family_no_text.Text, _
                                                                          fami_pat_no_text.Text)

            ' Status 4 uses subinc_chi_edu_all_cal after the last group of eight Form1 tables is
            ' refilled.
            cals.subinc_chi_edu_all_cal(Form1)

        End If

    End Sub

End Class
