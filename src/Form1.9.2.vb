' Builds a yearly cash-flow and balance projection for the selected family and plan, and writes it
' into an Excel template when flow_stock_btn is clicked. Yearly income and outgo amounts from many
' year tables are summed into 100-slot arrays indexed by year minus the base year. Transfer
' amounts from the From_to table use a different index: their year value minus the current age.
' Three balance series (①, ②, ③) are rolled forward with growth rates from the increase table and
' written with years, ages and net cash flow into two row blocks of the first sheet. The handler
' then waits in a polling loop until the workbook closes, and it calls obj.ExcelKill both at the
' start and in its Finally block.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole export on the UI thread: open the template, gather the data, project the
    ''' balances, write the cells, save, then wait while the user keeps the book open. Any exception
    ''' raised inside the Try is shown in a message box, and the Finally still runs; this includes a
    ''' year index outside 0..99 in one of the arrays.
    ''' </summary>
    Private Sub flow_stock_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flow_stock_btn.Click  '20140219 EXCEL切替
        ' The same call is repeated in the Finally block, so it brackets the Excel session this
        ' handler creates.
        obj.ExcelKill()

        ' An Excel instance created through automation starts hidden. It stays hidden while the
        ' cells are filled and becomes visible only after SaveAs.
        Dim excel_app As New excel.Application

        With excel_app.Workbooks
            ' The template sits under apPath\report; SaveAs writes the filled book to apPath\output.
            Dim sfname As String = apPath & "\report\flow_stock.xls"

            Dim book_ As excel.Workbook = .Open(sfname)

            With book_.Worksheets
                ' All reads and writes go to the first worksheet by position; the sheet's name
                ' plays no part.
                Dim sheet_1 As excel.Worksheet = .Item(1)

                Try

                    Dim now_year_val_num As Double
                    Dim now_age_val_num As Double
                    Dim now_year_val As Double
                    Dim excel_sheet_no As Integer
                    Dim excel_max_year As Integer
                    Dim excel_begin_year As Integer
                    Dim excel_row As Integer

                    Dim put_mode = New Object(2, 0) {}

                    Dim day_val As String()

                    ' Only the first row of the plan table is used. Its base_date text is split on
                    ' "/", and the part before the first slash is taken as the year.
                    Dim Fam_pat_tbl_dt = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    day_val = Split(Fam_pat_tbl_dt(0).base_date, "/")
                    ' The string converts implicitly to Double. This base year is the origin of
                    ' the income and outgo index (index = year − base year) and the first year of
                    ' every yearly loop.
                    now_year_val = day_val(0)
                    ' The returned value is used as the inclusive last year of the yearly loops
                    ' and is passed with the base year to each year query. It therefore fixes how
                    ' many projection years are summed.
                    now_age_val_num = family_age_status_r("本人", 100.0) '20131112 パラメータMAXを100歳に変更
                    now_year_val_num = now_age_val_num - now_year_val
                    Debug.Print("a")

                    Dim Fam_stru_dt = Fam_stru_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

                    ' The first family-structure row's age becomes excel_max_year below. It is the
                    ' origin of the From_to index (year value − age) and sets the 0..100 − age
                    ' output range.
                    Dim now_age_val As Integer = Fam_stru_dt(0).age  '配偶者の現在のとし
                    Dim now_age_val1 As Integer = Fam_stru_dt(0).age  '配偶者の現在のとし

                    '------2014/02/19 ADD-----エクセル合わせ 
                    If Fam_stru_dt.Rows.Count > 0 Then
                        ' Top block: 45 rows, sheet rows 6 to 50, with years base..base+44 in
                        ' column 2 and the matching ages in column 3.
                        For i As Integer = 0 To 44
                            '年の出力
                            sheet_1.Cells(6 + i, 2) = now_year_val + i
                            sheet_1.Cells(6 + i, 3) = now_age_val + i
                        Next


                        ' The second block starts at row 56, matching the 11 + i row offset used
                        ' for indices 45 and up. Setting i to 44 after the age-100 row ends the
                        ' loop. At age 40 the rows run from age 85 at row 56 to age 100 at row 71.
                        ' If age + 45 is already above 100, all 45 rows are written.
                        For i As Integer = 0 To 44
                            '年の出力
                            sheet_1.Cells(56 + i, 2) = now_year_val + 45 + i
                            sheet_1.Cells(56 + i, 3) = now_age_val + 45 + i
                            '90歳の場合（初期値が45歳の場合）
                            If now_age_val + 45 + i = 100 Then i = 44
                        Next

                    End If
                    ' excel_max_year holds the current age and excel_begin_year the fixed end age
                    ' 100. Loops written as excel_max_year − excel_max_year To excel_begin_year −
                    ' excel_max_year therefore run from 0 to 100 − age; at age 40 that is indices
                    ' 0 to 60.
                    excel_max_year = now_age_val1
                    excel_begin_year = 100 '20131112 パラメータMAXを100歳に変更（表はデフォルト45行）
                    '------2014/02/19 ADD-----

                    Dim income_data(99) As Double
                    ' Every year array has 100 slots, indices 0 to 99. A year whose index falls
                    ' outside that range throws IndexOutOfRangeException, which ends the export
                    ' through the Catch below.
                    Dim go_dep_data(99) As Double
                    Dim go_dep_data_re_rate(99) As Double
                    Dim go_dep_data_flg(99) As Double
                    Dim go_dep_data_re(99) As Double
                    Dim go_dep_data_re_sum(99) As Double

                    Dim all_income_dt = All_income_tblTableAdapter.GetDataBy11(plan_sel_family_no.Text, sel_fami_pat_no.Text, "本人給与・事業収入(1)")
                    Dim All_incomeyear_tbl_dt = All_incomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)

                    ' Rows of the same year add into one slot because index = year − base year.
                    ' With base year B, a row for year B + 3 lands in income_data(3).
                    For i = 0 To All_incomeyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (All_incomeyear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = All_incomeyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        income_data(excel_row) = income_data(excel_row) + All_incomeyear_tbl_dt(i).values
                    Next

                    Dim all_income_dt2 = All_income_tblTableAdapter.GetDataBy11(plan_sel_family_no.Text, sel_fami_pat_no.Text, "配偶者給与・事業収入(1)")
                    ' Amounts from sum_val1 add into the same income_data slots as those from
                    ' sum_val, so only their combined total is kept.
                    Dim All_incomeyear_tbl_dt2 = All_incomeyear_tblTableAdapter.sum_val1(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)

                    For i = 0 To All_incomeyear_tbl_dt2.Rows.Count - 1
                        excel_sheet_no = (All_incomeyear_tbl_dt2(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = All_incomeyear_tbl_dt2(i).year - now_year_val   ''年によって配列のインデックスを求める
                        income_data(excel_row) = income_data(excel_row) + All_incomeyear_tbl_dt2(i).values
                    Next


                    ' Only row 0 of this result is read later, for re_interd_up_per, and only in
                    ' the growth branch of the interest loop.
                    Dim Increase_budget_in_dt = Increase_budget_in_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

                    Dim Oth_incomeyear_tblTAdapter = Oth_incomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)

                    ' Other income rows follow the same year-index rule and add into the shared
                    ' income_data total.
                    For i = 0 To Oth_incomeyear_tblTAdapter.Rows.Count - 1
                        excel_sheet_no = (Oth_incomeyear_tblTAdapter(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Oth_incomeyear_tblTAdapter(i).year - now_year_val   ''年によって配列のインデックスを求める
                        income_data(excel_row) = income_data(excel_row) + Oth_incomeyear_tblTAdapter(i).values
                    Next

                    ' This sum_val1 overload is filtered by a category text. The two calls, for
                    ' different categories, both add into income_data.
                    Dim Oth_incomeyear_tblTA2 = Oth_incomeyear_tblTableAdapter.sum_val1(plan_sel_family_no.Text, sel_fami_pat_no.Text, "企業年金", now_year_val, now_age_val_num)

                    For i = 0 To Oth_incomeyear_tblTA2.Rows.Count - 1
                        excel_sheet_no = (Oth_incomeyear_tblTA2(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Oth_incomeyear_tblTA2(i).year - now_year_val   ''年によって配列のインデックスを求める
                        income_data(excel_row) = income_data(excel_row) + Oth_incomeyear_tblTA2(i).values
                    Next

                    Dim Oth_incomeyear_tblTA3 = Oth_incomeyear_tblTableAdapter.sum_val1(plan_sel_family_no.Text, sel_fami_pat_no.Text, "私的年金", now_year_val, now_age_val_num)

                    For i = 0 To Oth_incomeyear_tblTA3.Rows.Count - 1
                        excel_sheet_no = (Oth_incomeyear_tblTA3(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Oth_incomeyear_tblTA3(i).year - now_year_val   ''年によって配列のインデックスを求める
                        income_data(excel_row) = income_data(excel_row) + Oth_incomeyear_tblTA3(i).values
                    Next

                    ' Row 0 of this table supplies the growth rates deposi_up_per1, 2 and 3. They
                    ' are read as percentages, so a value of 2 means ×1.02 in the balance
                    ' roll-forwards below.
                    Dim Increase_budget_dep_tblTAdapter = Increase_budget_dep_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

                    ' From_to rows are indexed by year value minus current age, not minus base
                    ' year. A row with flg = 1 is a single-year amount at one index. Any other flg
                    ' spreads the amount over every index from its start through 100 − age.
                    Dim From_to_tblTAdapter = From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "利子・配当・不動産")

                    For i = 0 To From_to_tblTAdapter.Rows.Count - 1
                        If From_to_tblTAdapter(i).flg = 1 Then
                            excel_sheet_no = (From_to_tblTAdapter(i).year - excel_max_year)   ''年によって配列のインデックスを求める
                            ' Storing the index itself marks the slot, and the later test
                            ' go_dep_data_flg(i) = i reads this mark. Because the array starts at
                            ' zero, slot 0 always reads as marked.
                            go_dep_data_flg(excel_sheet_no) = excel_sheet_no
                            go_dep_data(excel_sheet_no) = go_dep_data(excel_sheet_no) + From_to_tblTAdapter(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTAdapter(i).year - excel_max_year)     ''年によって配列のインデックスを求める
                            ' A recurring amount runs from its start index through 100 − age. At
                            ' age 40 and year 45 that is index 5 to 60.
                            Dim to_no As Integer = 100 - excel_max_year     '100 - 寿命
                            For go_dep_data_flg_cou = from_no To to_no
                                go_dep_data_flg(go_dep_data_flg_cou) = go_dep_data_flg_cou
                                go_dep_data(go_dep_data_flg_cou) = go_dep_data(go_dep_data_flg_cou) + From_to_tblTAdapter(i).val
                            Next
                        End If
                    Next

                    ' For each index in 0..100 − age, a marked slot keeps its From_to amount as
                    ' is. An unmarked slot takes go_dep_data(i) scaled by 1 + re_interd_up_per /
                    ' 100.
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        If go_dep_data_flg(i) = i Then
                            '利子・配当・不動産が対象あるか
                            go_dep_data_re(i) = go_dep_data(i)  '利子・配当・不動産の金額をセット
                        Else
                            'ない場合は増加設定テーブルから金額を求める
                            go_dep_data_re(i) = go_dep_data(i) * (1 + (Increase_budget_in_dt(0).re_interd_up_per / 100))
                        End If
                        ' Each index is visited once here, so the sum equals go_dep_data_re for
                        ' that slot.
                        go_dep_data_re_sum(i) = go_dep_data_re_sum(i) + go_dep_data_re(i)
                    Next

                    Dim Re_interdyear_tblTAdapter = Re_interdyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)

                    ' go_dep_data_re_rate is overwritten per row, so with several rows for one
                    ' year only the last one stays, while income_data adds them all.
                    For i = 0 To Re_interdyear_tblTAdapter.Rows.Count - 1
                        excel_sheet_no = (Re_interdyear_tblTAdapter(i).year - now_year_val)      ''年によって配列のインデックスを求める
                        excel_row = (Re_interdyear_tblTAdapter(i).year - now_year_val)   ''年によって配列のインデックスを求める
                        go_dep_data_re_rate(excel_sheet_no) = Re_interdyear_tblTAdapter(i).values
                        income_data(excel_row) = income_data(excel_row) + Re_interdyear_tblTAdapter(i).values
                    Next

                    ' The From_to interest amounts, indexed by year − age, are added slot by slot
                    ' into income_data, which is indexed by year − base year.
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        income_data(i) = income_data(i) + go_dep_data_re_sum(i)
                    Next
                    Dim Tmp_imcomeyear_tblTAdapter = Tmp_imcomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Tmp_imcomeyear_tblTAdapter.Rows.Count - 1
                        excel_sheet_no = (Tmp_imcomeyear_tblTAdapter(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Tmp_imcomeyear_tblTAdapter(i).year - now_year_val   ''年によって配列のインデックスを求める
                        income_data(excel_row) = income_data(excel_row) + Tmp_imcomeyear_tblTAdapter(i).values
                    Next

                    ' These two arrays keep two income kinds apart, while the same amounts are
                    ' also added into income_data.
                    Dim ano_imcome_data(99) As Double
                    Dim craft_imcome_data(99) As Double

                    Dim Ano_imcomeyear_tblTAdapter = Ano_imcomeyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Ano_imcomeyear_tblTAdapter.Rows.Count - 1
                        excel_row = Ano_imcomeyear_tblTAdapter(i).year - now_year_val   ''年によって配列のインデックスを求める
                        ano_imcome_data(excel_row) = ano_imcome_data(excel_row) + Ano_imcomeyear_tblTAdapter(i).values
                        income_data(excel_row) = income_data(excel_row) + Ano_imcomeyear_tblTAdapter(i).values
                    Next


                    ' aid_val counts as income here. The same Houseyear rows are read again
                    ' further down for the housing outgo.
                    Dim Houseyear_tblTAdapter = Houseyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Houseyear_tblTAdapter.Rows.Count - 1
                        excel_sheet_no = (Houseyear_tblTAdapter(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Houseyear_tblTAdapter(i).year - now_year_val   ''年によって配列のインデックスを求める
                        craft_imcome_data(excel_row) = craft_imcome_data(excel_row) + Houseyear_tblTAdapter(i).aid_val    '家賃収入（前期間）
                        income_data(excel_row) = income_data(excel_row) + Houseyear_tblTAdapter(i).aid_val    '家賃収入（前期間）
                    Next

                    ' Outgo totals use the same year − base year index as income_data. The net
                    ' amount for each year is income_data minus outgo_tot_data.
                    Dim outgo_tot_data(99) As Double
                    Dim Soc_ins_tblTAdapter = Soc_ins_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    Dim Soc_insyear_tblTAdapter = Soc_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    ' Each outgo table below follows one pattern: index = year − base year, and
                    ' values are added into outgo_tot_data(index).
                    For i = 0 To Soc_insyear_tblTAdapter.Rows.Count - 1
                        excel_sheet_no = (Soc_insyear_tblTAdapter(i).year - now_year_val)      ''年によって配列のインデックスを求める
                        excel_row = Soc_insyear_tblTAdapter(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Soc_insyear_tblTAdapter(i).value
                    Next

                    Dim Tax_tblTAdapter = Tax_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    Dim Taxyear_tblTAdapter = Taxyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Taxyear_tblTAdapter.Rows.Count - 1
                        ' This table's year field is named yaer; it is used the same way as year
                        ' elsewhere.
                        excel_sheet_no = (Taxyear_tblTAdapter(i).yaer - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Taxyear_tblTAdapter(i).yaer - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Taxyear_tblTAdapter(i).value

                    Next

                    Dim Increase_budget_pay_tblTAdapter = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
                    Dim Paymentyear_tbl_dt = Paymentyear_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    Dim outgo_data7(99) As Double
                    For i = 0 To Paymentyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Paymentyear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Paymentyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        ' outgo_data7 is indexed by sheet row (index + 6) and is assigned, not
                        ' added, so only the last row for a year stays. The outgo total adds every
                        ' row.
                        outgo_data7(excel_sheet_no) = Paymentyear_tbl_dt(i).values
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Paymentyear_tbl_dt(i).values
                    Next

                    Dim Second_lifyear_tbl_dt = Second_lifyear_tblTableAdapter.GetDataBy(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Second_lifyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Second_lifyear_tbl_dt(i).year - now_year_val) + 6   '年によって配列のインデックスを求める
                        excel_row = Second_lifyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Second_lifyear_tbl_dt(i).values
                    Next

                    ' Houseyear_tblTAdapter is reused from the income step, so no second query
                    ' runs. down_payment is added only when the column is not null, because
                    ' reading a null column of a typed row throws.
                    For i = 0 To Houseyear_tblTAdapter.Rows.Count - 1
                        excel_sheet_no = (Houseyear_tblTAdapter(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Houseyear_tblTAdapter(i).year - now_year_val   ''年によって配列のインデックスを求める
                        If Houseyear_tblTAdapter(i).Isdown_paymentNull = False Then
                            outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Houseyear_tblTAdapter(i).loan_val + Houseyear_tblTAdapter(i).house_oth + Houseyear_tblTAdapter(i).down_payment
                        Else
                            outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Houseyear_tblTAdapter(i).loan_val + Houseyear_tblTAdapter(i).house_oth
                        End If
                    Next
                    ' The remaining year tables each add their yearly values into outgo_tot_data
                    ' under the same index rule.
                    Dim Child_eduyear_tbl_dt = Child_eduyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Child_eduyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Child_eduyear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Child_eduyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Child_eduyear_tbl_dt(i).values
                    Next
                    Dim Child_maryear_tbl_dt = Child_maryear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Child_maryear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Child_maryear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Child_maryear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Child_maryear_tbl_dt(i).values
                    Next
                    Dim Durable_goodsyear_tbl_dt = Durable_goodsyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Durable_goodsyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Durable_goodsyear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Durable_goodsyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Durable_goodsyear_tbl_dt(i).values
                    Next
                    Dim Leisureyear_tbl_dt = Leisureyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Leisureyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Leisureyear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Leisureyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Leisureyear_tbl_dt(i).values
                    Next
                    Dim Loanyear_tbl_dt = Loanyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Loanyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Loanyear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Loanyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Loanyear_tbl_dt(i).values
                    Next
                    Dim Life_insyear_tbl_dt = Life_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Life_insyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Life_insyear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Life_insyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Life_insyear_tbl_dt(i).values
                    Next

                    Dim Damage_insyear_tbl_dt = Damage_insyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, now_year_val, now_age_val_num)
                    For i = 0 To Damage_insyear_tbl_dt.Rows.Count - 1
                        excel_sheet_no = (Damage_insyear_tbl_dt(i).year - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = Damage_insyear_tbl_dt(i).year - now_year_val   ''年によって配列のインデックスを求める
                        outgo_tot_data(excel_row) = outgo_tot_data(excel_row) + Damage_insyear_tbl_dt(i).values
                    Next

                    '------------------------------
                    Dim total_asset_data(99) As Double
                    ' These arrays hold the three balance series ①, ② and ③ and the ④ flows, all
                    ' indexed by year − age. Amounts from GetDataByTo are added into the _1 style
                    ' arrays, and amounts from GetDataByFrom are subtracted into the _2 style
                    ' arrays.
                    Dim deposit_data1_1(99) As Double
                    Dim deposit_data1_2(99) As Double
                    Dim deposit_data1(99) As Double
                    Dim deposit_data1_sum(99) As Double
                    Dim total_outgo_sum(99) As Double
                    Dim deposit_data2_1(99) As Double
                    Dim deposit_data2_2(99) As Double
                    Dim deposit_data2(99) As Double
                    Dim deposit_data2_sum(99) As Double
                    Dim asset_data_2_3(99) As Double
                    Dim asset_data_2_1_flg(99) As Double
                    Dim asset_data_2_2(99) As Double
                    Dim asset_data_sp1_sum(99) As Double
                    Dim asset_data_sp1(99) As Double
                    Dim asset_data_sp1_val(99) As Double
                    Dim deposit_data3_1(99) As Double
                    Dim deposit_data3_2(99) As Double
                    Dim deposit_data3(99) As Double
                    Dim deposit_data3_sum(99) As Double
                    Dim asset_data_sp2_sum(99) As Double
                    Dim asset_data_sp2(99) As Double
                    Dim asset_data_sp2_val(99) As Double
                    Dim asset_data_sp3_1_sum(99) As Double
                    Dim asset_data_sp3_1(99) As Double
                    Dim asset_data_sp3_1_val(99) As Double
                    Dim panel2_deposit_data3(99) As Double
                    Dim panel2_deposit_data3_1(99) As Double
                    Dim income_data_2_1(99) As Double
                    Dim income_data_2_2(99) As Double
                    Dim asset_data1_2_sum(99) As Double
                    Dim asset_data_sp3_2(99) As Double
                    Dim asset_data1_2(99) As Double
                    Dim panel2_deposit_data3_sum(99) As Double
                    Dim asset_data_sp3_3(99) As Double
                    Dim LoanBalanceSum(99) As Double
                    Dim total_outgo_sum2_1(99) As Double


                    ' Amounts for ① from GetDataByTo are added. A single-year row hits one index;
                    ' any other row hits every index from its start to 100 − age. At age 50, a
                    ' recurring row with year value 52 adds its val to indices 2 through 50.
                    Dim From_to_tblTableAdapter1 = From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "①")
                    For i = 0 To From_to_tblTableAdapter1.Rows.Count - 1
                        If From_to_tblTableAdapter1(i).flg = 1 Then
                            excel_sheet_no = (From_to_tblTableAdapter1(i).year - excel_max_year)   '年によって配列のインデックスを求める
                            deposit_data1_1(excel_sheet_no) = deposit_data1_1(excel_sheet_no) + From_to_tblTableAdapter1(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTableAdapter1(i).year - excel_max_year)     '年によって配列のインデックスを求める
                            Dim to_no As Integer = 100 - excel_max_year     '100 - 寿命
                            For x = from_no To to_no
                                deposit_data1_1(x) = deposit_data1_1(x) + From_to_tblTableAdapter1(i).val
                            Next
                        End If
                    Next

                    ' These amounts are stored as negatives, so adding deposit_data1_1 and
                    ' deposit_data1_2 later gives the net transfer for each index.
                    Dim From_to_tblTableAdapter2 = From_to_tblTableAdapter.GetDataByFrom(plan_sel_family_no.Text, sel_fami_pat_no.Text, "①")
                    For i = 0 To From_to_tblTableAdapter2.Rows.Count - 1
                        If From_to_tblTableAdapter2(i).flg = 1 Then
                            'パラメータがフラグの場合                       
                            excel_sheet_no = (From_to_tblTableAdapter2(i).year - excel_max_year)   '年によって配列のインデックスを求める
                            deposit_data1_2(excel_sheet_no) = deposit_data1_2(excel_sheet_no) - From_to_tblTableAdapter2(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTableAdapter2(i).year - excel_max_year)     '年によって配列のインデックスを求める
                            Dim to_no As Integer = 100 - excel_max_year     '100 - 寿命
                            For x = from_no To to_no
                                deposit_data1_2(x) = deposit_data1_2(x) - From_to_tblTableAdapter2(i).val
                            Next
                        End If
                    Next

                    ' ② follows the same pattern. It also marks each touched index in
                    ' asset_data_2_1_flg for the compounding loop below.
                    Dim From_to_tblTableAdapter3 = From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "②")

                    For i = 0 To From_to_tblTableAdapter3.Rows.Count - 1
                        If From_to_tblTableAdapter3(i).flg = 1 Then
                            excel_sheet_no = (From_to_tblTableAdapter3(i).year - excel_max_year)   '年によって配列のインデックスを求める
                            asset_data_2_1_flg(excel_sheet_no) = excel_sheet_no
                            deposit_data2_1(excel_sheet_no) = deposit_data2_1(excel_sheet_no) + From_to_tblTableAdapter3(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTableAdapter3(i).year - excel_max_year)     '年によって配列のインデックスを求める
                            Dim to_no As Integer = 100 - excel_max_year     '100 - 寿命
                            For x = from_no To to_no
                                deposit_data2_1(x) = deposit_data2_1(x) + From_to_tblTableAdapter3(i).val
                                asset_data_2_1_flg(x) = x
                            Next
                        End If
                    Next

                    ' GetDataByFrom rows for ② mark their indices in asset_data_sp1, which the
                    ' flat carry-forward loop below reads.
                    Dim From_to_tblTableAdapter4 = From_to_tblTableAdapter.GetDataByFrom(plan_sel_family_no.Text, sel_fami_pat_no.Text, "②")

                    For i = 0 To From_to_tblTableAdapter4.Rows.Count - 1
                        If From_to_tblTableAdapter4(i).flg = 1 Then
                            'パラメータがフラグの場合                           
                            excel_sheet_no = From_to_tblTableAdapter4(i).year - excel_max_year   '年によって配列のインデックスを求める            
                            asset_data_sp1(excel_sheet_no) = excel_sheet_no  '月額（ローン返済額）の年を保持            
                            deposit_data2_2(excel_sheet_no) = deposit_data2_2(excel_sheet_no) - From_to_tblTableAdapter4(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTableAdapter4(i).year - excel_max_year)    '年によって配列のインデックスを求める
                            Dim to_no As Integer = 100 - excel_max_year     '100 - 寿命
                            For x = from_no To to_no
                                deposit_data2_2(x) = deposit_data2_2(x) - From_to_tblTableAdapter4(i).val
                                asset_data_sp1(x) = x
                            Next
                        End If
                    Next

                    ' GetDataByTo rows for ③ mark asset_data_sp2, and GetDataByFrom rows for ③
                    ' mark asset_data_sp3_1.
                    Dim From_to_tblTableAdapter5 = From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "③")

                    For i = 0 To From_to_tblTableAdapter5.Rows.Count - 1
                        If From_to_tblTableAdapter5(i).flg = 1 Then
                            excel_sheet_no = (From_to_tblTableAdapter5(i).year - excel_max_year)   '年によって配列のインデックスを求める                        
                            asset_data_sp2(excel_sheet_no) = excel_sheet_no  '月額（金融資産運用額）の年を保持        
                            deposit_data3_1(excel_sheet_no) = deposit_data3_1(excel_sheet_no) + From_to_tblTableAdapter5(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTableAdapter5(i).year - excel_max_year)     '年によって配列のインデックスを求める
                            Dim to_no As Integer = 100 - excel_max_year    '100 - 寿命
                            For x = from_no To to_no
                                asset_data_sp2(x) = x
                                deposit_data3_1(x) = deposit_data3_1(x) + From_to_tblTableAdapter5(i).val
                            Next
                        End If
                    Next

                    Dim From_to_tblTableAdapter6 = From_to_tblTableAdapter.GetDataByFrom(plan_sel_family_no.Text, sel_fami_pat_no.Text, "③")

                    For i = 0 To From_to_tblTableAdapter6.Rows.Count - 1
                        If From_to_tblTableAdapter6(i).flg = 1 Then
                            excel_sheet_no = (From_to_tblTableAdapter6(i).year - excel_max_year)   '年によって配列のインデックスを求める               
                            asset_data_sp3_1(excel_sheet_no) = excel_sheet_no  '月額（投資用不動産）の年を保持
                            deposit_data3_2(excel_sheet_no) = deposit_data3_2(excel_sheet_no) - From_to_tblTableAdapter6(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTableAdapter6(i).year - excel_max_year)    '年によって配列のインデックスを求める
                            Dim to_no As Integer = 100 - excel_max_year   '100 - 寿命
                            For x = from_no To to_no
                                deposit_data3_2(x) = deposit_data3_2(x) - From_to_tblTableAdapter6(i).val
                                asset_data_sp3_1(x) = x
                            Next
                        End If
                    Next

                    ' ④ amounts have no starting balance. In the output they reach the sheet only
                    ' through the running total z in column 8.
                    Dim From_to_tblTableAdapter7 = From_to_tblTableAdapter.GetDataByTo(plan_sel_family_no.Text, sel_fami_pat_no.Text, "④")

                    For i = 0 To From_to_tblTableAdapter7.Rows.Count - 1
                        If From_to_tblTableAdapter7(i).flg = 1 Then
                            excel_sheet_no = (From_to_tblTableAdapter7(i).year - excel_max_year)   '年によって配列のインデックスを求める                        
                            asset_data_sp3_2(excel_sheet_no) = excel_sheet_no  '月額（家族教育資金の贈与額）の年を保持
                            panel2_deposit_data3(excel_sheet_no) = panel2_deposit_data3(excel_sheet_no) + From_to_tblTableAdapter7(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTableAdapter7(i).year - excel_max_year)     '年によって配列のインデックスを求める
                            Dim to_no As Integer = 100 - excel_max_year  '100 - 寿命
                            For x = from_no To to_no
                                asset_data_sp3_2(x) = x
                                panel2_deposit_data3(x) = panel2_deposit_data3(x) + From_to_tblTableAdapter7(i).val
                            Next
                        End If
                    Next

                    Dim From_to_tblTableAdapter8 = From_to_tblTableAdapter.GetDataByFrom(plan_sel_family_no.Text, sel_fami_pat_no.Text, "④")

                    For i = 0 To From_to_tblTableAdapter8.Rows.Count - 1
                        If From_to_tblTableAdapter8(i).flg = 1 Then
                            'パラメータがフラグの場合                      
                            excel_sheet_no = (From_to_tblTableAdapter8(i).year - excel_max_year)   '年によって配列のインデックスを求める                      
                            asset_data_sp3_3(excel_sheet_no) = excel_sheet_no  '月額（不足額の補填額）の年を保持           
                            panel2_deposit_data3_1(excel_sheet_no) = panel2_deposit_data3_1(excel_sheet_no) - From_to_tblTableAdapter8(i).val
                        Else
                            Dim from_no As Integer = (From_to_tblTableAdapter8(i).year - excel_max_year)     '年によって配列のインデックスを求める
                            Dim to_no As Integer = 100 - excel_max_year  '100 - 寿命
                            For x = from_no To to_no
                                asset_data_sp3_3(x) = x
                                panel2_deposit_data3_1(x) = panel2_deposit_data3_1(x) - From_to_tblTableAdapter8(i).val
                            Next
                        End If
                    Next

                    Dim kinyuu_sisa_data(99) As Double
                    ' Net cash flow for each year from the base year through the last year: income
                    ' minus outgo at index year − base year. Balance ① adds this amount in the
                    ' following year.
                    For i = now_year_val To now_age_val_num
                        excel_sheet_no = (i - now_year_val) + 6  '年によって配列のインデックスを求める
                        excel_row = i - now_year_val   '年によって配列のインデックスを求める
                        Dim kinyuu_sisa As Double = income_data(excel_row) - outgo_tot_data(excel_row)
                        kinyuu_sisa_data(excel_row) = kinyuu_sisa
                    Next

                    ' The stored amount is a Nullable(Of Integer). A Nothing result makes the
                    ' comparison Nothing, which If treats as false. A missing or non-positive
                    ' amount therefore starts the series at 0, plus any index-0 transfers.
                    Dim get_s_maxval As Nullable(Of Integer) = Fin_asset_tbl1TableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, "①")
                    If get_s_maxval > 0 Then
                        deposit_data1(0) = get_s_maxval
                        deposit_data1_sum(0) = get_s_maxval + deposit_data1_1(0) + deposit_data1_2(0)
                    Else
                        deposit_data1(0) = 0
                        deposit_data1_sum(0) = 0 + deposit_data1_1(0) + deposit_data1_2(0)
                    End If
                    ' Rolls ① forward. Slot k takes slot k − 1's total grown by deposi_up_per1
                    ' percent, plus slot k − 1's net cash flow, then adds slot k's transfers.
                    ' Example: a total of 1,000 at rate 2 with net 50 gives 1,000 × 1.02 + 50 =
                    ' 1,070; with transfers +100 and −30 the total becomes 1,140.
                    For i = now_year_val + 1 To now_age_val_num
                        excel_sheet_no = i - now_year_val  '年によって配列のインデックスを求める       
                        excel_row = excel_sheet_no - 1
                        Dim tsumitate_data As Double = deposit_data1_sum(excel_row) * (1 + (Increase_budget_dep_tblTAdapter(0).deposi_up_per1 / 100))
                        deposit_data1(excel_sheet_no) = tsumitate_data + kinyuu_sisa_data(excel_row)
                        deposit_data1_sum(excel_sheet_no) = deposit_data1(excel_sheet_no) + deposit_data1_1(excel_sheet_no) + deposit_data1_2(excel_sheet_no)
                    Next

                    Dim Fin_assetyear_tbl_dt2 = Fin_assetyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, now_year_val, now_age_val_num, 1)

                    '2段目
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        ' Each marked index i starts a compounding chain in asset_data_2_2: the ②
                        ' amount at i, grown by deposi_up_per2 percent at each later index. The
                        ' chains add into asset_data_2_3. Example: 100 at index 3 with rate 5
                        ' gives 100, 105 and 110.25 at indices 3 to 5.
                        If asset_data_2_1_flg(i) = i Then
                            For x = i To excel_begin_year - excel_max_year
                                If x = i Then
                                    asset_data_2_2(x) = deposit_data2_1(i)
                                Else
                                    asset_data_2_2(x) = asset_data_2_2(x - 1) * (1 + Increase_budget_dep_tblTAdapter(0).deposi_up_per2 / 100)
                                End If
                                asset_data_2_3(x) = asset_data_2_3(x) + asset_data_2_2(x)
                            Next
                        End If
                    Next

                    ' Each marked index carries its ② amount unchanged to every later index.
                    ' asset_data_sp1_sum(x) collects one entry per marked index at or before x.
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        If asset_data_sp1(i) = i Then
                            For x = i To excel_begin_year - excel_max_year
                                asset_data_sp1_val(x) = deposit_data2_2(i)
                                asset_data_sp1_sum(x) = asset_data_sp1_sum(x) + asset_data_sp1_val(x)
                            Next
                        End If
                    Next

                    ' The same Nothing-or-non-positive starting rule applies here as for ①.
                    Dim get_s_maxval2 As Nullable(Of Integer) = Fin_asset_tbl1TableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, "②")
                    If get_s_maxval2 > 0 Then
                        deposit_data2(0) = get_s_maxval2
                        deposit_data2_sum(0) = get_s_maxval2 + deposit_data2_1(0) + deposit_data2_2(0)
                    Else
                        deposit_data2(0) = 0
                        deposit_data2_sum(0) = 0 + deposit_data2_1(0) + deposit_data2_2(0)
                    End If
                    ' ② grows the previous total by deposi_up_per2 percent and adds this slot's
                    ' transfers. Unlike ①, it adds no net cash flow, and the total equals the
                    ' balance. Example: 500 at rate 4 with +20 gives 540.
                    For i = now_year_val + 1 To now_age_val_num
                        excel_sheet_no = i - now_year_val  '年によって配列のインデックスを求める       
                        excel_row = excel_sheet_no - 1
                        Dim tsumitate_data As Double = deposit_data2_sum(excel_row) * (1 + (Increase_budget_dep_tblTAdapter(0).deposi_up_per2 / 100))
                        deposit_data2(excel_sheet_no) = tsumitate_data + deposit_data2_1(excel_sheet_no) + deposit_data2_2(excel_sheet_no)
                        deposit_data2_sum(excel_sheet_no) = deposit_data2(excel_sheet_no)
                    Next

                    Dim Fin_assetyear_tbl_dt3 = Fin_assetyear_tblTableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, now_year_val, now_age_val_num, 1)

                    ' For each marked index i, asset_data_sp2_val holds the ③ amount at i from i
                    ' onward. asset_data1_2 holds its deposi_up_per3 percent yield from i + 1
                    ' onward, and 0 at i itself. Both sums collect every chain.
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        If asset_data_sp2(i) = i Then
                            For x = i To excel_begin_year - excel_max_year
                                If x = i Then
                                    asset_data_sp2_val(x) = deposit_data3_1(i)
                                    asset_data1_2(x) = 0
                                Else
                                    asset_data_sp2_val(x) = deposit_data3_1(i)
                                    asset_data1_2(x) = deposit_data3_1(i) * (Increase_budget_dep_tblTAdapter(0).deposi_up_per3 / 100)
                                End If
                                asset_data_sp2_sum(x) = asset_data_sp2_sum(x) + asset_data_sp2_val(x)
                                asset_data1_2_sum(x) = asset_data1_2_sum(x) + asset_data1_2(x)
                            Next
                        End If
                    Next

                    ' ③ amounts from GetDataByFrom are carried flat from each marked index onward
                    ' and summed into asset_data_sp3_1_sum.
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        If asset_data_sp3_1(i) = i Then
                            For x = i To excel_begin_year - excel_max_year
                                asset_data_sp3_1_val(x) = deposit_data3_2(i)
                                asset_data_sp3_1_sum(x) = asset_data_sp3_1_sum(x) + asset_data_sp3_1_val(x)
                            Next
                        End If

                        ' These values are assigned, not added. For each x, the latest marked ④
                        ' index at or before x decides LoanBalanceSum(x) and
                        ' panel2_deposit_data3_sum(x).
                        If asset_data_sp3_3(i) = i Then
                            For x = i To excel_begin_year - excel_max_year
                                LoanBalanceSum(x) = panel2_deposit_data3_1(i)
                                panel2_deposit_data3_sum(x) = LoanBalanceSum(x)
                            Next
                        End If
                    Next

                    ' The same starting rule applies for ③. In both branches the yield and
                    ' running-total arrays start at 0, so index 0 writes 0 in column 8.
                    Dim get_s_maxval3 As Nullable(Of Integer) = Fin_asset_tbl1TableAdapter.sum_val(plan_sel_family_no.Text, sel_fami_pat_no.Text, "③")
                    If get_s_maxval3 > 0 Then
                        deposit_data3(0) = get_s_maxval3
                        deposit_data3_sum(0) = get_s_maxval3 + deposit_data3_1(0) + deposit_data3_2(0)
                        income_data_2_1(0) = 0
                        income_data_2_2(0) = 0
                        total_outgo_sum2_1(0) = 0
                    Else
                        deposit_data3(0) = 0
                        deposit_data3_sum(0) = 0 + deposit_data3_1(0) + deposit_data3_2(0)
                        income_data_2_1(0) = 0
                        income_data_2_2(0) = 0
                        total_outgo_sum2_1(0) = 0
                    End If

                    ' z is the running total written to column 8. It starts at 0 and is never
                    ' reset inside the loop.
                    Dim z As Double
                    ' ③ is not grown in place. Slot k takes slot k − 1's total plus this slot's
                    ' transfers. The deposi_up_per3 yield on the previous total goes into
                    ' income_data_2_1 and z instead. Example: a previous total of 2,000 at rate 3
                    ' gives a yield of 60, while the balance stays 2,000 before transfers.
                    For i = now_year_val + 1 To now_age_val_num
                        excel_sheet_no = i - now_year_val  '年によって配列のインデックスを求める       
                        excel_row = excel_sheet_no - 1
                        Dim tsumitate_data1_1 As Double = deposit_data3_sum(excel_row)
                        Dim tsumitate_data1_2 As Double = deposit_data3_sum(excel_row) * (Increase_budget_dep_tblTAdapter(0).deposi_up_per3 / 100)
                        deposit_data3(excel_sheet_no) = tsumitate_data1_1 + deposit_data3_1(excel_sheet_no) + deposit_data3_2(excel_sheet_no)
                        income_data_2_1(excel_sheet_no) = tsumitate_data1_2
                        deposit_data3_sum(excel_sheet_no) = deposit_data3(excel_sheet_no)
                        income_data_2_2(excel_sheet_no) = income_data_2_1(excel_sheet_no)
                        ' z adds the yield plus both ④ amounts at index k, so column 8 shows
                        ' cumulative values, not yearly ones.
                        z = z + tsumitate_data1_2 + panel2_deposit_data3(excel_sheet_no) + panel2_deposit_data3_1(excel_sheet_no)
                        total_outgo_sum2_1(excel_sheet_no) = z
                    Next

                    ' Indices below 45 go to row 6 + i and the rest to row 11 + i, so index 45
                    ' lands on row 56 beside the second year block. At age 40, the 0..60 range
                    ' fills rows 6–50 and 56–71.
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        If i < 45 Then
                            sheet_1.Cells(6 + i, 5) = deposit_data1_sum(i)
                        Else
                            sheet_1.Cells(11 + i, 5) = deposit_data1_sum(i)
                        End If
                    Next

                    ' Column 6 takes the ② total per index, with the same row split.
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        If i < 45 Then
                            sheet_1.Cells(6 + i, 6) = deposit_data2_sum(i)
                        Else
                            sheet_1.Cells(11 + i, 6) = deposit_data2_sum(i)

                        End If

                    Next

                    ' Column 7 takes the ③ balance and column 8 the running total z, with the same
                    ' row split.
                    For i = excel_max_year - excel_max_year To excel_begin_year - excel_max_year
                        If i < 45 Then
                            sheet_1.Cells(6 + i, 7) = deposit_data3_sum(i)
                            sheet_1.Cells(6 + i, 8) = total_outgo_sum2_1(i)
                        Else
                            sheet_1.Cells(11 + i, 7) = deposit_data3_sum(i)
                            sheet_1.Cells(11 + i, 8) = total_outgo_sum2_1(i)
                        End If
                    Next

                    ' Column 4 gets income minus outgo for each year. It is computed the same way
                    ' as kinyuu_sisa_data and placed with the same row split.
                    For i = now_year_val To now_age_val_num
                        excel_sheet_no = i - now_year_val
                        Dim kinyuu_sisa1 As Double = income_data(excel_sheet_no) - outgo_tot_data(excel_sheet_no)
                        If excel_sheet_no < 45 Then
                            sheet_1.Cells(6 + excel_sheet_no, 4) = kinyuu_sisa1
                        Else
                            sheet_1.Cells(11 + excel_sheet_no, 4) = kinyuu_sisa1
                        End If
                    Next

                    ' Alerts are off only around SaveAs, so writing over an earlier output does not
                    ' stop on an overwrite prompt.
                    excel_app.DisplayAlerts = False
                    ' The save runs before Visible is set, so the file on disk holds the filled
                    ' values whatever the user does in Excel afterwards.
                    sheet_1.SaveAs(apPath & "\output\flow_stock.xls")
                    excel_app.DisplayAlerts = True

                    '-------------------------------------------------------
                    'EXCELを表示する
                    excel_app.Visible = True

                    '-------------------------------------------------------
                    'EXCELが終了するまで待つ

                    Dim sd As String = book_.Name.ToString()
                    ' Polls the workbook name every 500 ms and calls DoEvents so this form keeps
                    ' handling its messages while Excel is open. The loop ends when the name
                    ' reads empty or the book can no longer be read.
                    Do Until sd = ""
                        Try
                            sd = book_.Name.ToString()
                        Catch comEx As System.Runtime.InteropServices.COMException
                            sd = ""
                        End Try
                        Application.DoEvents()  '他のイベントを処理する
                        System.Threading.Thread.Sleep(500)
                    Loop
                    '-------------------------------------------------------
                Catch ex As Exception
                    ' Failures from the queries, from an out-of-range year index or from Excel
                    ' itself end up here. If the failure comes before SaveAs, no output file is
                    ' written.
                    MsgBox(ex.Message)
                Finally
                    ' Runs once the wait loop ends or after the message box, matching the call at
                    ' the start of the handler.
                    obj.ExcelKill()
                End Try
            End With
        End With

    End Sub

End Class
