Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "financal_asset_datalist"
    ''' <summary>
    ''' Nothing is checked when an edit starts, so this list has no row limit, unlike the insurance,
    ''' house, durable goods, leisure and child aid lists further down.
    ''' </summary>
    Private Sub financal_asset_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles financal_asset_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Runs whenever focus lands on a cell. The IME mode belongs to the whole grid, not to one
    ''' column, so it is reset on every cell entry to follow the current column: Hiragana for text
    ''' columns, IME turned off for the numeric ones.
    ''' </summary>
    Private Sub financal_asset_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles financal_asset_datalist.CellEnter
        ' The indices handed to obj.RSet are exactly the columns that get ImeMode.Disable below
        ' (purchase year through balance). A numeric column added to this grid has to appear in
        ' both places to be handled alike.
        Dim cols() As Integer = {3, 4, 5, 6, 7}
        obj.RSet(financal_asset_datalist, cols)
        ' Case numbers are positions in the grid's Columns collection. Moving a column in the
        ' designer changes which mode it receives, even though the Japanese labels stay put.
        Select Case e.ColumnIndex
            Case 0  '種類
                financal_asset_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '商品名
                financal_asset_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '名義人
                financal_asset_datalist.ImeMode = ImeMode.Hiragana
            Case 3  '購入年
                financal_asset_datalist.ImeMode = ImeMode.Disable
            Case 4  '利率
                financal_asset_datalist.ImeMode = ImeMode.Disable
            Case 5  '満期
                financal_asset_datalist.ImeMode = ImeMode.Disable
            Case 6  '積立額
                financal_asset_datalist.ImeMode = ImeMode.Disable
            Case 7  '残高
                financal_asset_datalist.ImeMode = ImeMode.Disable
            Case 8  '資金移動
                financal_asset_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' FormattedValue is the text the user is trying to leave in the cell, checked before it
    ''' reaches the bound row. Each check gets both that text and the event args. If e.Cancel ends
    ''' up set, the grid keeps the cell in edit mode and CellEndEdit does not fire, so nothing is
    ''' saved.
    ''' </summary>
    Private Sub financal_asset_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles financal_asset_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        ' An empty cell skips every check, so any column here may be left blank. Only non-empty
        ' text is tested.
        If str = "" Then
            Exit Sub
        End If
        ' Text columns 0–2 and 8 take anything. Purchase year, maturity, deposit and balance go
        ' through NumCk. The rate column alone uses NumCkn.
        Select Case e.ColumnIndex
            Case 0  '種類
            Case 1  '商品名
            Case 2  '名義人
            Case 3  '購入年
                obj.NumCk(str, e)
            Case 4  '利率
                obj.NumCkn(str, e)
            Case 5  '満期
                obj.NumCk(str, e)
            Case 6  '積立額
                obj.NumCk(str, e)
            Case 7  '残高
                obj.NumCk(str, e)
            Case 8  '資金移動
        End Select
    End Sub

    ''' <summary>
    ''' Fires when the user starts typing in the blank entry row. The family number and pattern
    ''' number come from the two selector controls, so the new row belongs to the plan on screen and
    ''' is brought back when the table is refilled for that same pair.
    ''' </summary>
    Private Sub financal_asset_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles financal_asset_datalist.DefaultValuesNeeded
        e.Row.Cells("finasset_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("finasset_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Commit cycle shared by every list in this class. EndEdit pushes the pending grid edit into
    ''' the bound DataTable, UpdateAll writes all pending changes of the whole MoneyDataSet to the
    ''' database, and Fill reloads this table for the selected family and pattern. EndEdit must come
    ''' first, or the edit still held by the binding source would miss the save.
    ''' </summary>
    Private Sub financal_asset_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles financal_asset_datalist.CellEndEdit
        Me.FinassettblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' CInt on the selector text throws if either selector does not hold a whole number. The
        ' reload happens before the balance total below, so cf_sum reads the rows as the database
        ' now holds them.
        Me.Fin_asset_tblTableAdapter.Fill(Me.MoneyDataSet.fin_asset_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '金融資産合計は残高の合計
        pat_total(financal_asset_all, cf_sum(Me.MoneyDataSet.fin_asset_tbl, "balance"))
    End Sub

#End Region

#Region "real_estate_datalist"
    ''' <summary>
    ''' Editing starts unchecked; real estate rows have no limit on count.
    ''' </summary>
    Private Sub real_estate_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles real_estate_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Ten columns, area through building tax value, are numeric. The text columns are name, use,
    ''' owner, reason, location and structure at position 7, which sits between the numeric blocks.
    ''' </summary>
    Private Sub real_estate_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles real_estate_datalist.CellEnter
        ' Same list of columns that is switched to ImeMode.Disable below, including the gap at 7
        ' for the structure column.
        Dim cols() As Integer = {5, 6, 8, 9, 10, 11, 12, 13, 14, 15}
        obj.RSet(real_estate_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '不動産名
                real_estate_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '居住・投資
                real_estate_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '名義人
                real_estate_datalist.ImeMode = ImeMode.Hiragana
            Case 3  '取得事由
                real_estate_datalist.ImeMode = ImeMode.Hiragana
            Case 4  '所在地
                real_estate_datalist.ImeMode = ImeMode.Hiragana
            Case 5  '面積
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 6  '取得年
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 7  '構造
                real_estate_datalist.ImeMode = ImeMode.Hiragana
            Case 8  '土地取得価格
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 9  '土地時価
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 10  '土地評価額
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 11  '土地固定資産税評価額
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 12  '建物取得価格
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 13  '建物時価
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 14  '建物相続税評価額
                real_estate_datalist.ImeMode = ImeMode.Disable
            Case 15  '建物固定資産税評価額
                real_estate_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' The empty-text exit comes first, so a blank numeric cell is allowed. Only non-empty entries
    ''' in the numeric columns go through NumCk.
    ''' </summary>
    Private Sub real_estate_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles real_estate_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Every numeric column here uses NumCk; no real estate column uses NumCkn. Positions 0–4
        ' and 7 accept free text.
        Select Case e.ColumnIndex
            Case 0  '不動産名
            Case 1  '居住・投資
            Case 2  '名義人
            Case 3  '取得事由
            Case 4  '所在地
            Case 5  '面積
                obj.NumCk(str, e)
            Case 6  '取得年
                obj.NumCk(str, e)
            Case 7  '構造
            Case 8  '土地取得価格
                obj.NumCk(str, e)
            Case 9  '土地時価
                obj.NumCk(str, e)
            Case 10  '土地評価額
                obj.NumCk(str, e)
            Case 11  '土地固定資産税評価額
                obj.NumCk(str, e)
            Case 12  '建物取得価格
                obj.NumCk(str, e)
            Case 13  '建物時価
                obj.NumCk(str, e)
            Case 14  '建物相続税評価額
                obj.NumCk(str, e)
            Case 15  '建物固定資産税評価額
                obj.NumCk(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' New real estate rows get the selected family and pattern numbers so the filtered Fill after
    ''' saving returns them.
    ''' </summary>
    Private Sub real_estate_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles real_estate_datalist.DefaultValuesNeeded
        e.Row.Cells("realestate_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("realestate_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Saves and reloads the real estate table only. Unlike the financial asset and loan lists, no
    ''' total text box is recalculated after a real estate edit.
    ''' </summary>
    Private Sub real_estate_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles real_estate_datalist.CellEndEdit
        Me.RealestatetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Me.Real_estate_tblTableAdapter.Fill(Me.MoneyDataSet.real_estate_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
    End Sub

#End Region

#Region "loan_datalist"
    ''' <summary>
    ''' Loan rows have no limit on count; nothing is checked when editing begins.
    ''' </summary>
    Private Sub loan_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles loan_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Loan amount, rate, start, end and yearly repayment are numeric. Type, owner, lender and
    ''' repayment method take Japanese text.
    ''' </summary>
    Private Sub loan_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles loan_datalist.CellEnter
        ' Matches the ImeMode.Disable columns below: 2 and 5 through 8.
        Dim cols() As Integer = {2, 5, 6, 7, 8}
        obj.RSet(loan_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  'ローン種類
                loan_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '名義人
                loan_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '当初借入額
                loan_datalist.ImeMode = ImeMode.Disable
            Case 3  '借入先
                loan_datalist.ImeMode = ImeMode.Hiragana
            Case 4  '返済方法
                loan_datalist.ImeMode = ImeMode.Hiragana
            Case 5  '借入金利
                loan_datalist.ImeMode = ImeMode.Disable
            Case 6  '返済開始
                loan_datalist.ImeMode = ImeMode.Disable
            Case 7  '返済終了
                loan_datalist.ImeMode = ImeMode.Disable
            Case 8  '年間返済額
                loan_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Validation has two parts. First, the combo column loan_mno_colum is made to accept free
    ''' text. Then the usual numeric checks run per column.
    ''' </summary>
    Private Sub loan_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles loan_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Both the column name and the column type must match, so renaming the column or turning
        ' it into a text column silently skips the combo handling.
        If dgv.Columns(e.ColumnIndex).Name = "loan_mno_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim cb As DataGridViewComboBoxColumn = DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' Adds the typed value to the column-wide item list if it is not listed yet, so the
            ' grid does not reject a combo value it does not know. Contains keeps duplicates out.
            ' This runs before the empty-text exit, so an empty entry is handled the same way.
            If Not cb.Items.Contains(e.FormattedValue) Then
                cb.Items.Add(e.FormattedValue)
            End If
            ' Writes the accepted text straight into the cell so the new item becomes the cell's
            ' value.
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Loan amount, start and end use NumCk. Interest rate and yearly repayment use NumCkn.
        Select Case e.ColumnIndex
            Case 0  'ローン種類
            Case 1  '名義人
            Case 2  '当初借入額
                obj.NumCk(str, e)
            Case 3  '借入先
            Case 4  '返済方法
            Case 5  '借入金利
                obj.NumCkn(str, e)
            Case 6  '返済開始
                obj.NumCk(str, e)
            Case 7  '返済終了
                obj.NumCk(str, e)
            Case 8  '年間返済額
                obj.NumCkn(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' New loan rows are stamped with the selected family and pattern numbers before the user fills
    ''' them in.
    ''' </summary>
    Private Sub loan_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles loan_datalist.DefaultValuesNeeded
        e.Row.Cells("loan_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("loan_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Saves and reloads the loans. The table adapter used here is Loan_tblTableAdapter1, not an
    ''' unnumbered one.
    ''' </summary>
    Private Sub loan_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles loan_datalist.CellEndEdit
        Me.LoantblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' The reload comes before the total below, so the sum of original_loan covers what the
        ' database now holds for this plan.
        Me.Loan_tblTableAdapter1.Fill(Me.MoneyDataSet.loan_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        'ローン合計は当初借入額の合計
        pat_total(loan_allyear_text, cf_sum(Me.MoneyDataSet.loan_tbl, "original_loan"))
    End Sub

#End Region

#Region "life_ins_datalist"
    ''' <summary>
    ''' Caps the list at 15 rows. RowCount counts the blank entry row too, so with 15 saved rows
    ''' RowCount is 16 and the entry row has index 15. Editing it is refused with a message, while
    ''' rows 0–14 stay editable. With only 14 saved rows, RowCount is 15 and the first test fails.
    ''' </summary>
    Private Sub life_ins_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles life_ins_datalist.CellBeginEdit
        If life_ins_datalist.RowCount >= 16 And e.RowIndex >= 15 Then
            MessageBox.Show("生命保険情報は15件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Column 1 (insurance type) gets ImeMode.Disable but is not in the list handed to obj.RSet,
    ''' which holds only contract year through annual premium.
    ''' </summary>
    Private Sub life_ins_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles life_ins_datalist.CellEnter
        Dim cols() As Integer = {6, 7, 8, 9, 10}
        obj.RSet(life_ins_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '保険会社名
                life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '保険種類
                life_ins_datalist.ImeMode = ImeMode.Disable
            Case 2  '契約者
                life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 3  '被保険者
                life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 4  '受取人
                life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 5  '税区分
                life_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 6  '契約年
                life_ins_datalist.ImeMode = ImeMode.Disable
            Case 7  '契約年齢
                life_ins_datalist.ImeMode = ImeMode.Disable
            Case 8  '払込期間
                life_ins_datalist.ImeMode = ImeMode.Disable
            Case 9  '保険金額
                life_ins_datalist.ImeMode = ImeMode.Disable
            Case 10  '年間保険料
                life_ins_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Makes the company combo column accept names not yet in its list, then runs the numeric
    ''' checks.
    ''' </summary>
    Private Sub life_ins_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles life_ins_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Only the column named life_ins_company_colum, and only while it is a combo box column,
        ' gets the free-text treatment.
        If dgv.Columns(e.ColumnIndex).Name = "life_ins_company_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim cb As DataGridViewComboBoxColumn = DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' The item is added to the column's shared list, so once typed it is offered in every
            ' row of this grid.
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
        ' Contract year, contract age and payment period use NumCk. Insured amount and annual
        ' premium use NumCkn. The party and tax columns are free text.
        Select Case e.ColumnIndex
            Case 0  '保険会社名
            Case 1  '保険種類
            Case 2  '契約者
            Case 3  '被保険者
            Case 4  '受取人
            Case 5  '税区分
            Case 6  '契約年
                obj.NumCk(str, e)
            Case 7  '契約年齢
                obj.NumCk(str, e)
            Case 8  '払込期間
                obj.NumCk(str, e)
            Case 9  '保険金額
                obj.NumCkn(str, e)
            Case 10  '年間保険料
                obj.NumCkn(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' The family and pattern columns in this grid carry a trailing 1 in their names; the cell
    ''' names here must match the designer exactly or the lookup fails.
    ''' </summary>
    Private Sub life_ins_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles life_ins_datalist.DefaultValuesNeeded
        e.Row.Cells("lifeins_family_no_colum1").Value = plan_sel_family_no.Text
        e.Row.Cells("lifeins_fami_pat_no_colum1").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' After saving and reloading, two derived results may follow: the contract age of the edited
    ''' row, and the premium totals for the whole list.
    ''' </summary>
    Private Sub life_ins_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles life_ins_datalist.CellEndEdit
        Me.LifeinstblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' The reload must precede the derived steps below, because they read both the grid and
        ' life_ins_tbl by row index.
        Me.Life_ins_tblTableAdapter.Fill(Me.MoneyDataSet.life_ins_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' sender is this grid; it is cast to read column names and cells generically.
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        '契約年齢は被保険者の契約年の年齢
        If (dgv.Columns(e.ColumnIndex).Name = "life_ins_cont_year_colum" Or dgv.Columns(e.ColumnIndex).Name = "life_ins_insure_colum") AndAlso Not dgv.Rows(e.RowIndex).IsNewRow AndAlso Not IsDBNull(dgv.Rows(e.RowIndex).Cells("life_ins_insure_colum").Value) And Not IsDBNull(dgv.Rows(e.RowIndex).Cells("life_ins_cont_year_colum").Value) Then
            ' Runs only for an edit to the contract-year or insured column, on a saved row where
            ' both cells hold values. The table row is taken by the grid row index, so this relies
            ' on the refilled table and the grid listing rows in the same order. A second
            ' UpdateAll saves the derived age.
            Me.MoneyDataSet.life_ins_tbl(e.RowIndex).cont_age = family_year_status(dgv.Rows(e.RowIndex).Cells("life_ins_insure_colum").Value, 0, dgv.Rows(e.RowIndex).Cells("life_ins_cont_year_colum").Value)
            Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        End If
        ' Both accumulators start at zero on each call. ins_premium_sum only adds into its ByRef
        ' arguments, so reused variables would carry old sums forward.
        Dim total As Double   '基準年からの納付額
        Dim all_pat_m As Double '基準年の納付額
        ' Only edits to annual premium, payment period or contract year can change the premium
        ' totals, so other columns skip the recalculation.
        If dgv.Columns(e.ColumnIndex).Name = "life_ins_annual_premium_colum" Or dgv.Columns(e.ColumnIndex).Name = "life_ins_pay_period_colum" Or dgv.Columns(e.ColumnIndex).Name = "life_ins_cont_year_colum" Then
            ' Passes the whole reloaded table, so the totals cover every policy of the selected
            ' plan, not just the edited row.
            ins_premium_sum(Me.MoneyDataSet.life_ins_tbl, total, all_pat_m)
            ' Rounded away from zero before going into the text box. For example, 1,234,566.5
            ' shows as 1,234,567, where banker's rounding would give 1,234,566.
            life_ins_allyear.Text = Math.Round(total, 0, MidpointRounding.AwayFromZero)
            ' The base-year amount is shown without rounding.
            life_ins_yearall.Text = all_pat_m
            ' Stores the rounded overall total and the base-year amount in the pattern record for
            ' the selected family and pattern.
            Me.Fam_pat_tbl_f1TableAdapter.life_ins_all_up(Math.Round(total, 0, MidpointRounding.AwayFromZero), all_pat_m, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            ' cals is handed the two selector controls before each calculation call, so ins_cals
            ' works on the plan currently on screen.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.ins_cals(Me)
        End If
    End Sub

#End Region

    '保険の一覧の行から、基準年から払込終了までの保険料の合計（total）と基準年の保険料（all_pat_m）を足す
    Private Sub ins_premium_sum(ByVal ins_dt As DataTable, ByRef total As Double, ByRef all_pat_m As Double)
        ' The base year is the part of the pattern's base_date before the first "/".
        ' GetDataBy1(...)(0) throws if the selected family and pattern have no pattern row.
        Dim base_date_parts() As String = Split(Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))(0).base_date, "/")
        ' Rows missing a contract year, payment period or annual premium contribute nothing.
        For Each r As DataRow In ins_dt.Rows
            If Not IsDBNull(r("cont_year")) And Not IsDBNull(r("payment_period")) And Not IsDBNull(r("annual_premium")) Then
                ' Covers each year in which a premium is paid. Example: contract year 2015 and a
                ' 20-year period loop from 2015 to 2034. With a base year of 2024 and an annual
                ' premium of 100,000, the eleven years 2024–2034 add 1,100,000 to total, and 2024
                ' alone adds 100,000 to all_pat_m. A period of 0 or less makes the loop run zero
                ' times.
                For yy As Double = r("cont_year") To r("cont_year") + r("payment_period") - 1
                    ' Premiums paid before the base year are left out of both sums.
                    If yy >= CDbl(base_date_parts(0)) Then
                        total += Convert.ToDouble(r("annual_premium"))
                        ' Only the base year itself feeds the base-year amount.
                        If yy = CDbl(base_date_parts(0)) Then
                            all_pat_m += Convert.ToDouble(r("annual_premium"))
                        End If
                    End If
                Next
            End If
        Next
    End Sub

#Region "damage_ins_datalist"
    ''' <summary>
    ''' Same 15-row cap as the life insurance list. The entry row at index 15 is refused once 15
    ''' rows exist.
    ''' </summary>
    Private Sub damage_ins_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles damage_ins_datalist.CellBeginEdit
        If damage_ins_datalist.RowCount >= 16 And e.RowIndex >= 15 Then
            MessageBox.Show("損害保険情報は15件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Column 8 (tax category) gets ImeMode.Disable here but is not passed to obj.RSet and gets no
    ''' numeric check below.
    ''' </summary>
    Private Sub damage_ins_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles damage_ins_datalist.CellEnter
        Dim cols() As Integer = {5, 6, 7, 9, 10}
        obj.RSet(damage_ins_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '保険会社名
                damage_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '保険種類
                damage_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '契約者
                damage_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 3  '被保険者
                damage_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 4  '受取人
                damage_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 5  '契約年
                damage_ins_datalist.ImeMode = ImeMode.Disable
            Case 6  '契約年齢
                damage_ins_datalist.ImeMode = ImeMode.Disable
            Case 7  '払込期間
                damage_ins_datalist.ImeMode = ImeMode.Disable
            Case 8  '税区分
                damage_ins_datalist.ImeMode = ImeMode.Disable
            Case 9  '保険金額
                damage_ins_datalist.ImeMode = ImeMode.Disable
            Case 10  '年間保険料
                damage_ins_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Free-text handling for the damage insurance company combo column, then numeric checks.
    ''' </summary>
    Private Sub damage_ins_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles damage_ins_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Keyed to damage_ins_company_colum; a different name or column type skips the combo step.
        If dgv.Columns(e.ColumnIndex).Name = "damage_ins_company_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim cb As DataGridViewComboBoxColumn = DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' New company names join the column's item list once; repeated entries are not added
            ' twice.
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
        ' Contract year, contract age and payment period use NumCk. Insured amount and premium use
        ' NumCkn. Tax category, like the text columns, is not checked.
        Select Case e.ColumnIndex
            Case 0  '保険会社名
            Case 1  '保険種類
            Case 2  '契約者
            Case 3  '被保険者
            Case 4  '受取人
            Case 5  '契約年
                obj.NumCk(str, e)
            Case 6  '契約年齢
                obj.NumCk(str, e)
            Case 7  '払込期間
                obj.NumCk(str, e)
            Case 8  '税区分
            Case 9  '保険金額
                obj.NumCkn(str, e)
            Case 10  '年間保険料
                obj.NumCkn(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' Like the life insurance grid, this grid's key columns end in 1.
    ''' </summary>
    Private Sub damage_ins_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles damage_ins_datalist.DefaultValuesNeeded
        e.Row.Cells("damageins_family_no_colum1").Value = plan_sel_family_no.Text
        e.Row.Cells("damageins_fami_pat_no_colum1").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Mirrors the life insurance handler: save and reload, then the derived contract age, then the
    ''' premium totals.
    ''' </summary>
    Private Sub damage_ins_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles damage_ins_datalist.CellEndEdit
        Me.DamageinstblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reloads before the derived steps so damage_ins_tbl and the grid list the same rows in
        ' the same order.
        Me.Damage_ins_tblTableAdapter.Fill(Me.MoneyDataSet.damage_ins_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The cast gives access to column names for the checks below.
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        '契約年齢は被保険者の契約年の年齢
        If (dgv.Columns(e.ColumnIndex).Name = "damage_ins_cont_year_colum" Or dgv.Columns(e.ColumnIndex).Name = "damage_ins_insure_colum") AndAlso Not dgv.Rows(e.RowIndex).IsNewRow AndAlso Not IsDBNull(dgv.Rows(e.RowIndex).Cells("damage_ins_insure_colum").Value) And Not IsDBNull(dgv.Rows(e.RowIndex).Cells("damage_ins_cont_year_colum").Value) Then
            ' Recomputed only after an edit to contract year or insured party, on a saved row with
            ' both values present. The row is picked by grid index, which relies on the table and
            ' grid staying in step after the Fill above.
            Me.MoneyDataSet.damage_ins_tbl(e.RowIndex).cont_age = family_year_status(dgv.Rows(e.RowIndex).Cells("damage_ins_insure_colum").Value, 0, dgv.Rows(e.RowIndex).Cells("damage_ins_cont_year_colum").Value)
            Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        End If
        ' Zeroed per call because ins_premium_sum accumulates into its ByRef arguments.
        Dim total As Double   '基準年からの納付額
        Dim all_pat_m As Double '基準年の納付額
        ' The three columns that affect the premium schedule trigger the total recalculation.
        If dgv.Columns(e.ColumnIndex).Name = "damage_ins_annual_premium_colum" Or dgv.Columns(e.ColumnIndex).Name = "damage_ins_pay_period_colum" Or dgv.Columns(e.ColumnIndex).Name = "damage_ins_cont_year_colum" Then
            ' The same summing routine used for life insurance works here because both tables
            ' carry cont_year, payment_period and annual_premium.
            ins_premium_sum(Me.MoneyDataSet.damage_ins_tbl, total, all_pat_m)
            ' Rounded away from zero for display; the base-year figure below is shown as is.
            damage_ins_allyear.Text = Math.Round(total, 0, MidpointRounding.AwayFromZero)
            damage_ins_yearall.Text = all_pat_m
            ' Writes the totals through damage_ins_up, the damage counterpart of life_ins_all_up.
            Me.Fam_pat_tbl_f1TableAdapter.damage_ins_up(Math.Round(total, 0, MidpointRounding.AwayFromZero), all_pat_m, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            ' cals gets the current selector controls before the insurance calculation runs.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.ins_cals(Me)
        End If
    End Sub

#End Region

#Region "all_income_datalist"
    ''' <summary>
    ''' Income rows have no limit on count.
    ''' </summary>
    Private Sub all_income_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles all_income_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Start age, disposable income, other income, end age and rate of increase are numeric. Type,
    ''' person and memo take Japanese text.
    ''' </summary>
    Private Sub all_income_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles all_income_datalist.CellEnter
        ' Matches the ImeMode.Disable columns: 2–5 and 7, skipping the memo at 6.
        Dim cols() As Integer = {2, 3, 4, 5, 7}
        obj.RSet(all_income_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '種類
                all_income_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '対象者
                all_income_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '開始年齢
                all_income_datalist.ImeMode = ImeMode.Disable
            Case 3  '可処分所得
                all_income_datalist.ImeMode = ImeMode.Disable
            Case 4  'その他所得
                all_income_datalist.ImeMode = ImeMode.Disable
            Case 5  '終了年齢
                all_income_datalist.ImeMode = ImeMode.Disable
            Case 6  'メモ
                all_income_datalist.ImeMode = ImeMode.Hiragana
            Case 7  '上昇率
                all_income_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Blank cells are allowed; non-empty ones are checked by column.
    ''' </summary>
    Private Sub all_income_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles all_income_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Ages and incomes use NumCk, and the rate of increase uses NumCkn. Type, person and memo
        ' are free text.
        Select Case e.ColumnIndex
            Case 0  '種類
            Case 1  '対象者
            Case 2  '開始年齢
                obj.NumCk(str, e)
            Case 3  '可処分所得
                obj.NumCk(str, e)
            Case 4  'その他所得
                obj.NumCk(str, e)
            Case 5  '終了年齢
                obj.NumCk(str, e)
            Case 6  'メモ
            Case 7  '上昇率
                obj.NumCkn(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' Stamps new income rows with the selected family and pattern numbers.
    ''' </summary>
    Private Sub all_income_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles all_income_datalist.DefaultValuesNeeded
        e.Row.Cells("allincome_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("allincome_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' After the usual save and reload, cf_total gets the routine cf_all_income, the field name
    ''' "values" and the two boxes for the overall and base-year totals. Then the income calculation
    ''' runs for the current plan.
    ''' </summary>
    Private Sub all_income_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles all_income_datalist.CellEndEdit
        Me.AllincometblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' The reload happens before cf_total, so the totals see what was just saved.
        Me.All_income_tblTableAdapter.Fill(Me.MoneyDataSet.all_income_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        cf_total(AddressOf cf_all_income, "values", all_income_allyear, all_income_yearall)
        ' cals is handed the selector controls before inc_cals, as in every other income list.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.inc_cals(Me)
    End Sub

#End Region

#Region "oth_income_datalist"
    ''' <summary>
    ''' Other-income rows have no count limit.
    ''' </summary>
    Private Sub oth_income_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles oth_income_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Four numeric columns (start age, disposable income, other income, end age). The memo column
    ''' takes Japanese text.
    ''' </summary>
    Private Sub oth_income_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles oth_income_datalist.CellEnter
        ' Same columns that are switched to ImeMode.Disable below.
        Dim cols() As Integer = {2, 3, 4, 5}
        obj.RSet(oth_income_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '種類
                oth_income_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '対象者
                oth_income_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '開始年齢
                oth_income_datalist.ImeMode = ImeMode.Disable
            Case 3  '可処分所得
                oth_income_datalist.ImeMode = ImeMode.Disable
            Case 4  'その他所得
                oth_income_datalist.ImeMode = ImeMode.Disable
            Case 5  '終了年齢
                oth_income_datalist.ImeMode = ImeMode.Disable
            Case 6  'メモ
                oth_income_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Only non-empty text is checked; ages and amounts must pass NumCk.
    ''' </summary>
    Private Sub oth_income_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles oth_income_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Unlike the main income list, there is no rate-of-increase column here, so NumCkn is
        ' never used.
        Select Case e.ColumnIndex
            Case 0  '種類
            Case 1  '対象者
            Case 2  '開始年齢
                obj.NumCk(str, e)
            Case 3  '可処分所得
                obj.NumCk(str, e)
            Case 4  'その他所得
                obj.NumCk(str, e)
            Case 5  '終了年齢
                obj.NumCk(str, e)
            Case 6  'メモ
        End Select
    End Sub

    ''' <summary>
    ''' Keys new rows to the plan shown by the two selectors.
    ''' </summary>
    Private Sub oth_income_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles oth_income_datalist.DefaultValuesNeeded
        e.Row.Cells("othincome_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("othincome_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Same save, reload, total and income calculation sequence as the main income list, with
    ''' cf_oth_income as the per-list routine.
    ''' </summary>
    Private Sub oth_income_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles oth_income_datalist.CellEndEdit
        Me.OthincometblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Must run before cf_total so the totals read the saved rows.
        Me.Oth_income_tblTableAdapter.Fill(Me.MoneyDataSet.oth_income_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        cf_total(AddressOf cf_oth_income, "values", oth_income_allyear, oth_income_yearall)
        ' Selector controls are passed to cals before inc_cals.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.inc_cals(Me)
    End Sub

#End Region

#Region "re_interd_datalist"
    ''' <summary>
    ''' No limit on the number of rows.
    ''' </summary>
    Private Sub re_interd_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles re_interd_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Start age, disposable income and end age are numeric; type, person and memo take text.
    ''' </summary>
    Private Sub re_interd_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles re_interd_datalist.CellEnter
        ' Same as the Disable columns below.
        Dim cols() As Integer = {2, 3, 4}
        obj.RSet(re_interd_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '種類
                re_interd_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '対象者
                re_interd_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '開始年齢
                re_interd_datalist.ImeMode = ImeMode.Disable
            Case 3  '可処分所得
                re_interd_datalist.ImeMode = ImeMode.Disable
            Case 4  '終了年齢
                re_interd_datalist.ImeMode = ImeMode.Disable
            Case 5  'メモ
                re_interd_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Blank is accepted; the three numeric columns go through NumCk.
    ''' </summary>
    Private Sub re_interd_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles re_interd_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Memo and the first two columns are not checked.
        Select Case e.ColumnIndex
            Case 0  '種類
            Case 1  '対象者
            Case 2  '開始年齢
                obj.NumCk(str, e)
            Case 3  '可処分所得
                obj.NumCk(str, e)
            Case 4  '終了年齢
                obj.NumCk(str, e)
            Case 5  'メモ
        End Select
    End Sub

    ''' <summary>
    ''' New rows inherit the selected family and pattern numbers.
    ''' </summary>
    Private Sub re_interd_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles re_interd_datalist.DefaultValuesNeeded
        e.Row.Cells("reinterd_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("reinterd_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Save, reload, totals through cf_reint, then the income calculation.
    ''' </summary>
    Private Sub re_interd_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles re_interd_datalist.CellEndEdit
        Me.ReinterdtblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload precedes the totals.
        Me.Re_interd_tblTableAdapter.Fill(Me.MoneyDataSet.re_interd_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        cf_total(AddressOf cf_reint, "values", re_interd_allyear, re_interd_yearall)
        ' cals is pointed at the current selectors first.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.inc_cals(Me)
    End Sub

#End Region

#Region "tmp_income_datalist"
    ''' <summary>
    ''' No row limit for one-time income.
    ''' </summary>
    Private Sub tmp_income_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles tmp_income_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Only two numeric columns here: receipt age and disposable income.
    ''' </summary>
    Private Sub tmp_income_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles tmp_income_datalist.CellEnter
        ' Matches the two Disable columns.
        Dim cols() As Integer = {2, 3}
        obj.RSet(tmp_income_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '種類
                tmp_income_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '対象者
                tmp_income_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '受取年齢
                tmp_income_datalist.ImeMode = ImeMode.Disable
            Case 3  '可処分所得
                tmp_income_datalist.ImeMode = ImeMode.Disable
            Case 4  'メモ
                tmp_income_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Receipt age and disposable income are checked with NumCk once non-empty.
    ''' </summary>
    Private Sub tmp_income_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles tmp_income_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Type, person and memo are not checked.
        Select Case e.ColumnIndex
            Case 0  '種類
            Case 1  '対象者
            Case 2  '受取年齢
                obj.NumCk(str, e)
            Case 3  '可処分所得
                obj.NumCk(str, e)
            Case 4  'メモ
        End Select
    End Sub

    ''' <summary>
    ''' Gives new one-time income rows the selected family and pattern numbers.
    ''' </summary>
    Private Sub tmp_income_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles tmp_income_datalist.DefaultValuesNeeded
        e.Row.Cells("tmpincome_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("tmpincome_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' The binding source, adapter and table carry the spelling "imcome"; the names must be used
    ''' exactly as declared.
    ''' </summary>
    Private Sub tmp_income_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles tmp_income_datalist.CellEndEdit
        Me.TmpimcometblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload before totals so cf_tmp_income sees the saved rows.
        Me.Tmp_imcome_tblTableAdapter.Fill(Me.MoneyDataSet.tmp_imcome_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        cf_total(AddressOf cf_tmp_income, "values", tmp_income_allyear, tmp_income_yearall)
        ' cals is given the selector controls before inc_cals.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.inc_cals(Me)
    End Sub

#End Region

#Region "ano_income_datalist"
    ''' <summary>
    ''' No limit on additional income rows.
    ''' </summary>
    Private Sub ano_income_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles ano_income_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' The first column is an income name; columns 2–4 are numeric.
    ''' </summary>
    Private Sub ano_income_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ano_income_datalist.CellEnter
        ' Matches the Disable columns below.
        Dim cols() As Integer = {2, 3, 4}
        obj.RSet(ano_income_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '収入名
                ano_income_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '対象者
                ano_income_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '開始年齢
                ano_income_datalist.ImeMode = ImeMode.Disable
            Case 3  '可処分所得
                ano_income_datalist.ImeMode = ImeMode.Disable
            Case 4  '終了年齢
                ano_income_datalist.ImeMode = ImeMode.Disable
            Case 5  'メモ
                ano_income_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Non-empty entries in start age, income and end age must pass NumCk.
    ''' </summary>
    Private Sub ano_income_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles ano_income_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Name, person and memo are free text.
        Select Case e.ColumnIndex
            Case 0  '収入名
            Case 1  '対象者
            Case 2  '開始年齢
                obj.NumCk(str, e)
            Case 3  '可処分所得
                obj.NumCk(str, e)
            Case 4  '終了年齢
                obj.NumCk(str, e)
            Case 5  'メモ
        End Select
    End Sub

    ''' <summary>
    ''' The pattern column in this grid is named anoincome_fam_pat_no_colum, without the "i" used in
    ''' the other grids.
    ''' </summary>
    Private Sub ano_income_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles ano_income_datalist.DefaultValuesNeeded
        e.Row.Cells("anoincome_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("anoincome_fam_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Save, reload, totals through cf_ano_income, then the income calculation.
    ''' </summary>
    Private Sub ano_income_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ano_income_datalist.CellEndEdit
        Me.AnoimcometblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' The table name is spelled ano_imcome_tbl and must be used as declared.
        Me.Ano_imcome_tblTableAdapter.Fill(Me.MoneyDataSet.ano_imcome_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        cf_total(AddressOf cf_ano_income, "values", ano_income_allyear, ano_income_yearall)
        ' Selector controls are passed before inc_cals.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.inc_cals(Me)
    End Sub

#End Region

#Region "soc_ins_datalist"
    ''' <summary>
    ''' No limit on social insurance rows.
    ''' </summary>
    Private Sub soc_ins_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles soc_ins_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Every column except the person is numeric.
    ''' </summary>
    Private Sub soc_ins_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles soc_ins_datalist.CellEnter
        ' Matches the four Disable columns.
        Dim cols() As Integer = {1, 2, 3, 4}
        obj.RSet(soc_ins_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '対象者
                soc_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '社会保険料
                soc_ins_datalist.ImeMode = ImeMode.Disable
            Case 2  '上昇率
                soc_ins_datalist.ImeMode = ImeMode.Disable
            Case 3  '開始年齢
                soc_ins_datalist.ImeMode = ImeMode.Disable
            Case 4  '終了年齢
                soc_ins_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Blank cells are accepted; others are checked.
    ''' </summary>
    Private Sub soc_ins_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles soc_ins_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' The premium and both ages use NumCk; the rate of increase uses NumCkn.
        Select Case e.ColumnIndex
            Case 0  '対象者
            Case 1  '社会保険料
                obj.NumCk(str, e)
            Case 2  '上昇率
                obj.NumCkn(str, e)
            Case 3  '開始年齢
                obj.NumCk(str, e)
            Case 4  '終了年齢
                obj.NumCk(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' New rows are keyed to the selected family and pattern.
    ''' </summary>
    Private Sub soc_ins_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles soc_ins_datalist.DefaultValuesNeeded
        e.Row.Cells("socins_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("socins_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Same cycle as the income lists, but the field name handed to cf_total is "value", singular.
    ''' </summary>
    Private Sub soc_ins_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles soc_ins_datalist.CellEndEdit
        Me.SocinstblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload before totals.
        Me.Soc_ins_tblTableAdapter.Fill(Me.MoneyDataSet.soc_ins_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        cf_total(AddressOf cf_soc_ins, "value", soc_ins_allyear, soc_ins_yearall)
        ' Selector controls are handed to cals before inc_cals.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.inc_cals(Me)
    End Sub

#End Region

#Region "tax_datalist"
    ''' <summary>
    ''' No limit on tax rows.
    ''' </summary>
    Private Sub tax_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles tax_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Tax amount, rate and the two ages are numeric.
    ''' </summary>
    Private Sub tax_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles tax_datalist.CellEnter
        ' Same as the Disable columns.
        Dim cols() As Integer = {1, 2, 3, 4}
        obj.RSet(tax_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '対象者
                tax_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '税金
                tax_datalist.ImeMode = ImeMode.Disable
            Case 2  '上昇率
                tax_datalist.ImeMode = ImeMode.Disable
            Case 3  '開始年齢
                tax_datalist.ImeMode = ImeMode.Disable
            Case 4  '終了年齢
                tax_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Only non-empty text is checked.
    ''' </summary>
    Private Sub tax_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles tax_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Tax and ages use NumCk; the rate uses NumCkn.
        Select Case e.ColumnIndex
            Case 0  '対象者
            Case 1  '税金
                obj.NumCk(str, e)
            Case 2  '上昇率
                obj.NumCkn(str, e)
            Case 3  '開始年齢
                obj.NumCk(str, e)
            Case 4  '終了年齢
                obj.NumCk(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' New tax rows get the selected family and pattern numbers.
    ''' </summary>
    Private Sub tax_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles tax_datalist.DefaultValuesNeeded
        e.Row.Cells("tax_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("tax_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Like social insurance, the field name is "value". cf_total also receives a fifth argument
    ''' here that no other list passes.
    ''' </summary>
    Private Sub tax_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles tax_datalist.CellEndEdit
        Me.TaxtblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload comes first so the totals read the saved rows.
        Me.Tax_tblTableAdapter.Fill(Me.MoneyDataSet.tax_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        cf_total(AddressOf cf_tax, "value", tax_allyear, tax_yearall, "yaer")
        ' cals is pointed at the current plan before inc_cals.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.inc_cals(Me)
    End Sub

#End Region

#Region "house_datalist"
    ''' <summary>
    ''' Caps the house list at three rows. With three saved rows RowCount is 4, and the entry row at
    ''' index 3 is refused with a message.
    ''' </summary>
    Private Sub house_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles house_datalist.CellBeginEdit
        If house_datalist.RowCount >= 4 And e.RowIndex >= 3 Then
            MessageBox.Show("住宅情報は3件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Thirteen numeric columns, from housing cost through total, are interleaved with text columns
    ''' such as real estate, item, place, building types, repayment method and helper.
    ''' </summary>
    Private Sub house_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles house_datalist.CellEnter
        ' The same thirteen columns get ImeMode.Disable below.
        Dim cols() As Integer = {1, 2, 5, 9, 10, 12, 13, 15, 16, 17, 18, 19, 20}
        obj.RSet(house_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '住居形態
                house_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '住宅費
                house_datalist.ImeMode = ImeMode.Disable
            Case 2  '住宅費合計
                house_datalist.ImeMode = ImeMode.Disable
            Case 3  '不動産
                house_datalist.ImeMode = ImeMode.Hiragana
            Case 4  '項目
                house_datalist.ImeMode = ImeMode.Hiragana
            Case 5  '予定年
                house_datalist.ImeMode = ImeMode.Disable
            Case 6  '予定地
                house_datalist.ImeMode = ImeMode.Hiragana
            Case 7  '建物種類１
                house_datalist.ImeMode = ImeMode.Hiragana
            Case 8  '建物種類２
                house_datalist.ImeMode = ImeMode.Hiragana
            Case 9  '予定価格
                house_datalist.ImeMode = ImeMode.Disable
            Case 10  '頭金
                house_datalist.ImeMode = ImeMode.Disable
            Case 11  '返済方法
                house_datalist.ImeMode = ImeMode.Hiragana
            Case 12  '返済年数
                house_datalist.ImeMode = ImeMode.Disable
            Case 13  '金利
                house_datalist.ImeMode = ImeMode.Disable
            Case 14  '援助者
                house_datalist.ImeMode = ImeMode.Hiragana
            Case 15  '援助額
                house_datalist.ImeMode = ImeMode.Disable
            Case 16  '固定資産税
                house_datalist.ImeMode = ImeMode.Disable
            Case 17  '駐車場代
                house_datalist.ImeMode = ImeMode.Disable
            Case 18  '管理費
                house_datalist.ImeMode = ImeMode.Disable
            Case 19  '保険料
                house_datalist.ImeMode = ImeMode.Disable
            Case 20  '総額
                house_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Makes the real estate combo column accept free text, then runs per-column numeric checks.
    ''' </summary>
    Private Sub house_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles house_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Only house_realestateno_colum, and only while it is a combo box column, gets the
        ' free-text step.
        If dgv.Columns(e.ColumnIndex).Name = "house_realestateno_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim cb As DataGridViewComboBoxColumn = DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' Adds the typed value once to the column's item list, so it is offered in every row
            ' afterwards.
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
        ' Housing cost and housing cost total (columns 1 and 2) and the overall total at 20 get no
        ' check, even though they are among the IME-off columns. Planned year, price, down
        ' payment, repayment years, aid and the four running costs use NumCk, and the interest
        ' rate uses NumCkn.
        Select Case e.ColumnIndex
            Case 0  '住居形態
            Case 1  '住宅費
            Case 2  '住宅費合計
            Case 3  '不動産
            Case 4  '項目
            Case 5  '予定年
                obj.NumCk(str, e)
            Case 6  '予定地
            Case 7  '建物種類１
            Case 8  '建物種類２
            Case 9  '予定価格
                obj.NumCk(str, e)
            Case 10  '頭金
                obj.NumCk(str, e)
            Case 11  '返済方法
            Case 12  '返済年数
                obj.NumCk(str, e)
            Case 13  '金利
                obj.NumCkn(str, e)
            Case 14  '援助者
            Case 15  '援助額
                obj.NumCk(str, e)
            Case 16  '固定資産税
                obj.NumCk(str, e)
            Case 17  '駐車場代
                obj.NumCk(str, e)
            Case 18  '管理費
                obj.NumCk(str, e)
            Case 19  '保険料
                obj.NumCk(str, e)
            Case 20  '総額
        End Select
    End Sub

    ''' <summary>
    ''' Besides the family and pattern keys, each new row gets a house number one more than its grid
    ''' position, so the third row gets 3.
    ''' </summary>
    Private Sub house_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles house_datalist.DefaultValuesNeeded
        e.Row.Cells("house_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("house_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("HousenoDataGridViewTextBoxColumn").Value = e.Row.Index + 1
    End Sub

    ''' <summary>
    ''' Saves and reloads the house table, then recomputes the edited row's all_expenses if a
    ''' running-cost column changed, and finally the house total.
    ''' </summary>
    Private Sub house_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles house_datalist.CellEndEdit
        Me.HousetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload comes before the row lookup below, which indexes house_tbl by grid row.
        Me.House_tblTableAdapter.Fill(Me.MoneyDataSet.house_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '総額は固定資産税・駐車場代・管理費・保険料の合計
        Dim col As String = house_datalist.Columns(e.ColumnIndex).Name
        ' Runs only for property tax, parking, common expenses or insurance edits, and never on
        ' the blank entry row.
        If (col = "house_propertytax_colum" Or col = "house_parkingfees_colum" Or col = "house_commonexpenses_colum" Or col = "house_insurance_colum") AndAlso Not house_datalist.Rows(e.RowIndex).IsNewRow Then
            ' The table row is taken at the same index as the grid row, which relies on the
            ' reloaded table keeping the grid's order.
            Dim r As DataRow = Me.MoneyDataSet.house_tbl(e.RowIndex)
            ' Example: property tax 120,000, parking 240,000, common expenses 0 and insurance
            ' 30,000 give all_expenses 390,000. Each part is read through cf_val; the new value is
            ' saved by the UpdateAll that follows.
            r("all_expenses") = cf_val(r, "property_tax") + cf_val(r, "parking_fees") + cf_val(r, "common_expenses") + cf_val(r, "insurance")
            Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        End If
        ' The routine is wrapped in a lambda so cf_house runs with argument 0. Only the single
        ' house_all box is passed.
        cf_total(Sub() cf_house(0), "house_all", house_all)
    End Sub

#End Region

#Region "durable_goods_datalist"
    ''' <summary>
    ''' Caps durable goods at ten rows. With ten saved rows RowCount is 11, and the entry row at
    ''' index 10 is refused.
    ''' </summary>
    Private Sub durable_goods_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles durable_goods_datalist.CellBeginEdit
        If durable_goods_datalist.RowCount >= 11 And e.RowIndex >= 10 Then
            MessageBox.Show("耐久消費財情報は10件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Planned year, budget, timing, end age and budget total are all numeric; only the item name
    ''' takes Japanese text.
    ''' </summary>
    Private Sub durable_goods_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles durable_goods_datalist.CellEnter
        ' Same columns as the Disable cases below.
        Dim cols() As Integer = {1, 2, 3, 4, 5}
        obj.RSet(durable_goods_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '項目
                durable_goods_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '購入予定年次
                durable_goods_datalist.ImeMode = ImeMode.Disable
            Case 2  '予算額
                durable_goods_datalist.ImeMode = ImeMode.Disable
            Case 3  '購入時期
                durable_goods_datalist.ImeMode = ImeMode.Disable
            Case 4  '継続終了年齢
                durable_goods_datalist.ImeMode = ImeMode.Disable
            Case 5  '購入予算計
                durable_goods_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Makes durablegoods_mno_colum take free text before checking numbers.
    ''' </summary>
    Private Sub durable_goods_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles durable_goods_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' The free-text step depends on both the column name and its being a combo column.
        If dgv.Columns(e.ColumnIndex).Name = "durablegoods_mno_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim cb As DataGridViewComboBoxColumn = DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' A new item is appended once to the list shared by all rows.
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
        ' Every numeric column uses NumCk, including the budget total.
        Select Case e.ColumnIndex
            Case 0  '項目
            Case 1  '購入予定年次
                obj.NumCk(str, e)
            Case 2  '予算額
                obj.NumCk(str, e)
            Case 3  '購入時期
                obj.NumCk(str, e)
            Case 4  '継続終了年齢
                obj.NumCk(str, e)
            Case 5  '購入予算計
                obj.NumCk(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' New rows are tied to the selected family and pattern.
    ''' </summary>
    Private Sub durable_goods_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles durable_goods_datalist.DefaultValuesNeeded
        e.Row.Cells("durablegoods_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("durablegoods_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' After saving and reloading, the list total is produced by cf_total, then each row's buy_val
    ''' by buy_val_sum, which saves again.
    ''' </summary>
    Private Sub durable_goods_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles durable_goods_datalist.CellEndEdit
        Me.DurablegoodstblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' The reload must come before both cf_total and buy_val_sum, which read the table.
        Me.Durable_goods_tblTableAdapter.Fill(Me.MoneyDataSet.durable_goods_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The lambda runs cf_durable with argument 0; only the durable_goods_all box receives a
        ' result.
        cf_total(Sub() cf_durable(0), "values", durable_goods_all)
        ' Fills buy_val on every row of the reloaded durable goods table.
        buy_val_sum(Me.MoneyDataSet.durable_goods_tbl)
    End Sub

#End Region

#Region "leisure_datalist"
    ''' <summary>
    ''' Caps the leisure list at eight rows. With eight saved rows RowCount is 9, and the entry row
    ''' at index 8 is refused.
    ''' </summary>
    Private Sub leisure_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles leisure_datalist.CellBeginEdit
        If leisure_datalist.RowCount >= 9 And e.RowIndex >= 8 Then
            MessageBox.Show("レジャー資金情報は8件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Same column layout as durable goods: a text name followed by five numeric columns.
    ''' </summary>
    Private Sub leisure_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles leisure_datalist.CellEnter
        ' Matches the Disable columns.
        Dim cols() As Integer = {1, 2, 3, 4, 5}
        obj.RSet(leisure_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  'レジャー資金
                leisure_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '購入予定年次
                leisure_datalist.ImeMode = ImeMode.Disable
            Case 2  '予算額
                leisure_datalist.ImeMode = ImeMode.Disable
            Case 3  '購入時期
                leisure_datalist.ImeMode = ImeMode.Disable
            Case 4  '継続終了年齢
                leisure_datalist.ImeMode = ImeMode.Disable
            Case 5  '購入予算計
                leisure_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Lets the leisure name combo column accept new names, then checks the numeric columns.
    ''' </summary>
    Private Sub leisure_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles leisure_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Keyed to leisure_name_colum being a combo box column.
        If dgv.Columns(e.ColumnIndex).Name = "leisure_name_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim cb As DataGridViewComboBoxColumn = DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' New names are added to the column's list once.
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
        ' All five numeric columns use NumCk.
        Select Case e.ColumnIndex
            Case 0  'レジャー資金
            Case 1  '購入予定年次
                obj.NumCk(str, e)
            Case 2  '予算額
                obj.NumCk(str, e)
            Case 3  '購入時期
                obj.NumCk(str, e)
            Case 4  '継続終了年齢
                obj.NumCk(str, e)
            Case 5  '購入予算計
                obj.NumCk(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' New leisure rows get the selected family and pattern numbers.
    ''' </summary>
    Private Sub leisure_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles leisure_datalist.DefaultValuesNeeded
        e.Row.Cells("leisure_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("leisure_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Same sequence as durable goods: save, reload, total through cf_leisure, then per-row
    ''' buy_val.
    ''' </summary>
    Private Sub leisure_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles leisure_datalist.CellEndEdit
        Me.LeisuretblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' The reload precedes the calculations that read leisure_tbl.
        Me.Leisure_tblTableAdapter.Fill(Me.MoneyDataSet.leisure_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' cf_leisure runs with argument 0 through the lambda; only leisure_all is passed.
        cf_total(Sub() cf_leisure(0), "values", leisure_all)
        ' Recomputes buy_val for every leisure row and saves.
        buy_val_sum(Me.MoneyDataSet.leisure_tbl)
    End Sub

#End Region

    '耐久消費財・レジャー資金の一覧の行ごとの購入予算計：反映と同じ購入の回数だけ予算額を足す（上昇率はかけない）
    Private Sub buy_val_sum(ByVal dt As DataTable)
        ' Works on whatever table it is given, as long as it has buy_sche_time, buy_budget and
        ' buy_val columns.
        For Each r As DataRow In dt.Rows
            ' Rows without a purchase time or budget keep their buy_val unchanged.
            If Not IsDBNull(r("buy_sche_time")) And Not IsDBNull(r("buy_budget")) Then
                ' Example: if cf_buy returns three purchases for the row and the budget is
                ' 200,000, buy_val becomes 600,000. No rate of increase enters this figure.
                r("buy_val") = cf_buy(r, 0).Count * r("buy_budget")
            End If
        Next
        ' Saves the whole dataset once, after all rows are updated.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

#Region "second_life_datalist"
    ''' <summary>
    ''' Both columns, the start age and the added living cost, are numeric, so the IME is always off
    ''' in this grid.
    ''' </summary>
    Private Sub second_life_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles second_life_datalist.CellEnter
        ' Both columns are handed to obj.RSet.
        Dim cols() As Integer = {0, 1}
        obj.RSet(second_life_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  'ゆとり開始年齢
                second_life_datalist.ImeMode = ImeMode.Disable
            Case 1  '追加生活費
                second_life_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Blank is accepted; a non-empty start age or cost must pass NumCk.
    ''' </summary>
    Private Sub second_life_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles second_life_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' No text columns exist here, so every case is checked.
        Select Case e.ColumnIndex
            Case 0  'ゆとり開始年齢
                obj.NumCk(str, e)
            Case 1  '追加生活費
                obj.NumCk(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' Stamps new rows with the selected family and pattern numbers.
    ''' </summary>
    Private Sub second_life_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles second_life_datalist.DefaultValuesNeeded
        e.Row.Cells("secondlife_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("secondlife_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Save, reload, then the total through cf_second_life with argument 0.
    ''' </summary>
    Private Sub second_life_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles second_life_datalist.CellEndEdit
        Me.SecondlifetblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload must precede the total.
        Me.Second_life_tblTableAdapter.Fill(Me.MoneyDataSet.second_life_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' Only second_life_all receives the result.
        cf_total(Sub() cf_second_life(0), "values", second_life_all)
    End Sub

#End Region

#Region "child_mar_datalist"
    ''' <summary>
    ''' Caps child aid at six rows. With six saved rows RowCount is 7, and the entry row at index 6
    ''' is refused.
    ''' </summary>
    Private Sub child_mar_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles child_mar_datalist.CellBeginEdit
        If child_mar_datalist.RowCount >= 7 And e.RowIndex >= 6 Then
            MessageBox.Show("お子様への援助情報は6件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Aid age, aid year and aid amount are numeric; the child column takes text.
    ''' </summary>
    Private Sub child_mar_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles child_mar_datalist.CellEnter
        ' Matches the Disable columns.
        Dim cols() As Integer = {1, 2, 3}
        obj.RSet(child_mar_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  'お子様
                child_mar_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '援助年齢
                child_mar_datalist.ImeMode = ImeMode.Disable
            Case 2  '援助年
                child_mar_datalist.ImeMode = ImeMode.Disable
            Case 3  '援助額
                child_mar_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Blank cells pass; the three numeric columns go through NumCk.
    ''' </summary>
    Private Sub child_mar_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles child_mar_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' The child column is not checked.
        Select Case e.ColumnIndex
            Case 0  'お子様
            Case 1  '援助年齢
                obj.NumCk(str, e)
            Case 2  '援助年
                obj.NumCk(str, e)
            Case 3  '援助額
                obj.NumCk(str, e)
        End Select
    End Sub

    ''' <summary>
    ''' Ties new aid rows to the selected family and pattern.
    ''' </summary>
    Private Sub child_mar_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles child_mar_datalist.DefaultValuesNeeded
        e.Row.Cells("childmar_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("childmar_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' After saving and reloading, the aid year is derived for the edited row, then the list total
    ''' is rebuilt.
    ''' </summary>
    Private Sub child_mar_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles child_mar_datalist.CellEndEdit
        Me.ChildmartblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload first, because the derived step indexes child_mar_tbl by grid row.
        Me.Child_mar_tblTableAdapter.Fill(Me.MoneyDataSet.child_mar_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '援助年はお子様が援助年齢になる年
        Dim col As String = child_mar_datalist.Columns(e.ColumnIndex).Name
        ' Runs for an edit to the child or aid-age column on a saved row. It reads the cells at
        ' positions 0 and 1 directly, so the child and aid-age columns must stay first and second.
        If (col = "childmar_fsno_colum" Or col = "childmar_hopeaidage_colum") AndAlso Not child_mar_datalist.Rows(e.RowIndex).IsNewRow AndAlso Not IsDBNull(child_mar_datalist.Item(0, e.RowIndex).Value) And Not IsDBNull(child_mar_datalist.Item(1, e.RowIndex).Value) Then
            ' family_age_status receives the child, 0 and the aid age, and its result is stored as
            ' hope_aid_year on the matching table row.
            Me.MoneyDataSet.child_mar_tbl(e.RowIndex).hope_aid_year = family_age_status(child_mar_datalist.Item(0, e.RowIndex).Value, 0, child_mar_datalist.Item(1, e.RowIndex).Value)
            ' A second save stores the derived year before the total is computed.
            Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        End If
        ' cf_child_mar runs with argument 0; child_mar_all is the only box passed.
        cf_total(Sub() cf_child_mar(0), "values", child_mar_all)
    End Sub

#End Region

#Region "surpen_fai_datalist1"
    ''' <summary>
    ''' Average monthly pay, insured period, average pay and second insured period are numeric; the
    ''' person and tax category take text.
    ''' </summary>
    Private Sub surpen_fai_datalist1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles surpen_fai_datalist1.CellEnter
        ' Same as the Disable columns.
        Dim cols() As Integer = {1, 2, 3, 4}
        obj.RSet(surpen_fai_datalist1, cols)
        Select Case e.ColumnIndex
            Case 0  '対象者
                surpen_fai_datalist1.ImeMode = ImeMode.Hiragana
            Case 1  '平均標準報酬月額
                surpen_fai_datalist1.ImeMode = ImeMode.Disable
            Case 2  '被保険者期間
                surpen_fai_datalist1.ImeMode = ImeMode.Disable
            Case 3  '平均標準報酬額
                surpen_fai_datalist1.ImeMode = ImeMode.Disable
            Case 4  '被保険者期間２
                surpen_fai_datalist1.ImeMode = ImeMode.Disable
            Case 5  '課税区分
                surpen_fai_datalist1.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Only non-empty text is checked.
    ''' </summary>
    Private Sub surpen_fai_datalist1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles surpen_fai_datalist1.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' All four numeric columns use NumCk; person and tax category are free text.
        Select Case e.ColumnIndex
            Case 0  '対象者
            Case 1  '平均標準報酬月額
                obj.NumCk(str, e)
            Case 2  '被保険者期間
                obj.NumCk(str, e)
            Case 3  '平均標準報酬額
                obj.NumCk(str, e)
            Case 4  '被保険者期間２
                obj.NumCk(str, e)
            Case 5  '課税区分
        End Select
    End Sub

    ''' <summary>
    ''' Rows from this first grid are marked with surpen_fai_no 1, which sets them apart from the
    ''' second grid's rows.
    ''' </summary>
    Private Sub surpen_fai_datalist1_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles surpen_fai_datalist1.DefaultValuesNeeded
        e.Row.Cells("surpenfai_family_no_colum1").Value = plan_sel_family_no.Text
        e.Row.Cells("surpenfai_fami_pat_no_colum1").Value = sel_fami_pat_no.Text
        e.Row.Cells("surpenfai_surpen_fai_no_colum1").Value = 1
    End Sub

    ''' <summary>
    ''' Saves and reloads surpen_fai_tbl for the plan; no total is computed here.
    ''' </summary>
    Private Sub surpen_fai_datalist1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles surpen_fai_datalist1.CellEndEdit
        Me.SurpenfaitblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Me.Surpen_fai_tblTableAdapter.Fill(Me.MoneyDataSet.surpen_fai_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
    End Sub

#End Region

#Region "surpen_fai_datalist2"
    ''' <summary>
    ''' Same layout as the first grid.
    ''' </summary>
    Private Sub surpen_fai_datalist2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles surpen_fai_datalist2.CellEnter
        ' Matches the Disable columns.
        Dim cols() As Integer = {1, 2, 3, 4}
        obj.RSet(surpen_fai_datalist2, cols)
        Select Case e.ColumnIndex
            Case 0  '対象者
                surpen_fai_datalist2.ImeMode = ImeMode.Hiragana
            Case 1  '平均標準報酬月額
                surpen_fai_datalist2.ImeMode = ImeMode.Disable
            Case 2  '被保険者期間
                surpen_fai_datalist2.ImeMode = ImeMode.Disable
            Case 3  '平均標準報酬額
                surpen_fai_datalist2.ImeMode = ImeMode.Disable
            Case 4  '被保険者期間２
                surpen_fai_datalist2.ImeMode = ImeMode.Disable
            Case 5  '課税区分
                surpen_fai_datalist2.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Same checks as the first grid: NumCk on the four numeric columns.
    ''' </summary>
    Private Sub surpen_fai_datalist2_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles surpen_fai_datalist2.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Person and tax category stay unchecked.
        Select Case e.ColumnIndex
            Case 0  '対象者
            Case 1  '平均標準報酬月額
                obj.NumCk(str, e)
            Case 2  '被保険者期間
                obj.NumCk(str, e)
            Case 3  '平均標準報酬額
                obj.NumCk(str, e)
            Case 4  '被保険者期間２
                obj.NumCk(str, e)
            Case 5  '課税区分
        End Select
    End Sub

    ''' <summary>
    ''' Rows from the second grid are marked with surpen_fai_no 2.
    ''' </summary>
    Private Sub surpen_fai_datalist2_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles surpen_fai_datalist2.DefaultValuesNeeded
        e.Row.Cells("surpenfai_family_no_colum2").Value = plan_sel_family_no.Text
        e.Row.Cells("surpenfai_fami_pat_no_colum2").Value = sel_fami_pat_no.Text
        e.Row.Cells("surpenfai_surpen_fai_no_colum2").Value = 2
    End Sub

    ''' <summary>
    ''' This grid is bound to its own binding source and to surpen_fai_tbl1, separate from the first
    ''' grid's table.
    ''' </summary>
    Private Sub surpen_fai_datalist2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles surpen_fai_datalist2.CellEndEdit
        Me.Surpenfaitbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Me.Surpen_fai_tbl1TableAdapter.Fill(Me.MoneyDataSet.surpen_fai_tbl1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
    End Sub

#End Region

#Region "eme_loan_datalist"
    ''' <summary>
    ''' No limit on rows for this loan list.
    ''' </summary>
    Private Sub eme_loan_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles eme_loan_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Same first nine columns as the main loan list, plus four text columns at 9–12 that get
    ''' Hiragana input.
    ''' </summary>
    Private Sub eme_loan_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_loan_datalist.CellEnter
        ' Same numeric columns as the main loan list.
        Dim cols() As Integer = {2, 5, 6, 7, 8}
        obj.RSet(eme_loan_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  'ローン種類
                eme_loan_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '名義人
                eme_loan_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '当初借入額
                eme_loan_datalist.ImeMode = ImeMode.Disable
            Case 3  '借入先
                eme_loan_datalist.ImeMode = ImeMode.Hiragana
            Case 4  '返済方法
                eme_loan_datalist.ImeMode = ImeMode.Hiragana
            Case 5  '借入金利
                eme_loan_datalist.ImeMode = ImeMode.Disable
            Case 6  '返済開始
                eme_loan_datalist.ImeMode = ImeMode.Disable
            Case 7  '返済終了
                eme_loan_datalist.ImeMode = ImeMode.Disable
            Case 8  '年間返済額
                eme_loan_datalist.ImeMode = ImeMode.Disable
            Case 9  '本人万が一
                eme_loan_datalist.ImeMode = ImeMode.Hiragana
            Case 10  '配偶者万が一
                eme_loan_datalist.ImeMode = ImeMode.Hiragana
            Case 11  '本人就労不能
                eme_loan_datalist.ImeMode = ImeMode.Hiragana
            Case 12  '配偶者就労不能
                eme_loan_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' New rows get the selected family and pattern numbers.
    ''' </summary>
    Private Sub eme_loan_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles eme_loan_datalist.DefaultValuesNeeded
        e.Row.Cells("emeloan_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("emeloan_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Saves and reloads, then totals original_loan into eme_loan_text, as the main loan list does
    ''' for loan_allyear_text.
    ''' </summary>
    Private Sub eme_loan_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_loan_datalist.CellEndEdit
        Me.EmeloantblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload first so the sum covers the saved rows.
        Me.Eme_loan_tblTableAdapter.Fill(Me.MoneyDataSet.eme_loan_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        'ローン合計は当初借入額の合計
        pat_total(eme_loan_text, cf_sum(Me.MoneyDataSet.eme_loan_tbl, "original_loan"))
    End Sub

#End Region

#Region "eme_re_interd_datalist"
    ''' <summary>
    ''' No row limit.
    ''' </summary>
    Private Sub eme_re_interd_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles eme_re_interd_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Same first six columns as the main re_interd list, plus four text columns at 6–9.
    ''' </summary>
    Private Sub eme_re_interd_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_re_interd_datalist.CellEnter
        ' Matches the Disable columns.
        Dim cols() As Integer = {2, 3, 4}
        obj.RSet(eme_re_interd_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '種類
                eme_re_interd_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '対象者
                eme_re_interd_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '開始年齢
                eme_re_interd_datalist.ImeMode = ImeMode.Disable
            Case 3  '可処分所得
                eme_re_interd_datalist.ImeMode = ImeMode.Disable
            Case 4  '終了年齢
                eme_re_interd_datalist.ImeMode = ImeMode.Disable
            Case 5  'メモ
                eme_re_interd_datalist.ImeMode = ImeMode.Hiragana
            Case 6  '本人万が一
                eme_re_interd_datalist.ImeMode = ImeMode.Hiragana
            Case 7  '配偶者万が一
                eme_re_interd_datalist.ImeMode = ImeMode.Hiragana
            Case 8  '本人就労不能
                eme_re_interd_datalist.ImeMode = ImeMode.Hiragana
            Case 9  '配偶者就労不能
                eme_re_interd_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' The three numeric columns use NumCk; everything else is free text.
    ''' </summary>
    Private Sub eme_re_interd_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles eme_re_interd_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Columns 5 to 9 take any text.
        Select Case e.ColumnIndex
            Case 0  '種類
            Case 1  '対象者
            Case 2  '開始年齢
                obj.NumCk(str, e)
            Case 3  '可処分所得
                obj.NumCk(str, e)
            Case 4  '終了年齢
                obj.NumCk(str, e)
            Case 5  'メモ
            Case 6  '本人万が一
            Case 7  '配偶者万が一
            Case 8  '本人就労不能
            Case 9  '配偶者就労不能
        End Select
    End Sub

    ''' <summary>
    ''' New rows are keyed to the selected family and pattern.
    ''' </summary>
    Private Sub eme_re_interd_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles eme_re_interd_datalist.DefaultValuesNeeded
        e.Row.Cells("eme_reinterd_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("eme_reinterd_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Saves, reloads, then hands the table to eme_inc_sum with the person column, the income
    ''' column, end_age as the last age and re_interd_up_per as the rate column.
    ''' </summary>
    Private Sub eme_re_interd_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_re_interd_datalist.CellEndEdit
        Me.EmereinterdtblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload first so eme_inc_sum reads the saved rows.
        Me.Eme_re_interd_tblTableAdapter.Fill(Me.MoneyDataSet.eme_re_interd_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' Results go to eme_re_interd_allyear for the overall total and eme_re_interd_yearall for
        ' the base year.
        eme_inc_sum(Me.MoneyDataSet.eme_re_interd_tbl, "re_interd_fs_no", "disp_income", "end_age", "re_interd_up_per", eme_re_interd_allyear, eme_re_interd_yearall)
    End Sub

#End Region

#Region "eme_tmp_income_datalist"
    ''' <summary>
    ''' No limit on rows.
    ''' </summary>
    Private Sub eme_tmp_income_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles eme_tmp_income_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Receipt age and income are numeric; the rest is text.
    ''' </summary>
    Private Sub eme_tmp_income_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_tmp_income_datalist.CellEnter
        ' Matches the two Disable columns.
        Dim cols() As Integer = {2, 3}
        obj.RSet(eme_tmp_income_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '種類
                eme_tmp_income_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '対象者
                eme_tmp_income_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '受取年齢
                eme_tmp_income_datalist.ImeMode = ImeMode.Disable
            Case 3  '可処分所得
                eme_tmp_income_datalist.ImeMode = ImeMode.Disable
            Case 4  'メモ
                eme_tmp_income_datalist.ImeMode = ImeMode.Hiragana
            Case 5  '本人万が一
                eme_tmp_income_datalist.ImeMode = ImeMode.Hiragana
            Case 6  '配偶者万が一
                eme_tmp_income_datalist.ImeMode = ImeMode.Hiragana
            Case 7  '本人就労不能
                eme_tmp_income_datalist.ImeMode = ImeMode.Hiragana
            Case 8  '配偶者就労不能
                eme_tmp_income_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Only the receipt age and income are checked.
    ''' </summary>
    Private Sub eme_tmp_income_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles eme_tmp_income_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Columns 4 to 8 accept any text.
        Select Case e.ColumnIndex
            Case 0  '種類
            Case 1  '対象者
            Case 2  '受取年齢
                obj.NumCk(str, e)
            Case 3  '可処分所得
                obj.NumCk(str, e)
            Case 4  'メモ
            Case 5  '本人万が一
            Case 6  '配偶者万が一
            Case 7  '本人就労不能
            Case 8  '配偶者就労不能
        End Select
    End Sub

    ''' <summary>
    ''' New rows get the selected family and pattern numbers.
    ''' </summary>
    Private Sub eme_tmp_income_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles eme_tmp_income_datalist.DefaultValuesNeeded
        e.Row.Cells("eme_tmpincome_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("eme_tmpincome_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Save, reload, then eme_inc_sum.
    ''' </summary>
    Private Sub eme_tmp_income_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_tmp_income_datalist.CellEndEdit
        Me.EmetmpincometblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload must come first.
        Me.Eme_tmp_income_tblTableAdapter.Fill(Me.MoneyDataSet.eme_tmp_income_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '一時的な所得は受取年齢（開始年齢）の年だけ
        eme_inc_sum(Me.MoneyDataSet.eme_tmp_income_tbl, "tmp_income_fs_no", "disp_income", "start_age", "tmp_inc_up_per", eme_tmp_income_allyear, eme_tmp_income_yearall)
    End Sub

#End Region

#Region "eme_ano_income_datalist"
    ''' <summary>
    ''' No row limit.
    ''' </summary>
    Private Sub eme_ano_income_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles eme_ano_income_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Same layout as the other emergency income lists, with an income name in column 0.
    ''' </summary>
    Private Sub eme_ano_income_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_ano_income_datalist.CellEnter
        ' Matches the Disable columns.
        Dim cols() As Integer = {2, 3, 4}
        obj.RSet(eme_ano_income_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '収入名
                eme_ano_income_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '対象者
                eme_ano_income_datalist.ImeMode = ImeMode.Hiragana
            Case 2  '開始年齢
                eme_ano_income_datalist.ImeMode = ImeMode.Disable
            Case 3  '可処分所得
                eme_ano_income_datalist.ImeMode = ImeMode.Disable
            Case 4  '終了年齢
                eme_ano_income_datalist.ImeMode = ImeMode.Disable
            Case 5  'メモ
                eme_ano_income_datalist.ImeMode = ImeMode.Hiragana
            Case 6  '本人万が一
                eme_ano_income_datalist.ImeMode = ImeMode.Hiragana
            Case 7  '配偶者万が一
                eme_ano_income_datalist.ImeMode = ImeMode.Hiragana
            Case 8  '本人就労不能
                eme_ano_income_datalist.ImeMode = ImeMode.Hiragana
            Case 9  '配偶者就労不能
                eme_ano_income_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' The three numeric columns use NumCk.
    ''' </summary>
    Private Sub eme_ano_income_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles eme_ano_income_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Columns 5 to 9 are free text.
        Select Case e.ColumnIndex
            Case 0  '収入名
            Case 1  '対象者
            Case 2  '開始年齢
                obj.NumCk(str, e)
            Case 3  '可処分所得
                obj.NumCk(str, e)
            Case 4  '終了年齢
                obj.NumCk(str, e)
            Case 5  'メモ
            Case 6  '本人万が一
            Case 7  '配偶者万が一
            Case 8  '本人就労不能
            Case 9  '配偶者就労不能
        End Select
    End Sub

    ''' <summary>
    ''' Keys new rows to the selected plan.
    ''' </summary>
    Private Sub eme_ano_income_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles eme_ano_income_datalist.DefaultValuesNeeded
        e.Row.Cells("eme_anoincome_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("eme_anoincome_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Save, reload, then eme_inc_sum with end_age as the last age and ano_inc_up_per as the rate
    ''' column.
    ''' </summary>
    Private Sub eme_ano_income_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_ano_income_datalist.CellEndEdit
        Me.EmeanoincometblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload precedes the totals.
        Me.Eme_ano_income_tblTableAdapter.Fill(Me.MoneyDataSet.eme_ano_income_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' Writes to eme_ano_income_allyear and eme_ano_income_yearall.
        eme_inc_sum(Me.MoneyDataSet.eme_ano_income_tbl, "ano_income_fs_no", "disp_income", "end_age", "ano_inc_up_per", eme_ano_income_allyear, eme_ano_income_yearall)
    End Sub

#End Region

#Region "eme_soc_ins_datalist"
    ''' <summary>
    ''' No row limit.
    ''' </summary>
    Private Sub eme_soc_ins_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles eme_soc_ins_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Premium, rate and ages are numeric; columns 5–8 take text.
    ''' </summary>
    Private Sub eme_soc_ins_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_soc_ins_datalist.CellEnter
        ' Matches the Disable columns.
        Dim cols() As Integer = {1, 2, 3, 4}
        obj.RSet(eme_soc_ins_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '対象者
                eme_soc_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '社会保険料
                eme_soc_ins_datalist.ImeMode = ImeMode.Disable
            Case 2  '上昇率
                eme_soc_ins_datalist.ImeMode = ImeMode.Disable
            Case 3  '開始年齢
                eme_soc_ins_datalist.ImeMode = ImeMode.Disable
            Case 4  '終了年齢
                eme_soc_ins_datalist.ImeMode = ImeMode.Disable
            Case 5  '本人万が一
                eme_soc_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 6  '配偶者万が一
                eme_soc_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 7  '本人就労不能
                eme_soc_ins_datalist.ImeMode = ImeMode.Hiragana
            Case 8  '配偶者就労不能
                eme_soc_ins_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Premium and ages use NumCk; the rate uses NumCkn.
    ''' </summary>
    Private Sub eme_soc_ins_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles eme_soc_ins_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Columns 5 to 8 are not checked.
        Select Case e.ColumnIndex
            Case 0  '対象者
            Case 1  '社会保険料
                obj.NumCk(str, e)
            Case 2  '上昇率
                obj.NumCkn(str, e)
            Case 3  '開始年齢
                obj.NumCk(str, e)
            Case 4  '終了年齢
                obj.NumCk(str, e)
            Case 5  '本人万が一
            Case 6  '配偶者万が一
            Case 7  '本人就労不能
            Case 8  '配偶者就労不能
        End Select
    End Sub

    ''' <summary>
    ''' New rows get the selected family and pattern numbers.
    ''' </summary>
    Private Sub eme_soc_ins_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles eme_soc_ins_datalist.DefaultValuesNeeded
        e.Row.Cells("emesocins_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("emesocins_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Save, reload, then eme_inc_sum reading soc_ins_val.
    ''' </summary>
    Private Sub eme_soc_ins_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_soc_ins_datalist.CellEndEdit
        Me.EmesocinstblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload first.
        Me.Eme_soc_ins_tblTableAdapter.Fill(Me.MoneyDataSet.eme_soc_ins_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' The empty rate-column argument makes eme_inc_sum use each row's growth_rate instead.
        eme_inc_sum(Me.MoneyDataSet.eme_soc_ins_tbl, "soc_ins_fs_no", "soc_ins_val", "end_age", "", eme_soc_ins_allyear, eme_soc_ins_yearall)
    End Sub

#End Region

#Region "eme_tax_datalist"
    ''' <summary>
    ''' No row limit.
    ''' </summary>
    Private Sub eme_tax_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles eme_tax_datalist.CellBeginEdit

    End Sub

    ''' <summary>
    ''' Tax, rate and ages are numeric; columns 5–8 take text.
    ''' </summary>
    Private Sub eme_tax_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_tax_datalist.CellEnter
        ' Matches the Disable columns.
        Dim cols() As Integer = {1, 2, 3, 4}
        obj.RSet(eme_tax_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '対象者
                eme_tax_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '税金
                eme_tax_datalist.ImeMode = ImeMode.Disable
            Case 2  '上昇率
                eme_tax_datalist.ImeMode = ImeMode.Disable
            Case 3  '開始年齢
                eme_tax_datalist.ImeMode = ImeMode.Disable
            Case 4  '終了年齢
                eme_tax_datalist.ImeMode = ImeMode.Disable
            Case 5  '本人万が一
                eme_tax_datalist.ImeMode = ImeMode.Hiragana
            Case 6  '配偶者万が一
                eme_tax_datalist.ImeMode = ImeMode.Hiragana
            Case 7  '本人就労不能
                eme_tax_datalist.ImeMode = ImeMode.Hiragana
            Case 8  '配偶者就労不能
                eme_tax_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub

    ''' <summary>
    ''' Tax and ages use NumCk; the rate uses NumCkn.
    ''' </summary>
    Private Sub eme_tax_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles eme_tax_datalist.CellValidating
        Dim str As String
        str = e.FormattedValue.ToString
        If str = "" Then
            Exit Sub
        End If
        ' Columns 5 to 8 accept any text.
        Select Case e.ColumnIndex
            Case 0  '対象者
            Case 1  '税金
                obj.NumCk(str, e)
            Case 2  '上昇率
                obj.NumCkn(str, e)
            Case 3  '開始年齢
                obj.NumCk(str, e)
            Case 4  '終了年齢
                obj.NumCk(str, e)
            Case 5  '本人万が一
            Case 6  '配偶者万が一
            Case 7  '本人就労不能
            Case 8  '配偶者就労不能
        End Select
    End Sub

    ''' <summary>
    ''' Keys new rows to the selected plan.
    ''' </summary>
    Private Sub eme_tax_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles eme_tax_datalist.DefaultValuesNeeded
        e.Row.Cells("emetax_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("emetax_fami_pat_no_colum").Value = sel_fami_pat_no.Text
    End Sub

    ''' <summary>
    ''' Save, reload, then eme_inc_sum reading tax_val.
    ''' </summary>
    Private Sub eme_tax_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_tax_datalist.CellEndEdit
        Me.EmetaxtblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload precedes the totals.
        Me.Eme_tax_tblTableAdapter.Fill(Me.MoneyDataSet.eme_tax_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' Like social insurance, the empty rate-column argument selects the row's own growth_rate.
        eme_inc_sum(Me.MoneyDataSet.eme_tax_tbl, "tax_fs_no", "tax_val", "end_age", "", eme_tax_allyear, eme_tax_yearall)
    End Sub

#End Region

    'もしもの時の収入の一覧 dt の合計：反映と同じく、対象者（fs_col）が開始年齢から終了年齢（end_col）になる年までの
    '各年の額（val_col を上昇率 up_col、空の時は行の growth_rate で基準年から上げた額）を、基準年からの合計金額
    '（all_box）と基準年の年間合計（year_box）に足して保存し、タブの合計（cals.eme_inc_cals）を出す
    Private Sub eme_inc_sum(ByVal dt As DataTable, ByVal fs_col As String, ByVal val_col As String, ByVal end_col As String, ByVal up_col As String, ByVal all_box As TextBox, ByVal year_box As TextBox)
        ' Overall sum of every yearly amount of every row.
        Dim total As Double
        ' Sum of the amounts falling in the base year only.
        Dim base_year_total As Double
        ' cf_begin is called before any row is read, ahead of the reads of cf_in and cf_base
        ' below.
        cf_begin()
        ' Every row of the given table contributes, with no filter beyond what the table already
        ' holds for the plan.
        For Each r As DataRow In dt.Rows
            ' With an empty up_col the rate comes from the row's growth_rate; otherwise it is read
            ' from cf_in under the up_col name.
            Dim per As Double = If(up_col = "", cf_val(r, "growth_rate"), cf_val(cf_in, up_col))
            ' cf_span yields year-to-amount pairs for the row. Example: pairs {2024: 100, 2025:
            ' 102} with cf_base at 2024 add 202 to total and 100 to base_year_total.
            For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, fs_col), cf_val(r, "start_age"), cf_val(r, end_col), cf_val(r, val_col), per)
                total += kv.Value
                If kv.Key = cf_base Then base_year_total += kv.Value
            Next
        Next
        ' pat_total receives each box and its sum.
        pat_total(all_box, total)
        pat_total(year_box, base_year_total)
        ' cals is given the selector controls before eme_inc_cals.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.eme_inc_cals(Me)
    End Sub

    '一覧 dt の項目番号（列 col）で、このパターンでまだ使われていない一番小さい番号
    Private Function free_no(ByVal dt As DataTable, ByVal col As String) As Integer
        ' Counting starts at 1, so an empty table yields 1.
        Dim no As Integer = 1
        ' Each pass filters the in-memory table for the candidate number. Example: numbers 1, 2
        ' and 4 in use give 1 found, 2 found, 3 missing, so 3 is returned. Because the table was
        ' filled for one family and pattern, the search is limited to that plan.
        Do While dt.Select(col & " = " & no).Length > 0
            no = no + 1
        Loop
        Return no
    End Function

#Region "future_income_datalist"
    ''' <summary>
    ''' Amount is the only numeric column.
    ''' </summary>
    Private Sub future_income_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles future_income_datalist.CellEnter
        ' Only the amount column goes to obj.RSet.
        Dim cols() As Integer = {1}
        obj.RSet(future_income_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '項目
                future_income_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '金額
                future_income_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Fills the keys, sets Column72 to 0 and assigns the lowest free future_inc_no before the user
    ''' types.
    ''' </summary>
    Private Sub future_income_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles future_income_datalist.DefaultValuesNeeded
        e.Row.Cells("FamilynoDataGridViewTextBoxColumn1").Value = plan_sel_family_no.Text
        e.Row.Cells("FamipatnoDataGridViewTextBoxColumn1").Value = sel_fami_pat_no.Text
        e.Row.Cells("Column72").Value = 0
        ' free_no searches the loaded future_inc_tbl, so the new number is unique among the rows
        ' currently loaded for this plan.
        e.Row.Cells("FutureincnoDataGridViewTextBoxColumn").Value = free_no(Me.MoneyDataSet.future_inc_tbl, "future_inc_no")
    End Sub

    ''' <summary>
    ''' Save, reload, then all_inc_cals for the current plan.
    ''' </summary>
    Private Sub future_income_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles future_income_datalist.CellEndEdit
        Me.FutureinctblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload before the calculation.
        Me.Future_inc_tblTableAdapter.Fill(Me.MoneyDataSet.future_inc_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' cals gets the selector controls before all_inc_cals.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.all_inc_cals(Me)
    End Sub

#End Region

#Region "future_payment_datalist"
    ''' <summary>
    ''' Amount is the only numeric column.
    ''' </summary>
    Private Sub future_payment_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles future_payment_datalist.CellEnter
        ' Only the amount column is passed.
        Dim cols() As Integer = {1}
        obj.RSet(future_payment_datalist, cols)
        Select Case e.ColumnIndex
            Case 0  '項目
                future_payment_datalist.ImeMode = ImeMode.Hiragana
            Case 1  '金額
                future_payment_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Keys, Column74 set to 0, and the lowest free future_pay_no.
    ''' </summary>
    Private Sub future_payment_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles future_payment_datalist.DefaultValuesNeeded
        e.Row.Cells("FamilynoDataGridViewTextBoxColumn2").Value = plan_sel_family_no.Text
        e.Row.Cells("FamipatnoDataGridViewTextBoxColumn2").Value = sel_fami_pat_no.Text
        e.Row.Cells("Column74").Value = 0
        ' The number is unique among the loaded future_pay_tbl rows of this plan.
        e.Row.Cells("FuturepaynoDataGridViewTextBoxColumn").Value = free_no(Me.MoneyDataSet.future_pay_tbl, "future_pay_no")
    End Sub

    ''' <summary>
    ''' Save, reload, then all_pay_cals.
    ''' </summary>
    Private Sub future_payment_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles future_payment_datalist.CellEndEdit
        Me.FuturepaytblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Reload first.
        Me.Future_pay_tblTableAdapter.Fill(Me.MoneyDataSet.future_pay_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' cals is pointed at the current selectors before all_pay_cals.
        cals.plan_sel_family_no = plan_sel_family_no
        cals.sel_fami_pat_no = sel_fami_pat_no
        cals.all_pay_cals(Me)
    End Sub

#End Region

#Region "配偶者就労不能　今後"
    ''' <summary>
    ''' Guards the first three columns and caps the list at three rows.
    ''' </summary>
    Private Sub subinc_house_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles subinc_house_datalist.CellBeginEdit
        Dim kodo_datagrid As DataGridView

        ' The handler works on whichever grid raised the event.
        kodo_datagrid = CType(sender, DataGridView)

        ' Decides from the first row's first cell whether the edit is allowed.
        If IsDBNull(kodo_datagrid.Item(0, 0).Value) = False Then

            ' "現在のまま".
            If (e.ColumnIndex = 0 Or e.ColumnIndex = 2 Or e.ColumnIndex = 1) And e.RowIndex <> 0 _
            Or (kodo_datagrid.Item(0, 0).Value = "現在のまま" And (e.ColumnIndex = 2 Or e.ColumnIndex = 1)) Then
                ' VB's And binds tighter than Or. The edit is cancelled for columns 0–2 on any row
                ' but the first, and for columns 1–2 of any row while the first row reads "現在のまま".
                ' Example: editing column 0 of row 1 is always refused once the first cell has a
                ' value.
                e.Cancel = True

            End If
        Else
            ' An empty first cell is filled with "現在のまま" and the edit is not cancelled by this
            ' branch.
            kodo_datagrid.Item(0, 0).Value = "現在のまま"

        End If

        ' Three-row cap: with three saved rows RowCount is 4, and the entry row at index 3 is
        ' refused.
        If subinc_house_datalist.RowCount >= 4 And e.RowIndex >= 3 Then
            MessageBox.Show("配偶者就労不能の場合の住宅情報は3件までしか登録できません。")
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Fourteen numeric columns get the IME turned off; the text columns get Hiragana.
    ''' </summary>
    Private Sub subinc_house_datalist_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_house_datalist.CellEnter
        ' Matches the Disable columns below.
        Dim rset_cells() As Integer = {1, 2, 3, 6, 10, 11, 13, 14, 16, 17, 18, 19, 20, 21}
        obj.RSet(subinc_house_datalist, rset_cells)

        Select Case e.ColumnIndex
            Case 0 '　　　　　　　　アドレス
                'かな漢字
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 1 '　　　　　　　　無し
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 2 '　　　　　　　　無し
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 3 '　　　　　　　　無し
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 4 '　　　　　　　　ひょうじじかん
                'かな漢字
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 5 '　　　　　　　　役割
                'かな漢字
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 6
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 7
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 8
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 9
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 10
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 11
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 12
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 13
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 14
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 15
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 16
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 17
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 18
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 19
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 20 '　　　　　　　　無し
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 21 '　　　　　　　　無し
                subinc_house_datalist.ImeMode = Windows.Forms.ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Makes the real estate combo column take free text, then checks numbers per column.
    ''' </summary>
    Private Sub subinc_house_datalist_CellValidating(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles subinc_house_datalist.CellValidating

        ' Cast to reach column names and cells generically.
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim x_str As String

        'コンボボックスの選択用
        If dgv.Columns(e.ColumnIndex).Name = "subinchouse_realestateno_colum" AndAlso _
            TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            ' Only subinchouse_realestateno_colum, and only while it is a combo column, gets the
            ' free-text step.
            Dim combo_col As DataGridViewComboBoxColumn = CType(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' New values join the column's item list once.
            If Not combo_col.Items.Contains(e.FormattedValue) Then
                combo_col.Items.Add(e.FormattedValue)
            End If
            ' The accepted text becomes the cell value.
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If
        ' Checks below run only for non-empty text.
        x_str = e.FormattedValue.ToString()

        ' Blank cells pass every check.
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
                    ' Column 6 must pass NumCk and, if numeric, not exceed 100. 100 itself passes;
                    ' 100.5 is refused with a message.
                    obj.NumCk(x_str, e)
                    If IsNumeric(x_str) Then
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
                    ' Numeric columns without an extra range check.
                    obj.NumCk(x_str, e)
                Case 11
                    obj.NumCk(x_str, e)
                Case 12
                    '必須 ラジオボタン ※既定にチェック
                Case 13
                    obj.NumCk(x_str, e)
                    '必須 数値（0～9999） すでに選択している場合（必須）それ以外は（空値でも可）
                Case 14
                    ' Column 14 alone uses NumCkn.
                    obj.NumCkn(x_str, e)
                Case 15
                    '必須 ラジオボタン ※既定にチェック
                Case 16
                    ' Columns 16 to 21 use NumCk.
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

    ''' <summary>
    ''' Keys new rows to the selected plan and marks them with emergency pattern number 4.
    ''' </summary>
    Private Sub subinc_house_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles subinc_house_datalist.DefaultValuesNeeded
        e.Row.Cells("subinchouse_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("subinchouse_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        ' Every row from this grid carries emergency pattern number 4.
        e.Row.Cells("subinchouse_emergency_pat_no_colum").Value = 4
        ' The house number is the grid position plus one, so the second row gets 2.
        e.Row.Cells("HousenoDataGridViewTextBoxColumn4").Value = e.Row.Index + 1

    End Sub

    ''' <summary>
    ''' The edit is saved first. A running-cost edit updates the row's all_expenses, and an edit to
    ''' the rent-change column on a "現在のまま" row stores columns 22–23. When one of many cost columns
    ''' changes, every house of the plan is re-totalled year by year and the overall sum is stored.
    ''' </summary>
    Private Sub subinc_house_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_house_datalist.CellEndEdit

        Dim miud As DataGridView
        ' Read only to obtain housing_up_per.
        Dim new_mark_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        Dim new_mark_per As Decimal
        Dim family_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        Dim base_date_ary As String()
        Dim house_tbl As moneyDataSet.eme_house_tbl3DataTable
        Dim ret As Integer
        Dim house_nom As Integer
        ' Kept as an Integer, so a fractional sum is rounded when assigned.
        Dim rent_one_all_price As Integer
        ' Per-house total, reset for each house and written back through all_val_up.
        Dim house_all_val_ck As Double
        Dim sell_year As Double
        Dim sell_month As Double
        Dim sell_year2 As Double
        Dim sell_month2 As Double
        Dim house_year2 As Double
        Dim house_month2 As Double
        Dim house_year As Double
        Dim house_month As Double
        Dim ry_price As Double
        Dim old_rent_all_kin As Double
        Dim old_rent_only_kin As Double
        Dim old_housing_costs_only_kin As Double
        Dim sche_val_all As Double
        Dim interest_rate_val As Double
        Dim pay_price As Double
        Dim kin_price As Double
        Dim kin_all_price As Double
        Dim kin_one_price As Double
        Dim tp As Double
        Dim sub_price As Double
        Dim pay_year_cnt As Double
        Dim age_val As Double
        Dim sell_year3 As Double
        Dim start_year As Double
        Dim end_year As Double
        Dim loop_year As Double
        Dim start_pay_year As Double
        Dim aid_price As Double
        Dim all_price As Double
        Dim rent_hosyu_price As Double
        Dim tikugokei_price As Double
        Dim all_ymonth_price As Double
        Dim old_rent_all_val As Double
        ' Running totals across all houses; they start at zero because they are locals.
        Dim fami_all_house_val As Double
        Dim fami_all_val As Double
        Dim old_rent_one_kin As Integer
        Dim old_housing_costs_one_kin As Integer
        ' Never assigned, so GetCellDisplayRectangle receives False.
        Dim cut_overflow As Boolean

        ' Saves the edit before anything reads the database.
        Emehousetbl3BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)

        ' The grid that raised the event.
        miud = CType(sender, DataGridView)

        ' Uses the current row rather than e.RowIndex to skip the blank entry row.
        If miud.CurrentRow.IsNewRow = False Then
            ' Column 28 supplies the house number when it holds a value; otherwise column 24 is
            ' used.
            If IsDBNull(miud.Item(28, e.RowIndex).Value) = True Then
                house_nom = miud.Item(24, e.RowIndex).Value
            Else
                house_nom = miud.Item(28, e.RowIndex).Value
            End If

            ' One of the four running-cost columns changed: columns 17–20 are summed, skipping
            ' nulls. Example: 10,000 + 5,000 + null + 3,000 gives 18,000.
            If miud.Columns(e.ColumnIndex).Name = "subinchouse_commonexpenses_colum" _
            Or miud.Columns(e.ColumnIndex).Name = "subinchouse_parkingfees_colum" _
            Or miud.Columns(e.ColumnIndex).Name = "subinchouse_propertytax_colum" _
            Or miud.Columns(e.ColumnIndex).Name = "subinchouse_insurace_colum" Then
                If IsDBNull(miud.Item(17, e.RowIndex).Value) = False Then
                    rent_one_all_price += miud.Item(17, e.RowIndex).Value
                End If

                If IsDBNull(miud.Item(18, e.RowIndex).Value) = False Then
                    rent_one_all_price += miud.Item(18, e.RowIndex).Value
                End If

                If IsDBNull(miud.Item(19, e.RowIndex).Value) = False Then
                    rent_one_all_price += miud.Item(19, e.RowIndex).Value
                End If

                If IsDBNull(miud.Item(20, e.RowIndex).Value) = False Then
                    rent_one_all_price += miud.Item(20, e.RowIndex).Value
                End If
                ' Writes the sum for this family, pattern and house number, then reloads the
                ' table.
                Eme_house_tbl3TableAdapter.all_expenses_up(rent_one_all_price, plan_sel_family_no.Text, sel_fami_pat_no.Text, house_nom)
                Eme_house_tbl3TableAdapter.Fill(MoneyDataSet.eme_house_tbl3, plan_sel_family_no.Text, sel_fami_pat_no.Text)
            End If

            '賃料、住宅費更新終了

            If miud.Columns(e.ColumnIndex).Name = "subinchouse_rentchangemno_colum" Then
                ' For the rent-change column on a "現在のまま" row, columns 22 and 23 are stored, a
                ' null becoming 0.
                If miud(0, e.RowIndex).Value = "現在のまま" Then

                    If Not IsDBNull(miud.Item(22, e.RowIndex).Value) Then
                        old_rent_one_kin = miud.Item(22, e.RowIndex).Value
                    Else
                        old_rent_one_kin = 0
                    End If

                    If Not IsDBNull(miud.Item(23, e.RowIndex).Value) Then
                        old_housing_costs_one_kin = miud.Item(23, e.RowIndex).Value
                    Else
                        old_housing_costs_one_kin = 0
                    End If

                    ' Writes both values for this house, then reloads.
                    Eme_house_tbl3TableAdapter.eme_house_val_up(old_rent_one_kin, old_housing_costs_one_kin, plan_sel_family_no.Text, sel_fami_pat_no.Text, house_nom)
                    Eme_house_tbl3TableAdapter.Fill(MoneyDataSet.eme_house_tbl3, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                End If
            End If

        End If

        ' Any of these columns triggers a full recompute of every house and the overall total.
        If miud.Columns(e.ColumnIndex).Name = "subinchouse_scheval_colum" Or miud.Columns(e.ColumnIndex).Name = "subinchouse_downpayment_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "subinchouse_interestrate_colum" Or miud.Columns(e.ColumnIndex).Name = "subinchouse_payyear_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "subinchouse_houserepmno_colum" Or miud.Columns(e.ColumnIndex).Name = "subinchouse_scheyear_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "subinchouse_commonexpenses_colum" Or miud.Columns(e.ColumnIndex).Name = "subinchouse_parkingfees_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "subinchouse_aidval_colum" Or miud.Columns(e.ColumnIndex).Name = "subinchouse_propertytax_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "subinchouse_insurace_colum" Or miud.Columns(e.ColumnIndex).Name = "subinchouse_rentchangemno_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "subinchouse_rent_colum" Or miud.Columns(e.ColumnIndex).Name = "subinchouse_housingcosts_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "subinchouse_mortgageremrate_colum" Then

            ' The rate comes from the first row; GetData(...).Item(0) throws if none exists.
            new_mark_tbl = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            new_mark_per = new_mark_tbl.Item(0).housing_up_per
            family_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' The base year is the base_date text before the first "/".
            base_date_ary = Split(family_pat_tbl.Item(0).base_date, "/")

            ' Read fresh from the database so the just-saved values are used.
            house_tbl = Eme_house_tbl3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

            If house_tbl.Rows.Count > 0 Then

                ' fami_all_val and fami_all_house_val keep adding across houses; house_all_val_ck
                ' and pay_price restart per house.
                For ret = 0 To (house_tbl.Rows.Count - 1)
                    house_all_val_ck = 0
                    pay_price = 0
                    ' Houses without a number are skipped.
                    If house_tbl.Item(ret).Ishouse_noNull = False Then

                        ' Despite their names, these locals hold: sell_year the down payment,
                        ' sell_month common expenses, sell_year2 parking fees, sell_month2
                        ' property tax, house_year2 insurance, house_month2 aid_val, house_year
                        ' house_all_val, house_month rent and ry_price housing_costs. A null
                        ' column becomes 0.
                        If house_tbl.Item(ret).Isdown_paymentNull = False Then
                            sell_year = house_tbl.Item(ret).down_payment
                        Else
                            sell_year = 0
                        End If

                        If house_tbl.Item(ret).Iscommon_expensesNull = False Then
                            sell_month = house_tbl.Item(ret).common_expenses
                        Else
                            sell_month = 0
                        End If

                        If house_tbl.Item(ret).Isparking_feesNull = False Then
                            sell_year2 = house_tbl.Item(ret).parking_fees
                        Else
                            sell_year2 = 0
                        End If

                        If house_tbl.Item(ret).Isproperty_taxNull = False Then
                            sell_month2 = house_tbl.Item(ret).property_tax
                        Else
                            sell_month2 = 0
                        End If

                        If house_tbl.Item(ret).IsinsuranceNull = False Then
                            house_year2 = house_tbl.Item(ret).insurance
                        Else
                            house_year2 = 0
                        End If

                        If house_tbl.Item(ret).Isaid_valNull = False Then
                            house_month2 = house_tbl.Item(ret).aid_val
                        Else
                            house_month2 = 0
                        End If

                        If house_tbl.Item(ret).Ishouse_all_valNull = False Then
                            house_year = house_tbl.Item(ret).house_all_val
                        Else
                            house_year = 0
                        End If

                        If house_tbl.Item(ret).IsrentNull = False Then
                            house_month = house_tbl.Item(ret).rent
                        Else
                            house_month = 0
                        End If

                        If house_tbl.Item(ret).Ishousing_costsNull = False Then
                            ry_price = house_tbl.Item(ret).housing_costs
                        Else
                            ry_price = 0
                        End If

                        ' A sche_year gives the years before the move. Without one, costs run to
                        ' the end year.
                        If house_tbl.Item(ret).Issche_yearNull = False Then
                            If house_tbl.Item(ret).Ishc_type_mnoNull = False Then
                                ' Rental type: rent and housing costs are counted for each year
                                ' before the move.
                                If house_tbl.Item(ret).hc_type_mno = "賃貸" Then

                                    start_year = CType(base_date_ary(0), Double)

                                    ' Example: base year 2024 and sche_year 3 give 2024–2026.
                                    end_year = CType(base_date_ary(0), Double) + house_tbl.Item(ret).sche_year - 1

                                    '完済していない場合
                                    If house_tbl.Item(ret).all_val > 0 Then

                                        ' Each year grows by (1 + rate/100)^(years since base).
                                        ' Example: rent 1,200,000 and rate 1 give 1,200,000 +
                                        ' 1,212,000 + 1,224,120 = 3,636,120. all_val must be
                                        ' present, since it is read without a null check.
                                        For loop_year = start_year To end_year
                                            '家賃値上げ予定年数
                                            age_val = loop_year - CType(base_date_ary(0), Double)

                                            '料金を上昇
                                            old_rent_only_kin = ((1 + (new_mark_per / 100)) ^ (age_val)) * house_month

                                            old_housing_costs_only_kin = ((1 + (new_mark_per / 100)) ^ (age_val)) * ry_price

                                            old_rent_all_kin = old_rent_only_kin + old_housing_costs_only_kin

                                            fami_all_val += old_rent_all_kin
                                            fami_all_house_val += old_rent_all_kin
                                            house_all_val_ck += old_rent_all_kin

                                        Next
                                    Else

                                        '完済している場合

                                        For loop_year = start_year To end_year

                                            ' all_val of zero or below: flat rent plus housing
                                            ' costs every year.
                                            old_rent_all_val = 0

                                            If house_tbl.Item(ret).IsrentNull = False Then
                                                old_rent_all_val += house_tbl.Item(ret).rent
                                            End If

                                            If house_tbl.Item(ret).Ishousing_costsNull = False Then
                                                old_rent_all_val += house_tbl.Item(ret).housing_costs
                                            End If

                                            fami_all_val += old_rent_all_val
                                            fami_all_house_val += old_rent_all_val
                                            house_all_val_ck += old_rent_all_val

                                        Next

                                    End If

                                Else
                                    '賃貸じゃない
                                    start_year = CType(base_date_ary(0), Double)

                                    ' Non-rental type: the loop adds zero, so these years
                                    ' contribute nothing.
                                    end_year = CType(base_date_ary(0), Double) + house_tbl.Item(ret).sche_year - 1

                                    For loop_year = start_year To end_year

                                        fami_all_val += 0
                                        fami_all_house_val += 0
                                        house_all_val_ck += 0
                                    Next

                                End If

                            Else

                                '賃貸じゃない
                                start_year = CType(base_date_ary(0), Double)
                                ' No type set: the same growing rent as the rental case, whatever
                                ' all_val holds.
                                end_year = CType(base_date_ary(0), Double) + house_tbl.Item(ret).sche_year - 1

                                For loop_year = start_year To end_year

                                    'まだ住宅入力がされていない
                                    age_val = loop_year - CType(base_date_ary(0), Double)

                                    '料金を上昇
                                    old_rent_only_kin = ((1 + (new_mark_per / 100)) ^ (age_val)) * house_month

                                    old_housing_costs_only_kin = ((1 + (new_mark_per / 100)) ^ (age_val)) * ry_price

                                    old_rent_all_kin = old_rent_only_kin + old_housing_costs_only_kin

                                    fami_all_val += old_rent_all_kin
                                    fami_all_house_val += old_rent_all_kin
                                    house_all_val_ck += old_rent_all_kin

                                Next

                            End If

                            ' After the move, all_val above zero selects the loan path.
                            If house_tbl.Item(ret).all_val > 0 Then

                                'スケジュール残額
                                If house_tbl.Item(ret).Issche_valNull = False Then
                                    ' Example: sche_val 35,000,000 minus a 5,000,000 down payment
                                    ' leaves 30,000,000. With no sche_val, the result is the
                                    ' negative down payment.
                                    sche_val_all = house_tbl.Item(ret).sche_val - sell_year
                                Else
                                    sche_val_all = -(sell_year)
                                End If

                                '利息率
                                If house_tbl.Item(ret).Isinterest_rateNull = False Then
                                    ' The rate in percent; null means 0.
                                    interest_rate_val = house_tbl.Item(ret).interest_rate
                                Else
                                    interest_rate_val = 0
                                End If

                                ' Both the repayment method and pay_year must exist; a pay_year of
                                ' 0 leaves pay_price at 0.
                                If house_tbl.Item(ret).Ishouse_rep_mnoNull = False And house_tbl.Item(ret).Ispay_yearNull = False Then
                                    ' "元利均等": Pmt gives the level yearly payment. Example:
                                    ' 30,000,000 at 1% over 35 years is about 1,020,000. "元金均等":
                                    ' principal/years plus interest on the full principal, e.g.
                                    ' 1,000,000 + 300,000 over 30 years.
                                    If house_tbl.Item(ret).house_rep_mno = "元利均等" And house_tbl.Item(ret).pay_year <> 0 Then

                                        'PMT(金利、期間、金額)
                                        '年間返済額
                                        pay_price = Pmt(interest_rate_val / 100, house_tbl.Item(ret).pay_year, -(sche_val_all))

                                    ElseIf house_tbl.Item(ret).house_rep_mno = "元金均等" And house_tbl.Item(ret).pay_year <> 0 Then

                                        'まずは元金計算
                                        '元金月返済額
                                        kin_price = ((sche_val_all) / (house_tbl.Item(ret).pay_year))

                                        '金利額
                                        kin_all_price = ((sche_val_all) * (interest_rate_val / 100))

                                        '利息月返済額
                                        '一年間の返済額

                                        pay_price = kin_price + kin_all_price

                                    End If

                                End If

                                '賃貸月末起算月
                                start_pay_year = CType(base_date_ary(0), Double) + house_tbl.Item(ret).sche_year

                                'イベント起算年
                                If house_tbl.Item(ret).Ispay_yearNull = False Then
                                    ' Loan years run while the year is below this bound. Example:
                                    ' start 2027 and pay_year 30 give 2057.
                                    pay_year_cnt = (start_pay_year + house_tbl.Item(ret).pay_year)
                                Else
                                    pay_year_cnt = start_pay_year
                                End If

                                ' The value returned for 本人 and 100 is the last calendar year.
                                age_val = CType(family_age_status_r("本人", 100), Double)

                                ' One pass per year from the move year to that end year.
                                For sell_year3 = start_pay_year To age_val

                                    ' Years since base, used as the growth exponent.
                                    tp = sell_year3 - CType(base_date_ary(0), Double)

                                    '0 初年度のみキャンペーンへりくだり数値を入れる

                                    If sell_year3 = start_pay_year Then '初年度
                                        ' Move year: the down payment and aid_val are taken, and
                                        ' property tax is left out.
                                        kin_one_price = 0
                                        If Not house_month2 = 0 Then
                                            aid_price = house_month2
                                        Else
                                            aid_price = 0
                                        End If
                                        sub_price = sell_year

                                    Else

                                        ' Later years: property tax is added and there is no down
                                        ' payment.
                                        sub_price = 0
                                        kin_one_price = sell_month2
                                        aid_price = 0

                                    End If

                                    ''家賃の上昇も加え

                                    all_ymonth_price = sell_month + sell_year2

                                    ' Common expenses plus parking, grown by years since base.
                                    ' Example: 300,000 at 1% five years on gives about 315,303.
                                    tikugokei_price = ((1 + (new_mark_per / 100)) ^ (tp)) * all_ymonth_price

                                    ' Adds property tax (later years) and insurance.
                                    all_price = tikugokei_price + kin_one_price + house_year2

                                    If house_tbl.Item(ret).Ishouse_rep_mnoNull = False Then

                                        ' Equal principal: interest is recomputed each year on the
                                        ' remaining balance, which then drops by one principal
                                        ' share. Example: 30,000,000 at 1% pays 1,300,000, then
                                        ' 1,290,000.
                                        If house_tbl.Item(ret).house_rep_mno = "元金均等" Then

                                            kin_all_price = ((sche_val_all) * (interest_rate_val / 100))

                                            pay_price = kin_price + kin_all_price

                                            '現在の本人支払い済み額を引く

                                            sche_val_all = sche_val_all - kin_price

                                        End If

                                    End If

                                    If house_tbl.Item(ret).Ismortgage_rem_rateNull = False Then

                                        ' The payment is scaled by mortgage_rem_rate percent.
                                        ' Example: 1,300,000 × 40 / 100 = 520,000. With no rate,
                                        ' the full payment counts.
                                        rent_hosyu_price = ((house_tbl.Item(ret).mortgage_rem_rate) * pay_price) / 100
                                    Else
                                        rent_hosyu_price = pay_price
                                    End If

                                    ' Years before the base year are not counted.
                                    If sell_year3 >= CType(base_date_ary(0), Double) Then

                                        ' Inside the loan term the scaled payment is added;
                                        ' afterwards only running costs and the move-year down
                                        ' payment.
                                        If pay_year_cnt > sell_year3 Then
                                            fami_all_val = fami_all_val + rent_hosyu_price + all_price + sub_price
                                            fami_all_house_val = fami_all_house_val + rent_hosyu_price + all_price + sub_price
                                            house_all_val_ck = house_all_val_ck + rent_hosyu_price + all_price + sub_price

                                        Else
                                            fami_all_val = fami_all_val + all_price + sub_price
                                            fami_all_house_val = fami_all_house_val + all_price + sub_price
                                            house_all_val_ck = house_all_val_ck + all_price + sub_price
                                        End If

                                    End If

                                Next

                            Else

                                '住宅ローンがすでに完済されている

                                'イベント起算年
                                start_pay_year = CType(base_date_ary(0), Double) + ((house_tbl.Item(ret).sche_year))

                                'イベント起算年
                                If house_tbl.Item(ret).Ispay_yearNull = False Then
                                    ' Paid-off path: the same bound is computed as on the loan
                                    ' path.
                                    pay_year_cnt = (start_pay_year + house_tbl.Item(ret).pay_year)
                                Else
                                    pay_year_cnt = start_pay_year
                                End If

                                ' Same end year as the loan path.
                                age_val = CType(family_age_status_r("本人", 100), Double)

                                ' Flat rent plus housing costs each year from the move year.
                                For sell_year3 = start_pay_year To age_val

                                    '完済しているのでローンは無し

                                    old_rent_all_val = 0

                                    If house_tbl.Item(ret).IsrentNull = False Then
                                        old_rent_all_val += house_tbl.Item(ret).rent
                                    End If

                                    If house_tbl.Item(ret).Ishousing_costsNull = False Then
                                        old_rent_all_val += house_tbl.Item(ret).housing_costs
                                    End If

                                    fami_all_val += old_rent_all_val
                                    fami_all_house_val += old_rent_all_val
                                    house_all_val_ck += old_rent_all_val

                                Next

                            End If

                        Else

                            '賃料が上昇する

                            If house_tbl.Item(ret).Ishc_type_mnoNull = False Then
                                ' No sche_year and a rental type: rent grows from the base year to
                                ' the end year.
                                If house_tbl.Item(ret).hc_type_mno = "賃貸" Then
                                    start_year = CType(base_date_ary(0), Double)
                                    ' VB evaluates a For loop's end value once, so reusing age_val
                                    ' as the exponent inside does not move the end.
                                    age_val = CType(family_age_status_r("本人", 100), Double)

                                    ' The loop variable overwrites the parking-fee copy, which
                                    ' this branch does not use.
                                    For sell_year2 = start_year To age_val

                                        '家賃値上げ予定年数
                                        age_val = sell_year2 - CType(base_date_ary(0), Double)

                                        '料金を上昇
                                        old_rent_only_kin = ((1 + (new_mark_per / 100)) ^ (age_val)) * house_month

                                        old_housing_costs_only_kin = ((1 + (new_mark_per / 100)) ^ (age_val)) * ry_price

                                        old_rent_all_kin = old_rent_only_kin + old_housing_costs_only_kin

                                        fami_all_val += old_rent_all_kin
                                        fami_all_house_val += old_rent_all_kin
                                        house_all_val_ck += old_rent_all_kin

                                    Next

                                Else

                                    ' Non-rental without sche_year: the loop adds nothing.
                                    start_year = CType(base_date_ary(0), Double)
                                    age_val = CType(family_age_status_r("本人", 100), Double)

                                    For sell_year2 = start_year To age_val

                                        ''まだ住宅入力がされていない

                                        fami_all_val += 0
                                        fami_all_house_val += 0
                                        house_all_val_ck += 0
                                    Next

                                End If
                            Else

                                ' No type and no sche_year: growing rent, as in the rental case.
                                start_year = CType(base_date_ary(0), Double)
                                age_val = CType(family_age_status_r("本人", 100), Double)

                                ' The end year is fixed at loop start, although age_val is
                                ' reassigned inside.
                                For sell_year2 = start_year To age_val

                                    'まだ住宅入力がされていない

                                    'まだ住宅入力がされていない
                                    age_val = sell_year2 - CType(base_date_ary(0), Double)

                                    '料金を上昇
                                    old_rent_only_kin = ((1 + (new_mark_per / 100)) ^ (age_val)) * house_month

                                    old_housing_costs_only_kin = ((1 + (new_mark_per / 100)) ^ (age_val)) * ry_price

                                    old_rent_all_kin = old_rent_only_kin + old_housing_costs_only_kin

                                    fami_all_val += old_rent_all_kin
                                    fami_all_house_val += old_rent_all_kin
                                    house_all_val_ck += old_rent_all_kin

                                Next

                            End If

                        End If

                    End If
                    ' Stores each house's total and reloads.
                    If house_tbl.Item(ret).Ishouse_noNull = False Then

                        Eme_house_tbl3TableAdapter.all_val_up(house_all_val_ck, plan_sel_family_no.Text, sel_fami_pat_no.Text, house_tbl.Item(ret).house_no)
                        Eme_house_tbl3TableAdapter.Fill(MoneyDataSet.eme_house_tbl3, plan_sel_family_no.Text, sel_fami_pat_no.Text)

                    End If

                Next

            End If

            ' Rounded away from zero for display.
            subinc_house_all.Text = Math.Round(fami_all_val, 0, MidpointRounding.AwayFromZero)

            ' The overall figure is stored unrounded.
            Emergency_pat_tbl3TableAdapter.housing_all_up(fami_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text)

        End If

        '総額更新終了
        Emehousetbl3BindingSource.Sort = "id asc"
        ' Reloads once more after the sort is set.
        Eme_house_tbl3TableAdapter.Fill(MoneyDataSet.eme_house_tbl3, plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim column As Integer = e.ColumnIndex
        Dim Row As Integer = e.RowIndex
        ' Cell rectangle after the reload; overflow is not cut.
        Dim dirtyCellRect As Rectangle = miud.GetCellDisplayRectangle(column, Row, cut_overflow)
        ' Scrolls the surrounding panel by that rectangle's position.
        subinc_house_all_panels.AutoScrollPosition = New Point(dirtyCellRect.X, dirtyCellRect.Y)
    End Sub

    ''' <summary>
    ''' Ten-row cap: with ten saved rows RowCount is 11, and the entry row at index 10 is refused.
    ''' </summary>
    Private Sub subinc_durable_goods_datalist_CellBeginEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles subinc_durable_goods_datalist.CellBeginEdit
        If subinc_durable_goods_datalist.RowCount >= 11 And e.RowIndex >= 10 Then
            MessageBox.Show("配偶者就労不能の場合の耐久消費財情報は10件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Five numeric columns after the item name.
    ''' </summary>
    Private Sub subinc_durable_goods_datalist_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_durable_goods_datalist.CellEnter

        ' Matches the Disable columns.
        Dim rset_cells() As Integer = {1, 2, 3, 4, 5}
        obj.RSet(subinc_durable_goods_datalist, rset_cells)

        Select Case e.ColumnIndex
            Case 0 '　　　　　　　　項目
                'かな漢字
                subinc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 1 '　　　　　　　　無し
                subinc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 2 '　　　　　　　　無し
                subinc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 3 '　　　　　　　　無し
                subinc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 4 '　　　　　　　　ひょうじじかん
                subinc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 5 '　　　　　　　　役割
                subinc_durable_goods_datalist.ImeMode = Windows.Forms.ImeMode.Disable
        End Select

    End Sub

    ''' <summary>
    ''' Free-text combo step for the item name, then numeric checks.
    ''' </summary>
    Private Sub subinc_durable_goods_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles subinc_durable_goods_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Keyed to subincdurablegoods_name_colum being a combo column.
        If dgv.Columns(e.ColumnIndex).Name = "subincdurablegoods_name_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim col As DataGridViewComboBoxColumn = _
                DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' New names are added once to the shared list.
            If Not col.Items.Contains(e.FormattedValue) Then
                col.Items.Add(e.FormattedValue)
            End If
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If
        ' Checks run only on non-empty text.
        Dim rtn As String
        rtn = e.FormattedValue.ToString()
        '空白なら戻る
        If rtn = "" Then
            Exit Sub
        End If

        ' Every numeric column uses NumCk.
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
    ''' Keys, emergency pattern 4, and a durable goods number equal to the grid position plus one.
    ''' </summary>
    Private Sub subinc_durable_goods_datalist_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles subinc_durable_goods_datalist.DefaultValuesNeeded

        e.Row.Cells("subincdurablegoods_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("subincdurablegoods_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        ' Marks rows with emergency pattern number 4.
        e.Row.Cells("subincdurablegoods_emergency_pat_no_colum").Value = 4
        ' Row index 0 gets number 1.
        e.Row.Cells("DurablegoodsnoDataGridViewTextBoxColumn4").Value = e.Row.Index + 1

    End Sub

    ''' <summary>
    ''' Saves, recomputes the totals if a purchase-related column changed, then reloads.
    ''' </summary>
    Private Sub subinc_durable_goods_datalist_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_durable_goods_datalist.CellEndEdit

        ' Save precedes the fresh read below.
        Me.Emeduragoodstbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        'オブジェクトdgvにsenderを格納
        Dim dgv As DataGridView = CType(sender, DataGridView)

        '耐久消費財【購入見込月】,【耐久度消失年齢】,【消失タイミング】【購入予算（税込）】ですか？
        If dgv.Columns(e.ColumnIndex).Name = "subincdurablegoods_buyschetime_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "subincdurablegoods_consendage_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "subincdurablegoods_constiming_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "subincdurablegoods_buybudget_colum" Then

            'yyyy/MM形式の基準日取得
            Dim fam_pat_tbltable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            ' The base year is the text before the first "/".
            Dim base_date_array As String() = Split(fam_pat_tbltable(0).base_date, "/")

            Dim increase_budget_pay_tbl = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            ' Rate of increase from the first increase-budget row.
            Dim durable_goods_ip_per As Decimal = increase_budget_pay_tbl(0).durable_goods_ip_per

            ' Read from the database so the saved edit is seen.
            Dim eme_dura_goods_tbl_by2 = Eme_dura_goods_tbl3TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            Dim out_come As Double
            Dim tot_ech_yy_row As Double

            ' out_come sums grown prices across all rows.
            If eme_dura_goods_tbl_by2.Rows.Count > 0 Then
                For i = 0 To eme_dura_goods_tbl_by2.Rows.Count - 1
                    ' Rows need both a purchase time and a budget.
                    If Not eme_dura_goods_tbl_by2.Item(i).Isbuy_sche_timeNull And Not eme_dura_goods_tbl_by2.Item(i).Isbuy_budgetNull Then
                        tot_ech_yy_row = 0
                        '購入見込の年齢の取得  基準日の年＋購入見込月）
                        Dim buy_sche_val = CDbl(base_date_array(0)) + eme_dura_goods_tbl_by2.Item(i).buy_sche_time

                        '消失年齢取得() 無い場合は（購入見込年齢の取得)）
                        Dim cons_end_val As Double
                        ' With an end age, the end year is the value family_age_status_r returns
                        ' for 本人 and that age.
                        If Not eme_dura_goods_tbl_by2.Item(i).Iscons_endageNull Then
                            cons_end_val = CDbl(family_age_status_r("本人", eme_dura_goods_tbl_by2.Item(i).cons_endage))
                        Else
                            cons_end_val = buy_sche_val
                        End If

                        '消失タイミング  無い場合、１
                        Dim cons_timing_val As Integer
                        ' A null or zero timing means one purchase: step 1 and the end set to the
                        ' start.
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

                        ' Example: base 2024, buy_sche_time 2, end 2035, timing 5 give 2026 and
                        ' 2031.
                        For j = buy_sche_val To cons_end_val Step cons_timing_val
                            'Math.Pow(1 + 上昇率 / 100, 経過年）＊ 購入予算（税込）
                            Dim tot_ech_yy As Double
                            Dim dura_goods_val As Integer
                            ' Budget 300,000 at 2% gives 312,120 in 2026 and about 344,606 in
                            ' 2031, about 656,726 in all.
                            tot_ech_yy = Math.Pow((1 + (CDec(durable_goods_ip_per) / 100)), j - CDbl(base_date_array(0))) * eme_dura_goods_tbl_by2.Item(i).buy_budget
                            ' Stored in an Integer, so the budget is rounded to a whole number.
                            dura_goods_val = eme_dura_goods_tbl_by2.Item(i).buy_budget

                            '耐久消費財項目ごとに計算した合計価格
                            out_come += tot_ech_yy
                            ' Ungrown budgets are summed per row: two purchases of 300,000 give
                            ' 600,000.
                            tot_ech_yy_row += dura_goods_val
                        Next

                        ' Stores the row's ungrown total by durable goods number.
                        Eme_dura_goods_tbl3TableAdapter.buy_val_up(CInt(tot_ech_yy_row), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_dura_goods_tbl_by2.Item(i).durable_goods_no)
                    End If
                Next
            End If

            ' The grown total is rounded away from zero.
            subinc_durable_goods_all.Text = Math.Round(out_come, 0, MidpointRounding.AwayFromZero)
            ' The same rounded total is stored for the plan.
            Emergency_pat_tbl3TableAdapter.durable_goods_all_up(Math.Round(out_come, 0, MidpointRounding.AwayFromZero), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        End If

        '耐久消費財データセット【eme_dura_goods_tbl3】再抽出
        Eme_dura_goods_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_dura_goods_tbl3, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

    End Sub

    ''' <summary>
    ''' Eight-row cap: with eight saved rows RowCount is 9, and the entry row at index 8 is refused.
    ''' </summary>
    Private Sub subinc_leisure_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles subinc_leisure_datalist.CellBeginEdit
        If subinc_leisure_datalist.RowCount >= 9 And e.RowIndex >= 8 Then
            MessageBox.Show("配偶者就労不能の場合のレジャー資金情報は8件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Five numeric columns after the name.
    ''' </summary>
    Private Sub subinc_leisure_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_leisure_datalist.CellEnter
        ' Matches the Disable columns.
        Dim integers() As Integer = {1, 2, 3, 4, 5}
        Call obj.RSet(subinc_leisure_datalist, integers)
        Select Case e.ColumnIndex
            Case 0      'レジャー資金
                Me.subinc_leisure_datalist.ImeMode = ImeMode.Hiragana
            Case 1      '購入予定年次 
                Me.subinc_leisure_datalist.ImeMode = ImeMode.Disable
            Case 2      '継続終了年度
                Me.subinc_leisure_datalist.ImeMode = ImeMode.Disable
            Case 3      '購入時期
                Me.subinc_leisure_datalist.ImeMode = ImeMode.Disable
            Case 4      '1単位又は1回あたりの予算額
                Me.subinc_leisure_datalist.ImeMode = ImeMode.Disable
            Case 5      '購入予算計
                Me.subinc_leisure_datalist.ImeMode = ImeMode.Disable
        End Select

    End Sub

    ''' <summary>
    ''' Free-text combo step for the leisure name, then numeric checks.
    ''' </summary>
    Private Sub subinc_leisure_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles subinc_leisure_datalist.CellValidating
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Keyed to subincleisure_name_colum being a combo column.
        If dgv.Columns(e.ColumnIndex).Name = "subincleisure_name_colum" AndAlso TypeOf dgv.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
            Dim col As DataGridViewComboBoxColumn = _
                DirectCast(dgv.Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
            ' New names are added once.
            If Not col.Items.Contains(e.FormattedValue) Then
                col.Items.Add(e.FormattedValue)
            End If
            dgv(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If

        Dim rtn As String
        ' Checks apply only to non-empty text.
        rtn = e.FormattedValue.ToString()
        '空白なら戻る
        If rtn = "" Then
            Exit Sub
        End If
        ' All numeric columns use NumCk.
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
    ''' Keys, emergency pattern 4, and number = grid position + 1.
    ''' </summary>
    Private Sub subinc_leisure_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles subinc_leisure_datalist.DefaultValuesNeeded
        e.Row.Cells("subincleisure_family_no_colum").Value = Me.plan_sel_family_no.Text
        e.Row.Cells("subincleisure_fami_pat_no_colum").Value = Me.sel_fami_pat_no.Text
        ' Marks rows with emergency pattern 4.
        e.Row.Cells("subincleisure_emergency_pat_no_colum").Value = 4
        e.Row.Cells("LeisurenoDataGridViewTextBoxColumn4").Value = e.Row.Index + 1

    End Sub

    ''' <summary>
    ''' Same flow as durable goods, using the leisure rate and tables.
    ''' </summary>
    Private Sub subinc_leisure_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_leisure_datalist.CellEndEdit
        Me.Emeleisuretbl3BindingSource.EndEdit()
        ' Save first.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim buy_val_over_all As Double
        ' Only purchase-related columns trigger a recompute.
        If dgv.Columns(e.ColumnIndex).Name = "subincleisure_buyschetime_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "subincleisure_consendage_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "subincleisure_constiming_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "subincleisure_buybudget_colum" Then

            Dim fam_pat_tabledatatable1 As MONEY_BALANCE_PLANNING.MoneyDataSet.fam_pat_tblDataTable
            fam_pat_tabledatatable1 = _
                Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' The base year as text.
            Dim sp_base_date() As String = Split(fam_pat_tabledatatable1(0).base_date, "/")

            Dim incbudgetpaytbl1 As MONEY_BALANCE_PLANNING.MoneyDataSet.increase_budget_pay_tblDataTable
            incbudgetpaytbl1 = _
                Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Rate from the first increase-budget row.
            Dim leisure_up_per As Decimal = incbudgetpaytbl1(0).leisure_up_per

            Dim eme_leisuretbl1lke1 As MoneyDataSet.eme_leisure_tbl3DataTable
            eme_leisuretbl1lke1 = _
                Eme_leisure_tbl3TableAdapter.GetData(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)
            ' Sums grown prices across rows.
            If eme_leisuretbl1lke1.Rows.Count > 0 Then
                For i As Integer = 0 To eme_leisuretbl1lke1.Rows.Count - 1
                    ' Needs a purchase time and a budget.
                    If eme_leisuretbl1lke1(i).Isbuy_sche_timeNull = False And eme_leisuretbl1lke1(i).Isbuy_budgetNull = False Then

                        Dim buy_val_of As Double = 0
                        ' VB adds the base-year text and the number numerically, so "2024" plus 2
                        ' gives 2026.
                        Dim target_buy_start As Double = sp_base_date(0) + eme_leisuretbl1lke1(i).buy_sche_time
                        Dim target_buy_end As Double
                        Dim target_buy_intvals As Integer
                        ' End year from family_age_status_r, or the start year when there is no
                        ' end age.
                        If eme_leisuretbl1lke1(i).Iscons_endageNull = False Then
                            target_buy_end = family_age_status_r("本人", eme_leisuretbl1lke1(i).cons_endage)
                        Else
                            target_buy_end = target_buy_start
                        End If
                        ' Null or zero timing: one purchase.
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
                        ' Same purchase years as the durable goods example.
                        For v1_2 = target_buy_start To target_buy_end Step target_buy_intvals
                            '購入時の価格
                            Dim buy_val_of_k As Double = _
                                (1 + leisure_up_per / 100) ^ (v1_2 - sp_base_date(0)) * _
                                eme_leisuretbl1lke1(i).buy_budget
                            ' Adds the grown price to the overall sum.
                            buy_val_over_all = buy_val_over_all + buy_val_of_k
                            ' Ungrown budget, rounded by CInt.
                            buy_val_of = buy_val_of + CInt(eme_leisuretbl1lke1(i).buy_budget)

                        Next
                        ' Stores the row total by leisure number.
                        Eme_leisure_tbl3TableAdapter.buy_val_up(buy_val_of, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_leisuretbl1lke1(i).leisure_no)
                    End If
                Next
            End If
            ' Rounded away from zero.
            Me.subinc_leisure_all.Text = Math.Round(buy_val_over_all, 0, MidpointRounding.AwayFromZero)
            ' The rounded total is stored.
            Emergency_pat_tbl3TableAdapter.leisure_all_up(Math.Round(buy_val_over_all, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If
        ' Always reloads at the end.
        Me.Eme_leisure_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_leisure_tbl3, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)

    End Sub

    ''' <summary>
    ''' Both columns are numeric.
    ''' </summary>
    Private Sub subinc_second_life_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_second_life_datalist.CellEnter
        ' Both columns are passed.
        Dim integers() As Integer = {0, 1}
        Call obj.RSet(subinc_second_life_datalist, integers)
        Select Case e.ColumnIndex
            Case 0
                Me.subinc_second_life_datalist.ImeMode = ImeMode.Disable
            Case 1
                Me.subinc_second_life_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

    ''' <summary>
    ''' Both columns use NumCk once non-empty.
    ''' </summary>
    Private Sub subinc_second_life_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles subinc_second_life_datalist.CellValidating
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
    ''' Keys and emergency pattern 4; no row number is set.
    ''' </summary>
    Private Sub subinc_second_life_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles subinc_second_life_datalist.DefaultValuesNeeded
        e.Row.Cells("subincsecondlife_family_no_colum").Value = Me.plan_sel_family_no.Text
        e.Row.Cells("subincsecondlife_fami_pat_no_colum").Value = Me.sel_fami_pat_no.Text
        e.Row.Cells("subincsecondlife_emergency_pat_no_colum").Value = 4

    End Sub

    ''' <summary>
    ''' Saves and reloads before recomputing.
    ''' </summary>
    Private Sub subinc_second_life_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_second_life_datalist.CellEndEdit
        Me.Emesecondlifetbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Reloads before the recompute, unlike the other two handlers.
        Me.Eme_second_life_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_second_life_tbl3, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim buy_val_of As Double
        ' Start age or added cost edits trigger the recompute.
        If dgv.Columns(e.ColumnIndex).Name = "subincsecondlife_yutoristartage_colum" Or _
            dgv.Columns(e.ColumnIndex).Name = "subincsecondlife_addlivcost_colum" Then

            Dim fam_pat_tabledatatable1 As MONEY_BALANCE_PLANNING.MoneyDataSet.fam_pat_tblDataTable
            fam_pat_tabledatatable1 = _
                Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            Dim sp_base_date() As String = Split(fam_pat_tabledatatable1(0).base_date, "/")
            Dim incbudgetpaytbl1 As MONEY_BALANCE_PLANNING.MoneyDataSet.increase_budget_pay_tblDataTable
            incbudgetpaytbl1 = _
                Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Rate from the first increase-budget row.
            Dim payment_up_per As Decimal = incbudgetpaytbl1(0).payment_up_per

            Dim eme_secondtbl2CP As MoneyDataSet.eme_second_life_tbl3DataTable
            eme_secondtbl2CP = _
                Eme_second_life_tbl3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Sums across rows.
            If eme_secondtbl2CP.Rows.Count > 0 Then
                For i As Integer = 0 To eme_secondtbl2CP.Rows.Count - 1
                    ' Needs both a start age and a cost.
                    If eme_secondtbl2CP(i).Isyutori_start_ageNull = False And eme_secondtbl2CP(i).Isadd_liv_costNull = False Then

                        ' The start year as returned for 本人 and the start age.
                        Dim yt_age_start As Double = family_age_status_r("本人", eme_secondtbl2CP(i).yutori_start_age)
                        ' The end year as returned for 本人 and 100.
                        Dim age_end As Double = family_age_status_r("本人", 100)
                        ' One pass per year.
                        For v1_2 = yt_age_start To age_end Step 1
                            ' Years since base.
                            Dim k1 As Double = v1_2 - sp_base_date(0)
                            Dim buy_val_of_k As Double = _
                                (1 + payment_up_per / 100) ^ k1 * _
                                eme_secondtbl2CP(i).add_liv_cost
                            ' Years before base are skipped. Example: 600,000 at 1% gives 600,000,
                            ' then 606,000.
                            If v1_2 >= sp_base_date(0) Then
                                buy_val_of = buy_val_of + buy_val_of_k
                            End If
                        Next
                    End If
                Next
            End If
            ' Rounded for display.
            Me.subinc_second_life_all.Text = Math.Round(buy_val_of, 0, MidpointRounding.AwayFromZero)
            ' Stores the rounded total; no per-row value is written.
            Emergency_pat_tbl3TableAdapter.second_life_all_up(Math.Round(buy_val_of, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If

    End Sub

#End Region

#Region "本人就労不能　お子様への援助"
    ''' <summary>
    ''' Only the three numeric columns are checked.
    ''' </summary>
    Private Sub maininc_child_mar_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maininc_child_mar_datalist.CellValidating

        Dim ic As String
        ic = e.FormattedValue.ToString()

        ' Empty text skips the checks.
        If ic <> "" Then
            Select Case e.ColumnIndex

                Case 0

                Case 1

                    Call obj.NumCk(ic, e)

                Case 2

                    Call obj.NumCk(ic, e)

                Case 3

                    Call obj.NumCk(ic, e)

            End Select

        End If
    End Sub

#End Region

End Class
