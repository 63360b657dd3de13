' Handles the editing grids of one partial piece of the main form: a house grid and a
' durable-goods grid. Each CellEnter handler sets the IME for the column and passes a fixed list
' of column indexes to obj.RSet. The house grid's CellValidating handler checks typed values by
' column. The durable-goods handlers limit editing to the first ten rows and fill defaults for new
' rows. After an edit to a cost-related column, the handler saves the grid, recomputes each item's
' repeated purchase costs with a yearly price increase, writes per-item and overall totals back
' through the table adapters, and refills the grid.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents maininc_durable_goods_datalist As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shows the rounded overall durable-goods total that CellEndEdit computes; the same figure is
    ''' stored through durable_goods_all_up.
    ''' </summary>
    Friend WithEvents maininc_durable_goods_all As System.Windows.Forms.TextBox
    Friend WithEvents Emeduragoodstbl2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_dura_goods_tbl2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_dura_goods_tbl2TableAdapter
    Friend WithEvents mainincdurablegoods_buyschetime_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincdurablegoods_buybudget_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincdurablegoods_constiming_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincdurablegoods_consendage_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincdurablegoods_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincdurablegoods_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincdurablegoods_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This combo column's Items list is extended at validation time with whatever the user typed,
    ''' so free text is accepted as well as listed entries.
    ''' </summary>
    Friend WithEvents maininchouse_realestateno_colum As System.Windows.Forms.DataGridViewComboBoxColumn

    'マイ収入 副セル処理
    Private Sub maininc_house_datalist_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_house_datalist.CellEnter
        ' Indexes of the house-grid columns handed to obj.RSet each time any cell is entered,
        ' before the IME mode is chosen.
        Dim rset_cells() As Integer = {1, 2, 3, 6, 10, 11, 13, 14, 16, 17, 18, 19, 20, 21}
        obj.RSet(maininc_house_datalist, rset_cells)

        ' Columns 0, 4, 5, 7, 8, 9, 12 and 15 get Hiragana input; the other columns from 0 to 21
        ' have the IME turned off. Any higher column index keeps whatever mode was last set.
        Select Case e.ColumnIndex
            Case 0 '　　　　　　　　アドレス
                'かな漢字
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 1 '　　　　　　　　無し
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 2 '　　　　　　　　無し
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 3 '　　　　　　　　無し
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 4 '　　　　　　　　ひょうじじかん
                'かな漢字
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 5 '　　　　　　　　役割
                'かな漢字
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 6
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 7
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 8
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 9
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 10
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 11
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 12
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 13
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 14
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 15
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 16
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 17
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 18
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 19
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 20 '　　　　　　　　無し
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 21 '　　　　　　　　無し
                maininc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
        End Select
    End Sub

    Private Sub maininc_house_datalist_CellValidating(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maininc_house_datalist.CellValidating

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim x_str As String

        'コンボボックスの選択用
        If dgv.Columns(e.ColumnIndex).Name = "maininchouse_realestateno_colum" AndAlso _
            TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim combo_col As DataGridViewComboBoxColumn = CType(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' The typed value is added to the column's Items before the grid checks it against the
            ' list, so a value not yet listed does not cause a data error; it is then written into
            ' the cell directly.
            If Not combo_col.Items.Contains(e.FormattedValue) Then
                combo_col.Items.Add(e.FormattedValue)
            End If
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If
        x_str = e.FormattedValue.ToString()

        ' An empty entry skips every per-column check, so blank cells always pass validation here.
        If Not (x_str = "") Then
            Select Case e.ColumnIndex
                Case 0
                    '必須 0
                Case 1
                    '数値 
                    obj.NumCk(x_str, e)
                Case 2
                    '　数値
                    obj.NumCk(x_str, e)
                Case 3
                    obj.NumCk(x_str, e)
                Case 4
                    '必須 テキストのみ
                Case 5
                    '必須 テキストのみ
                Case 6
                    obj.NumCk(x_str, e)
                    If IsNumeric(x_str) Then
                        ' Only values strictly above 100 are rejected, so 100 itself passes;
                        ' setting e.Cancel keeps the user in the cell until the value is changed.
                        If CDbl(x_str) > 100 Then
                            MsgBox("100以上の数値は入力できません")
                            e.Cancel = True
                        End If
                    End If
                Case 7
                    '必須 テキストのみ
                Case 8
                    '必須 予定名
                Case 9
                    '必須 テキストのみ
                Case 10
                    '必須 数値（800000000～800000000,0） 
                    obj.NumCk(x_str, e)
                Case 11
                    '必須 数値（－800000000～800000000,0）
                    obj.NumCk(x_str, e)
                Case 12
                    '必須 ラジオボタン ※既定にチェック
                Case 13
                    obj.NumCk(x_str, e)
                    '必須 数値（0～9999） すでに選択している場合（必須）それ以外は（空値でも可）
                Case 14
                    ' This column alone is checked with obj.NumCkn instead of obj.NumCk.
                    obj.NumCkn(x_str, e)
                Case 15
                    '必須 ラジオボタン ※既定にチェック
                Case 16
                    obj.NumCk(x_str, e)
                Case 17
                    obj.NumCk(x_str, e)
                Case 18
                    obj.NumCk(x_str, e)
                Case 19
                    obj.NumCk(x_str, e)
                Case 20
                    obj.NumCk(x_str, e)
                Case 21
                    obj.NumCk(x_str, e)
            End Select
        End If
    End Sub

    '耐久消費財CellBeginEdit
    Private Sub maininc_durable_goods_datalist_CellBeginEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles maininc_durable_goods_datalist.CellBeginEdit
        ' Once the grid holds 11 or more rows, any cell at row index 10 or above cannot be edited,
        ' which keeps editable entries to the first ten rows (indexes 0–9).
        If maininc_durable_goods_datalist.RowCount >= 11 And e.RowIndex >= 10 Then
            MessageBox.Show("本人就労不能の場合の耐久消費財情報は10件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    '耐久消費財CellEndEdit
    Private Sub maininc_durable_goods_datalist_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_durable_goods_datalist.CellEndEdit

        ' Commits the pending grid edit and saves the whole dataset first, because the
        ' recalculation below reads rows back through GetData rather than from the in-memory
        ' table.
        Me.Emeduragoodstbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        'オブジェクトdgvにsenderを格納
        Dim dgv As DataGridView = CType(sender, DataGridView)

        '耐久消費財【購入見込月】,【耐久度消失年齢】,【消失タイミング】【購入予算（税込）】ですか？
        If dgv.Columns(e.ColumnIndex).Name = "mainincdurablegoods_buyschetime_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "mainincdurablegoods_consendage_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "mainincdurablegoods_constiming_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "mainincdurablegoods_buybudget_colum" Then

            'yyyy/MM形式の基準日取得
            'テーブル名.GetDataBy(WHERE文の引数：DB用(Nullable(Of Integer))家族No、WHERE文の引数(Nullable(Of Integer)） 患者No))
            Dim fam_pat_tbltable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            ' Element 0 of the base date split on "/" is the year part, which the loop uses as the
            ' start year. This needs at least one fam_pat row for the selected family and person,
            ' and both text boxes must hold integers for CInt.
            Dim base_date_array As String() = Split(fam_pat_tbltable(0).base_date, "/")

            'テーブル名.GetData(WHERE文の引数：DB用(Nullable(Of Integer))家族No、WHERE文の引数(Nullable(Of Integer)） 患者No))
            Dim increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            Dim durable_goods_ip_per As Decimal = increase_budget_pay_tbl(0).durable_goods_ip_per

            Dim eme_dura_goods_tbl_by2 = Eme_dura_goods_tbl2TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            Dim out_come As Double
            Dim tot_ech_yy_row As Double

            ' out_come accumulates the price-adjusted cost across all items, while tot_ech_yy_row
            ' is reset for each item and sums that item's unadjusted budget once per purchase.
            If eme_dura_goods_tbl_by2.Rows.Count > 0 Then
                For i = 0 To eme_dura_goods_tbl_by2.Rows.Count - 1
                    ' Items lacking a purchase time or a budget are skipped entirely, so their
                    ' stored buy value is not updated.
                    If Not eme_dura_goods_tbl_by2.Item(i).Isbuy_sche_timeNull And Not eme_dura_goods_tbl_by2.Item(i).Isbuy_budgetNull Then
                        tot_ech_yy_row = 0
                        '購入見込の年齢の取得  基準日の年＋購入見込月）
                        Dim buy_sche_val = CDbl(base_date_array(0)) + eme_dura_goods_tbl_by2.Item(i).buy_sche_time

                        '消失年齢取得() 無い場合は（購入見込年齢の取得)）
                        Dim cons_end_val As Double
                        If Not eme_dura_goods_tbl_by2.Item(i).Iscons_endageNull Then
                            cons_end_val = CDbl(family_age_status_r("本人", eme_dura_goods_tbl_by2.Item(i).cons_endage))
                        Else
                            cons_end_val = buy_sche_val
                        End If

                        '消失タイミング  無い場合、１
                        Dim cons_timing_val As Integer
                        ' A missing or zero cons_timing becomes a step of 1, and the end is pulled
                        ' back to the start, so the item is bought once; a step of 0 would never
                        ' advance the For loop.
                        If Not eme_dura_goods_tbl_by2.Item(i).Iscons_timingNull Then
                            If eme_dura_goods_tbl_by2.Item(i).cons_timing = 0 Then
                                cons_timing_val = 1
                                cons_end_val = buy_sche_val
                            Else
                                cons_timing_val = eme_dura_goods_tbl_by2.Item(i).cons_timing
                            End If
                        Else
                            cons_timing_val = 1
                            cons_end_val = buy_sche_val
                        End If

                        ' Example: base year 2020, buy_sche_time 5, cons_end_val 2035 and step 5
                        ' give purchases in 2025, 2030 and 2035. If cons_end_val is below
                        ' buy_sche_val, the loop runs zero times and the item's row total stays 0.
                        For j = buy_sche_val To cons_end_val Step cons_timing_val
                            'Math.Pow(1 + 上昇率 / 100, 経過年）＊ 購入予算（税込）
                            Dim tot_ech_yy As Double
                            Dim dura_goods_val As Integer
                            ' Each purchase is inflated by the yearly rate for the years since the
                            ' base year. With a budget of 100000 and a rate of 2 in 2025, that is
                            ' 1.02^5 × 100000 ≈ 110408.
                            tot_ech_yy = Math.Pow((1 + (CDec(durable_goods_ip_per) / 100)), j - CDbl(base_date_array(0))) * eme_dura_goods_tbl_by2.Item(i).buy_budget
                            dura_goods_val = eme_dura_goods_tbl_by2.Item(i).buy_budget

                            '耐久消費財項目ごとに計算した合計価格
                            out_come += tot_ech_yy
                            tot_ech_yy_row += dura_goods_val
                        Next

                        ' Stores the item's unadjusted total, which is the budget times the number
                        ' of purchases (3 × 100000 = 300000 in the example), keyed by family,
                        ' person and durable_goods_no.
                        Eme_dura_goods_tbl2TableAdapter.buy_val_up(CInt(tot_ech_yy_row), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_dura_goods_tbl_by2.Item(i).durable_goods_no)
                    End If
                Next
            End If

            ' Rounds half away from zero, so 1234.5 shows as 1235; the text box and the stored
            ' total use the same rounded value.
            maininc_durable_goods_all.Text = Math.Round(out_come, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tbl2TableAdapter.durable_goods_all_up(Math.Round(out_come, 0, MidpointRounding.AwayFromZero), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        End If

        '耐久消費財データセット【eme_dura_goods_tbl2】再抽出
        '******************************************************************************************************************
        Eme_dura_goods_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_dura_goods_tbl2, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '******************************************************************************************************************

    End Sub

    '耐久消費財行追加前に初期値を埋め込み
    Private Sub maininc_durable_goods_datalist_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles maininc_durable_goods_datalist.DefaultValuesNeeded

        ' Each new row is tied to the currently selected family and person from the two text
        ' boxes, and its emergency_pat_no is fixed at 3.
        e.Row.Cells("mainincdurablegoods_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("mainincdurablegoods_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("mainincdurablegoods_emergency_pat_no_colum").Value = 3
        ' The durable goods number is the row's position plus one, so a new row at index 3 gets
        ' number 4.
        e.Row.Cells("DurablegoodsnoDataGridViewTextBoxColumn3").Value = e.Row.Index + 1

    End Sub

    '耐久消費財副にセル処理
    Private Sub maininc_durable_goods_datalist_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_durable_goods_datalist.CellEnter

        ' Indexes of the durable-goods columns handed to obj.RSet on every cell entry.
        Dim rset_cells() As Integer = {1, 2, 3, 4, 5}
        obj.RSet(maininc_durable_goods_datalist, rset_cells)

        ' Only column 0 takes Hiragana input; columns 1 to 5 have the IME disabled.
        Select Case e.ColumnIndex
            Case 0 '　　　　　　　　項目
                'かな漢字
                maininc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 1 '　　　　　　　　無し
                maininc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 2 '　　　　　　　　無し
                maininc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 3 '　　　　　　　　無し
                maininc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 4 '　　　　　　　　ひょうじじかん
                maininc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 5 '　　　　　　　　役割
                maininc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
        End Select

    End Sub

End Class
