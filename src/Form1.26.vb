' Saves edits and keeps derived totals current for the leisure, second-life, durable-goods,
' reserve-fund and child-education inputs of the form's emergency-plan section, all scoped to the
' family and pattern numbers in plan_sel_family_no and sel_fami_pat_no. Each grid edit or control
' Leave commits through a BindingSource and then the shared
' TableAdapterManager.UpdateAll(MoneyDataSet), so the database holds the new value before any
' recalculation reads it back. The leisure and second-life CellEndEdit handlers then rebuild a
' growth-compounded total from the stored rows. They show the rounded total in a label and write
' it through Emergency_pat_tblTableAdapter. Buttons open a PDF or show Form8 modally with preset
' fields.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub maineme_leisure_datalist_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_leisure_datalist.CellEndEdit
        ' EndEdit has to come before UpdateAll so the value just typed reaches the DataRow;
        ' otherwise the save and the GetData reads below would see the old value.
        EmeleisuretblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim target As DataGridView = CType(sender, DataGridView)
        ' Only these four columns feed the leisure total; edits to any other column are just
        ' saved, then the grid is refilled at the end.
        If target.Columns(e.ColumnIndex).Name = "mainemeleisure_buyschetime_colum" Or target.Columns(e.ColumnIndex).Name = "mainemeleisure_consendage_colum" Or _
            target.Columns(e.ColumnIndex).Name = "mainemeleisure_constiming_colum" Or target.Columns(e.ColumnIndex).Name = "mainemeleisure_buybudget_colum" Then
            Dim bas_fam_row As moneyDataSet.fam_pat_tblDataTable
            Dim year_mon_kariage_row() As String
            ' Index 0 requires at least one matching fam_pat row; the first "/"-separated segment
            ' of base_date serves as the starting point of every exponent below, converted
            ' implicitly from String to Double.
            bas_fam_row = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            year_mon_kariage_row = Split(bas_fam_row(0).base_date, "/")

            Dim inc_bud_table As moneyDataSet.increase_budget_pay_tblDataTable
            inc_bud_table = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            Dim up_per As Decimal
            ' up_per is a yearly percentage, so 2 gives a growth factor of 1.02 per step away from
            ' the base value.
            up_per = inc_bud_table(0).leisure_up_per
            Dim kari_age As Double
            Dim all_total As Double
            Dim total As Double
            Dim pow_val As Double
            total = 0
            all_total = 0
            kari_age = 0
            Dim eme_leisure_row As moneyDataSet.eme_leisure_tblDataTable
            eme_leisure_row = Eme_leisure_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Rows are re-read from the database, not taken from the grid, which is why the save
            ' above has to happen first.
            If eme_leisure_row.Rows.Count > 0 Then
                For j = 0 To eme_leisure_row.Rows.Count - 1
                    ' Rows lacking a schedule time or a budget are skipped entirely, so they add
                    ' nothing to all_total and get no buy_val_up write.
                    If eme_leisure_row(j).Isbuy_sche_timeNull = False And eme_leisure_row(j).Isbuy_budgetNull = False Then
                        ' total is reset per row and holds that row's uninflated sum for
                        ' buy_val_up, while all_total keeps accumulating the inflated amounts
                        ' across all rows.
                        total = 0
                        Dim sta_age As Double
                        Dim end_age As Double
                        Dim timing As Integer
                        ' The start is offset from the base segment; with a base segment of 40 and
                        ' buy_sche_time 5, sta_age is 45 and its exponent later is 5.
                        sta_age = year_mon_kariage_row(0) + eme_leisure_row(j).buy_sche_time
                        If eme_leisure_row(j).Iscons_endageNull = False Then
                            ' A null end leaves start and end equal, so the loop below runs once.
                            end_age = family_age_status_r("本人", eme_leisure_row(j).cons_endage)
                        Else
                            end_age = sta_age
                        End If

                        If eme_leisure_row(j).Iscons_timingNull = False Then
                            ' A timing of 0 or null is treated as a one-time purchase: step 1 with
                            ' end equal to start; a zero Step would never advance the For loop.
                            If eme_leisure_row(j).cons_timing = 0 Then
                                timing = 1
                                end_age = sta_age
                            Else
                                timing = eme_leisure_row(j).cons_timing
                            End If
                        Else
                            timing = 1
                            end_age = sta_age
                        End If
                        ' With sta_age 45, end_age 50 and timing 2 the loop visits 45, 47 and 49,
                        ' three purchases; if end_age is below sta_age the loop body never runs
                        ' and the row contributes 0.
                        For l As Double = sta_age To end_age Step timing
                            pow_val = l - year_mon_kariage_row(0)
                            Dim pow_total As Double
                            ' Compounds the budget by the distance from the base; with up_per 2,
                            ' pow_val 5 and buy_budget 100000 this is 1.02^5 × 100000 ≈ 110408.08.
                            pow_total = ((1 + (up_per / 100)) ^ pow_val) * eme_leisure_row(j).buy_budget
                            total = total + eme_leisure_row(j).buy_budget
                            all_total = all_total + pow_total
                        Next

                        ' Stores the row's uninflated total (budget × number of purchases) against
                        ' its leisure_no.
                        Eme_leisure_tblTableAdapter.buy_val_up(total, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_leisure_row(j).leisure_no)
                    End If
                Next
            End If
            ' AwayFromZero rounds .5 upward for positive sums, so 1234.5 becomes 1235; the same
            ' rounded value is shown here and saved on the next line.
            maineme_leisure_all.Text = Math.Round(all_total, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tblTableAdapter.leisure_all_up(Math.Round(all_total, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If
        ' Runs after every edit, inside the If or not, so the grid picks up the totals just
        ' written by buy_val_up.
        Eme_leisure_tblTableAdapter.Fill(MoneyDataSet.eme_leisure_tbl, plan_sel_family_no.Text, sel_fami_pat_no.Text)
    End Sub

    Private Sub maineme_leisure_datalist_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maineme_leisure_datalist.DefaultValuesNeeded
        ' New rows inherit the current family and pattern keys; the emergency pattern number is
        ' fixed at 1.
        e.Row.Cells("mainemeleisure_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("mainemeleisure_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("mainemeleisure_emergency_pat_no_colum").Value = 1
        ' The leisure number comes from the new row's position, so a new row at index 3 gets 4.
        e.Row.Cells("LeisurenoDataGridViewTextBoxColumn1").Value = e.Row.Index + 1
    End Sub

    Private Sub maineme_leisure_datalist_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_leisure_datalist.CellEnter
        obj.RSet(maineme_leisure_datalist, {1, 2, 3, 4, 5})
        ' Column 0 takes free text and gets the Hiragana input mode; columns 1 to 5 disable the
        ' IME so numeric typing is entered directly.
        Select Case e.ColumnIndex
            Case 0
                Me.maineme_leisure_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 1
                Me.maineme_leisure_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 2
                Me.maineme_leisure_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 3
                Me.maineme_leisure_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 4
                Me.maineme_leisure_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 5
                Me.maineme_leisure_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
        End Select
    End Sub

    Private Sub maineme_leisure_datalist_datalist_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maineme_leisure_datalist.CellValidating
        Dim target As DataGridView = CType(sender, DataGridView)
        '列名を確認する
        If target.Columns(e.ColumnIndex).Name = "mainemeleisure_name_colum" Then
            'セルが編集できるComboBox列か調べる
            If TypeOf target.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                ' A DataGridViewComboBoxColumn rejects a cell value that is not among its Items,
                ' so typed text is added to the list first, once only thanks to Contains, and then
                ' assigned to the cell.
                Dim column As DataGridViewComboBoxColumn = CType(target.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
                If Not column.Items.Contains(e.FormattedValue) Then
                    column.Items.Add(e.FormattedValue)
                End If
                target(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
            End If
        End If
        Dim str As String
        str = e.FormattedValue.ToString()
        ' Empty text is accepted without checks, so numeric columns may be left blank.
        If str = "" Then
            Return
        End If

        ' Column 0 gets no numeric check; columns 1 to 5 pass the text and the event args to
        ' obj.NumCk, which receives e and so can act on the validation.
        Select Case e.ColumnIndex
            Case 0
            Case 1
                obj.NumCk(str, e)
            Case 2
                obj.NumCk(str, e)
            Case 3
                obj.NumCk(str, e)
            Case 4
                obj.NumCk(str, e)
            Case 5
                obj.NumCk(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' Unlike the leisure grid, this handler refills its grid right after saving and before any
    ''' recalculation.
    ''' </summary>
    Private Sub maineme_second_life_datalist_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_second_life_datalist.CellEndEdit
        EmesecondlifetblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        Eme_second_life_tblTableAdapter.Fill(MoneyDataSet.eme_second_life_tbl, plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim target As DataGridView = CType(sender, DataGridView)
        ' Only the start-age and added-cost columns change the second-life total.
        If target.Columns(e.ColumnIndex).Name = "mainemesecondlife_yutoristartage_colum" Or target.Columns(e.ColumnIndex).Name = "mainemesecondlife_addlivcost_colum" Then
            Dim bas_fam_row As moneyDataSet.fam_pat_tblDataTable
            Dim year_mon_kariage_row() As String
            bas_fam_row = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            year_mon_kariage_row = Split(bas_fam_row(0).base_date, "/")

            Dim inc_bud_table As moneyDataSet.increase_budget_pay_tblDataTable
            inc_bud_table = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            Dim up_per As Decimal
            ' Uses payment_up_per rather than the leisure rate.
            up_per = inc_bud_table(0).payment_up_per
            Dim kari_age As Double
            Dim all_total As Double
            Dim total As Double
            Dim pow_val As Double
            total = 0
            all_total = 0
            kari_age = 0
            Dim eme_second_life_row As moneyDataSet.eme_second_life_tblDataTable
            eme_second_life_row = Eme_second_life_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            If eme_second_life_row.Rows.Count > 0 Then
                For j = 0 To eme_second_life_row.Rows.Count - 1
                    ' Both the start age and the added cost are required; other rows add nothing.
                    If eme_second_life_row(j).Isyutori_start_ageNull = False And eme_second_life_row(j).Isadd_liv_costNull = False Then
                        Dim sta_age As Double
                        Dim end_age As Double
                        Dim pow_total As Double
                        ' Both ends come from family_age_status_r with the same person key, the
                        ' end using 100 as its input.
                        sta_age = family_age_status_r("配偶者", eme_second_life_row(j).yutori_start_age)
                        end_age = family_age_status_r("配偶者", 100)

                        ' Steps by 1, once per year from start to end inclusive.
                        For l As Double = sta_age To end_age
                            ' Years before the base segment are skipped so the exponent is never
                            ' negative; with a base of 40 and a start of 38, years 38 and 39 add
                            ' nothing and year 40 counts with factor 1.
                            If l >= year_mon_kariage_row(0) Then
                                pow_val = l - year_mon_kariage_row(0)
                                pow_total = ((1 + (up_per / 100)) ^ pow_val) * eme_second_life_row(j).add_liv_cost
                                all_total = all_total + pow_total
                            End If
                        Next
                    End If
                Next
            End If
            ' No per-row value is stored here; only the overall total goes to the label and to
            ' second_life_all_up.
            maineme_second_life_all.Text = Math.Round(all_total, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tblTableAdapter.second_life_all_up(Math.Round(all_total, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If
    End Sub

    Private Sub maineme_second_life_datalist_DefaultValuesNeeded(sender As Object, e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maineme_second_life_datalist.DefaultValuesNeeded
        ' Same key defaults as the leisure grid, without a row number column.
        e.Row.Cells("mainemesecondlife_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("mainemesecondlife_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("mainemesecondlife_emergency_pat_no_colum").Value = 1
    End Sub

    Private Sub maineme_second_life_datalist_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_second_life_datalist.CellEnter
        ' Both columns are numeric, so the IME is disabled for either.
        obj.RSet(maineme_second_life_datalist, {0, 1})
        Select Case e.ColumnIndex
            Case 0
                Me.maineme_second_life_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 1
                Me.maineme_second_life_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
        End Select
    End Sub

    Private Sub maineme_second_life_datalist_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maineme_second_life_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString()
        ' Blank cells skip the numeric check; both columns go through obj.NumCk otherwise.
        If str = "" Then
            Return
        End If
        Select Case e.ColumnIndex
            Case 0
                obj.NumCk(str, e)
            Case 1
                obj.NumCk(str, e)
        End Select
    End Sub

    Private Sub maineme_durable_goods_chg_combo_Leave(sender As Object, e As System.EventArgs) Handles maineme_durable_goods_chg_combo.Leave
        ' Validate pushes the control's bound value into the data source, EndEdit commits the
        ' current row, and UpdateAll writes every pending change in MoneyDataSet; skipping either
        ' of the first two would leave the typed value unsaved.
        Me.Validate()
        EmergencypattblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same save sequence as the combo Leave handler above, for the other durable-goods control.
    ''' </summary>
    Private Sub maineme_durable_goods_chg_Leave(sender As Object, e As System.EventArgs) Handles maineme_durable_goods_chg.Leave
        Me.Validate()
        EmergencypattblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Leisure controls are bound through the same emergency-pattern binding source.
    ''' </summary>
    Private Sub maineme_leisure_chg_combo_Leave(sender As Object, e As System.EventArgs) Handles maineme_leisure_chg_combo.Leave
        Me.Validate()
        EmergencypattblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    Private Sub maineme_leisure_chg_Leave(sender As Object, e As System.EventArgs) Handles maineme_leisure_chg.Leave
        Me.Validate()
        EmergencypattblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The second-life controls follow the same three-step save.
    ''' </summary>
    Private Sub maineme_second_life_chg_Leave(sender As Object, e As System.EventArgs) Handles maineme_second_life_chg.Leave
        Me.Validate()
        EmergencypattblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    Private Sub maineme_second_life_chg_combo_Leave(sender As Object, e As System.EventArgs) Handles maineme_second_life_chg_combo.Leave
        Me.Validate()
        EmergencypattblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Reserve-fund inputs commit through ArrdfoundtblBindingSource instead of the
    ''' emergency-pattern source.
    ''' </summary>
    Private Sub maineme_arrd_found_combo_Leave(sender As Object, e As System.EventArgs) Handles maineme_arrd_found_combo.Leave
        Me.Validate()
        ArrdfoundtblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Saves on Validated rather than Leave, after the control has passed validation.
    ''' </summary>
    Private Sub maineme_arrd_found_Validated(sender As Object, e As System.EventArgs) Handles maineme_arrd_found.Validated
        Me.Validate()
        ArrdfoundtblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    Private Sub maineme_chi_edu_school_test_val_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maineme_chi_edu_school_test_val_btn1.Click
        ' processList2 is not used by the steps below.
        Dim pi As New System.Diagnostics.ProcessStartInfo()
        Dim p As New System.Diagnostics.Process()
        Dim processList2 As New ArrayList()
        ' The PDF is looked up under the report folder of apPath.
        Dim FilePath As String = apPath & "\report\教育費参考資料.pdf"

        Try
            '起動する実行ファイルのパスを指定する
            With pi
                .FileName = FilePath
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            '起動アプリケーション設定
            p.StartInfo = pi
            '起動
            If p.Start() Then
                'プロセスが終了するまで待機
                Do Until p.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                ' Shown when Start reports that no process was started.
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            ' Exceptions from starting the process, such as a missing file, are shown as a message
            ' instead of propagating.
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub maineme_chi_edu_kind_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maineme_chi_edu_kind_val_det_btn1.Click

        ' All five detail buttons set the same keys and type values, edu_type 1 and status_type 1,
        ' before showing Form8.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 1
        ' ShowDialog blocks until Form8 closes.
        Form8.ShowDialog()
    End Sub

    Private Sub maineme_chi_edu_ele_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maineme_chi_edu_ele_val_det_btn1.Click
        ' Identical to the previous button's handler.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 1
        Form8.ShowDialog()
    End Sub

    Private Sub maineme_chi_edu_mid_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maineme_chi_edu_mid_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 1
        Form8.ShowDialog()
    End Sub

    Private Sub maineme_chi_edu_high_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maineme_chi_edu_high_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 1
        Form8.ShowDialog()
    End Sub

    Private Sub maineme_chi_edu_college_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maineme_chi_edu_college_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 1
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Child-education inputs save through Eme_chi_edu_tbl1_1BindingSource with the same validate,
    ''' commit and UpdateAll order.
    ''' </summary>
    Private Sub maineme_chi_edu_status_combo1_Leave(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_status_combo1.Leave
        Me.Validate()
        Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Each school-stage amount box saves on Leave in the same way.
    ''' </summary>
    Private Sub maineme_chi_edu_kind_school_mno1_Leave(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_kind_school_mno1.Leave
        Me.Validate()
        Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    Private Sub maineme_chi_edu_ele_school_mno1_Leave(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_ele_school_mno1.Leave
        Me.Validate()
        Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    Private Sub maineme_chi_edu_mid_school_mno1_Leave(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_mid_school_mno1.Leave
        Me.Validate()
        Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    Private Sub maineme_chi_edu_high_school_mno1_Leave(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_high_school_mno1.Leave
        Me.Validate()
        Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    Private Sub maineme_chi_edu_college_mno1_Leave(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_college_mno1.Leave
        Me.Validate()
        Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Same save sequence for the study amount box.
    ''' </summary>
    Private Sub maineme_chi_edu_study_mno1_Leave(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_study_mno1.Leave
        Me.Validate()
        Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
    End Sub
End Class
