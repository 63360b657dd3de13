' Rebuilds a yearly cash-flow and asset projection grid for one family and plan pattern after
' removing one transfer entry, then writes two totals back to Form1 and reruns a recalculation.
' back_btn_Click deletes the first from_to_tbl row that new_sel returns and reads each income and
' spending series from its table adapter. It writes rounded values into dg_f, with the column as
' the year offset from the base year and the row as the category, and adds the same values into
' income and spending total arrays. Those totals give the yearly balance, which feeds the first
' asset pool, while from_to_tbl transfers feed the interest row and all four asset pools. Every
' table adapter query takes the numbers typed in family_no_text and fami_pat_no_text, and every
' per-year array has 100 slots, so the projection spans at most 100 years.
Imports System.Data.SqlServerCe
Imports System.Data.OleDb


Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the back button is clicked: it removes one transfer row, then recomputes the whole
    ''' grid from scratch. The two text boxes are cast to Nullable(Of Integer) in each query, so
    ''' non-numeric text there throws at the very first query, before any cell is written.
    ''' </summary>
    Private Sub back_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back_btn.Click

        ' GetDataBy1 must return at least one row, because row 0's base_date supplies the
        ' projection's starting year.
        Dim fam_instru_tbl As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        ' Only the first slash-separated part is used (as base_year below); the remaining parts
        ' are ignored.
        Dim yyyy_mm_dd() As String = Split(fam_instru_tbl(0).base_date, "/")

        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetData(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        ' now_age becomes goal_age1, the offset subtracted from every from_to_tbl year value, and
        ' 100 minus it is the last slot of the transfer loops. An age above 100 therefore gives
        ' empty ranges, while an age of zero or less would index past slot 99 and throw.
        Dim now_age As Integer = 1
        ' A null age, or no fam_stru_tbl row, falls back to 1.
        If fam_stru_tbl.Rows.Count > 0 Then
            If fam_stru_tbl(0).IsageNull = False Then
                now_age = fam_stru_tbl(0).age
            Else
                now_age = 1
            End If
        End If

        ' new_sel's first row is deleted by id, and the bound from_to_tbl table is refilled so the
        ' form's data matches the database. new_sel must return a row, otherwise from_to_tbl(0)
        ' throws. Every from_to_tbl read below runs after this delete, so the removed transfer is
        ' left out of all recomputed rows.
        Dim from_to_tbl As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.new_sel(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        Me.From_to_tblTableAdapter.Delete(from_to_tbl(0).id)
        Me.From_to_tblTableAdapter.Fill(Me.MoneyDataSet.from_to_tbl, CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))

        ' base_year is the grid's origin: a series row for year Y lands in column Y minus
        ' base_year, so only years base_year through base_year plus 99 fit the arrays. goal_year1,
        ' from Form1's family_age_status_r, bounds every range query and every total loop.
        Dim base_year As Double = yyyy_mm_dd(0)
        Dim goal_year1 As Double = Form1.family_age_status_r("本人", 100)
        Dim goal_age1 As Integer = now_age
        Dim end_age1 As Integer = 100

        ' Per-year accumulators; slot k means base_year plus k for the series-based arrays, and
        ' offset k from the current age for the from_to_tbl-based arrays.
        Dim pr_val_values(99) As Double
        Dim remain_values(99) As Double
        Dim two_end_flg(99) As Double 'サイトを終えるフラグ
        Dim two_end_vals(99) As Double
        Dim two_end_remaining_vals(99) As Double

        ' sum_val collects total income per year offset; it becomes grid row 8 and the income side
        ' of the yearly balance in row 21.
        Dim sum_val(99) As Double

        ' Row 0 holds the self salary series. Its growth label is set only if the income
        ' definition row exists, and the yearly values come from the sum_val query limited to
        ' base_year through goal_year1.
        Dim all_income_tbl19 As moneyDataSet.all_income_tblDataTable = Me.All_income_tblTableAdapter.GetDataBy11(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "本人給与・事業収入(1)")
        If all_income_tbl19.Rows.Count > 0 Then
            Me.allinc_up_label1.Text = Format(all_income_tbl19(0).growth_rate, "0.00") & "%"
        End If
        Dim all_incomeyear_tbl19 As moneyDataSet.all_incomeyear_tblDataTable = Me.All_incomeyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        ' A year outside base_year to base_year plus 99 gives an offset outside the 100 slots and
        ' throws. Each result row overwrites its grid cell but adds into sum_val, so two rows for
        ' the same year show only the last value while both count in the total.
        For i = 0 To all_incomeyear_tbl19.Rows.Count - 1
            Dim year As Integer = all_incomeyear_tbl19(i).year - base_year
            Me.dg_f.Item(year, 0).Value = Math.Round(all_incomeyear_tbl19(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val(year) = sum_val(year) + Convert.ToDouble(all_incomeyear_tbl19(i).values)
        Next


        ' Row 1 holds spouse salary and is handled exactly like row 0.
        Dim all_income_tbl20 As moneyDataSet.all_income_tblDataTable = Me.All_income_tblTableAdapter.GetDataBy11(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "配偶者給与・事業収入(1)")
        If all_income_tbl20.Rows.Count > 0 Then
            Me.allinc_up_label2.Text = Format(all_income_tbl20(0).growth_rate, "0.00") & "%"
        End If
        Dim all_incomeyear_tbl20 As moneyDataSet.all_incomeyear_tblDataTable = Me.All_incomeyear_tblTableAdapter.sum_val1(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To all_incomeyear_tbl20.Rows.Count - 1
            Dim year As Integer = all_incomeyear_tbl20(i).year - base_year
            Me.dg_f.Item(year, 1).Value = Math.Round(all_incomeyear_tbl20(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val(year) = sum_val(year) + Convert.ToDouble(all_incomeyear_tbl20(i).values)
        Next


        ' Rows 2 to 4 read their growth labels from increase_budget_in_tbl row 0 without a count
        ' check, so that row must exist. Rows 3 and 4 both use sum_val1 and pass a category string
        ' to pick private or corporate pension records.
        Dim increase_budget_in_tbl21 As moneyDataSet.increase_budget_in_tblDataTable = Me.Increase_budget_in_tblTableAdapter.GetData(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        Dim oth_incomeyear_tbl22 As moneyDataSet.oth_incomeyear_tblDataTable = Me.Oth_incomeyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        Me.pubinc_up_label.Text = Format(increase_budget_in_tbl21(0).oth_inc_up_per1, "0.00") & "%"
        For i = 0 To oth_incomeyear_tbl22.Rows.Count - 1
            Dim year As Integer = oth_incomeyear_tbl22(i).year - base_year
            Me.dg_f.Item(year, 2).Value = Math.Round(oth_incomeyear_tbl22(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val(year) = sum_val(year) + Convert.ToDouble(oth_incomeyear_tbl22(i).values)
        Next
        Dim oth_incomeyear_tbl23 As moneyDataSet.oth_incomeyear_tblDataTable = Me.Oth_incomeyear_tblTableAdapter.sum_val1(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "私的年金", CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        Me.priinc_up_label.Text = Format(increase_budget_in_tbl21(0).oth_inc_up_per3, "0.00") & "%"
        For i = 0 To oth_incomeyear_tbl23.Rows.Count - 1
            Dim year As Integer = oth_incomeyear_tbl23(i).year - base_year
            Me.dg_f.Item(year, 3).Value = Math.Round(oth_incomeyear_tbl23(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val(year) = sum_val(year) + Convert.ToDouble(oth_incomeyear_tbl23(i).values)
        Next
        Dim oth_incomeyear_tbl24 As moneyDataSet.oth_incomeyear_tblDataTable = Me.Oth_incomeyear_tblTableAdapter.sum_val1(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "企業年金", CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        Me.cominc_up_label.Text = Format(increase_budget_in_tbl21(0).oth_inc_up_per2, "0.00") & "%"
        For i = 0 To oth_incomeyear_tbl24.Rows.Count - 1
            Dim year As Integer = oth_incomeyear_tbl24(i).year - base_year
            Me.dg_f.Item(year, 4).Value = Math.Round(oth_incomeyear_tbl24(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val(year) = sum_val(year) + Convert.ToDouble(oth_incomeyear_tbl24(i).values)
        Next

        ' Row 0 of this table supplies the growth rates of asset pools ① to ③ further down, so it
        ' must exist.
        Dim increase_budget_dep_tbl25 As moneyDataSet.increase_budget_dep_tblDataTable = Me.Increase_budget_dep_tblTableAdapter.GetData(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        Dim from_to_tbl28 As moneyDataSet.from_to_tblDataTable
        ' Transfers into the interest, dividend and real-estate category. Their year column is
        ' offset by the current age, not base_year: with age 40 a value of 45 lands in slot 5. flg
        ' = 1 adds the amount once at that slot. Any other flg adds it to every slot from there
        ' through 100 minus the age. Each touched slot is marked in two_end_flg with its own
        ' index.
        from_to_tbl28 = Me.From_to_tblTableAdapter.GetDataByTo(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "利子・配当・不動産")
        Dim start1 As Integer
        Dim start2, end2 As Integer
        For i = 0 To from_to_tbl28.Rows.Count - 1
            If from_to_tbl28(i).flg = 1 Then
                start1 = from_to_tbl28(i).year - goal_age1
                two_end_flg(start1) = start1
                two_end_vals(start1) = two_end_vals(start1) + from_to_tbl28(i).val
            Else
                start2 = from_to_tbl28(i).year - goal_age1
                end2 = 100 - goal_age1
                For q = start2 To end2
                    two_end_flg(q) = q
                    two_end_vals(q) = two_end_vals(q) + from_to_tbl28(i).val
                Next
            End If
        Next
        Dim sum_val18020 As Double
        ' The marker test two_end_flg(w) = w passes for every touched slot and also for slot 0,
        ' since the array starts at zero. Slots never touched hold no amount and add nothing. So
        ' sum_val18020 ends as the plain total of these transfers: with age 40, 10,000 recurring
        ' from slot 58 covers slots 58 to 60 and gives 30,000.
        For w = goal_age1 - goal_age1 To end_age1 - goal_age1
            If two_end_flg(w) = w Then
                remain_values(w) = two_end_vals(w)
            Else
                remain_values(w) = two_end_vals(w) * (1 + increase_budget_in_tbl21(0).re_interd_up_per / 100)
            End If
            two_end_remaining_vals(w) = two_end_remaining_vals(w) + remain_values(w)
            sum_val18020 = sum_val18020 + remain_values(w)
        Next


        ' Row 5 combines the interest series with the transfer amounts gathered above.
        Dim re_interdyear_tbl29 As moneyDataSet.re_interdyear_tblDataTable = Me.Re_interdyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        Me.reint_up_label.Text = Format(increase_budget_in_tbl21(0).re_interd_up_per, "0.00") & "%"
        ' pr_val_values is assigned, not added, so if the query returns several rows for one year
        ' only the last one is kept.
        For i = 0 To re_interdyear_tbl29.Rows.Count - 1
            Dim year As Integer = re_interdyear_tbl29(i).year - base_year
            pr_val_values(year) = re_interdyear_tbl29(i).values
        Next
        ' This loop runs by age offset, 0 through 100 minus the age, rather than base_year to
        ' goal_year1. The interest series, indexed by base_year offset, and the transfers, indexed
        ' by age offset, are added at the same slot and also enter the income total.
        For w = goal_age1 - goal_age1 To end_age1 - goal_age1
            Dim retn_val As Double
            retn_val = pr_val_values(w) + two_end_remaining_vals(w)
            Me.dg_f.Item(w, 5).Value = Math.Round(retn_val, 0, MidpointRounding.AwayFromZero)
            sum_val(w) = sum_val(w) + retn_val
        Next


        ' Row 6 holds temporary income and follows the row 0 pattern.
        Dim tmp_imcomeyear_tbl33 As moneyDataSet.tmp_imcomeyear_tblDataTable = Me.Tmp_imcomeyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        Me.tmpinc_up_label.Text = Format(increase_budget_in_tbl21(0).tmp_inc_up_per, "0.00") & "%"
        For i = 0 To tmp_imcomeyear_tbl33.Rows.Count - 1
            Dim year As Integer = tmp_imcomeyear_tbl33(i).year - base_year
            Me.dg_f.Item(year, 6).Value = Math.Round(tmp_imcomeyear_tbl33(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val(year) = sum_val(year) + Convert.ToDouble(tmp_imcomeyear_tbl33(i).values)
        Next

        ' ans_val and ans_val34 keep other income and house aid apart until row 7 adds them; both
        ' are already counted in sum_val as they are read.
        Dim ans_val(99) As Double
        Dim ans_val34(99) As Double

        ' Unlike rows 2 to 6, this one checks that an increase_budget_in_tbl row exists before
        ' setting its label.
        Dim ano_imcomeyear_tbl34 As moneyDataSet.ano_imcomeyear_tblDataTable = Me.Ano_imcomeyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        If increase_budget_in_tbl21.Rows.Count > 0 Then
            Me.anoinc_up_label.Text = Format(increase_budget_in_tbl21(0).ano_inc_up_per, "0.00") & "%"
        End If
        For i = 0 To ano_imcomeyear_tbl34.Rows.Count - 1
            Dim year As Integer = ano_imcomeyear_tbl34(i).year - base_year
            ans_val(year) = ans_val(year) + Convert.ToDouble(ano_imcomeyear_tbl34(i).values)
            sum_val(year) = sum_val(year) + Convert.ToDouble(ano_imcomeyear_tbl34(i).values)
        Next
        ' houseyear_tbl34 is read again later for housing spending in row 12; here only aid_val
        ' counts, as income.
        Dim houseyear_tbl34 As moneyDataSet.houseyear_tblDataTable = Me.Houseyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To houseyear_tbl34.Rows.Count - 1
            Dim year As Integer = houseyear_tbl34(i).year - base_year + 6
            Dim year0 As Integer = houseyear_tbl34(i).year - base_year
            ans_val34(year0) = ans_val34(year0) + houseyear_tbl34(i).aid_val
            sum_val(year0) = sum_val(year0) + houseyear_tbl34(i).aid_val
        Next

        ' Row 7 is written for every year from base_year to goal_year1, zeros included, so
        ' goal_year1 may be at most base_year plus 99.
        For i = base_year To goal_year1
            Dim year As Integer = i - base_year
            Dim ans_base_val As Double = ans_val(year) + ans_val34(year)
            Me.dg_f.Item(year, 7).Value = Math.Round(ans_base_val, 0, MidpointRounding.AwayFromZero)
        Next


        ' Row 8, the income total, covers the same year span.
        For i = base_year To goal_year1
            Dim year As Integer = i - base_year
            Me.dg_f.Item(year, 8).Value = Math.Round(sum_val(year), 0, MidpointRounding.AwayFromZero)
        Next

        '支出合計---------------------

        Dim sum_val35(99) As Double
        ' The spending side uses sum_val35 the way sum_val is used for income: rows 9 to 19 add
        ' into it, and it becomes row 20. A missing soc_ins_tbl row or a null growth rate shows
        ' 0.00%.
        Dim soc_ins_tbl35 As moneyDataSet.soc_ins_tblDataTable = Me.Soc_ins_tblTableAdapter.GetData(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        If soc_ins_tbl35.Rows.Count > 0 Then
            If soc_ins_tbl35(0).Isgrowth_rateNull = False Then
                Me.socins_up_label.Text = Format(soc_ins_tbl35(0).growth_rate, "0.00") & "%"
            Else
                Me.socins_up_label.Text = "0.00%"
            End If
        Else
            Me.socins_up_label.Text = "0.00%"
        End If

        Dim soc_insyear_tbl35 As moneyDataSet.soc_insyear_tblDataTable = Me.Soc_insyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To soc_insyear_tbl35.Rows.Count - 1
            Dim year As Integer = soc_insyear_tbl35(i).year - base_year
            Me.dg_f.Item(year, 9).Value = Math.Round(soc_insyear_tbl35(i).value, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(soc_insyear_tbl35(i).value)
        Next

        ' Row 10 holds tax and uses the same label fallback; its year column is named yaer.
        Dim tax_tbl36 As moneyDataSet.tax_tblDataTable = Me.Tax_tblTableAdapter.GetData(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        If tax_tbl36.Rows.Count > 0 Then
            If tax_tbl36(0).Isgrowth_rateNull = False Then
                Me.tax_up_label.Text = Format(tax_tbl36(0).growth_rate, "0.00") & "%"
            Else
                Me.tax_up_label.Text = "0.00%"
            End If
        Else
            Me.tax_up_label.Text = "0.00%"
        End If

        Dim taxyear_tbl36 As moneyDataSet.taxyear_tblDataTable = Me.Taxyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To taxyear_tbl36.Rows.Count - 1
            Dim year As Integer = taxyear_tbl36(i).yaer - base_year
            Me.dg_f.Item(year, 10).Value = Math.Round(taxyear_tbl36(i).value, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(taxyear_tbl36(i).value)
        Next

        ' Row 0 of this table supplies the growth labels of rows 11, 12, 13, 15 and 16 and is read
        ' without a count check, so it must exist.
        Dim increase_budget_pay_tbl37 As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        Me.payment_up_label.Text = Format(increase_budget_pay_tbl37(0).payment_up_per, "0.00") & "%"

        Dim paymentyear_tbl37 As moneyDataSet.paymentyear_tblDataTable = Me.Paymentyear_tblTableAdapter.GetDataBy(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        Dim pav_val37(99) As Double
        ' pav_val37 keeps each year's payment value so that the second_lif rows can be merged into
        ' the same grid cell.
        For i = 0 To paymentyear_tbl37.Rows.Count - 1
            Dim year As Integer = paymentyear_tbl37(i).year - base_year
            Me.dg_f.Item(year, 11).Value = Math.Round(paymentyear_tbl37(i).values, 0, MidpointRounding.AwayFromZero)
            pav_val37(year) = paymentyear_tbl37(i).values
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(paymentyear_tbl37(i).values)
        Next

        Dim second_lifyear_tbl37 As moneyDataSet.second_lifyear_tblDataTable = Me.Second_lifyear_tblTableAdapter.GetDataBy(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        ' Row 11 shows payment plus second-life amount for a year. With payment 300,000 and
        ' second-life 50,000 the cell shows 350,000; with no payment it shows 50,000 alone.
        ' sum_val35 already holds the payment, so only the second-life amount is added here.
        For i = 0 To second_lifyear_tbl37.Rows.Count - 1
            Dim year As Integer = second_lifyear_tbl37(i).year - base_year
            If pav_val37(year) = 0 Then
                Me.dg_f.Item(year, 11).Value = Math.Round(second_lifyear_tbl37(i).values, 0, MidpointRounding.AwayFromZero)
            Else
                Dim last_val As Double = Convert.ToDouble(second_lifyear_tbl37(i).values) + pav_val37(year)
                Me.dg_f.Item(year, 11).Value = Math.Round(last_val, 0, MidpointRounding.AwayFromZero)
            End If
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(second_lifyear_tbl37(i).values)
        Next

        Me.housing_up_label.Text = Format(increase_budget_pay_tbl37(0).housing_up_per, "0.00") & "%"

        ' Row 12 is loan_val plus house_oth, plus down_payment when that is not null. ans_val38 is
        ' declared Integer, so the sum is held as a whole number and the Math.Round that follows
        ' has nothing left to round.
        For i = 0 To houseyear_tbl34.Rows.Count - 1
            Dim year As Integer = houseyear_tbl34(i).year - base_year
            Dim ans_val38 As Integer
            If houseyear_tbl34(i).Isdown_paymentNull = False Then
                ans_val38 = houseyear_tbl34(i).loan_val + houseyear_tbl34(i).house_oth + houseyear_tbl34(i).down_payment
            Else
                ans_val38 = houseyear_tbl34(i).loan_val + houseyear_tbl34(i).house_oth
            End If
            Me.dg_f.Item(year, 12).Value = Math.Round(ans_val38, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + ans_val38
        Next


        ' Rows 13 to 19 follow the row 0 pattern. Rows 14, 17, 18 and 19 show a fixed 0.00% label
        ' instead of a stored rate.
        Me.chiedu_up_label.Text = Format(increase_budget_pay_tbl37(0).education_up_per, "0.00") & "%"
        Dim child_eduyear_tbl39 As moneyDataSet.child_eduyear_tblDataTable = Me.Child_eduyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To child_eduyear_tbl39.Rows.Count - 1
            Dim year As Integer = child_eduyear_tbl39(i).year - base_year
            Me.dg_f.Item(year, 13).Value = Math.Round(child_eduyear_tbl39(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(child_eduyear_tbl39(i).values)
        Next

        Me.chimari_up_label.Text = "0.00%"
        Dim child_maryear_tbl40 As moneyDataSet.child_maryear_tblDataTable = Me.Child_maryear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To child_maryear_tbl40.Rows.Count - 1
            Dim year As Integer = child_maryear_tbl40(i).year - base_year
            Me.dg_f.Item(year, 14).Value = Math.Round(child_maryear_tbl40(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(child_maryear_tbl40(i).values)
        Next


        Me.durable_up_label.Text = Format(increase_budget_pay_tbl37(0).durable_goods_ip_per, "0.00") & "%"
        Dim durable_goodsyear_tbl43 As moneyDataSet.durable_goodsyear_tblDataTable = Me.Durable_goodsyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To durable_goodsyear_tbl43.Rows.Count - 1
            Dim year As Integer = durable_goodsyear_tbl43(i).year - base_year
            Me.dg_f.Item(year, 15).Value = Math.Round(durable_goodsyear_tbl43(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(durable_goodsyear_tbl43(i).values)
        Next

        Me.leisure_up_label.Text = Format(increase_budget_pay_tbl37(0).leisure_up_per, "0.00") & "%"
        Dim leisureyear_tbl43 As moneyDataSet.leisureyear_tblDataTable = Me.Leisureyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To leisureyear_tbl43.Rows.Count - 1
            Dim year As Integer = leisureyear_tbl43(i).year - base_year
            Me.dg_f.Item(year, 16).Value = Math.Round(leisureyear_tbl43(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(leisureyear_tbl43(i).values)
        Next

        Me.loan_up_label.Text = "0.00%"
        Dim loanyear_tbl44 As moneyDataSet.loanyear_tblDataTable = Me.Loanyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To loanyear_tbl44.Rows.Count - 1
            Dim year As Integer = loanyear_tbl44(i).year - base_year
            Me.dg_f.Item(year, 17).Value = Math.Round(loanyear_tbl44(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(loanyear_tbl44(i).values)
        Next

        Me.life_ins_up_label.Text = "0.00%"
        Dim life_insyear_tbl45 As moneyDataSet.life_insyear_tblDataTable = Me.Life_insyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To life_insyear_tbl45.Rows.Count - 1
            Dim year As Integer = life_insyear_tbl45(i).year - base_year
            Me.dg_f.Item(year, 18).Value = Math.Round(life_insyear_tbl45(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(life_insyear_tbl45(i).values)
        Next


        Me.damage_ins_up_label.Text = "0.00%"
        Dim damage_insyear_tbl46 As moneyDataSet.damage_insyear_tblDataTable = Me.Damage_insyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)))
        For i = 0 To damage_insyear_tbl46.Rows.Count - 1
            Dim year As Integer = damage_insyear_tbl46(i).year - base_year
            Me.dg_f.Item(year, 19).Value = Math.Round(damage_insyear_tbl46(i).values, 0, MidpointRounding.AwayFromZero)
            sum_val35(year) = sum_val35(year) + Convert.ToDouble(damage_insyear_tbl46(i).values)
        Next


        ' Row 20 is the spending total over base_year to goal_year1.
        For i = base_year To goal_year1
            Dim year As Integer = i - base_year
            Me.dg_f.Item(year, 20).Value = Math.Round(sum_val35(year), 0, MidpointRounding.AwayFromZero)
        Next


        ' The asset-pool work arrays. For ①, ans2 and ans3 are transfers in and out, and ans10 and
        ' ans11 the balance before and after them. For ②, ans7 and ans12 are transfers, ans8 and
        ' ans13 markers, and ans4 and ans6 its balance. For ③, ans17 and ans22 are transfers,
        ' ans18 and ans23 markers, ans33 and ans35 its balance, and ans36 its yield. For ④, ans27
        ' and ans30 are transfers and ans28 and ans31 markers.
        Dim ans1(99) As Double
        Dim ans2(99) As Double
        Dim ans3(99) As Double
        Dim ans4(99) As Double
        Dim ans5(99) As Double
        Dim ans6(99) As Double
        Dim ans7(99) As Double
        Dim ans8(99) As Double
        Dim ans9(99) As Double
        Dim ans10(99) As Double
        Dim ans11(99) As Double
        Dim ans12(99) As Double
        Dim ans13(99) As Double
        Dim ans14(99) As Double
        Dim ans15(99) As Double
        Dim ans16(99) As Double
        Dim ans17(99) As Double
        Dim ans18(99) As Double
        Dim ans19(99) As Double
        Dim ans20(99) As Double
        Dim ans21(99) As Double
        Dim ans22(99) As Double
        Dim ans23(99) As Double
        Dim ans24(99) As Double
        Dim ans25(99) As Double
        Dim ans26(99) As Double
        Dim ans27(99) As Double
        Dim ans28(99) As Double
        Dim ans29(99) As Double
        Dim ans30(99) As Double
        Dim ans31(99) As Double
        Dim ans32(99) As Double
        Dim ans33(99) As Double
        Dim ans34(99) As Double
        Dim ans35(99) As Double
        Dim ans36(99) As Double

        ' Transfers into pool ① are added and those out of it (next query) are subtracted, with
        ' the same age-offset slots and flg rule as the interest transfers above.
        Dim from_to_tbl1 As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.GetDataByTo(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "①")
        For i = 0 To from_to_tbl1.Rows.Count - 1
            If from_to_tbl1(i).flg = 1 Then
                Dim start As Integer = from_to_tbl1(i).year - goal_age1
                ans2(start) = ans2(start) + from_to_tbl1(i).val
            Else
                Dim start As Integer = from_to_tbl1(i).year - goal_age1
                Dim end1 As Integer = 100 - goal_age1
                For q = start To end1
                    ans2(q) = ans2(q) + from_to_tbl1(i).val
                Next

            End If
        Next
        ' Amounts leaving a pool are stored as negatives, so later sums add both directions with
        ' one plus sign.
        Dim from_to_tbl2 As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.GetDataByFrom(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "①")
        For i = 0 To from_to_tbl2.Rows.Count - 1
            If from_to_tbl2(i).flg = 1 Then
                Dim start As Integer = from_to_tbl2(i).year - goal_age1
                ans3(start) = ans3(start) - from_to_tbl2(i).val
            Else
                Dim start As Integer = from_to_tbl2(i).year - goal_age1
                Dim end1 As Integer = 100 - goal_age1
                For q = start To end1
                    ans3(q) = ans3(q) - from_to_tbl2(i).val
                Next

            End If
        Next


        ' For pools ② to ④ each touched slot is also marked with its own index for the loops
        ' further down; as before, slot 0 passes that test even if nothing was written there.
        Dim from_to_tbl3 As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.GetDataByTo(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "②")
        For i = 0 To from_to_tbl3.Rows.Count - 1
            If from_to_tbl3(i).flg = 1 Then
                Dim start As Integer = from_to_tbl3(i).year - goal_age1
                ans8(start) = start
                ans7(start) = ans7(start) + from_to_tbl3(i).val
            Else
                Dim start As Integer = from_to_tbl3(i).year - goal_age1
                Dim end1 As Integer = 100 - goal_age1

                For q = start To end1
                    ans7(q) = ans7(q) + from_to_tbl3(i).val
                    ans8(q) = q
                Next


            End If
        Next

        Dim from_to_tbl4 As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.GetDataByFrom(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "②")
        For i = 0 To from_to_tbl4.Rows.Count - 1
            If from_to_tbl4(i).flg = 1 Then
                Dim start As Integer = from_to_tbl4(i).year - goal_age1
                ans13(start) = start
                ans12(start) = ans12(start) - from_to_tbl4(i).val
            Else
                Dim start As Integer = from_to_tbl4(i).year - goal_age1
                Dim end1 As Integer = 100 - goal_age1
                For q = start To end1
                    ans12(q) = ans12(q) - from_to_tbl4(i).val
                    ans13(q) = q
                Next
            End If
        Next


        Dim from_to_tbl5 As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.GetDataByTo(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "③")
        For i = 0 To from_to_tbl5.Rows.Count - 1
            If from_to_tbl5(i).flg = 1 Then
                Dim start As Integer = from_to_tbl5(i).year - goal_age1
                ans18(start) = start
                ans17(start) = ans17(start) + from_to_tbl5(i).val
            Else
                Dim start As Integer = from_to_tbl5(i).year - goal_age1
                Dim end1 As Integer = 100 - goal_age1

                For q = start To end1
                    ans17(q) = ans17(q) + from_to_tbl5(i).val
                    ans18(q) = q
                Next


            End If
        Next
        Dim from_to_tbl6 As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.GetDataByFrom(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "③")
        For i = 0 To from_to_tbl6.Rows.Count - 1
            If from_to_tbl6(i).flg = 1 Then
                Dim start As Integer = from_to_tbl6(i).year - goal_age1
                ans23(start) = start
                ans22(start) = ans22(start) - from_to_tbl6(i).val
            Else
                Dim start As Integer = from_to_tbl6(i).year - goal_age1
                Dim end1 As Integer = 100 - goal_age1
                For q = start To end1
                    ans22(q) = ans22(q) - from_to_tbl6(i).val
                    ans23(q) = q
                Next
            End If
        Next

        Dim from_to_tbl8 As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.GetDataByTo(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "④")
        For i = 0 To from_to_tbl8.Rows.Count - 1
            If from_to_tbl8(i).flg = 1 Then
                Dim start As Integer = from_to_tbl8(i).year - goal_age1
                ans28(start) = start
                ans27(start) = ans27(start) + from_to_tbl8(i).val
            Else
                Dim start As Integer = from_to_tbl8(i).year - goal_age1
                Dim end1 As Integer = 100 - goal_age1

                For q = start To end1
                    ans27(q) = ans27(q) + from_to_tbl8(i).val
                    ans28(q) = q
                Next
            End If
        Next

        Dim from_to_tbl9 As moneyDataSet.from_to_tblDataTable = Me.From_to_tblTableAdapter.GetDataByFrom(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "④")
        For i = 0 To from_to_tbl9.Rows.Count - 1
            If from_to_tbl9(i).flg = 1 Then
                Dim start As Integer = from_to_tbl9(i).year - goal_age1
                ans31(start) = start
                ans30(start) = ans30(start) - from_to_tbl9(i).val
            Else
                Dim start As Integer = from_to_tbl9(i).year - goal_age1
                Dim end1 As Integer = 100 - goal_age1
                For q = start To end1
                    ans30(q) = ans30(q) - from_to_tbl9(i).val
                    ans31(q) = q
                Next
            End If
        Next

        Me.finass_up_label1.Text = Format(increase_budget_dep_tbl25(0).deposi_up_per1, "0.00") & "%"
        Dim sum_val1(99) As Double
        ' Row 21 is the yearly balance, income total minus spending total; for example 6,000,000
        ' in and 5,200,000 out gives 800,000.
        For w = base_year To goal_year1
            Dim ans_sum As Double
            ans_sum = sum_val(w - base_year) - sum_val35(w - base_year)
            sum_val1(w - base_year) = ans_sum
            Me.dg_f.Item(CInt(w - base_year), 21).Value = Math.Round(ans_sum, 0, MidpointRounding.AwayFromZero)
        Next

        Dim fin_asset_tbl50 As moneyDataSet.fin_assetyear_tblDataTable
        Dim fin_asset_tbl54 As moneyDataSet.fin_assetyear_tblDataTable

        ' The opening amount of pool ① comes from fin_asset_tbl1. A Nothing result makes num50 > 0
        ' evaluate to Nothing, which If treats as False, so a null or non-positive amount starts
        ' the pool at 0.
        Dim num50 As Integer? = Fin_asset_tbl1TableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "①")
        If num50 > 0 Then
            ans10(0) = num50
            ans11(0) = num50 + ans2(0) + ans3(0)
            ' The year-0 cell is written without Math.Round, unlike the later years.
            Me.dg_f.Item(0, 22).Value = ans10(0) + ans2(0) + ans3(0)
        Else
            ans10(0) = 0
            ans11(0) = 0 + ans2(0) + ans3(0)
            Me.dg_f.Item(0, 22).Value = ans10(0) + ans2(0) + ans3(0)
        End If

        ' Each later year grows last year's closing balance by deposi_up_per1, adds last year's
        ' balance from row 21, then applies this year's transfers. A close of 1,000,000 at 1%, a
        ' prior balance of 200,000 and no transfers gives 1,010,000 plus 200,000, that is
        ' 1,210,000.
        For w = base_year + 1 To goal_year1
            '当年ー前年
            Dim year As Integer = w - base_year
            Dim lastyear As Integer = year - 1

            Dim ans51 As Double = ans11(lastyear) * (1 + increase_budget_dep_tbl25(0).deposi_up_per1 / 100)
            ans10(year) = ans51 + sum_val1(lastyear)
            ans11(year) = ans10(year) + ans2(year) + ans3(year)
            Me.dg_f.Item(year, 22).Value = Math.Round(ans11(year), 0, MidpointRounding.AwayFromZero)
        Next


        Me.finass_up_label2.Text = Format(increase_budget_dep_tbl25(0).deposi_up_per2, "0.00") & "%"
        fin_asset_tbl50 = Me.Fin_assetyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), 2, CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)), 1)

        ' For each marked slot of ②, ans9 starts at the amount transferred in that slot and grows
        ' by deposi_up_per2 in each later slot, and ans14 sums these series. ans9 is shared
        ' scratch, so a later start restarts it from its own amount after the earlier series has
        ' already been added to ans14.
        For w = goal_age1 - goal_age1 To end_age1 - goal_age1
            If ans8(w) = w Then
                For w2 = w To end_age1 - goal_age1
                    If w2 = w Then
                        ans9(w2) = ans7(w)
                    Else
                        ans9(w2) = ans9(w2 - 1) * (1 + increase_budget_dep_tbl25(0).deposi_up_per2 / 100)
                    End If
                    ans14(w2) = ans14(w2) + ans9(w2)
                Next

            End If
        Next

        ' Outflows from ② get no growth: each marked slot's amount is copied forward into ans20
        ' and summed into ans16.
        For w = goal_age1 - goal_age1 To end_age1 - goal_age1
            If ans13(w) = w Then
                For w2 = w To end_age1 - goal_age1
                    ans20(w2) = ans12(w)
                    ans16(w2) = ans16(w2) + ans20(w2)
                Next

            End If
        Next

        ' Pool ② opens the same way as ①, falling back to 0 for a null or non-positive amount.
        Dim num52 As Integer? = Fin_asset_tbl1TableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "②")
        If num52 > 0 Then
            ans4(0) = num52
            ans6(0) = num52 + ans7(0) + ans12(0)
            Me.dg_f.Item(0, 23).Value = ans4(0) + ans7(0) + ans12(0)
        Else
            ans4(0) = 0
            ans6(0) = 0 + ans7(0) + ans12(0)
            Me.dg_f.Item(0, 23).Value = ans4(0) + ans7(0) + ans12(0)
        End If

        ' Pool ② compounds by deposi_up_per2 and takes this year's transfers, but unlike ① it
        ' receives no yearly balance: 500,000 at 2% with 10,000 moved in gives 510,000 plus
        ' 10,000, that is 520,000.
        For w = base_year + 1 To goal_year1
            '当年ー前年
            Dim year As Integer = w - base_year
            Dim lastyear As Integer = year - 1

            Dim ans52 As Double = ans6(lastyear) * (1 + increase_budget_dep_tbl25(0).deposi_up_per2 / 100)
            ans4(year) = ans52 + ans7(year) + ans12(year)
            ans6(year) = ans4(year)
            Me.dg_f.Item(year, 23).Value = Math.Round(ans4(year), 0, MidpointRounding.AwayFromZero)
        Next

        ' Pool ③ is the only pool whose yield is shown apart from its balance; the labels of the
        ' two rows after it show a slash rather than a rate.
        Me.finass_up_label3.Text = Format(increase_budget_dep_tbl25(0).deposi_up_per3, "0.00") & "%"
        fin_asset_tbl54 = Me.Fin_assetyear_tblTableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), 3, CType(base_year, Global.System.Nullable(Of Integer)), CType(goal_year1, Global.System.Nullable(Of Integer)), 1)
        Me.finass_up_label4.Text = "/"
        Me.finass_up_label5.Text = "/"
        ' ans25 is the per-slot yield on each ③ inflow: zero in its start slot and the inflow
        ' times deposi_up_per3 percent after that. ans26 and ans32 sum the amounts and the yields.
        For w = goal_age1 - goal_age1 To end_age1 - goal_age1
            If ans18(w) = w Then
                For w2 = w To end_age1 - goal_age1
                    If w2 = w Then
                        ans24(w2) = ans17(w)
                        ans25(w2) = 0
                    Else
                        ans24(w2) = ans17(w)
                        ans25(w2) = ans17(w) * Convert.ToDouble((increase_budget_dep_tbl25(0).deposi_up_per3) / 100)
                    End If
                    ans26(w2) = ans26(w2) + ans24(w2)
                    ans32(w2) = ans32(w2) + ans25(w2)
                Next
            End If
        Next

        ' Outflows from ③ are copied forward into ans19 and summed in ans15. For ④ outflows ans34
        ' is assigned rather than summed, so a later start replaces an earlier one from that slot
        ' on.
        For w = goal_age1 - goal_age1 To end_age1 - goal_age1
            If ans23(w) = w Then
                For w2 = w To end_age1 - goal_age1
                    ans19(w2) = ans22(w)
                    ans15(w2) = ans15(w2) + ans19(w2)
                Next
            End If
            '支出
            If ans31(w) = w Then
                For w2 = w To end_age1 - goal_age1
                    ans29(w2) = ans30(w)
                    ans34(w2) = ans29(w2)
                Next
            End If
        Next
        Dim ans_per28 As Double = ans27(0) + ans30(0)
        ' Pool ③ opens the same way as ① and ②.
        Dim num54 As Integer? = Fin_asset_tbl1TableAdapter.sum_val(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)), "③")
        ' Year 0 has no yield, so rows 25 and 26 hold only the ④ transfers.
        If num54 > 0 Then
            ans33(0) = num54
            ans35(0) = num54 + ans17(0) + ans22(0)
            ans36(0) = 0
            ans21(0) = 0
            Me.dg_f.Item(0, 24).Value = ans33(0) + ans17(0) + ans22(0)
            Me.dg_f.Item(0, 25).Value = (ans36(0) + ans27(0) + ans30(0))
            Me.dg_f.Item(0, 26).Value = ans27(0) + ans30(0)
        Else
            ans33(0) = 0
            ans35(0) = 0 + ans17(0) + ans22(0)
            ans36(0) = 0
            ans21(0) = 0
            Me.dg_f.Item(0, 24).Value = ans33(0) + ans17(0) + ans22(0)
            Me.dg_f.Item(0, 25).Value = (ans36(0) + ans27(0) + ans30(0))
            Me.dg_f.Item(0, 26).Value = ans27(0) + ans30(0)
        End If
        ' Pool ③ does not compound. Its balance carries over unchanged plus this year's transfers,
        ' and the yield, last year's balance times deposi_up_per3 percent, goes to row 25 instead.
        ' With 1,000,000 at 2%, row 25 shows 20,000 while row 24 stays 1,000,000 before transfers.
        For w = base_year + 1 To goal_year1
            '当年ー前年
            Dim year As Integer = w - base_year
            Dim lastyear As Integer = year - 1
            Dim ans31p1 As Double = ans35(lastyear)
            '支出
            Dim ans34p1 As Double = ans35(lastyear) * (increase_budget_dep_tbl25(0).deposi_up_per3 / 100)

            ans33(year) = ans31p1 + ans17(year) + ans22(year)
            ans36(year) = ans34p1
            ans35(year) = ans33(year)
            ans21(year) = ans36(year)

            Me.dg_f.Item(year, 24).Value = Math.Round(ans33(year), 0, MidpointRounding.AwayFromZero)
            Me.dg_f.Item(year, 25).Value = Math.Round(ans36(year), 0, MidpointRounding.AwayFromZero)
            ' ans_per28 is declared outside the loop and starts at year 0's ④ transfers, so row 26
            ' is a running total of them and each later year's yield plus the ④ transfers in and out.
            ans_per28 = ans_per28 + ans34p1 + ans27(year) + ans30(year)
            Me.dg_f.Item(year, 26).Value = Math.Round(ans_per28, 0, MidpointRounding.AwayFromZero)


        Next

        Dim from_to_tbl7 As moneyDataSet.from_to_tblDataTable

        ' Back stays enabled only while some transfer rows remain for this family and pattern, so
        ' once the last one is deleted the button can no longer reach from_to_tbl(0) on an empty
        ' result.
        from_to_tbl7 = Me.From_to_tblTableAdapter.GetData(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))

        If from_to_tbl7.Rows.Count > 0 Then
            Me.back_btn.Enabled = True
        Else
            Me.back_btn.Enabled = False
        End If

        ' The transfer total into the interest category is stored on Form1's fam_pat record as a
        ' Nullable(Of Integer) and shown in Form1's text box as the unrounded Double.
        Form1.Fam_pat_tbl_f1TableAdapter.cash_move_r_all_up(CType(sum_val18020, Nullable(Of Integer)), CType(family_no_text.Text, Nullable(Of Integer)), CType(fami_pat_no_text.Text, Nullable(Of Integer)))
        Form1.cash_move_r_all.Text = sum_val18020

        Dim re_int_tbl76 As moneyDataSet.fam_pat_tbl_f1DataTable = Me.Fam_pat_tbl_f1TableAdapter.GetData(CType(Me.family_no_text.Text, Global.System.Nullable(Of Integer)), CType(Me.fami_pat_no_text.Text, Global.System.Nullable(Of Integer)))
        Dim fin_sum30 As Double
        ' re_int_all, when not null, is added to the transfer total; a stored zero takes the first
        ' branch, which yields the same sum.
        If re_int_tbl76(0).Isre_int_allNull = False Then
            If re_int_tbl76(0).re_int_all = 0 Then
                fin_sum30 = sum_val18020
            Else
                fin_sum30 = sum_val18020 + re_int_tbl76(0).re_int_all
            End If
        Else
            fin_sum30 = sum_val18020

        End If
        ' The combined figure is rounded half away from zero before it is written as a future
        ' income value.
        Form1.Future_inc_tblTableAdapter.future_inc_val_up(CType((Math.Round(fin_sum30, 0, MidpointRounding.AwayFromZero)), Nullable(Of Integer)), CType(family_no_text.Text, Nullable(Of Integer)), CType(fami_pat_no_text.Text, Nullable(Of Integer)), 6)
        ' cals receives the text box controls themselves, not their text, and all_inc_cals then
        ' runs with Form1 after every grid row and Form1 value here has been written.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.all_inc_cals(Form1)
    End Sub
End Class
