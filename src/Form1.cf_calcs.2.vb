Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "反映 生きているプラン"

    ''' <summary>
    ''' 金融商品（fin_assetyear_tbl、pat_flg 1）：商品ごとに基準年から最終年までの残高（values）とその年の利息
    ''' （interest）。基準年は今の残高 balance（無い時は預入額 deposit_amount）、翌年からは前年の残高に金利 rate
    ''' （％）の利息を足す。満期 maturity の年を過ぎると利息は付かない。
    ''' </summary>
    Private Sub cf_fin_asset()
        ' Each method in this region keeps one order: cf_del gets the year table's name, rows
        ' collect in a new typed DataTable, and cf_save receives that table once, after all source
        ' rows.
        cf_del("fin_assetyear_tbl")
        Dim dt As New moneyDataSet.fin_assetyear_tblDataTable
        For Each r As DataRow In cf_rows("fin_asset_tbl").Rows
            ' Only a null balance falls back to deposit_amount; a stored zero balance stays zero.
            Dim bal As Double = cf_val(r, "balance")
            If IsDBNull(r("balance")) Then bal = cf_val(r, "deposit_amount")
            ' bal carries from year to year, so interest compounds: balance 100 at rate 2 gives
            ' 100 with interest 0 in the base year, then 102 (interest 2), then 104.04 (interest
            ' 2.04).
            For y As Integer = cf_base To cf_end
                Dim interest As Double = 0
                ' A maturity of 0 means interest every year after the base; otherwise interest
                ' runs through the maturity year inclusive. With base 2020 and maturity 2022,
                ' interest is added in 2021 and 2022, and from 2023 the balance stays flat.
                If y > cf_base And (cf_val(r, "maturity") = 0 Or y <= cf_val(r, "maturity")) Then
                    interest = bal * cf_val(r, "rate") / 100
                End If
                bal = bal + interest
                ' One row is written for every year from cf_base to cf_end, including years after
                ' maturity, each with the flag 1.
                cf_db.insert_fi(dt, cf_val(r, "fin_asset_no"), y, bal, interest, 1)
            Next
        Next
        cf_save(Fin_assetyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 住宅ローン以外のローン（loanyear_tbl）：ローンごとの年間返済額。
    ''' </summary>
    Private Sub cf_loan()
        ' Rows come only from what cf_repay returns, so a loan missing either repayment year
        ' writes nothing.
        cf_del("loanyear_tbl")
        Dim dt As New moneyDataSet.loanyear_tblDataTable
        For Each r As DataRow In cf_rows("loan_tbl").Rows
            For Each kv As KeyValuePair(Of Integer, Double) In cf_repay(r)
                cf_db.insert_lo(dt, cf_val(r, "loan_no"), cf_str(r, "loan_mno"), kv.Key, kv.Value)
            Next
        Next
        cf_save(Loanyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' ローンの返済：返済開始年 repay_start から返済終了年 repay_end まで（基準年より前は除く）、毎年の返済額。
    ''' 年間返済額 annual_pay があればその額、無ければ借入額 original_loan と金利 borrow_rate（％）から住宅と
    ''' 同じ式で求める（元利均等は Pmt、元金均等は元金÷年数＋残高×金利）。
    ''' </summary>
    Private Function cf_repay(ByVal r As DataRow) As Dictionary(Of Integer, Double)
        Dim vals As New Dictionary(Of Integer, Double)
        If IsDBNull(r("repay_start")) Or IsDBNull(r("repay_end")) Then
            Return vals
        End If
        Dim sta_year As Integer = cf_val(r, "repay_start")
        Dim end_year As Integer = cf_val(r, "repay_end")
        ' Both ends count: 2020 to 2024 gives 5 years. If repay_end is before repay_start the loop
        ' body never runs and the dictionary stays empty.
        Dim years As Integer = end_year - sta_year + 1
        Dim rate As Double = cf_val(r, "borrow_rate") / 100
        Dim loan As Double = cf_val(r, "original_loan")
        For y As Integer = sta_year To end_year
            Dim pay As Double
            ' A nonzero annual_pay overrides both formulas; zero is treated as no entry.
            If cf_val(r, "annual_pay") <> 0 Then
                pay = cf_val(r, "annual_pay")
            ElseIf cf_str(r, "repayment_mno") = "元金均等" Then
                ' Principal falls by loan/years each year and interest is charged on what remains:
                ' 1,000,000 over 5 years at 2% gives 220,000, then 216,000, down to 204,000 in the
                ' last year.
                pay = loan / years + (loan - loan / years * (y - sta_year)) * rate
            Else
                ' Any repayment_mno other than the exact text 元金均等 gets the level payment; passing
                ' -loan as the present value makes Pmt positive, and with rate 0 it equals
                ' loan/years.
                pay = Pmt(rate, years, -loan, 0, DueDate.EndOfPeriod)
            End If
            ' The schedule is walked from repay_start so the principal-equal formula sees the
            ' right remaining balance, but only years from cf_base are kept; a loan started
            ' earlier shows just its later payments.
            If y >= cf_base Then
                vals(y) = pay
            End If
        Next
        Return vals
    End Function

    ''' <summary>
    ''' 生命保険（life_insyear_tbl）：保険ごとに契約年 cont_year から払込期間 payment_period 年の間（基準年より前は
    ''' 除く）、毎年の年間保険料 annual_premium。
    ''' </summary>
    Private Sub cf_life_ins()
        ' Same pattern as cf_loan, with cf_premium supplying the years and the insured person
        ' stored on each row.
        cf_del("life_insyear_tbl")
        Dim dt As New moneyDataSet.life_insyear_tblDataTable
        For Each r As DataRow In cf_rows("life_ins_tbl").Rows
            For Each kv As KeyValuePair(Of Integer, Double) In cf_premium(r)
                cf_db.insert_li(dt, cf_val(r, "life_ins_no"), cf_str(r, "insure_fs_no"), kv.Key, kv.Value)
            Next
        Next
        cf_save(Life_insyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 損害保険（damage_insyear_tbl）：生命保険と同じく、払込期間の毎年の年間保険料。
    ''' </summary>
    Private Sub cf_damage_ins()
        cf_del("damage_insyear_tbl")
        Dim dt As New moneyDataSet.damage_insyear_tblDataTable
        For Each r As DataRow In cf_rows("damage_ins_tbl").Rows
            ' cf_premium is shared with cf_life_ins, so a change to its year rule affects both
            ' insurance tables.
            For Each kv As KeyValuePair(Of Integer, Double) In cf_premium(r)
                cf_db.insert_da(dt, cf_val(r, "damage_ins_no"), cf_str(r, "insure_fs_no"), kv.Key, kv.Value)
            Next
        Next
        cf_save(Damage_insyear_tblTableAdapter, dt)
    End Sub

    '保険料：cont_year から cont_year + payment_period - 1 年まで（基準年から）、毎年 annual_premium
    Private Function cf_premium(ByVal r As DataRow) As Dictionary(Of Integer, Double)
        Dim vals As New Dictionary(Of Integer, Double)
        ' All three fields are required; a null in any one yields no rows, while a zero premium
        ' still writes rows of 0.
        If IsDBNull(r("cont_year")) Or IsDBNull(r("payment_period")) Or IsDBNull(r("annual_premium")) Then
            Return vals
        End If
        Dim cont_s As Integer = cf_val(r, "cont_year")
        ' Example: cont_year 2018 with payment_period 10 covers 2018 to 2027; with cf_base 2021
        ' only 2021 to 2027 are kept, seven entries. A period of 0 makes cont_e smaller than
        ' cont_s and nothing is returned.
        Dim cont_e As Integer = cont_s + cf_val(r, "payment_period") - 1
        For y As Integer = cont_s To cont_e
            If y >= cf_base Then
                vals(y) = cf_val(r, "annual_premium")
            End If
        Next
        Return vals
    End Function

    ''' <summary>
    ''' 給与・事業所得（all_incomeyear_tbl）：収入ごとに、その人（all_in_fs_no）の開始年齢から終了年齢までの
    ''' 各年、年収 disp_income をその収入の上昇率 growth_rate で基準年から上げた額。
    ''' </summary>
    Private Sub cf_all_income()
        cf_del("all_incomeyear_tbl")
        Dim dt As New moneyDataSet.all_incomeyear_tblDataTable
        For Each r As DataRow In cf_rows("all_income_tbl").Rows
            ' A null disp_income skips the row entirely; a zero income still goes to cf_span.
            If Not IsDBNull(r("disp_income")) Then
                ' The growth rate comes from the income row itself, whereas the other income kinds
                ' below take a shared rate from cf_in; the age-to-year mapping and the raising are
                ' left to cf_span.
                For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "all_in_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "disp_income"), cf_val(r, "growth_rate"))
                    cf_db.insert_all(dt, cf_val(r, "all_income_no"), cf_str(r, "all_in_type_no"), cf_str(r, "all_in_fs_no"), kv.Key, kv.Value)
                Next
            End If
        Next
        cf_save(All_incomeyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 雑所得（oth_incomeyear_tbl）：開始年齢から終了年齢までの各年、disp_income を種類ごとの上昇率で上げた額
    ''' （企業年金は oth_inc_up_per2、私的年金は oth_inc_up_per3、公的年金ほかは oth_inc_up_per1）。
    ''' </summary>
    Private Sub cf_oth_income()
        cf_del("oth_incomeyear_tbl")
        Dim dt As New moneyDataSet.oth_incomeyear_tblDataTable
        For Each r As DataRow In cf_rows("oth_income_tbl").Rows
            If Not IsDBNull(r("disp_income")) Then
                Dim per As Double
                ' The type is matched as exact text, so any other value, including an empty one,
                ' uses oth_inc_up_per1.
                If cf_str(r, "oth_in_type_no") = "企業年金" Then
                    per = cf_val(cf_in, "oth_inc_up_per2")
                ElseIf cf_str(r, "oth_in_type_no") = "私的年金" Then
                    per = cf_val(cf_in, "oth_inc_up_per3")
                Else
                    per = cf_val(cf_in, "oth_inc_up_per1")
                End If
                For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "oth_in_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "disp_income"), per)
                    cf_db.insert_oth(dt, cf_val(r, "oth_income_no"), cf_str(r, "oth_in_type_no"), cf_str(r, "oth_in_fs_no"), kv.Key, kv.Value)
                Next
            End If
        Next
        cf_save(Oth_incomeyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 利子・配当・不動産所得（re_interdyear_tbl）：開始年齢から終了年齢までの各年、disp_income を
    ''' re_interd_up_per で上げた額。
    ''' </summary>
    Private Sub cf_reint()
        cf_del("re_interdyear_tbl")
        Dim dt As New moneyDataSet.re_interdyear_tblDataTable
        For Each r As DataRow In cf_rows("re_interd_tbl").Rows
            If Not IsDBNull(r("disp_income")) Then
                ' re_interd_up_per is read from cf_in, so every row of this kind grows at the same
                ' rate.
                For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "re_interd_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "disp_income"), cf_val(cf_in, "re_interd_up_per"))
                    cf_db.insert_rei(dt, cf_val(r, "re_interd_no"), cf_str(r, "re_interd_mno"), cf_str(r, "re_interd_fs_no"), kv.Key, kv.Value)
                Next
            End If
        Next
        cf_save(Re_interdyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 一時的な所得（tmp_imcomeyear_tbl）：開始年齢から終了年齢までの各年、disp_income を tmp_inc_up_per で
    ''' 上げた額。
    ''' </summary>
    Private Sub cf_tmp_income()
        ' Same shape as cf_reint; only the tables, the adapter and the cf_in rate field differ.
        cf_del("tmp_imcomeyear_tbl")
        Dim dt As New moneyDataSet.tmp_imcomeyear_tblDataTable
        For Each r As DataRow In cf_rows("tmp_imcome_tbl").Rows
            If Not IsDBNull(r("disp_income")) Then
                For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "tmp_imcome_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "disp_income"), cf_val(cf_in, "tmp_inc_up_per"))
                    cf_db.insert_tmp(dt, cf_val(r, "tmp_imcome_no"), cf_str(r, "tmp_income_mno"), cf_str(r, "tmp_imcome_fs_no"), kv.Key, kv.Value)
                Next
            End If
        Next
        cf_save(Tmp_imcomeyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' その他所得（ano_imcomeyear_tbl）：開始年齢から終了年齢までの各年、disp_income を ano_inc_up_per で
    ''' 上げた額。
    ''' </summary>
    Private Sub cf_ano_income()
        cf_del("ano_imcomeyear_tbl")
        Dim dt As New moneyDataSet.ano_imcomeyear_tblDataTable
        For Each r As DataRow In cf_rows("ano_imcome_tbl").Rows
            If Not IsDBNull(r("disp_income")) Then
                For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "ano_imcome_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "disp_income"), cf_val(cf_in, "ano_inc_up_per"))
                    ' This kind stores ano_imcome_name where the other incomes store a type or
                    ' master value.
                    cf_db.insert_ano(dt, cf_val(r, "ano_imcome_no"), cf_str(r, "ano_imcome_name"), cf_str(r, "ano_imcome_fs_no"), kv.Key, kv.Value)
                Next
            End If
        Next
        cf_save(Ano_imcomeyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 社会保険（soc_insyear_tbl）：その人（soc_ins_fs_no）の開始年齢から終了年齢までの各年、保険料 soc_ins_val
    ''' を growth_rate で上げた額。
    ''' </summary>
    Private Sub cf_soc_ins()
        ' Like cf_all_income the rate comes from each row, but insert_so receives only the number,
        ' year and value, not the person.
        cf_del("soc_insyear_tbl")
        Dim dt As New moneyDataSet.soc_insyear_tblDataTable
        For Each r As DataRow In cf_rows("soc_ins_tbl").Rows
            If Not IsDBNull(r("soc_ins_val")) Then
                For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "soc_ins_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "soc_ins_val"), cf_val(r, "growth_rate"))
                    cf_db.insert_so(dt, cf_val(r, "soc_ins_no"), kv.Key, kv.Value)
                Next
            End If
        Next
        cf_save(Soc_insyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 税金（taxyear_tbl）：その人（tax_fs_no）の開始年齢から終了年齢までの各年、税額 tax_val を growth_rate で
    ''' 上げた額。
    ''' </summary>
    Private Sub cf_tax()
        cf_del("taxyear_tbl")
        Dim dt As New moneyDataSet.taxyear_tblDataTable
        For Each r As DataRow In cf_rows("tax_tbl").Rows
            If Not IsDBNull(r("tax_val")) Then
                ' Same as cf_soc_ins with tax_val in place of soc_ins_val; insert_tax likewise
                ' gets no person.
                For Each kv As KeyValuePair(Of Integer, Double) In cf_span(cf_str(r, "tax_fs_no"), cf_val(r, "start_age"), cf_val(r, "end_age"), cf_val(r, "tax_val"), cf_val(r, "growth_rate"))
                    cf_db.insert_tax(dt, cf_val(r, "tax_no"), kv.Key, kv.Value)
                Next
            End If
        Next
        cf_save(Taxyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 基本となる生活費（paymentyear_tbl）：payment_tbl の6項目（食費・水道光熱費・通信費・日用品・医療費・
    ''' 使途不明金）の合計を年額とし、基準年から最終年まで生活費の上昇率 payment_up_per で上げた額。
    ''' </summary>
    Private Sub cf_payment()
        cf_del("paymentyear_tbl")
        Dim dt As New moneyDataSet.paymentyear_tblDataTable
        For Each r As DataRow In cf_rows("payment_tbl").Rows
            Dim pay_all As Double = cf_val(r, "food_budget") + cf_val(r, "utilities_cost") + cf_val(r, "line_news_cost") _
                                  + cf_val(r, "conv_goods_cost") + cf_val(r, "medical_cost") + cf_val(r, "unexplained_cost")
            ' A row whose six items sum to 0 writes nothing at all.
            If pay_all <> 0 Then
                ' Unlike the income methods this covers every year from cf_base to cf_end, not an
                ' age range; cf_up gets the base-year total each time, so each year is computed
                ' from pay_all rather than from the previous year's value.
                For y As Integer = cf_base To cf_end
                    cf_db.insert_pay(dt, cf_val(r, "payment_no"), y, cf_up(pay_all, cf_val(cf_pay, "payment_up_per"), y))
                Next
            End If
        Next
        cf_save(Paymentyear_tblTableAdapter, dt)
    End Sub

#End Region

End Class
