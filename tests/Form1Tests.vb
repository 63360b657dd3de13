''' <summary>
''' Form2 の「編集」は家族番号とパターン番号を入れて Form1 を開く。Load はプロフィールのタブを埋め、
''' 家族のアイコンを出す。
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub Load_shows_the_family_rows_of_the_pattern()
        FreshDb()
        AutoCloseMessages()
        ' Form1 takes the family and pattern numbers from these two boxes, so both are set before
        ' Show runs Load.
        Dim f As New Form1()
        Try
            f.plan_sel_family_no.Text = "1"
            f.sel_fami_pat_no.Text = "1"
            f.Show()
            ' DoEvents processes the pending messages from Show, so the form has finished showing
            ' before its grid and labels are read.
            Application.DoEvents()

            Assert.Equal("プロフィール", f.main_program_tabcontrol.SelectedTab.Text)
            ' Row 0 is read by column name. The relation is compared on FormattedValue, which is
            ' the text the grid displays.
            Assert.Equal("山田 太郎", f.profile_family_datalist.Rows(0).Cells("profile_name_colum").Value)
            Assert.Equal("本人", f.profile_family_datalist.Rows(0).Cells("profile_relation_colum").FormattedValue)
            ' The count includes the grid's new-row placeholder: one family row plus that row.
            Assert.Equal(2, f.profile_family_datalist.RowCount)
            Assert.Equal("山田 太郎様(43)", f.name_fam1.Text)
            ' 家族が入っているので、入力のタブは外されない
            Assert.Contains(f.financial_assets_tab, f.main_program_tabcontrol.TabPages.Cast(Of TabPage))
        Finally
            ' The form is disposed in Finally, so a failed assertion does not leave it open for
            ' the next test.
            f.Dispose()
        End Try
    End Sub

    ''' <summary>家族のいないパターン（money.sql のパターン2）は、入力のタブを外し、反映と出力のボタンを使えなくする。</summary>
    <Fact>
    Public Sub Load_of_a_pattern_without_family_hides_the_input_tabs()
        FreshDb()
        AutoCloseMessages()
        Dim f As New Form1()
        Try
            f.plan_sel_family_no.Text = "1"
            f.sel_fami_pat_no.Text = "2"
            f.Show()
            Application.DoEvents()

            ' Only the new-row placeholder is left, because pattern 2 has no family rows.
            Assert.Equal(1, f.profile_family_datalist.RowCount)
            Assert.DoesNotContain(f.financial_assets_tab, f.main_program_tabcontrol.TabPages.Cast(Of TabPage))
            Assert.False(f.reflect_btn.Enabled)
            Assert.False(f.cash_flow_btn.Enabled)
            '最初に入れる人は本人（1行目の続柄は変えられない）
            TypeCell(f.profile_family_datalist, "fam_name", 0, "山田 次郎")
            ' The relation is read from the DataSet rather than the grid, so the assertion sees
            ' the stored row.
            Assert.Equal("本人", f.MoneyDataSet.fam_stru_tbl(0).relation_mno)  '保存して読み直した行
        Finally
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Load も、もしもの時のコンボのマスタ（DataSet1）と emergency_pat_tbl を読み込む。</summary>
    <Fact>
    Public Sub Load_fills_the_scenario_masters_and_totals()
        FreshDb()
        AutoCloseMessages()
        Dim f As New Form1()
        Try
            f.plan_sel_family_no.Text = "1"
            f.sel_fami_pat_no.Text = "1"
            f.Show()
            Application.DoEvents()

            ' Non-empty combo lists show that the master tables were loaded; a binding-source
            ' count of 1 means one emergency_pat_tbl row is bound for this pattern.
            Assert.NotEqual(0, f.maineme_durable_goods_chg_combo.Items.Count)
            Assert.NotEqual(0, f.subinc_arrd_found_c2_combo.Items.Count)
            Assert.Equal(1, f.EmergencypattblBindingSource.Count)
            Assert.Equal("0", f.maineme_house_all.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
