Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    '起動時、最後に登録された家族（無ければ家族1）とその5つのパターンを表示する
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        apPath = System.Windows.Forms.Application.StartupPath
        obj = New Common
        Adjust(Me)

        Family_tblTableAdapter.Fill(Me.MoneyDataSet.family_tbl)
        Dim family_tblDataTable As moneyDataSet.family_tblDataTable = Me.MoneyDataSet.family_tbl
        If family_tblDataTable.Rows.Count > 0 AndAlso Not family_tblDataTable.Item(family_tblDataTable.Rows.Count - 1).Isfamily_noNull Then
            Dim family_row As moneyDataSet.family_tblRow = family_tblDataTable.Item(family_tblDataTable.Rows.Count - 1)
            plan_sel_family_no.Text = family_row.family_no
            If Not family_row.Ismain_nameNull Then main_name.Text = family_row.main_name
            main_name_big_label.Text = main_name.Text
            If Not family_row.Isclosing_monthNull Then closing_month.Text = family_row.closing_month
        Else
            plan_sel_family_no.Text = 1
        End If

        Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, plan_sel_family_no.Text)
        Fam_pat_tbl1TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl1, plan_sel_family_no.Text)
        Fam_pat_tbl2TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl2, plan_sel_family_no.Text)
        Fam_pat_tbl3TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl3, plan_sel_family_no.Text)
        Fam_pat_tbl4TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl4, plan_sel_family_no.Text)
        Fam_pat_tbl5TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl5, plan_sel_family_no.Text)
    End Sub

    Private Sub up_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_btn1.Click
        Dim err As Integer = 0

        If pat_sel_base_date_text1.Text = "    /  /" Then
            MsgBox("基準日は必ず入れてください。")
            err = 1
        Else
            If IsDate(pat_sel_base_date_text1.Text) = False Then
                MsgBox("正しい日付では有りません")
                err = 1
            End If
        End If

        If pat_sel_pat_name_text1.Text = "" Then
            MsgBox("パターン名は必ず入れてください。")
            err = 1
        End If

        If err = 0 Then
            pat_sel_no_label.Text = 1
            Fam_pat_tbl1TableAdapter.update_date_up(Date.Today, Me.plan_sel_family_no.Text, Me.pat_sel_no_label.Text)
            Fam_pat_tbl1TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl1, Me.plan_sel_family_no.Text)

            Form1.plan_sel_family_no.Text = plan_sel_family_no.Text
            Form1.sel_fami_pat_no.Text = pat_sel_no_label.Text
            Me.Visible = False
            Form1.ShowDialog()
        End If
    End Sub

    '選んだパターンの基準日・最終更新日・生涯収入・生涯支出をプラン詳細に表示する
    Private Sub pattern_sel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pattern_sel.SelectedIndexChanged
        Dim row As moneyDataSet.fam_pat_tblRow = TryCast(CType(pattern_sel.SelectedItem, DataRowView)?.Row, moneyDataSet.fam_pat_tblRow)
        If row Is Nothing Then Exit Sub
        sel_pat_text.Text = row.fami_pat_no
        base_date_panel.Text = If(row.Isbase_dateNull, "", row.base_date)
        last_update_panel.Text = If(row.Isupdate_dateNull, "", row.update_date)
        lifeplan_income_panel.Text = If(row.Isall_incomeNull, "", row.all_income)
        lifeplan_pay_panel.Text = If(row.Isall_payNull, "", row.all_pay)
    End Sub

    'リストに戻る：この画面を閉じて、呼び出し元のリスト画面（Form2_FormClosing と同じ選び方）を表示する
    Private Sub back_menu_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back_menu_btn.Click
        If Form5.status_flg.Text = 2 Then
            Form3.Visible = True
        Else
            Form5.Visible = True
        End If
        Me.Dispose()
    End Sub

    'Mono の Validate は何もしないので、離れる入力欄の値をデータに書き込む（MonoForms 参照）
    Public Shadows Function Validate() As Boolean
        Return ValidateEntered(Me)
    End Function

End Class
