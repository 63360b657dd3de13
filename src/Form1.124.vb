Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every group's Enter handler writes to this one label, so it always shows the help for the
    ''' group entered most recently.
    ''' </summary>
    Friend WithEvents help_label As System.Windows.Forms.Label

    ''' <summary>
    ''' Validates the child-support grid before an edit is committed. Column 0 takes any text.
    ''' Columns 1 to 3 go through NumCk, and any column past 3 has no case, so it is not checked.
    ''' </summary>
    Private Sub subinc_child_mar_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles subinc_child_mar_datalist.CellValidating

        Dim newinteger As String
        ' FormattedValue is the text as the user entered it, before it is stored in the cell, so
        ' the check sees the raw input.
        newinteger = e.FormattedValue.ToString

        ' An empty cell is never checked, so the user can clear a value without going through
        ' NumCk.
        If newinteger <> "" Then
            Select Case e.ColumnIndex
                Case 0
                    '何もしない
                Case 1
                    ' The event args are passed along so NumCk can act on this validation event
                    ' itself. obj is late-bound, so the call is resolved at run time, and it
                    ' throws if obj is Nothing.
                    obj.NumCk(newinteger, e)
                Case 2
                    obj.NumCk(newinteger, e)
                Case 3
                    obj.NumCk(newinteger, e)
            End Select
        End If
    End Sub

    Private Sub profile_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles profile_group.Enter
        ' The profile help gives a sample entry for each field: the date format, which fields are
        ' chosen from a list, and that age is calculated automatically.
        help_label.Text = "例：名前：山田太郎　続柄：（選択）本人　生年月日：（半角英数）1975/01/01 年齢：自動計算 職業：（全角ひらがな）会社員 性別：（選択）男"
    End Sub

    Private Sub financal_asset_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Amounts are in 万円 (units of 10,000 yen), so an entry of 300 means 3,000,000 yen. Every
        ' section after this one uses the same unit.
        help_label.Text = "金融資産ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub real_estate_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        help_label.Text = "不動産ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub loan_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles loan_group.Enter
        help_label.Text = "ローンヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub life_ins_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles life_ins_group.Enter
        help_label.Text = "生命保険ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub damage_ins_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles damage_ins_group.Enter
        help_label.Text = "損害保険ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub all_income_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles all_income_group.Enter
        help_label.Text = "総収入ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub oth_income_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles oth_income_group.Enter
        ' This help, and the interest/dividend one, asks for 100 as the end age.
        help_label.Text = "雑所得ヘルプ　「終了年齢」には100と入力してください。　金額は「万円」で入力してください。"
    End Sub

    Private Sub re_interd_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles re_interd_group.Enter
        help_label.Text = "利子・配当・不動産ヘルプ　「終了年齢」には100と入力してください。　金額は「万円」で入力してください。"
    End Sub

    Private Sub tmp_income_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmp_income_group.Enter
        help_label.Text = "一時的な収入ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub ano_income_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ano_income_group.Enter
        help_label.Text = "その他収入ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub soc_ins_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles soc_ins_group.Enter
        help_label.Text = "社会保険ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub tax_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tax_group.Enter
        help_label.Text = "税金ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub payment_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles payment_group.Enter
        help_label.Text = "支出ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub house_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles house_group.Enter
        ' Housing asks for one yearly figure: housing cost plus housing-related costs added
        ' together.
        help_label.Text = "住宅ヘルプ　金額は「万円」で入力してください。住宅費用と住宅関連費用の合計（年額）を入力してください。"
    End Sub

    Private Sub durable_goods_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles durable_goods_group.Enter
        help_label.Text = "耐久消費財ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub leisure_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles leisure_group.Enter
        help_label.Text = "レジャー資金ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub second_life_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles second_life_group.Enter
        help_label.Text = "セカンドライフヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub child_edu_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles child_edu_group.Enter
        ' The education total has two rows. The upper row is the sum of the amounts entered, and
        ' the lower row is the same sum with the inflation rate applied. The emergency and
        ' unable-to-work education sections use the same text.
        help_label.Text = "お子様の教育ヘルプ　金額は「万円」で入力してください。合計金額の上段は左に入力した合計金額、下段は物価上昇率を含む合計金額です。"
    End Sub

    Private Sub child_mar_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles child_mar_group.Enter
        help_label.Text = "お子様への援助ヘルプ　金額は「万円」で入力してください。"
    End Sub

    Private Sub surpen_fai_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles surpen_fai_group.Enter
        help_label.Text = "障害＆遺族厚生年金計算用ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub bus_bene_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bus_bene_group.Enter
        help_label.Text = "企業手当てヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub eme_fut_inc_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        help_label.Text = "今後の収入ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub eme_loan_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles eme_loan_group.Enter
        help_label.Text = "住宅ローン以外のローンヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub eme_life_ins_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles eme_life_ins_group.Enter
        help_label.Text = "もしもの時の生命保険ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub eme_damage_ins_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles eme_damage_ins_group.Enter
        help_label.Text = "もしもの時の損害保険ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maineme_house_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_house_group.Enter
        ' The "maineme" groups are the case where the main person dies, and "subeme" is the same
        ' case for the spouse. The wording here follows the help text.
        help_label.Text = "本人万が一の時の住宅ヘルプ　金額は「万円」で入力してください。住宅費用と住宅関連費用の合計（年額）を入力してください。"
    End Sub
    Private Sub maineme_durable_goods_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_durable_goods_group.Enter
        help_label.Text = "本人万が一の時の耐久消費財ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maineme_leisure_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_leisure_group.Enter
        help_label.Text = "本人万が一の時のレジャー資金ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maineme_second_life_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_second_life_group.Enter
        help_label.Text = "本人万が一の時のセカンドライフヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maineme_arrd_found_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_arrd_found_group.Enter
        help_label.Text = "本人万が一の時の死亡時整理資金ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maineme_child_edu_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_child_edu_group.Enter
        help_label.Text = "本人万が一の時のお子様の教育ヘルプ　金額は「万円」で入力してください。合計金額の上段は左に入力した合計金額、下段は物価上昇率を含む合計金額です。"
    End Sub

    Private Sub maineme_child_mar_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_child_mar_group.Enter
        help_label.Text = "本人万が一の時のお子様への援助ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subeme_house_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_house_group.Enter
        help_label.Text = "配偶者万が一の時の住宅ヘルプ　金額は「万円」で入力してください。住宅費用と住宅関連費用の合計（年額）を入力してください。"
    End Sub
    Private Sub subeme_durable_goods_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_durable_goods_group.Enter
        help_label.Text = "配偶者万が一の時の耐久消費財ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subeme_leisure_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_leisure_group.Enter
        help_label.Text = "配偶者万が一の時のレジャー資金ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subeme_second_life_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_second_life_group.Enter
        help_label.Text = "配偶者万が一の時のセカンドライフヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subeme_arrd_found_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_arrd_found_group.Enter
        help_label.Text = "配偶者万が一の時の死亡時整理資金ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subeme_child_edu_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_child_edu_group.Enter
        help_label.Text = "配偶者万が一の時のお子様の教育ヘルプ　金額は「万円」で入力してください。合計金額の上段は左に入力した合計金額、下段は物価上昇率を含む合計金額です。"
    End Sub
    Private Sub subeme_child_mar_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_child_mar_group.Enter
        help_label.Text = "配偶者万が一の時のお子様への援助ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maininc_house_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_house_group.Enter
        ' The "maininc" groups are the case where the main person cannot work, and "subinc" is the
        ' same case for the spouse. These groups add two care-cost sections.
        help_label.Text = "本人就労不能の時の住宅ヘルプ　金額は「万円」で入力してください。住宅費用と住宅関連費用の合計（年額）を入力してください。"
    End Sub
    Private Sub maininc_durable_goods_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_durable_goods_group.Enter
        help_label.Text = "本人就労不能の時の耐久消費財ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maininc_leisure_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_leisure_group.Enter
        help_label.Text = "本人就労不能の時のレジャー資金ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maininc_second_life_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_second_life_group.Enter
        help_label.Text = "本人就労不能の時のセカンドライフヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maininc_arrd_found_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_arrd_found_group.Enter
        help_label.Text = "本人就労不能の時の死亡時整理資金ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maininc_arrd_found_c1_all_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_arrd_found_c1_all_group.Enter
        help_label.Text = "本人就労不能の時の介護にまつわる費用１ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maininc_arrd_found_c2_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_arrd_found_c2_group.Enter
        help_label.Text = "本人就労不能の時の介護にまつわる費用２ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub maininc_child_edu_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_child_edu_group.Enter
        help_label.Text = "本人就労不能万が一の時のお子様の教育ヘルプ　金額は「万円」で入力してください。合計金額の上段は左に入力した合計金額、下段は物価上昇率を含む合計金額です。"
    End Sub

    Private Sub maininc_child_mar_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_child_mar_group.Enter
        help_label.Text = "本人就労不能万が一の時のお子様への援助ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subinc_house_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_house_group.Enter
        help_label.Text = "配偶者就労不能の時の住宅ヘルプ　金額は「万円」で入力してください。住宅費用と住宅関連費用の合計（年額）を入力してください。"
    End Sub
    Private Sub subinc_durable_goods_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_durable_goods_group.Enter
        help_label.Text = "配偶者就労不能の時の耐久消費財ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subinc_leisure_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_leisure_group.Enter
        help_label.Text = "配偶者就労不能の時のレジャー資金ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subinc_second_life_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_second_life_group.Enter
        help_label.Text = "配偶者就労不能の時のセカンドライフヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subinc_arrd_found_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_group.Enter
        help_label.Text = "配偶者就労不能の時の死亡時整理資金ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subinc_arrd_found_c1_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_c1_group.Enter
        help_label.Text = "配偶者就労不能の時の介護にまつわる費用１ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subinc_arrd_found_c2_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_c2_group.Enter
        help_label.Text = "配偶者就労不能の時の介護にまつわる費用２ヘルプ　金額は「万円」で入力してください。"
    End Sub
    Private Sub subinc_child_edu_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_child_edu_group.Enter
        help_label.Text = "配偶者就労不能万が一の時のお子様の教育ヘルプ　金額は「万円」で入力してください。合計金額の上段は左に入力した合計金額、下段は物価上昇率を含む合計金額です。"
    End Sub

    Private Sub subinc_child_mar_group_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_child_mar_group.Enter
        help_label.Text = "配偶者就労不能万が一の時のお子様への援助ヘルプ　金額は「万円」で入力してください。"
    End Sub

    ''' <summary>
    ''' Form2 is the default instance, so the same menu form is shown again rather than a new one.
    ''' Dispose releases this form and its bindings, and nothing is saved on this path.
    ''' </summary>
    Private Sub back_menu_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back_menu_btn.Click
        Form2.Visible = True
        Me.Dispose()
    End Sub

    Private Sub life_ins_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles life_ins_allyear.TextChanged

    End Sub

    Private Sub damage_ins_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles damage_ins_allyear.TextChanged

    End Sub

    Private Sub ins_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ins_allyear.TextChanged

    End Sub

    Private Sub income_tab_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles income_tab_allyear.TextChanged

    End Sub

    Private Sub tax_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tax_allyear.TextChanged
    End Sub

    Private Sub soc_ins_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soc_ins_allyear.TextChanged

    End Sub

    Private Sub ano_income_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ano_income_allyear.TextChanged

    End Sub

    Private Sub tmp_income_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmp_income_allyear.TextChanged

    End Sub

    Private Sub oth_income_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oth_income_allyear.TextChanged

    End Sub

    Private Sub re_interd_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles re_interd_allyear.TextChanged

    End Sub

    ''' <summary>
    ''' Validate is called first so that a value still being edited in the focused control is pushed
    ''' into its bound row. Without it, UpdateAll would save the dataset without that pending edit.
    ''' </summary>
    Private Sub payment_allyear_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles payment_allyear.TextChanged
        Me.Validate()
        ' UpdateAll writes every changed table in MoneyDataSet, not only the payment data. It runs
        ' on each TextChanged event, so every keystroke or programmatic change to the total causes
        ' a database write.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub tax_yearall_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tax_yearall_label.Click

    End Sub

    Private Sub soc_ins_yearall_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soc_ins_yearall_label.Click

    End Sub

    Private Sub ano_income_yearall_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ano_income_yearall_label.Click

    End Sub

    Private Sub tmp_income_yearall_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmp_income_yearall_label.Click

    End Sub

    Private Sub re_interd_yearall_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles re_interd_yearall_label.Click

    End Sub

    Private Sub oth_income_yearall_label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oth_income_yearall_label.Click

    End Sub

    Private Sub chi_edu_ele_school_val1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_val1.TextChanged

    End Sub

End Class
