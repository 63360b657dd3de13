' Handles the editing events of three grids (durable goods, leisure and second-life costs) and
' several plan fields, and keeps the grids, the MoneyDataSet and the database in step. Every
' handler is keyed by plan_sel_family_no.Text and sel_fami_pat_no.Text, which must already be set.
' On each edit the grid's binding source is closed and TableAdapterManager.UpdateAll is run before
' anything is recalculated, so later GetData calls read the value just typed. The leisure and
' second-life end-edit handlers then rebuild an escalated total from the stored rows, show it in a
' text box and write it back through table adapter queries.
Option Explicit On

Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports Microsoft.VisualBasic.PowerPacks.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Free text is allowed in the name combo column: an unknown entry is first added to the
    ''' column's Items, so the grid accepts it as a valid choice, and then stored in the cell. Blank
    ''' input returns before the per-column checks, so empty cells are never passed to NumCk. Column
    ''' 0 is left unchecked and columns 1 to 5 go through NumCk along with e.
    ''' </summary>
    Private Sub subeme_durable_goods_datalist_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles subeme_durable_goods_datalist.CellValidating

        Dim dgvObj As DataGridView = CType(sender, DataGridView)
        If dgvObj.Columns(e.ColumnIndex).Name = "subemedurablegoods_name_colum" Then
            If TypeOf dgvObj.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                Dim cbc As DataGridViewComboBoxColumn = _
                                     CType(dgvObj.Columns(e.ColumnIndex), _
                                           DataGridViewComboBoxColumn)
                If cbc.Items.Contains(e.FormattedValue) = False Then
                    cbc.Items.Add(e.FormattedValue)
                End If
                dgvObj(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
            End If
        End If
        Dim text As String = e.FormattedValue.ToString
        If text = "" Then
            Exit Sub
        End If
        With obj
            Select Case e.ColumnIndex
                Case 0

                Case 1
                    Call .NumCk(text, e)
                Case 2
                    Call .NumCk(text, e)
                Case 3
                    Call .NumCk(text, e)
                Case 4
                    Call .NumCk(text, e)
                Case 5
                    Call .NumCk(text, e)

            End Select
        End With

    End Sub
    Private Sub subeme_leisure_datalist_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles subeme_leisure_datalist.CellBeginEdit
        ' RowCount includes the new-row placeholder, so with eight saved rows the count is 9 and
        ' the placeholder at index 8 is refused. This caps the list at eight entries, rows 0 to 7.
        If subeme_leisure_datalist.RowCount >= 9 And e.RowIndex >= 8 Then
            MessageBox.Show("配偶者万が一の場合のレジャー資金情報は8件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub
    Private Sub subeme_leisure_datalist_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles subeme_leisure_datalist.CellEndEdit
        ' Commit the grid edit and save it first, so the GetData query below reads the row as it
        ' is now.
        Me.Emeleisuretbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim dgvObj As DataGridView = CType(sender, DataGridView)
        ' Only the year, end, frequency and budget columns affect the total, so other edits skip
        ' the recalculation and only reach the refill at the end.
        If dgvObj.Columns(e.ColumnIndex).Name = "subemeleisure_buyschetime_colum" Or dgvObj.Columns(e.ColumnIndex).Name = "subemeleisure_consendage_colum" Or dgvObj.Columns(e.ColumnIndex).Name = "subemeleisure_constiming_colum" Or dgvObj.Columns(e.ColumnIndex).Name = "subemeleisure_buybudget_colum" Then
            'イベントによる上昇テーブル
            Dim Fam_pat_tbl_data As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Only the leading component of base_date is used, as the base year from which the
            ' growth exponent is counted. It goes into Double arithmetic through implicit
            ' conversion.
            Dim base_data As String() = Split(Fam_pat_tbl_data.Item(0).base_date, "/")
            Dim up_budget_pay_data As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            Dim leisure_up_per As Decimal = up_budget_pay_data.Item(0).leisure_up_per
            Dim eme_leisure_tbl_data As MoneyDataSet.eme_leisure_tbl1DataTable = Eme_leisure_tbl1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            Dim all_val As Double
            If eme_leisure_tbl_data.Rows.Count > 0 Then
                For i As Integer = 0 To eme_leisure_tbl_data.Rows.Count - 1
                    ' Rows without a spending time or a budget are skipped completely: they add
                    ' nothing to all_val, and their stored buy_up_val is not updated.
                    If eme_leisure_tbl_data.Item(i).Isbuy_sche_timeNull = False And eme_leisure_tbl_data.Item(i).Isbuy_budgetNull = False Then
                        Dim buy_budget_val As Double = 0
                        ' buy_sche_time is an offset from the base year. With a base year of 2024
                        ' and an offset of 6, the first payment falls in 2030.
                        Dim provi_start_year As Double = base_data(0) + eme_leisure_tbl_data.Item(i).buy_sche_time
                        Dim provi_end_age As Double
                        ' The result of family_age_status_r is treated as a year on the same scale
                        ' as provi_start_year. When no end age is set, the start year doubles as
                        ' the end year, so the loop runs once.
                        If eme_leisure_tbl_data.Item(i).Iscons_endageNull = False Then
                            provi_end_age = family_age_status_r("本人", eme_leisure_tbl_data.Item(i).cons_endage)
                        Else
                            provi_end_age = provi_start_year
                        End If
                        Dim cons_timing As Integer
                        If eme_leisure_tbl_data.Item(i).Iscons_timingNull = False Then
                            ' A timing of zero, or no timing, means a single payment: the step is
                            ' forced to 1 and the end is pulled back to the start. This also keeps
                            ' the For loop away from a zero step.
                            If eme_leisure_tbl_data.Item(i).cons_timing = 0 Then
                                cons_timing = 1
                                provi_end_age = provi_start_year
                            Else
                                cons_timing = eme_leisure_tbl_data.Item(i).cons_timing
                            End If
                        Else
                            cons_timing = 1
                            provi_end_age = provi_start_year
                        End If
                        ' Pays every cons_timing years from the start year to the end year, both
                        ' included. Start 2030, end 2040 and step 5 give 2030, 2035 and 2040,
                        ' which is three payments. If the end falls before the start, the loop
                        ' does not run and buy_budget_val stays 0.
                        For j As Double = provi_start_year To provi_end_age Step cons_timing
                            Dim among_year As Double = j - base_data(0)
                            ' Compound growth from the base year. With leisure_up_per 2, a budget
                            ' of 100000 and j two years after the base, the amount is 1.02^2 ×
                            ' 100000 = 104040.
                            Dim ammount_val As Double = (1 + leisure_up_per / 100) ^ among_year * eme_leisure_tbl_data.Item(i).buy_budget
                            all_val += ammount_val
                            ' Unlike all_val, this adds the budget without growth, so it equals
                            ' the number of payments times buy_budget. For the three-payment
                            ' example it is 300000.
                            buy_budget_val += eme_leisure_tbl_data.Item(i).buy_budget
                        Next
                        ' The per-row sum is written back under that row's leisure_no.
                        Eme_leisure_tbl1TableAdapter.buy_up_val(buy_budget_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_leisure_tbl_data.Item(i).leisure_no)
                    End If
                Next
            End If
            ' Away-from-zero rounding turns 12344.5 into 12345, where the default banker's
            ' rounding would give 12344. The same rounded figure is shown and stored.
            subeme_leisure_all.Text = Math.Round(all_val, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tbl1TableAdapter.leisure_all_up(Math.Round(all_val, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If
        ' The refill runs for every edited column. It reloads the grid from the database so that
        ' values written by buy_up_val appear, and it discards the grid's local row state.
        Eme_leisure_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_leisure_tbl1, plan_sel_family_no.Text, sel_fami_pat_no.Text)
    End Sub

    Private Sub subeme_leisure_datalist_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles subeme_leisure_datalist.DefaultValuesNeeded
        ' A new row gets the current plan keys and emergency pattern number 2. Its leisure_no is
        ' its grid position plus one, so the fourth row gets 4.
        e.Row.Cells("subemeleisure_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("subemeleisure_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("subemeleisure_emergency_pat_no_colum").Value = 2
        e.Row.Cells("LeisurenoDataGridViewTextBoxColumn2").Value = e.Row.Index + 1
    End Sub


    Private Sub subeme_leisure_datalist_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles subeme_leisure_datalist.CellEnter

        ' Columns 1 to 5 of the leisure grid are passed to RSet each time a cell is entered.
        Dim columns As Integer() = {1, 2, 3, 4, 5}
        With obj
            .RSet(Me.subeme_leisure_datalist, columns)
        End With

        ' The IME is set to Hiragana only for the leisure name column and turned off for all the
        ' numeric columns.
        Select Case e.ColumnIndex
            Case 0 'レジャー
                subeme_leisure_datalist.ImeMode = ImeMode.Hiragana
            Case 1 '支出年
                subeme_leisure_datalist.ImeMode = ImeMode.Disable
            Case 2 '終了時期
                subeme_leisure_datalist.ImeMode = ImeMode.Disable
            Case 3 '頻度
                subeme_leisure_datalist.ImeMode = ImeMode.Disable
            Case 4 '支出額
                subeme_leisure_datalist.ImeMode = ImeMode.Disable
            Case 5 '上昇反映
                subeme_leisure_datalist.ImeMode = ImeMode.Disable

        End Select

    End Sub

    ''' <summary>
    ''' Same rules as the durable goods grid: unknown leisure names are added to the combo column,
    ''' blanks return early, and columns 1 to 5 go through NumCk.
    ''' </summary>
    Private Sub subeme_leisure_datalist_datalist_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles subeme_leisure_datalist.CellValidating
        Dim dgvObj As DataGridView = CType(sender, DataGridView)
        If dgvObj.Columns(e.ColumnIndex).Name = "subemeleisure_name_colum" Then
            If TypeOf dgvObj.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                Dim cbc As DataGridViewComboBoxColumn = _
                                     CType(dgvObj.Columns(e.ColumnIndex), _
                                           DataGridViewComboBoxColumn)
                If cbc.Items.Contains(e.FormattedValue) = False Then
                    cbc.Items.Add(e.FormattedValue)
                End If
                dgvObj(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
            End If
        End If
        Dim text As String = e.FormattedValue.ToString
        If text = "" Then
            Exit Sub
        End If
        With obj
            Select Case e.ColumnIndex
                Case 0

                Case 1
                    Call .NumCk(text, e)
                Case 2
                    Call .NumCk(text, e)
                Case 3
                    Call .NumCk(text, e)
                Case 4
                    Call .NumCk(text, e)
                Case 5
                    Call .NumCk(text, e)

            End Select
        End With

    End Sub

    Private Sub subeme_second_life_datalist_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles subeme_second_life_datalist.CellEndEdit
        ' Here the save and the refill both run before the recalculation, unlike the leisure grid,
        ' where the refill comes last.
        Me.Emesecondlifetbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Eme_second_life_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_second_life_tbl1, plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim dgvObj As DataGridView = CType(sender, DataGridView)
        ' Only edits to the start age or to the extra living cost trigger a new total.
        If dgvObj.Columns(e.ColumnIndex).Name = "subemesecondlife_yutoristartage_colum" Or dgvObj.Columns(e.ColumnIndex).Name = "subemesecondlife_addlivcost_colum" Then
            'イベントによる上昇テーブル
            Dim Fam_pat_tbl_data As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            Dim base_data As String() = Split(Fam_pat_tbl_data.Item(0).base_date, "/")
            Dim up_budget_pay_data As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Growth for this list uses payment_up_per, not the leisure rate.
            Dim income_up_per As Decimal = up_budget_pay_data.Item(0).payment_up_per
            Dim eme_second_life_tbl_data As MoneyDataSet.eme_second_life_tbl1DataTable = Eme_second_life_tbl1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            Dim all_val As Double
            If eme_second_life_tbl_data.Rows.Count > 0 Then
                For i As Integer = 0 To eme_second_life_tbl_data.Rows.Count - 1
                    If eme_second_life_tbl_data.Item(i).Isyutori_start_ageNull = False And eme_second_life_tbl_data.Item(i).Isadd_liv_costNull = False Then
                        ' The loop covers each year from the year matching the start age to the
                        ' year matching age 100, both included, as given by family_age_status_r.
                        ' The step is the default of 1.
                        Dim start_age_num As Double = family_age_status_r("本人", eme_second_life_tbl_data.Item(i).yutori_start_age)
                        Dim end_age_num As Double = family_age_status_r("本人", 100)
                        For j As Double = start_age_num To end_age_num
                            ' Years before the base year are skipped, so the exponent is never
                            ' negative. With a base of 2024 and a start of 2020, counting begins
                            ' at 2024 with factor 1.
                            If j >= base_data(0) Then
                                Dim among_year As Double = j - base_data(0)
                                Dim ammount_val As Double = (1 + income_up_per / 100) ^ among_year * eme_second_life_tbl_data.Item(i).add_liv_cost
                                all_val += ammount_val
                            End If
                        Next
                    End If
                Next
            End If
            subeme_second_life_all.Text = Math.Round(all_val, 0, MidpointRounding.AwayFromZero)
            ' The rounded total is shown in the text box and saved on the emergency pattern row by
            ' second_life_all_up.
            Emergency_pat_tbl1TableAdapter.second_life_all_up(Math.Round(all_val, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If
    End Sub

    Private Sub subeme_second_life_datalist_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles subeme_second_life_datalist.DefaultValuesNeeded
        e.Row.Cells("subemesecondlife_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("subemesecondlife_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        ' A new second-life row gets the plan keys and emergency pattern 2. No row number is
        ' assigned here, unlike the leisure grid.
        e.Row.Cells("subemesecondlife_emergency_pat_no_colum").Value = 2
    End Sub

    Private Sub subeme_second_life_datalist_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles subeme_second_life_datalist.CellEnter

        ' Both columns of this grid are passed to RSet, and the IME is disabled for both.
        Dim columns As Integer() = {0, 1}
        With obj
            .RSet(Me.subeme_second_life_datalist, columns)
        End With

        Select Case e.ColumnIndex
            Case 0 '支出額名称
                subeme_second_life_datalist.ImeMode = ImeMode.Disable
            Case 1 '支出額
                subeme_second_life_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    Private Sub subeme_second_life_datalist_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles subeme_second_life_datalist.CellValidating
        ' Blank input is accepted without checks. Any other value in column 0 or 1 goes to NumCk
        ' with e.
        Dim text As String = e.FormattedValue.ToString
        If text = "" Then
            Exit Sub
        End If
        With obj
            Select Case e.ColumnIndex
                Case 0
                    Call .NumCk(text, e)
                Case 1
                    Call .NumCk(text, e)
            End Select
        End With
    End Sub

    Private Sub subeme_durable_goods_chg_combo_Leave(sender As Object, e As EventArgs) Handles subeme_durable_goods_chg_combo.Leave
        ' Order matters: Validate pushes the control's pending value into its binding, EndEdit
        ' commits it to the current emergency pattern row, and UpdateAll saves it. Without the
        ' first two steps, the last value typed could be missing from the save.
        Me.Validate()
        Emergencypattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_durable_goods_chg_Leave(sender As Object, e As EventArgs) Handles subeme_durable_goods_chg.Leave
        Me.Validate()
        Emergencypattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_leisure_chg_combo_Leave(sender As Object, e As EventArgs) Handles subeme_leisure_chg_combo.Leave
        Me.Validate()
        Emergencypattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_leisure_chg_Leave(sender As Object, e As EventArgs) Handles subeme_leisure_chg.Leave
        Me.Validate()
        Emergencypattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_second_life_chg_combo_Leave(sender As Object, e As EventArgs) Handles subeme_second_life_chg_combo.Leave
        Me.Validate()
        Emergencypattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subeme_second_life_chg_Leave(sender As Object, e As EventArgs) Handles subeme_second_life_chg.Leave
        Me.Validate()
        Emergencypattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The found field commits through Arrdfoundtbl1BindingSource rather than the emergency pattern
    ''' binding, and uses the same validate, end-edit and save order.
    ''' </summary>
    Private Sub subeme_arrd_found_combo_Leave(sender As Object, e As EventArgs) Handles subeme_arrd_found_combo.Leave
        Me.Validate()
        Arrdfoundtbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one runs on Validated rather than Leave.
    ''' </summary>
    Private Sub subeme_arrd_found_Valideted(sender As Object, e As EventArgs) Handles subeme_arrd_found.Validated
        Me.Validate()
        Arrdfoundtbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
End Class
