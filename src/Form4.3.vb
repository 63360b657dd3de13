Imports Microsoft.VisualBasic.PowerPacks.Printing

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        obj = New Common
        Adjust(Me)
        '家族番号・パターン番号・本人/配偶者の年金計算データを読込
        Me.Pension_cal_tblTableAdapter.Fill(Me.MoneyDataSet.pension_cal_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), fs_type_text.Text)
    End Sub

    Private Sub premium_mon_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles all_premium_mon_text.Validated, zero_premium_mon_text.Validated, qua_premium_mon_text.Validated, half_premium_mon_text.Validated, thqua_premium_mon_text.Validated, pre_mon_base_text.Validated, join_able_year_text.Validated

        Call calcRetirememtBasicPension1()

        Me.Validate()
        Me.Pension_cal_tblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub premium_mon2_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles all_premium_mon2_text.Validated, half_premium_mon2_text.Validated, zero_premium_mon2_text.Validated, pre_mon_base2_text.Validated, join_able_year2_text.Validated

        Call calcRetirememtBasicPension2()

        Me.Validate()
        Me.Pension_cal_tblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles branket1_label.Click, earnings_multi_fact1_label.Click, earnings_slide_multi_fact1_label.Click, multi_fact1_label.Click, slide_multi_fact1_label.Click, zero_premium_mon_label.Click, base_pension_group.Enter
        '何もしない
    End Sub

    Private Sub print_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_btn.Click, print_btn1.Click
        '印刷
        Dim pf As New PrintForm
        pf.Form = Me
        pf.Print()
    End Sub

    Private Sub close_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_btn.Click
        '終了
        Me.Dispose()
    End Sub

End Class
