Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two handlers differ only in the type number written to Form4.
    ''' </summary>
    Private Sub retirement1_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles retirement1_btn.Click
        '本人の年金計算
        Form4.family_no_text.Text = plan_sel_family_no.Text
        Form4.fami_pat_no_text.Text = sel_fami_pat_no.Text
        ' The integer 1 is assigned to a Text property, so Form4 reads it as the string 1; the
        ' spouse handler passes 2 the same way.
        Form4.fs_type_text.Text = 1
        Form4.ShowDialog()
    End Sub

    Private Sub retirement2_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles retirement2_btn.Click
        '配偶者の年金計算
        Form4.family_no_text.Text = plan_sel_family_no.Text
        Form4.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form4.fs_type_text.Text = 2
        Form4.ShowDialog()
    End Sub

End Class
