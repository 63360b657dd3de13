Imports System.Reflection
Imports System.Xml

''' <summary>
''' Form1 の出力ボタンは report\ のテンプレートに家族の数字を書き、output\ に保存して Excel で見せる。
''' 教育費参考資料のボタンは report\ の PDF を開く（Mono では開けず、そのわけをメッセージで知らせる）。
''' 家族1・パターン1 に配偶者と、反映が書く年ごとの行（本人の給与 2024 年 500 から毎年 10 ずつ、生活費 300）、
''' 金融資産①800（複利 1%）を入れて使う。もしもの時（遺族・障害年金）には何も入れない。
''' </summary>
Public Class ReportsTests
    Implements IDisposable

    '利用者が Excel を閉じる代わりに、ブックの画面を閉じる（出力は画面を閉じるまで待つ）
    Private WithEvents excelCloser As New Timer With {.Interval = 200}

    Public Sub New()
        FreshDb()
        AutoCloseMessages()
        Exec("INSERT INTO fam_stru_tbl (family_no, fami_pat_no, fam_stru_no, fam_name, relation_mno, fam_birthday, fam_job, sex_mno, age) VALUES (1, 1, 2, '山田 花子', '配偶者', '1982/08/01', '会社員', '女', 41)")
        Exec("INSERT INTO fin_asset_tbl (family_no, fami_pat_no, fin_asset_no, product_name, balance, cf_assign_no) VALUES (1, 1, 1, '普通預金', 800, '①')")
        Exec("INSERT INTO all_income_tbl (family_no, fami_pat_no, all_income_no, all_in_type_no, growth_rate) VALUES (1, 1, 1, '本人給与・事業収入(1)', 2)")
        ' Fund ① grows 1% a year, so its second year starts from 800 × 1.01 = 808.
        Exec("UPDATE increase_budget_dep_tbl SET deposi_up_per1 = 1 WHERE family_no = 1 AND fami_pat_no = 1")
        For y As Integer = 2024 To 2040
            ' The salary is 500 in the base year and rises by 10 a year: 510 the next year, 660 in
            ' the last of the 17 rows.
            Exec("INSERT INTO all_incomeyear_tbl (family_no, fami_pat_no, all_incomeno, all_in_type_no, all_ins_fs_no, [year], [values]) VALUES (1, 1, 1, '本人給与・事業収入(1)', '1', " & y & ", " & (500 + (y - 2024) * 10) & ")")
        Next
        For y As Integer = 2024 To 2081
            ' 58 rows of 300 each.
            Exec("INSERT INTO paymentyear_tbl (family_no, fami_pat_no, payment_no, [year], [values]) VALUES (1, 1, 1, " & y & ", 300)")
        Next
        'ビルドは exe の隣に output\ を作る。テストでは exe の代わりにテストのフォルダ（report\ もここにある）を使う
        Dim output As String = Path.Combine(AppPath, "output")
        Directory.CreateDirectory(output)
        ' Old .xls outputs are deleted, so each test reads only the book it wrote, and a check
        ' that a file is absent means something.
        For Each f As String In Directory.GetFiles(output, "*.xls")
            File.Delete(f)
        Next
        excelCloser.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        excelCloser.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    Private Sub excelCloser_Tick(sender As Object, e As EventArgs) Handles excelCloser.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' A form is recognised by the assembly its type comes from, and only forms from the
            ' Excel interop assembly are closed.
            If f.GetType().Assembly.GetName().Name = "Microsoft.Office.Interop.Excel" Then f.Close()
        Next
    End Sub

    ''' <summary>
    ''' TrimEnd removes the trailing separator from the base directory, so the path is held without
    ''' one.
    ''' </summary>
    Private Shared ReadOnly AppPath As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)

    'Form2 の編集ボタンと同じく、家族・パターン番号を入れて開く。Load が apPath に入れる exe のフォルダは、
    'テストではテストのフォルダにする
    Private Shared Function OpenForm1() As Form1
        Dim f As New Form1()
        f.plan_sel_family_no.Text = "1"
        f.sel_fami_pat_no.Text = "1"
        f.Show()
        Application.DoEvents()
        ' apPath is written after Show, because Load assigns it.
        GetType(Form1).GetField("apPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, AppPath)
        Return f
    End Function

    ''' <summary>
    ''' The written .xls is SpreadsheetML XML, so it loads as an XmlDocument.
    ''' </summary>
    Private Shared Function Book(ByVal file As String) As XmlDocument
        Dim doc As New XmlDocument
        doc.Load(Path.Combine(AppPath, "output", file))
        Return doc
    End Function

    Private Shared Function Sheets(ByVal doc As XmlDocument) As List(Of XmlElement)
        ' Worksheet elements directly under the root, in document order. Cell numbers sheets from
        ' 1 into this list.
        Return doc.DocumentElement.ChildNodes.OfType(Of XmlElement).Where(Function(x) x.LocalName = "Worksheet").ToList()
    End Function

    '書き出したブックの sheet 枚目の (row, col) の値（SpreadsheetML の Data の文字列、無ければ Nothing）
    Private Shared Function Cell(ByVal doc As XmlDocument, ByVal sheet As Integer, ByVal row As Integer, ByVal col As Integer) As String
        Const ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
        Dim r As Integer = 0
        For Each rowNode As XmlElement In Sheets(doc)(sheet - 1).GetElementsByTagName("Row", ss)
            ' A row with ss:Index jumps to that number, and any other row follows the previous
            ' one. For example, rows with no index, Index=5, no index are numbered 1, 5, 6.
            r = If(rowNode.HasAttribute("Index", ss), CInt(rowNode.GetAttribute("Index", ss)), r + 1)
            If r <> row Then Continue For
            Dim c As Integer = 0
            For Each cellNode As XmlElement In rowNode.GetElementsByTagName("Cell", ss)
                ' Cells are counted the same way inside the row. An empty cell returns an empty
                ' string, and a position with no Cell element returns Nothing.
                c = If(cellNode.HasAttribute("Index", ss), CInt(cellNode.GetAttribute("Index", ss)), c + 1)
                If c = col Then Return cellNode.InnerText
            Next
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub FlowStock_writes_years_net_flow_and_savings_to_output()
        Dim f = OpenForm1()
        f.flow_stock_btn.PerformClick()

        Dim doc = Book("flow_stock.xls")
        ' Row 6 is the first year. Columns 2 to 5 hold the year, the age, the net flow and fund ①.
        Assert.Equal("2024", Cell(doc, 1, 6, 2))
        Assert.Equal("43", Cell(doc, 1, 6, 3))
        Assert.Equal("200", Cell(doc, 1, 6, 4))   '収入 500 − 支出 300
        Assert.Equal("800", Cell(doc, 1, 6, 5))   '金融資産①
        ' Second year: 800 × 1.01 = 808, plus the previous year's net of 200.
        Assert.Equal("1008", Cell(doc, 1, 7, 5))  '800 × 1.01 + 前年の収支 200
    End Sub

    <Fact>
    Public Sub FlowStock_counts_a_deposit_given_fund_one_in_the_asset_grid()
        Exec("DELETE FROM fin_asset_tbl")
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.financial_assets_tab
        Application.DoEvents()
        '金融資産の表に普通預金 800 を入れ、資金移動の一覧から ① を選ぶ
        Dim g As DataGridView = f.financal_asset_datalist
        TypeCell(g, "product_name", g.NewRowIndex, "普通預金")
        TypeCell(g, "balance", 0, "800")
        ' This time the fund comes only from the grid. Picking ① in cf_assign_no is what ties it
        ' to the fund ① column checked below.
        TypeCell(g, "cf_assign_no", 0, "①")
        f.flow_stock_btn.PerformClick()

        Dim doc = Book("flow_stock.xls")
        Assert.Equal("800", Cell(doc, 1, 6, 5))   '金融資産①
        Assert.Equal("1008", Cell(doc, 1, 7, 5))
    End Sub

    <Fact>
    Public Sub SavingGraph_on_the_living_plan_fills_the_cash_flow_sheet()
        Dim f = OpenForm1()
        f.saving_graph_btn.PerformClick()

        Dim doc = Book("saving_graph.xls")
        Assert.Equal({"キャッシュフロー表　現状", "収支グラフ　現状", "貯蓄残高推移グラフ　現状"},
                     Sheets(doc).Select(Function(s) s.GetAttribute("Name", "urn:schemas-microsoft-com:office:spreadsheet")).ToArray())
        Assert.Equal("山田 太郎 様", Cell(doc, 1, 1, 1))
        ' Column 7 is the second year, so the salary is 510 and the net is 510 − 300 = 210.
        Assert.Equal("2025", Cell(doc, 1, 5, 7))
        Assert.Equal("510", Cell(doc, 1, 15, 7))  '本人給与
        Assert.Equal("210", Cell(doc, 1, 36, 7))  '年間収支
        Assert.Equal("1008", Cell(doc, 1, 38, 7)) '金融資産①
    End Sub

    <Fact>
    Public Sub CashFlow_on_a_spouse_emergency_tab_prints_that_plan()
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.subeme_future_lifeeve_tab
        Application.DoEvents()
        f.cash_flow_btn.PerformClick()

        Dim doc = Book("cash_flow_s2.xls")
        ' The heading names the spouse emergency plan, and the book is cash_flow_s2 rather than
        ' the living plan's cash_flow.
        Assert.Equal("パターン1 パターン（配偶者万が一プラン）", Cell(doc, 1, 2, 1))
        Assert.Equal("500", Cell(doc, 1, 15, 6))   '本人給与は続く
        Assert.Equal("200", Cell(doc, 1, 40, 6))   '年間収支
        ' The 17 salary rows add up to 17 × (500 + 660) / 2 = 9860.
        Assert.Equal("9860", Cell(doc, 1, 24, 6))  '残り期間の収入 500 + 510 + … + 660
        Assert.False(File.Exists(Path.Combine(AppPath, "output", "cash_flow.xls")))
    End Sub

    <Fact>
    Public Sub SavingGraph_on_the_client_emergency_tab_fills_its_book_with_nothing_entered_under_moshimo()
        'もしもの時の年金の行は、何も入れなくても枠にある（money.sql）
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.maineme_future_lifeeve_tab
        Application.DoEvents()
        f.saving_graph_btn.PerformClick()

        Dim doc = Book("saving_graph_s1.xls")
        Assert.Equal("パターン1 パターン（本人が万が一プラン）", Cell(doc, 1, 2, 1))
        Assert.Empty(Application.OpenForms.OfType(Of prog)())   '進捗の画面は閉じている
    End Sub

    <Fact>
    Public Sub SavingGraph_on_the_living_plan_takes_a_first_year_transfer_out_of_fund_four_off_its_running_total()
        '④ から 利子・配当・不動産 へ、最初の年（本人 43 歳）に 100
        Exec("INSERT INTO from_to_tbl (family_no, fami_pat_no, from_to_no, from_no, to_no, val, flg, [year]) VALUES (1, 1, 1, '④', '利子・配当・不動産', 100, 1, 43)")
        Dim f = OpenForm1()
        f.saving_graph_btn.PerformClick()

        Dim doc = Book("saving_graph.xls")
        ' The 100 moved out of fund ④ in the first year shows as −100 in column 6. With no further
        ' transfer, column 7 still reads −100.
        Assert.Equal("-100", Cell(doc, 1, 41, 6))
        Assert.Equal("-100", Cell(doc, 1, 41, 7))
    End Sub

    <Fact>
    Public Sub CashFlow_on_the_client_emergency_tab_takes_a_first_year_transfer_out_of_fund_four_off_its_running_total()
        Exec("INSERT INTO from_to_tbl (family_no, fami_pat_no, from_to_no, from_no, to_no, val, flg, [year]) VALUES (1, 1, 1, '④', '利子・配当・不動産', 100, 1, 43)")
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.maineme_future_lifeeve_tab
        Application.DoEvents()
        f.cash_flow_btn.PerformClick()

        Dim doc = Book("cash_flow_s1.xls")
        ' The same first-year transfer, seen in the client-emergency cash flow book at row 55.
        Assert.Equal("-100", Cell(doc, 1, 55, 6))
        Assert.Equal("-100", Cell(doc, 1, 55, 7))
    End Sub

    <Fact>
    Public Sub CashFlow_on_the_client_emergency_tab_counts_the_yearly_rows_of_two_houses()
        '本人万が一の住宅：1 は基準年（予定 0 年後）から返済 100、2 は予定 2 年後（2026 年）から返済 50
        Exec("INSERT INTO eme_house_tbl (family_no, fami_pat_no, emergency_pat_no, house_no, sche_year) VALUES (1, 1, 1, 1, 0)")
        ' House 2 has yearly rows only from 2026, matching its sche_year of 2.
        Exec("INSERT INTO eme_house_tbl (family_no, fami_pat_no, emergency_pat_no, house_no, sche_year) VALUES (1, 1, 1, 2, 2)")
        For y As Integer = 2024 To 2027
            Exec("INSERT INTO eme_houseyear_tbl (family_no, fami_pat_no, house_no, emergency_no, [year], loan_val, insurance, pf_ce_all, property_tax, aid_val, house_all, house_oth, down_payment) VALUES (1, 1, 1, 1, " & y & ", 100, 0, 0, 0, 0, 100, 0, 0)")
            If y >= 2026 Then Exec("INSERT INTO eme_houseyear_tbl (family_no, fami_pat_no, house_no, emergency_no, [year], loan_val, insurance, pf_ce_all, property_tax, aid_val, house_all, house_oth, down_payment) VALUES (1, 1, 2, 1, " & y & ", 50, 0, 0, 0, 0, 50, 0, 0)")
        Next
        Dim f = OpenForm1()
        f.main_program_tabcontrol.SelectedTab = f.maineme_future_lifeeve_tab
        Application.DoEvents()
        f.cash_flow_btn.PerformClick()

        Dim doc = Book("cash_flow_s1.xls")
        Assert.Equal("100", Cell(doc, 1, 28, 6))     '住居費 2024 年
        Assert.Equal("150", Cell(doc, 1, 28, 8))     '2026 年は 2 軒
        ' 300 × 58 = 17400, plus house 1's four payments of 100 = 17800.
        Assert.Equal("17800", Cell(doc, 1, 37, 6))   '残り期間の支出：生活費 300 × 58 年 + 住宅 1 の返済 400
    End Sub

    <Fact>
    Public Sub FlowStock_books_a_recurring_transfer_up_to_age_100_when_it_starts_late()
        '④ から 利子・配当・不動産 へ、本人 90 歳（2071 年、47 年後）から毎年 10
        Exec("INSERT INTO from_to_tbl (family_no, fami_pat_no, from_to_no, from_no, to_no, val, flg, [year]) VALUES (1, 1, 1, '④', '利子・配当・不動産', 10, 2, 90)")
        Dim f = OpenForm1()
        f.flow_stock_btn.PerformClick()

        Dim doc = Book("flow_stock.xls")
        ' There are no salary rows after 2040, so that year's net is only the transfer of 10 minus
        ' the living cost of 300.
        Assert.Equal("-290", Cell(doc, 1, 58, 4))   '2071 年：利子 10 − 生活費 300
    End Sub

    <Fact>
    Public Sub CashFlow_and_saving_graphs_write_their_books_when_the_family_has_no_self_row()
        '家族の表の本人の行を消し、配偶者だけが残る
        Exec("DELETE FROM fam_stru_tbl WHERE relation_mno = '本人'")
        Dim f = OpenForm1()
        ' The cash flow runs on the living plan, then the saving graph on all four emergency tabs,
        ' all with no self row. An empty Messages shows that none of them reported a message.
        f.cash_flow_btn.PerformClick()
        For Each tab As TabPage In {f.maineme_future_lifeeve_tab, f.subeme_future_lifeeve_tab, f.maininc_future_lifeeve_tab, f.subinc_future_lifeeve_tab}
            f.main_program_tabcontrol.SelectedTab = tab
            Application.DoEvents()
            f.saving_graph_btn.PerformClick()
        Next
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Cover_writes_the_family_and_pattern_heading()
        Dim f = OpenForm1()
        f.Cover_btn.PerformClick()

        Dim doc = Book("cover.xls")
        ' The cover carries the family heading on row 8 and the pattern heading on row 10.
        Assert.Equal("山田 太郎 様", Cell(doc, 1, 8, 1))
        Assert.Equal("パターン1 パターン", Cell(doc, 1, 10, 1))
    End Sub

    <Fact>
    Public Sub Education_reference_button_shows_why_the_shipped_pdf_did_not_open()
        Dim f = OpenForm1()
        Dim pdf As String = Path.Combine(AppPath, "report", "教育費参考資料.pdf")
        ' Reading the file's start shows that the PDF is there, so the message below comes from
        ' failing to open it, not from a missing file.
        Assert.StartsWith("%PDF-", File.ReadAllText(pdf))

        'Mono には PDF を開くアプリが無いので、Process.Start は見つけた PDF を開けず「Access denied」になる
        '（PDF が無ければ「ファイルが見つからない」）。ボタンはそれをメッセージで知らせ、プログラムは続く
        GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.chi_edu_school_test_val_btn2, New Object() {EventArgs.Empty})
        Assert.Equal({"Access denied"}, Messages)
    End Sub

End Class
