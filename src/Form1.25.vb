' Handles cell events for the emergency-scenario grids on the form. The house and durable-goods
' grids check typed cell values through the helper `obj`. The durable-goods grid also limits which
' rows can be edited, fills key columns for new rows and switches the IME per column. After each
' durable-goods edit it saves the data and recomputes inflated purchase totals, which it writes
' back through the table adapters. Every query is keyed on the family number in
' `plan_sel_family_no` and the pattern number in `sel_fami_pat_no`, so both must hold integers.
' The leisure grid only limits which rows can be edited.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A cell value in the house grid is checked only when it is not blank, and only by its column
    ''' index.
    ''' </summary>
    Private Sub maineme_house_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maineme_house_datalist.CellValidating
        '保有不動産情報入力のセル値入力確認
        Dim dgv As DataGridView = CType(sender, DataGridView)

        ''列がコンボボックスであれば、アイテムに追加する
        'ここで「検証しようとしているセルがコンボボックスならコンボボックスにも追加する」という処理を行っている。
        '上書き登録私してもコンボボックスに追加してくれている
        If dgv.Columns(e.ColumnIndex).Name = "mainemehouse_realestateno_colum" AndAlso _
            TypeOf dgv.Columns(e.ColumnIndex) _
            Is DataGridViewComboBoxColumn Then
            Dim combo As DataGridViewComboBoxColumn = _
                CType(dgv.Columns(e.ColumnIndex), _
                      DataGridViewComboBoxColumn)
            ' A combo box cell whose value is not in its item list fails to display, so the typed
            ' value is added to the list before it is stored.
            If Not (combo.Items.Contains(e.FormattedValue)) Then
                combo.Items.Add(e.FormattedValue)
            End If
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If
        Dim nu_str As String
        nu_str = e.FormattedValue.ToString
        ' Blank input skips every check, so a cell can always be cleared.
        If nu_str <> "" Then
            Select Case (e.ColumnIndex)
                ' These columns take free text and get no check.
                Case 0, 4, 5, 7, 8, 9, 12, 15
                    Exit Sub
                Case 18   '参入時期
                    '入力確認処理を実行
                    obj.NumCk(nu_str, e)
                Case 14 '値上がり率の確認
                    ' Only this column is checked with `NumCkn`. The other numeric columns use
                    ' `NumCk`.
                    obj.NumCkn(nu_str, e)
                Case 1, 2, 3, 10, 11, 13, 16, 17, 19, 20, 21 '数値の確認
                    '確認処理を行う
                    obj.NumCk(nu_str, e)
                ' Column 6 must be numeric and no greater than 100. For example, 100.5 cancels the
                ' edit and 100 is accepted.
                Case 6
                    '入力確認処理を実行
                    obj.NumCk(nu_str, e) 'まず数値か確認する。
                    '入力確認処理を実行
                    If IsNumeric(nu_str) Then
                        ' `IsNumeric` guards `CDbl`, because the edit has not been stopped after
                        ' `NumCk` returns.
                        If CDbl(nu_str) > 100 Then
                            MsgBox("100以上の数値は入力できません")
                            e.Cancel = True
                        End If
                    End If
            End Select
        End If
    End Sub

    Private Sub maineme_durable_goods_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles maineme_durable_goods_datalist.CellBeginEdit
        ' Once the grid holds 11 or more rows, rows at index 10 and beyond cannot be edited, so
        ' only indexes 0 to 9 take input.
        If maineme_durable_goods_datalist.RowCount >= 11 And e.RowIndex >= 10 Then
            MessageBox.Show("本人万が一の場合の耐久消費財情報は10件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub



    Private Sub maineme_durable_goods_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_durable_goods_datalist.CellEndEdit

        ' The edit is committed and saved before the recompute, so the queries below read the
        ' value just entered.
        Me.EmeduragoodstblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim dgv As DataGridView = CType(sender, DataGridView)
        '耐久消費財情報の購入予定時期・消費終了年齢・消費間隔・購入予算の列を編集した場合、値上がり後の金額を再計算する
        If dgv.Columns(e.ColumnIndex).Name = "mainemedurablegoods_buyschetime_colum" _
            Or dgv.Columns(e.ColumnIndex).Name = "mainemedurablegoods_consendage_colum" _
            Or dgv.Columns(e.ColumnIndex).Name = "mainemedurablegoods_constiming_colum" _
            Or dgv.Columns(e.ColumnIndex).Name = "mainemedurablegoods_buybudget_colum" Then


            Dim doller_table As MoneyDataSet.fam_pat_tblDataTable
            Dim doller_row As MoneyDataSet.fam_pat_tblRow
            ' The first family-pattern row supplies the base date. Its year part, `sCk(0)`, is the
            ' starting year for all growth.
            doller_table = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            doller_row = doller_table(0)

            Dim sCk() As String
            sCk = Split(doller_row.base_date, "/")
            '値上がり率をincrease_budget_pay_tblから収得
            '-----------------------------------------------------------
            Dim inc_sp_table As MoneyDataSet.increase_budget_pay_tblDataTable
            inc_sp_table = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            Dim inc_sp_row As MoneyDataSet.increase_budget_pay_tblRow
            inc_sp_row = inc_sp_table(0)

            Dim durable_goods_in As Decimal
            ' The yearly price rise for durable goods, as a percent, such as 2 for 2%.
            durable_goods_in = inc_sp_row.durable_goods_ip_per


            Dim goods_sum As Double
            Dim mp_d_table As MoneyDataSet.eme_dura_goods_tblDataTable
            Dim mp_d_row As MoneyDataSet.eme_dura_goods_tblRow

            '-----------------------------------------------------------

            mp_d_table = Eme_dura_goods_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            Dim cnt As Integer
            If mp_d_table.Rows.Count > 0 Then
                For cnt = 0 To mp_d_table.Rows.Count - 1
                    mp_d_row = mp_d_table(cnt)

                    ' Rows with no purchase time or no budget add nothing to either total.
                    If Not mp_d_row.Isbuy_sche_timeNull And Not mp_d_row.Isbuy_budgetNull Then
                        Dim buy_budget_up As Integer
                        Dim val_up As Double
                        val_up = 0

                        'buy_dateを取得します
                        Dim buy_date As Double
                        ' The first purchase year is the base year plus the scheduled offset in
                        ' years.
                        buy_date = CDbl(sCk(0)) + mp_d_row.buy_sche_time
                        '最大値を取得します
                        Dim max_dol As Double
                        If Not mp_d_row.Iscons_endageNull Then
                            ' The last purchase year comes from `family_age_status_r` for 本人 at
                            ' the end age. With no end age, only one purchase is made.
                            max_dol = CDbl(family_age_status_r("本人", mp_d_row.cons_endage))
                        Else
                            max_dol = buy_date
                        End If
                        '間隔を取得します
                        Dim tim As Integer
                        ' A timing of 0 or no timing means a single purchase in the first year,
                        ' whatever the end year is.
                        If Not mp_d_row.Iscons_timingNull Then
                            If mp_d_row.cons_timing = 0 Then
                                tim = 1
                                max_dol = buy_date
                            Else
                                tim = mp_d_row.cons_timing
                            End If
                        Else
                            tim = 1
                            max_dol = buy_date
                        End If
                        Dim dol As Double
                        ' One purchase is made every `tim` years from the first year up to the
                        ' last. For example, offsets +2 to +8 with a timing of 3 give purchases at
                        ' +2, +5 and +8.
                        For dol = buy_date To max_dol Step tim
                            Dim s As Double
                            Dim goods_val As Double
                            s = dol - CDbl(sCk(0))
                            ' The price grows yearly by compound interest from the base year. With
                            ' a budget of 100000 at 2%, a purchase at +2 costs 100000 × 1.02² =
                            ' 104040.
                            goods_val = (1 + durable_goods_in / 100) ^ s * mp_d_row.buy_budget
                            buy_budget_up = mp_d_row.buy_budget
                            goods_sum = goods_sum + goods_val
                            ' `val_up` adds the unadjusted budget once per purchase, so three
                            ' purchases store 300000. `goods_sum` collects the inflated amounts
                            ' across all rows.
                            val_up += buy_budget_up
                        Next dol
                        Eme_dura_goods_tblTableAdapter.buy_val_up(CInt(val_up), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), mp_d_row.durable_goods_no)
                    End If
                Next
            End If
            ' The total is rounded half away from zero, so 1234.5 becomes 1235. The same value is
            ' shown on screen and saved to the emergency pattern.
            maineme_durable_goods_all.Text = Math.Round(goods_sum, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tblTableAdapter.durable_goods_all_up(Math.Round(goods_sum, 0, MidpointRounding.AwayFromZero), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))


        End If
        ' The grid is refilled after every edit, not only after edits to the four columns above,
        ' so it shows the `buy_val_up` values saved by this handler.
        Eme_dura_goods_tblTableAdapter.Fill(Me.MoneyDataSet.eme_dura_goods_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

    End Sub

    ''' <summary>
    ''' A new row takes the current family and pattern numbers as keys and emergency pattern 1. Its
    ''' goods number is its row index plus one, so the fifth row gets 5.
    ''' </summary>
    Private Sub maineme_durable_goods_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maineme_durable_goods_datalist.DefaultValuesNeeded
        With e.Row
            .Cells("mainemedurablegoods_family_no_colum").Value = plan_sel_family_no.Text
            .Cells("mainemedurablegoods_fami_pat_no_colum").Value = sel_fami_pat_no.Text
            .Cells("mainemedurablegoods_emergency_pat_no_colum").Value = 1
            .Cells("DurablegoodsnoDataGridViewTextBoxColumn1").Value = .Index + 1

        End With
    End Sub

    Private Sub maineme_durable_goods_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_durable_goods_datalist.CellEnter
        ' `RSet` runs on columns 1 to 5 each time a cell is entered, before the IME mode is
        ' switched.
        Call obj.RSet(maineme_durable_goods_datalist, {1, 2, 3, 4, 5})
        ' Column 0 takes Japanese input in hiragana. Columns 1 to 5 turn the IME off for numeric
        ' entry. Any other column keeps the mode left by the previous cell.
        Select Case e.ColumnIndex
            Case 0
                maineme_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 1
                maineme_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 2
                maineme_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 3
                maineme_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 4
                maineme_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 5
                maineme_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
        End Select
    End Sub


    ''' <summary>
    ''' Uses the same combo box handling and blank-skip rule as the house grid, with column 0 as
    ''' free text.
    ''' </summary>
    Private Sub maineme_durable_goods_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maineme_durable_goods_datalist.CellValidating
        '耐久消費財情報入力のセル値入力確認
        Dim dgv As DataGridView = CType(sender, DataGridView)

        ''列がコンボボックスであれば、アイテムに追加する
        'ここで「検証しようとしているセルがコンボボックスならコンボボックスにも追加する」という処理を行っている。
        '上書き登録私してもコンボボックスに追加してくれている
        If dgv.Columns(e.ColumnIndex).Name = "mainemedurablegoods_name_colum" AndAlso _
            TypeOf dgv.Columns(e.ColumnIndex) _
            Is DataGridViewComboBoxColumn Then
            Dim combo As DataGridViewComboBoxColumn = _
                CType(dgv.Columns(e.ColumnIndex), _
                      DataGridViewComboBoxColumn)
            If Not (combo.Items.Contains(e.FormattedValue)) Then
                combo.Items.Add(e.FormattedValue)
            End If
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If
        Dim nu_str As String
        nu_str = e.FormattedValue.ToString
        If nu_str <> "" Then
            Select Case (e.ColumnIndex)
                Case 0
                    Exit Sub
                ' Columns 1 to 5 are all checked as numbers through `NumCk`.
                Case 1, 2, 3, 4, 5 '数値の確認
                    '確認処理を行う
                    obj.NumCk(nu_str, e)
            End Select
        End If

    End Sub 'CellValidating

    Private Sub maineme_leisure_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles maineme_leisure_datalist.CellBeginEdit
        ' Once the grid holds 9 or more rows, rows at index 8 and beyond cannot be edited, so only
        ' indexes 0 to 7 take input.
        If maineme_leisure_datalist.RowCount >= 9 And e.RowIndex >= 8 Then
            MessageBox.Show("本人万が一の場合のレジャー資金情報は8件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

End Class
