''' <summary>
''' Form1 の一覧の合計。Form2 の「編集」と同じく家族1・パターン1で Form1 を開き、利用者のように
''' 一覧に入力して、合計の欄と表を読む。
''' </summary>
Public Class Form1TotalsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test gets FreshDb and AutoCloseMessages
    ''' before it runs.
    ''' </summary>
    Public Sub New()
        FreshDb()
        AutoCloseMessages()
    End Sub

    ''' <summary>
    ''' Every form still open is disposed, including forms the tested form opened. ToList takes a
    ''' copy first, because disposing a form removes it from Application.OpenForms while the loop is
    ''' running.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Reads one column of the family 1 / pattern 1 row of fam_pat_tbl, where the form keeps its
    ''' totals. col is pasted into the SQL text, so it must be a column name.
    ''' </summary>
    Private Shared Function Pattern(ByVal col As String) As Object
        Return Scalar("SELECT " & col & " FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1")
    End Function

    'Form2 の「編集」と同じ値で開く
    Private Shared Function OpenForm1() As Form1
        Dim f As New Form1()
        f.plan_sel_family_no.Text = "1"
        f.sel_fami_pat_no.Text = "1"
        ' Show runs Load with the two numbers set just above.
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Scenario_durable_goods_leisure_and_house_totals_are_stored_for_all_four()
        '住宅の合計は配偶者が100歳になる年まで
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, 2, '山田 花子', '配偶者', '1984/01/10', '女', 40)")
        ' The spouse row is inserted before the form opens, so Load sees it.
        Dim f = OpenForm1()
        ' Each entry holds the emergency_pat_no, the tab, and its durable goods, leisure and house
        ' grids, in the order main emergency, spouse emergency, main income, spouse income. The
        ' check loop below relies on this numbering, 1 to 4.
        Dim scenarios = New Object() {
            New Object() {1, f.maineme_future_lifeeve_tab, f.maineme_durable_goods_datalist, f.maineme_leisure_datalist, f.maineme_house_datalist},
            New Object() {2, f.subeme_future_lifeeve_tab, f.subeme_durable_goods_datalist, f.subeme_leisure_datalist, f.subeme_house_datalist},
            New Object() {3, f.maininc_future_lifeeve_tab, f.maininc_durable_goods_datalist, f.maininc_leisure_datalist, f.maininc_house_datalist},
            New Object() {4, f.subinc_future_lifeeve_tab, f.subinc_durable_goods_datalist, f.subinc_leisure_datalist, f.subinc_house_datalist}}
        For Each s As Object() In scenarios
            ' Each scenario's tab is selected and messages are pumped before any of its grids are
            ' typed into.
            f.main_program_tabcontrol.SelectedTab = s(1)
            Application.DoEvents()
            For Each g As DataGridView In {s(2), s(3)}
                ' Typing into NewRowIndex starts a row. Because the grid starts empty, that row is
                ' index 0, which the next cell addresses.
                TypeCell(g, "buy_sche_time", g.NewRowIndex, "1")
                TypeCell(g, "buy_budget", 0, "100000")
            Next
            '持ち家（総額が正）で、1年後から共益費
            Dim house As DataGridView = s(4)
            TypeCell(house, "common_expenses", house.NewRowIndex, "10000")
            TypeCell(house, "all_val", 0, "1")
            ' The house row ends up with common expenses of 10000, a positive total value (owned)
            ' and a start one year after the base year.
            TypeCell(house, "sche_year", 0, "1")
        Next
        ' The totals are checked in the database, one emergency_pat_no at a time. This shows that
        ' each tab saved to its own scenario and not to another one.
        For no As Integer = 1 To 4
            Dim where As String = " WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = " & no
            Assert.Equal(100000, CInt(Scalar("SELECT buy_val FROM eme_dura_goods_tbl" & where)))
            Assert.Equal(100000, CInt(Scalar("SELECT durable_goods_all FROM emergency_pat_tbl" & where)))
            Assert.Equal(100000, CInt(Scalar("SELECT buy_val FROM eme_leisure_tbl" & where)))
            Assert.Equal(100000, CInt(Scalar("SELECT leisure_all FROM emergency_pat_tbl" & where)))
            ' The house total only has to be positive: 10000 a year from year one until the
            ' spouse's hundredth year.
            Assert.True(CInt(Scalar("SELECT housing_all FROM emergency_pat_tbl" & where)) > 0)
        Next
        ' An empty Messages means no message was raised while typing.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Scenario_house_without_repayment_method_adds_no_loan_payment()
        '1軒目は元利均等で 1000 を10年（年 100）、2軒目は返済方法が無いので返済額は無い
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, 2, '山田 花子', '配偶者', '1984/01/10', '女', 40)")
        ' Each scenario gets two houses of 1000 over 10 years. Only house 1 has house_rep_mno; the
        ' insert for house 2 leaves that column out.
        For no As Integer = 1 To 4
            Exec("INSERT INTO eme_house_tbl (family_no, fami_pat_no, emergency_pat_no, house_no, sche_year, sche_val, house_rep_mno, pay_year, all_val) VALUES (1, 1, " & no & ", 1, 0, 1000, '元利均等', 10, 1)")
            Exec("INSERT INTO eme_house_tbl (family_no, fami_pat_no, emergency_pat_no, house_no, sche_year, sche_val, pay_year, all_val) VALUES (1, 1, " & no & ", 2, 0, 1000, 10, 1)")
        Next
        Dim f = OpenForm1()
        For Each s As Object() In {New Object() {f.maineme_future_lifeeve_tab, f.maineme_house_datalist}, New Object() {f.subeme_future_lifeeve_tab, f.subeme_house_datalist},
                                   New Object() {f.maininc_future_lifeeve_tab, f.maininc_house_datalist}, New Object() {f.subinc_future_lifeeve_tab, f.subinc_house_datalist}}
            f.main_program_tabcontrol.SelectedTab = s(0)
            Application.DoEvents()
            ' Editing row 0 of each scenario's house grid triggers the recalculation whose stored
            ' all_val is checked below.
            TypeCell(s(1), "mortgage_rem_rate", 0, "100")
        Next
        For no As Integer = 1 To 4
            Dim where As String = " FROM eme_house_tbl WHERE emergency_pat_no = " & no & " AND house_no = "
            ' House 1 holds 1000, which is 10 yearly payments of 100. House 2 goes from the
            ' inserted 1 to 0, since no repayment method means no payment is added.
            Assert.Equal(1000, CInt(Scalar("SELECT all_val" & where & "1")))
            Assert.Equal(0, CInt(Scalar("SELECT all_val" & where & "2")))
        Next
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Emergency_insurance_contract_age_and_totals_follow_the_contract_year()
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.emergency_tab
        Application.DoEvents()
        ' The same four edits go into the life and damage grids, so their totals come out equal.
        For Each g As DataGridView In {f.eme_life_ins_datalist, f.eme_damage_ins_datalist}
            TypeCell(g, "annual_premium", g.NewRowIndex, "120000")
            TypeCell(g, "payment_period", 0, "10")
            TypeCell(g, "insure_fs_no", 0, "山田 太郎")
            ' The contract year is typed last. The asserted cont_age is the contract year minus
            ' the birth year: 2020 − 1980 = 40.
            TypeCell(g, "cont_year", 0, "2020")
        Next
        '1980年生まれが2020年に契約。基準年2024年から2029年までの6年分
        Assert.Equal(40, CInt(Scalar("SELECT cont_age FROM eme_life_ins_tbl")))
        Assert.Equal(40, CInt(Scalar("SELECT cont_age FROM eme_damage_ins_tbl")))
        ' 6 years × 120000 = 720000 for each grid.
        Assert.Equal(720000, CInt(Pattern("eme_life_ins_all")))
        Assert.Equal(720000, CInt(Pattern("eme_damega_ins_all")))
        ' eme_ins_all is the sum of the two grid totals: 720000 + 720000.
        Assert.Equal(1440000, CInt(Pattern("eme_ins_all")))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Living_plan_insurance_totals_are_stored_and_added_up()
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.financial_assets_tab
        Application.DoEvents()
        TypeCell(f.life_ins_datalist, "annual_premium", f.life_ins_datalist.NewRowIndex, "120000")
        TypeCell(f.life_ins_datalist, "payment_period", 0, "10")
        TypeCell(f.life_ins_datalist, "cont_year", 0, "2020")
        TypeCell(f.damage_ins_datalist, "annual_premium", f.damage_ins_datalist.NewRowIndex, "30000")
        TypeCell(f.damage_ins_datalist, "payment_period", 0, "5")
        TypeCell(f.damage_ins_datalist, "cont_year", 0, "2024")
        '基準年2024年から、生命保険は2029年まで6年分、損害保険は2028年まで5年分
        Assert.Equal(720000, CInt(Pattern("li_ins_all")))
        Assert.Equal(120000, CInt(Pattern("li_ins_yearall")))
        Assert.Equal(150000, CInt(Pattern("da_ins_all")))
        Assert.Equal(30000, CInt(Pattern("da_ins_yearall")))
        ' ins_all = 720000 + 150000 and ins_yearall = 120000 + 30000. The ins_allyear box shows
        ' the multi-year sum, not the yearly one.
        Assert.Equal(870000, CInt(Pattern("ins_all")))
        Assert.Equal(150000, CInt(Pattern("ins_yearall")))
        Assert.Equal("870000", f.ins_allyear.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Financial_asset_and_loan_totals_are_stored()
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.financial_assets_tab
        Application.DoEvents()
        TypeCell(f.financal_asset_datalist, "balance", f.financal_asset_datalist.NewRowIndex, "300")
        ' Each balance is typed into the new row, so two separate asset rows are created rather
        ' than one being overwritten.
        TypeCell(f.financal_asset_datalist, "balance", f.financal_asset_datalist.NewRowIndex, "200")
        TypeCell(f.loan_datalist, "original_loan", f.loan_datalist.NewRowIndex, "2000")
        '残高 300＋200、当初借入額 2000
        Assert.Equal(500, CInt(Pattern("fin_all")))
        ' The text boxes show the same figures that are stored in fam_pat_tbl.
        Assert.Equal("500", f.financal_asset_all.Text)
        Assert.Equal(2000, CInt(Pattern("loan_all")))
        Assert.Equal("2000", f.loan_allyear_text.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Income_totals_follow_the_ages_and_growth_and_add_up_to_the_tab_total()
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.income_tab
        Application.DoEvents()
        Dim g As DataGridView = f.all_income_datalist
        TypeCell(g, "all_in_fs_no", g.NewRowIndex, "山田 太郎")
        TypeCell(g, "start_age", 0, "43")
        TypeCell(g, "end_age", 0, "60")
        TypeCell(g, "growth_rate", 0, "1")
        TypeCell(g, "disp_income", 0, "500")
        g = f.oth_income_datalist
        TypeCell(g, "oth_in_fs_no", g.NewRowIndex, "山田 太郎")
        TypeCell(g, "start_age", 0, "65")
        TypeCell(g, "end_age", 0, "70")
        TypeCell(g, "disp_income", 0, "30")
        '本人は基準年2024年に43歳。給与は60歳の2041年まで18年、毎年1％上がる：500×(1.01^18−1)/0.01 = 9807.37
        '雑所得は65歳の2046年から2051年まで6年で 180、基準年には無い
        Assert.Equal(9807, CInt(Pattern("all_inc_all")))
        ' The yearly columns hold only base-year amounts: 500 salary, and 0 for the other income,
        ' which starts at 65.
        Assert.Equal(500, CInt(Pattern("all_inc_yearall")))
        Assert.Equal(180, CInt(Pattern("oth_inc_all")))
        Assert.Equal(0, CInt(Pattern("oth_inc_yearall")))
        ' disp_inc_all = 9807 + 180 and disp_inc_yearall = 500 + 0. The income tab's total box
        ' shows the multi-year sum.
        Assert.Equal(9987, CInt(Pattern("disp_inc_all")))
        Assert.Equal(500, CInt(Pattern("disp_inc_yearall")))
        Assert.Equal("9987", f.income_tab_allyear.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Living_expense_totals_are_stored()
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.pay_tab
        Application.DoEvents()
        ' Each pair is a text box and the value to type. After Text is set, Validated is raised by
        ' hand, and the totals asserted below are read only after that.
        For Each b As Object() In {New Object() {f.Food_budgetTextBox, "6"}, New Object() {f.Utilities_costTextBox, "3"}, New Object() {f.Unexplained_costTextBox, "2"}}
            b(0).Focus()
            b(0).Text = b(1)
            RaiseValidated(b(0))
        Next
        '年間合計 6＋3＋2 = 11、合計金額は基準年2024年から本人が100歳の2081年まで58年で 638
        Assert.Equal(11, CInt(Pattern("payment_all")))
        ' 638 = 11 × 58. The year count includes both the first and the last year.
        Assert.Equal(638, CInt(Pattern("payment_alls")))
        Assert.Equal("11", f.payment_allyear.Text)
        Assert.Equal("638", f.payment_year_all.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Life_event_totals_are_stored()
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.future_lifeeve_tab
        Application.DoEvents()
        TypeCell(f.house_datalist, "house_val", f.house_datalist.NewRowIndex, "120")
        TypeCell(f.durable_goods_datalist, "buy_budget", f.durable_goods_datalist.NewRowIndex, "20")
        TypeCell(f.durable_goods_datalist, "buy_sche_time", 0, "2")
        Dim g As DataGridView = f.leisure_datalist
        TypeCell(g, "buy_budget", g.NewRowIndex, "30")
        TypeCell(g, "cons_timing", 0, "5")
        TypeCell(g, "cons_endage", 0, "60")
        TypeCell(g, "buy_sche_time", 0, "1")
        TypeCell(f.second_life_datalist, "add_liv_cost", f.second_life_datalist.NewRowIndex, "10")
        TypeCell(f.second_life_datalist, "yutori_start_age", 0, "65")
        '住居費 120 を2024年から本人が100歳の2081年まで58年で 6960。耐久消費財は2年後に1回 20。
        'レジャーは1年後の2025年から5年ごとに本人60歳の2041年まで4回で 120。セカンドライフは65歳の2046年から36年で 360
        Assert.Equal(6960, CInt(Pattern("housing_all")))
        Assert.Equal(20, CInt(Pattern("durable_goods_all")))
        Assert.Equal(120, CInt(Pattern("lesure_all")))
        Assert.Equal(360, CInt(Pattern("second_life_all")))
        ' The second-life total box shows the same 360 that is stored.
        Assert.Equal("360", f.second_life_all.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Living_plan_rows_get_their_computed_columns()
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, 2, '山田 一郎', '子供１', '2015/06/10', '男', 8)")
        ' The durable goods increase rate is set to 2, which lets the next assertion show that
        ' buy_val is not raised by it.
        Exec("UPDATE increase_budget_pay_tbl SET durable_goods_ip_per = 2 WHERE family_no = 1 AND fami_pat_no = 1")
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.future_lifeeve_tab
        Application.DoEvents()
        Dim g As DataGridView = f.durable_goods_datalist
        TypeCell(g, "buy_budget", g.NewRowIndex, "20")
        TypeCell(g, "cons_timing", 0, "5")
        TypeCell(g, "cons_endage", 0, "60")
        TypeCell(g, "buy_sche_time", 0, "1")
        TypeCell(f.house_datalist, "property_tax", f.house_datalist.NewRowIndex, "10")
        TypeCell(f.house_datalist, "insurance", 0, "3")
        ' The child marriage grid is on another tab, so that tab is selected before typing.
        f.main_program_tabcontrol.SelectedTab = f.child_lifeeve_tab
        Application.DoEvents()
        TypeCell(f.child_mar_datalist, "child_mar_fs_no", f.child_mar_datalist.NewRowIndex, "山田 一郎")
        TypeCell(f.child_mar_datalist, "hope_aid_age", 0, "20")
        TypeCell(f.child_mar_datalist, "hope_aid_val", 0, "100")
        f.main_program_tabcontrol.SelectedTab = f.financial_assets_tab
        Application.DoEvents()
        TypeCell(f.life_ins_datalist, "insure_fs_no", f.life_ins_datalist.NewRowIndex, "山田 太郎")
        TypeCell(f.life_ins_datalist, "cont_year", 0, "2020")
        '耐久消費財は2025年から5年ごとに本人60歳の2041年まで4回：購入予算計は 20×4 = 80（上昇率 2％はかけない）
        Assert.Equal(80, CInt(Scalar("SELECT buy_val FROM durable_goods_tbl")))
        ' The grid's computed column shows the same 80 that is stored in the table.
        Assert.Equal(80, CInt(g.Rows(0).Cells("durablegoods_allvalue_colum").Value))
        '総額は固定資産税 10＋保険料 3、援助年は基準年2024年に8歳の子が20歳になる2036年（援助合計 100）、契約年齢は1980年生まれが2020年に40歳
        Assert.Equal(13, CInt(Scalar("SELECT all_expenses FROM house_tbl")))
        ' hope_aid_year = base year + (20 − 8) = 2024 + 12.
        Assert.Equal(2036, CInt(Scalar("SELECT hope_aid_year FROM child_mar_tbl")))
        Assert.Equal(100, CInt(Pattern("help_all")))
        Assert.Equal(40, CInt(Scalar("SELECT cont_age FROM life_ins_tbl")))
        Assert.Empty(Messages)
    End Sub

End Class
