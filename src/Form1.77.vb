' Event handlers for the durable-goods, leisure and second-life grids and their input controls,
' plus the incidental-reserve controls. Grid cells are checked per column on validation and get
' defaults for the selected family and pattern when a new row starts. Each edit is saved through
' TableAdapterManager.UpdateAll. Leisure and second-life edits then reload rows from the database,
' project each year's cost with a yearly growth rate from increase_budget_pay_tbl, and write the
' rounded total to a text box and to emergency_pat_tbl2. Every query is keyed by the texts of
' plan_sel_family_no and sel_fami_pat_no, so those must hold the current selection.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the name combo column accept free text: a DataGridViewComboBoxColumn rejects values
    ''' missing from its Items, so the typed text is added there first. Then non-empty text in
    ''' columns 1 to 5 is passed to obj.NumCk together with e.
    ''' </summary>
    Private Sub maininc_durable_goods_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maininc_durable_goods_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        If dgv.Columns(e.ColumnIndex).Name = "mainincdurablegoods_name_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim col As DataGridViewComboBoxColumn = _
                DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            If Not col.Items.Contains(e.FormattedValue) Then
                col.Items.Add(e.FormattedValue)
            End If
            ' Puts the typed text into the cell at once, so the value just added to Items is the
            ' one the cell holds.
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If
        Dim rtn As String
        rtn = e.FormattedValue.ToString()
        '空白なら戻る
        If rtn = "" Then
            Exit Sub
        End If

        ' Column 0 has an empty case, so whatever is typed there is never passed to obj.NumCk.
        Select Case e.ColumnIndex
            Case 0
            Case 1
                Call obj.NumCk(rtn, e)
            Case 2
                Call obj.NumCk(rtn, e)
            Case 3
                Call obj.NumCk(rtn, e)
            Case 4
                Call obj.NumCk(rtn, e)
            Case 5
                Call obj.NumCk(rtn, e)
        End Select

    End Sub

    ''' <summary>
    ''' Once the grid has nine or more rows, editing any row from index 8 (the ninth) onward is
    ''' cancelled, which keeps the list at the eight entries the message allows.
    ''' </summary>
    Private Sub maininc_leisure_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles maininc_leisure_datalist.CellBeginEdit
        If maininc_leisure_datalist.RowCount >= 9 And e.RowIndex >= 8 Then
            MessageBox.Show("本人就労不能の場合のレジャー資金情報は8件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the edit first. Only when a schedule, end-age, timing or budget column changed does it
    ''' rebuild the leisure totals, and it reads every row of the selected family and pattern from
    ''' the database rather than from the grid.
    ''' </summary>
    Private Sub maininc_leisure_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_leisure_datalist.CellEndEdit
        Me.Emeleisuretbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim buy_val_over_all As Double
        If dgv.Columns(e.ColumnIndex).Name = "mainincleisure_buyschetime_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "mainincleisure_consendage_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "mainincleisure_constiming_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "mainincleisure_buybudget_colum" Then

            Dim fam_pat_tabledatatable1 As MONEY_BALANCE_PLANNING.MoneyDataSet.fam_pat_tblDataTable
            fam_pat_tabledatatable1 = _
                Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Takes the first slash-separated part of base_date as the base year, e.g.
            ' "2020/04/01" gives "2020", which later sums use as a number; indexing (0) needs at
            ' least one fam_pat_tbl row.
            Dim sp_base_date() As String = Split(fam_pat_tabledatatable1(0).base_date, "/")

            Dim incbudgetpaytbl1 As MONEY_BALANCE_PLANNING.MoneyDataSet.increase_budget_pay_tblDataTable
            incbudgetpaytbl1 = _
                Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Yearly price growth in percent, applied per year elapsed since the base year.
            Dim leisure_up_per As Decimal = incbudgetpaytbl1(0).leisure_up_per

            Dim eme_leisuretbl1lke1 As MoneyDataSet.eme_leisure_tbl2DataTable
            eme_leisuretbl1lke1 = _
                Eme_leisure_tbl2TableAdapter.GetData(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)
            If eme_leisuretbl1lke1.Rows.Count > 0 Then
                For i As Integer = 0 To eme_leisuretbl1lke1.Rows.Count - 1
                    ' Rows without a scheduled time or a budget are skipped, so buy_val_up is not
                    ' called for them and their stored value stays as it was.
                    If eme_leisuretbl1lke1(i).Isbuy_sche_timeNull = False And eme_leisuretbl1lke1(i).Isbuy_budgetNull = False Then

                        Dim buy_val_of As Double = 0
                        ' buy_sche_time is a year offset from the base year: base 2020 plus 3
                        ' gives a first purchase in 2023.
                        Dim target_buy_start As Double = sp_base_date(0) + eme_leisuretbl1lke1(i).buy_sche_time
                        Dim target_buy_end As Double
                        Dim target_buy_intvals As Integer
                        If eme_leisuretbl1lke1(i).Iscons_endageNull = False Then
                            ' The last purchase year is whatever family_age_status_r returns for
                            ' the person at cons_endage; with no end age there is one purchase
                            ' only.
                            target_buy_end = family_age_status_r("本人", eme_leisuretbl1lke1(i).cons_endage)
                        Else
                            target_buy_end = target_buy_start
                        End If
                        ' A missing or zero timing means a single purchase, with an interval of 1
                        ' and the end set equal to the start. Any other value is the number of
                        ' years between purchases.
                        If eme_leisuretbl1lke1(i).Iscons_timingNull = False Then
                            If eme_leisuretbl1lke1(i).cons_timing = 0 Then
                                target_buy_intvals = 1
                                target_buy_end = target_buy_start
                            Else
                                target_buy_intvals = eme_leisuretbl1lke1(i).cons_timing
                            End If
                        Else
                            target_buy_intvals = 1
                            target_buy_end = target_buy_start
                        End If
                        ' Example: start 2023, end 2027, step 2 gives 2023, 2025 and 2027. If the
                        ' end is before the start, the loop does not run and the row adds nothing.
                        For v1_2 = target_buy_start To target_buy_end Step target_buy_intvals
                            '購入時の価格
                            Dim buy_val_of_k As Double = _
                                (1 + leisure_up_per / 100) ^ (v1_2 - sp_base_date(0)) * _
                                eme_leisuretbl1lke1(i).buy_budget
                            ' Grand total across all rows and purchase years, with growth applied;
                            ' for the example above it reaches 331397.45.
                            buy_val_over_all = buy_val_over_all + buy_val_of_k
                            ' Per-row sum without growth, 300000 in the example. CInt rounds each
                            ' budget to a whole number, with halves going to the even number.
                            buy_val_of = buy_val_of + CInt(eme_leisuretbl1lke1(i).buy_budget)

                        Next
                        ' Stores the row's total without growth, matched on leisure_no, so
                        ' leisure_no must be unique within the family and pattern.
                        Eme_leisure_tbl2TableAdapter.buy_val_up(buy_val_of, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_leisuretbl1lke1(i).leisure_no)
                    End If
                Next
            End If
            ' Rounds halves away from zero, so 331397.45 becomes 331397 and 2.5 becomes 3. The
            ' same rounded value goes to the text box and to emergency_pat_tbl2.
            Me.maininc_leisure_all.Text = Math.Round(buy_val_over_all, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tbl2TableAdapter.leisure_all_up(Math.Round(buy_val_over_all, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If
        ' Reloads the grid after every edit, including edits that skip the recalculation, so
        ' values written by buy_val_up show up in the grid.
        Me.Eme_leisure_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_leisure_tbl2, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)


    End Sub

    ''' <summary>
    ''' Links each new leisure row to the selected family and pattern and fixes its emergency
    ''' pattern number at 3.
    ''' </summary>
    Private Sub maininc_leisure_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maininc_leisure_datalist.DefaultValuesNeeded
        e.Row.Cells("mainincleisure_family_no_colum").Value = Me.plan_sel_family_no.Text
        e.Row.Cells("mainincleisure_fami_pat_no_colum").Value = Me.sel_fami_pat_no.Text
        e.Row.Cells("mainincleisure_emergency_pat_no_colum").Value = 3
        ' Numbers the row by its position, so index 4 gets leisure number 5.
        e.Row.Cells("LeisurenoDataGridViewTextBoxColumn3").Value = e.Row.Index + 1

    End Sub

    ''' <summary>
    ''' Switches the IME for each column: Hiragana for the name column (0), and disabled for the
    ''' numeric columns 1 to 5.
    ''' </summary>
    Private Sub maininc_leisure_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_leisure_datalist.CellEnter
        Dim integers() As Integer = {1, 2, 3, 4, 5}
        Call obj.RSet(maininc_leisure_datalist, integers)
        Select Case e.ColumnIndex
            Case 0      'レジャー資金
                Me.maininc_leisure_datalist.ImeMode = ImeMode.Hiragana
            Case 1      '購入予定年次 
                Me.maininc_leisure_datalist.ImeMode = ImeMode.Disable
            Case 2      '継続終了年度
                Me.maininc_leisure_datalist.ImeMode = ImeMode.Disable
            Case 3      '購入時期
                Me.maininc_leisure_datalist.ImeMode = ImeMode.Disable
            Case 4      '1単位又は1回あたりの予算額
                Me.maininc_leisure_datalist.ImeMode = ImeMode.Disable
            Case 5      '購入予算計
                Me.maininc_leisure_datalist.ImeMode = ImeMode.Disable
        End Select

    End Sub

    ''' <summary>
    ''' Same flow as the durable-goods validator, applied to the leisure name column and the numeric
    ''' columns 1 to 5.
    ''' </summary>
    Private Sub maininc_leisure_datalist_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maininc_leisure_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        If dgv.Columns(e.ColumnIndex).Name = "mainincleisure_name_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim col As DataGridViewComboBoxColumn = _
                DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            If Not col.Items.Contains(e.FormattedValue) Then
                col.Items.Add(e.FormattedValue)
            End If
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If

        Dim rtn As String
        rtn = e.FormattedValue.ToString()
        '空白なら戻る
        If rtn = "" Then
            Exit Sub
        End If
        Select Case e.ColumnIndex
            Case 0      'レジャー資金
            Case 1      '購入予定年次 
                Call obj.NumCk(rtn, e)
            Case 2      '継続終了年度
                Call obj.NumCk(rtn, e)
            Case 3      '購入時期
                Call obj.NumCk(rtn, e)
            Case 4      '1単位又は1回あたりの予算額
                Call obj.NumCk(rtn, e)
            Case 5      '購入予算計
                Call obj.NumCk(rtn, e)
        End Select
    End Sub

    ''' <summary>
    ''' Saves the edit and reloads the grid first. Only a change to the start age or the added
    ''' living cost triggers recalculation of the second-life total.
    ''' </summary>
    Private Sub maininc_second_life_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_second_life_datalist.CellEndEdit
        Me.Emesecondlifetbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Me.Eme_second_life_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_second_life_tbl2, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim buy_val_of As Double
        If dgv.Columns(e.ColumnIndex).Name = "mainincsecondlife_yutoristartage_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "mainincsecondlife_addlivcost_colum" Then

            Dim fam_pat_tabledatatable1 As MONEY_BALANCE_PLANNING.MoneyDataSet.fam_pat_tblDataTable
            fam_pat_tabledatatable1 = _
                Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            Dim sp_base_date() As String = Split(fam_pat_tabledatatable1(0).base_date, "/")
            Dim incbudgetpaytbl1 As MONEY_BALANCE_PLANNING.MoneyDataSet.increase_budget_pay_tblDataTable
            incbudgetpaytbl1 = _
                Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' The payment growth rate is used here instead of the leisure rate.
            Dim payment_up_per As Decimal = incbudgetpaytbl1(0).payment_up_per

            Dim eme_secondtbl2CP As MoneyDataSet.eme_second_life_tbl2DataTable
            eme_secondtbl2CP = _
                Eme_second_life_tbl2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            If eme_secondtbl2CP.Rows.Count > 0 Then
                For i As Integer = 0 To eme_secondtbl2CP.Rows.Count - 1
                    If eme_secondtbl2CP(i).Isyutori_start_ageNull = False And eme_secondtbl2CP(i).Isadd_liv_costNull = False Then

                        ' Years run from the one family_age_status_r gives for the person at
                        ' yutori_start_age to the one it gives at age 100, one year at a time.
                        Dim yt_age_start As Double = family_age_status_r("本人", eme_secondtbl2CP(i).yutori_start_age)
                        Dim age_end As Double = family_age_status_r("本人", 100)
                        For v1_2 = yt_age_start To age_end Step 1
                            ' Years since the base year. This is negative for years before the
                            ' base, so those terms are discounted rather than grown.
                            Dim k1 As Double = v1_2 - sp_base_date(0)
                            Dim buy_val_of_k As Double = _
                                (1 + payment_up_per / 100) ^ k1 * _
                                eme_secondtbl2CP(i).add_liv_cost
                            ' Only years from the base year on are added. Example: base 2020,
                            ' start 2030, a 1 percent rate and a 1000000 cost give 1.01^10 ×
                            ' 1000000 ≈ 1104622 for 2030.
                            If v1_2 >= sp_base_date(0) Then
                                buy_val_of = buy_val_of + buy_val_of_k
                            End If
                        Next
                    End If
                Next
            End If
            ' Total across all rows, rounded halves away from zero and written both to the text
            ' box and to emergency_pat_tbl2 through second_life_all_up.
            Me.maininc_second_life_all.Text = Math.Round(buy_val_of, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tbl2TableAdapter.second_life_all_up(Math.Round(buy_val_of, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If

    End Sub

    ''' <summary>
    ''' Gives new second-life rows the selected family and pattern and emergency pattern 3; unlike
    ''' leisure rows, no row number is set.
    ''' </summary>
    Private Sub maininc_second_life_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maininc_second_life_datalist.DefaultValuesNeeded
        e.Row.Cells("mainincsecondlife_family_no_colum").Value = Me.plan_sel_family_no.Text
        e.Row.Cells("mainincsecondlife_fami_pat_no_colum").Value = Me.sel_fami_pat_no.Text
        e.Row.Cells("mainincsecondlife_emergency_pat_no_colum").Value = 3

    End Sub

    Private Sub maininc_second_life_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_second_life_datalist.CellEnter
        Dim integers() As Integer = {0, 1}
        Call obj.RSet(maininc_second_life_datalist, integers)
        Select Case e.ColumnIndex
            Case 0
                Me.maininc_second_life_datalist.ImeMode = ImeMode.Disable
            Case 1
                Me.maininc_second_life_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Both columns are numeric, so any non-empty text in column 0 or 1 goes to obj.NumCk.
    ''' </summary>
    Private Sub maininc_second_life_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maininc_second_life_datalist.CellValidating
        Dim rtn As String
        rtn = e.FormattedValue.ToString()
        '空白なら戻る
        If rtn = "" Then
            Exit Sub
        End If
        Select Case e.ColumnIndex
            Case 0
                Call obj.NumCk(rtn, e)
            Case 1
                Call obj.NumCk(rtn, e)
        End Select
    End Sub


    ''' <summary>
    ''' Leaving the control commits its value in a fixed order. Validate pushes the focused
    ''' control's value into its binding, EndEdit commits the pending row, and UpdateAll writes the
    ''' dataset changes to the database. If a step is skipped, the pending value may not be saved.
    ''' The five handlers that follow use the same sequence.
    ''' </summary>
    Private Sub maininc_durable_goods_chg_combo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_durable_goods_chg_combo.Leave
        Me.Validate()
        Me.Emergencypattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_durable_goods_chg_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_durable_goods_chg.Leave
        Me.Validate()
        Me.Emergencypattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_leisure_chg_combo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_leisure_chg_combo.Leave
        Me.Validate()
        Me.Emergencypattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_leisure_chg_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_leisure_chg.Leave
        Me.Validate()
        Me.Emergencypattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_second_life_chg_combo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_second_life_chg_combo.Leave
        Me.Validate()
        Me.Emergencypattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maininc_second_life_chg_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_second_life_chg.Leave
        Me.Validate()
        Me.Emergencypattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' Same commit sequence as above, but through the incidental-reserve binding source.
    ''' </summary>
    Private Sub maininc_arrd_found_combo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_arrd_found_combo.Leave
        Me.Validate()
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
    Private Sub maininc_arrd_found_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_arrd_found.Validated
        Me.Validate()
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Saves first and only then calls arrd_list_calcs, so the recount runs after the new value is
    ''' stored.
    ''' </summary>
    Private Sub maininc_arrd_found_c1_combo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_arrd_found_c1_combo.Leave
        Me.Validate()
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' 偶発備蓄のデータ再集計
        Call arrd_list_calcs()
    End Sub

    ''' <summary>
    ''' Runs on Validated, so the commit happens only after the control's own validation has passed;
    ''' the recount follows the save as above.
    ''' </summary>
    Private Sub maininc_arrd_found_c1_bef_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_arrd_found_c1_bef.Validated
        Me.Validate()
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' 偶発備蓄のデータ再集計
        Call arrd_list_calcs()
    End Sub

End Class
