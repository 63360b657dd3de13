Imports System.Data.SqlServerCe
Imports App = MONEY_BALANCE_PLANNING.My

''' <summary>
''' Form1 の一覧の合計（J14・J23・J24）。Form2 の「編集」と同じく家族1・パターン1で Form1 を開き、利用者のように
''' 一覧に入力して、合計の欄と表を読む。
''' </summary>
Public Class Form1TotalsTests
    Implements IDisposable

    Public Sub New()
        FreshDb()
        AutoCloseMessages()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    Private Shared Sub Exec(ByVal sql As String)
        Using conn As New SqlCeConnection(App.MySettings.Default.moneyConnectionString)
            conn.Open()
            Using cmd As New SqlCeCommand(sql, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Scalar(ByVal sql As String) As Object
        Using conn As New SqlCeConnection(App.MySettings.Default.moneyConnectionString)
            conn.Open()
            Using cmd As New SqlCeCommand(sql, conn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Function Pattern(ByVal col As String) As Object
        Return Scalar("SELECT " & col & " FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1")
    End Function

    'Form2 の「編集」と同じ値で開く
    Private Shared Function OpenForm1() As Form1
        Dim f As New Form1()
        f.plan_sel_family_no.Text = "1"
        f.sel_fami_pat_no.Text = "1"
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub J24_scenario_durable_goods_leisure_and_house_totals_are_stored_for_all_four()
        '住宅の合計は配偶者が100歳になる年まで
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, 2, '山田 花子', '配偶者', '1984/01/10', '女', 40)")
        Dim f = OpenForm1()
        Dim scenarios = New Object() {
            New Object() {1, f.maineme_future_lifeeve_tab, f.maineme_durable_goods_datalist, f.maineme_leisure_datalist, f.maineme_house_datalist},
            New Object() {2, f.subeme_future_lifeeve_tab, f.subeme_durable_goods_datalist, f.subeme_leisure_datalist, f.subeme_house_datalist},
            New Object() {3, f.maininc_future_lifeeve_tab, f.maininc_durable_goods_datalist, f.maininc_leisure_datalist, f.maininc_house_datalist},
            New Object() {4, f.subinc_future_lifeeve_tab, f.subinc_durable_goods_datalist, f.subinc_leisure_datalist, f.subinc_house_datalist}}
        For Each s As Object() In scenarios
            f.main_program_tabcontrol.SelectedTab = s(1)
            Application.DoEvents()
            For Each g As DataGridView In {s(2), s(3)}
                TypeCell(g, "buy_sche_time", g.NewRowIndex, "1")
                TypeCell(g, "buy_budget", 0, "100000")
            Next
            '持ち家（総額が正）で、1年後から共益費
            Dim house As DataGridView = s(4)
            TypeCell(house, "common_expenses", house.NewRowIndex, "10000")
            TypeCell(house, "all_val", 0, "1")
            TypeCell(house, "sche_year", 0, "1")
        Next
        For no As Integer = 1 To 4
            Dim where As String = " WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = " & no
            Assert.Equal(100000, CInt(Scalar("SELECT buy_val FROM eme_dura_goods_tbl" & where)))
            Assert.Equal(100000, CInt(Scalar("SELECT durable_goods_all FROM emergency_pat_tbl" & where)))
            Assert.Equal(100000, CInt(Scalar("SELECT buy_val FROM eme_leisure_tbl" & where)))
            Assert.Equal(100000, CInt(Scalar("SELECT leisure_all FROM emergency_pat_tbl" & where)))
            Assert.True(CInt(Scalar("SELECT housing_all FROM emergency_pat_tbl" & where)) > 0)
        Next
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub J23_emergency_insurance_contract_age_and_totals_follow_the_contract_year()
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.emergency_tab
        Application.DoEvents()
        For Each g As DataGridView In {f.eme_life_ins_datalist, f.eme_damage_ins_datalist}
            TypeCell(g, "annual_premium", g.NewRowIndex, "120000")
            TypeCell(g, "payment_period", 0, "10")
            TypeCell(g, "insure_fs_no", 0, "山田 太郎")
            TypeCell(g, "cont_year", 0, "2020")
        Next
        '1980年生まれが2020年に契約。基準年2024年から2029年までの6年分
        Assert.Equal(40, CInt(Scalar("SELECT cont_age FROM eme_life_ins_tbl")))
        Assert.Equal(40, CInt(Scalar("SELECT cont_age FROM eme_damage_ins_tbl")))
        Assert.Equal(720000, CInt(Pattern("eme_life_ins_all")))
        Assert.Equal(720000, CInt(Pattern("eme_damega_ins_all")))
        Assert.Equal(1440000, CInt(Pattern("eme_ins_all")))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub J14_living_plan_insurance_totals_are_stored_and_added_up()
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
        Assert.Equal(870000, CInt(Pattern("ins_all")))
        Assert.Equal(150000, CInt(Pattern("ins_yearall")))
        Assert.Equal("870000", f.ins_allyear.Text)
        Assert.Empty(Messages)
    End Sub

End Class
