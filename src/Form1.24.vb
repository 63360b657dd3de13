' Maintains the per-house table of an emergency plan in a grid, for the family number and pattern
' number held in the plan_sel_family_no and sel_fami_pat_no text boxes. CellBeginEdit locks cells
' and limits the grid to three entries, DefaultValuesNeeded stamps the plan keys and a house
' number onto new rows, and CellEnter switches the IME per column. CellEndEdit saves the edit and
' reloads the table. It can then rewrite a row's expense sum or its current rent and recompute
' each house's projected housing cost year by year. The per-house results and their grand total
' are written back through the table adapters, and the total is shown in maineme_house_all.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid bound through EmehousetblBindingSource. Its cells are read by fixed column index in the
    ''' handlers below, so reordering columns changes which values they use.
    ''' </summary>
    Friend WithEvents maineme_house_datalist As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shows the grand housing total rounded to a whole number after a recalculation in
    ''' CellEndEdit.
    ''' </summary>
    Friend WithEvents maineme_house_all As System.Windows.Forms.TextBox
    ''' <summary>
    ''' EndEdit on this source pushes the pending cell value into the DataSet before it is saved,
    ''' and its Sort is reset to ascending id after each edit.
    ''' </summary>
    Friend WithEvents EmehousetblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Reloads eme_house_tbl filtered by family and pattern number, and runs the per-house updates
    ''' all_expenses_up, eme_house_val_up and all_val_up keyed by family, pattern and house number.
    ''' </summary>
    Friend WithEvents Eme_house_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_house_tblTableAdapter
    ''' <summary>
    ''' Used only to store the unrounded grand housing total on the emergency pattern through
    ''' housing_all_up.
    ''' </summary>
    Friend WithEvents Emergency_pat_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.emergency_pat_tblTableAdapter
    ''' <summary>
    ''' Scrollable container holding the grid. CellEndEdit moves its scroll position to the cell
    ''' just edited, because the refills reset the view.
    ''' </summary>
    Friend WithEvents maineme_house_all_panels As System.Windows.Forms.Panel
    ''' <summary>
    ''' Combo column in grid column 0. Choosing "現在のまま" copies the current rent and housing cost
    ''' into the row and locks columns 1 and 2 of the first row.
    ''' </summary>
    Friend WithEvents mainemehouse_rentchangemno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents mainemehouse_rent_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_housingcosts_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_mortgageremrate_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_scheyear_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_scheval_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_downpayment_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Repayment method combo. "元利均等" is priced with Pmt, and "元金均等" uses an equal principal share
    ''' plus interest on the remaining balance.
    ''' </summary>
    Friend WithEvents mainemehouse_houserepmno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents mainemehouse_payyear_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_interestrate_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_aidval_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_propertytax_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_parkingfees_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_commonexpenses_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_insurance_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This and the next two key columns are prefilled by DefaultValuesNeeded, so new rows belong
    ''' to the selected family and pattern.
    ''' </summary>
    Friend WithEvents mainemehouse_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainemehouse_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents house_all_val As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Runs after every committed cell edit. It saves first, then applies the per-row rules, then
    ''' recomputes every house when a cost-related column changed. It finishes with a re-sort, a
    ''' refill and a scroll back to the edited cell. Every Fill and query parses the two key text
    ''' boxes with CType, so both must hold integers.
    ''' </summary>
    Private Sub maineme_house_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_house_datalist.CellEndEdit
        ' Without this EndEdit the value just typed would still sit in the binding source and
        ' UpdateAll would not save it.
        EmehousetblBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)
        ' Reloads the table so the cell reads below see the saved row, including any values the
        ' database filled in.
        Me.Eme_house_tblTableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

        Dim DataGridView As DataGridView = CType(sender, DataGridView)
        ' Skips the per-row rules for the placeholder new row, which has no saved house yet.
        If DataGridView.CurrentRow.IsNewRow = False Then
            Dim all_exp As Integer
            Dim house_no As Integer
            ' The house key comes from column 28 when set, otherwise from column 24. It selects
            ' the database row for the two updates below.
            If Not IsDBNull(DataGridView.Item(28, e.RowIndex).Value) Then
                house_no = DataGridView.Item(28, e.RowIndex).Value
            Else
                house_no = DataGridView.Item(24, e.RowIndex).Value
            End If
            ' When one of the four running-cost columns changes, columns 17 to 20 are summed with
            ' nulls counted as zero. For example, 5000, 3000, null and 2000 give 10000, which is
            ' stored through all_expenses_up. The sum is an Integer, so fractional amounts are
            ' rounded on assignment.
            If DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_commonexpenses_colum" Or _
                DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_parkingfees_colum" Or _
                DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_propertytax_colum" Or _
                DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_insurance_colum" Then
                If Not IsDBNull(DataGridView.Item(17, e.RowIndex).Value) Then
                    all_exp += DataGridView.Item(17, e.RowIndex).Value
                End If
                If Not IsDBNull(DataGridView.Item(18, e.RowIndex).Value) Then
                    all_exp += DataGridView.Item(18, e.RowIndex).Value
                End If
                If Not IsDBNull(DataGridView.Item(19, e.RowIndex).Value) Then
                    all_exp += DataGridView.Item(19, e.RowIndex).Value
                End If
                If Not IsDBNull(DataGridView.Item(20, e.RowIndex).Value) Then
                    all_exp += DataGridView.Item(20, e.RowIndex).Value
                End If
                Me.Eme_house_tblTableAdapter.all_expenses_up(all_exp, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer), house_no)
                ' Refills so the grid shows the expense sum just written.
                Me.Eme_house_tblTableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            End If

            ' Only the column 0 combo triggers this. Picking "現在のまま" reads the current rent and
            ' housing cost from columns 22 and 23, treating null as 0, and writes them to this
            ' house through eme_house_val_up.
            If DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_rentchangemno_colum" Then '現在のまま
                If DataGridView.Item(0, e.RowIndex).Value = "現在のまま" Then
                    '現在の賃貸契約情報
                    Dim rent_now As Integer
                    If Not IsDBNull(DataGridView.Item(22, e.RowIndex).Value) Then
                        rent_now = DataGridView.Item(22, e.RowIndex).Value
                    Else
                        rent_now = 0
                    End If
                    Dim h_cost_now As Integer
                    If Not IsDBNull(DataGridView.Item(23, e.RowIndex).Value) Then
                        h_cost_now = DataGridView.Item(23, e.RowIndex).Value
                    Else
                        h_cost_now = 0
                    End If
                    Me.Eme_house_tblTableAdapter.eme_house_val_up(rent_now, h_cost_now, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer), house_no)
                    Me.Eme_house_tblTableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                End If
            End If
        End If

        ' Any of these fifteen columns starts a full recalculation of every house, not just the
        ' edited one. This check sits outside the new-row test, so it also runs for the
        ' placeholder row.
        If DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_scheval_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_downpayment_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_interestrate_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_payyear_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_houserepmno_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_scheyear_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_commonexpenses_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_parkingfees_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_aidval_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_propertytax_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_insurance_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_rentchangemno_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_rent_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_housingcosts_colum" Or _
            DataGridView.Columns(e.ColumnIndex).Name = "mainemehouse_mortgageremrate_colum" Then

            ' The yearly housing growth percentage comes from the first row of the plan's increase
            ' budget table, so that table must hold at least one row for this plan. A value of 2
            ' means costs grow by a factor of 1.02 per year.
            Dim tbl_fill As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            Dim house_up As Decimal = tbl_fill(0).housing_up_per
            ' The plan's base_date is split on "/" and its first field is used as the base year B
            ' in every loop below.
            Dim tbl_fill_fam As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            Dim year_tmp As String()
            year_tmp = Split(tbl_fill_fam(0).base_date, "/")
            '家賃合計
            Dim house_budget_all As Double = 0
            ' Reads the house rows fresh from the database rather than from the grid, so the
            ' totals use saved values only.
            Dim tbl_fill_house As moneyDataSet.eme_house_tblDataTable = Eme_house_tblTableAdapter.GetData(CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
            Dim house_ro As Integer
            If tbl_fill_house.Rows.Count > 0 Then
                For house_ro = 0 To tbl_fill_house.Rows.Count - 1
                    ' Per-house total, reset for each row and written back to that house at the
                    ' end of the iteration.
                    Dim house_all_val_3 As Double
                    house_all_val_3 = 0

                    ' Rows with no house number add nothing to either total and get no per-house
                    ' update.
                    If Not tbl_fill_house(house_ro).Ishouse_noNull Then '家番号
                        ' Each optional money field below is read as 0 when null, so missing
                        ' inputs simply drop out of the sums.
                        Dim down_payment As Double
                        If Not tbl_fill_house(house_ro).Isdown_paymentNull Then '頭金
                            down_payment = tbl_fill_house(house_ro).down_payment
                        Else
                            down_payment = 0
                        End If
                        Dim common_expenses As Double
                        If Not tbl_fill_house(house_ro).Iscommon_expensesNull Then '共益費
                            common_expenses = tbl_fill_house(house_ro).common_expenses
                        Else
                            common_expenses = 0
                        End If
                        Dim parking_fees As Double
                        If Not tbl_fill_house(house_ro).Isparking_feesNull Then '駐車場代
                            parking_fees = tbl_fill_house(house_ro).parking_fees
                        Else
                            parking_fees = 0
                        End If
                        Dim property_tax As Double
                        If Not tbl_fill_house(house_ro).Isproperty_taxNull Then '固定資産税
                            property_tax = tbl_fill_house(house_ro).property_tax
                        Else
                            property_tax = 0
                        End If
                        Dim insurance As Double
                        If Not tbl_fill_house(house_ro).IsinsuranceNull Then '火災保険料
                            insurance = tbl_fill_house(house_ro).insurance
                        Else
                            insurance = 0
                        End If
                        Dim aid_val As Double
                        If Not tbl_fill_house(house_ro).Isaid_valNull Then '取得税
                            aid_val = tbl_fill_house(house_ro).aid_val
                        Else
                            aid_val = 0
                        End If
                        Dim house_all_val As Double
                        If Not tbl_fill_house(house_ro).Ishouse_all_valNull Then '資産評価額
                            house_all_val = tbl_fill_house(house_ro).house_all_val
                        Else
                            house_all_val = 0
                        End If
                        Dim rent As Double
                        If Not tbl_fill_house(house_ro).IsrentNull Then '賃料
                            rent = tbl_fill_house(house_ro).rent
                        Else
                            rent = 0
                        End If
                        Dim housing_costs As Double
                        If Not tbl_fill_house(house_ro).Ishousing_costsNull Then '住宅費
                            housing_costs = tbl_fill_house(house_ro).housing_costs
                        Else
                            housing_costs = 0
                        End If

                        ' With a scheduled year S, years B to B+S-1 are the period before the
                        ' move. Years from B+S up to the family_age_status_r result belong to the
                        ' house itself.
                        If Not tbl_fill_house(house_ro).Issche_yearNull Then '予定年
                            If Not tbl_fill_house(house_ro).Ishc_type_mnoNull Then '賃貸・所有
                                ' For a rented row whose all_val is above zero, rent plus housing
                                ' costs grow by the growth rate. For example, rent 100000, costs
                                ' 20000, growth 2 and S of 3 give 120000, 122400 and 124848,
                                ' adding 367248.
                                If tbl_fill_house(house_ro).hc_type_mno = "賃貸" Then
                                    Dim ins_s_year_b As Double = CDbl(year_tmp(0))
                                    Dim ins_e_year_b As Double = CDbl(year_tmp(0)) + tbl_fill_house(house_ro).sche_year - 1
                                    If tbl_fill_house(house_ro).all_val > 0 Then
                                        For sche_year_b = ins_s_year_b To ins_e_year_b
                                            Dim sche_val_t As Double = sche_year_b - CDbl(year_tmp(0))
                                            Dim sel_res1 As Double
                                            Dim sel_res2 As Double
                                            sel_res1 = (1 + (house_up / 100)) ^ (sche_val_t) * rent
                                            sel_res2 = (1 + (house_up / 100)) ^ (sche_val_t) * housing_costs
                                            Dim sel_res3 As Double = sel_res1 + sel_res2
                                            house_budget_all += sel_res3
                                            house_all_val_3 += sel_res3
                                        Next

                                    Else

                                        ' With all_val at zero or below, rent plus housing costs
                                        ' are added flat each year with no growth.
                                        For sche_year_b = ins_s_year_b To ins_e_year_b
                                            Dim any_val As Double = 0
                                            If Not tbl_fill_house(house_ro).IsrentNull Then
                                                any_val += tbl_fill_house(house_ro).rent
                                            End If
                                            If Not tbl_fill_house(house_ro).Ishousing_costsNull Then
                                                any_val += tbl_fill_house(house_ro).housing_costs
                                            End If

                                            house_budget_all += any_val
                                            house_all_val_3 += any_val
                                        Next
                                    End If

                                Else
                                    '所有
                                    Dim ins_s_year_b As Double = CDbl(year_tmp(0))
                                    Dim ins_e_year_b As Double = CDbl(year_tmp(0)) + tbl_fill_house(house_ro).sche_year - 1
                                    For sche_year_b = ins_s_year_b To ins_e_year_b
                                        Dim any_val As Double = 0

                                        house_budget_all += any_val
                                        house_all_val_3 += any_val
                                    Next
                                End If
                            Else
                                ' A row with no rent or own type is treated like a growing rent
                                ' for the period before the move.
                                Dim ins_s_year_b As Double = CDbl(year_tmp(0))
                                Dim ins_e_year_b As Double = CDbl(year_tmp(0)) + tbl_fill_house(house_ro).sche_year - 1
                                For sche_year_b = ins_s_year_b To ins_e_year_b
                                    Dim sche_val_t As Double = sche_year_b - CDbl(year_tmp(0))
                                    Dim sel_res1 As Double
                                    Dim sel_res2 As Double
                                    sel_res1 = (1 + (house_up / 100)) ^ (sche_val_t) * rent
                                    sel_res2 = (1 + (house_up / 100)) ^ (sche_val_t) * housing_costs
                                    Dim sel_res3 As Double = sel_res1 + sel_res2
                                    house_budget_all += sel_res3
                                    house_all_val_3 += sel_res3
                                Next
                            End If
                            ' With all_val above zero, the years from B+S onward are costed as an
                            ' owned home with a loan. Otherwise they fall through to the flat rent
                            ' branch further down.
                            If tbl_fill_house(house_ro).all_val > 0 Then
                                '自己所有
                                Dim sche_val As Double
                                If Not tbl_fill_house(house_ro).Issche_valNull Then '予定額
                                    ' Loan principal is the scheduled price minus the down
                                    ' payment. A null price leaves a negative principal equal to
                                    ' the down payment.
                                    sche_val = tbl_fill_house(house_ro).sche_val - down_payment
                                Else
                                    sche_val = -down_payment
                                End If
                                Dim interest_rate As Double
                                If Not tbl_fill_house(house_ro).Isinterest_rateNull Then '金利
                                    interest_rate = tbl_fill_house(house_ro).interest_rate
                                Else
                                    interest_rate = 0
                                End If
                                Dim sel_val As Double = 0
                                Dim sel_res1 As Double
                                ' The yearly payment is set only when both the repayment method
                                ' and the term are present and the term is nonzero, which also
                                ' avoids dividing by zero. Otherwise it stays 0.
                                If Not tbl_fill_house(house_ro).Ishouse_rep_mnoNull And Not tbl_fill_house(house_ro).Ispay_yearNull Then
                                    If tbl_fill_house(house_ro).house_rep_mno = "元利均等" And tbl_fill_house(house_ro).pay_year <> 0 Then
                                        ' Level annual payment from Pmt, with the principal passed
                                        ' as negative so the payment comes out positive. For
                                        ' example, 1000000 over 10 years at 1 percent gives about
                                        ' 105582 a year.
                                        sel_val = Pmt(interest_rate / 100, tbl_fill_house(house_ro).pay_year, -sche_val, 0, DueDate.EndOfPeriod)
                                    ElseIf tbl_fill_house(house_ro).house_rep_mno = "元金均等" And tbl_fill_house(house_ro).pay_year <> 0 Then
                                        ' Equal-principal first year is the principal divided by
                                        ' the term plus interest on the full principal. For
                                        ' example, 1000000 over 10 years at 1 percent gives 100000
                                        ' + 10000 = 110000.
                                        sel_res1 = sche_val / tbl_fill_house(house_ro).pay_year
                                        Dim sel_res2 As Double = sche_val * (interest_rate / 100)
                                        sel_val = sel_res1 + sel_res2
                                    End If
                                End If
                                Dim ins_year_pay As Double

                                ' Payments start in year B+S. ins_year_pay is the first year
                                ' without a loan payment, so a null term means no loan payment is
                                ' ever added.
                                Dim ins_s_year_pay As Double = CDbl(year_tmp(0)) + tbl_fill_house(house_ro).sche_year

                                If Not tbl_fill_house(house_ro).Ispay_yearNull Then
                                    ins_year_pay = ins_s_year_pay + tbl_fill_house(house_ro).pay_year
                                Else
                                    ins_year_pay = ins_s_year_pay
                                End If

                                ' The result of family_age_status_r is the inclusive last year of
                                ' the loop, so it must be on the same scale as the base year.
                                Dim famil_max_age As Double = family_age_status_r("配偶者", 100)

                                For sche_year_b = ins_s_year_pay To famil_max_age

                                    Dim sel_val_h As Double
                                    Dim sel_res6 As Double
                                    Dim h_budget_updown As Double
                                    Dim sel_res2 As Double
                                    Dim sche_val_t As Double = sche_year_b - CDbl(year_tmp(0))
                                    ' In the first ownership year the down payment is added and
                                    ' property tax is left out. From the second year on, property
                                    ' tax is added and the down payment is not.
                                    If sche_year_b = ins_s_year_pay Then
                                        sel_res6 = 0
                                        If aid_val <> 0 Then
                                            h_budget_updown = aid_val
                                        Else
                                            h_budget_updown = 0
                                        End If
                                        sel_val_h = down_payment

                                    Else
                                        sel_val_h = 0
                                        sel_res6 = property_tax
                                        h_budget_updown = 0
                                    End If
                                    ' Common expenses plus parking fees grow by the growth rate
                                    ' from the base year, while insurance is added flat every
                                    ' year.
                                    Dim sel_res5 As Double = common_expenses + parking_fees
                                    Dim sel_res4 As Double = (1 + (house_up / 100)) ^ (sche_val_t) * sel_res5
                                    Dim sel_res3 As Double = sel_res4 + sel_res6 + insurance

                                    If Not tbl_fill_house(house_ro).Ishouse_rep_mnoNull Then
                                        ' Under equal principal, each year's interest is charged
                                        ' on the remaining balance, and the balance then drops by
                                        ' the fixed principal share. For example, 110000 in the
                                        ' first year becomes 109000 in the second, when the
                                        ' balance is 900000.
                                        If tbl_fill_house(house_ro).house_rep_mno = "元金均等" Then
                                            sel_res2 = sche_val * (interest_rate / 100)
                                            sel_val = sel_res1 + sel_res2
                                            sche_val = sche_val - sel_res1
                                        End If
                                    End If
                                    Dim mortgage_res1 As Double
                                    ' Only mortgage_rem_rate percent of the yearly payment is
                                    ' counted, so 50 counts half of it. A null rate counts the
                                    ' whole payment.
                                    If Not tbl_fill_house(house_ro).Ismortgage_rem_rateNull Then
                                        mortgage_res1 = tbl_fill_house(house_ro).mortgage_rem_rate * sel_val / 100
                                    Else
                                        mortgage_res1 = sel_val
                                    End If
                                    ' Years before the base year are skipped. That can only happen
                                    ' when the scheduled year is negative.
                                    If sche_year_b >= CDbl(year_tmp(0)) Then
                                        ' While the loan term lasts, the payment, running costs
                                        ' and first-year down payment are added. After the term
                                        ' only the running costs and down payment are added.
                                        If ins_year_pay > sche_year_b Then
                                            house_budget_all = house_budget_all + mortgage_res1 + sel_res3 + sel_val_h
                                            house_all_val_3 = house_all_val_3 + mortgage_res1 + sel_res3 + sel_val_h
                                        Else
                                            house_budget_all = house_budget_all + sel_res3 + sel_val_h
                                            house_all_val_3 = house_all_val_3 + sel_res3 + sel_val_h
                                        End If
                                    End If
                                Next
                            Else
                                ' When all_val is not above zero, every year from B+S through the
                                ' final year adds the unadjusted rent plus housing costs.
                                Dim ins_s_year_pay As Double = CDbl(year_tmp(0)) + tbl_fill_house(house_ro).sche_year
                                Dim ins_year_pay As Double
                                If Not tbl_fill_house(house_ro).Ispay_yearNull Then
                                    ins_year_pay = ins_s_year_pay + tbl_fill_house(house_ro).pay_year
                                Else
                                    ins_year_pay = ins_s_year_pay
                                End If

                                Dim famil_max_age As Double = family_age_status_r("配偶者", 100)

                                For sche_year_b = ins_s_year_pay To famil_max_age
                                    Dim max_val As Double = 0
                                    If Not tbl_fill_house(house_ro).IsrentNull Then
                                        max_val += tbl_fill_house(house_ro).rent
                                    End If
                                    If Not tbl_fill_house(house_ro).Ishousing_costsNull Then
                                        max_val += tbl_fill_house(house_ro).housing_costs
                                    End If
                                    house_budget_all += max_val
                                    house_all_val_3 += max_val
                                Next
                            End If

                        Else

                            ' Without a scheduled year there is no move, and the whole span from B
                            ' through the family_age_status_r result is costed as one period.
                            If Not tbl_fill_house(house_ro).Ishc_type_mnoNull Then '賃貸・所有
                                ' Rented rows grow rent plus housing costs by the growth rate each
                                ' year from the base year.
                                If tbl_fill_house(house_ro).hc_type_mno = "賃貸" Then

                                    Dim ins_s_year_b As Double = CDbl(year_tmp(0))
                                    Dim ins_e_year_b As Double = family_age_status_r("配偶者", 100)

                                    For sche_year_b = ins_s_year_b To ins_e_year_b
                                        Dim sche_val_t As Double = sche_year_b - CDbl(year_tmp(0))
                                        Dim sel_res1 As Double
                                        Dim sel_res2 As Double
                                        sel_res1 = (1 + (house_up / 100)) ^ (sche_val_t) * rent
                                        sel_res2 = (1 + (house_up / 100)) ^ (sche_val_t) * housing_costs
                                        Dim sel_res3 As Double = sel_res1 + sel_res2
                                        house_budget_all += sel_res3
                                        house_all_val_3 += sel_res3
                                    Next

                                Else

                                    ' An owned row without a schedule adds zero for every year, so
                                    ' it contributes nothing to the totals.
                                    Dim ins_s_year_b As Double = CDbl(year_tmp(0))
                                    Dim ins_e_year_b As Double = family_age_status_r("配偶者", 100)

                                    For sche_year_b = ins_s_year_b To ins_e_year_b

                                        Dim any_val As Double = 0

                                        house_budget_all += any_val
                                        house_all_val_3 += any_val
                                    Next

                                End If
                            Else
                                ' A null rent or own type is costed as growing rent across the
                                ' whole span.
                                Dim ins_s_year_b As Double = CDbl(year_tmp(0))
                                Dim ins_e_year_b As Double = family_age_status_r("配偶者", 100)

                                For sche_year_b = ins_s_year_b To ins_e_year_b
                                    Dim sche_val_t As Double = sche_year_b - CDbl(year_tmp(0))
                                    Dim sel_res1 As Double
                                    Dim sel_res2 As Double
                                    sel_res1 = (1 + (house_up / 100)) ^ (sche_val_t) * rent
                                    sel_res2 = (1 + (house_up / 100)) ^ (sche_val_t) * housing_costs
                                    Dim sel_res3 As Double = sel_res1 + sel_res2
                                    house_budget_all += sel_res3
                                    house_all_val_3 += sel_res3
                                Next
                            End If

                        End If
                    End If

                    If Not tbl_fill_house(house_ro).Ishouse_noNull Then
                        ' Stores this house's total through all_val_up. The refill after each
                        ' house keeps the grid in step, and a later recalculation reads this
                        ' house's all_val again in the branch tests above.
                        Me.Eme_house_tblTableAdapter.all_val_up(house_all_val_3, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer), tbl_fill_house(house_ro).house_no)
                        Me.Eme_house_tblTableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))
                    End If
                Next

            End If
            ' Rounds half away from zero for display, so 2.5 shows as 3 rather than 2.
            Me.maineme_house_all.Text = Math.Round(house_budget_all, 0, MidpointRounding.AwayFromZero)

            ' The stored grand total keeps its fractional part, unlike the rounded figure shown in
            ' the text box.
            Me.Emergency_pat_tblTableAdapter.housing_all_up(house_budget_all, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

        End If

        ' Restores ascending id order before the final refill, so row indexes line up with the
        ' rows the user saw.
        Me.EmehousetblBindingSource.Sort = "id asc"
        Me.Eme_house_tblTableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl, CType(Me.plan_sel_family_no.Text, Integer), CType(Me.sel_fami_pat_no.Text, Integer))

        '最後に入力したセルへスクロールする
        Dim col As Integer = e.ColumnIndex
        Dim row As Integer = e.RowIndex
        ' Takes the edited cell's rectangle after the refill and uses its position as the panel's
        ' scroll target.
        Dim dgvCellRect As Rectangle = DataGridView.GetCellDisplayRectangle(col, row, False)
        Me.maineme_house_all_panels.AutoScrollPosition = New Point(dgvCellRect.X, dgvCellRect.Y)
    End Sub


    ''' <summary>
    ''' Enforces editing rules before a cell opens. If the first row's column 0 holds a value,
    ''' columns 0 to 2 are locked on every other row. Columns 1 and 2 are also locked on the first
    ''' row when it says "現在のまま".
    ''' </summary>
    Private Sub maineme_house_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles maineme_house_datalist.CellBeginEdit
        Dim DataGridView As DataGridView = CType(sender, DataGridView)
        If Not IsDBNull(DataGridView.Item(0, 0).Value) Then
            If ((e.ColumnIndex = 0 Or e.ColumnIndex = 2 Or e.ColumnIndex = 1) And e.RowIndex <> 0) Or (DataGridView.Item(0, 0).Value = "現在のまま" And (e.ColumnIndex = 2 Or e.ColumnIndex = 1)) Then
                e.Cancel = True
            End If
        Else
            ' When the first row's column 0 is empty it is defaulted to "現在のまま". No lock is
            ' applied on that pass, but the next edit sees the value.
            DataGridView.Item(0, 0).Value = "現在のまま"
        End If
        ' RowCount includes the placeholder row. With three saved rows plus the placeholder,
        ' editing anything at index 3 or beyond shows a message and is cancelled, which keeps at
        ' most three houses.
        If Me.maineme_house_datalist.RowCount >= 4 And e.RowIndex >= 3 Then
            MessageBox.Show("本人万が一の場合の住宅情報は3件までしか登録できません。")
            e.Cancel = True
        End If


    End Sub


    ''' <summary>
    ''' Prefills a new row with the plan keys taken as text from the two selector boxes, emergency
    ''' pattern 1, and a house number one above its row index. The third row, at index 2, gets house
    ''' number 3.
    ''' </summary>
    Private Sub maineme_house_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maineme_house_datalist.DefaultValuesNeeded
        e.Row.Cells("mainemehouse_family_no_colum").Value = Me.plan_sel_family_no.Text
        e.Row.Cells("mainemehouse_fami_pat_no_colum").Value = Me.sel_fami_pat_no.Text
        e.Row.Cells("mainemehouse_emergency_pat_no_colum").Value = 1
        e.Row.Cells("HousenoDataGridViewTextBoxColumn1").Value = e.Row.Index + 1
    End Sub


    ''' <summary>
    ''' Sets the IME per column whenever a cell is entered. The index list passed to obj.RSet
    ''' matches exactly the columns switched to Disable below.
    ''' </summary>
    Private Sub maineme_house_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_house_datalist.CellEnter

        'コントロールのIME設定を行う
        Dim cols() As Integer = {1, 2, 3, 6, 10, 11, 13, 14, 16, 17, 18, 19, 20, 21}
        Call obj.RSet(maineme_house_datalist, cols)
        '列によってIME入力モードを切り替える
        Select Case e.ColumnIndex
            ' Columns 0, 4, 5, 7, 8, 9, 12 and 15 take Hiragana input, and the remaining listed
            ' columns up to 21 disable the IME. Columns above 21 keep whatever mode the previously
            ' entered cell set.
            Case 0
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 1
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 2
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 3
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 4
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 5
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 6
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 7
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 8
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 9
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 10
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 11
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 12
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 13
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 14
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 15
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 16
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 17
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 18
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 19
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 20
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 21
                maineme_house_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
        End Select

    End Sub


End Class
