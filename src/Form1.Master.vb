Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'マスタボタン押下時：上昇率マスタを開く
    Private Sub master_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles master_btn.Click
        ' Form7 takes the current family and pattern numbers as text, and ShowDialog blocks this
        ' handler until Form7 closes.
        Form7.family_no_text.Text = plan_sel_family_no.Text
        Form7.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form7.ShowDialog()
    End Sub

End Class
