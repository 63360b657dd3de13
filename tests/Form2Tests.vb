Imports System.Reflection
Imports App = MONEY_BALANCE_PLANNING.My

''' <summary>
''' 起動画面 Form2（家族と5つのパターン枠、名前・基準日・説明、編集、複製、削除、決算月、エクスポート・
''' インポート、パターンの選択とリストに戻る）。プログラムと同じく既定のインスタンスを開く。
''' </summary>
Public Class Form2Tests
    Implements IDisposable

    ''' <summary>
    ''' Folder of the fresh database copy, as returned by FreshDb. Start points Form2's apPath here,
    ''' and the export and import tests put their files here.
    ''' </summary>
    Private ReadOnly dir As String

    Public Sub New()
        dir = FreshDb()
        AutoCloseMessages()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' The argument is a table name, optionally followed by a WHERE clause. It is appended to
    ''' SELECT COUNT(*) FROM.
    ''' </summary>
    Friend Shared Function Count(ByVal tableAndWhere As String) As Integer
        Return CInt(Scalar("SELECT COUNT(*) FROM " & tableAndWhere))
    End Function

    '起動（Load が apPath を実行ファイルのフォルダにするので、dataRead_Click の接続先はテスト用のコピーに向け直す）
    Private Function Start() As Form2
        ' The My.Forms default instance is used, as in the program. Once it has been disposed,
        ' My.Forms creates a new one the next time it is accessed.
        Dim f As Form2 = App.MyProject.Forms.Form2
        f.Show()
        Application.DoEvents()
        ' apPath is private, so reflection writes it. This must happen after Show, because Load
        ' assigns its own value.
        GetType(Form2).GetField("apPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, dir)
        Return f
    End Function

    '入力欄に入って文字を入れ、次の欄へ移る（Leave が保存する）
    Private Shared Sub Type(ByVal f As Form2, ByVal box As Control, ByVal text As String, ByVal [next] As Control)
        ' Moving ActiveControl onto box and then to [next] raises box's Leave; setting Text alone
        ' would not.
        f.ActiveControl = box
        box.Text = text
        f.ActiveControl = [next]
        Application.DoEvents()
    End Sub

    '画面（ファイルダイアログ、Form1）が開いたら answer で操作する
    Private Shared Sub WhenShown(ByVal match As Func(Of Form, Boolean), ByVal answer As Action(Of Form))
        ' A WinForms timer ticks on the UI thread inside the modal loop, so it can act on a dialog
        ' or form while the click that opened it is still blocked.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub(sender As Object, e As EventArgs)
                ' Only visible forms are matched, so a form that exists but is not yet shown is
                ' left for a later tick.
                Dim shown As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso match(x))
                If shown IsNot Nothing Then
                    ' The timer is disposed before answer runs, so the answer is given only once.
                    t.Dispose()
                    answer(shown)
                End If
            End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Returns every control under c, depth first, with each control before its own children.
    ''' </summary>
    Private Shared Function Descendants(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    'ファイルダイアログ：ファイル名の欄に path を入れて 保存／開く を押す
    Private Shared Function IsFileDialog(ByVal f As Form) As Boolean
        ' A form counts as a file dialog when any button inside it reads Save or Open once its
        ' mnemonic ampersand is removed.
        Return Descendants(f).Any(Function(c) TypeOf c Is Button AndAlso {"Save", "Open"}.Contains(c.Text.Replace("&", "")))
    End Function

    Private Shared Sub AnswerFile(ByVal f As Form, ByVal path As String)
        ' The file name box is taken as the first ComboBox with DropDown style. GetType Is leaves
        ' out ComboBox subclasses.
        Descendants(f).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso DirectCast(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown).Text = path
        DirectCast(Descendants(f).First(Function(c) TypeOf c Is Button AndAlso {"Save", "Open"}.Contains(c.Text.Replace("&", ""))), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub Start_shows_the_last_family_and_its_five_pattern_slots()
        ' A second family with five named patterns is added. The form then shows family 2 rather
        ' than family 1 from the seeded data.
        Exec("INSERT INTO family_tbl (family_no, main_name, closing_month) VALUES (2, '佐藤 花子', 9)")
        For p As Integer = 1 To 5
            Exec("INSERT INTO fam_pat_tbl (family_no, fami_pat_no, pat_name) VALUES (2, " & p & ", 'プラン" & p & "')")
        Next

        Dim f As Form2 = Start()

        Assert.Equal("2", f.plan_sel_family_no.Text)
        Assert.Equal("佐藤 花子", f.main_name.Text)
        Assert.Equal("9", f.closing_month.Text)
        Assert.Equal({"プラン1", "プラン2", "プラン3", "プラン4", "プラン5"},
                     {f.pat_sel_pat_name_text1.Text, f.pat_sel_pat_name_text2.Text, f.pat_sel_pat_name_text3.Text,
                      f.pat_sel_pat_name_text4.Text, f.pat_sel_pat_name_text5.Text})
    End Sub

    <Fact>
    Public Sub Name_date_and_description_typed_into_a_slot_are_saved_on_leaving_each_box()
        Dim f As Form2 = Start()

        Type(f, f.pat_sel_pat_name_text2, "老後重視", f.pat_sel_base_date_text2)
        Type(f, f.pat_sel_base_date_text2, "20250401", f.pat_sel_pat_detail_text2)
        Type(f, f.pat_sel_pat_detail_text2, "繰上げ返済あり", f.pat_sel_pat_name_text3)

        Assert.Equal("老後重視", Scalar("SELECT pat_name FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 2"))
        ' Eight typed digits come back stored in slashed form, so the date is reformatted before
        ' saving.
        Assert.Equal("2025/04/01", Scalar("SELECT base_date FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 2"))
        Assert.Equal("繰上げ返済あり", Scalar("SELECT pat_detail FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 2"))
    End Sub

    <Fact>
    Public Sub Edit_opens_Form1_on_the_slot_and_comes_back_to_the_list()
        Dim f As Form2 = Start()
        Dim opened As String = Nothing
        ' The handler records what Form1 loaded and presses its back button, so control returns to
        ' Form2 and the click below can finish.
        WhenShown(Function(x) TypeOf x Is Form1,
                  Sub(x)
                      Dim f1 As Form1 = DirectCast(x, Form1)
                      opened = f1.plan_sel_family_no.Text & "-" & f1.sel_fami_pat_no.Text & " " & f1.name_fam1.Text
                      f1.back_menu_btn.PerformClick()
                  End Sub)

        '名前も基準日もない枠は開かない
        f.up_btn2.PerformClick()
        ' Slot 2 has no name or base date, so the click ends with two messages and no Form1.
        Assert.Equal(2, Messages.Count)
        Assert.Null(opened)

        ' Slot 1 in the seeded data has both a name and a base date, so Form1 opens on family 1,
        ' pattern 1.
        f.up_btn1.PerformClick()

        Assert.Equal("1-1 山田 太郎様(43)", opened)
        ' After Form1's back button, Form2 is both shown and usable again.
        Assert.True(f.Visible AndAlso f.Enabled)
        ' Opening a slot writes today's date into update_date.
        Assert.Equal(CStr(Date.Today), Scalar("SELECT update_date FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1"))
    End Sub

    <Fact>
    Public Sub Copy_puts_the_pattern_into_the_next_slot()
        Dim f As Form2 = Start()

        f.copy_btn1.PerformClick()

        Assert.Equal("パターン1", f.pat_sel_pat_name_text2.Text)
        Assert.Equal("2024/04/01", f.pat_sel_base_date_text2.Text)
        ' The copy brings the pattern's family rows along, not just the fam_pat_tbl row.
        Assert.Equal(1, Count("fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 2"))
        Assert.Equal(1, Count("fam_stru_tbl WHERE family_no = 1 AND fami_pat_no = 2"))
    End Sub

    <Fact>
    Public Sub Delete_asks_first_and_leaves_an_empty_slot_that_can_be_named_and_edited()
        Dim f As Form2 = Start()

        ' Answer is the reply given to the confirmation. With No, the family rows stay.
        Answer = DialogResult.No
        f.del_btn1.PerformClick()
        Assert.Equal(1, Count("fam_stru_tbl WHERE family_no = 1 AND fami_pat_no = 1"))

        Answer = DialogResult.Yes
        f.del_btn1.PerformClick()
        Assert.Equal(0, Count("fam_stru_tbl WHERE family_no = 1 AND fami_pat_no = 1"))
        Assert.Equal("", f.pat_sel_pat_name_text1.Text)
        ' Both messages, the declined one and the accepted one, are the same confirmation.
        Assert.All(Messages, Sub(m) Assert.Contains("パターンデータを削除していいですか。", m))

        '消した枠に名前と基準日を入れ直して、編集で開く
        Type(f, f.pat_sel_pat_name_text1, "新プラン", f.pat_sel_base_date_text1)
        Type(f, f.pat_sel_base_date_text1, "20250401", f.pat_sel_pat_detail_text1)
        Dim opened As String = Nothing
        WhenShown(Function(x) TypeOf x Is Form1,
                  Sub(x)
                      Dim f1 As Form1 = DirectCast(x, Form1)
                      opened = f1.plan_sel_family_no.Text & "-" & f1.sel_fami_pat_no.Text
                      f1.back_menu_btn.PerformClick()
                  End Sub)
        f.up_btn1.PerformClick()

        Assert.Equal("1-1", opened)
        Assert.Equal("新プラン", Scalar("SELECT pat_name FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1"))
        Assert.Equal("2025/04/01", Scalar("SELECT base_date FROM fam_pat_tbl WHERE family_no = 1 AND fami_pat_no = 1"))
    End Sub

    <Fact>
    Public Sub Closing_month_is_saved_when_it_is_a_number()
        Dim f As Form2 = Start()

        Type(f, f.closing_month, "6", f.pat_sel_pat_name_text1)
        Assert.Equal(6L, Scalar("SELECT closing_month FROM family_tbl WHERE family_no = 1"))

        ' A value that is not a number is refused. The stored month stays 6 and exactly one
        ' message is shown.
        Type(f, f.closing_month, "x", f.pat_sel_pat_name_text1)
        Assert.Equal(6L, Scalar("SELECT closing_month FROM family_tbl WHERE family_no = 1"))
        Assert.Equal({"決算月は数字で入れてください"}, Messages)

        '編集で開く Form1 の見出しの決算月も家族の決算月
        Dim shown As String = Nothing
        WhenShown(Function(x) TypeOf x Is Form1,
                  Sub(x)
                      shown = DirectCast(x, Form1).closing_month.Text
                      DirectCast(x, Form1).back_menu_btn.PerformClick()
                  End Sub)
        ' The heading on Form1 shows the closing month saved above.
        f.up_btn1.PerformClick()
        Assert.Equal("6", shown)
    End Sub

    <Fact>
    Public Sub Export_writes_the_family_to_an_encrypted_opd_file()
        Dim f As Form2 = Start()
        Dim opd As String = Path.Combine(dir, "family.opd")
        ' The dialog watcher is set up before the click, because the click does not return until
        ' the dialog closes.
        WhenShown(AddressOf IsFileDialog, Sub(d) AnswerFile(d, opd))

        ' The export and import buttons are on TabPage1, so that tab is selected first.
        f.tab_botton.SelectedTab = f.TabPage1
        f.dataOut.PerformClick()

        Assert.Contains("エクスポートが完了しました。", Messages)
        ' No intermediate .enc file is left behind in the folder.
        Assert.False(File.Exists(Path.Combine(dir, "family.enc")))
        ' The table name cannot be found in the raw .opd text, because the content is encrypted.
        Assert.DoesNotContain("family_tbl", File.ReadAllText(opd))
        '同じパスワードで戻すと、家族の行
        Dim plain As String = Path.Combine(dir, "family.xml")
        ' Decrypting with the same obj helper and password turns the file back into DataSet XML.
        f.obj.DecryptFile(opd, plain, "YOUR_PASSWORD")
        Dim data As New DataSet
        data.ReadXml(plain)
        Assert.Equal("山田 太郎", data.Tables("family_tbl").Rows(0)("main_name"))
    End Sub

    <Fact>
    Public Sub Import_adds_the_file_as_a_new_family_and_shows_it()
        Dim f As Form2 = Start()
        'エクスポートと同じ作り方の .opd（家族1）。その後で家族1の枠1の名前を変える
        Dim opd As String = Path.Combine(dir, "family.opd")
        Using dialog As New SaveFileDialog With {.FileName = Path.Combine(dir, "plain.opd")}
            ' dataOut writes family 1 through the given dialog and returns a path, which
            ' EncryptFile then takes as its input file.
            f.obj.EncryptFile(f.obj.dataOut(dialog, {"family_no = 1"}), opd, "YOUR_PASSWORD")
        End Using
        ' The rename happens after the file was written, so a slot 1 name of パターン1 after import
        ' can only come from the file.
        Exec("UPDATE fam_pat_tbl SET pat_name = '変更後' WHERE family_no = 1 AND fami_pat_no = 1")
        WhenShown(AddressOf IsFileDialog, Sub(d) AnswerFile(d, opd))

        f.tab_botton.SelectedTab = f.TabPage1
        f.dataRead.PerformClick()

        Assert.Contains("インポートが完了しました。", Messages)
        ' The file becomes family 2 and is shown, while family 1 stays, which gives two family
        ' rows.
        Assert.Equal("2", f.plan_sel_family_no.Text)
        Assert.Equal("パターン1", f.pat_sel_pat_name_text1.Text)
        Assert.Equal(2, Count("family_tbl"))
        Assert.False(File.Exists(Path.Combine(dir, "family.enc")))
    End Sub

    <Fact>
    Public Sub Pattern_sel_shows_the_chosen_pattern_and_back_menu_leaves_for_the_list()
        Exec("UPDATE fam_pat_tbl SET pat_name = 'プラン3', base_date = '2025/01/01', update_date = '2025/02/01', all_income = 1000, all_pay = 800 WHERE family_no = 1 AND fami_pat_no = 3")
        Dim f As Form2 = Start()

        ' Index 2 is the third entry, pattern 3, which was updated above.
        f.pattern_sel.SelectedIndex = 2

        Assert.Equal({"3", "2025/01/01", "2025/02/01", "1000", "800"},
                     {f.sel_pat_text.Text, f.base_date_panel.Text, f.last_update_panel.Text, f.lifeplan_income_panel.Text, f.lifeplan_pay_panel.Text})

        'リストに戻る（ボタンは隠れているので、処理を直接呼ぶ）
        GetType(Form2).GetMethod("back_menu_btn_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.back_menu_btn, EventArgs.Empty})
        ' Going back disposes Form2 and leaves the default Form5 visible.
        Assert.True(f.IsDisposed)
        Assert.True(App.MyProject.Forms.Form5.Visible)
    End Sub

End Class
