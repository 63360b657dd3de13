Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "反映 ライフイベント（生きているプランと4つのパターン）"

    ' k は 0 が生きているプラン、1 本人万が一・2 配偶者万が一・3 本人就労不能・4 配偶者就労不能。

    ''' <summary>
    ''' 住宅（houseyear_tbl / eme_houseyear_tbl）：住宅ごとに基準年から最終年まで（本人万が一は配偶者が100歳に
    ''' なる年まで）。予定年 P（基準年＋sche_year）より前は今の住居費、購入する住宅（予定額 sche_val が 0 より大きい）
    ''' は P から返済年数 pay_year の間、借入額（予定額−頭金）の年間返済額 loan_val（元利均等は Pmt、元金均等は
    ''' 元金÷年数＋残高×金利、もしもの時は残存率 mortgage_rem_rate（％）を掛ける）、P の年に頭金 down_payment と
    ''' 援助額 aid_val、P から保険料 insurance と駐車場代・共益費 pf_ce_all（住宅の上昇率で上げる）、P の翌年から
    ''' 固定資産税 property_tax。購入しない住宅は最後まで住居費、維持費は P から。住居費は生きているプランでは
    ''' house_val、もしもの時は賃料 rent＋住宅費 housing_costs で、住宅の上昇率 housing_up_per で上げる。
    ''' house_oth は住居費と維持費の合計、house_all はその年の住宅費（loan_val＋house_oth＋頭金）。
    ''' </summary>
    Private Sub cf_house(ByVal k As Integer)
        ' The housing rate is read once and raises both the pre-purchase housing cost and the
        ' parking and common fees.
        Dim per As Double = cf_val(cf_pay, "housing_up_per")
        Dim rows As DataTable
        Dim dt As DataTable
        ' last defaults to cf_end. For pattern 1 it becomes the spouse's age-100 year when that
        ' year exists, which can be earlier or later than cf_end.
        Dim last As Integer = cf_end
        If k = 0 Then
            cf_del("houseyear_tbl")
            rows = cf_rows("house_tbl")
            dt = New moneyDataSet.houseyear_tblDataTable
        Else
            ' The delete is limited to pattern k, so rows for the other patterns stay in the
            ' table.
            cf_del("eme_houseyear_tbl", "emergency_no", k)
            rows = cf_rows("eme_house_tbl", "emergency_pat_no", k)
            dt = New moneyDataSet.eme_houseyear_tblDataTable
            If k = 1 And CInt(family_age_status_r("配偶者", 100)) <> 0 Then
                last = CInt(family_age_status_r("配偶者", 100))
            End If
        End If

        For Each r As DataRow In rows.Rows
            If IsDBNull(r("house_no")) Then Continue For
            ' Example: with base year 2025 and sche_year 3, P is 2028.
            Dim p As Integer = cf_base + cf_val(r, "sche_year")
            Dim buy As Boolean = cf_val(r, "sche_val") > 0
            Dim rent As Double
            If k = 0 Then
                rent = cf_val(r, "house_val")
            Else
                rent = cf_val(r, "rent") + cf_val(r, "housing_costs")
            End If
            Dim down_payment As Double = cf_val(r, "down_payment")
            Dim loan As Double = cf_val(r, "sche_val") - down_payment
            Dim pay_year As Integer = cf_val(r, "pay_year")
            ' The rate is entered as a percentage, so 1.5 becomes 0.015.
            Dim rate As Double = cf_val(r, "interest_rate") / 100
            Dim equal_principal As Boolean = cf_str(r, "house_rep_mno") = "元金均等"

            For y As Integer = cf_base To last
                Dim loan_val As Double = 0
                Dim down_val As Double = 0
                Dim aid_val As Double = 0
                Dim insurance As Double = 0
                Dim property_tax As Double = 0
                Dim pf_ce_all As Double = 0
                Dim house_oth As Double = 0
                ' Before P every house pays the housing cost. A house that is not bought keeps
                ' paying it in every year up to last.
                If y < p Or Not buy Then
                    house_oth = cf_up(rent, per, y)
                End If
                If y >= p Then
                    insurance = cf_val(r, "insurance")
                    pf_ce_all = cf_up(cf_val(r, "parking_fees") + cf_val(r, "common_expenses"), per, y)
                    ' For a purchase, property tax starts the year after P. For a house not
                    ' bought, it starts at P.
                    If y > p Or Not buy Then
                        property_tax = cf_val(r, "property_tax")
                    End If
                End If
                If buy Then
                    If y = p Then
                        down_val = down_payment
                        aid_val = cf_val(r, "aid_val")
                    End If
                    ' Repayment covers P to P+pay_year−1. With pay_year = 0 this range is empty,
                    ' so the division below never runs.
                    If y >= p And y < p + pay_year Then
                        If equal_principal Then
                            ' Example with loan 3000, pay_year 10 and rate 0.01: in year P the
                            ' payment is 300 + 3000×0.01 = 330, and in P+1 it is 300 + 2700×0.01 =
                            ' 327.
                            loan_val = loan / pay_year + (loan - loan / pay_year * (y - p)) * rate
                        ElseIf cf_str(r, "house_rep_mno") = "元利均等" Then
                            ' Passing −loan makes Pmt return a positive, fixed yearly payment, due
                            ' at the end of each period.
                            loan_val = Pmt(rate, pay_year, -loan, 0, DueDate.EndOfPeriod)
                        End If
                        ' AndAlso means mortgage_rem_rate is read only in the patterns. A null
                        ' leaves the payment as it is; 50 halves it, and 0 removes it.
                        If k > 0 AndAlso Not IsDBNull(r("mortgage_rem_rate")) Then
                            loan_val = cf_val(r, "mortgage_rem_rate") * loan_val / 100
                        End If
                    End If
                End If
                house_oth = house_oth + pf_ce_all + property_tax + insurance
                ' aid_val is not part of house_all. The test below still writes a row when aid
                ' alone is nonzero.
                Dim house_all As Double = loan_val + house_oth + down_val
                If house_all <> 0 Or aid_val <> 0 Then
                    If k = 0 Then
                        cf_db.insert_hou(dt, y, loan_val, insurance, pf_ce_all, property_tax, aid_val, house_all, house_oth, cf_val(r, "house_no"), down_val)
                    Else
                        cf_db.insert_ehou(dt, y, loan_val, insurance, pf_ce_all, property_tax, aid_val, house_all, house_oth, cf_val(r, "house_no"), k, down_val)
                    End If
                End If
            Next
        Next

        If k = 0 Then
            cf_save(Houseyear_tblTableAdapter, dt)
        Else
            cf_save(Eme_houseyear_tblTableAdapter, dt)
        End If
    End Sub

    ''' <summary>
    ''' 耐久消費財（durable_goodsyear_tbl / eme_durable_goodsyear_tbl）：購入ごとの額。
    ''' </summary>
    Private Sub cf_durable(ByVal k As Integer)
        ' Both branches use the same cf_buy schedule and the same rate; they differ only in the
        ' source rows, the target tables and the k column.
        Dim per As Double = cf_val(cf_pay, "durable_goods_ip_per")
        If k = 0 Then
            cf_del("durable_goodsyear_tbl")
            Dim dt As New moneyDataSet.durable_goodsyear_tblDataTable
            For Each r As DataRow In cf_rows("durable_goods_tbl").Rows
                For Each kv As KeyValuePair(Of Integer, Double) In cf_buy(r, per)
                    cf_db.insert_dur(dt, cf_val(r, "durable_goods_no"), kv.Key, kv.Value)
                Next
            Next
            cf_save(Durable_goodsyear_tblTableAdapter, dt)
        Else
            ' Only pattern k's rows are deleted, and only rows of that pattern are read back.
            cf_del("eme_durable_goodsyear_tbl", "emergency_no", k)
            Dim dt As New moneyDataSet.eme_durable_goodsyear_tblDataTable
            For Each r As DataRow In cf_rows("eme_dura_goods_tbl", "emergency_pat_no", k).Rows
                For Each kv As KeyValuePair(Of Integer, Double) In cf_buy(r, per)
                    cf_db.insert_edur(dt, cf_val(r, "durable_goods_no"), kv.Key, kv.Value, k)
                Next
            Next
            cf_save(Eme_durable_goodsyear_tblTableAdapter, dt)
        End If
    End Sub

    ''' <summary>
    ''' レジャー資金（leisureyear_tbl / eme_leisureyear_tbl）：購入ごとの額。
    ''' </summary>
    Private Sub cf_leisure(ByVal k As Integer)
        Dim per As Double = cf_val(cf_pay, "leisure_up_per")
        If k = 0 Then
            cf_del("leisureyear_tbl")
            Dim dt As New moneyDataSet.leisureyear_tblDataTable
            For Each r As DataRow In cf_rows("leisure_tbl").Rows
                For Each kv As KeyValuePair(Of Integer, Double) In cf_buy(r, per)
                    cf_db.insert_lei(dt, cf_val(r, "leisure_no"), kv.Key, kv.Value)
                Next
            Next
            cf_save(Leisureyear_tblTableAdapter, dt)
        Else
            ' As with durable goods, only pattern k's rows are cleared and rebuilt.
            cf_del("eme_leisureyear_tbl", "emergency_pat_no", k)
            Dim dt As New moneyDataSet.eme_leisureyear_tblDataTable
            For Each r As DataRow In cf_rows("eme_leisure_tbl", "emergency_pat_no", k).Rows
                For Each kv As KeyValuePair(Of Integer, Double) In cf_buy(r, per)
                    cf_db.insert_elei(dt, cf_val(r, "leisure_no"), kv.Key, kv.Value, k)
                Next
            Next
            cf_save(Eme_leisureyear_tblTableAdapter, dt)
        End If
    End Sub

    ''' <summary>
    ''' 耐久消費財・レジャー資金の購入：基準年の buy_sche_time 年後から cons_timing 年ごとに、本人が cons_endage
    ''' 歳になる年まで（間隔か終了年齢が無い時は1回）。各購入年の額は予算 buy_budget を上昇率 per で基準年から
    ''' 上げた額。
    ''' </summary>
    Private Function cf_buy(ByVal r As DataRow, ByVal per As Double) As Dictionary(Of Integer, Double)
        Dim vals As New Dictionary(Of Integer, Double)
        ' Both the timing and the budget are needed. Without either, the row yields no purchases.
        If IsDBNull(r("buy_sche_time")) Or IsDBNull(r("buy_budget")) Then
            Return vals
        End If
        Dim buy_date As Integer = cf_base + cf_val(r, "buy_sche_time")
        Dim last_buy_year As Integer = buy_date
        Dim interval As Integer = 1
        ' Repeats are used only when an interval is set and an end age exists. Otherwise interval
        ' and end year stay at the defaults and there is one purchase, in buy_date.
        If cf_val(r, "cons_timing") <> 0 And Not IsDBNull(r("cons_endage")) Then
            interval = cf_val(r, "cons_timing")
            last_buy_year = CInt(family_age_status_r("本人", cf_val(r, "cons_endage")))
        End If
        ' Example: with base year 2025, buy_sche_time 2, cons_timing 5 and end year 2040,
        ' purchases fall in 2027, 2032 and 2037. If the end year is before buy_date, there are
        ' none.
        For y As Integer = buy_date To last_buy_year Step interval
            vals(y) = cf_up(cf_val(r, "buy_budget"), per, y)
        Next
        Return vals
    End Function

    ''' <summary>
    ''' セカンドライフ（second_lifyear_tbl / eme_second_lifeyear_tbl）：本人（本人万が一では配偶者）が
    ''' yutori_start_age 歳になる年から100歳になる年まで（基準年より前は除く）、毎年の追加生活費 add_liv_cost を
    ''' 生活費の上昇率 payment_up_per で基準年から上げた額。
    ''' </summary>
    Private Sub cf_second_life(ByVal k As Integer)
        Dim per As Double = cf_val(cf_pay, "payment_up_per")
        Dim rel As String = "本人"
        ' Only pattern 1 switches to the spouse; patterns 2 to 4 follow 本人 like the living plan.
        If k = 1 Then rel = "配偶者"
        Dim rows As DataTable
        Dim dt As DataTable
        If k = 0 Then
            cf_del("second_lifyear_tbl")
            rows = cf_rows("second_life_tbl")
            dt = New moneyDataSet.second_lifyear_tblDataTable
        Else
            cf_del("eme_second_lifeyear_tbl", "emergency_pat_no", k)
            rows = cf_rows("eme_second_life_tbl", "emergency_pat_no", k)
            dt = New moneyDataSet.eme_second_lifeyear_tblDataTable
        End If
        For Each r As DataRow In rows.Rows
            If IsDBNull(r("yutori_start_age")) Or IsDBNull(r("add_liv_cost")) Then Continue For
            Dim sta_year As Integer = CInt(family_age_status_r(rel, cf_val(r, "yutori_start_age")))
            Dim end_year As Integer = CInt(family_age_status_r(rel, 100))
            ' Starting years before cf_base are moved up to cf_base. If end_year is still earlier,
            ' the loop adds nothing.
            If sta_year < cf_base Then sta_year = cf_base
            For y As Integer = sta_year To end_year
                If k = 0 Then
                    cf_db.insert_sec(dt, cf_val(r, "second_life_no"), y, cf_up(cf_val(r, "add_liv_cost"), per, y))
                Else
                    cf_db.insert_esec(dt, cf_val(r, "second_life_no"), y, cf_up(cf_val(r, "add_liv_cost"), per, y), k)
                End If
            Next
        Next
        If k = 0 Then
            cf_save(Second_lifyear_tblTableAdapter, dt)
        Else
            cf_save(Eme_second_lifeyear_tblTableAdapter, dt)
        End If
    End Sub

    ''' <summary>
    ''' お子様の教育（child_eduyear_tbl / eme_child_eduyear_tbl）：子ごとに、学年ごとの費用（kind1_val～uni6_val）を
    ''' その学年の年に置き、教育費の上昇率 education_up_per で基準年から上げた額（基準年より前の学年は除く）。
    ''' 学年の年は子が次の年齢になる年：幼稚園・保育1～6年目は0～5歳、小学校は6～11歳、中学校は12～14歳、
    ''' 高校は15～17歳、予備校・浪人は18歳から、大学はその後（費用のある予備校・浪人の年数だけ遅れる）。
    ''' </summary>
    Private Sub cf_child_edu(ByVal k As Integer)
        Dim per As Double = cf_val(cf_pay, "education_up_per")
        Dim rows As DataTable
        Dim dt As DataTable
        If k = 0 Then
            cf_del("child_eduyear_tbl")
            rows = cf_rows("child_edu_tbl")
            dt = New moneyDataSet.child_eduyear_tblDataTable
        Else
            cf_del("eme_child_eduyear_tbl", "emergency_pat_no", k)
            rows = cf_rows("eme_chi_edu_tbl", "emergency_pat_no", k)
            dt = New moneyDataSet.eme_child_eduyear_tblDataTable
        End If
        For Each r As DataRow In rows.Rows
            Dim fs As String = cf_str(r, "child_edu_fs_no")
            Dim birth As Integer = cf_year(fs, 0)
            ' Children with no birth year are skipped.
            If birth = 0 Then Continue For
            Dim preuni As Integer = 0
            ' Every nonzero cost among the six prep years counts, whether or not the years are
            ' consecutive, and the count pushes the university start back. Example: two prep costs
            ' give a university start age of 20.
            For i As Integer = 1 To 6
                If cf_val(r, "preuni" & i & "_val") <> 0 Then preuni = preuni + 1
            Next
            Dim schools() As String = {"kind", "ele", "mid", "high", "preuni", "uni"}
            Dim grades() As Integer = {6, 6, 3, 3, 6, 6}
            Dim first_age() As Integer = {0, 6, 12, 15, 18, 18 + preuni}
            Dim vals As New Dictionary(Of Integer, Double)
            For s As Integer = 0 To 5
                For g As Integer = 1 To grades(s)
                    Dim val As Double = cf_val(r, schools(s) & g & "_val")
                    ' Example: born 2015, high school grade 2 falls in 2015+15+1 = 2031, the
                    ' age-16 year.
                    Dim y As Integer = birth + first_age(s) + g - 1
                    If val <> 0 And y >= cf_base Then
                        ' Costs that land in the same year are added together. Example: with only
                        ' preuni3 set, preuni = 1, so preuni3 (age 20) and uni2 (age 20) share a
                        ' year.
                        If Not vals.ContainsKey(y) Then vals(y) = 0
                        vals(y) = vals(y) + cf_up(val, per, y)
                    End If
                Next
            Next
            ' One row is written per year with the summed cost for this child.
            For Each kv As KeyValuePair(Of Integer, Double) In vals
                If k = 0 Then
                    cf_db.insert_chie(dt, cf_val(r, "child_edu_no"), fs, kv.Key, kv.Value)
                Else
                    cf_db.insert_echie(dt, cf_val(r, "child_edu_no"), fs, kv.Key, kv.Value, k)
                End If
            Next
        Next
        If k = 0 Then
            cf_save(Child_eduyear_tblTableAdapter, dt)
        Else
            cf_save(Eme_child_eduyear_tblTableAdapter, dt)
        End If
    End Sub

    ''' <summary>
    ''' お子様への援助（child_maryear_tbl / eme_child_maryear_tbl）：援助ごとに、その子（child_mar_fs_no）が
    ''' hope_aid_age 歳になる年に援助額 hope_aid_val（上昇率なし、基準年より前は除く）。
    ''' </summary>
    Private Sub cf_child_mar(ByVal k As Integer)
        Dim rows As DataTable
        Dim dt As DataTable
        If k = 0 Then
            cf_del("child_maryear_tbl")
            rows = cf_rows("child_mar_tbl")
            dt = New moneyDataSet.child_maryear_tblDataTable
        Else
            cf_del("eme_child_maryear_tbl", "emergency_pat_no", k)
            rows = cf_rows("eme_chi_mar_tbl", "emergency_pat_no", k)
            dt = New moneyDataSet.eme_child_maryear_tblDataTable
        End If
        For Each r As DataRow In rows.Rows
            If IsDBNull(r("hope_aid_age")) Or IsDBNull(r("hope_aid_val")) Then Continue For
            ' The aid year is the year cf_year gives for the child at hope_aid_age. Years before
            ' cf_base get no row.
            Dim y As Integer = cf_year(cf_str(r, "child_mar_fs_no"), cf_val(r, "hope_aid_age"))
            If y >= cf_base Then
                If k = 0 Then
                    cf_db.insert_chim(dt, cf_val(r, "child_mar_no"), cf_str(r, "child_mar_fs_no"), y, cf_val(r, "hope_aid_val"))
                Else
                    cf_db.insert_echim(dt, cf_val(r, "child_mar_no"), cf_str(r, "child_mar_fs_no"), y, cf_val(r, "hope_aid_val"), k)
                End If
            End If
        Next
        If k = 0 Then
            cf_save(Child_maryear_tblTableAdapter, dt)
        Else
            cf_save(Eme_child_maryear_tblTableAdapter, dt)
        End If
    End Sub

    ''' <summary>
    ''' 死亡時整理資金（arrd_found_dyear_tbl）：万が一のパターンは基準年に、就労不能のパターンはその人（本人／配偶者）
    ''' が100歳になる年に、death_arr_fund_val を死亡時整理資金の上昇率 detha_arrd_up_per で基準年から上げた額。
    ''' </summary>
    Private Sub cf_arrd_d(ByVal k As Integer)
        ' Only pattern k's rows are cleared, so each pattern is rebuilt on its own.
        cf_del("arrd_found_dyear_tbl", "emergency_pat_no", k)
        Dim dt As New moneyDataSet.arrd_found_dyear_tblDataTable
        For Each r As DataRow In cf_rows("arrd_found_tbl", "emergency_pat_no", k).Rows
            If cf_val(r, "death_arr_fund_val") <> 0 Then
                ' Patterns 1 and 2 use cf_base, pattern 3 uses cf_end, and pattern 4 uses the
                ' spouse's age-100 year.
                Dim y As Integer = cf_base
                If k = 3 Then y = cf_end
                If k = 4 Then y = CInt(family_age_status_r("配偶者", 100))
                ' The amount is raised by cf_up to the chosen year, so a later year gives a larger
                ' figure when the rate is positive.
                cf_db.insert_darrd(dt, y, cf_up(cf_val(r, "death_arr_fund_val"), cf_val(cf_pay, "detha_arrd_up_per"), y), k)
            End If
        Next
        cf_save(Arrd_found_dyear_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 介護にまつわる費用1（arrd_found_c1year_tbl）：基準年からその人（本人就労不能は本人、配偶者就労不能は配偶者）が
    ''' 100歳になる年まで、65歳になる年の前は care_u65_val、65歳になる年からは care_o65_val を、死亡時整理資金の
    ''' 上昇率で基準年から上げた毎年の額（arrd_care_total と同じ式）。
    ''' </summary>
    Private Sub cf_arrd_c1(ByVal k As Integer)
        cf_del("arrd_found_c1year_tbl", "emergecy_pat_no", k)
        Dim dt As New moneyDataSet.arrd_found_c1year_tblDataTable
        Dim rel As String = "本人"
        If k = 4 Then rel = "配偶者"
        ' The age-65 and age-100 years are fixed before the loop and shared by all rows of the
        ' pattern.
        Dim year65 As Integer = CInt(family_age_status_r(rel, 65))
        Dim year100 As Integer = CInt(family_age_status_r(rel, 100))
        For Each r As DataRow In cf_rows("arrd_found_tbl", "emergency_pat_no", k).Rows
            For y As Integer = cf_base To year100
                Dim val As Double
                ' Example: with year65 = 2040, 2039 uses care_u65_val and 2040 uses care_o65_val.
                If y < year65 Then
                    val = cf_val(r, "care_u65_val")
                Else
                    val = cf_val(r, "care_o65_val")
                End If
                ' Years whose chosen value is 0 get no row.
                If val <> 0 Then
                    cf_db.insert_c1arrd(dt, y, cf_up(val, cf_val(cf_pay, "detha_arrd_up_per"), y), k)
                End If
            Next
        Next
        cf_save(Arrd_found_c1year_tblTableAdapter, dt)
    End Sub

    ''' <summary>
    ''' 介護にまつわる費用2（arrd_found_c2year_tbl）：就労不能になった基準年に care_val2。
    ''' </summary>
    Private Sub cf_arrd_c2(ByVal k As Integer)
        cf_del("arrd_found_c2year_tbl", "emergecy_pat_no", k)
        Dim dt As New moneyDataSet.arrd_found_c2year_tblDataTable
        For Each r As DataRow In cf_rows("arrd_found_tbl", "emergency_pat_no", k).Rows
            If cf_val(r, "care_val2") <> 0 Then
                ' A single row in cf_base; unlike the other care cost, the amount is not raised by
                ' a rate.
                cf_db.insert_c2arrd(dt, cf_base, cf_val(r, "care_val2"), k)
            End If
        Next
        cf_save(Arrd_found_c2year_tblTableAdapter, dt)
    End Sub

#End Region

End Class
