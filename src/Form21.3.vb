' Closes the form from its button and shows one grid column's figures: a click in rows 22 to 26
' copies that column's header as an age and the column's values from those rows into five labels.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Private Sub close_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_btn.Click
        '終了

        Me.Dispose()

    End Sub

    Private Sub dg_f_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg_f.CellClick
        '選択項目により、現状表示を切り替える

        If dg_f.CurrentCellAddress.Y >= 22 And dg_f.CurrentCellAddress.Y < 27 Then

            ' A header such as 30歳 becomes 30.
            main_age_label.Text = Replace(dg_f.Columns(e.ColumnIndex).HeaderCell.Value, "歳", "")

            ' Rows 22 to 26 fill labels no1 to no5 in order, whichever of those rows was clicked.
            no1_now_val_label.Text = dg_f.Item(e.ColumnIndex, 22).Value
            no2_now_val_label.Text = dg_f.Item(e.ColumnIndex, 23).Value
            no3_now_val_label.Text = dg_f.Item(e.ColumnIndex, 24).Value
            no4_now_val_label.Text = dg_f.Item(e.ColumnIndex, 25).Value
            no5_now_val_label.Text = dg_f.Item(e.ColumnIndex, 26).Value

        End If

    End Sub
End Class
