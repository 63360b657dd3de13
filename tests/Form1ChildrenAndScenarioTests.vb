Imports System.Reflection

''' <summary>
''' Form1 のお子様の教育、援助・年金・企業手当て、もしもの時、四つのシナリオの今後と
''' お子様。Form2 の「編集」と同じく家族1・パターン1で Form1 を開き、利用者のように入力して表を読む。
''' </summary>
Public Class Form1ChildrenAndScenarioTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh database and automatic closing of message boxes; the Messages list is
    ''' checked at the end of several tests.
    ''' </summary>
    Public Sub New()
        FreshDb()
        AutoCloseMessages()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Form1 is created with New in this class, so Dispose also clears those instances; the
        ' list is copied first because disposing changes OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    'Form2 の「編集」と同じ値で開く
    Private Shared Function OpenForm1() As Form1
        ' A new Form1 is created rather than the default instance. DoEvents after Show lets queued
        ' load and show messages run before the test reads any control.
        Dim f As New Form1()
        f.plan_sel_family_no.Text = "1"
        f.sel_fami_pat_no.Text = "1"
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub SelectTab(ByVal f As Form1, ByVal tab As TabPage)
        ' DoEvents lets the tab-change handlers fill the page before the grids and boxes on it are
        ' used.
        f.main_program_tabcontrol.SelectedTab = tab
        Application.DoEvents()
    End Sub

    '家族構成に子供を入れておく
    Private Shared Sub AddChild(ByVal no As Integer, ByVal name As String, ByVal relation As String, ByVal birthday As String, ByVal age As Integer)
        ' The child always goes into family 1, pattern 1 with the sex fixed; age and birthday are
        ' written as given and not checked against each other.
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, " & no & ", '" & name & "', '" & relation & "', '" & birthday & "', '男', " & age & ")")
    End Sub

    '入力欄に入れて、次の入力欄へ移る
    Private Shared Sub Type(ByVal box As Control, ByVal text As String, ByVal [next] As Control)
        ' Focusing next moves focus out of box, so the box's Validating and Validated handlers run
        ' as they would for a user. DoEvents after each focus change lets those events be
        ' processed.
        box.Focus()
        Application.DoEvents()
        box.Text = text
        [next].Focus()
        Application.DoEvents()
    End Sub

    'コンボで選んで、次の入力欄へ移る
    Private Shared Sub Choose(ByVal combo As ComboBox, ByVal text As String, ByVal [next] As Control)
        combo.Focus()
        Application.DoEvents()
        ' FindStringExact returns -1 when the text is not in the list, which clears the selection
        ' instead of raising an error.
        combo.SelectedIndex = combo.FindStringExact(text)
        [next].Focus()
        Application.DoEvents()
    End Sub

    '家族構成の子供の行の年齢を入れ直す（学年の更新 sch_status_up。子供の教育の行ができる）
    Private Shared Sub EnterAge(ByVal f As Form1, ByVal row As Integer, ByVal age As String)
        ' The profile tab is selected first so the family grid is on screen before its cell is
        ' edited.
        SelectTab(f, f.profile_tab)
        TypeCell(f.profile_family_datalist, "age", row, age)
    End Sub

    <Fact>
    Public Sub School_choices_of_each_child_are_stored()
        AddChild(2, "山田 一郎", "子供１", "2015/06/10", 8)
        AddChild(3, "山田 花子", "子供２", "2019/05/01", 4)
        Dim f = OpenForm1()
        EnterAge(f, 1, "8")
        EnterAge(f, 2, "4")
        ' An 8-year-old is placed in elementary school, grade 2.
        Assert.Equal("小学校", Scalar("SELECT sch_status_mno FROM child_edu_tbl WHERE child_edu_no = 1"))
        Assert.Equal(2, CInt(Scalar("SELECT sch_status_grade FROM child_edu_tbl WHERE child_edu_no = 1")))
        ' The second row entered becomes child_edu_no 2.
        Assert.Equal("山田 花子", Scalar("SELECT child_edu_fs_no FROM child_edu_tbl WHERE child_edu_no = 2"))

        SelectTab(f, f.child_lifeeve_tab)
        ' Two children show two panels and leave the third hidden.
        Assert.True(f.chi_edu1.Visible)
        Assert.True(f.chi_edu2.Visible)
        Assert.False(f.chi_edu3.Visible)
        Assert.Equal("4", f.chi_edu_fs_age_label2.Text)
        Choose(f.chi_edu_ele_school_mno1, "私立", f.chi_edu_mid_school_mno1)
        Choose(f.chi_edu_college_mno2, "私立", f.chi_edu_study_mno2)
        Choose(f.chi_edu_study_mno2, "理系", f.chi_edu_area_mno2)

        Assert.Equal("私立", Scalar("SELECT ele_school_mno FROM child_edu_tbl WHERE child_edu_no = 1"))
        ' The middle-school choice was not touched, so it keeps the public value.
        Assert.Equal("公立", Scalar("SELECT mid_school_mno FROM child_edu_tbl WHERE child_edu_no = 1"))
        Assert.Equal("私立", Scalar("SELECT collenge_mno FROM child_edu_tbl WHERE child_edu_no = 2"))
        Assert.Equal("理系", Scalar("SELECT study_mno FROM child_edu_tbl WHERE child_edu_no = 2"))
        ' Messages is empty, so none of these steps raised a message box.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Child_education_cost_is_split_over_the_years_with_totals()
        AddChild(2, "山田 一郎", "子供１", "2015/06/10", 8)
        Exec("UPDATE increase_budget_pay_tbl SET education_up_per = 2 WHERE family_no = 1 AND fami_pat_no = 1")
        Dim f = OpenForm1()
        EnterAge(f, 1, "8")
        SelectTab(f, f.child_lifeeve_tab)

        '小学校2年：残り5年に 1,200,000 を割り、2年目から毎年 2% 上がる
        Type(f.chi_edu_ele_school_val1, "1200000", f.chi_edu_mid_school_val1)

        ' Grade 2 means the first year has passed, so ele1 stays 0 and 1,200,000 / 5 remaining
        ' years = 240,000 each for ele2 to ele6.
        Assert.Equal(0, CInt(Scalar("SELECT ele1_val FROM child_edu_tbl WHERE child_edu_no = 1")))
        Assert.Equal(240000, CInt(Scalar("SELECT ele2_val FROM child_edu_tbl WHERE child_edu_no = 1")))
        Assert.Equal(240000, CInt(Scalar("SELECT ele6_val FROM child_edu_tbl WHERE child_edu_no = 1")))
        ' ele6 is four years after ele2: 240000 × 1.02^4 is about 259,785.
        Assert.Equal(CInt(240000 * 1.02 ^ 4), CInt(Scalar("SELECT ele6_upval FROM child_edu_tbl WHERE child_edu_no = 1")))
        ' The five grown years sum to 240000 × (1.02^5 − 1) / 0.02, which rounds away from zero to
        ' about 1,248,970.
        Dim upall As Integer = CInt(Math.Round(Enumerable.Range(0, 5).Sum(Function(k) 240000 * 1.02 ^ k), 0, MidpointRounding.AwayFromZero))
        Assert.Equal(1200000, CInt(Scalar("SELECT all_val FROM child_edu_tbl WHERE child_edu_no = 1")))
        Assert.Equal(upall, CInt(Scalar("SELECT upall_val FROM child_edu_tbl WHERE child_edu_no = 1")))
        '合計（cals.chi_edu_all_cal）：パターンの教育費と将来の支出
        Assert.Equal(upall.ToString(), f.chi_edu_all_upval_label1.Text)
        ' The same grown total goes to the pattern's education total and to the future-payment row
        ' numbered 3.
        Assert.Equal(upall, CInt(Scalar("SELECT education_all FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1")))
        Assert.Equal(upall, CInt(Scalar("SELECT future_pay_val FROM future_pay_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND future_pay_no = 3")))
    End Sub

    <Fact>
    Public Sub A_kindergarten_child_gets_every_school_year_grown_until_entry()
        '幼稚園2年と記録された子（基準日 2024/04/01 に4歳）。小学校まで3年、高校まで12年、大学まで15年
        AddChild(2, "山田 花子", "子供２", "2019/05/01", 4)
        ' Both panels are given kindergarten grade 2 rows, so the first child's panel
        ' (child_edu_no 1) can be checked with the same data.
        Exec("INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade) VALUES (1, 1, 2, '山田 花子', '幼稚園', 2)")
        Exec("INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade) VALUES (1, 1, 1, '山田 花子', '幼稚園', 2)")
        Exec("UPDATE increase_budget_pay_tbl SET education_up_per = 2 WHERE family_no = 1 AND fami_pat_no = 1")
        Dim f = OpenForm1()
        SelectTab(f, f.child_lifeeve_tab)

        '公立小学校 350,000＋320,000×5、公立高校 520,000＋450,000×2、国立大学 820,000＋540,000×3 の割合で分け、1年目から入学までの年数分上がる
        Type(f.chi_edu_ele_school_val2, "1950000", f.chi_edu_mid_school_val2)
        ' Focus always returns to the middle-school box, which is enough to leave each typed box
        ' and validate it.
        Type(f.chi_edu_high_school_val2, "1420000", f.chi_edu_mid_school_val2)
        Type(f.chi_edu_college_school_val2, "2440000", f.chi_edu_mid_school_val2)
        '一人目の欄の大学（Form1.2）も幼稚園を入学前として扱う
        Type(f.chi_edu_college_school_val1, "2440000", f.chi_edu_mid_school_val1)
        Assert.Equal(CInt(820000 * 1.02 ^ 15), CInt(Scalar("SELECT uni1_upval FROM child_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND child_edu_no = 1")))
        Dim where As String = " FROM child_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND child_edu_no = 2"
        Assert.Equal(350000, CInt(Scalar("SELECT ele1_val" & where)))
        ' Growth counts from the first year: ele1 is grown 3 years to school entry, ele2 4, high1
        ' 12 and uni1 15.
        Assert.Equal(CInt(350000 * 1.02 ^ 3), CInt(Scalar("SELECT ele1_upval" & where)))
        Assert.Equal(CInt(320000 * 1.02 ^ 4), CInt(Scalar("SELECT ele2_upval" & where)))
        Assert.Equal(520000, CInt(Scalar("SELECT high1_val" & where)))
        Assert.Equal(CInt(520000 * 1.02 ^ 12), CInt(Scalar("SELECT high1_upval" & where)))
        Assert.Equal(820000, CInt(Scalar("SELECT uni1_val" & where)))
        Assert.Equal(CInt(820000 * 1.02 ^ 15), CInt(Scalar("SELECT uni1_upval" & where)))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Child_support_pensions_and_company_benefits_are_stored()
        AddChild(2, "山田 一郎", "子供１", "2015/06/10", 8)
        Dim f = OpenForm1()
        'お子様への援助
        SelectTab(f, f.child_lifeeve_tab)
        ' Typing into NewRowIndex makes the grid add a row, and the test reads that row back from
        ' the table.
        TypeCell(f.child_mar_datalist, "hope_aid_val", f.child_mar_datalist.NewRowIndex, "1000000")
        Assert.Equal(1000000, CInt(Scalar("SELECT hope_aid_val FROM child_mar_tbl WHERE family_no = 1 AND fami_pat_no = 1")))

        SelectTab(f, f.emergency_tab)
        '障害＆遺族厚生年金：本人（1）と配偶者（2）
        TypeCell(f.surpen_fai_datalist1, "mon_ave_earn", 0, "300000")
        TypeCell(f.surpen_fai_datalist2, "mon_ave_earn", 0, "200000")
        Assert.Equal(300000, CInt(Scalar("SELECT mon_ave_earn FROM surpen_fai_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND surpen_fai_no = 1")))
        Assert.Equal(200000, CInt(Scalar("SELECT mon_ave_earn FROM surpen_fai_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND surpen_fai_no = 2")))
        Assert.Equal(1, f.surpen_fai_datalist1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

        '企業手当て：本人と配偶者
        Type(f.Bus_bene_fs_noTextBox1, "山田 太郎", f.Death_retire_20TextBox1)
        Type(f.Bedrid_yea_valTextBox2, "2000000", f.Death_retire_20TextBox2)
        Assert.Equal("山田 太郎", Scalar("SELECT bus_bene_fs_no FROM bus_bene_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND bus_bene_no = 1"))
        Assert.Equal(2000000, CInt(Scalar("SELECT bedrid_yea_val FROM bus_bene_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND bus_bene_no = 2")))
    End Sub

    <Fact>
    Public Sub Emergency_insurance_loans_and_incomes_are_stored()
        Dim f = OpenForm1()
        SelectTab(f, f.emergency_tab)
        ' Each entry is grid, column and table. The values rise by 1000 per grid (101000, 102000
        ' and so on), so a value stored in the wrong table fails the check.
        Dim grids = New Object() {
            New Object() {f.eme_loan_datalist, "annual_pay", "eme_loan_tbl"},
            New Object() {f.eme_life_ins_datalist, "security_amount", "eme_life_ins_tbl"},
            New Object() {f.eme_damage_ins_datalist, "security_amount", "eme_damage_ins_tbl"},
            New Object() {f.eme_re_interd_datalist, "disp_income", "eme_re_interd_tbl"},
            New Object() {f.eme_tmp_income_datalist, "disp_income", "eme_tmp_income_tbl"},
            New Object() {f.eme_ano_income_datalist, "disp_income", "eme_ano_income_tbl"}}
        Dim val As Integer = 100000
        For Each g As Object() In grids
            val += 1000
            Dim grid As DataGridView = g(0)
            TypeCell(grid, g(1), grid.NewRowIndex, val.ToString())
            Assert.Equal(val, CInt(Scalar("SELECT " & g(1) & " FROM " & g(2) & " WHERE family_no = 1 AND fami_pat_no = 1")))
        Next
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Emergency_loan_and_income_totals_are_stored_and_added_up()
        Exec("UPDATE increase_budget_in_tbl SET re_interd_up_per = 2 WHERE family_no = 1 AND fami_pat_no = 1")
        Dim f = OpenForm1()
        SelectTab(f, f.emergency_tab)
        ' The first value typed into the add row creates row 0, and later cells go into row 0.
        TypeCell(f.eme_loan_datalist, "original_loan", f.eme_loan_datalist.NewRowIndex, "2000000")
        TypeCell(f.eme_loan_datalist, "annual_pay", 0, "240000")
        Dim g As DataGridView = f.eme_re_interd_datalist
        TypeCell(g, "re_interd_fs_no", g.NewRowIndex, "山田 太郎")
        TypeCell(g, "start_age", 0, "45")
        TypeCell(g, "end_age", 0, "60")
        TypeCell(g, "disp_income", 0, "500000")
        g = f.eme_tax_datalist
        TypeCell(g, "tax_fs_no", g.NewRowIndex, "山田 太郎")
        TypeCell(g, "start_age", 0, "43")
        TypeCell(g, "end_age", 0, "44")
        TypeCell(g, "tax_val", 0, "100000")

        '本人は基準年2024年に43歳：利子等は45歳（2026年）から60歳（2041年）まで毎年2%上がり、税金は2024年と2025年
        Dim re_int As Integer = CInt(Math.Round(Enumerable.Range(2, 16).Sum(Function(k) 500000 * 1.02 ^ k), 0, MidpointRounding.AwayFromZero))
        Dim where As String = " FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1"
        Assert.Equal(2000000, CInt(Scalar("SELECT eme_loan_all" & where)))
        Assert.Equal(re_int, CInt(Scalar("SELECT eme_re_int_all" & where)))
        ' The income starts at 45, so the first-year total is 0; tax starts at 43, so its
        ' first-year total is the full 100000.
        Assert.Equal(0, CInt(Scalar("SELECT eme_re_int_yearall" & where)))
        ' Two tax years of 100000 each, with no growth applied.
        Assert.Equal(200000, CInt(Scalar("SELECT eme_tax_all" & where)))
        Assert.Equal(100000, CInt(Scalar("SELECT eme_tax_yearall" & where)))
        '合計（cals.eme_inc_cals）
        Assert.Equal(re_int + 200000, CInt(Scalar("SELECT eme_disp_all" & where)))
        Assert.Equal(100000, CInt(Scalar("SELECT eme_disp_yearall" & where)))
        Assert.Equal((re_int + 200000).ToString(), f.eme_income_tab_allyear.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Scenario_house_goods_leisure_and_second_life_are_stored_for_all_four()
        Dim f = OpenForm1()
        ' Each entry holds the scenario number, its tab and its house, goods, leisure and
        ' second-life grids. The values are offset by the scenario number so that each row can be
        ' traced to its scenario.
        Dim scenarios = New Object() {
            New Object() {1, f.maineme_future_lifeeve_tab, f.maineme_house_datalist, f.maineme_durable_goods_datalist, f.maineme_leisure_datalist, f.maineme_second_life_datalist},
            New Object() {2, f.subeme_future_lifeeve_tab, f.subeme_house_datalist, f.subeme_durable_goods_datalist, f.subeme_leisure_datalist, f.subeme_second_life_datalist},
            New Object() {3, f.maininc_future_lifeeve_tab, f.maininc_house_datalist, f.maininc_durable_goods_datalist, f.maininc_leisure_datalist, f.maininc_second_life_datalist},
            New Object() {4, f.subinc_future_lifeeve_tab, f.subinc_house_datalist, f.subinc_durable_goods_datalist, f.subinc_leisure_datalist, f.subinc_second_life_datalist}}
        For Each s As Object() In scenarios
            Dim no As Integer = s(0)
            SelectTab(f, s(1))
            ' The grids are stored as Object, so DirectCast is needed to read NewRowIndex.
            TypeCell(s(2), "sche_val", DirectCast(s(2), DataGridView).NewRowIndex, (30000000 + no).ToString())
            TypeCell(s(3), "buy_budget", DirectCast(s(3), DataGridView).NewRowIndex, (300000 + no).ToString())
            TypeCell(s(4), "buy_budget", DirectCast(s(4), DataGridView).NewRowIndex, (200000 + no).ToString())
            TypeCell(s(5), "add_liv_cost", DirectCast(s(5), DataGridView).NewRowIndex, (100000 + no).ToString())
        Next
        For no As Integer = 1 To 4
            ' emergency_pat_no follows the array order, 1 to 4.
            Dim where As String = " WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = " & no
            Assert.Equal(30000000 + no, CInt(Scalar("SELECT sche_val FROM eme_house_tbl" & where)))
            Assert.Equal(300000 + no, CInt(Scalar("SELECT buy_budget FROM eme_dura_goods_tbl" & where)))
            Assert.Equal(200000 + no, CInt(Scalar("SELECT buy_budget FROM eme_leisure_tbl" & where)))
            Assert.Equal(100000 + no, CInt(Scalar("SELECT add_liv_cost FROM eme_second_life_tbl" & where)))
        Next

        '耐久消費財・余暇・第2の人生の変更（本人万が一、配偶者万が一、本人就労不能）
        SelectTab(f, f.subeme_future_lifeeve_tab)
        Choose(f.subeme_durable_goods_chg_combo, "住み替え", f.subeme_durable_goods_chg)
        Type(f.subeme_durable_goods_chg, "50000", f.subeme_leisure_chg)
        ' The choice and amount are stored only in scenario 2's emergency_pat_tbl row.
        Assert.Equal("住み替え", Scalar("SELECT durable_goods_exist FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 2"))
        Assert.Equal(50000, CInt(Scalar("SELECT durable_goods_val FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 2")))
        ' Scenario 1's column stays null, so the choice does not spread to other scenarios.
        Assert.True(IsDBNull(Scalar("SELECT durable_goods_exist FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 1")))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Scenario_second_life_total_survives_a_change_entry()
        '本人万が一のセカンドライフは配偶者の年齢で数える
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, 2, '山田 花子', '配偶者', '1984/01/10', '女', 40)")
        Dim f = OpenForm1()
        SelectTab(f, f.maineme_future_lifeeve_tab)
        Dim g As DataGridView = f.maineme_second_life_datalist
        TypeCell(g, "yutori_start_age", g.NewRowIndex, "65")
        TypeCell(g, "add_liv_cost", 0, "100000")
        ' The two change boxes hand focus to each other, so each one is left and validated in
        ' turn.
        Type(f.maineme_leisure_chg, "50000", f.maineme_second_life_chg)
        Type(f.maineme_second_life_chg, "30000", f.maineme_leisure_chg)

        '配偶者は基準年2024年に40歳：65歳（2049年）から100歳（2084年）までの36年
        Dim where As String = " FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 1"
        ' 36 years × 100000 = 3,600,000, and entering the change amounts leaves this total as it
        ' was.
        Assert.Equal(3600000, CInt(Scalar("SELECT second_life_all" & where)))
        Assert.Equal(30000, CInt(Scalar("SELECT second_life_val" & where)))
        Assert.Equal(50000, CInt(Scalar("SELECT leisure_val" & where)))
        '開き直しても、合計と変更はそれぞれの欄に
        f.Dispose()
        f = OpenForm1()
        SelectTab(f, f.maineme_future_lifeeve_tab)
        Assert.Equal("3600000", f.maineme_second_life_all.Text)
        Assert.Equal("30000", f.maineme_second_life_chg.Text)
    End Sub

    <Fact>
    Public Sub Scenario_leisure_total_survives_a_change_entry()
        Dim f = OpenForm1()
        SelectTab(f, f.maineme_future_lifeeve_tab)
        Dim g As DataGridView = f.maineme_leisure_datalist
        TypeCell(g, "buy_budget", g.NewRowIndex, "100000")
        ' A schedule time of 0 places the single purchase in the first year, so the total is the
        ' budget itself.
        TypeCell(g, "buy_sche_time", 0, "0")
        Type(f.maineme_leisure_chg, "50000", f.maineme_second_life_chg)

        'レジャーの合計は、変更の保存で前の値に戻らない
        Dim where As String = " FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 1"
        Assert.Equal(100000, CInt(Scalar("SELECT leisure_all" & where)))
        Assert.Equal(50000, CInt(Scalar("SELECT leisure_val" & where)))
    End Sub

    <Fact>
    Public Sub Scenario_child_support_and_death_and_care_funds_are_stored()
        AddChild(2, "山田 一郎", "子供１", "2015/06/10", 8)
        Dim f = OpenForm1()
        'お子様への援助（本人万が一と配偶者就労不能）
        SelectTab(f, f.maineme_child_lifeeve_tab)
        TypeCell(f.maineme_child_mar_datalist, "hope_aid_val", f.maineme_child_mar_datalist.NewRowIndex, "500000")
        SelectTab(f, f.subinc_child_lifeeve_tab)
        TypeCell(f.subinc_child_mar_datalist, "hope_aid_val", f.subinc_child_mar_datalist.NewRowIndex, "400000")
        ' Each tab writes to its own scenario number, 1 and 4 here.
        Assert.Equal(500000, CInt(Scalar("SELECT hope_aid_val FROM eme_chi_mar_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 1")))
        Assert.Equal(400000, CInt(Scalar("SELECT hope_aid_val FROM eme_chi_mar_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 4")))

        '死亡時整理資金（配偶者万が一）
        SelectTab(f, f.subeme_future_lifeeve_tab)
        ' Leaving the box stores the amount in scenario 2's arrd_found_tbl row.
        Type(f.subeme_arrd_found, "3000000", f.subeme_arrd_found_combo)
        Assert.Equal(3000000, CInt(Scalar("SELECT death_arr_fund_val FROM arrd_found_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 2")))

        '介護にまつわる費用１（本人就労不能）：本人（43歳）が65歳になる年の前は65歳未満の額、100歳になる年までは65歳以上の額
        SelectTab(f, f.maininc_future_lifeeve_tab)
        Type(f.maininc_arrd_found_c1_bef, "100000", f.maininc_arrd_found_c1_aft)
        Type(f.maininc_arrd_found_c1_aft, "200000", f.maininc_arrd_found_c2)
        ' 65 minus 43 = 22 years at 100000, then 36 years from 65 to 100 inclusive at 200000:
        ' 2,200,000 + 7,200,000 = 9,400,000.
        Dim care As Integer = (2046 - 2024) * 100000 + (2081 - 2046 + 1) * 200000
        Assert.Equal(care.ToString(), f.maininc_arrd_found_c1_all.Text)
        Assert.Equal(100000, CInt(Scalar("SELECT care_u65_val FROM arrd_found_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 3")))
        Assert.Equal(care, CInt(Scalar("SELECT care_val1 FROM arrd_found_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 3")))
        ' Scenario 4 has a row whose care total stays 0.
        Assert.Equal(0, CInt(Scalar("SELECT care_val1 FROM arrd_found_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 4")))
    End Sub

    <Fact>
    Public Sub Scenario_child_support_child_picked_in_the_new_row_is_stored()
        AddChild(2, "山田 一郎", "子供１", "2015/06/10", 8)
        Dim f = OpenForm1()
        SelectTab(f, f.maineme_child_lifeeve_tab)
        Dim g As DataGridView = f.maineme_child_mar_datalist
        '追加用の行のお子様を押して行に入り、選ばれて見えるセルを押して一覧（F4）から選び、援助年齢へ移る
        ClickCell(g, 0, g.NewRowIndex)
        ClickCell(g, 0, g.SelectedCells(0).RowIndex)
        g.BeginEdit(True)
        Dim combo As ComboBox = g.EditingControl
        combo.SelectedIndex = combo.FindStringExact("山田 一郎")
        ' Closing the list keeps the chosen item before the cell is left.
        combo.DroppedDown = False
        ' Clicking column 1 leaves the combo cell, which commits the child's name before the age
        ' is typed.
        ClickCell(g, 1, g.CurrentCell.RowIndex)
        TypeCell(g, "hope_aid_age", g.CurrentCell.RowIndex, "20")

        Dim where As String = " FROM eme_chi_mar_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 1"
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*)" & where)))
        Assert.Equal("山田 一郎", Scalar("SELECT child_mar_fs_no" & where).ToString())
        '基準年2024年に8歳、20歳になる年
        Assert.Equal(2036, CInt(Scalar("SELECT hope_aid_year" & where)))
        ' The add row is still allowed after the commit, so a second child could be entered.
        Assert.True(g.AllowUserToAddRows)
    End Sub

    <Fact>
    Public Sub Scenario_school_choices_and_education_cost_are_stored()
        AddChild(2, "山田 一郎", "子供１", "2015/06/10", 8)
        Dim f = OpenForm1()
        EnterAge(f, 1, "8")
        '学校の選択は四つのシナリオそれぞれに
        Dim tabs = New Object() {
            New Object() {1, f.maineme_child_lifeeve_tab, f.maineme_chi_edu1, f.maineme_chi_edu_ele_school_mno1, f.maineme_chi_edu_mid_school_mno1},
            New Object() {2, f.subeme_child_lifeeve_tab, f.subeme_chi_edu1, f.subeme_chi_edu_ele_school_mno1, f.subeme_chi_edu_mid_school_mno1},
            New Object() {3, f.maininc_child_lifeeve_tab, f.maininc_chi_edu1, f.maininc_chi_edu_ele_school_mno1, f.maininc_chi_edu_mid_school_mno1},
            New Object() {4, f.subinc_child_lifeeve_tab, f.subinc_chi_edu1, f.subinc_chi_edu_ele_school_mno1, f.subinc_chi_edu_mid_school_mno1}}
        For Each t As Object() In tabs
            SelectTab(f, t(1))
            Assert.True(DirectCast(t(2), Control).Visible)
            ' Only scenario 3 gets the private choice; the other tabs are only checked for a
            ' visible panel.
            If CInt(t(0)) = 3 Then Choose(t(3), "私立", t(4))
        Next
        Assert.Equal("私立", Scalar("SELECT ele_school_mno FROM eme_chi_edu_tbl WHERE emergency_pat_no = 3 AND child_edu_no = 1"))
        ' No other scenario row has the private choice, so each tab writes only its own scenario.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM eme_chi_edu_tbl WHERE emergency_pat_no <> 3 AND ele_school_mno = '私立'")))

        '教育費（本人就労不能）：小学校2年、残り5年に割る
        SelectTab(f, f.maininc_child_lifeeve_tab)
        Type(f.maininc_chi_edu_ele_school_val1, "1200000", f.maininc_chi_edu_mid_school_val1)
        Dim where As String = " FROM eme_chi_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 3 AND child_edu_no = 1"
        Assert.Equal(0, CInt(Scalar("SELECT ele1_val" & where)))
        Assert.Equal(240000, CInt(Scalar("SELECT ele2_val" & where)))
        Assert.Equal(1200000, CInt(Scalar("SELECT all_val" & where)))
        ' No education rate is set in this test, and the grown total is expected to equal the
        ' plain 1,200,000.
        Assert.Equal(1200000, CInt(Scalar("SELECT upall_val" & where)))
        Assert.Equal("1200000", f.maininc_chi_edu_all_upval_label1.Text)
        Assert.Equal(1200000, CInt(Scalar("SELECT education_all FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 3")))
        ' Scenario 1's education total stays 0 after scenario 3 is edited.
        Assert.Equal(0, CInt(Scalar("SELECT education_all FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 1")))
    End Sub

    <Fact>
    Public Sub Scenario_education_cost_of_a_kindergarten_child_starts_at_school_entry()
        AddChild(2, "山田 一郎", "子供１", "2019/06/10", 4)
        Exec("UPDATE increase_budget_pay_tbl SET education_up_per = 2 WHERE family_no = 1 AND fami_pat_no = 1")
        Dim f = OpenForm1()
        EnterAge(f, 1, "4")
        ' EnterAge creates the child rows. The form is then disposed so the kindergarten update
        ' below is read fresh when the form reopens.
        f.Dispose()
        '幼稚園（年中）の子：学年の欄は小学校の学年ではない
        Exec("UPDATE eme_chi_edu_tbl SET sch_status_mno = '幼稚園', sch_status_grade = 2 WHERE family_no = 1 AND fami_pat_no = 1 AND child_edu_no = 1")
        f = OpenForm1()
        SelectTab(f, f.maineme_child_lifeeve_tab)
        Type(f.maineme_chi_edu_ele_school_val1, "1200000", f.maineme_chi_edu_mid_school_val1)

        '小学校公立（初年度 350,000、2年目から 320,000 の6年）の割合で分け、入学までの3年分から上がる
        Dim where As String = " FROM eme_chi_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 1 AND child_edu_no = 1"
        ' 1,200,000 × 350,000 / 1,950,000 = 215,384.6, which rounds to 215385.
        Assert.Equal(215385, CInt(Scalar("SELECT ele1_val" & where)))
        Assert.Equal(CInt(215385 * 1.02 ^ 3), CInt(Scalar("SELECT ele1_upval" & where)))
        Assert.Equal(196924, CInt(Scalar("SELECT ele2_val" & where)))
    End Sub

    <Fact>
    Public Sub Scenario_education_cost_cleared_counts_as_zero()
        AddChild(2, "山田 一郎", "子供１", "2015/06/10", 8)
        Dim f = OpenForm1()
        EnterAge(f, 1, "8")
        SelectTab(f, f.maininc_child_lifeeve_tab)
        Type(f.maininc_chi_edu_ele_school_val1, "1200000", f.maininc_chi_edu_mid_school_val1)
        '教育費を消して Validated が起きると、0 として計算し直す（Mono のバインドは空欄を Validating で戻すので、Validated だけを起こす）
        f.maininc_chi_edu_ele_school_val1.Text = ""
        ' OnValidated is called through reflection to raise Validated alone, with the box already
        ' empty.
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.maininc_chi_edu_ele_school_val1, New Object() {EventArgs.Empty})
        Dim where As String = " FROM eme_chi_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 3 AND child_edu_no = 1"
        ' The cleared box counts as 0, so the yearly values, the grown total and the label all go
        ' to zero.
        Assert.Equal(0, CInt(Scalar("SELECT ele2_val" & where)))
        Assert.Equal(0, CInt(Scalar("SELECT upall_val" & where)))
        Assert.Equal("0", f.maininc_chi_edu_all_upval_label1.Text)
    End Sub

    <Fact>
    Public Sub Scenario_house_row_left_without_its_total_keeps_the_add_row()
        Dim f = OpenForm1()
        SelectTab(f, f.subeme_future_lifeeve_tab)
        Dim g As DataGridView = f.subeme_house_datalist
        '総額（all_val）を入れる前に予定年を入れる（合計の計算は総額の空の行で抜ける）
        TypeCell(g, "sche_year", g.NewRowIndex, "5")
        Assert.True(g.AllowUserToAddRows)
        '二件目の住宅を入れられる
        TypeCell(g, "sche_year", g.NewRowIndex, "8")
        ' Both rows are stored for scenario 2, and the second gets house_no 2.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM eme_house_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 2")))
        Assert.Equal(8, CInt(Scalar("SELECT sche_year FROM eme_house_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 2 AND house_no = 2")))
    End Sub

End Class
