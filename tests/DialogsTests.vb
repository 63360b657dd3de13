Imports System.Reflection
Imports App = MONEY_BALANCE_PLANNING.My

''' <summary>
''' Form6・Form8（年ごとの教育費）、Form21（資金移動）、Form7（上昇率マスタ）。
''' 各画面は Form1 や Form23 のボタンと同じく、既定のインスタンスに家族・パターン番号を入れて開く。
''' </summary>
Public Class DialogsTests
    Implements IDisposable

    ''' <summary>
    ''' Every test starts from this state: one child aged 1 with fam_stru_no 2 and an education rate
    ''' of 2%. The expected grown values below are computed from these two numbers.
    ''' </summary>
    Public Sub New()
        FreshDb()
        AutoCloseMessages()
        '家族1・パターン1 に子供（1歳）を一人、教育費の上昇率 2%
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, 2, '山田 一郎', '子', '2023/01/10', '男', 1)")
        Exec("UPDATE increase_budget_pay_tbl SET education_up_per = 2 WHERE family_no = 1 AND fami_pat_no = 1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are listed first, because disposing one removes it from
        ' Application.OpenForms while the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    '編集中の Form1（Form2 の編集ボタンと同じ値）
    Private Shared Function OpenForm1() As Form1
        ' The family and pattern numbers are set on the default instance before Show, so its load
        ' sees them. Form6, Form7, Form8 and Form21 then read the same default instance and their
        ' totals update its labels.
        App.MyProject.Forms.Form1.plan_sel_family_no.Text = 1
        App.MyProject.Forms.Form1.sel_fami_pat_no.Text = 1
        App.MyProject.Forms.Form1.Show()
        Return App.MyProject.Forms.Form1
    End Function

    <Fact>
    Public Sub Form6_year_cost_is_stored_and_Form1_total_follows()
        ' The education row uses child_edu_no 2 to match the child's fam_stru_no. Every amount
        ' column gets a zero: 8 totals, 30 yearly values (6 kindergarten, 6 elementary, 3 middle,
        ' 3 high, 6 preparation, 6 university) and 30 grown values make the 68 repeats.
        Exec("INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no, child_edu_fs_no, kind_school_val, ele_school_val, mid_school_val, high_school_val, preuni_school_val, univ_school_val, all_val, upall_val, " &
             "kind1_val, kind2_val, kind3_val, kind4_val, kind5_val, kind6_val, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, mid1_val, mid2_val, mid3_val, high1_val, high2_val, high3_val, " &
             "preuni1_val, preuni2_val, preuni3_val, preuni4_val, preuni5_val, preuni6_val, uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val, " &
             "kind1_upval, kind2_upval, kind3_upval, kind4_upval, kind5_upval, kind6_upval, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, mid1_upval, mid2_upval, mid3_upval, high1_upval, high2_upval, high3_upval, " &
             "preuni1_upval, preuni2_upval, preuni3_upval, preuni4_upval, preuni5_upval, preuni6_upval, uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval) VALUES (1, 1, 2, '山田 一郎'" & String.Concat(Enumerable.Repeat(", 0", 68)) & ")")
        Dim f1 = OpenForm1()

        'Form1 の chi_edu_kind_val_det_btn2 と同じく開く
        App.MyProject.Forms.Form6.family_no_text.Text = f1.plan_sel_family_no.Text
        App.MyProject.Forms.Form6.fami_pat_no_text.Text = f1.sel_fami_pat_no.Text
        App.MyProject.Forms.Form6.edu_type.Text = 2
        App.MyProject.Forms.Form6.Show()
        Dim f6 = App.MyProject.Forms.Form6
        ' The stored zero is displayed as "0", not as an empty box.
        Assert.Equal("0", f6.kind3_val_text.Text)

        '3年目（2歳の年、1年後）に 100000
        f6.kind3_val_text.Text = "100000"
        ' RaiseValidated stands in for the user leaving the box, which is what stores the value.
        RaiseValidated(f6.kind3_val_text)

        Assert.Equal(100000, CInt(Scalar("SELECT kind3_val FROM child_edu_tbl WHERE child_edu_no = 2")))
        ' The grown value is 100000 × 1.02 to the power 1, which is 102000, because this year is
        ' one year away.
        Assert.Equal(102000, CInt(Scalar("SELECT kind3_upval FROM child_edu_tbl WHERE child_edu_no = 2")))
        ' Only one yearly field is nonzero, so the kindergarten total equals that field and
        ' upall_val equals its grown value.
        Assert.Equal(100000, CInt(Scalar("SELECT kind_school_val FROM child_edu_tbl WHERE child_edu_no = 2")))
        Assert.Equal(102000, CInt(Scalar("SELECT upall_val FROM child_edu_tbl WHERE child_edu_no = 2")))
        Assert.Equal("100000", f6.kind_all_val.Text)
        'Form1 の教育費合計と将来支出
        Assert.Equal("102000", f1.chi_edu_all_upval_label2.Text)
        Assert.Equal(102000, CInt(Scalar("SELECT education_all FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1")))
    End Sub

    <Fact>
    Public Sub Form6_close_button_closes_it()
        Dim f1 = OpenForm1()
        App.MyProject.Forms.Form6.family_no_text.Text = f1.plan_sel_family_no.Text
        App.MyProject.Forms.Form6.fami_pat_no_text.Text = f1.sel_fami_pat_no.Text
        App.MyProject.Forms.Form6.edu_type.Text = 2
        App.MyProject.Forms.Form6.Show()
        Dim f6 = App.MyProject.Forms.Form6

        f6.window_close_btn.PerformClick()
        ' The close button disposes the form rather than hiding it.
        Assert.True(f6.IsDisposed)
    End Sub

    <Fact>
    Public Sub Form6_university_year_waits_one_year_per_preuni_year()
        Exec("INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no, child_edu_fs_no, kind_school_val, ele_school_val, mid_school_val, high_school_val, preuni_school_val, univ_school_val, all_val, upall_val, " &
             "kind1_val, kind2_val, kind3_val, kind4_val, kind5_val, kind6_val, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, mid1_val, mid2_val, mid3_val, high1_val, high2_val, high3_val, " &
             "preuni1_val, preuni2_val, preuni3_val, preuni4_val, preuni5_val, preuni6_val, uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val, " &
             "kind1_upval, kind2_upval, kind3_upval, kind4_upval, kind5_upval, kind6_upval, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, mid1_upval, mid2_upval, mid3_upval, high1_upval, high2_upval, high3_upval, " &
             "preuni1_upval, preuni2_upval, preuni3_upval, preuni4_upval, preuni5_upval, preuni6_upval, uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval) VALUES (1, 1, 2, '山田 一郎'" & String.Concat(Enumerable.Repeat(", 0", 68)) & ")")
        '浪人（予備校）2年：大学はその2年あと
        Exec("UPDATE child_edu_tbl SET preuni1_val = 500000, preuni2_val = 500000 WHERE child_edu_no = 2")
        ' The two preparation years are stored before Form6 opens, so the form counts them when it
        ' computes the university year offsets.
        Dim f1 = OpenForm1()
        App.MyProject.Forms.Form6.family_no_text.Text = f1.plan_sel_family_no.Text
        App.MyProject.Forms.Form6.fami_pat_no_text.Text = f1.sel_fami_pat_no.Text
        App.MyProject.Forms.Form6.edu_type.Text = 2
        App.MyProject.Forms.Form6.Show()
        Dim f6 = App.MyProject.Forms.Form6

        '1歳の子の大学2年目は 18 + 2 - 1 = 19年後、3年目は 20年後、6年目は 23年後
        f6.uni2_val_text.Text = "1000000"
        ' Each box is validated separately, so every year is stored and grown on its own.
        RaiseValidated(f6.uni2_val_text)
        f6.uni3_val_text.Text = "1000000"
        RaiseValidated(f6.uni3_val_text)
        f6.uni6_val_text.Text = "1000000"
        RaiseValidated(f6.uni6_val_text)

        ' With 2 preparation years the second university year is grown 19 times: 1.02 to the 19th
        ' power is about 1.4568, so about 1,456,811.
        Assert.Equal(CInt(Math.Pow(1.02, 19) * 1000000), CInt(Scalar("SELECT uni2_upval FROM child_edu_tbl WHERE child_edu_no = 2")))
        Assert.Equal(CInt(Math.Pow(1.02, 20) * 1000000), CInt(Scalar("SELECT uni3_upval FROM child_edu_tbl WHERE child_edu_no = 2")))
        Assert.Equal(CInt(Math.Pow(1.02, 23) * 1000000), CInt(Scalar("SELECT uni6_upval FROM child_edu_tbl WHERE child_edu_no = 2")))
    End Sub

    <Fact>
    Public Sub Form8_scenario_year_cost_is_stored_and_Form1_total_follows()
        Exec("INSERT INTO eme_chi_edu_tbl (family_no, fami_pat_no, emergency_pat_no, child_edu_no, child_edu_fs_no, kind_school_val, ele_school_val, mid_school_val, high_school_val, preuni_school_val, univ_school_val, all_val, upall_val, " &
             "kind1_val, kind2_val, kind3_val, kind4_val, kind5_val, kind6_val, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, mid1_val, mid2_val, mid3_val, high1_val, high2_val, high3_val, " &
             "preuni1_val, preuni2_val, preuni3_val, preuni4_val, preuni5_val, preuni6_val, uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val, " &
             "kind1_upval, kind2_upval, kind3_upval, kind4_upval, kind5_upval, kind6_upval, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, mid1_upval, mid2_upval, mid3_upval, high1_upval, high2_upval, high3_upval, " &
             "preuni1_upval, preuni2_upval, preuni3_upval, preuni4_upval, preuni5_upval, preuni6_upval, uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval) VALUES (1, 1, 1, 2, '山田 一郎'" & String.Concat(Enumerable.Repeat(", 0", 68)) & ")")
        Dim f1 = OpenForm1()

        'Form1 の maineme_chi_edu_*_val_det_btn2 と同じく開く（本人万が一）
        App.MyProject.Forms.Form8.family_no_text.Text = f1.plan_sel_family_no.Text
        App.MyProject.Forms.Form8.fami_pat_no_text.Text = f1.sel_fami_pat_no.Text
        App.MyProject.Forms.Form8.edu_type.Text = 2
        App.MyProject.Forms.Form8.status_type.Text = 1
        App.MyProject.Forms.Form8.Show()
        Dim f8 = App.MyProject.Forms.Form8

        '大学2年目（18 - 1 = 17年後）に 1000000
        f8.uni2_val_text.Text = "1000000"
        RaiseValidated(f8.uni2_val_text)

        ' With no preparation years in this scenario row, the second university year is grown 17
        ' times, which is about 1.4 million. This one value is checked in the year column, the
        ' university total, the grown total, the Form1 label and the scenario total, because only
        ' one field is nonzero.
        Dim upval As Integer = CInt(Math.Pow(1.02, 23 - 1 - 5) * 1000000)
        Assert.Equal(1000000, CInt(Scalar("SELECT uni2_val FROM eme_chi_edu_tbl WHERE emergency_pat_no = 1 AND child_edu_no = 2")))
        Assert.Equal(upval, CInt(Scalar("SELECT uni2_upval FROM eme_chi_edu_tbl WHERE emergency_pat_no = 1 AND child_edu_no = 2")))
        Assert.Equal(1000000, CInt(Scalar("SELECT univ_school_val FROM eme_chi_edu_tbl WHERE emergency_pat_no = 1 AND child_edu_no = 2")))
        Assert.Equal(upval, CInt(Scalar("SELECT upall_val FROM eme_chi_edu_tbl WHERE emergency_pat_no = 1 AND child_edu_no = 2")))
        Assert.Equal(upval.ToString(), f1.maineme_chi_edu_all_upval_label2.Text)
        Assert.Equal(upval, CInt(Scalar("SELECT education_all FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 1")))
    End Sub

    <Fact>
    Public Sub Form8_income_loss_scenario_total_follows()
        ' Only the key columns are given, so every amount column is left null. Form8 still
        ' computes the total from this row.
        Exec("INSERT INTO eme_chi_edu_tbl (family_no, fami_pat_no, emergency_pat_no, child_edu_no, child_edu_fs_no) VALUES (1, 1, 3, 2, '山田 一郎')")
        Dim f1 = OpenForm1()

        'Form1 の maininc_chi_edu_*_val_det_btn2 と同じく開く（本人就労不能）
        App.MyProject.Forms.Form8.family_no_text.Text = f1.plan_sel_family_no.Text
        App.MyProject.Forms.Form8.fami_pat_no_text.Text = f1.sel_fami_pat_no.Text
        App.MyProject.Forms.Form8.edu_type.Text = 2
        ' status_type 3 matches the emergency_pat_no 3 row inserted above, and the total lands in
        ' that scenario's emergency_pat_tbl row.
        App.MyProject.Forms.Form8.status_type.Text = 3
        App.MyProject.Forms.Form8.Show()
        Dim f8 = App.MyProject.Forms.Form8

        '3年目（2歳の年、1年後）に 100000
        f8.kind3_val_text.Text = "100000"
        RaiseValidated(f8.kind3_val_text)

        ' 100000 grown for one year gives 102000, the same figure Form6 produces for its own
        ' table.
        Assert.Equal("102000", f1.maininc_child_edu_all_text.Text)
        Assert.Equal(102000, CInt(Scalar("SELECT education_all FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 3")))
    End Sub

    <Fact>
    Public Sub Form8_university_years_shift_by_the_preparation_years()
        '大学準備 1・2年目に記入あり（2年）
        Exec("INSERT INTO eme_chi_edu_tbl (family_no, fami_pat_no, emergency_pat_no, child_edu_no, child_edu_fs_no, preuni1_val, preuni2_val) VALUES (1, 1, 1, 2, '山田 一郎', 500000, 500000)")
        Dim f1 = OpenForm1()
        App.MyProject.Forms.Form8.family_no_text.Text = f1.plan_sel_family_no.Text
        App.MyProject.Forms.Form8.fami_pat_no_text.Text = f1.sel_fami_pat_no.Text
        App.MyProject.Forms.Form8.edu_type.Text = 2
        App.MyProject.Forms.Form8.status_type.Text = 1
        App.MyProject.Forms.Form8.Show()
        Dim f8 = App.MyProject.Forms.Form8

        '大学2年目は 17 + 2 年後、3年目は 18 + 2 年後
        f8.uni2_val_text.Text = "1000000"
        RaiseValidated(f8.uni2_val_text)
        f8.uni3_val_text.Text = "1000000"
        RaiseValidated(f8.uni3_val_text)

        ' Two preparation years add 2 to the no-preparation offset of 17, giving the same 19 and
        ' 20 powers that Form6 uses.
        Assert.Equal(CInt(Math.Pow(1.02, 19) * 1000000), CInt(Scalar("SELECT uni2_upval FROM eme_chi_edu_tbl WHERE emergency_pat_no = 1 AND child_edu_no = 2")))
        Assert.Equal(CInt(Math.Pow(1.02, 20) * 1000000), CInt(Scalar("SELECT uni3_upval FROM eme_chi_edu_tbl WHERE emergency_pat_no = 1 AND child_edu_no = 2")))
    End Sub

    <Fact>
    Public Sub Form7_growth_rate_is_stored()
        ' Form1 is opened first, as it is when its master button opens Form7; the result is not
        ' needed here.
        OpenForm1()
        'Form1 の master_btn（Form23 の mst_btn も同じ）と同じく開く
        App.MyProject.Forms.Form7.family_no_text.Text = 1
        App.MyProject.Forms.Form7.fami_pat_no_text.Text = 1
        App.MyProject.Forms.Form7.Show()
        Dim f7 = App.MyProject.Forms.Form7
        ' Val turns the displayed rate into a number, so the check does not depend on how many
        ' decimals the box shows.
        Assert.Equal("2", Val(f7.education_up_per.Text).ToString())

        f7.education_up_per.Text = "3.5"
        RaiseValidated(f7.education_up_per)
        f7.deposi_up_per1.Text = "1.25"
        RaiseValidated(f7.deposi_up_per1)

        ' One form writes to two tables: the education rate goes to increase_budget_pay_tbl and
        ' the deposit rate to increase_budget_dep_tbl.
        Assert.Equal(3.5D, CDec(Scalar("SELECT education_up_per FROM increase_budget_pay_tbl WHERE family_no = 1 AND fami_pat_no = 1")))
        Assert.Equal(1.25D, CDec(Scalar("SELECT deposi_up_per1 FROM increase_budget_dep_tbl WHERE family_no = 1 AND fami_pat_no = 1")))
    End Sub

    '資金移動表の貯蓄残高の行（22〜26）
    Private Shared Function Balances(ByVal g As DataGridView) As String
        ' Rows 22 to 26 are read cell by cell; cells are joined with commas and rows with
        ' semicolons, so a single string comparison covers the whole block.
        Return String.Join(";", Enumerable.Range(22, 5).Select(Function(r) String.Join(",", Enumerable.Range(0, g.ColumnCount).Select(Function(c) CStr(g.Item(c, r).Value)))))
    End Function

    'Form1 の cash_move_btn・資金移動タブと同じく開く
    Private Shared Function OpenForm21() As Form21
        ' The numbers are copied from the default Form1, so OpenForm1 must run first.
        App.MyProject.Forms.Form21.family_no_text.Text = App.MyProject.Forms.Form1.plan_sel_family_no.Text
        App.MyProject.Forms.Form21.fami_pat_no_text.Text = App.MyProject.Forms.Form1.sel_fami_pat_no.Text
        App.MyProject.Forms.Form21.Show()
        Return App.MyProject.Forms.Form21
    End Function

    '年齢の列を選び、移動元・移動先・金額を入れる
    Private Shared Sub SelectMove(ByVal f21 As Form21, ByVal col As Integer, ByVal from_no As String, ByVal to_no As String, ByVal val As String)
        ' Setting CurrentCell does not raise CellClick, so the private handler is called through
        ' reflection, as a user's click on that age column in row 22 would.
        f21.dg_f.CurrentCell = f21.dg_f.Item(col, 22)
        f21.GetType().GetMethod("dg_f_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f21, New Object() {f21.dg_f, New DataGridViewCellEventArgs(col, 22)})
        ' SelectedItem only takes effect when the string matches an item in the list exactly, such
        ' as "①".
        f21.cash_from_combo.SelectedItem = from_no
        f21.cash_to_combo.SelectedItem = to_no
        f21.cash_val_text.Text = val
    End Sub

    <Fact>
    Public Sub Form21_moves_are_stored_shown_and_undone()
        OpenForm1()
        Dim f21 = OpenForm21()
        Dim g = f21.dg_f
        '本人 43歳から100歳までの列
        Assert.Equal("43歳", g.Columns(0).HeaderText)
        Assert.Equal("100歳", g.Columns(g.ColumnCount - 1).HeaderText)
        ' Balances with no moves yet, kept as the baseline to show that each move changes the
        ' table.
        Dim none = Balances(g)

        '45歳で一時的に 50 を ①→②
        SelectMove(f21, 2, "①", "②", "50")
        ' The age label confirms that column 2 is 45.
        Assert.Equal("45", f21.main_age_label.Text)
        f21.tmp_move_btn.PerformClick()
        Dim one = Balances(g)
        Assert.NotEqual(none, one)
        ' In row 22 the value at 45 is 50 below the value at 44, so the temporary move applies in
        ' its own year.
        Assert.Equal(-50.0, CDbl(g.Item(2, 22).Value) - CDbl(g.Item(1, 22).Value))

        '50歳から毎年 10 を ①→③
        SelectMove(f21, 7, "①", "③", "10")
        f21.cont_move_btn.PerformClick()
        Dim two = Balances(g)
        Assert.NotEqual(one, two)

        ' Each button press stores one row.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM from_to_tbl WHERE family_no = 1 AND fami_pat_no = 1")))
        ' flg is 1 for the temporary move and 2 for the continuous one.
        Assert.Equal(1, CInt(Scalar("SELECT flg FROM from_to_tbl WHERE year = 45 AND from_no = '①' AND to_no = '②' AND val = 50")))
        Assert.Equal(2, CInt(Scalar("SELECT flg FROM from_to_tbl WHERE year = 50 AND from_no = '①' AND to_no = '③' AND val = 10")))

        '開き直しても同じ表
        f21.close_btn.PerformClick()
        f21 = OpenForm21()
        ' After close and reopen, the grid is rebuilt from from_to_tbl and matches the table as it
        ' was before the close.
        Assert.Equal(two, Balances(f21.dg_f))

        'ひとつ戻る：継続的移動が消え、一時的移動だけの表に戻る
        f21.back_btn.PerformClick()
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM from_to_tbl WHERE family_no = 1 AND fami_pat_no = 1")))
        Assert.Equal(1, CInt(Scalar("SELECT flg FROM from_to_tbl")))
        Assert.Equal(one, Balances(f21.dg_f))
    End Sub

    <Fact>
    Public Sub Form21_without_family_rows_starts_at_age_1_and_moves_are_undone()
        ' With the family rows gone, the columns start at age 1 instead of the main person's age.
        Exec("DELETE FROM fam_stru_tbl WHERE family_no = 1 AND fami_pat_no = 1")
        OpenForm1()
        Dim f21 = OpenForm21()
        Assert.Equal("1歳", f21.dg_f.Columns(0).HeaderText)
        Assert.Equal("100歳", f21.dg_f.Columns(f21.dg_f.ColumnCount - 1).HeaderText)

        '10歳から毎年 10 を ①→③、3歳で一時的に 50 を ①→②、ひとつずつ戻す
        SelectMove(f21, 9, "①", "③", "10")
        f21.cont_move_btn.PerformClick()
        SelectMove(f21, 2, "①", "②", "50")
        f21.tmp_move_btn.PerformClick()
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM from_to_tbl WHERE family_no = 1 AND fami_pat_no = 1")))
        ' Two presses remove the two moves in reverse order and leave from_to_tbl empty for this
        ' pattern.
        f21.back_btn.PerformClick()
        f21.back_btn.PerformClick()
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM from_to_tbl WHERE family_no = 1 AND fami_pat_no = 1")))
    End Sub

    <Fact>
    Public Sub Form21_first_year_transfer_out_of_fund_four_enters_its_running_total()
        OpenForm1()
        Dim f21 = OpenForm21()
        ' Reads the running total in row 26 at the first two columns, ages 43 and 44, as "a,b".
        Dim row26 As Func(Of String) = Function() CStr(f21.dg_f.Item(0, 26).Value) & "," & CStr(f21.dg_f.Item(1, 26).Value)
        '43歳（最初の列）で一時的に 100 を ④→利子・配当・不動産：④累 は最初の列から −100
        SelectMove(f21, 0, "④", "利子・配当・不動産", "100")
        f21.tmp_move_btn.PerformClick()
        ' The 100 leaves fund ④ in the first column itself, and the running total carries -100
        ' into 44.
        Assert.Equal("-100,-100", row26())
        f21.close_btn.PerformClick()
        f21 = OpenForm21()
        ' The reloaded grid computes the same running total from the stored move.
        Assert.Equal("-100,-100", row26())
        '43歳から毎年 10 を ④→利子・配当・不動産
        SelectMove(f21, 0, "④", "利子・配当・不動産", "10")
        f21.cont_move_btn.PerformClick()
        ' Adding 10 a year from 43: 43 is -100 - 10 = -110 and 44 is -110 - 10 = -120.
        Assert.Equal("-110,-120", row26())
        f21.back_btn.PerformClick()
        ' Undoing the continuous move restores the totals of the temporary move alone.
        Assert.Equal("-100,-100", row26())
    End Sub

End Class
