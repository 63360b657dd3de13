Imports System.Reflection
Imports App = MONEY_BALANCE_PLANNING.My

''' <summary>
''' Form1 の入力。Form2 の「編集」と同じく、既定のインスタンスに家族1・パターン1 を入れて開き、
''' 利用者と同じくタブを選び、表に入力し、チェックを押して、money.sdf の新しいコピーを読む。
''' </summary>
Public Class Form1InputTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each Fact, so every test starts from its own
    ''' fresh copy of money.sdf and its own message capture.
    ''' </summary>
    Public Sub New()
        FreshDb()
        AutoCloseMessages()
    End Sub

    ''' <summary>
    ''' Runs after each test. Every open form is disposed, so the next access to the My.Forms
    ''' default instance gets a new Form1 or Form2 instead of one holding the previous test's state.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied into a list first, because disposing a form removes it from
        ' Application.OpenForms, and changing that collection during enumeration would throw.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    '編集中の Form1（Form2 の編集ボタンと同じ値）
    Private Shared Function OpenForm1() As Form1
        ' The default instance is used, as Form2 uses it. Family and pattern numbers are set
        ' before Show, so they are in place when Load runs on the first Show.
        Dim f As Form1 = App.MyProject.Forms.Form1
        f.plan_sel_family_no.Text = 1
        f.sel_fami_pat_no.Text = 1
        f.Show()
        ' Pumps pending window messages so the events raised by showing the form finish before the
        ' test asserts on its state.
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub SelectTab(ByVal f As Form1, ByVal tab As TabPage)
        ' Selecting a tab by code raises the same tab events as a user click, and the tests rely
        ' on those events to load rows and set help_label.
        f.main_program_tabcontrol.SelectedTab = tab
        Application.DoEvents()
    End Sub

    '新しい行に入力して、表の行として保存されたか
    Private Shared Sub AssertNewRowSaved(ByVal g As DataGridView, ByVal col As Integer, ByVal text As String, ByVal table As String, ByVal column As String)
        ' TypeCell must report the entry as accepted; the grid name is the failure message, so a
        ' failing grid can be told apart from the others.
        Assert.True(TypeCell(g, col, g.NewRowIndex, text), g.Name)
        ' The count must be exactly 1, so a row that was saved twice fails as surely as a row that
        ' was not saved.
        Assert.Equal(1L, Scalar("SELECT count(*) FROM " & table & " WHERE family_no = 1 AND fami_pat_no = 1 AND " & column & " = '" & text & "'"))
        ' The typed row is expected at index 0, because each grid starts with no data rows for
        ' family 1, pattern 1.
        Assert.Equal(text, Convert.ToString(g(col, 0).Value))
    End Sub

    '編集中のセルでキーを押す（Esc や Enter は一覧が受け取る）
    Private Shared Sub PressKey(ByVal g As DataGridView, ByVal key As Keys)
        ' ProcessDialogKey is protected, so it is called through reflection. This sends the grid a
        ' key without a real keyboard or window focus.
        GetType(DataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, New Object() {key})
        Application.DoEvents()
    End Sub

    'チェックボックスを押す（Checked が変わり Click が起きる）
    Private Shared Sub ClickCheck(ByVal c As CheckBox)
        ' CheckBox has no PerformClick, and OnClick is protected, so it is reached through
        ' reflection.
        GetType(CheckBox).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Selecting_a_tab_loads_its_rows()
        ' The pattern 2 row makes the later count of 1 show that loading filters on fami_pat_no as
        ' well as family_no.
        Exec("INSERT INTO fin_asset_tbl (family_no, fami_pat_no, product_name, balance) VALUES (1, 1, '定期預金', 300)")
        Exec("INSERT INTO house_tbl (family_no, fami_pat_no, house_val) VALUES (1, 1, 120)")
        Exec("INSERT INTO fin_asset_tbl (family_no, fami_pat_no, product_name, balance) VALUES (1, 2, '別のパターン', 1)")
        Dim f = OpenForm1()
        ' Nothing is loaded before a tab is chosen; the rows arrive only on the tab selection
        ' below.
        Assert.Equal(0, f.MoneyDataSet.Tables("fin_asset_tbl").Rows.Count)

        SelectTab(f, f.financial_assets_tab)
        Assert.Equal("金融資産 のタブが選択されています。", f.help_label.Text)
        Assert.Equal(1, f.MoneyDataSet.Tables("fin_asset_tbl").Rows.Count)
        Assert.Equal("定期預金", f.financal_asset_datalist.Rows(0).Cells("asset_product_name_colum").Value)

        SelectTab(f, f.future_lifeeve_tab)
        ' The house row inserted above appears on another tab, so each tab loads its own tables
        ' when it is selected.
        Assert.Equal(120, CInt(f.house_datalist.Rows(0).Cells("house_houseval_colum").Value))
    End Sub

    <Fact>
    Public Sub Family_grid_rejects_a_same_name_and_updates_the_child_school_status()
        ' Family row 2 is a child; the child_edu_tbl row points at that child by name through
        ' child_edu_fs_no.
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, 2, '山田 一郎', '子供１', '2015/06/10', '男', 8)")
        Exec("INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no, child_edu_fs_no) VALUES (1, 1, 1, '山田 一郎')")
        Dim f = OpenForm1()
        Dim g = f.profile_family_datalist
        ' The indexer is (column, row). Row 0 is the head of the family, so the child is grid row
        ' 1.
        Assert.Equal("山田 一郎", g(0, 1).Value)

        '本人と同じ名前は受け付けない
        Assert.False(TypeCell(g, 0, 1, "山田 太郎"))
        ' The array comparison checks that exactly one message appeared and that it was the
        ' duplicate-name warning.
        Assert.Equal({"同じ名前がありますので変更してください。"}, Messages)
        '断った名前は子供１の教育の行に入らない
        Assert.Equal("山田 一郎", Scalar("SELECT child_edu_fs_no FROM child_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND child_edu_no = 1"))

        '名前を直すと、子供１の教育の行に名前と基準日（2024/04/01）の学年が入る
        g.EditingControl.Text = "山田 二郎"
        ' The rejected entry left the cell in edit mode with its editing control. Moving the
        ' current cell commits the corrected text, and that commit is what updates child_edu_tbl.
        g.CurrentCell = g(1, 1)
        Application.DoEvents()
        Assert.Equal("山田 二郎", Scalar("SELECT child_edu_fs_no FROM child_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND child_edu_no = 1"))
        Assert.Equal("小学校", Scalar("SELECT sch_status_mno FROM child_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND child_edu_no = 1"))
        ' Integer results from Scalar are compared as Long, as with the counts elsewhere in this
        ' class.
        Assert.Equal(2L, Scalar("SELECT sch_status_grade FROM child_edu_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND child_edu_no = 1"))

        '形は合っていても無い日付（2月30日）は落ちずに断る
        Messages.Clear()
        ' Column 2 is the birthday. The value has the expected shape but is not a real calendar
        ' date.
        Assert.False(TypeCell(g, 2, 1, "2015/02/30"))
        Assert.Equal({"生年月日は、西暦で例：1974/02/03の形式で入れてください"}, Messages)
        ' Escape cancels the rejected edit, so the grid is not left in edit mode when Dispose
        ' runs.
        PressKey(g, Keys.Escape)
    End Sub

    <Fact>
    Public Sub Two_family_members_entered_one_after_another_are_saved()
        Dim f = OpenForm1()
        Dim g = f.profile_family_datalist
        ' Focus is needed for the simulated clicks to act on the grid as a user's clicks would.
        g.Focus()
        'マウスで追加用の行の名前を押して打ち、そのまま次の追加用の行の名前を押して打ち、その生年月日を押して打つ
        ClickCell(g, 0, g.NewRowIndex)
        g.BeginEdit(True)
        g.EditingControl.Text = "山田 花子"
        ' Clicking the new row while the first name is still being edited commits that name as
        ' grid row 1 and opens another new row.
        ClickCell(g, 0, g.NewRowIndex)
        g.BeginEdit(True)
        g.EditingControl.Text = "山田 一郎"
        ' Row 2 is the second added member, after the head at row 0 and the first added member at
        ' row 1.
        ClickCell(g, 2, 2)
        g.BeginEdit(True)
        g.EditingControl.Text = "2015/06/10"
        ' Clicking another column commits the birthday, and the age in column 3 is worked out from
        ' it.
        ClickCell(g, 4, 2)
        Assert.True(TypeCell(g, 1, 2, "子供１"))
        Assert.True(TypeCell(g, 5, 2, "男"))
        '二人とも一覧で一人ずつ保存され（本人はそのまま）、年齢は基準日 2024/04/01 の満年齢になって一覧と家族の欄に出る
        Assert.Equal("山田 太郎,山田 花子,山田 一郎", Scalar("SELECT group_concat(fam_name) FROM (SELECT fam_name FROM fam_stru_tbl WHERE family_no = 1 AND fami_pat_no = 1 ORDER BY id)"))
        Assert.Equal(8, CInt(g(3, 2).Value))
        Assert.Equal("山田 一郎様(8)", f.name_fam3.Text)
        '別のタブから戻っても、三人と追加用の行が並ぶ
        SelectTab(f, f.pay_tab)
        SelectTab(f, f.profile_tab)
        ' Four rows means the three saved members plus the grid's new row. After the tab round
        ' trip, no member is lost or shown twice.
        Assert.Equal(4, g.RowCount)
    End Sub

    <Fact>
    Public Sub Family_name_cancelled_with_escape_leaves_no_row()
        Dim f = OpenForm1()
        Dim g = f.profile_family_datalist
        '追加用の行に名前を打って Esc で取り消し、追加用の行を押し、その上の行を押しても落ちず、空の行も残らない
        g.Focus()
        g.CurrentCell = g(0, g.NewRowIndex)
        Application.DoEvents()
        g.BeginEdit(True)
        g.EditingControl.Text = "山田 花子"
        PressKey(g, Keys.Escape)
        g.CurrentCell = g(4, g.NewRowIndex)
        Application.DoEvents()
        g.CurrentCell = g(4, g.NewRowIndex - 1)
        Application.DoEvents()
        g.CurrentCell = g(4, 0)
        Application.DoEvents()
        ' Two rows means the head plus the new row. The cancelled name left no extra grid row, and
        ' the data table below holds only the head.
        Assert.Equal(2, g.RowCount)
        Assert.Equal(1, f.MoneyDataSet.fam_stru_tbl.Rows.Count)
    End Sub

    <Fact>
    Public Sub Plan_check_boxes_write_the_pattern_and_the_scenario()
        Dim f = OpenForm1()

        ClickCheck(f.all_income_chk)
        ' Each click writes to fam_pat_tbl at once, and a second click turns the flag back from 1
        ' to 0.
        Assert.Equal(1L, Scalar("SELECT all_income_chk FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1"))
        ClickCheck(f.all_income_chk)
        Assert.Equal(0L, Scalar("SELECT all_income_chk FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1"))

        ClickCheck(f.subinc_house_chk)
        ' Only scenario 4 of this family and pattern is written. The next query shows that no
        ' other emergency_pat_tbl row got house_chk.
        Assert.Equal(1L, Scalar("SELECT house_chk FROM emergency_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 4"))
        Assert.Equal(0L, Scalar("SELECT count(*) FROM emergency_pat_tbl WHERE house_chk = 1 AND NOT (family_no = 1 AND fami_pat_no = 1 AND emergency_pat_no = 4)"))
    End Sub

    <Fact>
    Public Sub Asset_real_estate_loan_and_insurance_grids_save()
        Dim f = OpenForm1()
        SelectTab(f, f.financial_assets_tab)
        'ローン種類はマスタから選べる
        Assert.Contains("自動車ローン", f.loan_mno_colum.Items.Cast(Of String)())

        ' The column index is different for each grid and points at the column whose saved value
        ' the query checks.
        AssertNewRowSaved(f.financal_asset_datalist, 1, "定期預金", "fin_asset_tbl", "product_name")
        AssertNewRowSaved(f.real_estate_datalist, 0, "自宅", "real_estate_tbl", "real_estate_name")
        AssertNewRowSaved(f.loan_datalist, 1, "山田 太郎", "loan_tbl", "nominee")
        AssertNewRowSaved(f.damage_ins_datalist, 5, "2020", "damage_ins_tbl", "cont_year")
        AssertNewRowSaved(f.life_ins_datalist, 6, "2018", "life_ins_tbl", "cont_year")
    End Sub

    <Fact>
    Public Sub Income_grids_save()
        Dim f = OpenForm1()
        SelectTab(f, f.income_tab)

        AssertNewRowSaved(f.all_income_datalist, 0, "給与", "all_income_tbl", "all_in_type_no")
        AssertNewRowSaved(f.oth_income_datalist, 0, "原稿料", "oth_income_tbl", "oth_in_type_no")
        AssertNewRowSaved(f.re_interd_datalist, 2, "60", "re_interd_tbl", "start_age")
        AssertNewRowSaved(f.tmp_income_datalist, 3, "1500", "tmp_imcome_tbl", "disp_income")
        AssertNewRowSaved(f.ano_income_datalist, 2, "65", "ano_imcome_tbl", "start_age")
        AssertNewRowSaved(f.soc_ins_datalist, 1, "60", "soc_ins_tbl", "soc_ins_val")
        AssertNewRowSaved(f.tax_datalist, 1, "40", "tax_tbl", "tax_val")
    End Sub

    <Fact>
    Public Sub Living_expense_boxes_save()
        Dim f = OpenForm1()
        SelectTab(f, f.pay_tab)

        ' Setting Text does not raise Validated, so the test raises it after giving the box focus,
        ' as leaving the box would.
        f.Food_budgetTextBox.Focus()
        f.Food_budgetTextBox.Text = "60"
        RaiseValidated(f.Food_budgetTextBox)
        Assert.Equal(60L, Scalar("SELECT food_budget FROM payment_tbl WHERE family_no = 1 AND fami_pat_no = 1"))

        f.Medical_costTextBox.Focus()
        f.Medical_costTextBox.Text = "12"
        RaiseValidated(f.Medical_costTextBox)
        Assert.Equal(12L, Scalar("SELECT medical_cost FROM payment_tbl WHERE family_no = 1 AND fami_pat_no = 1"))
    End Sub

    <Fact>
    Public Sub Future_life_event_grids_save()
        Dim f = OpenForm1()
        SelectTab(f, f.future_lifeeve_tab)

        AssertNewRowSaved(f.house_datalist, 1, "120", "house_tbl", "house_val")
        AssertNewRowSaved(f.durable_goods_datalist, 1, "2030", "durable_goods_tbl", "buy_sche_time")
        AssertNewRowSaved(f.leisure_datalist, 2, "50", "leisure_tbl", "buy_budget")
        AssertNewRowSaved(f.second_life_datalist, 0, "65", "second_life_tbl", "yutori_start_age")
    End Sub

    <Fact>
    Public Sub Enter_in_the_last_child_support_row_saves_no_blank_row()
        Dim f = OpenForm1()
        SelectTab(f, f.child_lifeeve_tab)
        Dim g = f.child_mar_datalist
        '援助額を入れた最後の行で援助額を直し、Enter で下の追加用の行へ移る
        Assert.True(TypeCell(g, 3, g.NewRowIndex, "100"))
        g.CurrentCell = g(3, 0)
        Application.DoEvents()
        g.BeginEdit(True)
        g.EditingControl.Text = "200"
        ' Enter commits 200 and moves to the new row. The asserts check that this updates the one
        ' saved row and saves no empty row.
        PressKey(g, Keys.Enter)
        Assert.Equal(1L, Scalar("SELECT count(*) FROM child_mar_tbl WHERE family_no = 1 AND fami_pat_no = 1"))
        Assert.Equal(200L, Scalar("SELECT hope_aid_val FROM child_mar_tbl WHERE family_no = 1 AND fami_pat_no = 1"))
    End Sub

    <Fact>
    Public Sub Future_balance_shows_the_future_totals()
        ' These UPDATEs change rows already in the fresh copy of money.sdf; they insert nothing.
        Exec("UPDATE future_inc_tbl SET future_inc_val = 1000000 WHERE family_no = 1 AND fami_pat_no = 1 AND future_inc_no = 6")
        Exec("UPDATE future_pay_tbl SET future_pay_val = 200000 WHERE family_no = 1 AND fami_pat_no = 1 AND future_pay_no = 3")
        Exec("UPDATE fam_pat_tbl SET li_ins_all = 30000, da_ins_all = 20000 WHERE family_no = 1 AND fami_pat_no = 1")
        Dim f = OpenForm1()

        SelectTab(f, f.future_balance_tab)
        Assert.Equal(1000000, CInt(f.future_income_datalist.Rows(0).Cells(1).Value))
        Assert.Equal("1000000", f.future_income_all.Text)
        ' 250000 is the 200000 future payment plus the 30000 and 20000 insurance totals set in
        ' fam_pat_tbl.
        Assert.Equal("250000", f.future_payment_all.Text)
        '画面上の「生きてるプランの総収入・総支出」にも出る
        Assert.Equal("1000000", f.lifeplan_income_text.Text)
        Assert.Equal("250000", f.lifeplan_pay_text.Text)
        Assert.Equal(250000L, Scalar("SELECT all_pay FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1"))

        '今後の収入に、マウスで追加用の行を押して項目を打ち、そのまま次の追加用の行を押して打っても、落ちずに二つ並ぶ
        Dim g = f.future_income_datalist
        ' The starting NewRowIndex is kept, because NewRowIndex moves down each time a row is
        ' added.
        Dim n As Integer = g.NewRowIndex
        ClickCell(g, 0, n)
        g.BeginEdit(True)
        g.EditingControl.Text = "退職金"
        ClickCell(g, 0, g.NewRowIndex)
        g.BeginEdit(True)
        g.EditingControl.Text = "年金"
        ClickCell(g, 1, n + 1)
        Assert.Equal({"退職金", "年金"}, {g(0, n).Value, g(0, n + 1).Value})
        '打った項目は表の保存で money.sdf に入り、今後の収入の合計も続く
        TypeCell(g, "future_inc_val", n, "500000")
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM future_inc_tbl WHERE family_no = 1 AND fami_pat_no = 1 AND future_inc_name IN ('退職金', '年金')"))
        ' The new total is the 1000000 already present plus the 500000 entered here.
        Assert.Equal("1500000", f.future_income_all.Text)
    End Sub

    <Fact>
    Public Sub Back_to_the_pattern_list_and_quit()
        Dim f2 = App.MyProject.Forms.Form2
        f2.Show()
        Application.DoEvents()

        'Form2 の「編集」で開いた Form1 の「リストに戻る」
        Dim f As Form1 = Nothing
        ' Form2's edit button opens Form1 here, and the back button is clicked from a Windows
        ' Forms Timer. Its Tick runs on the UI thread from any message loop that is pumping,
        ' including one that runs while up_btn1's click is still in progress.
        Dim back As New Timer With {.Interval = 100}
        AddHandler back.Tick,
            Sub(sender As Object, e As EventArgs)
                ' The first tick that finds a visible Form1 clicks its back button. A later tick
                ' disposes the timer and closes Form1 if it is still open.
                If f Is Nothing Then
                    f = Application.OpenForms.OfType(Of Form1).FirstOrDefault(Function(o) o.Visible)
                    If f IsNot Nothing Then f.back_menu_btn.PerformClick()
                Else
                    '戻れなかった時は閉じてテストを続ける
                    back.Dispose()
                    If Not f.IsDisposed Then f.Close()
                End If
            End Sub
        back.Start()
        f2.up_btn1.PerformClick()
        ' About 100 ms of pumping, one timer interval, gives any remaining tick time to run.
        For i As Integer = 1 To 5
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Next
        Assert.True(f.IsDisposed)
        Assert.True(f2.Visible)
        ' Form2 must be visible and enabled again, so going back from Form1 restores the pattern
        ' list.
        Assert.True(f2.Enabled)

        '開き直して、メニューの「閉じる」で画面を全て閉じる
        f = OpenForm1()
        ' The close menu item shuts down every form, not only Form1.
        f.閉じるToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Entering_a_group_shows_its_help()
        Dim f = OpenForm1()
        SelectTab(f, f.financial_assets_tab)

        ' Focus raises the grid's Enter event, which sets the help text for that group. DoEvents
        ' lets that event finish before the assert.
        f.loan_datalist.Focus()
        Application.DoEvents()
        Assert.Equal("ローンヘルプ　金額は「万円」で入力してください。", f.help_label.Text)
        f.financal_asset_datalist.Focus()
        Application.DoEvents()
        Assert.Equal("金融資産ヘルプ　金額は「万円」で入力してください。", f.help_label.Text)
    End Sub

End Class
