' Recomputes a child's university costs when the year-three or year-four amount box is left after
' validation. Each handler first saves pending grid edits to the database. It then reads the
' child's education row, the yearly growth rate and the child's age, and grows the entered amount
' by compound interest over the years until that school year. The grown value, the six-year
' university total and the grand totals are written back through table-adapter queries. Both
' handlers then refill this form's grid and the Form1 table matching edu_type, and finally pass
' the family and pattern boxes to cals before calling chi_edu_all_cal with Form1.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every time the year-three university box has been validated. Nothing checks whether the
    ''' value changed, so leaving the box always triggers a full save and recalculation.
    ''' </summary>
    Private Sub uni3_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uni3_val_text.Validated
        ' Ending the edit and saving the whole dataset first means the GetData calls below read
        ' what was just typed, including the preuni amounts, rather than the older stored values.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        ' All keys come from text boxes through CInt, so a blank or non-numeric family, pattern or
        ' type box throws InvalidCastException. Item(0) on this table and on the next ones throws
        ' when the query returns no row.
        Dim child_edu_infoDataTable As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam_pat_infoDataTable As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim base_disp_date As String() = Split(fam_pat_infoDataTable.Item(0).base_date, "/")
        Dim increase_budget_pay_infoDataTable As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' The rate is a yearly percentage, so 2 means 2% growth a year. It is divided by 100 in
        ' the growth formula below.
        Dim edu_up_per As Decimal = increase_budget_pay_infoDataTable.Item(0).education_up_per
        'ここから家族個人用のテーブル、年齢をとる用のテーブル作成
        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_fs_no)
        '入学年に何人いるか計算用
        Dim byou_year_child_count As Double = 0 '入学年に何人いるか計算用'何人がわかる
        ' Each nonzero preuniN adds one year, so the total runs from 0 to 6. For example, preuni1
        ' and preuni3 set gives 2.
        If child_edu_infoDataTable.Item(0).preuni1_val <> 0 Then
            byou_year_child_count += 1
        End If
        If child_edu_infoDataTable.Item(0).preuni2_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If
        If child_edu_infoDataTable.Item(0).preuni3_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If
        If child_edu_infoDataTable.Item(0).preuni4_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If
        If child_edu_infoDataTable.Item(0).preuni5_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If
        If child_edu_infoDataTable.Item(0).preuni6_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If

        ' The value is read from the text box. An empty box counts as 0.
        Dim each_edu_val_1 As Integer = box_val(uni3_val_text)
        Dim each_edu_upval_1 As Integer
        ' Years from now until university year three: 23 plus the preuni year count, minus the
        ' child's age, minus 4. For example, age 10 with no preuni years gives 23 + 0 - 10 - 4 =
        ' 9, and two preuni years make it 11. When the age exceeds the rest the result is
        ' negative, and the growth factor then shrinks the amount instead.
        Dim each_edu_upval_age_1 As Integer = CInt((23 + byou_year_child_count) - fam_stru_tblDataTable.Item(0).age - 4)

        ' Compound growth is (1 + rate/100) raised to the years, times the amount. The result is
        ' stored in an Integer, so any fraction is rounded away. For example, rate 2, amount
        ' 100000 and 9 years give 1.02^9 ≈ 1.19509, stored as 119509. An amount of 0 gives 0.
        each_edu_upval_1 = Math.Pow(1 + (edu_up_per / 100), each_edu_upval_age_1) * each_edu_val_1

        ' Writes straight to the database, to the row keyed by child_edu_no from the first row
        ' read. The new uni3 upval therefore lands in the stored table, not in the bound dataset.
        Child_edu_tblTableAdapter.uni3_upval_up(each_edu_upval_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_no)

        ' An empty box among the six counts as 0.
        uni_all_val.Text = box_val(uni1_val_text) + box_val(uni2_val_text) + box_val(uni3_val_text) + box_val(uni4_val_text) + box_val(uni5_val_text) + box_val(uni6_val_text)
        ' The total is read back from the label text with CInt, so the stored value is the same
        ' integer just displayed.
        Child_edu_tblTableAdapter.univ_school_val_up(CInt(uni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_no)
        Dim all_val As Integer
        Dim all_upval As Integer
        ' A fresh read is needed because the upval and the university total were written by direct
        ' queries after the first read. Without it the sums below would miss the new values.
        Dim child_edu_infoDataTable0 As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        If child_edu_infoDataTable0.Rows.Count > 0 Then
            ' Each pass overwrites all_val and all_upval rather than adding to them, so after the
            ' loop they hold the sums of the last row. With no rows both stay at 0.
            For i3 As Integer = 0 To child_edu_infoDataTable0.Rows.Count - 1
                ' Adds 24 base amounts: six kind years, six ele years, three mid years, three high
                ' years and six uni years.
                all_val = child_edu_infoDataTable0.Item(i3).kind1_val + child_edu_infoDataTable0.Item(i3).kind2_val + child_edu_infoDataTable0.Item(i3).kind3_val + child_edu_infoDataTable0.Item(i3).kind4_val + child_edu_infoDataTable0.Item(i3).kind5_val + child_edu_infoDataTable0.Item(i3).kind6_val + child_edu_infoDataTable0.Item(i3).ele1_val + child_edu_infoDataTable0.Item(i3).ele2_val + child_edu_infoDataTable0.Item(i3).ele3_val + child_edu_infoDataTable0.Item(i3).ele4_val + child_edu_infoDataTable0.Item(i3).ele5_val + child_edu_infoDataTable0.Item(i3).ele6_val + child_edu_infoDataTable0.Item(i3).mid1_val + child_edu_infoDataTable0.Item(i3).mid2_val + child_edu_infoDataTable0.Item(i3).mid3_val + child_edu_infoDataTable0.Item(i3).high1_val + child_edu_infoDataTable0.Item(i3).high2_val + child_edu_infoDataTable0.Item(i3).high3_val + child_edu_infoDataTable0.Item(i3).uni1_val + child_edu_infoDataTable0.Item(i3).uni2_val + child_edu_infoDataTable0.Item(i3).uni3_val + child_edu_infoDataTable0.Item(i3).uni4_val + child_edu_infoDataTable0.Item(i3).uni5_val + child_edu_infoDataTable0.Item(i3).uni6_val
                ' Adds the growth-adjusted upval versions of the same 24 columns.
                all_upval = child_edu_infoDataTable0.Item(i3).kind1_upval + child_edu_infoDataTable0.Item(i3).kind2_upval + child_edu_infoDataTable0.Item(i3).kind3_upval + child_edu_infoDataTable0.Item(i3).kind4_upval + child_edu_infoDataTable0.Item(i3).kind5_upval + child_edu_infoDataTable0.Item(i3).kind6_upval + child_edu_infoDataTable0.Item(i3).ele1_upval + child_edu_infoDataTable0.Item(i3).ele2_upval + child_edu_infoDataTable0.Item(i3).ele3_upval + child_edu_infoDataTable0.Item(i3).ele4_upval + child_edu_infoDataTable0.Item(i3).ele5_upval + child_edu_infoDataTable0.Item(i3).ele6_upval + child_edu_infoDataTable0.Item(i3).mid1_upval + child_edu_infoDataTable0.Item(i3).mid2_upval + child_edu_infoDataTable0.Item(i3).mid3_upval + child_edu_infoDataTable0.Item(i3).high1_upval + child_edu_infoDataTable0.Item(i3).high2_upval + child_edu_infoDataTable0.Item(i3).high3_upval + child_edu_infoDataTable0.Item(i3).uni1_upval + child_edu_infoDataTable0.Item(i3).uni2_upval + child_edu_infoDataTable0.Item(i3).uni3_upval + child_edu_infoDataTable0.Item(i3).uni4_upval + child_edu_infoDataTable0.Item(i3).uni5_upval + child_edu_infoDataTable0.Item(i3).uni6_upval
            Next i3
        End If
        ' The Integer totals are shown in the form's text boxes before being saved.
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval
        ' Both totals are saved to the row keyed by the first record's child_edu_no, using the
        ' figures computed in the loop above.
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_no)

        ' Refilling after the direct queries makes this form's grid show the values now stored in
        ' the database.
        Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' The edu_type text is compared with the numbers 1 to 8 to choose which of Form1's eight
        ' child education tables to refill. Any other value refreshes none of them.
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
        ' cals is given the text box controls themselves, not their text, before chi_edu_all_cal
        ' runs on Form1.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub

    ''' <summary>
    ''' Takes the same steps as the year-three handler, for university year four. Only the box read,
    ''' the upval query and the year offset differ.
    ''' </summary>
    Private Sub uni4_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uni4_val_text.Validated
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        ' As above, a non-numeric key box makes CInt throw, and an empty result makes Item(0)
        ' throw.
        Dim child_edu_infoDataTable As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam_pat_infoDataTable As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim base_disp_date As String() = Split(fam_pat_infoDataTable.Item(0).base_date, "/")
        Dim increase_budget_pay_infoDataTable As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim edu_up_per As Decimal = increase_budget_pay_infoDataTable.Item(0).education_up_per
        'ここから家族個人用のテーブル、年齢をとる用のテーブル作成
        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_fs_no)
        '入学年に何人いるか計算用
        Dim byou_year_child_count As Double = 0 '入学年に何人いるか計算用'何人がわかる
        ' As in year three, each nonzero preuniN adds one year, giving 0 to 6.
        If child_edu_infoDataTable.Item(0).preuni1_val <> 0 Then
            byou_year_child_count += 1
        End If
        If child_edu_infoDataTable.Item(0).preuni2_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If
        If child_edu_infoDataTable.Item(0).preuni3_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If
        If child_edu_infoDataTable.Item(0).preuni4_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If
        If child_edu_infoDataTable.Item(0).preuni5_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If
        If child_edu_infoDataTable.Item(0).preuni6_val <> 0 Then
            byou_year_child_count = byou_year_child_count + 1
        End If


        ' An empty box counts as 0, as in year three.
        Dim each_edu_val_1 As Integer = box_val(uni4_val_text)
        Dim each_edu_upval_1 As Integer
        ' Year four subtracts 3 instead of 4, so it falls one year after year three. For example,
        ' age 10 with no preuni years gives 23 + 0 - 10 - 3 = 10. Rate 2 on 100000 then gives
        ' 1.02^10 ≈ 1.21899, stored as 121899.
        Dim each_edu_upval_age_1 As Integer = CInt((23 + byou_year_child_count) - fam_stru_tblDataTable.Item(0).age - 3)
        each_edu_upval_1 = Math.Pow(1 + (edu_up_per / 100), each_edu_upval_age_1) * each_edu_val_1

        ' Saved directly to uni4_upval of the row keyed by the first row's child_edu_no.
        Child_edu_tblTableAdapter.uni4_upval_up(each_edu_upval_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_no)

        ' An empty box among the six counts as 0.
        uni_all_val.Text = box_val(uni1_val_text) + box_val(uni2_val_text) + box_val(uni3_val_text) + box_val(uni4_val_text) + box_val(uni5_val_text) + box_val(uni6_val_text)
        ' The displayed university total is parsed back and stored against the same child_edu_no.
        Child_edu_tblTableAdapter.univ_school_val_up(CInt(uni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_no)
        Dim all_val As Integer
        Dim all_upval As Integer
        ' Re-read after the direct writes so the sums include the new uni4 upval and university
        ' total.
        Dim child_edu_infoDataTable0 As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        If child_edu_infoDataTable0.Rows.Count > 0 Then
            ' As in year three, each pass replaces the totals, leaving those of the last row, or 0
            ' when no row exists.
            For i3 As Integer = 0 To child_edu_infoDataTable0.Rows.Count - 1
                all_val = child_edu_infoDataTable0.Item(i3).kind1_val + child_edu_infoDataTable0.Item(i3).kind2_val + child_edu_infoDataTable0.Item(i3).kind3_val + child_edu_infoDataTable0.Item(i3).kind4_val + child_edu_infoDataTable0.Item(i3).kind5_val + child_edu_infoDataTable0.Item(i3).kind6_val + child_edu_infoDataTable0.Item(i3).ele1_val + child_edu_infoDataTable0.Item(i3).ele2_val + child_edu_infoDataTable0.Item(i3).ele3_val + child_edu_infoDataTable0.Item(i3).ele4_val + child_edu_infoDataTable0.Item(i3).ele5_val + child_edu_infoDataTable0.Item(i3).ele6_val + child_edu_infoDataTable0.Item(i3).mid1_val + child_edu_infoDataTable0.Item(i3).mid2_val + child_edu_infoDataTable0.Item(i3).mid3_val + child_edu_infoDataTable0.Item(i3).high1_val + child_edu_infoDataTable0.Item(i3).high2_val + child_edu_infoDataTable0.Item(i3).high3_val + child_edu_infoDataTable0.Item(i3).uni1_val + child_edu_infoDataTable0.Item(i3).uni2_val + child_edu_infoDataTable0.Item(i3).uni3_val + child_edu_infoDataTable0.Item(i3).uni4_val + child_edu_infoDataTable0.Item(i3).uni5_val + child_edu_infoDataTable0.Item(i3).uni6_val
                all_upval = child_edu_infoDataTable0.Item(i3).kind1_upval + child_edu_infoDataTable0.Item(i3).kind2_upval + child_edu_infoDataTable0.Item(i3).kind3_upval + child_edu_infoDataTable0.Item(i3).kind4_upval + child_edu_infoDataTable0.Item(i3).kind5_upval + child_edu_infoDataTable0.Item(i3).kind6_upval + child_edu_infoDataTable0.Item(i3).ele1_upval + child_edu_infoDataTable0.Item(i3).ele2_upval + child_edu_infoDataTable0.Item(i3).ele3_upval + child_edu_infoDataTable0.Item(i3).ele4_upval + child_edu_infoDataTable0.Item(i3).ele5_upval + child_edu_infoDataTable0.Item(i3).ele6_upval + child_edu_infoDataTable0.Item(i3).mid1_upval + child_edu_infoDataTable0.Item(i3).mid2_upval + child_edu_infoDataTable0.Item(i3).mid3_upval + child_edu_infoDataTable0.Item(i3).high1_upval + child_edu_infoDataTable0.Item(i3).high2_upval + child_edu_infoDataTable0.Item(i3).high3_upval + child_edu_infoDataTable0.Item(i3).uni1_upval + child_edu_infoDataTable0.Item(i3).uni2_upval + child_edu_infoDataTable0.Item(i3).uni3_upval + child_edu_infoDataTable0.Item(i3).uni4_upval + child_edu_infoDataTable0.Item(i3).uni5_upval + child_edu_infoDataTable0.Item(i3).uni6_upval
            Next i3
        End If
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval
        ' Both totals go to the first record's row, the same one that received the uni4 upval.
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_infoDataTable.Item(0).child_edu_no)
        '以下はDB更新後のグリッド反映
        Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' Uses the same mapping from edu_type 1 to 8 onto Form1's tables as the year-three
        ' handler.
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
        ' As above, the text box controls are handed to cals before the recalculation call.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub
End Class
