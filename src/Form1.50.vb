' Handles editing for two grids on the form: one for house records and one for durable goods
' bought after an emergency. The house grid sets the input mode for each column as a cell is
' entered, and checks typed values as a cell is validated. The durable goods grid allows at most
' ten rows and fills default keys into new rows. After each edit it saves the dataset, and if a
' purchase column changed, it recomputes the growth-adjusted total of all planned purchases. That
' total is written to a text box and to the emergency pattern table, and the grid is then
' reloaded.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_durable_goods_datalist As System.Windows.Forms.DataGridView
    Friend WithEvents subeme_durable_goods_all As System.Windows.Forms.TextBox
    Friend WithEvents Emeduragoodstbl1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The edit handler uses this adapter to read rows, to write each row's unadjusted purchase
    ''' sum, and to refill the grid.
    ''' </summary>
    Friend WithEvents Eme_dura_goods_tbl1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_dura_goods_tbl1TableAdapter
    Friend WithEvents subemedurablegoods_buyschetime_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemedurablegoods_buybudget_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemedurablegoods_constiming_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemedurablegoods_consendage_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemedurablegoods_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemedurablegoods_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemedurablegoods_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The house grid's validation finds this column by the name text
    ''' "subemehouse_realestateno_colum" and also requires it to be a combo box column, so the
    ''' column's Name must match that text.
    ''' </summary>
    Friend WithEvents subemehouse_realestateno_colum As System.Windows.Forms.DataGridViewComboBoxColumn

    Private Sub subeme_house_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subeme_house_datalist.CellEnter
        ' These column indexes go to obj.RSet on every cell entry, whichever column was entered.
        Dim CellSet() As Integer = {1, 2, 3, 6, 10, 11, 13, 14, 16, 17, 18, 19, 20, 21}
        obj.RSet(subeme_house_datalist, CellSet)

        ' Columns 0, 4, 5, 7, 8, 9, 12 and 15 get Hiragana input; every other listed column has
        ' the IME disabled. A column index above 21 leaves the mode as it was.
        Select Case e.ColumnIndex
            Case 0
                subeme_house_datalist.ImeMode = ImeMode.Hiragana
            Case 1
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 2
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 3
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 4
                subeme_house_datalist.ImeMode = ImeMode.Hiragana
            Case 5
                subeme_house_datalist.ImeMode = ImeMode.Hiragana
            Case 6
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 7
                subeme_house_datalist.ImeMode = ImeMode.Hiragana
            Case 8
                subeme_house_datalist.ImeMode = ImeMode.Hiragana
            Case 9
                subeme_house_datalist.ImeMode = ImeMode.Hiragana
            Case 10
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 11
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 12
                subeme_house_datalist.ImeMode = ImeMode.Hiragana
            Case 13
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 14
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 15
                subeme_house_datalist.ImeMode = ImeMode.Hiragana
            Case 16
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 17
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 18
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 19
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 20
                subeme_house_datalist.ImeMode = ImeMode.Disable
            Case 21
                subeme_house_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    Private Sub subeme_house_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles subeme_house_datalist.CellValidating
        Dim dg As DataGridView = DirectCast(sender, DataGridView)
        '新しい値がコンボボックスのリストにない時、新しい項目を追加する
        '「空白」と「新しい値」が現在のリストになくてもコンボボックスに追加される
        If dg.Columns(e.ColumnIndex).Name = "subemehouse_realestateno_colum" AndAlso
            TypeOf dg.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            'DataGridViewComboBoxColumnにキャストする
            Dim cb As DataGridViewComboBoxColumn =
                DirectCast(dg.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            '値がリストに存在しない時
            If Not cb.Items.Contains(e.FormattedValue) Then
                'Itemsに追加する
                cb.Items.Add(e.FormattedValue)
            End If
            '必要なら現在のセルに入力されている値を変更する
            dg(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If

        ' A blank value exits here before any check runs, so empty cells are always accepted.
        Dim str As String = e.FormattedValue.ToString()
        If str = "" Then Exit Sub
        ' Columns 1-3, 6, 10, 11, 13 and 16-21 go through NumCk, and column 14 goes through
        ' NumCkn. Columns 0, 4, 5, 7, 8, 9, 12 and 15 take any text.
        Select Case e.ColumnIndex
            Case 0
            Case 1
                obj.NumCk(str, e)
            Case 2
                obj.NumCk(str, e)
            Case 3
                obj.NumCk(str, e)
            Case 4
                '「土地の広さ」「土地の単位」は数値であれば何でもよい
            Case 5
            Case 6
                obj.NumCk(str, e)
                ' This limit runs even if NumCk has already cancelled. "100" passes, while "100.5"
                ' shows the message and keeps the cell in edit.
                If IsNumeric(str) Then
                    If CDbl(str) > 100 Then
                        MsgBox("100以上の数値は入力できません", MsgBoxStyle.OkOnly)
                        e.Cancel = True
                    End If
                End If
            Case 7
                '「前期比増減率」は数値なら何でよい
            Case 8
                '「前期比増減率」は数値なら何でよい
            Case 9
            Case 10
                obj.NumCk(str, e)
            Case 11
                obj.NumCk(str, e)
            Case 12
            Case 13
                obj.NumCk(str, e)
            Case 14
                obj.NumCkn(str, e)
            Case 15
            Case 16
                obj.NumCk(str, e)
            Case 17
                obj.NumCk(str, e)
            Case 18
                obj.NumCk(str, e)
            Case 19
                obj.NumCk(str, e)
            Case 20
                obj.NumCk(str, e)
            Case 21
                obj.NumCk(str, e)
        End Select

    End Sub

    Private Sub subeme_durable_goods_datalist_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles subeme_durable_goods_datalist.CellBeginEdit
        ' The grid's new-row line counts toward RowCount, so ten saved rows give eleven. Any edit
        ' that starts at row index 10 or beyond is then cancelled.
        If subeme_durable_goods_datalist.RowCount >= 11 And e.RowIndex >= 10 Then
            System.Windows.Forms.MessageBox.Show("配偶者万が一の場合の耐久消費財情報は10件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    Private Sub subeme_durable_goods_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subeme_durable_goods_datalist.CellEndEdit
        ' Commits the pending row and saves the whole dataset first, so the GetData call below
        ' reads the value just typed.
        Me.Emeduragoodstbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim dg As DataGridView = DirectCast(sender, DataGridView)
        ' Only changes to purchase time, end age, interval or budget trigger the total
        ' recalculation; other edits just save and reload.
        If dg.Columns(e.ColumnIndex).Name = "subemedurablegoods_buyschetime_colum" Or
            dg.Columns(e.ColumnIndex).Name = "subemedurablegoods_consendage_colum" Or
            dg.Columns(e.ColumnIndex).Name = "subemedurablegoods_constiming_colum" Or
        dg.Columns(e.ColumnIndex).Name = "subemedurablegoods_buybudget_colum" Then
            Dim Fam_pat_tbl1 As moneyDataSet.fam_pat_tblDataTable
            Fam_pat_tbl1 = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text,
                                                                   sel_fami_pat_no.Text)
            ' The pattern lookup must return at least one row. The first "/"-separated field of
            ' its base date is the base year that purchase times are offset from.
            Dim base_date() As String = Split(Fam_pat_tbl1(0).base_date, "/")
            Dim Increase_budget_pay_rate1 As moneyDataSet.increase_budget_pay_tblDataTable
            Increase_budget_pay_rate1 = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text,
                                                                                        sel_fami_pat_no.Text)
            Dim duan_ip_pa As Decimal
            ' This is a yearly growth rate in percent, applied by compounding over the years since
            ' the base year.
            duan_ip_pa = Increase_budget_pay_rate1(0).durable_goods_ip_per
            Dim duadtblin As moneyDataSet.eme_dura_goods_tbl1DataTable
            duadtblin = Me.Eme_dura_goods_tbl1TableAdapter.GetData(plan_sel_family_no.Text,
                                                                                  sel_fami_pat_no.Text)
            ' Starts at zero and gathers over every row, so it holds the grand total for all rows,
            ' not one row's total.
            Dim create_tim As Double
            If duadtblin.Rows.Count > 0 Then
                Dim buy_val_unit As Double
                For i As Integer = 0 To duadtblin.Rows.Count - 1


                    ' A row without a purchase time or a budget is skipped, and its stored
                    ' purchase value is not updated.
                    If Not duadtblin(i).Isbuy_sche_timeNull And Not duadtblin(i).Isbuy_budgetNull Then

                        buy_val_unit = 0
                        Dim pur_tim As Double = CDbl(base_date(0)) + duadtblin(i).buy_sche_time
                        Dim cons_end_val As Double
                        If Not duadtblin(i).Iscons_endageNull Then
                            ' With an end age, the last purchase point comes from
                            ' family_age_status_r. Without one, the loop below runs only once, at
                            ' the first purchase.
                            cons_end_val = family_age_status_r("本人", duadtblin(i).cons_endage)
                        Else
                            cons_end_val = pur_tim
                        End If
                        Dim cons_end_tim As Integer
                        If Not duadtblin(i).Iscons_timingNull Then
                            ' An interval of zero or null means a single purchase. The step
                            ' becomes 1 and the end is reset to the first purchase, so the loop
                            ' runs once.
                            If duadtblin(i).cons_timing() = 0 Then
                                cons_end_tim = 1
                                cons_end_val = pur_tim
                            Else
                                cons_end_tim = duadtblin(i).cons_timing()
                            End If
                        Else
                            cons_end_tim = 1
                            cons_end_val = pur_tim
                        End If
                        ' Example: purchase time 5, interval 10, end at base+25, budget 100, rate
                        ' 2. Purchases fall at base+5, +15 and +25, which adds 100*1.02^5 +
                        ' 100*1.02^15 + 100*1.02^25 to the total and 300 to buy_val_unit. If the
                        ' end comes before the first purchase, the loop never runs.
                        For j As Double = pur_tim To cons_end_val Step cons_end_tim
                            Dim odd As Double
                            odd = j - CDbl(base_date(0))
                            create_tim += ((1 + duan_ip_pa / 100) ^ odd) * duadtblin(i).buy_budget
                            buy_val_unit += duadtblin(i).buy_budget
                        Next

                        ' Stores the row's unadjusted sum (budget times purchase count). It is 0
                        ' when the loop did not run.
                        Me.Eme_dura_goods_tbl1TableAdapter.buy_val_up(buy_val_unit,
                                                                      plan_sel_family_no.Text,
                                                                      sel_fami_pat_no.Text,
                                                                      duadtblin(i).durable_goods_no)

                    End If
                Next
            End If

            ' The total is rounded to whole units with halves away from zero, and the same rounded
            ' value is shown and saved.
            subeme_durable_goods_all.Text = System.Math.Round(create_tim, 0, MidpointRounding.AwayFromZero)
            Me.Emergency_pat_tbl1TableAdapter.durable_goods_all_up(System.Math.Round(create_tim, 0, MidpointRounding.AwayFromZero),
                                               plan_sel_family_no.Text,
                                                 sel_fami_pat_no.Text)
        End If
        ' Runs after every edit, so the grid shows the purchase values written by buy_val_up. The
        ' key text boxes must hold integers for CInt.
        Me.Eme_dura_goods_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_dura_goods_tbl1,
                                                  CInt(Me.plan_sel_family_no.Text),
                                                      CInt(Me.sel_fami_pat_no.Text))
    End Sub

    Private Sub subeme_durable_goods_datalist_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles subeme_durable_goods_datalist.DefaultValuesNeeded
        ' New rows take the currently selected family and pattern numbers as keys, and a fixed
        ' emergency pattern number of 2.
        e.Row.Cells("subemedurablegoods_family_no_colum").Value() = plan_sel_family_no.Text
        e.Row.Cells("subemedurablegoods_fami_pat_no_colum").Value() = sel_fami_pat_no.Text
        e.Row.Cells("subemedurablegoods_emergency_pat_no_colum").Value() = 2
        ' The goods number is the row position plus one, so the row at index 3 gets number 4.
        e.Row.Cells("DurablegoodsnoDataGridViewTextBoxColumn2").Value() = e.Row.Index + 1
    End Sub

    Private Sub subeme_durable_goods_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subeme_durable_goods_datalist.CellEnter
        ' Columns 1-5 are passed to obj.RSet. Column 0 alone takes Hiragana input, and columns 1-5
        ' have the IME disabled.
        Dim CellSet() As Integer = {1, 2, 3, 4, 5}
        obj.RSet(subeme_durable_goods_datalist, CellSet)
        Select Case e.ColumnIndex
            Case 0
                subeme_durable_goods_datalist.ImeMode = ImeMode.Hiragana
            Case 1
                subeme_durable_goods_datalist.ImeMode = ImeMode.Disable
            Case 2
                subeme_durable_goods_datalist.ImeMode = ImeMode.Disable
            Case 3
                subeme_durable_goods_datalist.ImeMode = ImeMode.Disable
            Case 4
                subeme_durable_goods_datalist.ImeMode = ImeMode.Disable
            Case 5
                subeme_durable_goods_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub
End Class
