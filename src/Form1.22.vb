' Handles cell events for the emergency loan, life insurance and damage insurance grids.
' CellValidating accepts typed values into a combo column and sends numeric columns to obj.NumCk
' or obj.NumCkn. CellBeginEdit refuses edits past the fifteenth data row. CellEndEdit saves the
' whole MoneyDataSet and reloads the grid for the family and pattern numbers held in
' plan_sel_family_no and sel_fami_pat_no, which must contain integer text. It then recalculates
' contract age and premium totals, stores the totals on the fam_pat row and hands the same
' selection to cals.eme_ins_cals.
Imports System.Data.SqlServerCe
Imports System
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub eme_loan_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles eme_loan_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)


        ' A DataGridViewComboBoxCell raises a DataError for a value missing from its Items, so any
        ' text typed into this combo column is added to the list before it is stored in the cell.
        If dgv.Columns(e.ColumnIndex).Name = "emeloan_mno_colum" AndAlso _
        TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim cb As DataGridViewComboBoxColumn = _
                DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' The Contains check keeps the item list free of duplicates when the same text is
            ' entered again.
            If Not cb.Items.Contains(e.FormattedValue) Then
                cb.Items.Add(e.FormattedValue)
            End If
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If

        Dim str As String
        str = e.FormattedValue.ToString


        ' Blank text skips every numeric check below, so an empty cell always passes validation.
        If str = "" Then
            Exit Sub
        End If
        ' Only columns 2, 6 and 7 go to NumCk and only columns 5 and 8 go to NumCkn; the event
        ' args are passed along with the text.
        Select Case e.ColumnIndex
            Case 0
            Case 1
            Case 2
                obj.NumCk(str, e)
            Case 3
            Case 4
            Case 5
                obj.NumCkn(str, e)
            Case 6
                obj.NumCk(str, e)


            Case 7
                obj.NumCk(str, e)
            Case 8
                obj.NumCkn(str, e)


            Case 9
            Case 10
            Case 11
            Case 12
        End Select
    End Sub

    Private Sub eme_life_ins_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles eme_life_ins_datalist.CellBeginEdit
        ' With RowCount at 16 or more, entering row index 15 or higher shows the message and
        ' cancels the edit. For example, row index 14 is still editable, but row index 15 is
        ' refused.
        If eme_life_ins_datalist.RowCount >= 16 And e.RowIndex >= 15 Then
            System.Windows.Forms.MessageBox.Show("もしもの時の生命保険情報は15件までしか登録できません。")
            e.Cancel = True
            Exit Sub
        End If
    End Sub
    Private Sub eme_life_ins_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_life_ins_datalist.CellEndEdit

        ' EndEdit pushes the pending cell value into the dataset so UpdateAll writes it. Fill then
        ' reloads only the rows for the current family and pattern numbers.
        Me.EmelifeinstblBindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Me.Eme_life_ins_tblTableAdapter.Fill(MoneyDataSet.eme_life_ins_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '-----契約年齢の自動計算
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim age As Integer

        ' Age is recomputed only when the contract year or insured-person column changes, and only
        ' if columns 3 and 6 both hold values. The result is written through life_age_up, keyed by
        ' the family, pattern and column 18 of the row, and the grid is refilled so it shows the
        ' new age.
        If dgv.Columns(e.ColumnIndex).Name = "emelifeins_contyear_colum" Or dgv.Columns(e.ColumnIndex).Name = "emelifeins_insurefsno_colum" Then
            If IsDBNull(dgv.Item(3, e.RowIndex).Value) = False And IsDBNull(dgv.Item(6, e.RowIndex).Value) = False Then
                age = family_year_status(dgv.Item(3, e.RowIndex).Value, 0, dgv.Item(6, e.RowIndex).Value)
                Me.Eme_life_ins_tblTableAdapter.life_age_up(age, dgv.Item(6, e.RowIndex).Value, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dgv.Item(18, e.RowIndex).Value)

                Me.Eme_life_ins_tblTableAdapter.Fill(MoneyDataSet.eme_life_ins_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            End If
        End If
        Dim dt As MoneyDataSet.fam_pat_tblDataTable
        Dim base_year() As String
        Dim year As Double   '基準年までの納付額
        Dim all_pat_m As Double 'もしもの時の納付額

        ' Premium totals are rebuilt from the database whenever a premium, period, contract year
        ' or any of the four listed selection columns changes.
        If dgv.Columns(e.ColumnIndex).Name = "emelifeins_annualpremium_colum" Or _
dgv.Columns(e.ColumnIndex).Name = "emelifeins_paymentperiod_colum" Or _
dgv.Columns(e.ColumnIndex).Name = "emelifeins_contyear_colum" Or _
dgv.Columns(e.ColumnIndex).Name = "emelifeins_selshouldselmno_colum" Or _
dgv.Columns(e.ColumnIndex).Name = "emelifeins_sposhouldselmno_colum" Or _
dgv.Columns(e.ColumnIndex).Name = "emelifeins_seleincapselmno_colum" Or _
dgv.Columns(e.ColumnIndex).Name = "emelifeins_spoincapselmno_colum" Then

            dt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            ' The base year is the text before the first "/" in base_date on the first fam_pat
            ' row, so that row must exist.
            base_year = (Split(dt(0).base_date, Delimiter:="/"))
            Dim lif_dt As MoneyDataSet.eme_life_ins_tblDataTable
            lif_dt = Me.Eme_life_ins_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            If lif_dt.Rows.Count > 0 Then

                'もしもの年の計算------------
                For i As Integer = 0 To lif_dt.Rows.Count - 1
                    ' Rows missing a contract year, payment period or annual premium add nothing
                    ' to either total.
                    If lif_dt(i).Iscont_yearNull = False And lif_dt(i).Ispayment_periodNull = False And lif_dt(i).Isannual_premiumNull = False Then

                        Dim cont_s As Double = lif_dt(i).cont_year
                        ' The payment span runs from cont_year for payment_period years. For
                        ' example, 2015 with a period of 10 gives 2015 to 2024. A period of 0
                        ' makes the end fall before the start, so the loop does not run.
                        Dim cont_e As Double = lif_dt(i).cont_year + lif_dt(i).payment_period - 1
                        For yy As Double = cont_s To cont_e
                            Dim babe = yy - cont_s
                            Dim pat As Decimal = lif_dt(i).annual_premium
                            ' year sums every premium from the base year to the end of payment,
                            ' while all_pat_m only takes the premium due in the base year itself.
                            ' For example, 2015 to 2024 at 120000 with base year 2020 adds 600000
                            ' to year and 120000 to all_pat_m.
                            If yy >= CDbl(base_year(0)) Then
                                year += Convert.ToDouble(pat)
                                If yy = CDbl(base_year(0)) Then
                                    all_pat_m += Convert.ToDouble(lif_dt(i).annual_premium)
                                End If
                            End If

                        Next
                    End If
                Next


            End If
            ' Only the multi-year total is rounded, half away from zero, so 600000.5 shows as
            ' 600001; the base-year figure is shown as summed.
            eme_life_ins_allyear.Text = Math.Round(year, 0, MidpointRounding.AwayFromZero)
            eme_life_ins_yearall.Text = all_pat_m

            ' The stored totals match the displayed ones. cals receives both selection text boxes
            ' before eme_ins_cals runs, so that calculation sees the same family and pattern.
            Me.Fam_pat_tbl_f1TableAdapter.eme_life_ins_all_up(Math.Round(year, 0, MidpointRounding.AwayFromZero), all_pat_m, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.eme_ins_cals(Me)

        End If
    End Sub

    Private Sub eme_life_ins_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles eme_life_ins_datalist.DefaultValuesNeeded
        ' New rows are keyed to the current family and pattern. Their sequence number is the row
        ' index plus one, so a row added at index 3 gets 4.
        e.Row.Cells("emelifeins_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("emelifeins_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("EmelifeinsnoDataGridViewTextBoxColumn").Value = e.Row.Index + 1
    End Sub

    Private Sub eme_life_ins_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_life_ins_datalist.CellEnter
        Dim iMode() As Integer = {7, 9, 10}

        ' obj.RSet receives columns 7, 9 and 10 before the IME mode is chosen for the entered
        ' column.
        obj.RSet(eme_life_ins_datalist, iMode)

        ' Hiragana input is enabled for columns 0, 2 to 5 and 11 to 14, and disabled for column 1
        ' and columns 6 to 10.
        Select Case e.ColumnIndex
            Case 0
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 1
                eme_life_ins_datalist.ImeMode = ImeMode.Disable
            Case 2
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 3
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 4
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 5
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 6
                eme_life_ins_datalist.ImeMode = ImeMode.Disable
            Case 7
                eme_life_ins_datalist.ImeMode = ImeMode.Disable
            Case 8
                eme_life_ins_datalist.ImeMode = ImeMode.Disable
            Case 9
                eme_life_ins_datalist.ImeMode = ImeMode.Disable
            Case 10
                eme_life_ins_datalist.ImeMode = ImeMode.Disable
            Case 11
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 12
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 13
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 14
                eme_life_ins_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    Private Sub eme_life_ins_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles eme_life_ins_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' The life insurance grid follows the same combo-list rule as the loan grid for its
        ' company column.
        If dgv.Columns(e.ColumnIndex).Name = "emelifeins_licompanymno_colum" AndAlso _
      TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim cb As DataGridViewComboBoxColumn = _
                DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            If Not cb.Items.Contains(e.FormattedValue) Then
                cb.Items.Add(e.FormattedValue)
            End If
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If


        Dim str As String
        str = e.FormattedValue.ToString


        If str = "" Then
            Exit Sub
        End If
        ' Only columns 6 to 8 go to NumCk and only columns 9 and 10 go to NumCkn; blank text was
        ' already let through above.
        Select Case e.ColumnIndex
            Case 0
            Case 1
            Case 2
            Case 3
            Case 4
            Case 5
            Case 6
                obj.NumCk(str, e)
            Case 7
                obj.NumCk(str, e)
            Case 8
                obj.NumCk(str, e)
            Case 9
                obj.NumCkn(str, e)
            Case 10
                obj.NumCkn(str, e)
            Case 11
            Case 12
            Case 13
            Case 14
        End Select
    End Sub
    Private Sub eme_damage_ins_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles eme_damage_ins_datalist.CellBeginEdit
        ' The damage insurance grid has the same fifteen-row limit: row index 15 or higher is
        ' refused once RowCount reaches 16.
        If eme_damage_ins_datalist.RowCount >= 16 And e.RowIndex >= 15 Then
            System.Windows.Forms.MessageBox.Show("もしもの時の損害保険情報は15件までしか登録できません。")
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub eme_damage_ins_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_damage_ins_datalist.CellEndEdit
        ' The edit is committed and saved, then only the damage rows for the current family and
        ' pattern are reloaded.
        Me.EmedamageinstblBindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Me.Eme_damage_ins_tblTableAdapter.Fill(MoneyDataSet.eme_damage_ins_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '-----契約年齢の自動計算
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim age As Integer

        ' The damage grid reads the insured-person value from column 5 rather than column 6, but
        ' still keys the damege_age_up write on column 18.
        If dgv.Columns(e.ColumnIndex).Name = "emedamageins_contyear_colum" Or dgv.Columns(e.ColumnIndex).Name = "emedamageins_insurefsno_colum" Then
            If IsDBNull(dgv.Item(3, e.RowIndex).Value) = False And IsDBNull(dgv.Item(5, e.RowIndex).Value) = False Then
                age = family_year_status(dgv.Item(3, e.RowIndex).Value, 0, dgv.Item(5, e.RowIndex).Value)
                Me.Eme_damage_ins_tblTableAdapter.damege_age_up(age, dgv.Item(5, e.RowIndex).Value, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), dgv.Item(18, e.RowIndex).Value)

                Me.Eme_damage_ins_tblTableAdapter.Fill(MoneyDataSet.eme_damage_ins_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            End If
        End If

        Dim dt As MoneyDataSet.fam_pat_tblDataTable
        Dim base_year() As String
        Dim year As Double   '基準年までの納付額
        Dim all_pat_m As Double 'もしもの時の納付額

        ' The damage grid rebuilds its totals for the same set of column kinds as the life grid.
        If dgv.Columns(e.ColumnIndex).Name = "emedamageins_annualpremium_colum" Or dgv.Columns(e.ColumnIndex).Name = "emedamageins_paymentperiod_colum" Or dgv.Columns(e.ColumnIndex).Name = "emedamageins_contyear_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "emedamageins_selshouldselmno_colum" Or _
        dgv.Columns(e.ColumnIndex).Name = "emedamageins_sposhouldselmno_colum" Or _
        dgv.Columns(e.ColumnIndex).Name = "emedamageins_selincapselmno_colum" Or _
        dgv.Columns(e.ColumnIndex).Name = "emedamageins_spoincapselmno_colum" Then

            dt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            base_year = (Split(dt(0).base_date, Delimiter:="/"))
            Dim dam_dt As MoneyDataSet.eme_damage_ins_tblDataTable
            dam_dt = Me.Eme_damage_ins_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            If dam_dt.Rows.Count > 0 Then

                'もしもの年の計算------------
                For i As Integer = 0 To dam_dt.Rows.Count - 1
                    If dam_dt(i).Iscont_yearNull = False And dam_dt(i).Ispayment_periodNull = False And dam_dt(i).Isannual_premiumNull = False Then

                        Dim cont_s As Double = dam_dt(i).cont_year
                        Dim cont_e As Double = dam_dt(i).cont_year + dam_dt(i).payment_period - 1
                        ' The same span rule applies here: the period counts the contract year
                        ' itself, and only years from the base year onward enter the totals.
                        For yy As Double = cont_s To cont_e
                            Dim babe = yy - cont_s
                            Dim pat As Decimal = dam_dt(i).annual_premium
                            If yy >= CDbl(base_year(0)) Then
                                year += Convert.ToDouble(pat)
                                If yy = CDbl(base_year(0)) Then
                                    all_pat_m += Convert.ToDouble(dam_dt(i).annual_premium)
                                End If
                            End If

                        Next
                    End If
                Next


            End If
            ' The damage totals are rounded and displayed the same way as the life insurance
            ' totals.
            eme_damage_ins_allyear.Text = Math.Round(year, 0, MidpointRounding.AwayFromZero)
            eme_damage_ins_yearall.Text = all_pat_m

            ' The totals are written through eme_damage_ins_up instead of eme_life_ins_all_up,
            ' then the shared eme_ins_cals recalculation runs with the current selection.
            Me.Fam_pat_tbl_f1TableAdapter.eme_damage_ins_up(Math.Round(year, 0, MidpointRounding.AwayFromZero), all_pat_m, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.eme_ins_cals(Me)

        End If
    End Sub

End Class
