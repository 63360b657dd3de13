' Keeps a grid of up to three homes in step with the database and recomputes their housing costs
' year by year. CellBeginEdit decides which cells may be edited and caps the row count,
' DefaultValuesNeeded fills the key cells of a new row, and CellEndEdit saves the edit and then
' recomputes. CellEndEdit saves first, then reads the rows back through the table adapters, so the
' recomputation sees the value just typed. It writes one total per home and an overall total for
' the family pattern. Every query is keyed by plan_sel_family_no.Text and sel_fami_pat_no.Text, so
' both must hold the current family and pattern before any handler runs. A separate handler checks
' three numeric columns of another grid.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid of homes. CellEndEdit reads several of its cells by fixed column index (17 to 20, 22 to
    ''' 24 and 28), so reordering the columns changes which values are summed and copied.
    ''' </summary>
    Friend WithEvents maininc_house_datalist As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shows the overall housing total, rounded to a whole number at the end of CellEndEdit.
    ''' </summary>
    Friend WithEvents maininc_house_all As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Receives EndEdit before each save and is sorted by id after each recomputation.
    ''' </summary>
    Friend WithEvents Emehousetbl2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Runs the per-home updates (all_expenses_up, eme_house_val_up, all_val_up) and refills the
    ''' grid's table after each one, so the grid shows the stored values.
    ''' </summary>
    Friend WithEvents Eme_house_tbl2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_house_tbl2TableAdapter
    ''' <summary>
    ''' Used only to store the unrounded overall total through housing_all_up.
    ''' </summary>
    Friend WithEvents Emergency_pat_tbl2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.emergency_pat_tbl2TableAdapter
    ''' <summary>
    ''' Panel that holds the grid; CellEndEdit scrolls it back to the edited cell after the refills.
    ''' </summary>
    Friend WithEvents maininc_house_all_panels As System.Windows.Forms.Panel
    ''' <summary>
    ''' Its column name is one of the triggers for copying the old rent values and for the full
    ''' recomputation.
    ''' </summary>
    Friend WithEvents maininchouse_rentchangemno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents maininchouse_rent_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_housingcosts_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_mortgageremrate_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_scheyear_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_scheval_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_downpayment_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_houserepmno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents maininchouse_payyear_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_interestrate_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_aidval_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_propertytax_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_parkingfees_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_commonexpenses_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_insurance_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This column and the next two are filled by DefaultValuesNeeded, which ties a new row to the
    ''' selected family and pattern.
    ''' </summary>
    Friend WithEvents maininchouse_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Checks an entered value only when it is not empty; columns 1 to 3 pass the text and the
    ''' event args to obj.NumCk, and column 0 gets no check.
    ''' </summary>
    Private Sub subeme_child_mar_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles subeme_child_mar_datalist.CellValidating

        Dim Emeid As String

        Emeid = e.FormattedValue.ToString
        If Emeid <> "" Then
            Select Case e.ColumnIndex

                Case 0

                Case 1
                    obj.NumCk(Emeid, e)
                Case 2
                    obj.NumCk(Emeid, e)
                Case 3
                    obj.NumCk(Emeid, e)
            End Select


        End If


    End Sub

    ''' <summary>
    ''' Saves the edit, refreshes the stored values for the edited row, and then, if the edited
    ''' column affects cost, rebuilds a running total for each home over every year from the base
    ''' year to a year given by family_age_status_r. Each home's total is written back with
    ''' all_val_up, and the sum over all homes goes to the text box and to the emergency pattern
    ''' table.
    ''' </summary>
    Private Sub maininc_house_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_house_datalist.CellEndEdit

        Dim miud As DataGridView
        Dim new_mark_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        Dim new_mark_per As Decimal
        Dim family_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        Dim base_date_ary As String()
        Dim house_tbl As moneyDataSet.eme_house_tbl2DataTable
        Dim ret As Integer
        Dim house_nom As Integer
        Dim rent_one_all_price As Integer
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
        Dim fami_all_house_val As Double
        Dim fami_all_val As Double
        Dim old_rent_one_kin As Integer
        Dim old_housing_costs_one_kin As Integer
        Dim cut_overflow As Boolean

        ' The edit is committed and saved before anything else because GetData below reads from
        ' the database; without this step the new value would be left out of the totals.
        Emehousetbl2BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)

        miud = CType(sender, DataGridView)

        If miud.CurrentRow.IsNewRow = False Then
            ' Column 28 gives the house number when it has a value; otherwise column 24 is used as
            ' a fallback.
            If IsDBNull(miud.Item(28, e.RowIndex).Value) = True Then
                house_nom = miud.Item(24, e.RowIndex).Value
            Else
                house_nom = miud.Item(28, e.RowIndex).Value
            End If

            ' Editing any of these four cost columns re-sums columns 17 to 20 and stores the sum
            ' for this home.
            If miud.Columns(e.ColumnIndex).Name = "maininchouse_commonexpenses_colum" _
            Or miud.Columns(e.ColumnIndex).Name = "maininchouse_parkingfees_colum" _
            Or miud.Columns(e.ColumnIndex).Name = "maininchouse_propertytax_colum" _
            Or miud.Columns(e.ColumnIndex).Name = "maininchouse_insurance_colum" Then
                ' Null cells are skipped, so they count as zero. For example, values 10000, 5000,
                ' empty and 3000 give 18000. The sum is held in an Integer.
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
                ' The family number, pattern number and house number select the row to update; the
                ' refill that follows brings the stored sum back into the grid.
                Eme_house_tbl2TableAdapter.all_expenses_up(rent_one_all_price, plan_sel_family_no.Text, sel_fami_pat_no.Text, house_nom)
                Eme_house_tbl2TableAdapter.Fill(MoneyDataSet.eme_house_tbl2, plan_sel_family_no.Text, sel_fami_pat_no.Text)
            End If

            '賃料、住宅費更新終了

            If miud.Columns(e.ColumnIndex).Name = "maininchouse_rentchangemno_colum" Then
                ' When column 0 of the edited row holds "現在のまま", columns 22 and 23 are written
                ' back through eme_house_val_up, with empty cells sent as 0.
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

                    Eme_house_tbl2TableAdapter.eme_house_val_up(old_rent_one_kin, old_housing_costs_one_kin, plan_sel_family_no.Text, sel_fami_pat_no.Text, house_nom)
                    Eme_house_tbl2TableAdapter.Fill(MoneyDataSet.eme_house_tbl2, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                End If
            End If

        End If

        ' The full recomputation runs only for these fifteen columns. Edits to other columns just
        ' get the save, the sort and the refill at the end.
        If miud.Columns(e.ColumnIndex).Name = "maininchouse_scheval_colum" Or miud.Columns(e.ColumnIndex).Name = "maininchouse_downpayment_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "maininchouse_interestrate_colum" Or miud.Columns(e.ColumnIndex).Name = "maininchouse_payyear_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "maininchouse_houserepmno_colum" Or miud.Columns(e.ColumnIndex).Name = "maininchouse_scheyear_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "maininchouse_commonexpenses_colum" Or miud.Columns(e.ColumnIndex).Name = "maininchouse_parkingfees_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "maininchouse_aidval_colum" Or miud.Columns(e.ColumnIndex).Name = "maininchouse_propertytax_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "maininchouse_insurance_colum" Or miud.Columns(e.ColumnIndex).Name = "maininchouse_rentchangemno_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "maininchouse_rent_colum" Or miud.Columns(e.ColumnIndex).Name = "maininchouse_housingcosts_colum" _
         Or miud.Columns(e.ColumnIndex).Name = "maininchouse_mortgageremrate_colum" Then

            ' The yearly growth rate, as a percent, comes from the first row for this family and
            ' pattern, so that table must have at least one row or Item(0) fails.
            new_mark_tbl = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            new_mark_per = new_mark_tbl.Item(0).housing_up_per
            family_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' The base date is split on "/". The first part is used as the base year, which is
            ' year offset 0 in every growth formula below.
            base_date_ary = Split(family_pat_tbl.Item(0).base_date, "/")

            ' GetData returns its own table, so the refills inside the loop do not change the rows
            ' being iterated.
            house_tbl = Eme_house_tbl2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

            If house_tbl.Rows.Count > 0 Then

                ' fami_all_val and fami_all_house_val are never reset inside this loop and start
                ' at zero on each call, so they add up the costs of every home.
                For ret = 0 To (house_tbl.Rows.Count - 1)
                    ' This total and the yearly loan payment are reset for each home. fami_all_val
                    ' and fami_all_house_val keep adding across all homes to give the overall total.
                    house_all_val_ck = 0
                    pay_price = 0
                    ' A row with no house_no adds nothing and, because of the same check below,
                    ' gets no total written back.
                    If house_tbl.Item(ret).Ishouse_noNull = False Then


                        ' Each field defaults to 0 when null. The names do not match their
                        ' sources: sell_year holds down_payment, sell_month common_expenses,
                        ' sell_year2 parking_fees, sell_month2 property_tax, house_year2
                        ' insurance, house_month2 aid_val, house_year house_all_val, house_month
                        ' rent, and ry_price housing_costs.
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

                        ' With sche_year set, a home has two phases: sche_year years counted from
                        ' the base year under the first branch, then the years from base year plus
                        ' sche_year up to the final year under the second. With sche_year null,
                        ' only the rent-growth branch further down runs.
                        If house_tbl.Item(ret).Issche_yearNull = False Then
                            If house_tbl.Item(ret).Ishc_type_mnoNull = False Then
                                If house_tbl.Item(ret).hc_type_mno = "賃貸" Then


                                    start_year = CType(base_date_ary(0), Double)

                                    ' The loop is inclusive, so the last year is base plus
                                    ' sche_year minus 1. For example, sche_year 3 covers offsets
                                    ' 0, 1 and 2, and sche_year 0 runs no years.
                                    end_year = CType(base_date_ary(0), Double) + house_tbl.Item(ret).sche_year - 1


                                    '完済していない場合
                                    If house_tbl.Item(ret).all_val > 0 Then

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


                                            ' No growth in this branch. For example, rent 80000
                                            ' plus housing_costs 5000 adds 85000 for each
                                            ' scheduled year.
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

                                    end_year = CType(base_date_ary(0), Double) + house_tbl.Item(ret).sche_year - 1

                                    ' A home of any other type adds nothing during its scheduled
                                    ' years; the loop leaves every total unchanged.
                                    For loop_year = start_year To end_year

                                        fami_all_val += 0
                                        fami_all_house_val += 0
                                        house_all_val_ck += 0
                                    Next

                                End If

                            Else

                                '賃貸じゃない
                                start_year = CType(base_date_ary(0), Double)
                                ' When the type is null, the scheduled years use the same
                                ' compounding as a rental.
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

                            ' Second phase. A positive all_val adds loan repayment and running
                            ' costs; otherwise only the flat rent and housing_costs are added.
                            If house_tbl.Item(ret).all_val > 0 Then

                                'スケジュール残額
                                If house_tbl.Item(ret).Issche_valNull = False Then
                                    ' The scheduled value minus the down payment is the amount
                                    ' borrowed. For example, 30000000 − 5000000 = 25000000. When
                                    ' sche_val is null, the amount is minus the down payment.
                                    sche_val_all = house_tbl.Item(ret).sche_val - sell_year
                                Else
                                    sche_val_all = -(sell_year)
                                End If


                                '利息率
                                If house_tbl.Item(ret).Isinterest_rateNull = False Then
                                    interest_rate_val = house_tbl.Item(ret).interest_rate
                                Else
                                    interest_rate_val = 0
                                End If

                                ' The repayment type decides the yearly payment. When pay_year is
                                ' 0 or either field is null, pay_price stays at the 0 set at the
                                ' top of the home's loop.
                                If house_tbl.Item(ret).Ishouse_rep_mnoNull = False And house_tbl.Item(ret).Ispay_yearNull = False Then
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
                                    ' pay_year_cnt is the first year without a loan payment. With
                                    ' a start at offset 3 and pay_year 25, payments are counted
                                    ' for offsets 3 through 27.
                                    pay_year_cnt = (start_pay_year + house_tbl.Item(ret).pay_year)
                                Else
                                    pay_year_cnt = start_pay_year
                                End If


                                ' The result of family_age_status_r is used as the last year,
                                ' inclusive. If it is before start_pay_year, the loop runs no
                                ' years.
                                age_val = CType(family_age_status_r("本人", 100), Double)

                                ' The loop variable is a year; tp below turns it into an offset
                                ' from the base year for compounding.
                                For sell_year3 = start_pay_year To age_val

                                    tp = sell_year3 - CType(base_date_ary(0), Double)

                                    '0 初年度のみキャンペーンへりくだり数値を入れる

                                    If sell_year3 = start_pay_year Then '初年度
                                        kin_one_price = 0
                                        If Not house_month2 = 0 Then
                                            aid_price = house_month2
                                        Else
                                            aid_price = 0
                                        End If
                                        sub_price = sell_year


                                    Else


                                        sub_price = 0
                                        kin_one_price = sell_month2
                                        aid_price = 0

                                    End If

                                    ''家賃の上昇も加え

                                    all_ymonth_price = sell_month + sell_year2


                                    ' Common expenses and parking fees compound at the same rate,
                                    ' while insurance (house_year2) is added flat. For example,
                                    ' 10000 + 5000 at a rate of 2 and tp 3 gives about 15918.
                                    tikugokei_price = ((1 + (new_mark_per / 100)) ^ (tp)) * all_ymonth_price

                                    all_price = tikugokei_price + kin_one_price + house_year2

                                    If house_tbl.Item(ret).Ishouse_rep_mnoNull = False Then

                                        ' For principal-equal loans, the interest is recomputed on
                                        ' the current balance each year, and the balance then
                                        ' drops by one principal share. With the figures above,
                                        ' the next year's payment is 1000000 + 1% of 24000000 =
                                        ' 1240000.
                                        If house_tbl.Item(ret).house_rep_mno = "元金均等" Then

                                            kin_all_price = ((sche_val_all) * (interest_rate_val / 100))

                                            pay_price = kin_price + kin_all_price

                                            '現在の本人支払い済み額を引く

                                            sche_val_all = sche_val_all - kin_price

                                        End If

                                    End If

                                    ' mortgage_rem_rate is a percent of the yearly payment. For
                                    ' example, 70 counts 70% of pay_price; when it is null, the
                                    ' full payment is counted.
                                    If house_tbl.Item(ret).Ismortgage_rem_rateNull = False Then

                                        rent_hosyu_price = ((house_tbl.Item(ret).mortgage_rem_rate) * pay_price) / 100
                                    Else
                                        rent_hosyu_price = pay_price
                                    End If

                                    If sell_year3 >= CType(base_date_ary(0), Double) Then

                                        ' The loan payment is added only before pay_year_cnt;
                                        ' running costs and sub_price are added in every year.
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
                                    pay_year_cnt = (start_pay_year + house_tbl.Item(ret).pay_year)
                                Else
                                    pay_year_cnt = start_pay_year
                                End If


                                age_val = CType(family_age_status_r("本人", 100), Double)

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
                                If house_tbl.Item(ret).hc_type_mno = "賃貸" Then
                                    start_year = CType(base_date_ary(0), Double)
                                    age_val = CType(family_age_status_r("本人", 100), Double)


                                    ' A For bound is evaluated once, so reusing age_val inside the
                                    ' loop as the year offset does not change how many years run.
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


                                    start_year = CType(base_date_ary(0), Double)
                                    age_val = CType(family_age_status_r("本人", 100), Double)

                                    ' A non-rental home with no schedule adds nothing for any
                                    ' year.
                                    For sell_year2 = start_year To age_val

                                        ''まだ住宅入力がされていない


                                        fami_all_val += 0
                                        fami_all_house_val += 0
                                        house_all_val_ck += 0
                                    Next

                                End If
                            Else

                                ' With both the schedule and the type null, rent and housing costs
                                ' compound from the base year, as for a rental.
                                start_year = CType(base_date_ary(0), Double)
                                age_val = CType(family_age_status_r("本人", 100), Double)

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
                    If house_tbl.Item(ret).Ishouse_noNull = False Then

                        ' Stores this home's total, keyed by its own house_no rather than the
                        ' edited row's number.
                        Eme_house_tbl2TableAdapter.all_val_up(house_all_val_ck, plan_sel_family_no.Text, sel_fami_pat_no.Text, house_tbl.Item(ret).house_no)
                        Eme_house_tbl2TableAdapter.Fill(MoneyDataSet.eme_house_tbl2, plan_sel_family_no.Text, sel_fami_pat_no.Text)

                    End If

                Next

            End If

            ' Only the display is rounded, with halves away from zero, so 1234567.5 shows as
            ' 1234568. The stored total below is not rounded.
            maininc_house_all.Text = Math.Round(fami_all_val, 0, MidpointRounding.AwayFromZero)

            Emergency_pat_tbl2TableAdapter.housing_all_up(fami_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text)


        End If

        '総額更新終了
        Emehousetbl2BindingSource.Sort = "id asc"
        ' The refill follows the sort so that the rows show in id order after all the updates.
        Eme_house_tbl2TableAdapter.Fill(MoneyDataSet.eme_house_tbl2, plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim column As Integer = e.ColumnIndex
        Dim Row As Integer = e.RowIndex
        ' GetCellDisplayRectangle gives the edited cell's position within the grid, and the panel
        ' is scrolled so that point shows again after the refills.
        Dim dirtyCellRect As Rectangle = miud.GetCellDisplayRectangle(column, Row, cut_overflow)
        maininc_house_all_panels.AutoScrollPosition = New Point(dirtyCellRect.X, dirtyCellRect.Y)
    End Sub

    ''' <summary>
    ''' Locks cells based on the first row. And binds tighter than Or, so columns 0 to 2 are locked
    ''' on every row but the first, and when the first row holds "現在のまま", columns 1 and 2 are locked
    ''' on all rows.
    ''' </summary>
    Private Sub maininc_house_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles maininc_house_datalist.CellBeginEdit
        Dim kodo_datagrid As DataGridView

        kodo_datagrid = CType(sender, DataGridView)


        If IsDBNull(kodo_datagrid.Item(0, 0).Value) = False Then

            If (e.ColumnIndex = 0 Or e.ColumnIndex = 2 Or e.ColumnIndex = 1) And e.RowIndex <> 0 _
            Or (kodo_datagrid.Item(0, 0).Value = "現在のまま" And (e.ColumnIndex = 2 Or e.ColumnIndex = 1)) Then
                e.Cancel = True

            End If
        Else
            ' An empty first row gets "現在のまま" in column 0, which sets up the locking rule for
            ' later edits.
            kodo_datagrid.Item(0, 0).Value = "現在のまま"

        End If


        ' RowCount counts every grid row, so this refuses edits from the fourth row on once the
        ' grid has four rows, which keeps the list to three homes.
        If maininc_house_datalist.RowCount >= 4 And e.RowIndex >= 3 Then
            MessageBox.Show("本人就労不能の場合の住宅情報は3件までしか登録できません。")
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' A new row gets the selected family and pattern numbers, 3 as its emergency pattern number,
    ''' and a house number one above its row index; for example, row index 2 gets 3.
    ''' </summary>
    Private Sub maininc_house_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maininc_house_datalist.DefaultValuesNeeded
        e.Row.Cells("maininchouse_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("maininchouse_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("maininchouse_emergency_pat_no_colum").Value = 3
        e.Row.Cells("HousenoDataGridViewTextBoxColumn3").Value = e.Row.Index + 1

    End Sub


End Class
