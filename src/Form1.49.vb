' Keeps a housing-cost grid for one family and pattern in step with a SQL Server CE dataset, and
' recalculates projected housing totals whenever a relevant cell is edited. CellBeginEdit and
' DefaultValuesNeeded control what the user may type and fill new rows with the selected family
' number, pattern number, a fixed 2 and a running house number. CellEndEdit saves the grid, writes
' derived sums through table-adapter queries, then walks every stored row year by year to build a
' total for each row and a grand total. Both handlers read the same two selectors,
' plan_sel_family_no and sel_fami_pat_no. CellEndEdit refills the bound table after each write, so
' later reads see the stored values. A separate validation handler sends non-empty cells of
' another grid to obj.NumCk.
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The grid whose edit events drive the handlers below. Its cells are read by column position
    ''' (17 to 20, 22, 23, 24 and 28), so reordering columns changes which values are summed and
    ''' saved.
    ''' </summary>
    Friend WithEvents subeme_house_datalist As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Receives the grand total from CellEndEdit, rounded to a whole number with halves rounded
    ''' away from zero.
    ''' </summary>
    Friend WithEvents subeme_house_all As System.Windows.Forms.TextBox
    ''' <summary>
    ''' CellEndEdit calls EndEdit on this source before saving, and sets its Sort to "id asc" after
    ''' recalculating.
    ''' </summary>
    Friend WithEvents Emehousetbl1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Refills eme_house_tbl1 filtered by family and pattern number. It also runs the row-keyed
    ''' update queries all_expenses_up, eme_house_val_up and all_val_up.
    ''' </summary>
    Friend WithEvents Eme_house_tbl1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_house_tbl1TableAdapter
    ''' <summary>
    ''' Used here only to store the grand housing total through housing_all_up.
    ''' </summary>
    Friend WithEvents Emergency_pat_tbl1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.emergency_pat_tbl1TableAdapter
    ''' <summary>
    ''' At the end of CellEndEdit its AutoScrollPosition is moved to the edited cell's rectangle, so
    ''' the view returns there after the refills.
    ''' </summary>
    Friend WithEvents subeme_house_all_panels As System.Windows.Forms.Panel
    ''' <summary>
    ''' CellEndEdit picks its recalculation branches by comparing the edited column's Name with
    ''' these names as strings, so renaming a column drops it from those checks.
    ''' </summary>
    Friend WithEvents subemehouse_rentchangemno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents subemehouse_rent_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_housingcosts_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_mortgageremrate_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_scheyear_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_scheval_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_houserepmno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents subemehouse_payyear_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_interestrate_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_aidval_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_propertytax_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_parkingfees_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_commonexpenses_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_insurance_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemehouse_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Only non-empty text is checked, so clearing a cell passes this handler. Column 0 and any
    ''' column past 3 are not checked; columns 1 to 3 go to obj.NumCk together with e, so that
    ''' routine can act on the validation event.
    ''' </summary>
    Private Sub maineme_child_mar_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles maineme_child_mar_datalist.CellValidating

        Dim ic As String
        ' FormattedValue is the text as typed and not yet parsed, so the check runs before the
        ' value is committed to the cell.
        ic = e.FormattedValue.ToString()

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


    ''' <summary>
    ''' Saves the edit, then updates the database in up to three stages: a sum of four cost columns,
    ''' a copy of rent and housing costs, and a multi-year recalculation over every stored row.
    ''' After each stage eme_house_tbl1 is refilled so later reads see the saved values.
    ''' </summary>
    Private Sub subeme_house_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subeme_house_datalist.CellEndEdit

        ' Committing the binding source first pushes the typed value into MoneyDataSet; without it
        ' UpdateAll would not include the current edit.
        Emehousetbl1BindingSource.EndEdit()

        ' UpdateAll writes all pending dataset changes. The Fill that follows reloads only rows
        ' matching the selected family and pattern numbers, parsed with CInt, so non-numeric
        ' selector text throws here.
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Eme_house_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim dataGridView As DataGridView = CType(sender, DataGridView)
        ' The new-row placeholder has no stored key, so it skips the row-keyed updates; the
        ' recalculation further down still runs.
        If Not dataGridView.CurrentRow.IsNewRow Then

            Dim cid As Integer

            ' The row key for the update queries comes from column 28, or from column 24 when
            ' column 28 is DBNull.
            If IsDBNull(dataGridView(28, e.RowIndex).Value) Then
                cid = CInt(dataGridView(24, e.RowIndex).Value)

            Else
                cid = CInt(dataGridView(28, e.RowIndex).Value)
            End If

            ' Editing any of these four cost columns recomputes their combined value for the row
            ' and stores it through all_expenses_up.
            If dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_commonexpenses_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_parkingfees_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_propertytax_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_insurance_colum" Then
                ' Columns 17 to 20 are summed with DBNull cells counted as zero. For example,
                ' 10000, DBNull, 3000 and 1500 give 14500.
                Dim hyou_val As Integer
                If IsDBNull(dataGridView(17, e.RowIndex).Value) = False Then
                    hyou_val += dataGridView(17, e.RowIndex).Value
                End If
                If IsDBNull(dataGridView(18, e.RowIndex).Value) = False Then
                    hyou_val += dataGridView(18, e.RowIndex).Value
                End If
                If IsDBNull(dataGridView(19, e.RowIndex).Value) = False Then
                    hyou_val += dataGridView(19, e.RowIndex).Value
                End If
                If IsDBNull(dataGridView(20, e.RowIndex).Value) = False Then
                    hyou_val += dataGridView(20, e.RowIndex).Value
                End If
                ' cid picks the row to update. The refill makes the new value visible before the
                ' recalculation below reads the table.
                Eme_house_tbl1TableAdapter.all_expenses_up(hyou_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), cid)
                Eme_house_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            End If
            ' Choosing 現在のまま in column 0 copies columns 22 and 23 into the row's stored rent and
            ' housing costs, with DBNull taken as 0.
            If dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_rentchangemno_colum" Then
                If dataGridView(0, e.RowIndex).Value = "現在のまま" Then


                    Dim rent__ As Integer
                    Dim housing_costs__ As Integer

                    If IsDBNull(dataGridView(22, e.RowIndex).Value) = False Then
                        rent__ = dataGridView(22, e.RowIndex).Value
                    Else
                        rent__ = 0
                    End If

                    If IsDBNull(dataGridView(23, e.RowIndex).Value) = False Then
                        housing_costs__ = dataGridView(23, e.RowIndex).Value
                    Else
                        housing_costs__ = 0
                    End If
                    Eme_house_tbl1TableAdapter.eme_house_val_up(rent__, housing_costs__, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), cid)
                    Eme_house_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
                End If
            End If
        End If
        ' hyou_val_y and hyou_val_y_over add up across all rows. taido_val_ is reset for each row
        ' and becomes that row's stored total.
        Dim Increase_budget_pay_data As moneyDataSet.increase_budget_pay_tblDataTable
        Dim housing_up_per As Decimal
        Dim uptotal_expenses_dt As moneyDataSet.fam_pat_tblDataTable
        Dim base_dateSS As String()
        Dim hyou_val_y As Double
        Dim hyou_val_y_over As Double
        Dim taido_val_ As Double

        ' Only edits in these columns start the year-by-year recalculation; edits elsewhere go
        ' straight to the final refill and scroll.
        If dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_scheval_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_downpayment_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_interestrate_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_payyear_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_houserepmno_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_scheyear_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_commonexpenses_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_parkingfees_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_aidval_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_propertytax_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_insurance_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_rentchangemno_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_rent_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_housingcosts_colum" Or dataGridView.Columns(e.ColumnIndex).Name = "subemehouse_mortgageremrate_colum" Then

            ' The growth percentage comes from the first row of increase_budget_pay_tbl for the
            ' selected keys, so that table must hold a row for them.
            Increase_budget_pay_data = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            housing_up_per = Increase_budget_pay_data(0).housing_up_per
            uptotal_expenses_dt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            ' base_date is split on "/", and its first field, converted with CDbl, is the starting
            ' year of every loop below. If that field is Y, each loop starts at Y.
            base_dateSS = Split(uptotal_expenses_dt(0).base_date, "/")
            Dim Eme_house_checkdata As moneyDataSet.eme_house_tbl1DataTable

            ' Rows are re-read from the database rather than the grid, so they include the values
            ' saved above. all_val here is the value stored before this pass, because all_val_up
            ' results are not re-read inside the loop.
            Eme_house_checkdata = Eme_house_tbl1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))


            If Eme_house_checkdata.Rows.Count > 0 Then

                For Eme_house_checkdata_create_num As Integer = 0 To Eme_house_checkdata.Rows.Count - 1


                    taido_val_ = 0.0
                    ' Rows with no house_no are neither totalled nor updated.
                    If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishouse_noNull Then


                        Dim down_payment As Double
                        Dim common_expenses As Double
                        Dim parking_fees As Double
                        Dim property_tax As Double
                        Dim insurance As Double
                        Dim aid_val As Double
                        Dim house_all_val As Double
                        Dim rent As Double
                        Dim housing_costs As Double


                        ' Missing amounts default to 0, so the arithmetic below never meets
                        ' DBNull.
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Isdown_paymentNull Then
                            down_payment = Eme_house_checkdata(Eme_house_checkdata_create_num).down_payment
                        Else
                            down_payment = 0.0
                        End If

                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Iscommon_expensesNull Then
                            common_expenses = Eme_house_checkdata(Eme_house_checkdata_create_num).common_expenses
                        Else
                            common_expenses = 0.0
                        End If
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Isparking_feesNull Then
                            parking_fees = Eme_house_checkdata(Eme_house_checkdata_create_num).parking_fees
                        Else
                            parking_fees = 0.0
                        End If
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Isproperty_taxNull Then
                            property_tax = Eme_house_checkdata(Eme_house_checkdata_create_num).property_tax
                        Else
                            property_tax = 0.0
                        End If
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).IsinsuranceNull Then
                            insurance = Eme_house_checkdata(Eme_house_checkdata_create_num).insurance
                        Else
                            insurance = 0.0
                        End If
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Isaid_valNull Then
                            aid_val = Eme_house_checkdata(Eme_house_checkdata_create_num).aid_val
                        Else
                            aid_val = 0.0
                        End If
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishouse_all_valNull Then
                            house_all_val = Eme_house_checkdata(Eme_house_checkdata_create_num).house_all_val
                        Else
                            house_all_val = 0.0
                        End If
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).IsrentNull Then
                            rent = Eme_house_checkdata(Eme_house_checkdata_create_num).rent
                        Else
                            rent = 0.0
                        End If
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishousing_costsNull Then
                            housing_costs = Eme_house_checkdata(Eme_house_checkdata_create_num).housing_costs
                        Else
                            housing_costs = 0.0
                        End If

                        ' With sche_year set, a row has two phases. The first covers sche_year
                        ' years starting at the base year; the second runs from base year plus
                        ' sche_year to the end year.
                        If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Issche_yearNull Then
                            If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishc_type_mnoNull Then

                                If Eme_house_checkdata(Eme_house_checkdata_create_num).hc_type_mno = "賃貸" Then

                                    ' For 賃貸 rows the first phase runs from base to base +
                                    ' sche_year − 1, which is exactly sche_year iterations.
                                    Dim k_from_y_ = CDbl(base_dateSS(0))

                                    Dim k_to_y_ = CDbl(base_dateSS(0)) + Eme_house_checkdata(Eme_house_checkdata_create_num).sche_year - 1


                                    ' When all_val is above zero, rent plus housing costs compound
                                    ' by housing_up_per percent a year from the base year. With
                                    ' rent 100, housing costs 20, a 2 percent rate and sche_year
                                    ' 3, the yearly values are 120, 122.4 and 124.848, totalling
                                    ' 367.248.
                                    If Eme_house_checkdata(Eme_house_checkdata_create_num).all_val > 0 Then
                                        For i_y = k_from_y_ To k_to_y_

                                            Dim taido_val As Double = i_y - CDbl(base_dateSS(0))

                                            Dim total_rent As Double = (((1 + (housing_up_per / 100)) ^ taido_val) * rent)
                                            Dim total_housing As Double = (((1 + (housing_up_per / 100)) ^ taido_val) * housing_costs)
                                            Dim nen_val As Double = total_rent + total_housing
                                            hyou_val_y += nen_val
                                            hyou_val_y_over += nen_val
                                            taido_val_ += nen_val
                                        Next
                                    Else
                                        ' When all_val is zero or less, rent and housing costs are
                                        ' added at their stored value every year, without growth.
                                        For i_y = k_from_y_ To k_to_y_
                                            Dim nen_val As Double = 0
                                            If Not Eme_house_checkdata(Eme_house_checkdata_create_num).IsrentNull Then
                                                nen_val += Eme_house_checkdata(Eme_house_checkdata_create_num).rent
                                            End If
                                            If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishousing_costsNull Then
                                                nen_val += Eme_house_checkdata(Eme_house_checkdata_create_num).housing_costs
                                            End If


                                            hyou_val_y += nen_val
                                            hyou_val_y_over += nen_val
                                            taido_val_ += nen_val
                                        Next
                                    End If

                                Else

                                    Dim k_from_y_ = CDbl(base_dateSS(0))

                                    Dim k_to_y_ = CDbl(base_dateSS(0)) + Eme_house_checkdata(Eme_house_checkdata_create_num).sche_year - 1

                                    For i_y = k_from_y_ To k_to_y_

                                        hyou_val_y += 0
                                        hyou_val_y_over += 0
                                        taido_val_ += 0
                                    Next
                                End If
                            Else
                                ' A row with no hc_type_mno is treated like a growing 賃貸 row
                                ' during the first phase.
                                Dim k_from_y_ = CDbl(base_dateSS(0))

                                Dim k_to_y_ = CDbl(base_dateSS(0)) + Eme_house_checkdata(Eme_house_checkdata_create_num).sche_year - 1


                                For i_y = k_from_y_ To k_to_y_

                                    Dim taido_val As Double = i_y - CDbl(base_dateSS(0))

                                    Dim total_rent As Double = (((1 + (housing_up_per / 100)) ^ taido_val) * rent)
                                    Dim total_housing As Double = (((1 + (housing_up_per / 100)) ^ taido_val) * housing_costs)
                                    Dim nen_val As Double = total_rent + total_housing

                                    hyou_val_y += nen_val
                                    hyou_val_y_over += nen_val
                                    taido_val_ += nen_val

                                Next
                            End If

                            If Eme_house_checkdata(Eme_house_checkdata_create_num).all_val > 0 Then

                                If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Issche_valNull Then
                                    ' When all_val is above zero, the second phase models a loan
                                    ' whose principal is sche_val minus down_payment, held in
                                    ' aid_val. A missing sche_val gives a negative principal.
                                    aid_val = Eme_house_checkdata(Eme_house_checkdata_create_num).sche_val - down_payment
                                Else
                                    aid_val = -down_payment
                                End If
                                Dim interest_rate As Double
                                If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Isinterest_rateNull Then
                                    interest_rate = Eme_house_checkdata(Eme_house_checkdata_create_num).interest_rate
                                Else
                                    interest_rate = 0
                                End If
                                Dim hyou_val_y2 As Double = 0
                                Dim monthly_payment1 As Double
                                ' The yearly payment depends on house_rep_mno and needs a non-zero
                                ' pay_year; otherwise hyou_val_y2 stays 0 and no loan payment is
                                ' added.
                                If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishouse_rep_mnoNull And Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ispay_yearNull Then
                                    If Eme_house_checkdata(Eme_house_checkdata_create_num).house_rep_mno = "元利均等" And Eme_house_checkdata(Eme_house_checkdata_create_num).pay_year <> 0 Then
                                        ' Pmt gives a level end-of-period payment over pay_year
                                        ' periods at the yearly rate. The principal is negated so
                                        ' the result is positive: 3000 at 1 percent over 30
                                        ' periods gives about 116.24 a year.
                                        hyou_val_y2 = Pmt(interest_rate / 100, Eme_house_checkdata(Eme_house_checkdata_create_num).pay_year, -aid_val, 0, DueDate.EndOfPeriod)
                                    ElseIf Eme_house_checkdata(Eme_house_checkdata_create_num).house_rep_mno = "元金均等" And Eme_house_checkdata(Eme_house_checkdata_create_num).pay_year <> 0 Then
                                        Dim monthly_payment2 As Double
                                        ' For 元金均等, the principal part is fixed at principal /
                                        ' pay_year and interest is charged on the balance. For
                                        ' 3000 over 30 periods at 1 percent, the first payment is
                                        ' 100 + 30 = 130.
                                        monthly_payment1 = (aid_val / Eme_house_checkdata(Eme_house_checkdata_create_num).pay_year)
                                        monthly_payment2 = aid_val * (interest_rate / 100)
                                        hyou_val_y2 = monthly_payment1 + monthly_payment2
                                    End If
                                End If

                                ' The second phase starts at base + sche_year, the year right
                                ' after the first phase ends.
                                Dim ti_rent_year1 As Double = CDbl(base_dateSS(0)) + Eme_house_checkdata(Eme_house_checkdata_create_num).sche_year


                                Dim roan_year1 As Double
                                Dim over_roan_year1 As Double

                                ' Loan payments are added only while the year is below
                                ' over_roan_year1, so they run for pay_year years. With base year
                                ' Y, sche_year 3 and pay_year 30, they cover Y+3 through Y+32.
                                If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ispay_yearNull Then
                                    over_roan_year1 = ti_rent_year1 + Eme_house_checkdata(Eme_house_checkdata_create_num).pay_year
                                Else
                                    over_roan_year1 = ti_rent_year1


                                End If

                                ' The loop's end value is what family_age_status_r("本人", 100)
                                ' returns, converted to Double. If it is below the start year, the
                                ' loop body does not run.
                                roan_year1 = CDbl(family_age_status_r("本人", 100))
                                For i_y = ti_rent_year1 To roan_year1

                                    Dim shi_val As Double
                                    ' hennzai_val is the number of years since the base year and
                                    ' is the exponent for cost growth.
                                    Dim hennzai_val As Double = i_y - CDbl(base_dateSS(0))
                                    Dim bun_kin_val As Double
                                    Dim aid_val_int As Double
                                    ' The first second-phase year charges the down payment and no
                                    ' property tax. Each later year charges property tax and no
                                    ' down payment.
                                    If i_y = ti_rent_year1 Then
                                        bun_kin_val = 0.0
                                        If aid_val <> 0.0 Then
                                            aid_val_int = aid_val
                                        Else
                                            aid_val_int = 0.0
                                        End If
                                        shi_val = down_payment


                                    Else
                                        shi_val = 0.0
                                        bun_kin_val = property_tax
                                        aid_val_int = 0.0


                                    End If
                                    ' Common expenses and parking fees compound with
                                    ' housing_up_per from the base year, not from the purchase
                                    ' year. Property tax and insurance are then added unchanged.
                                    Dim m_hyou_p As Double = (common_expenses + parking_fees)
                                    Dim m_hyou_val As Double = (((1 + (housing_up_per / 100)) ^ hennzai_val) * m_hyou_p)
                                    Dim fin_val As Double = m_hyou_val + bun_kin_val + insurance


                                    If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishouse_rep_mnoNull Then
                                        ' For 元金均等, interest is recomputed on the remaining
                                        ' balance before the fixed principal part is subtracted.
                                        ' In the example the payments run 130, 129, 128 and so on.
                                        If Eme_house_checkdata(Eme_house_checkdata_create_num).house_rep_mno = "元金均等" Then

                                            Dim monthly_payment2 As Double = aid_val * (interest_rate / 100)
                                            hyou_val_y2 = monthly_payment1 + monthly_payment2
                                            aid_val -= monthly_payment1
                                        End If
                                    End If

                                    Dim mortgage_final_val_ As Double
                                    ' mortgage_rem_rate, when present, scales the yearly payment
                                    ' as a percentage: 50 halves it, and a missing rate counts the
                                    ' full payment.
                                    If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ismortgage_rem_rateNull Then
                                        mortgage_final_val_ = Eme_house_checkdata(Eme_house_checkdata_create_num).mortgage_rem_rate * hyou_val_y2 / 100
                                    Else
                                        mortgage_final_val_ = hyou_val_y2

                                    End If
                                    ' Each year adds the running costs, plus the down payment in
                                    ' the first year; the loan payment is added only inside the
                                    ' pay_year window.
                                    If i_y >= CDbl(base_dateSS(0)) Then
                                        If over_roan_year1 > i_y Then

                                            hyou_val_y = hyou_val_y + mortgage_final_val_ + fin_val + shi_val
                                            hyou_val_y_over = hyou_val_y_over + mortgage_final_val_ + fin_val + shi_val
                                            taido_val_ = taido_val_ + mortgage_final_val_ + fin_val + shi_val

                                        Else
                                            hyou_val_y = hyou_val_y + fin_val + shi_val
                                            hyou_val_y_over = hyou_val_y_over + fin_val + shi_val
                                            taido_val_ = taido_val_ + fin_val + shi_val
                                        End If
                                    End If
                                Next


                            Else

                                Dim over_roan_year1 As Double
                                If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ispay_yearNull Then
                                    over_roan_year1 = CDbl(base_dateSS(0)) + Eme_house_checkdata(Eme_house_checkdata_create_num).sche_year + Eme_house_checkdata(Eme_house_checkdata_create_num).pay_year
                                Else
                                    over_roan_year1 = CDbl(base_dateSS(0)) + Eme_house_checkdata(Eme_house_checkdata_create_num).sche_year

                                End If


                                Dim roan_year1 As Double = CDbl(family_age_status_r("本人", 100))


                                ' When all_val is zero or less, the second phase adds flat rent
                                ' plus housing costs each year from base + sche_year to the end
                                ' year.
                                For i_y = (CDbl(base_dateSS(0)) + Eme_house_checkdata(Eme_house_checkdata_create_num).sche_year) To roan_year1


                                    Dim rent__ As Double = 0.0
                                    If Not Eme_house_checkdata(Eme_house_checkdata_create_num).IsrentNull Then
                                        rent__ += Eme_house_checkdata(Eme_house_checkdata_create_num).rent
                                    End If

                                    If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishousing_costsNull Then
                                        rent__ += Eme_house_checkdata(Eme_house_checkdata_create_num).housing_costs
                                    End If

                                    hyou_val_y += rent__
                                    hyou_val_y_over += rent__
                                    taido_val_ += rent__

                                Next


                            End If
                        Else
                            ' Without sche_year there is one phase from the base year to the end
                            ' year. 賃貸 rows and rows with no hc_type_mno add compounding rent and
                            ' housing costs; other types add nothing.
                            If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishc_type_mnoNull Then

                                If Eme_house_checkdata(Eme_house_checkdata_create_num).hc_type_mno = "賃貸" Then

                                    Dim base_dateSS_int As Double = CDbl(base_dateSS(0))
                                    Dim k_to_y_ As Double = CDbl(family_age_status_r("本人", 100))


                                    For i_y = base_dateSS_int To k_to_y_

                                        Dim taido_val As Double = i_y - CDbl(base_dateSS(0))

                                        ' Same compounding as the first phase. With a 0 percent
                                        ' rate, each year adds rent plus housing costs unchanged.
                                        Dim total_rent As Double = (((1 + (housing_up_per / 100)) ^ taido_val) * rent)
                                        Dim total_housing As Double = (((1 + (housing_up_per / 100)) ^ taido_val) * housing_costs)
                                        Dim nen_val As Double = total_rent + total_housing

                                        hyou_val_y += nen_val
                                        hyou_val_y_over += nen_val
                                        taido_val_ += nen_val

                                    Next


                                Else
                                    Dim base_dateSS_int As Double = CDbl(base_dateSS(0))
                                    Dim k_to_y_ As Double = CDbl(family_age_status_r("本人", 100))

                                    For i_y = base_dateSS_int To k_to_y_

                                        hyou_val_y += 0
                                        hyou_val_y_over += 0
                                        taido_val_ += 0
                                    Next
                                End If
                            Else

                                Dim base_dateSS_int As Double = CDbl(base_dateSS(0))
                                Dim k_to_y_ As Double = CDbl(family_age_status_r("本人", 100))

                                For i_y = base_dateSS_int To k_to_y_

                                    Dim taido_val As Double = i_y - CDbl(base_dateSS(0))

                                    Dim total_rent As Double = (((1 + (housing_up_per / 100)) ^ taido_val) * rent)
                                    Dim total_housing As Double = (((1 + (housing_up_per / 100)) ^ taido_val) * housing_costs)
                                    Dim nen_val As Double = total_rent + total_housing

                                    hyou_val_y += nen_val
                                    hyou_val_y_over += nen_val
                                    taido_val_ += nen_val

                                Next
                            End If


                        End If


                    End If
                    If Not Eme_house_checkdata(Eme_house_checkdata_create_num).Ishouse_noNull Then

                        ' Each row's own total is converted with CInt and stored through
                        ' all_val_up keyed by house_no. The table is refilled after each write.
                        Eme_house_tbl1TableAdapter.all_val_up(CInt(taido_val_), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_house_checkdata(Eme_house_checkdata_create_num).house_no)

                        Eme_house_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

                    End If
                Next
                ' The grand total across all rows is shown with halves rounded away from zero,
                ' then saved to the emergency pattern table through housing_all_up.
                subeme_house_all.Text = Math.Round(hyou_val_y, 0, MidpointRounding.AwayFromZero)


                Emergency_pat_tbl1TableAdapter.housing_all_up(CInt(hyou_val_y), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

            End If

        End If

        Emehousetbl1BindingSource.Sort = "id asc"

        ' This last refill reloads the rows for the current selectors and shows them in ascending
        ' id order.
        Eme_house_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_house_tbl1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim I As Integer = e.ColumnIndex
        Dim J As Integer = e.RowIndex
        Dim r As Rectangle
        Dim IsCurrentCellInEditMode As Boolean
        ' IsCurrentCellInEditMode keeps its default False, so the rectangle is the cell's full
        ' bounds. The panel then scrolls to that point to bring the edited cell back into view.
        r = dataGridView.GetCellDisplayRectangle(I, J, IsCurrentCellInEditMode)


        subeme_house_all_panels.AutoScrollPosition = New Point(r.X, r.Y)

    End Sub

    ''' <summary>
    ''' Allows columns 0 to 2 to be edited only in the first row, locks columns 1 and 2 once the
    ''' first row's column 0 is 現在のまま, and limits the grid to three rows.
    ''' </summary>
    Private Sub subeme_house_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles subeme_house_datalist.CellBeginEdit

        Dim dataGridView As DataGridView = CType(sender, DataGridView)

        ' While the first row's column 0 is still DBNull, it is set to 現在のまま and the column locks
        ' are not applied to this edit.
        If Not IsDBNull(dataGridView(0, 0).Value) Then


            ' And binds tighter than Or, so this reads as: column 0, 1 or 2 in a row other than
            ' the first, or the first row holds 現在のまま and the column is 1 or 2.
            If (e.ColumnIndex = 0 Or e.ColumnIndex = 2 Or e.ColumnIndex = 1) And e.RowIndex <> 0 Or ((dataGridView(0, 0).Value = "現在のまま") And (e.ColumnIndex = 2 Or e.ColumnIndex = 1)) Then
                e.Cancel = True
            End If

        Else
            dataGridView(0, 0).Value = "現在のまま"
        End If
        ' RowCount includes the new-row placeholder, so with three saved rows the count is 4 and
        ' editing row index 3 is refused.
        If subeme_house_datalist.RowCount >= 4 And e.RowIndex >= 3 Then
            MessageBox.Show("配偶者万が一の場合の住宅情報は3件までしか登録できません。")
            e.Cancel = True

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Fills each new row with the selected family and pattern numbers, taken from the selector
    ''' text, and a fixed 2 for the emergency pattern number.
    ''' </summary>
    Private Sub subeme_house_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles subeme_house_datalist.DefaultValuesNeeded
        ' 「DataGridView」にデフォルト値を設定します。
        e.Row.Cells("subemehouse_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("subemehouse_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("subemehouse_emergency_pat_no_colum").Value = 2
        ' The house number is the zero-based row index plus one, so the first grid row gets 1 and
        ' the third gets 3.
        e.Row.Cells("HousenoDataGridViewTextBoxColumn2").Value = e.Row.Index + 1
    End Sub

End Class
