Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '反映（キャッシュフロー計算）で使う値。cf_begin が設定する。
    Private cf_db As db            '年ごとの行を作る（family_no と fam_pat_no は設定済み）
    Private cf_base As Integer     '基準年（fam_pat_tbl.base_date の年）
    Private cf_end As Integer      '計算の最終年（本人が100歳になる年）
    Private cf_pay As DataRow      'increase_budget_pay_tbl の行（無い時は Nothing）
    Private cf_in As DataRow       'increase_budget_in_tbl の行（無い時は Nothing）
    Private totals_only As Boolean   '合計だけを出す時（cf_total）は True：年ごとのテーブルを消さず保存もしない
    Private cf_built As DataTable  'totals_only の時に作った年ごとの行

    '反映ボタン押下時：計算する項目を選ぶ画面を開く
    Private Sub reflect_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reflect_btn.Click
        Form23.obj = obj
        Form23.cals = cals
        Form23.ShowDialog()
    End Sub

    ''' <summary>
    ''' キャッシュフロー計算。Form23 でチェックされた項目ごとに、このパターンの年ごとの行（*year_tbl）を
    ''' 消してから入力値で作り直す。年は西暦、金額は入力と同じ単位（万円、障害＆遺族年金だけは円）の年額。
    ''' 上昇率は基準年から毎年複利でかける。
    ''' </summary>
    Public Sub cf_calcs()
        cf_begin()

        With Form23
            '生きているプラン
            If .fin_asset_sub_chk.Checked Then cf_fin_asset()
            If .loan_sub_chk.Checked Then cf_loan()
            If .life_ins_sub_chk.Checked Then cf_life_ins()
            If .damage_ins_sub_chk.Checked Then cf_damage_ins()
            If .all_income_sub_chk.Checked Then cf_all_income()
            If .oth_income_sub_chk.Checked Then cf_oth_income()
            If .reint_sub_chk.Checked Then cf_reint()
            If .tmp_income_sub_chk.Checked Then cf_tmp_income()
            If .ano_income_sub_chk.Checked Then cf_ano_income()
            If .soc_ins_sub_chk.Checked Then cf_soc_ins()
            If .tax_sub_chk.Checked Then cf_tax()
            If .payment_sub_chk.Checked Then cf_payment()
            If .house_sub_chk.Checked Then cf_house(0)
            If .durable_sub_chk.Checked Then cf_durable(0)
            If .leisure_sub_chk.Checked Then cf_leisure(0)
            If .second_life_sub_chk.Checked Then cf_second_life(0)
            If .child_edu_sub_chk.Checked Then cf_child_edu(0)
            If .child_mar_sub_chk.Checked Then cf_child_mar(0)

            'もしもの時（4つのパターンをまとめて作る）
            If .surpen_fai_sub_chk.Checked Then cf_surpen_fai()
            If .bene_bus_sub_chk.Checked Then cf_bene_bus()
            If .eme_reint_sub_chk.Checked Then cf_eme_reint()
            If .eme_tmp_income_sub_chk.Checked Then cf_eme_tmp_income()
            If .eme_ano_income_sub_chk.Checked Then cf_eme_ano_income()
            If .eme_soc_ins_sub_chk.Checked Then cf_eme_soc_ins()
            If .eme_tax_sub_chk.Checked Then cf_eme_tax()
            If .eme_loan_sub_chk.Checked Then cf_eme_loan()
            If .eme_damage_ins_sub_chk.Checked Then cf_eme_damage_ins()
            If .eme_life_ins_sub_chk.Checked Then cf_eme_life_ins()

            '本人万が一(1)・配偶者万が一(2)・本人就労不能(3)・配偶者就労不能(4)
            If .maineme_house_sub_chk.Checked Then cf_house(1)
            If .maineme_durable_sub_chk.Checked Then cf_durable(1)
            If .maineme_leisure_sub_chk.Checked Then cf_leisure(1)
            If .maineme_second_life_sub_chk.Checked Then cf_second_life(1)
            If .maineme_arrd1_sub_chk.Checked Then cf_arrd_d(1)
            If .maineme_child_edu_sub_chk.Checked Then cf_child_edu(1)
            If .maineme_child_mar_sub_chk.Checked Then cf_child_mar(1)

            If .subeme_house_sub_chk.Checked Then cf_house(2)
            If .subeme_durable_sub_chk.Checked Then cf_durable(2)
            If .subeme_leisure_sub_chk.Checked Then cf_leisure(2)
            If .subeme_second_life_sub_chk.Checked Then cf_second_life(2)
            If .subeme_arrd1_sub_chk.Checked Then cf_arrd_d(2)
            If .subeme_child_edu_sub_chk.Checked Then cf_child_edu(2)
            If .subeme_child_mar_sub_chk.Checked Then cf_child_mar(2)

            If .maininc_house_sub_chk.Checked Then cf_house(3)
            If .maininc_durable_sub_chk.Checked Then cf_durable(3)
            If .maininc_leisure_sub_chk.Checked Then cf_leisure(3)
            If .maininc_second_life_sub_chk.Checked Then cf_second_life(3)
            If .maininc_arrd1_sub_chk.Checked Then cf_arrd_d(3)
            If .maininc_arrd2_sub_chk.Checked Then cf_arrd_c1(3)
            If .maininc_arrd3_sub_chk.Checked Then cf_arrd_c2(3)
            If .maininc_child_edu_sub_chk.Checked Then cf_child_edu(3)
            If .maininc_child_mar_sub_chk.Checked Then cf_child_mar(3)

            If .subinc_house_sub_chk.Checked Then cf_house(4)
            If .subinc_durable_sub_chk.Checked Then cf_durable(4)
            If .subinc_leisure_sub_chk.Checked Then cf_leisure(4)
            If .subinc_second_life_sub_chk.Checked Then cf_second_life(4)
            If .subinc_arrd1_sub_chk.Checked Then cf_arrd_d(4)
            If .subinc_arrd2_sub_chk.Checked Then cf_arrd_c1(4)
            If .subinc_arrd3_sub_chk.Checked Then cf_arrd_c2(4)
            If .subinc_child_edu_sub_chk.Checked Then cf_child_edu(4)
            If .subinc_child_mar_sub_chk.Checked Then cf_child_mar(4)
        End With

        MessageBox.Show("計算が完了しました。")
    End Sub

    ''' <summary>
    ''' 生きているプラン以外（もしもの時と4つのパターン）の年ごとの行をこのパターンから消す。
    ''' </summary>
    Public Sub cf_reset()
        cf_db = New db
        cf_db.family_no = CInt(plan_sel_family_no.Text)
        cf_db.fam_pat_no = CInt(sel_fami_pat_no.Text)

        cf_del("surpen_faiyear_tbl")
        cf_del("bus_bene_dyear_tbl")
        cf_del("bus_bene_cyear_tbl")
        cf_del("eme_re_interdyear_tbl")
        cf_del("eme_tmp_incomeyear_tbl")
        cf_del("eme_ano_incomeyear_tbl")
        cf_del("eme_soc_insyear_tbl")
        cf_del("eme_taxyear_tbl")
        cf_del("eme_loanyear_tbl")
        cf_del("eme_damage_insyear_tbl")
        cf_del("eme_life_insyear_tbl")
        cf_del("eme_houseyear_tbl")
        cf_del("eme_durable_goodsyear_tbl")
        cf_del("eme_leisureyear_tbl")
        cf_del("eme_second_lifeyear_tbl")
        cf_del("eme_child_eduyear_tbl")
        cf_del("eme_child_maryear_tbl")
        cf_del("arrd_found_dyear_tbl")
        cf_del("arrd_found_c1year_tbl")
        cf_del("arrd_found_c2year_tbl")

        MessageBox.Show("生きているプラン以外をリセットしました。")
    End Sub

    '計算の前に家族番号・パターン番号、基準年、最終年、上昇率を読む
    Private Sub cf_begin()
        cf_db = New db
        cf_db.family_no = CInt(plan_sel_family_no.Text)
        cf_db.fam_pat_no = CInt(sel_fami_pat_no.Text)

        Dim fam_pat As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(cf_db.family_no, cf_db.fam_pat_no)
        cf_base = CInt(Split(fam_pat(0).base_date, "/")(0))
        cf_end = CInt(family_age_status_r("本人", 100))

        Dim pay As DataTable = cf_rows("increase_budget_pay_tbl")
        If pay.Rows.Count > 0 Then cf_pay = pay.Rows(0) Else cf_pay = Nothing
        Dim inc As DataTable = cf_rows("increase_budget_in_tbl")
        If inc.Rows.Count > 0 Then cf_in = inc.Rows(0) Else cf_in = Nothing
    End Sub

    'テーブル tbl のこのパターンの行（eme_col を渡した時はそのパターン番号 eme_no の行だけ）
    Private Function cf_rows(ByVal tbl As String, Optional ByVal eme_col As String = "", Optional ByVal eme_no As Integer = 0) As DataTable
        Dim dt As New DataTable
        Using conn As New SqlCeConnection(My.MySettings.Default.moneyConnectionString)
            conn.Open()
            Dim cmd As SqlCeCommand = conn.CreateCommand()
            cmd.CommandText = "SELECT * FROM [" & tbl & "] WHERE family_no = @family_no AND fami_pat_no = @fami_pat_no"
            cmd.Parameters.AddWithValue("@family_no", cf_db.family_no)
            cmd.Parameters.AddWithValue("@fami_pat_no", cf_db.fam_pat_no)
            If eme_col <> "" Then
                cmd.CommandText = cmd.CommandText & " AND [" & eme_col & "] = @eme_no"
                cmd.Parameters.AddWithValue("@eme_no", eme_no)
            End If
            cmd.CommandText = cmd.CommandText & " ORDER BY id"
            Dim da As New SqlCeDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    '年ごとのテーブル tbl からこのパターンの行（eme_col を渡した時はそのパターン番号 eme_no の行だけ）を消す
    Private Sub cf_del(ByVal tbl As String, Optional ByVal eme_col As String = "", Optional ByVal eme_no As Integer = 0)
        If totals_only Then Exit Sub
        Using conn As New SqlCeConnection(My.MySettings.Default.moneyConnectionString)
            conn.Open()
            Dim cmd As SqlCeCommand = conn.CreateCommand()
            cmd.CommandText = "DELETE FROM [" & tbl & "] WHERE family_no = @family_no AND fami_pat_no = @fami_pat_no"
            cmd.Parameters.AddWithValue("@family_no", cf_db.family_no)
            cmd.Parameters.AddWithValue("@fami_pat_no", cf_db.fam_pat_no)
            If eme_col <> "" Then
                cmd.CommandText = cmd.CommandText & " AND [" & eme_col & "] = @eme_no"
                cmd.Parameters.AddWithValue("@eme_no", eme_no)
            End If
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    '作った行を作った順にアダプター adapter で保存する
    Private Sub cf_save(ByVal adapter As Object, ByVal dt As DataTable)
        If totals_only Then
            cf_built = dt
            Exit Sub
        End If
        Dim rows(dt.Rows.Count - 1) As DataRow
        dt.Rows.CopyTo(rows, 0)
        adapter.Update(rows)
    End Sub

    ''' <summary>
    ''' 一覧の合計（反映と同じ年・上昇率）：build が作る年ごとの行（保存はしない）の額 val_col を全年足して合計金額の欄
    ''' all_box に、基準年（列 year_col）の額を年間合計の欄 yearall_box（無い時は Nothing）に出して保存する。
    ''' </summary>
    Private Sub cf_total(ByVal build As Action, ByVal val_col As String, ByVal all_box As TextBox, Optional ByVal yearall_box As TextBox = Nothing, Optional ByVal year_col As String = "year")
        cf_begin()
        totals_only = True
        Try
            build()
        Finally
            totals_only = False
        End Try
        pat_total(all_box, cf_sum(cf_built, val_col))
        If yearall_box IsNot Nothing Then
            pat_total(yearall_box, cf_sum(cf_built, val_col, year_col))
        End If
    End Sub

    '一覧 dt の列 col の合計（year_col を渡した時は基準年の行だけ）
    Private Function cf_sum(ByVal dt As DataTable, ByVal col As String, Optional ByVal year_col As String = "") As Double
        Dim all As Double = 0
        For Each r As DataRow In dt.Rows
            If year_col = "" OrElse cf_val(r, year_col) = cf_base Then
                all = all + cf_val(r, col)
            End If
        Next
        Return all
    End Function

    ''' <summary>
    ''' 合計 val（四捨五入）を、欄 box が結び付いている fam_pat_tbl の列に保存し（AllControl_Click と同じく行を読み直して
    ''' 1列だけ変える）、このパターンの行を読み直して欄に出す。
    ''' </summary>
    Private Sub pat_total(ByVal box As TextBox, ByVal val As Double)
        Dim d As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        d.Rows(0).Item(box.DataBindings("Text").BindingMemberInfo.BindingField) = Math.Round(val, 0, MidpointRounding.AwayFromZero)
        Fam_pat_tblTableAdapter.Update(d)
        Fam_pat_tbl_f1TableAdapter.Fill(MoneyDataSet.fam_pat_tbl_f1, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
    End Sub

    '列の数値（空は 0）
    Private Function cf_val(ByVal r As DataRow, ByVal col As String) As Double
        If r Is Nothing OrElse IsDBNull(r(col)) Then
            Return 0
        End If
        Return CDbl(r(col))
    End Function

    '列の文字列（空は ""）
    Private Function cf_str(ByVal r As DataRow, ByVal col As String) As String
        If IsDBNull(r(col)) Then
            Return ""
        End If
        Return CStr(r(col))
    End Function

    '基準年の値 val を上昇率 per（％）で year 年まで毎年上げた値
    Private Function cf_up(ByVal val As Double, ByVal per As Double, ByVal year As Integer) As Double
        Return ((1 + (per / 100)) ^ (year - cf_base)) * val
    End Function

    '家族名 fs の人が age 歳になる年（見つからない時は 0）
    Private Function cf_year(ByVal fs As String, ByVal age As Double) As Integer
        If fs = "" Then
            Return 0
        End If
        Return CInt(family_age_status(fs, 0, age))
    End Function

    ''' <summary>
    ''' 開始年齢から終了年齢までの年額：家族名 fs の人が start_age 歳になる年から end_age 歳になる年まで
    ''' （基準年より前と最終年より後は除く）、val を上昇率 per で基準年から上げた値。
    ''' </summary>
    Private Function cf_span(ByVal fs As String, ByVal start_age As Double, ByVal end_age As Double, ByVal val As Double, ByVal per As Double) As Dictionary(Of Integer, Double)
        Dim vals As New Dictionary(Of Integer, Double)
        Dim sta_year As Integer = cf_year(fs, start_age)
        Dim end_year As Integer = cf_year(fs, end_age)
        If sta_year = 0 Then
            Return vals
        End If
        If sta_year < cf_base Then sta_year = cf_base
        If end_year > cf_end Then end_year = cf_end
        For y As Integer = sta_year To end_year
            vals(y) = cf_up(val, per, y)
        Next
        Return vals
    End Function

    'もしもの時の行がパターン k（1:本人万が一 2:配偶者万が一 3:本人就労不能 4:配偶者就労不能）で続くか
    Private Function cf_eme_sel(ByVal r As DataRow, ByVal k As Integer) As Boolean
        Dim sel As String = cf_str(r, Choose(k, "sel_should_sel_mno", "spo_should_sel_mno", "sel_incap_sel_mno", "spo_incap_sel_mno"))
        Return sel <> "停止" And sel <> "しない"
    End Function

End Class
