Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 偶発備蓄のデータ再集計（本人就労不能）。介護にまつわる費用１の合計を c1_all に表示し、
    ''' arrd_found_tbl2 の care_val1 として保存する。
    ''' </summary>
    Private Sub arrd_list_calcs()
        Dim total As Integer = arrd_care_total("本人", maininc_arrd_found_c1_bef.Text, maininc_arrd_found_c1_aft.Text)
        maininc_arrd_found_c1_all.Text = total
        If MoneyDataSet.arrd_found_tbl2.Rows.Count > 0 Then
            MoneyDataSet.arrd_found_tbl2(0).care_val1 = total
        End If
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' 偶発備蓄のデータ再集計（配偶者就労不能）。arrd_list_calcs と同じ集計を配偶者について行い、
    ''' arrd_found_tbl3 の care_val1 として保存する。
    ''' </summary>
    Private Sub arrd_list_calcs2()
        Dim total As Integer = arrd_care_total("配偶者", subinc_arrd_found_c1_bef.Text, subinc_arrd_found_c1_aft.Text)
        subinc_arrd_found_c1_all.Text = total
        If MoneyDataSet.arrd_found_tbl3.Rows.Count > 0 Then
            MoneyDataSet.arrd_found_tbl3(0).care_val1 = total
        End If
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' 介護にまつわる費用１の合計。基準年から relation_mno の人が 100 歳になる年まで、65 歳になる年の前は
    ''' bef（65 歳未満の年額）、65 歳になる年からは aft（65 歳以上の年額）を、死亡時整理資金の上昇率で
    ''' 基準年から毎年上げて積み上げる。
    ''' </summary>
    Private Function arrd_care_total(ByVal relation_mno As String, ByVal bef As String, ByVal aft As String) As Integer
        Dim bas_fam_row As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim base_year As Integer = CInt(Split(bas_fam_row(0).base_date, "/")(0))
        Dim inc_bud_table As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim up_per As Decimal = inc_bud_table(0).detha_arrd_up_per

        Dim year65 As Double = family_age_status_r(relation_mno, 65)
        Dim year100 As Double = family_age_status_r(relation_mno, 100)
        Dim all_total As Double = 0
        For y As Integer = base_year To CInt(year100)
            Dim year_val As Double = If(y < year65, Val(bef), Val(aft))
            all_total = all_total + ((1 + (up_per / 100)) ^ (y - base_year)) * year_val
        Next
        Return Math.Round(all_total, 0, MidpointRounding.AwayFromZero)
    End Function

End Class
