' Builds a year-by-year cash-flow table in an Excel worksheet for the selected family and plan
' pattern, reading each income, expense, transfer and asset table through the form's table
' adapters. Each yearly amount goes into the column found by adding 6 to its offset from the base
' year. It is also summed into 100-slot Double arrays that later steps reuse: income totals land
' in row 23, expense totals in row 35, and their yearly difference feeds the savings balances.
' Transfers between accounts ① to ④ are indexed by offset from the principal's age. Rows 38 to 41
' each build a year from the year before, so they are computed after the income and expense
' totals, and row 37 finally adds those four rows per year.
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class SyvolioExcel

    ''' <summary>
    ''' Requires that plan_sel_family_no and sel_fami_pat_no hold integer text for CInt, and that
    ''' the pattern query returns at least one row. Every array below has slots 0 to 99, so each
    ''' year offset and each age offset used as an index must stay in that range.
    ''' </summary>
    Public Sub CFsub(ByVal Mee As Form1, ByVal xlSheet As Excel.Worksheet)
        ' Only row 0 of the pattern table is read, and only for its base_date.
        Dim sel_fam_pat_ds As moneyDataSet.fam_pat_tblDataTable = Mee.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim base_date_array() As String
        ' Only the first slash-separated part of base_date is kept. For a value shaped like A/B/C,
        ' base_date becomes CDbl(A); that number is the year of column 6 and of array slot 0.
        base_date_array = Split(sel_fam_pat_ds(0).base_date, "/")
        Dim base_date As Double = CDbl(base_date_array(0))

        ' hatu_date is what family_age_status_r returns for 本人 and 100. It is the upper bound
        ' passed to every yearly query and the last year of the row 23, 35, 36 and 38 to 41 loops.
        Dim hatu_date As Double = CDbl(Mee.family_age_status_r("本人", 100))
        Dim haz_year As Double = hatu_date - base_date
        Dim hon_age As Integer = 1

        ' Writes 60 consecutive year headers into row 5 from column 6 onward. Every later row uses
        ' the same mapping: year y goes to column y - base_date + 6, so base_date + 3 lands in
        ' column 9.
        For r As Integer = 0 To 59
            xlSheet.Cells(5, r + 6) = base_date + r
        Next r

        Dim fam_s_ds As moneyDataSet.fam_stru_tblDataTable = Mee.Fam_stru_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        If fam_s_ds.Rows.Count > 0 Then
            Dim num_row As Integer
            ' Only the first six members are listed, filling rows 7 to 12 with the name in column
            ' 1 and the age in column 6.
            If fam_s_ds.Rows.Count > 6 Then
                num_row = 6
            Else
                num_row = fam_s_ds.Rows.Count
            End If
            For r As Integer = 0 To num_row - 1
                If Not fam_s_ds(r).Isfam_nameNull Then xlSheet.Cells(r + 7, 1) = fam_s_ds(r).fam_name
                If Not fam_s_ds(r).IsageNull Then
                    xlSheet.Cells(r + 7, 6) = fam_s_ds(r).age

                    ' A row with no name and an age of 0 has its age cell blanked again, so empty
                    ' member slots do not show a 0.
                    If fam_s_ds(r).Isfam_nameNull And fam_s_ds(r).age = 0 Then xlSheet.Cells(r + 7, 6) = ""

                    If Not fam_s_ds(r).Isrelation_mnoNull() Then
                        ' If no member has relation 本人 with an age, hon_age stays 1, so the
                        ' age-offset loops below end at index 99.
                        If fam_s_ds(r).relation_mno = "本人" Then
                            hon_age = fam_s_ds(r).age
                        End If
                    End If
                End If
            Next r
        End If
        obj.ds(fam_s_ds, sel_fam_pat_ds, 0, "fam_name 様", "pat_name パターン(生きているプラン）", xlSheet, 1, 2)
        ' start_age, the principal's age, is the origin for the from_to transfer tables: an
        ' entry's year minus start_age is its array slot.
        Dim start_age As Integer = hon_age
        ' end_row is the age the transfer spreads and the age-offset loops run to. With start_age
        ' 40 those loops cover slots 0 to 60.
        Dim end_row As Integer = 100
        '本人給与・事業収入(1) 都道府県 お父さん
        Dim hon_kyuyo_up(99) As Double
        '利子・配当・不動産(1)
        Dim rieki(99) As Double
        Dim kabuta(99) As Double
        ' riek_flg(i) = i marks slot i as holding an interest entry. Because the arrays start at
        ' zero, slot 0 always compares equal and is treated as marked.
        Dim riek_flg(99) As Double
        Dim riekiup(99) As Double
        Dim kabusoudou(99) As Double

        Dim kyuyo_ds As moneyDataSet.all_income_tblDataTable
        ' Column 5 of each category row holds its growth rate as a fraction: a stored 3 is written
        ' as 0.03.
        kyuyo_ds = Mee.All_income_tblTableAdapter.GetDataBy11(plan_sel_family_no.Text, sel_fami_pat_no.Text, "本人給与・事業収入(1)")

        If kyuyo_ds.Rows.Count > 0 Then
            xlSheet.Cells(15, 5) = kyuyo_ds(0).growth_rate / 100
        End If

        Dim all_kyuyo_ds As moneyDataSet.all_incomeyear_tblDataTable
        ' sum_val returns one row per year between base_date and hatu_date. Each value is written
        ' to row 15 and also added into hon_kyuyo_up, the per-year income total that row 23 and
        ' the net in row 36 use.
        all_kyuyo_ds = Mee.All_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        '体の行と列を示す変数
        Dim xc As Integer
        Dim yc As Integer
        Dim start_row As Integer
        For xc = 0 To all_kyuyo_ds.Rows.Count - 1
            ' yc is the sheet column and start_row is the array slot for the same year. For
            ' base_date + 2, yc is 8 and start_row is 2.
            yc = all_kyuyo_ds(xc).year - base_date + 6
            start_row = all_kyuyo_ds(xc).year - base_date

            xlSheet.Cells(15, yc) = all_kyuyo_ds(xc).values
            hon_kyuyo_up(start_row) = hon_kyuyo_up(start_row) + all_kyuyo_ds(xc).values
        Next xc
        kyuyo_ds = Mee.All_income_tblTableAdapter.GetDataBy11(plan_sel_family_no.Text, sel_fami_pat_no.Text, "配偶者給与・事業収入(1)")

        If kyuyo_ds.Rows.Count > 0 Then
            xlSheet.Cells(16, 5) = kyuyo_ds(0).growth_rate / 100
        End If

        Dim haiku_kyuyo_ds As moneyDataSet.all_incomeyear_tblDataTable
        ' Spouse income follows the same path as row 15, writing row 16 and adding into the same
        ' income total.
        haiku_kyuyo_ds = Mee.All_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)
        Dim n As Integer
        For n = 0 To haiku_kyuyo_ds.Rows.Count - 1
            yc = haiku_kyuyo_ds(n).year - base_date + 6
            start_row = haiku_kyuyo_ds(n).year - base_date
            xlSheet.Cells(16, yc) = haiku_kyuyo_ds(n).values
            hon_kyuyo_up(start_row) = hon_kyuyo_up(start_row) + haiku_kyuyo_ds(n).values
        Next n

        Dim inc_budget_in_ds As moneyDataSet.increase_budget_in_tblDataTable
        inc_budget_in_ds = Mee.Increase_budget_in_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        '他収入(3)

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim oth_incomeyear_ds As moneyDataSet.oth_incomeyear_tblDataTable
        ' Other income goes to row 17, using the first growth rate from increase_budget_in_tbl.
        oth_incomeyear_ds = Mee.Oth_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        If inc_budget_in_ds.Rows.Count > 0 Then
            xlSheet.Cells(17, 5) = inc_budget_in_ds(0).oth_inc_up_per1 / 100
        End If

        For r As Integer = 0 To oth_incomeyear_ds.Rows.Count - 1

            yc = oth_incomeyear_ds(r).year - base_date + 6
            start_row = oth_incomeyear_ds(r).year - base_date
            '利子・配当・不動産(2) 他収入(3)
            xlSheet.Cells(17, yc) = oth_incomeyear_ds(r).values
            hon_kyuyo_up(start_row) = hon_kyuyo_up(start_row) + oth_incomeyear_ds(r).values
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim oth_incomeyear2_ds As moneyDataSet.oth_incomeyear_tblDataTable
        ' Filtered to 企業年金, this query feeds row 18; the next one, filtered to 私的年金, feeds row 19.
        ' Both also add into the income total.
        oth_incomeyear2_ds = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "企業年金", base_date, hatu_date)

        If inc_budget_in_ds.Rows.Count > 0 Then
            xlSheet.Cells(18, 5) = inc_budget_in_ds(0).oth_inc_up_per2 / 100
        End If

        For r As Integer = 0 To oth_incomeyear2_ds.Rows.Count - 1

            yc = oth_incomeyear2_ds(r).year - base_date + 6
            start_row = oth_incomeyear2_ds(r).year - base_date
            '利子・配当・不動産(2) 他収入(3)
            xlSheet.Cells(18, yc) = oth_incomeyear2_ds(r).values
            hon_kyuyo_up(start_row) = hon_kyuyo_up(start_row) + oth_incomeyear2_ds(r).values
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim oth_incomeyear3_ds As moneyDataSet.oth_incomeyear_tblDataTable
        oth_incomeyear3_ds = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "私的年金", base_date, hatu_date)

        If inc_budget_in_ds.Rows.Count > 0 Then
            xlSheet.Cells(19, 5) = inc_budget_in_ds(0).oth_inc_up_per3 / 100
        End If

        For r As Integer = 0 To oth_incomeyear3_ds.Rows.Count - 1
            yc = oth_incomeyear3_ds(r).year - base_date + 6
            start_row = oth_incomeyear3_ds(r).year - base_date
            '利子・配当・不動産(2) 他収入(3)
            xlSheet.Cells(19, yc) = oth_incomeyear3_ds(r).values
            hon_kyuyo_up(start_row) = hon_kyuyo_up(start_row) + oth_incomeyear3_ds(r).values
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim inc_budget_dep_ds As moneyDataSet.increase_budget_dep_tblDataTable
        inc_budget_dep_ds = Mee.Increase_budget_dep_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        '利子配当ﾌﾗｸﾞ
        '利子・配当・不動産(2) 他収入(3)
        Dim ridihaitou_ds As moneyDataSet.from_to_tblDataTable
        ' Transfer entries whose destination is 利子・配当・不動産 are spread over age-offset slots. They
        ' are not written to the sheet directly; they feed kabusoudou, which row 20 adds in.
        ridihaitou_ds = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "利子・配当・不動産")

        ' With flg = 1 the amount lands in one slot. Otherwise it is added to every slot from its
        ' own through 100 - start_age. With start_age 40 and year 45, flg 0 fills slots 5 to 60.
        For m As Integer = 0 To ridihaitou_ds.Rows.Count - 1
            If ridihaitou_ds(m).flg = 1 Then
                yc = ridihaitou_ds(m).year - start_age
                riek_flg(yc) = yc
                rieki(yc) = rieki(yc) + ridihaitou_ds(m).val
            Else
                Dim sy As Integer = ridihaitou_ds(m).year - start_age
                Dim ey As Integer = 100 - start_age
                For ryc As Integer = sy To ey
                    riek_flg(ryc) = ryc
                    rieki(ryc) = rieki(ryc) + ridihaitou_ds(m).val
                Next
            End If
        Next m

        ' Builds kabusoudou over slots 0 to 100 - start_age. Marked slots keep their raw amount,
        ' and any other slot is scaled by the re_interd growth rate.
        For m As Integer = start_age - start_age To end_row - start_age
            If riek_flg(m) = m Then
                riekiup(m) = rieki(m)
            Else
                ' This branch reads row 0 of increase_budget_in_tbl without checking its count,
                ' unlike the column 5 writes around it.
                riekiup(m) = rieki(m) * (1 + inc_budget_in_ds(0).re_interd_up_per / 100)
            End If
            kabusoudou(m) = kabusoudou(m) + riekiup(m)
        Next m
        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim re_interdyear_ds As moneyDataSet.re_interdyear_tblDataTable
        re_interdyear_ds = Mee.Re_interdyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        If inc_budget_in_ds.Rows.Count > 0 Then
            xlSheet.Cells(20, 5) = inc_budget_in_ds(0).re_interd_up_per / 100
        End If
        For n = 0 To re_interdyear_ds.Rows.Count - 1
            yc = re_interdyear_ds(n).year - base_date
            start_row = re_interdyear_ds(n).year - base_date
            ' kabuta is assigned rather than summed, so if two rows share a year only the later
            ' one remains.
            kabuta(yc) = re_interdyear_ds(n).values
        Next n

        '計算をする
        For r As Integer = start_age - start_age To end_row - start_age
            ' Row 20 and the income total get kabuta plus kabusoudou at the same slot. kabuta is
            ' indexed by year minus base_date, while kabusoudou is indexed by the transfer year
            ' minus start_age. The loop runs to 100 - start_age, not to hatu_date.
            yc = r + 6
            xlSheet.Cells(20, yc) = kabuta(r) + kabusoudou(r)
            hon_kyuyo_up(r) = hon_kyuyo_up(r) + kabuta(r) + kabusoudou(r)
        Next r
        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim tmp_imcomeyear_ds As moneyDataSet.tmp_imcomeyear_tblDataTable
        ' Row 21 takes the temporary-income yearly sums with their own growth rate and adds them
        ' into the income total.
        tmp_imcomeyear_ds = Mee.Tmp_imcomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        If inc_budget_in_ds.Rows.Count > 0 Then
            xlSheet.Cells(21, 5) = inc_budget_in_ds(0).tmp_inc_up_per / 100
        End If

        For r As Integer = 0 To tmp_imcomeyear_ds.Rows.Count - 1

            yc = tmp_imcomeyear_ds(r).year - base_date + 6
            start_row = tmp_imcomeyear_ds(r).year - base_date
            '利子・配当・不動産(2) 他収入(3)
            xlSheet.Cells(21, yc) = tmp_imcomeyear_ds(r).values
            hon_kyuyo_up(start_row) = hon_kyuyo_up(start_row) + tmp_imcomeyear_ds(r).values
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim ano_income_d(99) As Double
        Dim sum_all_d2(99) As Double

        Dim str_ano_imcomeyear_ds As moneyDataSet.ano_imcomeyear_tblDataTable
        ' Row 22 is not written per row here. Its other-income values are first gathered in
        ' ano_income_d and combined with housing aid further down.
        str_ano_imcomeyear_ds = Mee.Ano_imcomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        If inc_budget_in_ds.Rows.Count > 0 Then
            xlSheet.Cells(22, 5) = inc_budget_in_ds(0).ano_inc_up_per / 100
        End If

        For r As Integer = 0 To str_ano_imcomeyear_ds.Rows.Count - 1

            start_row = str_ano_imcomeyear_ds(r).year - base_date

            ano_income_d(start_row) = ano_income_d(start_row) + str_ano_imcomeyear_ds(r).values

            hon_kyuyo_up(start_row) = hon_kyuyo_up(start_row) + str_ano_imcomeyear_ds(r).values
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim houseyear_ds As moneyDataSet.houseyear_tblDataTable
        ' houseyear_ds serves twice: its aid_val is income for row 22 here, and its loan, other
        ' and down-payment fields become the housing expense in row 27.
        houseyear_ds = Mee.Houseyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        For r As Integer = 0 To houseyear_ds.Rows.Count - 1

            yc = houseyear_ds(r).year - base_date + 6
            start_row = houseyear_ds(r).year - base_date
            '利子・配当・不動産(2) 他収入(3)
            sum_all_d2(start_row) = sum_all_d2(start_row) + houseyear_ds(r).aid_val
            hon_kyuyo_up(start_row) = hon_kyuyo_up(start_row) + houseyear_ds(r).aid_val
        Next r
        ' Row 22 is written only after both its sources are summed, over slots 0 to 100 -
        ' start_age.
        For m As Integer = start_age - start_age To end_row - start_age
            yc = m + 6
            xlSheet.Cells(22, yc) = ano_income_d(m) + sum_all_d2(m)
        Next m

        ' Row 23 is the yearly income total, covering offsets 0 to hatu_date - base_date. The
        ' Double loop variable is converted to an integer when used as an index.
        For r As Double = base_date - base_date To hatu_date - base_date
            xlSheet.Cells(23, r + 6) = hon_kyuyo_up(r)
        Next r

        ' SOC_INS collects every expense category of rows 24 to 34 per year slot, despite its
        ' name. Row 35 shows it and row 36 subtracts it from income.
        Dim SOC_INS(99) As Double

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        Dim soc_ins_ds As moneyDataSet.soc_ins_tblDataTable
        soc_ins_ds = Mee.Soc_ins_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        If soc_ins_ds.Rows.Count > 0 Then

            ' The rate is written only when the column is not null; otherwise column 5 of row 24
            ' is left as it is.
            If Not soc_ins_ds(0).Isgrowth_rateNull Then
                xlSheet.Cells(24, 5) = soc_ins_ds(0).growth_rate / 100
            End If
        End If


        Dim soc_insyear_ds As moneyDataSet.soc_insyear_tblDataTable
        soc_insyear_ds = Mee.Soc_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)
        Dim j As Integer

        For j = 0 To soc_insyear_ds.Rows.Count - 1
            yc = soc_insyear_ds(j).year - base_date + 6
            start_row = soc_insyear_ds(j).year - base_date
            xlSheet.Cells(24, yc) = soc_insyear_ds(j).value

            '保険 総合計
            SOC_INS(start_row) = SOC_INS(start_row) + soc_insyear_ds(j).value
        Next j


        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        Dim tax_ds As moneyDataSet.tax_tblDataTable
        tax_ds = Mee.Tax_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        If tax_ds.Rows.Count > 0 Then

            If Not tax_ds(0).Isgrowth_rateNull Then
                xlSheet.Cells(25, 5) = tax_ds(0).growth_rate / 100
            End If
        End If

        Dim taxyear_ds As moneyDataSet.taxyear_tblDataTable
        taxyear_ds = Mee.Taxyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        For r As Integer = 0 To taxyear_ds.Rows.Count - 1
            ' The tax table's year column is named yaer; it plays the same role as year elsewhere.
            yc = taxyear_ds(r).yaer - base_date + 6
            start_row = taxyear_ds(r).yaer - base_date
            xlSheet.Cells(25, yc) = taxyear_ds(r).value

            SOC_INS(start_row) = SOC_INS(start_row) + taxyear_ds(r).value
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '利子・配当・不動産(2) 他収入(3)
        Dim payto_1 As moneyDataSet.increase_budget_pay_tblDataTable
        payto_1 = Mee.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        If payto_1.Rows.Count > 0 Then
            xlSheet.Cells(26, 5) = payto_1(0).payment_up_per / 100
        End If

        '納税・保険 総合計
        '生活費
        Dim paymentyear_ds As moneyDataSet.paymentyear_tblDataTable
        paymentyear_ds = Mee.Paymentyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        Dim payment_d(99) As Double

        For r As Integer = 0 To paymentyear_ds.Rows.Count - 1

            yc = paymentyear_ds(r).year - base_date + 6
            start_row = paymentyear_ds(r).year - base_date
            '利子・配当・不動産(2) 他収入(3)
            xlSheet.Cells(26, yc) = paymentyear_ds(r).values

            ' payment_d keeps the living-cost value per slot by plain assignment, so the
            ' second-life step below can tell whether a year already has one.
            payment_d(start_row) = paymentyear_ds(r).values

            '納税・保険 総合計
            SOC_INS(start_row) = SOC_INS(start_row) + paymentyear_ds(r).values
        Next r


        Dim second_life As moneyDataSet.second_lifyear_tblDataTable

        second_life = Mee.Second_lifyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        For r As Integer = 0 To second_life.Rows.Count - 1
            yc = second_life(r).year - base_date + 6
            start_row = second_life(r).year - base_date
            ' Row 26 holds both living cost and second-life cost. A year with a living cost gets
            ' the sum, replacing the value just written above; otherwise the second-life amount
            ' alone is written. Both parts are added into SOC_INS.
            If payment_d(start_row) = 0 Then
                xlSheet.Cells(26, yc) = second_life(r).values
            Else
                xlSheet.Cells(26, yc) = CDbl(second_life(r).values) + payment_d(start_row)
            End If
            SOC_INS(start_row) = SOC_INS(start_row) + CDbl(second_life(r).values)
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '住宅
        If payto_1.Rows.Count > 0 Then
            xlSheet.Cells(27, 5) = payto_1(0).housing_up_per / 100
        End If
        For r As Integer = 0 To houseyear_ds.Rows.Count - 1

            yc = houseyear_ds(r).year - base_date + 6
            start_row = houseyear_ds(r).year - base_date
            ' A null down payment is left out of row 27 and of the expense total, not counted as
            ' zero through the field.
            If Not houseyear_ds(r).Isdown_paymentNull Then
                xlSheet.Cells(27, yc) = houseyear_ds(r).loan_val + houseyear_ds(r).house_oth + houseyear_ds(r).down_payment

                '納税・保険 総合計
                SOC_INS(start_row) = SOC_INS(start_row) + houseyear_ds(r).loan_val + houseyear_ds(r).house_oth + houseyear_ds(r).down_payment
            Else
                xlSheet.Cells(27, yc) = houseyear_ds(r).loan_val + houseyear_ds(r).house_oth

                '納税・保険 総合計
                SOC_INS(start_row) = SOC_INS(start_row) + houseyear_ds(r).loan_val + houseyear_ds(r).house_oth
            End If
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '教育資金
        If payto_1.Rows.Count > 0 Then
            xlSheet.Cells(28, 5) = payto_1(0).education_up_per / 100
        End If

        '計算
        Dim child_educ0_ds As moneyDataSet.child_eduyear_tblDataTable
        child_educ0_ds = Mee.Child_eduyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        For r As Integer = 0 To child_educ0_ds.Rows.Count - 1
            yc = child_educ0_ds(r).year - base_date + 6
            start_row = child_educ0_ds(r).year - base_date
            xlSheet.Cells(28, yc) = child_educ0_ds(r).values
            SOC_INS(start_row) = SOC_INS(start_row) + child_educ0_ds(r).values
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        xlSheet.Cells(29, 5) = "0.0%"
        ' The child-marriage row 29 gets the literal text 0.0% as its rate, not a table value; its
        ' yearly amounts still join the expense total.
        Dim child_mari_ds As moneyDataSet.child_maryear_tblDataTable
        child_mari_ds = Mee.Child_maryear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        For r As Integer = 0 To child_mari_ds.Rows.Count - 1
            yc = child_mari_ds(r).year - base_date + 6
            start_row = child_mari_ds(r).year - base_date
            xlSheet.Cells(29, yc) = child_mari_ds(r).values
            SOC_INS(start_row) = SOC_INS(start_row) + child_mari_ds(r).values
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        '耐久消費支出
        If payto_1.Rows.Count > 0 Then
            xlSheet.Cells(30, 5) = payto_1(0).durable_goods_ip_per / 100
        End If


        Dim durableyear_ds As moneyDataSet.durable_goodsyear_tblDataTable
        ' Durable goods, leisure, loans, life insurance and damage insurance fill rows 30 to 34 in
        ' turn, each also adding into SOC_INS.
        durableyear_ds = Mee.Durable_goodsyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), _
                                                                    CInt(sel_fami_pat_no.Text), base_date, hatu_date)
        Dim I0 As Integer
        For I0 = 0 To durableyear_ds.Rows.Count - 1
            yc = durableyear_ds(I0).year - base_date + 6
            start_row = durableyear_ds(I0).year - base_date
            xlSheet.Cells(30, yc) = durableyear_ds(I0).values
            SOC_INS(start_row) = SOC_INS(start_row) + durableyear_ds(I0).values
        Next I0

        If payto_1.Rows.Count > 0 Then
            '総合ﾀｰｹﾞｯﾄｼｰﾄ
            'レジャー支出
            xlSheet.Cells(31, 5) = payto_1(0).leisure_up_per / 100
        End If

        Dim leisureyear_ds As moneyDataSet.leisureyear_tblDataTable
        leisureyear_ds = Mee.Leisureyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        Dim i2 As Integer
        For i2 = 0 To leisureyear_ds.Rows.Count - 1
            yc = leisureyear_ds(i2).year - base_date + 6
            start_row = leisureyear_ds(i2).year - base_date
            xlSheet.Cells(31, yc) = leisureyear_ds(i2).values
            SOC_INS(start_row) = SOC_INS(start_row) + leisureyear_ds(i2).values
        Next i2

        Dim loanyear_ds As moneyDataSet.loanyear_tblDataTable
        loanyear_ds = Mee.Loanyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)

        For s As Integer = 0 To loanyear_ds.Rows.Count - 1
            yc = loanyear_ds(s).year - base_date + 6
            start_row = loanyear_ds(s).year - base_date

            xlSheet.Cells(32, yc) = loanyear_ds(s).values

            SOC_INS(start_row) = SOC_INS(start_row) + loanyear_ds(s).values
        Next s

        '生命保険料payment_year_tbl_3_4
        Dim lifeins_ds As moneyDataSet.life_insyear_tblDataTable
        lifeins_ds = Mee.Life_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)
        Dim q As Integer
        For q = 0 To lifeins_ds.Rows.Count - 1
            yc = lifeins_ds(q).year - base_date + 6
            start_row = lifeins_ds(q).year - base_date
            xlSheet.Cells(33, yc) = lifeins_ds(q).values
            SOC_INS(start_row) = SOC_INS(start_row) + lifeins_ds(q).values
        Next q
        '損害保険料
        Dim damage_ins_ds As moneyDataSet.damage_insyear_tblDataTable
        damage_ins_ds = Mee.Damage_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), base_date, hatu_date)
        Dim pz2 As Integer
        For pz2 = 0 To damage_ins_ds.Rows.Count - 1
            yc = damage_ins_ds(pz2).year - base_date + 6
            start_row = damage_ins_ds(pz2).year - base_date
            xlSheet.Cells(34, yc) = damage_ins_ds(pz2).values
            SOC_INS(start_row) = SOC_INS(start_row) + damage_ins_ds(pz2).values
        Next pz2

        For m As Double = base_date - base_date To hatu_date - base_date
            ' Row 35 is the yearly expense total over offsets 0 to hatu_date - base_date.
            xlSheet.Cells(35, m + 6) = SOC_INS(m)
        Next m

        '合計
        Dim total_exp(99) As Double
        ' In the arrays below, a _p array holds amounts sent to an account (GetDataByTo, added)
        ' and a _m array holds amounts taken from it (GetDataByFrom, subtracted, so it is
        ' negative). The _flg arrays mark a slot with its own index, as riek_flg does.
        Dim outcome_comm_p(99) As Double
        Dim outcome_comm_m(99) As Double
        '収入合計安定収入
        Dim inc_assure_ds(99) As Double
        Dim hon_exp(99) As Double
        Dim sum_all(99) As Double
        Dim between_leg_charge_p(99) As Double
        Dim between_leg_charge_m(99) As Double
        '収入合計不安定収入
        Dim inc_nassure_ds(99) As Double
        Dim hai_exp(99) As Double
        Dim sum_all_p2(99) As Double
        Dim between_leg_flg_p(99) As Double
        Dim between_leg_up_p(99) As Double
        Dim sum_all_m2(99) As Double
        Dim between_leg_flg_m(99) As Double
        Dim between_leg_each_m(99) As Double
        Dim helper_charge_p(99) As Double
        Dim helper_charge_m(99) As Double
        Dim hai_kyuyo(99) As Double
        Dim after_retire_exp(99) As Double
        Dim hai_kyuyo_up(99) As Double
        Dim helper_flg_p(99) As Double
        Dim helper_each_p(99) As Double
        Dim sum_all_m3(99) As Double
        Dim helper_flg_m(99) As Double
        Dim helper_each_m(99) As Double
        Dim living_exp_pi_p(99) As Double
        Dim living_exp_pi_m(99) As Double
        Dim cd_m(99) As Double
        Dim cd_p(99) As Double
        Dim cd_sum(99) As Double
        Dim living_flg_p(99) As Double
        Dim cd_each(99) As Double
        Dim living_sum_m(99) As Double
        Dim living_flg_m(99) As Double
        Dim living_each_m(99) As Double

        Dim total_exp0 As moneyDataSet.from_to_tblDataTable
        ' Transfers into account ① use the same flg rule as the interest entries: a single slot
        ' for flg = 1, otherwise every slot through 100 - start_age.
        total_exp0 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "①")

        For k As Integer = 0 To total_exp0.Rows.Count - 1

            If total_exp0(k).flg = 1 Then
                yc = total_exp0(k).year - start_age
                outcome_comm_p(yc) = outcome_comm_p(yc) + total_exp0(k).val
            Else
                Dim sy As Integer = total_exp0(k).year - start_age
                Dim ey As Integer = 100 - start_age
                For yc0 As Integer = sy To ey
                    outcome_comm_p(yc0) = outcome_comm_p(yc0) + total_exp0(k).val
                Next
            End If
        Next k
        Dim tota_inp0 As moneyDataSet.from_to_tblDataTable
        ' Transfers out of account ① are subtracted, so outcome_comm_m ends up zero or negative
        ' and can be added straight into the balance.
        tota_inp0 = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "①")

        For k As Integer = 0 To tota_inp0.Rows.Count - 1

            If tota_inp0(k).flg = 1 Then
                yc = tota_inp0(k).year - start_age
                outcome_comm_m(yc) = outcome_comm_m(yc) - tota_inp0(k).val
            Else
                Dim sy As Integer = tota_inp0(k).year - start_age
                Dim ey As Integer = 100 - start_age
                For yc0 As Integer = sy To ey
                    outcome_comm_m(yc0) = outcome_comm_m(yc0) - tota_inp0(k).val
                Next
            End If
        Next k

        Dim total_exp03 As moneyDataSet.from_to_tblDataTable
        ' Account ② transfers also set between_leg_flg_p and between_leg_flg_m, which the
        ' compounding loops further down test.
        total_exp03 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "②")

        For k As Integer = 0 To total_exp03.Rows.Count - 1

            If total_exp03(k).flg = 1 Then
                yc = total_exp03(k).year - start_age
                between_leg_flg_p(yc) = yc
                between_leg_charge_p(yc) = between_leg_charge_p(yc) + total_exp03(k).val

            Else
                Dim sy As Integer = total_exp03(k).year - start_age
                Dim ey As Integer = 100 - start_age
                For yc0 As Integer = sy To ey
                    between_leg_charge_p(yc0) = between_leg_charge_p(yc0) + total_exp03(k).val
                    between_leg_flg_p(yc0) = yc0
                Next
            End If
        Next k
        Dim tota_inp03 As moneyDataSet.from_to_tblDataTable
        tota_inp03 = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "②")

        For k As Integer = 0 To tota_inp03.Rows.Count - 1

            If tota_inp03(k).flg = 1 Then
                yc = tota_inp03(k).year - start_age
                between_leg_flg_m(yc) = yc
                between_leg_charge_m(yc) = between_leg_charge_m(yc) - tota_inp03(k).val

            Else
                Dim sy As Integer = tota_inp03(k).year - start_age
                Dim ey As Integer = 100 - start_age
                For yc0 As Integer = sy To ey
                    between_leg_flg_m(yc0) = yc0
                    between_leg_charge_m(yc0) = between_leg_charge_m(yc0) - tota_inp03(k).val
                Next
            End If
        Next k

        '夫婦共通(以外)生活費　婚姻時
        Dim total_exp04 As moneyDataSet.from_to_tblDataTable
        ' Account ③ transfers fill helper_charge_p and helper_charge_m plus their flags; these
        ' shape the balance in row 40.
        total_exp04 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "③")

        For k As Integer = 0 To total_exp04.Rows.Count - 1

            If total_exp04(k).flg = 1 Then
                yc = total_exp04(k).year - start_age
                helper_flg_p(yc) = yc
                helper_charge_p(yc) = helper_charge_p(yc) + total_exp04(k).val
            Else
                Dim sy As Integer = total_exp04(k).year - start_age
                Dim ey As Integer = 100 - start_age
                For yc0 As Integer = sy To ey
                    helper_flg_p(yc0) = yc0
                    helper_charge_p(yc0) = helper_charge_p(yc0) + total_exp04(k).val
                Next
            End If
        Next k
        Dim tota_inp04 As moneyDataSet.from_to_tblDataTable
        tota_inp04 = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "③")

        For k As Integer = 0 To tota_inp04.Rows.Count - 1

            If tota_inp04(k).flg = 1 Then
                yc = tota_inp04(k).year - start_age
                helper_flg_m(yc) = yc
                helper_charge_m(yc) = helper_charge_m(yc) - tota_inp04(k).val

            Else
                Dim sy As Integer = tota_inp04(k).year - start_age
                Dim ey As Integer = 100 - start_age
                For yc0 As Integer = sy To ey
                    helper_flg_m(yc0) = yc0
                    helper_charge_m(yc0) = helper_charge_m(yc0) - tota_inp04(k).val
                Next
            End If
        Next k

        Dim total_exp05 As moneyDataSet.from_to_tblDataTable
        ' Account ④ transfers fill living_exp_pi_p and living_exp_pi_m, which are accumulated into
        ' row 41.
        total_exp05 = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "④")

        For k As Integer = 0 To total_exp05.Rows.Count - 1

            If total_exp05(k).flg = 1 Then
                yc = total_exp05(k).year - start_age
                living_flg_p(yc) = yc
                living_exp_pi_p(yc) = living_exp_pi_p(yc) + total_exp05(k).val

            Else
                Dim sy As Integer = total_exp05(k).year - start_age
                Dim ey As Integer = 100 - start_age
                For yc0 As Integer = sy To ey
                    living_flg_p(yc0) = yc0
                    living_exp_pi_p(yc0) = living_exp_pi_p(yc0) + total_exp05(k).val
                Next
            End If
        Next k
        Dim tota_inp05 As moneyDataSet.from_to_tblDataTable
        tota_inp05 = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "④")

        For k As Integer = 0 To tota_inp05.Rows.Count - 1

            If tota_inp05(k).flg = 1 Then
                yc = tota_inp05(k).year - start_age
                living_flg_m(yc) = yc
                living_exp_pi_m(yc) = living_exp_pi_m(yc) - tota_inp05(k).val

            Else
                Dim sy As Integer = tota_inp05(k).year - start_age
                Dim ey As Integer = 100 - start_age
                For yc0 As Integer = sy To ey
                    living_flg_m(yc0) = yc0
                    living_exp_pi_m(yc0) = living_exp_pi_m(yc0) - tota_inp05(k).val
                Next
            End If
        Next k

        '基金
        Dim kikin(99) As Double

        '収入合計安定収入
        For r As Double = base_date To hatu_date
            yc = r - base_date + 6
            start_row = r - base_date
            Dim val_all_up As Double

            ' The yearly net is income minus expenses, shown in row 36 and kept in kikin. Account
            ' ① adds it one year later: kikin of the previous slot enters the next balance.
            val_all_up = hon_kyuyo_up(start_row) - SOC_INS(start_row)

            kikin(start_row) = val_all_up

            '合計の計算
            xlSheet.Cells(36, yc) = val_all_up
        Next r

        '総合ﾀｰｹﾞｯﾄｼｰﾄ
        Dim inc_assure_ok As Integer?
        If inc_budget_dep_ds.Rows.Count > 0 Then

            xlSheet.Cells(38, 5) = inc_budget_dep_ds(0).deposi_up_per1 / 100
        End If

        ' sum_val returns a nullable Integer. When it is Nothing, the > 0 test yields Nothing,
        ' which If treats as False, so the balance starts from 0.
        inc_assure_ok = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "①")

        If inc_assure_ok > 0 Then

            inc_assure_ds(0) = inc_assure_ok

            ' The first-year ① balance is the opening asset plus that year's transfers in and out.
            ' hon_exp carries it into the loop below.
            hon_exp(0) = inc_assure_ok + outcome_comm_p(0) + outcome_comm_m(0)

            xlSheet.Cells(38, 6) = inc_assure_ds(0) + outcome_comm_p(0) + outcome_comm_m(0)
        Else
            inc_assure_ds(0) = 0

            hon_exp(0) = 0 + outcome_comm_p(0) + outcome_comm_m(0)

            xlSheet.Cells(38, 6) = inc_assure_ds(0) + outcome_comm_p(0) + outcome_comm_m(0)

        End If

        Dim col As Integer
        Dim val_up As Double
        Dim j1 As Double
        ' Each later ① balance is the previous balance grown by deposi_up_per1, plus the previous
        ' year's net, plus this year's transfers. For example, 1000 at 2% gives 1020, a net of 50
        ' makes 1070, and then the transfers are added.
        For j1 = base_date + 1 To hatu_date
            yc = j1 - base_date
            start_row = yc - 1
            col = yc + 6

            ' Row 0 of increase_budget_dep_tbl is read here without a count check; the column 5
            ' write above is guarded by one.
            val_up = hon_exp(start_row) * (1 + inc_budget_dep_ds(0).deposi_up_per1 / 100)
            inc_assure_ds(yc) = val_up + kikin(start_row)
            hon_exp(yc) = inc_assure_ds(yc) + outcome_comm_p(yc) + outcome_comm_m(yc)
            xlSheet.Cells(38, col) = inc_assure_ds(yc) + outcome_comm_p(yc) + outcome_comm_m(yc)
        Next j1

        If inc_budget_dep_ds.Rows.Count > 0 Then

            xlSheet.Cells(39, 5) = inc_budget_dep_ds(0).deposi_up_per2 / 100
        End If
        Dim stock_assureyear_ds3 As moneyDataSet.fin_assetyear_tblDataTable

        stock_assureyear_ds3 = Mee.Fin_assetyear_tblTableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), 2, base_date, hatu_date, 1)
        Dim j22 As Integer
        Dim val0 As Double
        ' For each marked ② slot, the charge is placed at that slot and then compounded at
        ' deposi_up_per2 for each later slot, with every step added into sum_all_p2.
        For j22 = start_age - start_age To end_row - start_age
            If between_leg_flg_p(j22) = j22 Then

                For j21 As Integer = j22 To end_row - start_age
                    If j21 = j22 Then
                        between_leg_up_p(j21) = between_leg_charge_p(j22)
                    Else
                        between_leg_up_p(j21) = between_leg_up_p(j21 - 1) * (1 + inc_budget_dep_ds(0).deposi_up_per2 / 100)
                    End If
                    sum_all_p2(j21) = sum_all_p2(j21) + between_leg_up_p(j21)

                Next j21
            End If

        Next j22


        ' Each marked ② outflow is copied unchanged into every later slot and summed into
        ' sum_all_m2, with no growth applied.
        For j31 As Integer = start_age - start_age To end_row - start_age
            If between_leg_flg_m(j31) = j31 Then
                For j21 As Integer = j31 To end_row - start_age
                    between_leg_each_m(j21) = between_leg_charge_m(j31)
                    sum_all_m2(j21) = sum_all_m2(j21) + between_leg_each_m(j21)
                Next j21
            End If

        Next j31

        Dim inc_nassure_ok As Integer?
        inc_nassure_ok = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "②")

        If inc_nassure_ok > 0 Then

            inc_nassure_ds(0) = inc_nassure_ok

            ' The first-year ② balance is the opening asset plus year-0 ② transfers, built the
            ' same way as ①.
            hai_exp(0) = inc_nassure_ok + between_leg_charge_p(0) + between_leg_charge_m(0)

            xlSheet.Cells(39, 6) = inc_nassure_ds(0) + between_leg_charge_p(0) + between_leg_charge_m(0)
        Else

            inc_nassure_ds(0) = 0
            hai_exp(0) = 0 + between_leg_charge_p(0) + between_leg_charge_m(0)

            xlSheet.Cells(39, 6) = inc_nassure_ds(0) + between_leg_charge_p(0) + between_leg_charge_m(0)


        End If

        Dim j2 As Double
        ' Each later ② balance is the previous balance grown by deposi_up_per2 plus this year's ②
        ' transfers. Unlike ①, no yearly net is added. The sheet gets the value rounded half away
        ' from zero, while hai_exp keeps it unrounded.
        For j2 = base_date + 1 To hatu_date
            yc = j2 - base_date
            start_row = yc - 1
            col = yc + 6
            val0 = hai_exp(start_row) * (1 + inc_budget_dep_ds(0).deposi_up_per2 / 100)
            inc_nassure_ds(yc) = val0 + between_leg_charge_p(yc) + between_leg_charge_m(yc)
            hai_exp(yc) = inc_nassure_ds(yc)
            xlSheet.Cells(39, col) = Math.Round(inc_nassure_ds(yc), 0, MidpointRounding.AwayFromZero)
        Next j2

        If inc_budget_dep_ds.Rows.Count > 0 Then

            xlSheet.Cells(40, 5) = inc_budget_dep_ds(0).deposi_up_per3 / 100
        End If
        Dim stock_assureyear_ds2 As moneyDataSet.fin_assetyear_tblDataTable

        stock_assureyear_ds2 = Mee.Fin_assetyear_tblTableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), 3, base_date, hatu_date, 1)

        Dim j3 As Integer
        ' For each marked ③ inflow, the charge is repeated into every later slot. From the second
        ' slot on, a return of charge times deposi_up_per3 is also computed into cd_sum.
        For j3 = start_age - start_age To end_row - start_age
            If helper_flg_p(j3) = j3 Then

                For j21 As Integer = j3 To end_row - start_age
                    If j21 = j3 Then
                        helper_each_p(j21) = helper_charge_p(j3)
                        cd_each(j21) = 0
                    Else
                        helper_each_p(j21) = helper_charge_p(j3)
                        cd_each(j21) = helper_charge_p(j3) * (inc_budget_dep_ds(0).deposi_up_per3 / 100)
                    End If

                    hai_kyuyo_up(j21) = hai_kyuyo_up(j21) + helper_each_p(j21)
                    cd_sum(j21) = cd_sum(j21) + cd_each(j21)

                Next j21
            End If
        Next j3

        For j32 As Integer = start_age - start_age To end_row - start_age
            If helper_flg_m(j32) = j32 Then
                For j21 As Integer = j32 To end_row - start_age
                    helper_each_m(j21) = helper_charge_m(j32)
                    sum_all_m3(j21) = sum_all_m3(j21) + helper_each_m(j21)
                Next j21
            End If
            ' For marked ④ outflows, living_sum_m is overwritten rather than summed, so a later
            ' marked slot replaces earlier values.
            If living_flg_m(j32) = j32 Then
                For j21 As Integer = j32 To end_row - start_age
                    living_each_m(j21) = living_exp_pi_m(j32)
                    living_sum_m(j21) = living_each_m(j21)
                Next j21
            End If
        Next j32

        Dim hai_kyuyo_ok As Integer?
        hai_kyuyo_ok = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "③")

        If hai_kyuyo_ok > 0 Then
            hai_kyuyo(0) = hai_kyuyo_ok
            after_retire_exp(0) = hai_kyuyo_ok + helper_charge_p(0) + helper_charge_m(0)
            cd_m(0) = 0
            cd_p(0) = 0

            ' Row 40 starts from the opening ③ asset plus year-0 ③ transfers. after_retire_exp
            ' carries that balance forward.
            xlSheet.Cells(40, 6) = hai_kyuyo(0) + helper_charge_p(0) + helper_charge_m(0)
            ' Row 41 has no interest in the first year; interest only begins to accrue from the
            ' second year.
            xlSheet.Cells(41, 6) = 0
        Else
            hai_kyuyo(0) = 0
            after_retire_exp(0) = 0 + helper_charge_p(0) + helper_charge_m(0)
            cd_m(0) = 0
            cd_p(0) = 0
            xlSheet.Cells(40, 6) = hai_kyuyo(0) + helper_charge_p(0) + helper_charge_m(0)
            xlSheet.Cells(41, 6) = 0
        End If
        Dim ratio_total As Double
        Dim ratio_leisure_exp(99) As Double
        ' Row 41 starts from year-0 ④ transfers in and out, replacing the 0 written just above.
        ' ratio_total then runs as a cumulative sum.
        ratio_total = living_exp_pi_p(0) + living_exp_pi_m(0)
        ratio_leisure_exp(0) = ratio_total
        xlSheet.Cells(41, 6) = Math.Round(ratio_leisure_exp(0), 0, MidpointRounding.AwayFromZero)
        Dim j4 As Double
        ' The ③ balance carries forward without growth; only its transfers change it. The growth
        ' it earns, the previous balance times deposi_up_per3, is moved into row 41 instead. For
        ' example, 1000 at 1.5% adds 15 to row 41, not to row 40.
        For j4 = base_date + 1 To hatu_date
            yc = j4 - base_date
            start_row = yc - 1
            col = yc + 6
            Dim val2, val3 As Double
            val2 = after_retire_exp(start_row)
            val3 = after_retire_exp(start_row) * (inc_budget_dep_ds(0).deposi_up_per3 / 100)
            hai_kyuyo(yc) = val2 + helper_charge_p(yc) + helper_charge_m(yc)
            cd_m(yc) = val3

            after_retire_exp(yc) = hai_kyuyo(yc)

            cd_p(yc) = cd_m(yc)
            xlSheet.Cells(40, col) = Math.Round(hai_kyuyo(yc), 0, MidpointRounding.AwayFromZero)

            ' Row 41 is cumulative: each year adds the return on ③ and that year's ④ transfers to
            ' all earlier years' amounts.
            ratio_total = ratio_total + val3 + living_exp_pi_p(yc) + living_exp_pi_m(yc)
            ratio_leisure_exp(yc) = ratio_total

            xlSheet.Cells(41, col) = Math.Round(ratio_leisure_exp(yc), 0, MidpointRounding.AwayFromZero)
        Next j4
        For j5 As Double = base_date To hatu_date
            yc = j5 - base_date + 6
            start_row = j5 - base_date
            ' Row 37 is the sum of the four unrounded balances from rows 38 to 41, so it can
            ' differ slightly from adding the rounded cells of rows 39 to 41.
            xlSheet.Cells(37, yc) = after_retire_exp(start_row) + ratio_leisure_exp(start_row) + hai_exp(start_row) + hon_exp(start_row)
        Next j5
    End Sub
End Class
