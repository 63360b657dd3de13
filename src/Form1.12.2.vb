' Event handlers for the family-profile grid. They fill default keys on new rows and block edits
' past the eighth row or on the first row's relation. Each cell gets an IME mode by column, and
' finishing an edit saves, reloads and refreshes the family display.
Imports System.Environment

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "家族プロファイル入力画面　家族ファイル存在しない時は新規作成｛家族情報入力時の行追加時の処理　コントロールの初期値設定（行データ）｝"
    Private Sub profile_family_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles profile_family_datalist.DefaultValuesNeeded

        ' New rows take the same family number and pattern number that the reload after each edit
        ' filters on, so saved rows come back into the grid.
        e.Row.Cells("profile_family_no_colum3").Value = plan_sel_family_no.Text
        e.Row.Cells("profile_fami_pat_no_colum3").Value = sel_fami_pat_no.Text
        ' 1行目の続柄は変えられない（CellBeginEdit）ので、本人にしておく
        If e.Row.Index = 0 Then e.Row.Cells("profile_relation_colum").Value = "本人"

    End Sub
#End Region

#Region "家族プロファイル入力画面のレコード追加　2011/04/22"
    'レコード追加時の行数チェック
    Private Sub profile_family_datalist_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles profile_family_datalist.CellBeginEdit

        ' Row index 8 is the ninth row, so any edit that would make a ninth family member is
        ' cancelled.
        If profile_family_datalist.RowCount >= 9 And e.RowIndex >= 8 Then
            MessageBox.Show("家族情報は8件までしか登録できません。")
            e.Cancel = True
        End If

        ' Cancelling here keeps the first row's relation fixed at the value set when the row was
        ' created.
        If e.ColumnIndex = 1 And e.RowIndex = 0 Then
            e.Cancel = True
        End If

    End Sub
#End Region

#Region "家族プロファイル入力時のセルのエンター（列）"
    'Dataviewのセルにカーソルがきた時
    Private Sub profile_family_datalist_enter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles profile_family_datalist.CellEnter

        Call obj.RSet(Me.profile_family_datalist, New Integer() {3})
        ' Columns 0, 1 and 4 take Japanese input and columns 2 and 3 take none; any other column
        ' keeps the previous mode.
        Select Case e.ColumnIndex '列
            Case 0
                profile_family_datalist.ImeMode = ImeMode.Hiragana
            Case 1
                profile_family_datalist.ImeMode = ImeMode.Hiragana
            Case 2
                profile_family_datalist.ImeMode = ImeMode.Disable
            Case 3
                profile_family_datalist.ImeMode = ImeMode.Disable
            Case 4
                profile_family_datalist.ImeMode = ImeMode.Hiragana
        End Select
    End Sub
#End Region

#Region "家族プロファイル入力時のセルの編集終了（保存）"
    '入力した家族を保存し、読み直して年齢と家族の欄を映す
    Private Sub profile_family_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles profile_family_datalist.CellEndEdit
        ' The pending edit must be committed to the binding source first, or UpdateAll has nothing
        ' new to write.
        Me.FamstrutblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' CInt throws if either text box does not hold a number.
        Me.Fam_stru_tblTableAdapter.Fill(Me.MoneyDataSet.fam_stru_tbl, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        family_status_list()
    End Sub
#End Region

End Class
