' Fills a cash-flow grid for one family plan when the form loads, with one column per age from the
' plan holder's starting age through 100 and 27 item rows. Income rows 0 to 7 add into all_inc and
' expense rows 9 to 19 add into total_exp, and row 21 is their difference. Rows 22 to 26 roll
' three fund balances forward year by year from opening amounts, From_to transfer records and
' growth rates, and row 22 also takes in the previous year's row-21 result. The order matters:
' columns and rows must exist before any cell is written, both totals must be complete before row
' 21, and row 21 must be filled before row 22 uses it. At the end the row-5 transfer total is
' written back through Form1's table adapters, and cals recalculates Form1.
Imports System.Math
Imports System.Data.SqlServerCe
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does all its work at load time and reads every query key from family_no_text and
    ''' fami_pat_no_text, so both must already hold whole numbers or CInt throws.
    ''' </summary>
    Private Sub Form21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before any column or row is added to dg_f.
        Adjust(Me)
        ' Only used at the end of this method, after all of the database writes.
        cals = New cals
        ' Expects at least one matching plan row, because the code reads fampatData(0) and
        ' indexing an empty table throws.
        Dim fampatData = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ' Splits base_date on "/" and takes its first part, so the date must put the year first
        ' with slashes between the parts.
        Dim Wstr() As String = Split(fampatData(0).base_date, "/")
        ' The string converts implicitly to Double, and that year maps to grid column 0 for every
        ' yearly table read below.
        Dim baseStartYear As Double = Wstr(0)
        ' Upper bound for the yearly queries and for the loops that write rows 7, 8, 20, 21 and 22
        ' to 26. Those loops touch baseFinYear - baseStartYear + 1 columns, which must fit both
        ' the 100-slot arrays and the grid's column count.
        Dim baseFinYear As Double = Form1.family_age_status_r("本人", 100)
        Dim my_f_no As Integer
        ' Reads the plan's structure row, whose age chooses the first age column.
        Dim Fam_pat_stru_Data = Fam_stru_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        If (Fam_pat_stru_Data.Rows.Count > 0) Then
            'ＤＧ項目「家族名（持主）」設定
            title_label.Text = Fam_pat_stru_Data(0).fam_name + "様 の資金移動"
            If Not Fam_pat_stru_Data(0).IsageNull Then
                my_f_no = Fam_pat_stru_Data(0).age
            Else
                ' A null age starts the columns at age 1, as does a plan with no structure row.
                my_f_no = 1
            End If
        Else
            my_f_no = 1
        End If
        ' startRow and finRow are ages for the grid columns, not grid row indexes. An age sits at
        ' column age - startRow, so with startRow 35, age 35 is column 0, age 100 is column 65,
        ' and the grid has 66 columns.
        Dim startRow, finRow As Integer
        startRow = my_f_no
        finRow = 100

        '最上段「年度」設定
        For i = startRow To finRow Step 1
            Dim columnName As String
            Dim columnTitle As String
            ' The column name is "c" plus the age, and the following lines look the column up by
            ' that name to set its width and sort mode.
            columnName = "c" + CStr(i)
            columnTitle = CStr(i) + "歳"
            Me.dg_f.Columns.Add(columnName, columnTitle)
            Me.dg_f.Columns(columnName).Width = 50
            Me.dg_f.Columns(columnName).SortMode = DataGridViewColumnSortMode.NotSortable

        Next
        ' Adds rows 0 to 26, one per item, so the item rows exist only after every age column is
        ' in place. Cells are addressed afterwards as Item(columnIndex, rowIndex), with the year
        ' or age offset first.
        Me.dg_f.Rows.Add(27)

        '科目毎に列メジャー行の設定
        For i = startRow To finRow Step 1
            ' Converts the age back to a column index.
            Dim r = i - startRow
            ' Rows 0 to 4 and 6 to 21 are painted silver in every column, while rows 5 and 22 to
            ' 26 keep the default back color.
            dg_f.Item(r, 0).Style.BackColor = Color.Silver
            dg_f.Item(r, 1).Style.BackColor = Color.Silver
            dg_f.Item(r, 2).Style.BackColor = Color.Silver
            dg_f.Item(r, 3).Style.BackColor = Color.Silver
            dg_f.Item(r, 4).Style.BackColor = Color.Silver
            dg_f.Item(r, 6).Style.BackColor = Color.Silver
            dg_f.Item(r, 7).Style.BackColor = Color.Silver
            dg_f.Item(r, 8).Style.BackColor = Color.Silver
            dg_f.Item(r, 9).Style.BackColor = Color.Silver
            dg_f.Item(r, 10).Style.BackColor = Color.Silver
            dg_f.Item(r, 11).Style.BackColor = Color.Silver
            dg_f.Item(r, 12).Style.BackColor = Color.Silver
            dg_f.Item(r, 13).Style.BackColor = Color.Silver
            dg_f.Item(r, 14).Style.BackColor = Color.Silver
            dg_f.Item(r, 15).Style.BackColor = Color.Silver
            dg_f.Item(r, 16).Style.BackColor = Color.Silver
            dg_f.Item(r, 17).Style.BackColor = Color.Silver
            dg_f.Item(r, 18).Style.BackColor = Color.Silver
            dg_f.Item(r, 19).Style.BackColor = Color.Silver
            dg_f.Item(r, 20).Style.BackColor = Color.Silver
            dg_f.Item(r, 21).Style.BackColor = Color.Silver

            Dim k As Integer
            For k = 0 To 24 Step 1
            Next
        Next

        '項目毎配列の作成
        Dim all_inc(99) As Double
        ' Each of these arrays has 100 slots (0 to 99) indexed by column offset. all_inc collects
        ' the income rows, and the re_intd arrays build row 5 from the From_to records.
        Dim re_intd(99) As Double
        Dim re_intd_year(99) As Double
        Dim re_intd_yes(99) As Double
        Dim re_intd_val(99) As Double
        Dim tmp_inc(99) As Double
        ' Running total of the computed row-5 transfer values over all columns. It is written back
        ' to the plan table and Form1 near the end.
        Dim rbi As Double

        '給与収入（本人）
        Dim wage_kyuyou1 = All_income_tblTableAdapter.GetDataBy11(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "本人給与・事業収入(1)")
        ' The growth label is set only when a row exists; otherwise it keeps its designer text.
        If wage_kyuyou1.Rows.Count > 0 Then
            allinc_up_label1.Text = Format(wage_kyuyou1(0).growth_rate, "0.00") + "%"
        End If

        ' Rows 0 to 4, 6 and 9 to 19 all follow this pattern. Each result row carries a year and a
        ' summed value, which lands in column year - baseStartYear, so year baseStartYear + 3 goes
        ' to column 3.
        Dim g_incomeDataY_bibin1 = All_incomeyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To g_incomeDataY_bibin1.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = g_incomeDataY_bibin1(j).year - baseStartYear
            ' The cell shows the value rounded half away from zero (2.5 shows as 3 and -2.5 as
            ' -3), but all_inc gets the unrounded value, so the totals row can differ slightly
            ' from the sum of the displayed cells.
            dg_f.Item(y_offset, 0).Value = System.Math.Round(g_incomeDataY_bibin1(j).values, 0, MidpointRounding.AwayFromZero)
            all_inc(y_offset) = all_inc(y_offset) + Convert.ToDouble(g_incomeDataY_bibin1(j).values)
        Next

        '給与収入（配偶者）
        Dim wage_kyuyou2 = All_income_tblTableAdapter.GetDataBy11(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "配偶者給与・事業収入(1)")
        If wage_kyuyou2.Rows.Count > 0 Then
            allinc_up_label2.Text = Format(wage_kyuyou2(0).growth_rate, "0.00") + "%"
        End If

        ' Same pattern as row 0, for the spouse's figures in row 1.
        Dim g_incomeDataY_spouse1 = All_incomeyear_tblTableAdapter.sum_val1(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To g_incomeDataY_spouse1.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = g_incomeDataY_spouse1(j).year - baseStartYear
            dg_f.Item(y_offset, 1).Value = System.Math.Round(g_incomeDataY_spouse1(j).values, 0, MidpointRounding.AwayFromZero)
            all_inc(y_offset) = all_inc(y_offset) + Convert.ToDouble(g_incomeDataY_spouse1(j).values)
        Next

        '就業所得ー補修金取崩し収入
        Dim off_income = Increase_budget_in_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        '公的収入
        Dim g_incomeDataY_public = Oth_incomeyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        ' Reads off_income(0) without a row check, so the plan must have one. That same row
        ' supplies the rates shown for rows 2 to 7.
        Me.pubinc_up_label.Text = Format(off_income(0).oth_inc_up_per1, "0.00") + "%"
        For j = 0 To g_incomeDataY_public.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = g_incomeDataY_public(j).year - baseStartYear
            ' Public income fills row 2 and adds into all_inc.
            dg_f.Item(y_offset, 2).Value = System.Math.Round(g_incomeDataY_public(j).values, 0, MidpointRounding.AwayFromZero)
            all_inc(y_offset) = all_inc(y_offset) + Convert.ToDouble(g_incomeDataY_public(j).values)
        Next

        '私的年金
        Dim g_incomeDataY_private = Oth_incomeyear_tblTableAdapter.sum_val1(CInt(family_no_text.Text), fami_pat_no_text.Text, "私的年金", baseStartYear, baseFinYear)
        ' Rows 3 and 4 share one sum_val1 query that is filtered by a category string, and each
        ' row uses its own rate field.
        Me.priinc_up_label.Text = Format(off_income(0).oth_inc_up_per3, "0.00") + "%"
        For j = 0 To g_incomeDataY_private.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = g_incomeDataY_private(j).year - baseStartYear
            dg_f.Item(y_offset, 3).Value = System.Math.Round(g_incomeDataY_private(j).values, 0, MidpointRounding.AwayFromZero)
            all_inc(y_offset) = all_inc(y_offset) + Convert.ToDouble(g_incomeDataY_private(j).values)
        Next

        '企業年金
        Dim g_incomeDataY_corp = Oth_incomeyear_tblTableAdapter.sum_val1(CInt(family_no_text.Text), fami_pat_no_text.Text, "企業年金", baseStartYear, baseFinYear)
        Me.cominc_up_label.Text = Format(off_income(0).oth_inc_up_per2, "0.00") + "%"
        For j = 0 To g_incomeDataY_corp.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = g_incomeDataY_corp(j).year - baseStartYear
            dg_f.Item(y_offset, 4).Value = System.Math.Round(g_incomeDataY_corp(j).values, 0, MidpointRounding.AwayFromZero)
            all_inc(y_offset) = all_inc(y_offset) + Convert.ToDouble(g_incomeDataY_corp(j).values)
        Next

        '利子・配当・家賃収入
        Dim reinterdup = Increase_budget_dep_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

        ' These From_to records are positioned by year - startRow, an offset from the first age
        ' column rather than from baseStartYear. When flg is 1 the value goes to that single
        ' column. Any other flg repeats it from that column through the age-100 column (100 -
        ' startRow).
        Dim fromtoReInterd = From_to_tblTableAdapter.GetDataByTo(CInt(family_no_text.Text), CInt(Me.fami_pat_no_text.Text), "利子・配当・不動産")
        For j = 0 To fromtoReInterd.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If fromtoReInterd(j).flg = 1 Then
                yearv = fromtoReInterd(j).year - startRow
                ' Marks the column by storing its own index, which the loop below tests with
                ' re_intd_yes(k) = k.
                re_intd_yes(yearv) = yearv
                re_intd(yearv) = re_intd(yearv) + fromtoReInterd(j).val
            Else
                Dim yearto, yearfin As Integer
                ' With startRow 40, a record with year 60, flg 0 and val 10 adds 10 to every
                ' column from 20 through 60.
                yearto = fromtoReInterd(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    re_intd_yes(k) = k
                    re_intd(k) = re_intd(k) + fromtoReInterd(j).val
                Next
            End If
        Next

        ' Covers every column offset from 0 to finRow - startRow. A marked column keeps its
        ' accumulated amount. Index 0 always passes the test because the array starts at zero. An
        ' unmarked column has nothing accumulated, so its growth product is also zero.
        For k = (startRow - startRow) To (finRow - startRow) Step 1
            If re_intd_yes(k) = k Then
                re_intd_val(k) = re_intd(k)
            Else
                re_intd_val(k) = re_intd(k) * (1 + off_income(0).re_interd_up_per / 100)
            End If
            tmp_inc(k) = tmp_inc(k) + re_intd_val(k)
            ' rbi sums the computed values of every column, not just those within baseStartYear to
            ' baseFinYear.
            rbi = rbi + re_intd_val(k)
        Next


        Dim re_intd1 = Re_interdyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        Me.reint_up_label.Text = Format(off_income(0).re_interd_up_per, "0.00") + "%"
        For j = 0 To re_intd1.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = re_intd1(j).year - baseStartYear
            ' This is an assignment, not an addition, so a later result row for the same year
            ' replaces an earlier one.
            re_intd_year(y_offset) = Convert.ToDouble(re_intd1(j).values)
        Next
        ' Row 5 is the yearly-table value plus the From_to-derived value for each column. The sum
        ' goes into all_inc for every column up to age 100.
        For k = (startRow - startRow) To (finRow - startRow) Step 1
            Dim tmp_val = re_intd_year(k) + tmp_inc(k)
            dg_f.Item(k, 5).Value = System.Math.Round(tmp_val, 0, MidpointRounding.AwayFromZero)
            all_inc(k) = all_inc(k) + tmp_val
        Next

        '一時収入
        Dim tmp_income = Tmp_imcomeyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        Me.tmpinc_up_label.Text = Format(off_income(0).tmp_inc_up_per, "0.00") + "%"
        For j = 0 To tmp_income.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = tmp_income(j).year - baseStartYear
            dg_f.Item(y_offset, 6).Value = System.Math.Round(tmp_income(j).values, 0, MidpointRounding.AwayFromZero)
            all_inc(y_offset) = all_inc(y_offset) + Convert.ToDouble(tmp_income(j).values)
        Next

        '住宅売却金額（新規購入時の）
        Dim tmp_adidt_hbuy1(99) As Double
        Dim temp_addyval_hbuy1(99) As Double
        ' Other income has no row of its own. It is buffered per year and merged into row 7
        ' together with the housing aid below.
        Dim anoincv1 = Ano_imcomeyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        If off_income.Rows.Count > 0 Then
            Me.anoinc_up_label.Text = Format(off_income(0).ano_inc_up_per, "0.00") + "%"
        End If

        For j = 0 To anoincv1.Rows.Count - 1 Step 1
            Dim yearv As Integer
            yearv = anoincv1(j).year - baseStartYear
            tmp_adidt_hbuy1(yearv) = tmp_adidt_hbuy1(yearv) + Convert.ToDouble(anoincv1(j).values)
            all_inc(yearv) = all_inc(yearv) + Convert.ToDouble(anoincv1(j).values)
        Next

        ' The housing result set is kept, because the row-12 loop reads it again later.
        Dim HouseDataY_sel_head = Houseyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To HouseDataY_sel_head.Rows.Count - 1 Step 1
            Dim yearv, yert As Integer
            yearv = HouseDataY_sel_head(j).year - baseStartYear + 6
            yert = HouseDataY_sel_head(j).year - baseStartYear
            ' aid_val goes into both the row-7 buffer and all_inc, so row 8 includes it.
            temp_addyval_hbuy1(yert) = temp_addyval_hbuy1(yert) + HouseDataY_sel_head(j).aid_val
            all_inc(yert) = all_inc(yert) + HouseDataY_sel_head(j).aid_val
        Next

        ' Writes row 7 for every column in the base year span, including zeros, while the query
        ' loops above write only the years that have data.
        For i = baseStartYear To baseFinYear Step 1
            Dim yearv As Integer
            Dim tempval As Double
            yearv = i - baseStartYear
            tempval = tmp_adidt_hbuy1(yearv) + temp_addyval_hbuy1(yearv)
            dg_f.Item(yearv, 7).Value = System.Math.Round(tempval, 0, MidpointRounding.AwayFromZero)
        Next

        'for total income

        For i = baseStartYear To baseFinYear Step 1
            Dim yearv As Integer
            yearv = i - baseStartYear
            ' Row 8 is the unrounded all_inc for each column, rounded only for display.
            dg_f.Item(yearv, 8).Value = System.Math.Round(all_inc(yearv), 0, MidpointRounding.AwayFromZero)
        Next

        '消費支出
        '地方税
        Dim total_exp(99) As Double
        ' The rate label falls back to "0.00%" both when there is no row and when the rate is
        ' null.
        Dim soc_ins = Soc_ins_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        If soc_ins.Rows.Count > 0 Then
            If Not soc_ins(0).Isgrowth_rateNull Then
                Me.socins_up_label.Text = Format(soc_ins(0).growth_rate, "0.00") + "%"
            Else
                Me.socins_up_label.Text = "0.00%"
            End If
        Else
            Me.socins_up_label.Text = "0.00%"
        End If

        Dim socinsYear = Soc_insyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To socinsYear.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = socinsYear(j).year - baseStartYear
            ' This table's amount field is value, and the cell goes to row 9.
            dg_f.Item(y_offset, 9).Value = System.Math.Round(socinsYear(j).value, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(socinsYear(j).value)
        Next

        '所得税
        Dim tax = Tax_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        If tax.Rows.Count > 0 Then
            If Not tax(0).Isgrowth_rateNull Then
                Me.tax_up_label.Text = Format(tax(0).growth_rate, "0.00") + "%"
            Else
                Me.tax_up_label.Text = "0.00%"
            End If
        Else
            Me.tax_up_label.Text = "0.00%"
        End If

        Dim incometaxYear = Taxyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To incometaxYear.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            ' This table's year field is named yaer, and its figures go to row 10.
            y_offset = incometaxYear(j).yaer - baseStartYear
            dg_f.Item(y_offset, 10).Value = System.Math.Round(incometaxYear(j).value, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(incometaxYear(j).value)
        Next

        '生活費
        Dim pdval = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ' Reads pdval(0) without a row check, and that row supplies the rate labels for rows 11,
        ' 12, 13, 15 and 16.
        payment_up_label.Text = Format(pdval(0).payment_up_per, "0.00") + "%"
        Dim g_expenDataY_pf = Paymentyear_tblTableAdapter.GetDataBy(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), baseStartYear, baseFinYear)
        'CF for pf
        Dim effect_pd(99) As Double
        For j = 0 To g_expenDataY_pf.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = g_expenDataY_pf(j).year - baseStartYear
            dg_f.Item(y_offset, 11).Value = System.Math.Round(g_expenDataY_pf(j).values, 0, MidpointRounding.AwayFromZero)
            ' Stores the living-expense value per column by assignment, so the second-life loop
            ' can tell whether that column already has one.
            effect_pd(y_offset) = Convert.ToDouble(g_expenDataY_pf(j).values)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(g_expenDataY_pf(j).values)
        Next


        Dim secondlifeTable = Second_lifyear_tblTableAdapter.GetDataBy(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), baseStartYear, baseFinYear)
        For j = 0 To secondlifeTable.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = secondlifeTable(j).year - baseStartYear
            ' When the column has no living-expense value, the cell shows the second-life value
            ' alone. Otherwise it shows their sum, so living expense 200 plus second life 50 shows
            ' 250. total_exp gets both amounts either way.
            If effect_pd(y_offset) = 0 Then
                dg_f.Item(y_offset, 11).Value = System.Math.Round(secondlifeTable(j).values, 0, MidpointRounding.AwayFromZero)
            Else
                Dim sum_p = Convert.ToDouble(secondlifeTable(j).values) + effect_pd(y_offset)
                dg_f.Item(y_offset, 11).Value = System.Math.Round(sum_p, 0, MidpointRounding.AwayFromZero)
            End If

            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(secondlifeTable(j).values)
        Next

        '住宅ローン返済額
        housing_up_label.Text = Format(pdval(0).housing_up_per, "0.00") + "%"
        'non_checke house loan repe
        For j = 0 To HouseDataY_sel_head.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            Dim tempv1 As Integer
            y_offset = HouseDataY_sel_head(j).year - baseStartYear
            ' A null down_payment is left out of the sum rather than read.
            If Not HouseDataY_sel_head(j).Isdown_paymentNull Then
                ' Convert.ToInt32 rounds halves to even, so 12.5 becomes 12. The following Round
                ' has nothing left to round, and total_exp receives the integer.
                tempv1 = Convert.ToInt32(HouseDataY_sel_head(j).loan_val + HouseDataY_sel_head(j).house_oth + HouseDataY_sel_head(j).down_payment)
            Else
                tempv1 = Convert.ToInt32(HouseDataY_sel_head(j).loan_val + HouseDataY_sel_head(j).house_oth)
            End If
            dg_f.Item(y_offset, 12).Value = System.Math.Round(tempv1, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + tempv1
        Next

        '教育費
        chiedu_up_label.Text = Format(pdval(0).education_up_per, "0.00") + "%"
        ' Education costs fill row 13.
        Dim ChildEduDataY = Child_eduyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To ChildEduDataY.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = ChildEduDataY(j).year - baseStartYear
            dg_f.Item(y_offset, 13).Value = System.Math.Round(ChildEduDataY(j).values, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(ChildEduDataY(j).values)
        Next

        '結婚費
        chimari_up_label.Text = "0.00%"
        ' Wedding costs fill row 14, and their rate label is fixed at "0.00%".
        Dim ChildMariDataY = Child_maryear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To ChildMariDataY.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = ChildMariDataY(j).year - baseStartYear
            dg_f.Item(y_offset, 14).Value = System.Math.Round(ChildMariDataY(j).values, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(ChildMariDataY(j).values)
        Next

        '耐久財
        Me.durable_up_label.Text = Format(pdval(0).durable_goods_ip_per, "0.00") + "%"
        ' Durable goods fill row 15.
        Dim DurableDataY = Durable_goodsyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To DurableDataY.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = DurableDataY(j).year - baseStartYear
            dg_f.Item(y_offset, 15).Value = System.Math.Round(DurableDataY(j).values, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(DurableDataY(j).values)
        Next

        '余暇娯楽
        leisure_up_label.Text = Format(pdval(0).leisure_up_per, "0.00") + "%"
        ' Leisure fills row 16.
        Dim LeisureDataY = Leisureyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To LeisureDataY.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = LeisureDataY(j).year - baseStartYear
            dg_f.Item(y_offset, 16).Value = System.Math.Round(LeisureDataY(j).values, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(LeisureDataY(j).values)
        Next

        'ローン返済
        loan_up_label.Text = "0.00%"
        ' Loan repayments fill row 17, with a fixed "0.00%" label.
        Dim LoanDatY = Loanyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To LoanDatY.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = LoanDatY(j).year - baseStartYear
            dg_f.Item(y_offset, 17).Value = System.Math.Round(LoanDatY(j).values, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(LoanDatY(j).values)
        Next

        '生命保険料/掛金
        life_ins_up_label.Text = "0.00%"
        ' Life insurance fills row 18, with a fixed "0.00%" label.
        Dim Life_insTable = Life_insyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To Life_insTable.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = Life_insTable(j).year - baseStartYear
            dg_f.Item(y_offset, 18).Value = System.Math.Round(Life_insTable(j).values, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(Life_insTable(j).values)
        Next

        ' Damage insurance fills row 19 and also has a fixed rate label.
        damage_ins_up_label.Text = "0.00%"
        Dim damage_ins = Damage_insyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, baseStartYear, baseFinYear)
        For j = 0 To damage_ins.Rows.Count - 1 Step 1
            Dim y_offset As Integer
            y_offset = damage_ins(j).year - baseStartYear
            dg_f.Item(y_offset, 19).Value = System.Math.Round(damage_ins(j).values, 0, MidpointRounding.AwayFromZero)
            total_exp(y_offset) = total_exp(y_offset) + Convert.ToDouble(damage_ins(j).values)
        Next

        For i = baseStartYear To baseFinYear Step 1
            Dim yearv As Integer
            yearv = i - baseStartYear
            ' Row 20 is the total of expense rows 9 to 19 per column.
            dg_f.Item(yearv, 20).Value = System.Math.Round(total_exp(yearv), 0, MidpointRounding.AwayFromZero)
        Next

        '生活費総額
        Dim spending_point_i2i(99) As Double
        ' These per-column arrays hold the ①, ②, ③ and ④ From_to moves and the fund balances
        ' derived from them. Inflows are added and outflows subtracted, so outflow arrays hold
        ' negative amounts.
        Dim spending_point_i2ir_run(99) As Double
        Dim sum_of_lastostok_use(99) As Double
        Dim sum_of_lastostok_ibu(99) As Double

        Dim spending_point_i2i_maxv(99) As Double
        Dim spending_point_i2ir_runv(99) As Double
        Dim sum_of_lastostok2_use(99) As Double
        Dim sum_of_lastostok2_ibu(99) As Double
        Dim sum_of_moreostok(99) As Double
        Dim spending_point_i2i_maxyear(99) As Double
        Dim spending_point_i2int_add(99) As Double
        Dim sum_of_moreostok_use(99) As Double
        Dim spending_point_i2ir_runyear(99) As Double
        Dim spending_point_r2i_yearlsuse(99) As Double

        Dim spending_point_r2i_maxv(99) As Double
        Dim spending_point_r2i_val(99) As Double
        Dim sum_of_lastostok3_use(99) As Double
        Dim sum_of_lastostok3_ibu(99) As Double
        Dim deficiant(99) As Double
        Dim spending_point_r2i_maxyear(99) As Double
        Dim spending_point_r2i_use(99) As Double
        Dim sum_of_r2i_run(99) As Double
        Dim spending_point_r2i_run(99) As Double
        Dim spending_point_r2i_run2(99) As Double

        Dim spending_point_r2i_runv(99) As Double
        Dim spending_point_i2ir_valv(99) As Double
        Dim lastostok3_gain(99) As Double
        Dim lastostok3_gain_ibu(99) As Double
        Dim kizon_uridashik(99) As Double
        Dim spending_point_r2i_runyear(99) As Double
        Dim spending_point_r2i_gain(99) As Double
        Dim kizon_uridashik2(99) As Double
        Dim spending_point_i2ir_yearlsv(99) As Double
        Dim spending_point_i2ir_val2(99) As Double


        '余剰資金を預貯金に移動（移動額）
        Dim get_cashf1 = From_to_tblTableAdapter.GetDataByTo(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "①")
        ' Records moving into ① go to spending_point_i2i as positive amounts, using the same flg
        ' rule as row 5.
        For j = 0 To get_cashf1.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If get_cashf1(j).flg = 1 Then
                yearv = get_cashf1(j).year - startRow
                spending_point_i2i(yearv) = spending_point_i2i(yearv) + get_cashf1(j).val
            Else
                Dim yearto, yearfin As Integer
                yearto = get_cashf1(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    spending_point_i2i(k) = spending_point_i2i(k) + get_cashf1(j).val
                Next
            End If
        Next
        ' Records moving out of ① are subtracted into spending_point_i2ir_run.
        Dim get_cashf2 = From_to_tblTableAdapter.GetDataByFrom(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "①")
        For j = 0 To get_cashf2.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If get_cashf2(j).flg = 1 Then
                yearv = get_cashf2(j).year - startRow
                spending_point_i2ir_run(yearv) = spending_point_i2ir_run(yearv) - get_cashf2(j).val
            Else
                Dim yearto, yearfin As Integer
                yearto = get_cashf2(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    spending_point_i2ir_run(k) = spending_point_i2ir_run(k) - get_cashf2(j).val
                Next
            End If
        Next


        '土地購入支出（移動額）
        Dim get_cashf3 = From_to_tblTableAdapter.GetDataByTo(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "②")
        ' Records moving into ② are added to spending_point_i2i_maxv.
        For j = 0 To get_cashf3.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If get_cashf3(j).flg = 1 Then
                yearv = get_cashf3(j).year - startRow
                spending_point_i2i_maxyear(yearv) = yearv
                spending_point_i2i_maxv(yearv) = spending_point_i2i_maxv(yearv) + get_cashf3(j).val
            Else
                Dim yearto, yearfin As Integer
                yearto = get_cashf3(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    spending_point_i2i_maxv(k) = spending_point_i2i_maxv(k) + get_cashf3(j).val
                    spending_point_i2i_maxyear(k) = k
                Next
            End If
        Next
        ' Records moving out of ② are subtracted into spending_point_i2ir_runv.
        Dim get_cashf4 = From_to_tblTableAdapter.GetDataByFrom(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "②")
        For j = 0 To get_cashf4.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If get_cashf4(j).flg = 1 Then
                yearv = get_cashf4(j).year - startRow
                spending_point_i2ir_runyear(yearv) = yearv
                spending_point_i2ir_runv(yearv) = spending_point_i2ir_runv(yearv) - get_cashf4(j).val
            Else
                Dim yearto, yearfin As Integer
                yearto = get_cashf4(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    spending_point_i2ir_runyear(k) = k
                    spending_point_i2ir_runv(k) = spending_point_i2ir_runv(k) - get_cashf4(j).val
                Next
            End If
        Next

        '教育資金
        Dim get_cashf5 = From_to_tblTableAdapter.GetDataByTo(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "③")
        ' Records moving into ③ are added to spending_point_r2i_maxv.
        For j = 0 To get_cashf5.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If get_cashf5(j).flg = 1 Then
                yearv = get_cashf5(j).year - startRow
                spending_point_r2i_maxyear(yearv) = yearv
                spending_point_r2i_maxv(yearv) = spending_point_r2i_maxv(yearv) + get_cashf5(j).val
            Else
                Dim yearto, yearfin As Integer
                yearto = get_cashf5(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    spending_point_r2i_maxyear(k) = k
                    spending_point_r2i_maxv(k) = spending_point_r2i_maxv(k) + get_cashf5(j).val
                Next
            End If
        Next
        ' Records moving out of ③ are subtracted into spending_point_r2i_val.
        Dim get_cashf6 = From_to_tblTableAdapter.GetDataByFrom(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "③")
        For j = 0 To get_cashf6.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If get_cashf6(j).flg = 1 Then
                yearv = get_cashf6(j).year - startRow
                spending_point_r2i_run(yearv) = yearv
                spending_point_r2i_val(yearv) = spending_point_r2i_val(yearv) - get_cashf6(j).val
            Else
                Dim yearto, yearfin As Integer
                yearto = get_cashf6(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    spending_point_r2i_run(k) = k
                    spending_point_r2i_val(k) = spending_point_r2i_val(k) - get_cashf6(j).val
                Next
            End If
        Next

        ' Records moving into ④ are added to spending_point_r2i_runv.
        Dim get_cashf7 = From_to_tblTableAdapter.GetDataByTo(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "④")
        For j = 0 To get_cashf7.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If get_cashf7(j).flg = 1 Then
                yearv = get_cashf7(j).year - startRow
                spending_point_r2i_runyear(yearv) = yearv
                spending_point_r2i_runv(yearv) = spending_point_r2i_runv(yearv) + get_cashf7(j).val
            Else
                Dim yearto, yearfin As Integer
                yearto = get_cashf7(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    spending_point_r2i_runyear(k) = k
                    spending_point_r2i_runv(k) = spending_point_r2i_runv(k) + get_cashf7(j).val
                Next
            End If
        Next
        ' Records moving out of ④ are subtracted into spending_point_i2ir_valv.
        Dim get_cashf8 = From_to_tblTableAdapter.GetDataByFrom(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), "④")
        For j = 0 To get_cashf8.Rows.Count - 1 Step 1
            Dim yearv As Integer
            If get_cashf8(j).flg = 1 Then
                yearv = get_cashf8(j).year - startRow
                spending_point_i2ir_yearlsv(yearv) = yearv
                spending_point_i2ir_valv(yearv) = spending_point_i2ir_valv(yearv) - get_cashf8(j).val
            Else
                Dim yearto, yearfin As Integer
                yearto = get_cashf8(j).year - startRow
                yearfin = 100 - startRow
                For k = yearto To yearfin Step 1
                    spending_point_i2ir_yearlsv(k) = k
                    spending_point_i2ir_valv(k) = spending_point_i2ir_valv(k) - get_cashf8(j).val
                Next
            End If
        Next

        ' Reads reinterdup(0) without a row check. That row supplies the growth rates for rows 22,
        ' 23 and 24/25.
        Me.finass_up_label1.Text = Format(reinterdup(0).deposi_up_per1, "0.00") + "%"

        'allinc - alloincexp
        Dim deduction_rui(99) As Double

        For i = baseStartYear To baseFinYear Step 1
            Dim yearv As Integer
            Dim tempval As Double
            yearv = i - baseStartYear
            ' Row 21 is income minus expenses per column. deduction_rui keeps the unrounded value
            ' for the ① balance in row 22.
            tempval = all_inc(yearv) - total_exp(yearv)
            deduction_rui(yearv) = tempval
            dg_f.Item(yearv, 21).Value = System.Math.Round(tempval, 0, MidpointRounding.AwayFromZero)
        Next

        'Magare i2int
        Dim get_finasyear1 = Fin_asset_tbl1TableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, "①")
        ' The opening ① amount is used only when the sum is positive; a zero or negative sum
        ' starts from 0. Column 0 adds that year's ① inflows and outflows, and its cell is written
        ' unrounded.
        If get_finasyear1 > 0 Then
            sum_of_lastostok_use(0) = get_finasyear1
            sum_of_lastostok_ibu(0) = get_finasyear1 + spending_point_i2i(0) + spending_point_i2ir_run(0)
            dg_f.Item(0, 22).Value = sum_of_lastostok_use(0) + spending_point_i2i(0) + spending_point_i2ir_run(0)
        Else
            sum_of_lastostok_use(0) = 0
            sum_of_lastostok_ibu(0) = 0 + spending_point_i2i(0) + spending_point_i2ir_run(0)
            dg_f.Item(0, 22).Value = sum_of_lastostok_use(0) + spending_point_i2i(0) + spending_point_i2ir_run(0)
        End If

        For j = baseStartYear + 1 To baseFinYear Step 1
            Dim yearv As Integer
            yearv = j - baseStartYear
            Dim lastosok_i2i_jyukei As Integer
            Dim tempval As Double
            lastosok_i2i_jyukei = yearv - 1
            ' Compounds the previous year's closing balance at deposi_up_per1 and adds the
            ' previous year's row-21 surplus, so column 0's surplus never enters the balance. For
            ' example, a prior balance of 1000 at 2% with a prior surplus of 50 gives 1070, and
            ' with this year's inflow of 30 and outflow of 10 the cell shows 1090.
            tempval = sum_of_lastostok_ibu(lastosok_i2i_jyukei) * (1 + reinterdup(0).deposi_up_per1 / 100)
            sum_of_lastostok_use(yearv) = tempval + deduction_rui(lastosok_i2i_jyukei)
            sum_of_lastostok_ibu(yearv) = sum_of_lastostok_use(yearv) + spending_point_i2i(yearv) + spending_point_i2ir_run(yearv)
            dg_f.Item(yearv, 22).Value = System.Math.Round(sum_of_lastostok_ibu(yearv), 0, MidpointRounding.AwayFromZero)
        Next

        'Magare r2int
        Me.finass_up_label2.Text = Format(reinterdup(0).deposi_up_per2, "0.00") + "%"
        Dim fin_assetyear2 = Fin_assetyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, 2, baseStartYear, baseFinYear, 1)

        For i = (startRow - startRow) To (finRow - startRow) Step 1
            If spending_point_i2i_maxyear(i) = i Then
                For j = i To (finRow - startRow) Step 1
                    If j = i Then
                        spending_point_i2int_add(j) = spending_point_i2i_maxv(i)
                    Else
                        spending_point_i2int_add(j) = spending_point_i2int_add(j - 1) * (1 + reinterdup(0).deposi_up_per2 / 100)
                    End If
                    sum_of_moreostok(j) = sum_of_moreostok(j) + spending_point_i2int_add(j)
                Next
            End If
        Next
        For i = (startRow - startRow) To (finRow - startRow) Step 1
            If spending_point_i2ir_runyear(i) = i Then
                For j = i To (finRow - startRow) Step 1
                    spending_point_r2i_yearlsuse(j) = spending_point_i2ir_runv(i)
                    sum_of_moreostok_use(j) = sum_of_moreostok_use(j) + spending_point_r2i_yearlsuse(j)
                Next
            End If
        Next

        Dim get_finasyear3 = Fin_asset_tbl1TableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, "②")
        ' The ② balance starts the same way as ①: the opening amount only if it is positive, plus
        ' column 0's ② moves.
        If get_finasyear3 > 0 Then
            sum_of_lastostok2_use(0) = get_finasyear3
            sum_of_lastostok2_ibu(0) = get_finasyear3 + spending_point_i2i_maxv(0) + spending_point_i2ir_runv(0)
            dg_f.Item(0, 23).Value = sum_of_lastostok2_use(0) + spending_point_i2i_maxv(0) + spending_point_i2ir_runv(0)
        Else
            sum_of_lastostok2_use(0) = 0
            sum_of_lastostok2_ibu(0) = 0 + spending_point_i2i_maxv(0) + spending_point_i2ir_runv(0)
            dg_f.Item(0, 23).Value = sum_of_lastostok2_use(0) + spending_point_i2i_maxv(0) + spending_point_i2ir_runv(0)
        End If

        For i = baseStartYear + 1 To baseFinYear Step 1
            Dim yearv, yeara As Integer
            Dim tempval As Double
            yearv = i - baseStartYear
            yeara = yearv - 1
            ' The ② balance compounds at deposi_up_per2 and takes this year's ② moves but no
            ' surplus. For example, 1000 at 1% with an inflow of 100 gives 1110.
            tempval = sum_of_lastostok2_ibu(yeara) * (1 + reinterdup(0).deposi_up_per2 / 100)
            sum_of_lastostok2_use(yearv) = tempval + spending_point_i2i_maxv(yearv) + spending_point_i2ir_runv(yearv)
            sum_of_lastostok2_ibu(yearv) = sum_of_lastostok2_use(yearv)
            dg_f.Item(yearv, 23).Value = System.Math.Round(sum_of_lastostok2_use(yearv), 0, MidpointRounding.AwayFromZero)
        Next

        Me.finass_up_label3.Text = Format(reinterdup(0).deposi_up_per3, "0.00") + "%"
        Dim fin_assetyear3 = Fin_assetyear_tblTableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, 3, baseStartYear, baseFinYear, 1)
        ' Labels 4 and 5 always show "/".
        finass_up_label4.Text = "/"
        finass_up_label5.Text = "/"

        For j = (startRow - startRow) To (finRow - startRow) Step 1
            If spending_point_r2i_maxyear(j) = j Then
                For k = j To (finRow - startRow) Step 1
                    If k = j Then
                        spending_point_r2i_use(k) = spending_point_r2i_maxv(j)
                        spending_point_r2i_gain(k) = 0
                    Else
                        spending_point_r2i_use(k) = spending_point_r2i_maxv(j)
                        spending_point_r2i_gain(k) = spending_point_r2i_maxv(j) * (reinterdup(0).deposi_up_per3 / 100)
                    End If
                    deficiant(k) = deficiant(k) + spending_point_r2i_use(k)
                    kizon_uridashik(k) = kizon_uridashik(k) + spending_point_r2i_gain(k)
                Next
            End If
        Next

        For j = (startRow - startRow) To (finRow - startRow) Step 1
            If spending_point_r2i_run(j) = j Then
                For k = j To (finRow - startRow) Step 1
                    spending_point_r2i_run2(k) = spending_point_r2i_val(j)
                    sum_of_r2i_run(k) = sum_of_r2i_run(k) + spending_point_r2i_run2(k)
                Next
            End If
            If spending_point_i2ir_yearlsv(j) = j Then
                For k = j To (finRow - startRow) Step 1
                    spending_point_i2ir_val2(k) = spending_point_i2ir_valv(j)
                    kizon_uridashik2(k) = spending_point_i2ir_val2(k)
                Next
            End If
        Next

        'deposi migare 3
        Dim get_finasyear4 = Fin_asset_tbl1TableAdapter.sum_val(CInt(family_no_text.Text), fami_pat_no_text.Text, "③")

        ' The ③ balance starts from the opening amount only when it is positive, plus column 0's ③
        ' moves. Rows 25 and 26 start from zero interest.
        If get_finasyear4 > 0 Then
            sum_of_lastostok3_use(0) = get_finasyear4
            sum_of_lastostok3_ibu(0) = get_finasyear4 + spending_point_r2i_maxv(0) + spending_point_r2i_val(0)
            lastostok3_gain(0) = 0
            lastostok3_gain_ibu(0) = 0
            ' Row 25's first column shows only the ④ moves, because no earlier year exists to earn
            ' interest. Row 26 starts with them too.
            dg_f.Item(0, 24).Value = sum_of_lastostok3_use(0) + spending_point_r2i_maxv(0) + spending_point_r2i_val(0)
            dg_f.Item(0, 25).Value = lastostok3_gain(0) + spending_point_r2i_runv(0) + spending_point_i2ir_valv(0)
            dg_f.Item(0, 26).Value = spending_point_r2i_runv(0) + spending_point_i2ir_valv(0)
        Else
            sum_of_lastostok3_use(0) = 0
            sum_of_lastostok3_ibu(0) = 0 + spending_point_r2i_maxv(0) + spending_point_r2i_val(0)
            lastostok3_gain(0) = 0
            lastostok3_gain_ibu(0) = 0
            dg_f.Item(0, 24).Value = sum_of_lastostok3_use(0) + spending_point_r2i_maxv(0) + spending_point_r2i_val(0)
            dg_f.Item(0, 25).Value = lastostok3_gain(0) + spending_point_r2i_runv(0) + spending_point_i2ir_valv(0)
            dg_f.Item(0, 26).Value = spending_point_r2i_runv(0) + spending_point_i2ir_valv(0)
        End If

        ' Seeds the row-26 running total with column 0's ④ inflows and outflows, matching the
        ' first cell of row 26.
        Dim tolt_kizon_uridashi As Double = spending_point_r2i_runv(0) + spending_point_i2ir_valv(0)

        For i = baseStartYear + 1 To baseFinYear Step 1
            Dim yearv, yeara As Integer
            Dim cars As Double
            Dim carp As Double
            yearv = i - baseStartYear
            yeara = yearv - 1
            ' The ③ balance carries forward without growth.
            cars = sum_of_lastostok3_ibu(yeara)
            ' The interest is computed separately, at deposi_up_per3. A prior balance of 2000 at
            ' 1.5% shows 30 in row 25 while row 24 stays at 2000 plus this year's ③ moves. The 30
            ' goes only into row 26's running total, so it never compounds into row 24.
            carp = sum_of_lastostok3_ibu(yeara) * (reinterdup(0).deposi_up_per3 / 100)
            sum_of_lastostok3_use(yearv) = cars + spending_point_r2i_maxv(yearv) + spending_point_r2i_val(yearv)
            lastostok3_gain(yearv) = carp
            sum_of_lastostok3_ibu(yearv) = sum_of_lastostok3_use(yearv)
            lastostok3_gain_ibu(yearv) = lastostok3_gain(yearv)
            dg_f.Item(yearv, 24).Value = System.Math.Round(sum_of_lastostok3_use(yearv), 0, MidpointRounding.AwayFromZero)
            dg_f.Item(yearv, 25).Value = System.Math.Round(lastostok3_gain(yearv), 0, MidpointRounding.AwayFromZero)
            ' Row 26 starts from the first column's ④ moves and accumulates from the second column
            ' on: each year's interest plus the ④ inflows and the ④ outflows, which are negative.
            tolt_kizon_uridashi = tolt_kizon_uridashi + carp + spending_point_r2i_runv(yearv) + spending_point_i2ir_valv(yearv)
            dg_f.Item(yearv, 26).Value = System.Math.Round(tolt_kizon_uridashi, 0, MidpointRounding.AwayFromZero)

        Next

        '移動元
        Dim get_from_c = From_to_tblTableAdapter.GetData(CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        ' back_btn is enabled only when this plan has at least one From_to record of any category.
        If get_from_c.Rows.Count > 0 Then
            back_btn.Enabled = True
        Else
            back_btn.Enabled = False
        End If

        ' Stores rbi in the plan table through Form1's adapter after CInt, which rounds halves to
        ' even. Form1's label gets the unrounded rbi through implicit string conversion.
        Form1.Fam_pat_tbl_f1TableAdapter.cash_move_r_all_up(CInt(rbi), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Form1.cash_move_r_all.Text = rbi

        ' Reads the plan row again and expects it to exist.
        Dim fromtofin_ins = Fam_pat_tbl_f1TableAdapter.GetData(CInt(family_no_text.Text), CInt(Me.fami_pat_no_text.Text))
        Dim income_re_fin As Double
        ' A null or zero re_int_all leaves rbi as it is; any other value is added to it.
        If fromtofin_ins(0).Isre_int_allNull Then
            income_re_fin = rbi
        Else
            If fromtofin_ins(0).re_int_all = 0 Then
                income_re_fin = rbi
            Else
                income_re_fin = rbi + fromtofin_ins(0).re_int_all
            End If
        End If
        ' Rounds the total half away from zero before CInt, so the halves-to-even rule never
        ' applies here, and passes 6 as the last key.
        Form1.Future_inc_tblTableAdapter.future_inc_val_up(CInt(System.Math.Round(income_re_fin, 0, MidpointRounding.AwayFromZero)), CInt(Me.family_no_text.Text), CInt(Me.fami_pat_no_text.Text), 6)


        ' Hands cals the two text box controls themselves, not copies of their text.
        cals.plan_sel_family_no = Me.family_no_text
        cals.sel_fami_pat_no = Me.fami_pat_no_text
        ' Runs after all the database writes above, as the last step of loading.
        cals.all_inc_cals(Form1)

    End Sub
End Class
