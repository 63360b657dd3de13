' When the move button is pressed with a cell in grid rows 22 to 26 selected, the handler saves a
' new cash move between two accounts and then rebuilds the whole yearly cash-flow grid dg_f. Each
' series is read per year from its table adapter and placed in the column given by year minus the
' base year. Income rows 0 to 8 feed the inc_val totals, outgoing rows 9 to 20 feed out_val, and
' row 21 holds their difference. Rows 22 to 26 roll the ①, ②, ③ and ④ accounts forward column by
' column, using deposit rates and every recorded move into or out of them. Last, the moved cash
' total is written back through Form1 and cals.all_inc_cals is run.
Option Strict Off
Option Explicit On

Imports MONEY_BALANCE_PLANNING.moneyDataSet
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters

Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' dg_f.Item takes the column first and the row second, so every write below puts a year offset
    ''' in the column and a fixed series number in the row.
    ''' </summary>
    Private Sub tmp_move_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmp_move_btn.Click
        ' CurrentCellAddress.Y is the row index, so only a selection in rows 22 to 26 (the asset
        ' rows rebuilt at the end) does anything; any other row returns silently with no message
        ' and no insert.
        If (dg_f.CurrentCellAddress.Y >= 22 And dg_f.CurrentCellAddress.Y < 27) Then
            ' Under Option Strict Off, a combo with nothing selected returns Nothing, which
            ' compares equal to vbNullString. A missing from account, to account or amount
            ' therefore shows the message and saves nothing. Or evaluates all three tests.
            If cash_from_combo.SelectedItem = vbNullString Or cash_to_combo.SelectedItem = vbNullString Or cash_val_text.Text = "" Then
                MsgBox("移動に必要な項目が選択されていません。選択してください。")
            Else
                ' reccou becomes the sequence number of the new move: three stored moves for this
                ' family and pattern give 4, and none gives 1.
                Dim reccou As Integer
                Dim fr_to_readtbl As from_to_tblDataTable
                fr_to_readtbl = From_to_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
                If fr_to_readtbl.Rows.Count > 0 Then
                    reccou = fr_to_readtbl.Rows.Count + 1
                Else
                    reccou = 1
                End If
                ' The insert comes before every from_to_tbl read below, so the new move is already
                ' counted in the recalculation. It is stored with flag 1 and the text of
                ' main_age_label as its year, which puts it in the single-slot branch of the move
                ' loops.
                From_to_tblTableAdapter.Insert(family_no_text.Text, fami_pat_no_text.Text, reccou, cash_from_combo.SelectedItem, cash_to_combo.SelectedItem, cash_val_text.Text, 1, main_age_label.Text)
                '''4カ所から関連する値を取得する
                Dim fam_pat_table As fam_pat_tblDataTable
                Dim dateval() As String
                ' The first fam_pat_tbl row must exist. Its base_date supplies the year that maps
                ' to column 0.
                fam_pat_table = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
                ' Only the part before the first "/" is used: "2020/4/1" gives basea 2020, so a
                ' series row for year 2025 lands in column 5.
                dateval = Split(fam_pat_table(0).base_date, "/")
                Dim basea As Double
                basea = CDbl(dateval(0))
                Dim last_year As Double
                ' last_year is the upper year for every sum_val query and for the column loops.
                ' Columns 0 through last_year minus basea must fit within index 99 of the 100-slot
                ' arrays.
                last_year = Form1.family_age_status_r("本人", 100)
                ' flg is reused as the array index and grid column for every series that follows.
                Dim flg As Integer  'dgview座標取得
                Dim fam_str_table As fam_stru_tblDataTable
                Dim start_age As Integer = 1
                ' Moves from from_to_tbl are indexed by their year minus start_age, not minus
                ' basea. With start_age 30, a move stored for year 35 goes to slot 5.
                fam_str_table = Fam_stru_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
                ' If fam_stru_tbl has no rows, or age is null, start_age is 1.
                If fam_str_table.Rows.Count > 0 Then
                    If fam_str_table(0).IsageNull = False Then
                        start_age = fam_str_table(0).age
                    Else
                        start_age = 1
                    End If
                End If
                ' start_age_m keeps a copy of start_age. goal_point_m is the end point, so slots
                ' run from 0 to 100 minus start_age.
                Dim start_age_m As Integer
                start_age_m = start_age
                Dim goal_point_m As Integer
                goal_point_m = 100
                ' These 100-slot arrays start at zero and are indexed by column. inc_val collects
                ' total income per column and later feeds rows 8 and 21.
                Dim inc_val(99) As Double
                Dim re_int_val(99) As Double
                Dim reinterval(99) As Double
                Dim reintervaly(99) As Double
                Dim tmp_inc_sum(99) As Double
                Dim re_interd_val(99) As Double
                Dim allinc_table As all_income_tblDataTable
                Dim allincyear_table As all_incomeyear_tblDataTable
                ' The growth-rate label is filled only when a matching all_income_tbl row exists;
                ' otherwise it keeps its previous text.
                allinc_table = All_income_tblTableAdapter.GetDataBy11(family_no_text.Text, fami_pat_no_text.Text, "本人給与・事業収入(1)")
                If allinc_table.Rows.Count > 0 Then
                    allinc_up_label1.Text = Format(allinc_table(0).growth_rate, "0.00") + "%"
                End If
                ' Each yearly row is written to grid row 0 and added unrounded to inc_val. Only
                ' the cell is rounded away from zero, so 1234.5 shows as 1235 while the total
                ' keeps 1234.5.
                allincyear_table = All_incomeyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k0 As Integer
                For k0 = 0 To allincyear_table.Rows.Count - 1
                    flg = allincyear_table(k0).year - basea
                    dg_f.Item(flg, 0).Value = Math.Round(allincyear_table(k0).values, 0, MidpointRounding.AwayFromZero)
                    inc_val(flg) = inc_val(flg) + allincyear_table(k0).values
                Next
                Dim allinc_table1 As all_income_tblDataTable
                Dim allincyear_table1 As all_incomeyear_tblDataTable
                ' This is the same label rule as row 0, this time for the spouse income entry.
                allinc_table1 = All_income_tblTableAdapter.GetDataBy11(family_no_text.Text, fami_pat_no_text.Text, "配偶者給与・事業収入(1)")
                If allinc_table1.Rows.Count > 0 Then
                    allinc_up_label2.Text = Format(allinc_table1(0).growth_rate, "0.00") + "%"
                End If
                ' The spouse series goes to grid row 1 and is added to the same inc_val totals.
                allincyear_table1 = All_incomeyear_tblTableAdapter.sum_val1(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k1 As Integer
                For k1 = 0 To allincyear_table1.Rows.Count - 1
                    flg = allincyear_table1(k1).year - basea
                    dg_f.Item(flg, 1).Value = Math.Round(allincyear_table1(k1).values, 0, MidpointRounding.AwayFromZero)
                    inc_val(flg) = inc_val(flg) + allincyear_table1(k1).values
                Next
                Dim incbudget_table As Increase_budget_in_tblDataTable
                Dim oth_year_table As oth_incomeyear_tblDataTable
                Dim oth_year_table1 As oth_incomeyear_tblDataTable
                Dim oth_year_table2 As oth_incomeyear_tblDataTable
                ' Rates for rows 2 to 7 come from the first Increase_budget_in_tbl row. That row
                ' is read here without checking the row count.
                incbudget_table = Increase_budget_in_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
                ' The other-income series goes to grid row 2.
                oth_year_table = Oth_incomeyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                pubinc_up_label.Text = Format(incbudget_table(0).oth_inc_up_per1, "0.00") + "%"
                Dim k2 As Integer
                For k2 = 0 To oth_year_table.Rows.Count - 1
                    flg = oth_year_table(k2).year - basea
                    dg_f.Item(flg, 2).Value = Math.Round(oth_year_table(k2).values, 0, MidpointRounding.AwayFromZero)
                    inc_val(flg) = inc_val(flg) + oth_year_table(k2).values
                Next
                ' sum_val1 is filtered by the "私的年金" name; the series goes to row 3 and its rate
                ' is oth_inc_up_per3.
                oth_year_table1 = Oth_incomeyear_tblTableAdapter.sum_val1(family_no_text.Text, fami_pat_no_text.Text, "私的年金", basea, last_year)
                priinc_up_label.Text = Format(incbudget_table(0).oth_inc_up_per3, "0.00") + "%"
                Dim k3 As Integer
                For k3 = 0 To oth_year_table1.Rows.Count - 1
                    flg = oth_year_table1(k3).year - basea
                    dg_f.Item(flg, 3).Value = Math.Round(oth_year_table1(k3).values, 0, MidpointRounding.AwayFromZero)
                    inc_val(flg) = inc_val(flg) + oth_year_table1(k3).values
                Next
                ' This is the same query filtered by "企業年金"; it goes to row 4, with its label
                ' taken from oth_inc_up_per2.
                oth_year_table2 = Oth_incomeyear_tblTableAdapter.sum_val1(family_no_text.Text, fami_pat_no_text.Text, "企業年金", basea, last_year)
                cominc_up_label.Text = Format(incbudget_table(0).oth_inc_up_per2, "0.00") + "%"
                Dim k4 As Integer
                For k4 = 0 To oth_year_table2.Rows.Count - 1
                    flg = oth_year_table2(k4).year - basea
                    dg_f.Item(flg, 4).Value = Math.Round(oth_year_table2(k4).values, 0, MidpointRounding.AwayFromZero)
                    inc_val(flg) = inc_val(flg) + oth_year_table2(k4).values
                Next
                Dim income_budget_table As Increase_budget_dep_tblDataTable
                Dim fr_out_table As from_to_tblDataTable
                ' The first Increase_budget_dep_tbl row supplies the deposit rates that rows 22 to
                ' 25 use later.
                income_budget_table = Increase_budget_dep_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
                ' Only moves whose destination is "利子・配当・不動産" are read here; they are summed per
                ' slot for grid row 5.
                fr_out_table = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "利子・配当・不動産")
                Dim k5 As Integer '2018 12/9 利子配当、不動産以外が移動して出来る項目が変わってきたので修正した。
                For k5 = 0 To fr_out_table.Rows.Count - 1
                    ' A move with flag 1 counts in one slot only. Any other flag adds the amount
                    ' to every slot from its own through 100 minus start_age: with start_age 1 and
                    ' year 11, that is slots 10 to 99.
                    If fr_out_table(k5).flg = 1 Then
                        flg = fr_out_table(k5).year - start_age
                        ' reintervaly records the slot's own index to mark that a move landed
                        ' there; the loop below tests for that.
                        reintervaly(flg) = flg
                        reinterval(flg) = reinterval(flg) + fr_out_table(k5).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_out_table(k5).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            reintervaly(intlp) = intlp
                            reinterval(intlp) = reinterval(intlp) + fr_out_table(k5).val
                        Next
                    End If
                Next
                Dim Tmpcash As Double
                Dim k6 As Integer
                ' Marked slots keep the moved amount as it is, and unmarked slots are multiplied
                ' by 1 plus re_interd_up_per percent. Slot 0 always passes the test because
                ' reintervaly starts at zero.
                For k6 = start_age - start_age To goal_point_m - start_age
                    If reintervaly(k6) = k6 Then
                        re_int_val(k6) = reinterval(k6)
                    Else
                        re_int_val(k6) = reinterval(k6) * (1 + (incbudget_table(0).re_interd_up_per / 100))
                    End If
                    tmp_inc_sum(k6) = tmp_inc_sum(k6) + re_int_val(k6)
                    ''''追加
                    Tmpcash = Tmpcash + re_int_val(k6)
                Next

                ''利子・配当・不動産で発生した現金を移動する
                Dim rei_interd_table As re_interdyear_tblDataTable
                rei_interd_table = Re_interdyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                reint_up_label.Text = Format(incbudget_table(0).re_interd_up_per, "0.00") + "%"
                Dim k7 As Integer
                ' re_interd_val is assigned rather than added, so if two rows share a year, the
                ' last one read is kept.
                For k7 = 0 To rei_interd_table.Rows.Count - 1
                    flg = rei_interd_table(k7).year - basea
                    re_interd_val(flg) = rei_interd_table(k7).values
                Next
                Dim k8 As Integer
                ' Slot k8 of the moved cash and of the yearly interest series is combined into
                ' grid row 5, column k8, and added to income.
                For k8 = start_age - start_age To goal_point_m - start_age
                    Dim re_sumint As Double
                    re_sumint = re_interd_val(k8) + tmp_inc_sum(k8)
                    dg_f.Item(k8, 5).Value = Math.Round(re_sumint, 0, MidpointRounding.AwayFromZero)
                    inc_val(k8) = inc_val(k8) + re_sumint
                Next
                Dim tmp_inc_table As Tmp_imcomeyear_tblDataTable
                ' The temporary-income series goes to grid row 6.
                tmp_inc_table = Tmp_imcomeyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                tmpinc_up_label.Text = Format(incbudget_table(0).tmp_inc_up_per, "0.00") + "%"
                Dim k9 As Integer
                For k9 = 0 To tmp_inc_table.Rows.Count - 1
                    flg = tmp_inc_table(k9).year - basea
                    dg_f.Item(flg, 6).Value = Math.Round(tmp_inc_table(k9).values, 0, MidpointRounding.AwayFromZero)
                    inc_val(flg) = inc_val(flg) + tmp_inc_table(k9).values
                Next
                ''2018.12.7
                Dim ano_inc_table As Ano_imcomeyear_tblDataTable
                Dim helth_aid_table As houseyear_tblDataTable
                Dim ano_inc_sum1(99) As Double
                Dim helth_sum1(99) As Double
                ' Amounts from this series are not shown on their own. They go into ano_inc_sum1
                ' and inc_val, and row 7 shows them combined with the aid amounts below.
                ano_inc_table = Ano_imcomeyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                ' Unlike the earlier labels, this one checks that the Increase_budget_in_tbl row
                ' exists.
                If incbudget_table.Rows.Count > 0 Then
                    anoinc_up_label.Text = Format(incbudget_table(0).ano_inc_up_per, "0.00") + "%"
                End If
                Dim k10 As Integer
                For k10 = 0 To ano_inc_table.Rows.Count - 1
                    flg = ano_inc_table(k10).year - basea
                    ano_inc_sum1(flg) = ano_inc_sum1(flg) + ano_inc_table(k10).values
                    inc_val(flg) = inc_val(flg) + ano_inc_table(k10).values
                Next
                ' The houseyear_tbl rows are read once. aid_val counts as income here, and the
                ' same rows supply housing costs for row 12 further down.
                helth_aid_table = Houseyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k11 As Integer
                Dim flago As Integer
                For k11 = 0 To helth_aid_table.Rows.Count - 1
                    flago = helth_aid_table(k11).year - basea + 6
                    flg = helth_aid_table(k11).year - basea
                    helth_sum1(flg) = helth_sum1(flg) + helth_aid_table(k11).aid_val
                    inc_val(flg) = inc_val(flg) + helth_aid_table(k11).aid_val
                Next

                Dim kn As Double
                ' The loop counter is a Double stepping one year at a time from basea to
                ' last_year. flg converts it back to a column, and each column of row 7 gets the
                ' two sums together.
                For kn = basea To last_year Step 1
                    Dim day_sum1 As Double
                    flg = kn - basea
                    day_sum1 = ano_inc_sum1(flg) + helth_sum1(flg)
                    dg_f.Item(flg, 7).Value = Math.Round(day_sum1, 0, MidpointRounding.AwayFromZero)
                Next

                Dim kn1 As Double
                ' Row 8 shows total income per column, after every income series has been added to
                ' inc_val.
                For kn1 = basea To last_year Step 1
                    flg = kn1 - basea
                    dg_f.Item(flg, 8).Value = Math.Round(inc_val(flg), 0, MidpointRounding.AwayFromZero)
                Next
                '''''、、、、ここまで、2018.11.22日追加
                Dim out_val(99) As Double
                Dim soc_ins_table As Soc_ins_tblDataTable
                ' The social insurance label shows 0.00% both when no Soc_ins_tbl row exists and
                ' when its growth rate is null.
                soc_ins_table = Soc_ins_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
                If soc_ins_table.Rows.Count > 0 Then
                    If soc_ins_table(0).Isgrowth_rateNull = False Then
                        socins_up_label.Text = Format(soc_ins_table(0).growth_rate, "0.00") + "%"
                    Else
                        socins_up_label.Text = "0.00%"
                    End If
                Else
                    socins_up_label.Text = "0.00%"
                End If
                Dim soc_ins_table_year As Soc_insyear_tblDataTable
                ' The social insurance yearly series goes to row 9 and into out_val.
                soc_ins_table_year = Soc_insyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k12 As Integer
                For k12 = 0 To soc_ins_table_year.Rows.Count - 1
                    flg = soc_ins_table_year(k12).year - basea
                    dg_f.Item(flg, 9).Value = Math.Round(soc_ins_table_year(k12).value, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + soc_ins_table_year(k12).value
                Next
                Dim tax_table As Tax_tblDataTable
                ' The tax label uses the same fallback: 0.00% when there is no row or the rate is
                ' null.
                tax_table = Tax_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
                If tax_table.Rows.Count > 0 Then
                    If tax_table(0).Isgrowth_rateNull = False Then
                        tax_up_label.Text = Format(tax_table(0).growth_rate, "0.00") + "%"
                    Else
                        tax_up_label.Text = "0.00%"
                    End If
                Else
                    tax_up_label.Text = "0.00%"
                End If
                Dim tax_table_year As Taxyear_tblDataTable
                ' The tax series goes to row 10. Its year column is read through the field named
                ' yaer.
                tax_table_year = Taxyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k13 As Integer
                For k13 = 0 To tax_table_year.Rows.Count - 1
                    flg = tax_table_year(k13).yaer - basea
                    dg_f.Item(flg, 10).Value = Math.Round(tax_table_year(k13).value, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + tax_table_year(k13).value
                Next
                Dim payment_ip_table As Increase_budget_pay_tblDataTable
                ' The first Increase_budget_pay_tbl row must exist. It supplies the labels for
                ' rows 11, 12, 13, 15 and 16.
                payment_ip_table = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
                payment_up_label.Text = Format(payment_ip_table(0).payment_up_per, "0.00") + "%"
                Dim payment_year_table As paymentyear_tblDataTable
                ' The payment series goes to row 11. paymenty keeps each column's amount so that
                ' the next loop can merge the second-life series into the same cell.
                payment_year_table = Paymentyear_tblTableAdapter.GetDataBy(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim paymenty(99) As Double
                Dim k14 As Integer
                For k14 = 0 To payment_year_table.Rows.Count - 1
                    flg = payment_year_table(k14).year - basea
                    dg_f.Item(flg, 11).Value = Math.Round(payment_year_table(k14).values, 0, MidpointRounding.AwayFromZero)
                    paymenty(flg) = payment_year_table(k14).values
                    out_val(flg) = out_val(flg) + payment_year_table(k14).values
                Next
                Dim second_lif_year_table As Second_lifyear_tblDataTable
                second_lif_year_table = Second_lifyear_tblTableAdapter.GetDataBy(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k15 As Integer
                For k15 = 0 To second_lif_year_table.Rows.Count - 1
                    flg = second_lif_year_table(k15).year - basea
                    ' If no payment was recorded for that column, the cell shows the second-life
                    ' amount alone; otherwise it shows both together, so 100,000 plus 50,000 shows
                    ' 150,000. Either way, only the second-life amount is added to out_val,
                    ' because the payment was added already.
                    If paymenty(flg) = 0 Then
                        dg_f.Item(flg, 11).Value = Math.Round(second_lif_year_table(k15).values, 0, MidpointRounding.AwayFromZero)
                    Else
                        Dim pp As Double
                        pp = second_lif_year_table(k15).values + paymenty(flg)
                        dg_f.Item(flg, 11).Value = Math.Round(pp, 0, MidpointRounding.AwayFromZero)
                    End If
                    out_val(flg) = out_val(flg) + second_lif_year_table(k15).values
                Next
                housing_up_label.Text = Format(payment_ip_table(0).housing_up_per, "0.00") + "%"
                Dim k16 As Integer
                ' Row 12 reuses the houseyear rows read earlier. Each row's cost is loan_val plus
                ' house_oth, plus down_payment when that field is not null.
                For k16 = 0 To helth_aid_table.Rows.Count - 1
                    flg = helth_aid_table(k16).year - basea
                    ' paysum is an Integer, so each row's sum is held as a whole number before it
                    ' goes to the cell and into out_val.
                    Dim paysum As Integer
                    If helth_aid_table(k16).Isdown_paymentNull = False Then
                        paysum = helth_aid_table(k16).loan_val + helth_aid_table(k16).house_oth + helth_aid_table(k16).down_payment
                    Else
                        paysum = helth_aid_table(k16).loan_val + helth_aid_table(k16).house_oth
                    End If
                    dg_f.Item(flg, 12).Value = Math.Round(paysum, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + paysum
                Next
                Dim education_table As Child_eduyear_tblDataTable
                ' The education series goes to row 13.
                chiedu_up_label.Text = Format(payment_ip_table(0).education_up_per, "0.00") + "%"
                education_table = Child_eduyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k17 As Integer
                For k17 = 0 To education_table.Rows.Count - 1
                    flg = education_table(k17).year - basea
                    dg_f.Item(flg, 13).Value = Math.Round(education_table(k17).values, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + education_table(k17).values
                Next
                Dim child_marr_table As Child_maryear_tblDataTable
                ' Row 14's label is always 0.00%; the child marriage series fills that row.
                chimari_up_label.Text = "0.00%"
                child_marr_table = Child_maryear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k18 As Integer
                For k18 = 0 To child_marr_table.Rows.Count - 1
                    flg = child_marr_table(k18).year - basea
                    dg_f.Item(flg, 14).Value = Math.Round(child_marr_table(k18).values, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + child_marr_table(k18).values
                Next
                Dim dur_goods_table As Durable_goodsyear_tblDataTable
                ' The durable goods series goes to row 15.
                durable_up_label.Text = Format(payment_ip_table(0).durable_goods_ip_per, "0.00") + "%"
                dur_goods_table = Durable_goodsyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k19 As Integer
                For k19 = 0 To dur_goods_table.Rows.Count - 1
                    flg = dur_goods_table(k19).year - basea
                    dg_f.Item(flg, 15).Value = Math.Round(dur_goods_table(k19).values, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + dur_goods_table(k19).values
                Next
                Dim leis_table As leisureyear_tblDataTable
                ' The leisure series goes to row 16.
                leisure_up_label.Text = Format(payment_ip_table(0).leisure_up_per, "0.00") + "%"
                leis_table = Leisureyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k20 As Integer
                For k20 = 0 To leis_table.Rows.Count - 1
                    flg = leis_table(k20).year - basea
                    dg_f.Item(flg, 16).Value = Math.Round(leis_table(k20).values, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + leis_table(k20).values
                Next
                Dim loan_table_year As loanyear_tblDataTable
                ' Row 17 holds the loan series, and its label is always 0.00%.
                loan_up_label.Text = "0.00%"
                loan_table_year = Loanyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k21 As Integer
                For k21 = 0 To loan_table_year.Rows.Count - 1
                    flg = loan_table_year(k21).year - basea
                    dg_f.Item(flg, 17).Value = Math.Round(loan_table_year(k21).values, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + loan_table_year(k21).values
                Next
                Dim life_ins_table As Life_insyear_tblDataTable
                ' Row 18 holds the life insurance series, and its label is always 0.00%.
                life_ins_up_label.Text = "0.00%"
                life_ins_table = Life_insyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k22 As Integer
                For k22 = 0 To life_ins_table.Rows.Count - 1
                    flg = life_ins_table(k22).year - basea
                    dg_f.Item(flg, 18).Value = Math.Round(life_ins_table(k22).values, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + life_ins_table(k22).values
                Next
                Dim dam_ins_table As Damage_insyear_tblDataTable
                ' Row 19 holds the damage insurance series, and its label is always 0.00%.
                damage_ins_up_label.Text = "0.00%"
                dam_ins_table = Damage_insyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, basea, last_year)
                Dim k23 As Integer
                For k23 = 0 To dam_ins_table.Rows.Count - 1
                    flg = dam_ins_table(k23).year - basea
                    dg_f.Item(flg, 19).Value = Math.Round(dam_ins_table(k23).values, 0, MidpointRounding.AwayFromZero)
                    out_val(flg) = out_val(flg) + dam_ins_table(k23).values
                Next
                Dim k24 As Double
                ' Row 20 shows total outgoings per column.
                For k24 = basea To last_year Step 1
                    flg = k24 - basea
                    dg_f.Item(flg, 20).Value = Math.Round(out_val(flg), 0, MidpointRounding.AwayFromZero)
                Next

                ''''金融資産合計計算
                Dim fin_sum1(99) As Double
                Dim to_val1(99) As Double
                Dim from_val1(99) As Double
                Dim fin_value1(99) As Double
                Dim fin_int1(99) As Double
                Dim fin_value1y(99) As Double
                Dim to_val2(99) As Double
                Dim from_val2(99) As Double
                Dim fin_value2(99) As Double
                Dim fin_value2y(99) As Double
                Dim reinterval2(99) As Double
                Dim to_flg2(99) As Double
                Dim fin_int2(99) As Double
                Dim reintervalsum2(99) As Double
                Dim from_flg2(99) As Double
                Dim tmp_inc_sum_int2(99) As Double
                Dim reinterval3(99) As Double
                Dim from_val3(99) As Double
                Dim fin_value3(99) As Double
                Dim fin_value3y(99) As Double
                Dim reinterval3sum(99) As Double
                Dim reintervaly3(99) As Double
                Dim fin_int3(99) As Double
                Dim paysumall1(99) As Double
                Dim paymenty1(99) As Double
                Dim pay_sum1(99) As Double
                Dim to_val4(99) As Double
                Dim from_val4(99) As Double
                Dim fin_inc3(99) As Double
                Dim fin_inc3y(99) As Double
                Dim reinterval3sumy(99) As Double
                Dim to_flg4(99) As Double
                Dim fin_inc_asset3(99) As Double
                Dim paysumally(99) As Double
                Dim paymenty1y(99) As Double
                Dim pay_sum1y(99) As Double

                Dim fr_to_table1 As from_to_tblDataTable
                ' Moves into ① follow the same rule as before: flag 1 affects one slot, and any
                ' other flag affects that slot through 100 minus start_age.
                fr_to_table1 = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "①")
                Dim k34 As Integer
                For k34 = 0 To fr_to_table1.Rows.Count - 1
                    If fr_to_table1(k34).flg = 1 Then
                        flg = fr_to_table1(k34).year - start_age
                        to_val1(flg) = to_val1(flg) + fr_to_table1(k34).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_to_table1(k34).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            to_val1(intlp) = to_val1(intlp) + fr_to_table1(k34).val
                        Next
                    End If
                Next
                Dim fr_from_table1 As from_to_tblDataTable
                ' Moves out of ① are subtracted, so 40,000 moved out leaves -40,000 in from_val1
                ' for that slot.
                fr_from_table1 = From_to_tblTableAdapter.GetDataByFrom(family_no_text.Text, fami_pat_no_text.Text, "①")
                Dim k35 As Integer
                For k35 = 0 To fr_from_table1.Rows.Count - 1
                    If fr_from_table1(k35).flg = 1 Then
                        flg = fr_from_table1(k35).year - start_age
                        from_val1(flg) = from_val1(flg) - fr_from_table1(k35).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_from_table1(k35).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            from_val1(intlp) = from_val1(intlp) - fr_from_table1(k35).val
                        Next
                    End If
                Next
                Dim fr_to_table2 As from_to_tblDataTable
                ' to_flg2 marks each slot that got a move into ②, for the compounding loop further
                ' down.
                fr_to_table2 = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "②")
                Dim k36 As Integer
                For k36 = 0 To fr_to_table2.Rows.Count - 1
                    If fr_to_table2(k36).flg = 1 Then
                        flg = fr_to_table2(k36).year - start_age
                        to_flg2(flg) = flg
                        to_val2(flg) = to_val2(flg) + fr_to_table2(k36).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_to_table2(k36).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            to_val2(intlp) = to_val2(intlp) + fr_to_table2(k36).val
                            to_flg2(intlp) = intlp
                        Next
                    End If
                Next
                Dim fr_from_table2 As from_to_tblDataTable
                ' from_flg2 marks each slot that had a move out of ②.
                fr_from_table2 = From_to_tblTableAdapter.GetDataByFrom(family_no_text.Text, fami_pat_no_text.Text, "②")
                Dim k37 As Integer
                For k37 = 0 To fr_from_table2.Rows.Count - 1
                    If fr_from_table2(k37).flg = 1 Then
                        flg = fr_from_table2(k37).year - start_age
                        from_flg2(flg) = flg
                        from_val2(flg) = from_val2(flg) - fr_from_table2(k37).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_from_table2(k37).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            from_flg2(intlp) = intlp
                            from_val2(intlp) = from_val2(intlp) - fr_from_table2(k37).val
                        Next
                    End If
                Next
                Dim fr_to_table3 As from_to_tblDataTable
                ' Moves into ③ go into reinterval3, and reintervaly3 marks the slots they fall in.
                fr_to_table3 = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "③")
                Dim k38 As Integer
                For k38 = 0 To fr_to_table3.Rows.Count - 1
                    If fr_to_table3(k38).flg = 1 Then
                        flg = fr_to_table3(k38).year - start_age
                        reintervaly3(flg) = flg
                        reinterval3(flg) = reinterval3(flg) + fr_to_table3(k38).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_to_table3(k38).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            reintervaly3(intlp) = intlp
                            reinterval3(intlp) = reinterval3(intlp) + fr_to_table3(k38).val
                        Next
                    End If
                Next
                Dim fr_from_table3 As from_to_tblDataTable
                ' Moves out of ③ are subtracted into from_val3, and paymenty1 marks their slots.
                fr_from_table3 = From_to_tblTableAdapter.GetDataByFrom(family_no_text.Text, fami_pat_no_text.Text, "③")
                Dim k39 As Integer
                For k39 = 0 To fr_from_table3.Rows.Count - 1
                    If fr_from_table3(k39).flg = 1 Then
                        flg = fr_from_table3(k39).year - start_age
                        paymenty1(flg) = flg
                        from_val3(flg) = from_val3(flg) - fr_from_table3(k39).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_from_table3(k39).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            paymenty1(intlp) = intlp
                            from_val3(intlp) = from_val3(intlp) - fr_from_table3(k39).val
                        Next
                    End If
                Next
                Dim fr_to_table4 As from_to_tblDataTable
                ' Moves into ④ go into to_val4, and to_flg4 marks their slots.
                fr_to_table4 = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "④")
                Dim k40 As Integer
                For k40 = 0 To fr_to_table4.Rows.Count - 1
                    If fr_to_table4(k40).flg = 1 Then
                        flg = fr_to_table4(k40).year - start_age
                        to_flg4(flg) = flg
                        to_val4(flg) = to_val4(flg) + fr_to_table4(k40).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_to_table4(k40).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            to_flg4(intlp) = intlp
                            to_val4(intlp) = to_val4(intlp) + fr_to_table4(k40).val
                        Next
                    End If
                Next
                Dim fr_from_table4 As from_to_tblDataTable
                ' Moves out of ④ are subtracted into from_val4, and paymenty1y marks their slots.
                fr_from_table4 = From_to_tblTableAdapter.GetDataByFrom(family_no_text.Text, fami_pat_no_text.Text, "④")
                Dim k41 As Integer
                For k41 = 0 To fr_from_table4.Rows.Count - 1
                    If fr_from_table4(k41).flg = 1 Then
                        flg = fr_from_table4(k41).year - start_age
                        paymenty1y(flg) = flg
                        from_val4(flg) = from_val4(flg) - fr_from_table4(k41).val
                    Else
                        Dim year_flg, year_flgm As Integer
                        year_flg = fr_from_table4(k41).year - start_age
                        year_flgm = 100 - start_age
                        Dim intlp As Integer
                        For intlp = year_flg To year_flgm
                            paymenty1y(intlp) = intlp
                            from_val4(intlp) = from_val4(intlp) - fr_from_table4(k41).val
                        Next
                    End If
                Next

                ''''預金利率1設定
                finass_up_label1.Text = Format(income_budget_table(0).deposi_up_per1, "0.00") + "%"

                '''一行目年度資産合計額計算
                Dim fin_asset_res1(99) As Double
                Dim k25 As Double
                ' Row 21 is income minus outgoings for each column. fin_asset_res1 keeps it so
                ' that the next column of row 22 can add it.
                For k25 = basea To last_year Step 1
                    Dim re_sumfin As Double
                    flg = k25 - basea
                    re_sumfin = inc_val(flg) - out_val(flg)
                    fin_asset_res1(flg) = re_sumfin
                    dg_f.Item(flg, 21).Value = Math.Round(re_sumfin, 0, MidpointRounding.AwayFromZero)
                Next
                Dim fin_asset_table1 As Integer?
                ' The sum comes back as a nullable Integer. When it is Nothing, the test "> 0" is
                ' not True, so an empty result starts the account at 0, as a zero or negative sum
                ' does.
                fin_asset_table1 = Fin_asset_tbl1TableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, "①") '''2018/12/13追加ーー
                If fin_asset_table1 > 0 Then
                    fin_value1(0) = fin_asset_table1
                    fin_value1y(0) = fin_asset_table1 + to_val1(0) + from_val1(0)
                    ' Column 0 of row 22 is the starting amount plus moves in and out of ① for
                    ' slot 0. It does not include column 0's balance from row 21, and it is not
                    ' rounded.
                    dg_f.Item(0, 22).Value = fin_value1(0) + to_val1(0) + from_val1(0)
                Else
                    fin_value1(0) = 0
                    fin_value1y(0) = 0 + to_val1(0) + from_val1(0)
                    dg_f.Item(0, 22).Value = fin_value1(0) + to_val1(0) + from_val1(0)
                End If
                Dim k26 As Double
                ' Each later column grows the previous column's value at deposi_up_per1 percent,
                ' adds the previous column's balance, and then applies this column's moves. For
                ' example, 1,000,000 at 1% gives 1,010,000; a prior balance of 200,000 makes
                ' 1,210,000; and 50,000 moved in gives 1,260,000.
                For k26 = basea + 1 To last_year
                    Dim fin_re_int_val As Double
                    flg = k26 - basea
                    flago = flg - 1
                    fin_re_int_val = fin_value1y(flago) * (1 + (income_budget_table(0).deposi_up_per1 / 100))
                    fin_value1(flg) = fin_re_int_val + fin_asset_res1(flago)
                    fin_value1y(flg) = fin_value1(flg) + to_val1(flg) + from_val1(flg)
                    dg_f.Item(flg, 22).Value = Math.Round(fin_value1y(flg), 0, MidpointRounding.AwayFromZero)
                Next

                ''''''預金利率2設定
                finass_up_label2.Text = Format(income_budget_table(0).deposi_up_per2, "0.00") + "%"

                ''''''二行目資産額計算
                Dim fin_asset_table2 As Fin_assetyear_tblDataTable
                fin_asset_table2 = Fin_assetyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, 2, basea, last_year, 1) '''2019.4.17日付追加
                Dim k27 As Integer
                ' For each slot marked by a move into ②, the moved amount is compounded forward at
                ' deposi_up_per2 percent and accumulated into reinterval2. 100,000 at 2% gives
                ' 100,000, then 102,000, then 104,040.
                For k27 = start_age - start_age To goal_point_m - start_age
                    If to_flg2(k27) = k27 Then
                        Dim k27m As Integer
                        For k27m = k27 To goal_point_m - start_age
                            If k27m = k27 Then
                                fin_int2(k27m) = to_val2(k27)
                            Else
                                fin_int2(k27m) = fin_int2(k27m - 1) * (1 + (income_budget_table(0).deposi_up_per2 / 100))
                            End If
                            reinterval2(k27m) = reinterval2(k27m) + fin_int2(k27m)
                        Next
                    End If
                Next
                Dim k28 As Integer
                ' For each slot marked by a move out of ②, that slot's negative amount is copied
                ' into every later slot and accumulated into reintervalsum2.
                For k28 = start_age - start_age To goal_point_m - start_age
                    If from_flg2(k28) = k28 Then
                        Dim k28m As Integer
                        For k28m = k28 To goal_point_m - start_age
                            tmp_inc_sum_int2(k28m) = from_val2(k28)
                            reintervalsum2(k28m) = reintervalsum2(k28m) + tmp_inc_sum_int2(k28m)
                        Next
                    End If
                Next
                Dim fin_asset_table1m As Integer?
                ' The starting value of ② uses the same Nothing-or-not-positive fallback to 0 as
                ' ①. Column 0 adds slot 0's moves.
                fin_asset_table1m = Fin_asset_tbl1TableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, "②") '''2018/12/13追加ーー
                If fin_asset_table1m > 0 Then
                    fin_value2(0) = fin_asset_table1m
                    fin_value2y(0) = fin_asset_table1m + to_val2(0) + from_val2(0)
                    dg_f.Item(0, 23).Value = fin_value2(0) + to_val2(0) + from_val2(0)
                Else
                    fin_value2(0) = 0
                    fin_value2y(0) = 0 + to_val2(0) + from_val2(0)
                    dg_f.Item(0, 23).Value = fin_value2(0) + to_val2(0) + from_val2(0)
                End If

                Dim k29 As Double
                ' Row 23 grows the previous value at deposi_up_per2 percent and applies this
                ' column's moves. Unlike row 22, it adds no row 21 balance. 500,000 at 2% gives
                ' 510,000, and with 30,000 moved out the cell shows 480,000.
                For k29 = basea + 1 To last_year
                    Dim fin_re_int_val2 As Double
                    flg = k29 - basea
                    flago = flg - 1
                    fin_re_int_val2 = fin_value2y(flago) * (1 + (income_budget_table(0).deposi_up_per2 / 100))
                    fin_value2(flg) = fin_re_int_val2 + to_val2(flg) + from_val2(flg)
                    fin_value2y(flg) = fin_value2(flg)
                    dg_f.Item(flg, 23).Value = Math.Round(fin_value2(flg), 0, MidpointRounding.AwayFromZero)
                Next

                '''預貯金利率３設定
                finass_up_label3.Text = Format(income_budget_table(0).deposi_up_per3, "0.00") + "%"
                '''３行目の計算

                Dim fin_asset_table3 As Fin_assetyear_tblDataTable
                fin_asset_table3 = Fin_assetyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, 3, basea, last_year, 1) '''2019.4.17追加ーー

                ' The labels for rows 25 and 26 are set to "/" rather than to a rate.
                finass_up_label4.Text = "/"
                finass_up_label5.Text = "/"
                Dim k30 As Integer
                ' For each slot marked by a move into ③, the moved amount is carried flat into
                ' later slots with no compounding. Interest at deposi_up_per3 percent is counted
                ' only from the following slot on: 100,000 at 3% gives 0 in its own slot and then
                ' 3,000 in each later slot.
                For k30 = start_age - start_age To goal_point_m - start_age
                    If reintervaly3(k30) = k30 Then
                        Dim k30m As Integer
                        For k30m = k30 To goal_point_m - start_age
                            If k30m = k30 Then
                                fin_int3(k30m) = reinterval3(k30)
                                fin_inc_asset3(k30m) = 0
                            Else
                                fin_int3(k30m) = reinterval3(k30)
                                fin_inc_asset3(k30m) = reinterval3(k30) * (income_budget_table(0).deposi_up_per3 / 100)
                            End If
                            reinterval3sum(k30m) = reinterval3sum(k30m) + fin_int3(k30m)
                            reinterval3sumy(k30m) = reinterval3sumy(k30m) + fin_inc_asset3(k30m)
                        Next
                    End If
                Next
                Dim k31 As Integer
                ' Amounts moved out of ③ are copied forward and accumulated into paysumall1; the
                ' doubled plus sign is a unary plus, so the step is a plain addition. For ④,
                ' paysumally is assigned rather than accumulated, so from each marked slot onward
                ' it holds that slot's amount.
                For k31 = start_age - start_age To goal_point_m - start_age
                    If paymenty1(k31) = k31 Then
                        Dim k31m As Integer
                        For k31m = k31 To goal_point_m - start_age
                            pay_sum1(k31m) = from_val3(k31)
                            paysumall1(k31m) = paysumall1(k31m) + +pay_sum1(k31m)
                        Next
                    End If
                    If paymenty1y(k31) = k31 Then
                        Dim k32m As Integer
                        For k32m = k31 To goal_point_m - start_age
                            pay_sum1y(k32m) = from_val4(k31)
                            paysumally(k32m) = pay_sum1y(k32m)
                        Next
                    End If
                Next
                Dim fin_asset_table3m As Integer?
                ' The starting value of ③ uses the same fallback to 0. In column 0, row 24 holds
                ' the start plus ③'s moves, row 25 holds no interest yet plus ④'s moves, and row
                ' 26 holds ④'s moves.
                fin_asset_table3m = Fin_asset_tbl1TableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, "③") '''2018/12/13追加ーー
                If fin_asset_table3m > 0 Then
                    fin_value3(0) = fin_asset_table3m
                    fin_value3y(0) = fin_asset_table3m + reinterval3(0) + from_val3(0)
                    fin_inc3(0) = 0
                    fin_inc3y(0) = 0
                    dg_f.Item(0, 24).Value = fin_value3(0) + reinterval3(0) + from_val3(0)
                    dg_f.Item(0, 25).Value = fin_inc3(0) + to_val4(0) + from_val4(0)
                    dg_f.Item(0, 26).Value = to_val4(0) + from_val4(0)
                Else
                    fin_value3(0) = 0
                    fin_value3y(0) = 0 + reinterval3(0) + from_val3(0)
                    fin_inc3(0) = 0
                    fin_inc3y(0) = 0
                    dg_f.Item(0, 24).Value = fin_value3(0) + reinterval3(0) + from_val3(0)
                    dg_f.Item(0, 25).Value = fin_inc3(0) + to_val4(0) + from_val4(0)
                    dg_f.Item(0, 26).Value = to_val4(0) + from_val4(0)
                End If
                Dim k33 As Double
                Dim insase As Double = to_val4(0) + from_val4(0)
                ' Row 24 carries the previous value of ③ forward without interest and applies this
                ' column's moves. Row 25 shows the interest separately, as the previous value
                ' times deposi_up_per3 percent: 1,000,000 at 0.5% shows 5,000 in row 25, while row
                ' 24 stays 1,000,000 plus moves.
                For k33 = basea + 1 To last_year
                    Dim fin_inc_val3, fin_asset_inc_val3 As Double
                    flg = k33 - basea
                    flago = flg - 1
                    fin_inc_val3 = fin_value3y(flago)
                    fin_asset_inc_val3 = fin_value3y(flago) * (income_budget_table(0).deposi_up_per3 / 100)
                    fin_value3(flg) = fin_inc_val3 + reinterval3(flg) + from_val3(flg)
                    fin_inc3(flg) = fin_asset_inc_val3
                    fin_value3y(flg) = fin_value3(flg)
                    fin_inc3y(flg) = fin_inc3(flg)
                    dg_f.Item(flg, 24).Value = Math.Round(fin_value3(flg), 0, MidpointRounding.AwayFromZero)
                    dg_f.Item(flg, 25).Value = Math.Round(fin_inc3(flg), 0, MidpointRounding.AwayFromZero)
                    ' Row 26 is a running total: from column 1 onward each year's interest on ③
                    ' plus moves into and out of ④ are added to what came before. insase and
                    ' column 0 of row 26 start at column 0's moves into and out of ④.
                    insase = insase + fin_asset_inc_val3 + to_val4(flg) + from_val4(flg)
                    dg_f.Item(flg, 26).Value = Math.Round(insase, 0, MidpointRounding.AwayFromZero)
                Next
                ' The back button is enabled only after a full recalculation has finished.
                back_btn.Enabled = True
                ' The moved cash total is saved for this family and pattern through Form1's
                ' adapter and shown in Form1's cash_move_r_all box.
                Form1.Fam_pat_tbl_f1TableAdapter.cash_move_r_all_up(Tmpcash, family_no_text.Text, fami_pat_no_text.Text)
                Form1.cash_move_r_all.Text = Tmpcash
                Dim fam_pat_table_f1 As Fam_pat_tbl_f1DataTable
                Dim funds_r As Double
                ' The first Fam_pat_tbl_f1 row must exist. A null or zero re_int_all leaves
                ' funds_r equal to Tmpcash; otherwise the two are added, so 300,000 and 1,200,000
                ' give 1,500,000.
                fam_pat_table_f1 = Fam_pat_tbl_f1TableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
                If fam_pat_table_f1(0).Isre_int_allNull = False Then
                    If fam_pat_table_f1(0).re_int_all = 0 Then
                        funds_r = Tmpcash
                    Else
                        funds_r = Tmpcash + fam_pat_table_f1(0).re_int_all
                    End If
                Else
                    funds_r = Tmpcash
                End If
                ' The rounded funds_r is written through Form1's Future_inc_tbl adapter for this
                ' family and pattern, with 6 as the last argument.
                Form1.Future_inc_tblTableAdapter.future_inc_val_up(Math.Round(funds_r, 0, MidpointRounding.AwayFromZero), family_no_text.Text, fami_pat_no_text.Text, 6)
                ' The cals fields get this form's text box controls themselves, not copies of
                ' their text, just before all_inc_cals is run with Form1.
                cals.plan_sel_family_no = family_no_text
                cals.sel_fami_pat_no = fami_pat_no_text
                cals.all_inc_cals(Form1)
            End If
        End If

    End Sub
End Class
