Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters
Imports App = MONEY_BALANCE_PLANNING.My

''' <summary>
''' 反映：Form1 の反映ボタンで Form23 を開き、計算・リセットで年ごとのテーブルを作り直す。
''' </summary>
Public Class CfCalcsTests

    'Form2 の編集と同じく家族番号・パターン番号を入れた Form1 で、反映ボタンから Form23 を開き、
    '開いた画面で（利用者の操作と同じくメッセージループから）onShown を行う
    Private Sub Reflect(ByVal onShown As Action(Of Form23))
        Dim f1 As Form1 = App.MyProject.Forms.Form1
        f1.plan_sel_family_no.Text = "1"
        f1.sel_fami_pat_no.Text = "1"
        Dim f23 As Form23 = App.MyProject.Forms.Form23
        ' The Shown handler only queues onShown with BeginInvoke, so the action runs from the
        ' message loop after Shown has returned, not inside it.
        Dim shown As EventHandler = Sub() f23.BeginInvoke(onShown, f23)
        AddHandler f23.Shown, shown
        Try
            ' reflect_btn_Click is private, so it is found through reflection and called with the
            ' reflect button as sender. Anything it throws reaches the test wrapped in a
            ' TargetInvocationException.
            GetType(Form1).GetMethod("reflect_btn_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                .Invoke(f1, New Object() {f1.reflect_btn, EventArgs.Empty})
        Finally
            ' Removing the handler in Finally stops a later Reflect call, on a Form23 default
            ' instance that is still alive, from running this test's action as well.
            RemoveHandler f23.Shown, shown
        End Try
    End Sub

    <Fact>
    Public Sub Calc_fills_income_expense_loan_house_and_education_years()
        FreshDb()
        AutoCloseMessages()
        '家族 1 パターン 1：基準日 2024/04/01、本人 山田 太郎 43歳（100歳は 2081 年）
        Exec("UPDATE increase_budget_pay_tbl SET payment_up_per = 1, education_up_per = 2 WHERE family_no = 1 AND fami_pat_no = 1")
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, sex_mno, age) VALUES (1, 1, 2, '山田 花子', '子供１', '2018/06/01', '女', 5)")
        Exec("INSERT INTO all_income_tbl (family_no, fami_pat_no, all_income_no, all_in_type_no, all_in_fs_no, start_age, disp_income, end_age, growth_rate) VALUES (1, 1, 1, '本人給与・事業収入(1)', '山田 太郎', 43, 500, 59, 2)")
        Exec("INSERT INTO payment_tbl (family_no, fami_pat_no, payment_no, food_budget, utilities_cost) VALUES (1, 1, 1, 60, 20)")
        Exec("INSERT INTO house_tbl (family_no, fami_pat_no, house_no, hc_type_mno, sche_year, sche_val, down_payment, house_rep_mno, pay_year, interest_rate) VALUES (1, 1, 1, '持家', 0, 3000, 500, '元利均等', 35, 1)")
        Exec("INSERT INTO loan_tbl (family_no, fami_pat_no, loan_no, loan_mno, repay_start, repay_end, annual_pay) VALUES (1, 1, 1, '自動車ローン', 2024, 2026, 40)")
        Exec("INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no, child_edu_fs_no, ele1_val, ele2_val) VALUES (1, 1, 1, '山田 花子', 30, 25)")

        Reflect(Sub(f23)
                    f23.all_income_sub_chk.Checked = True
                    f23.payment_sub_chk.Checked = True
                    f23.house_sub_chk.Checked = True
                    f23.loan_sub_chk.Checked = True
                    f23.child_edu_sub_chk.Checked = True
                    f23.answer_yes_btn.PerformClick()
                End Sub)

        '給与：43歳(2024)から59歳(2040)まで、500万円を毎年2%上げる
        Dim income = New all_incomeyear_tblTableAdapter().GetData(1, 1).OrderBy(Function(r) r.year).ToList()
        ' Ages 43 to 59 inclusive give 59 − 43 + 1 = 17 rows, 2024 to 2040. Year n after the start
        ' holds 500 × 1.02^n, so the last row is 500 × 1.02^16 ≈ 686.4.
        Assert.Equal(17, income.Count)
        Assert.Equal(2024, income(0).year)
        Assert.Equal(500D, income(0).values)
        Assert.Equal(510D, income(1).values)
        Assert.Equal(2040, income(16).year)
        Assert.Equal(500 * 1.02 ^ 16, CDbl(income(16).values), 6)

        '生活費：食費60＋水道光熱費20＝80万円を 2024 年から 2081 年まで毎年1%上げる
        Dim pay = New paymentyear_tblTableAdapter().GetData(1, 1).OrderBy(Function(r) r.year).ToList()
        ' 2024 to 2081 inclusive is 58 rows, and the second year is 80 × 1.01 = 80.8.
        Assert.Equal(58, pay.Count)
        Assert.Equal(80D, pay(0).values)
        Assert.Equal(80.8, CDbl(pay(1).values), 6)

        '住宅：3000万円−頭金500万円を金利1%・35年の元利均等で 2024～2058 年に返済、頭金は 2024 年
        Dim house = New houseyear_tblTableAdapter().GetData(1, 1).OrderBy(Function(r) r.year).ToList()
        Assert.Equal(35, house.Count)
        ' The expected payment is the level annuity on the 2500 borrowed, 2500 × 0.01 / (1 −
        ' 1.01^−35) ≈ 85.0 a year, over 35 rows from 2024 to 2058.
        Assert.Equal(2500 * 0.01 / (1 - 1.01 ^ -35), CDbl(house(0).loan_val), 6)
        Assert.Equal(500, house(0).down_payment)
        Assert.Equal(0, house(1).down_payment)
        Assert.Equal(2058, house(34).year)

        'ローン：2024～2026 年に年40万円
        Dim loan = New loanyear_tblTableAdapter().GetData(1, 1).OrderBy(Function(r) r.year).ToList()
        Assert.Equal({2024, 2025, 2026}, loan.Select(Function(r) r.year).ToArray())
        Assert.Equal({40D, 40D, 40D}, loan.Select(Function(r) r.values).ToArray())

        '教育：5歳の子の小学1年(6歳、2025年)30万円・2年(2026年)25万円を毎年2%上げる
        Dim edu = New child_eduyear_tblTableAdapter().GetData(1, 1).OrderBy(Function(r) r.year).ToList()
        Assert.Equal({2025, 2026}, edu.Select(Function(r) r.year).ToArray())
        ' Each amount is raised 2% for every year after 2024: 30 × 1.02 = 30.6 for 2025 and 25 ×
        ' 1.02² = 26.01 for 2026.
        Assert.Equal(30.6, CDbl(edu(0).values), 6)
        Assert.Equal(26.01, CDbl(edu(1).values), 6)

    End Sub

    <Fact>
    Public Sub Calc_takes_the_child_and_the_house_entered_in_Form1()
        FreshDb()
        AutoCloseMessages()
        Exec("INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no, child_edu_fs_no, ele1_val) VALUES (1, 1, 1, '山田 花子', 30)")
        ' Form1 is the My.Forms default instance, so Reflect later fetches this same form.
        ' Disposing it at the end lets the next access create a fresh one.
        Dim f1 As Form1 = App.MyProject.Forms.Form1
        f1.plan_sel_family_no.Text = "1"
        f1.sel_fami_pat_no.Text = "1"
        f1.Show()
        Application.DoEvents()
        Try
            '家族構成に子を入れる（年齢は入れない：自動計算）
            Dim fam = f1.profile_family_datalist
            TypeCell(fam, 0, fam.NewRowIndex, "山田 花子")
            ' The later cells go to row 1, which assumes one family row already comes before the
            ' row just started at NewRowIndex.
            TypeCell(fam, 1, 1, "子供１")
            TypeCell(fam, 2, 1, "2018/06/01")
            ' Moving the current cell to another row ends the edit of the new row, so the grid
            ' commits it before the tab changes.
            fam.CurrentCell = fam(0, 0)
            Application.DoEvents()
            '住宅：3年後に 3000万円（頭金 500万円）を 35年・1% の元利均等で買う。行の保存で家族構成も保存される
            f1.main_program_tabcontrol.SelectedTab = f1.future_lifeeve_tab
            Application.DoEvents()
            Dim house = f1.house_datalist
            TypeCell(house, 5, house.NewRowIndex, "3")
            TypeCell(house, 9, 0, "3000")
            TypeCell(house, 10, 0, "500")
            TypeCell(house, 11, 0, "元利均等")
            TypeCell(house, 12, 0, "35")
            TypeCell(house, 13, 0, "1")

            Reflect(Sub(f23)
                        f23.house_sub_chk.Checked = True
                        f23.child_edu_sub_chk.Checked = True
                        f23.answer_yes_btn.PerformClick()
                    End Sub)
        Finally
            f1.Dispose()
        End Try

        '住宅ローン：2027～2061 年に 2500万円の元利均等返済、頭金は 2027 年
        Dim loan = New houseyear_tblTableAdapter().GetData(1, 1).Where(Function(r) r.loan_val > 0).OrderBy(Function(r) r.year).ToList()
        Assert.Equal(35, loan.Count)
        Assert.Equal(2027, loan(0).year)
        Assert.Equal(2500 * 0.01 / (1 - 1.01 ^ -35), CDbl(loan(0).loan_val), 6)
        Assert.Equal(500, loan(0).down_payment)
        '教育：基準日に5歳の子の小学1年は 2025 年
        Dim edu = New child_eduyear_tblTableAdapter().GetData(1, 1).ToList()
        Assert.Equal({2025}, edu.Select(Function(r) r.year).ToArray())
        ' 30 is expected unchanged because no increase rate is set in this test, so it relies on
        ' the fresh database giving no education raise.
        Assert.Equal(30D, edu(0).values)
    End Sub

    <Fact>
    Public Sub Reset_clears_all_but_the_living_plan()
        FreshDb()
        AutoCloseMessages()
        ' The ordinary loan-year row must survive the reset, while both emergency rows must be
        ' gone. The sum_val checks use emergency numbers 1 and 3 and years 2000 to 2100, which
        ' cover these 2024 rows.
        Exec("INSERT INTO loanyear_tbl (family_no, fami_pat_no, loan_no, loan_mno, [year], [values]) VALUES (1, 1, 1, '自動車ローン', 2024, 40)")
        Exec("INSERT INTO eme_loanyear_tbl (family_no, fami_pat_no, eme_loan_no, loan_mno, [year], [values], emergency_no) VALUES (1, 1, 1, '自動車ローン', 2024, 40, 1)")
        Exec("INSERT INTO eme_houseyear_tbl (family_no, fami_pat_no, house_no, emergency_no, [year], loan_val) VALUES (1, 1, 1, 3, 2024, 85)")

        Reflect(Sub(f23)
                    f23.anser_reset_btn.PerformClick()
                    f23.answer_no_btn.PerformClick()
                End Sub)

        Assert.Equal(1, New loanyear_tblTableAdapter().GetData(1, 1).Count)
        Assert.Equal(0, New eme_loanyear_tblTableAdapter().sum_val(1, 1, 1, 2000, 2100).Count)
        Assert.Equal(0, New eme_houseyear_tblTableAdapter().sum_val(1, 1, 3, 2000, 2100).Count)
    End Sub

End Class
