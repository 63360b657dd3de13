' Recomputes and stores a child's education cost schedule after the high-school amount text box
' passes validation. The handler saves pending edits and splits the entered total into a
' first-year amount and a later-year amount using the school master row. It grows each year's
' amount by the education rate and writes the results through table adapter queries. It then
' rereads the child education rows, shows and stores their totals, and hands the form to cals.
' Every lookup is keyed on the plan_sel_family_no and sel_fami_pat_no text boxes.
Imports Microsoft.Office.Interop
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subinc_chi_edu_high_school_val8 As System.Windows.Forms.TextBox

    Private Sub subinc_chi_edu_high_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_val8.Validated
        ' Ending the edit and saving first means the GetData calls below read the value just
        ' typed.
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_total As Double
        ' If the text is not a number, TryParse leaves high_total at 0, so every derived amount
        ' becomes 0.
        Double.TryParse(subinc_chi_edu_high_school_val8.Text, high_total)

        ' Item(0) is read throughout without a row check, so this query must return a row or the
        ' handler throws.
        Dim family_tbl4_8_table As moneyDataSet.eme_chi_edu_tbl4_8DataTable = Eme_chi_edu_tbl4_8TableAdapter.GetData(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)
        '基本情報　家族パターン
        Dim fam_pat_table As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim date_ As String
        ' base_date is split on "/" as year, month and day, and those parts feed the age
        ' calculation below.
        Dim base_date() As String = Split(fam_pat_table.Item(0).base_date, "/")
        '家族構成
        Dim fam_stru_table As moneyDataSet.fam_stru_tblDataTable
        '増加予算計算
        Dim increase_budget_table As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' education_up_per is a percentage. Each amount is multiplied by (1 + per/100) raised to
        ' the years ahead, so per 2 over 2 years gives a factor of 1.0404.
        Dim per As Decimal = increase_budget_table.Item(0).education_up_per
        Dim true_per As Integer
        Dim bbirthday() As String = Nothing
        fam_stru_table = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, family_tbl4_8_table.Item(0).child_edu_fs_no)

        Dim school_name As String
        Dim v1 As Double
        Dim v2 As Double
        Dim vsum As Double
        Dim year As Double
        Dim kind_school_val As Double
        Dim ele_school_val As Double
        Dim high_school_val As Double
        Dim kind_val6 As Double
        Dim ele_val6 As Double
        Dim high_val3 As Double
        Dim old_age As Double
        Dim child_edu_table8 As moneyDataSet.eme_chi_edu_tblDataTable
        Dim allupval As Double
        Dim allval As Double
        ' The master key is the 高校 prefix joined to high_school_mno. When no master row matches,
        ' nothing below runs and nothing is saved.
        school_name = "高校" + family_tbl4_8_table.Item(0).high_school_mno
        Dim edu_mst_table As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(school_name)

        If edu_mst_table.Rows.Count > 0 Then

            If family_tbl4_8_table.Item(0).sch_status_mno = "高校" Then
                If Not (family_tbl4_8_table.Item(0).sch_status_grade = 1) Then
                    ' Past first year, the total is spread evenly over the remaining years and
                    ' rounded up. With school_age 3 and grade 2 there are 3-2+1 = 2 years, so
                    ' 1,000,000 gives 500,000 each.
                    v1 = Math.Ceiling(high_total / (edu_mst_table.Item(0).school_age - (family_tbl4_8_table.Item(0).sch_status_grade) + 1))
                    v2 = v1
                Else
                    ' The total is split in proportion to the master fees. With first_year_money
                    ' 300, next_year_money 200 and school_age 3, vsum = 300+200*2 = 700, so a
                    ' total of 1400 yields v1 = 600 and v2 = 400.
                    vsum = ((edu_mst_table.Item(0).first_year_money) + (edu_mst_table.Item(0).next_year_money) * (edu_mst_table.Item(0).school_age - 1))
                    v1 = (Math.Ceiling(high_total * (edu_mst_table.Item(0).first_year_money) / vsum))
                    v2 = (Math.Ceiling(high_total * (edu_mst_table.Item(0).next_year_money) / vsum))
                End If
            ElseIf family_tbl4_8_table.Item(0).sch_status_mno = "大学" Then
                ' A status of 大学 gives zero amounts.
                v1 = 0
                v2 = v1
            Else
                vsum = ((edu_mst_table.Item(0).first_year_money) + (edu_mst_table.Item(0).next_year_money) * (edu_mst_table.Item(0).school_age - 1))
                v1 = (Math.Ceiling(high_total * (edu_mst_table.Item(0).first_year_money) / vsum))
                v2 = (Math.Ceiling(high_total * (edu_mst_table.Item(0).next_year_money) / vsum))
            End If

            ' These grade checks run for any status. year counts how far ahead each slot lies, so
            ' the first remaining slot gets exponent 0 and each later slot gets one more year of
            ' growth.
            year = 0
            If family_tbl4_8_table.Item(0).sch_status_grade = 3 Then
                kind_school_val = 0
                kind_val6 = 0
                ele_school_val = 0
                ele_val6 = 0
                year = year
                high_school_val = v2
                high_val3 = Math.Pow(1 + per / 100, year) * v2
            End If
            If family_tbl4_8_table.Item(0).sch_status_grade = 2 Then
                kind_school_val = 0
                kind_val6 = 0
                year = year
                ele_school_val = v2
                ele_val6 = Math.Pow(1 + per / 100, year) * v2
                year = year + 1
                high_school_val = v2
                high_val3 = Math.Pow(1 + per / 100, year) * v2
            End If
            ' Grade 1 fills all three slots, with growth exponents 0, 1 and 2.
            If family_tbl4_8_table.Item(0).sch_status_grade = 1 Then
                year = year
                kind_school_val = v1
                kind_val6 = Math.Pow(1 + per / 100, year) * v1
                year = year + 1
                ele_school_val = v2
                ele_val6 = Math.Pow(1 + per / 100, year) * v2
                year = year + 1
                high_school_val = v2
                high_val3 = Math.Pow(1 + per / 100, year) * v2
            End If
            ' For blank or earlier-school statuses, the slot values set above are replaced, and
            ' the exponents start at the years remaining before high school instead of 0.
            If family_tbl4_8_table.Item(0).sch_status_mno = "" Or family_tbl4_8_table.Item(0).sch_status_mno = "幼稚園" Or family_tbl4_8_table.Item(0).sch_status_mno = "小学校" Or family_tbl4_8_table.Item(0).sch_status_mno = "中学校" Then
                If Not fam_stru_table.Item(0).Isfam_birthdayNull() Then
                    date_ = fam_stru_table.Item(0).fam_birthday
                    bbirthday = Split(date_, "/")
                    ' Age is counted by school year. One is added when the birthday falls on or
                    ' before April 1, and one is subtracted when the base date does. If the
                    ' birthday is null, age starts from 0 with only the base-date adjustment.
                    old_age = ((CDbl(base_date(0)) - CDbl(bbirthday(0))))
                    If (CDbl(bbirthday(1)) = 4 And CDbl(bbirthday(2)) = 1) Or CDbl((bbirthday(1))) < 4 Then
                        old_age = old_age + 1
                    End If
                End If
                If (CDbl(base_date(1)) = 4 And CDbl(base_date(2)) = 1) Or CDbl(base_date(1)) < 4 Then
                    old_age = old_age - 1
                End If
                ' The first exponent is 16 minus that age, so an age of 10 gives exponents 6, 7
                ' and 8.
                true_per = CInt(16 - old_age)
                year = true_per
                kind_school_val = v1
                kind_val6 = Math.Pow(1 + per / 100, year) * v1
                year = year + 1
                ele_school_val = v2
                ele_val6 = Math.Pow(1 + per / 100, year) * v2
                year = year + 1
                high_school_val = v2
                high_val3 = Math.Pow(1 + per / 100, year) * v2
            End If
            ' Saves the three base amounts and the three grown amounts to the row keyed by family,
            ' pattern, emergency pattern and child number.
            Eme_chi_edu_tblTableAdapter.high_val_up(kind_school_val, ele_school_val, high_school_val, kind_val6, ele_val6, high_val3, plan_sel_family_no.Text, sel_fami_pat_no.Text, family_tbl4_8_table.Item(0).emergency_pat_no, family_tbl4_8_table.Item(0).child_edu_no)
            ' Rereads the rows with the fixed arguments 8 and 4, so the totals include the update
            ' just made.
            child_edu_table8 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 8, 4)

            If child_edu_table8.Rows.Count > 0 Then
                Dim child_edu_table_row8 As Integer = child_edu_table8.Rows.Count - 1
                Dim i4 As Integer
                For i4 = 0 To child_edu_table_row8
                    ' Each pass assigns rather than adds, so after the loop allval and allupval
                    ' hold the final row's sums. With no rows, both stay 0.
                    allval = child_edu_table8.Item(i4).kind_school_val + child_edu_table8.Item(i4).ele_school_val + child_edu_table8.Item(i4).mid_school_val + child_edu_table8.Item(i4).high_school_val + child_edu_table8.Item(i4).univ_school_val
                    ' The 24 growth-adjusted slots are summed and rounded to a whole number with
                    ' halves going away from zero, so 12.5 becomes 13.
                    allupval = Math.Round(child_edu_table8.Item(i4).kind1_upval + child_edu_table8.Item(i4).kind2_upval + child_edu_table8.Item(i4).kind3_upval + child_edu_table8.Item(i4).kind4_upval + child_edu_table8.Item(i4).kind5_upval + child_edu_table8.Item(i4).kind6_upval + child_edu_table8.Item(i4).ele1_upval + child_edu_table8.Item(i4).ele2_upval + child_edu_table8.Item(i4).ele3_upval + child_edu_table8.Item(i4).ele4_upval + child_edu_table8.Item(i4).ele5_upval + child_edu_table8.Item(i4).ele6_upval + child_edu_table8.Item(i4).mid1_upval + child_edu_table8.Item(i4).mid2_upval + child_edu_table8.Item(i4).mid3_upval + child_edu_table8.Item(i4).high1_upval + child_edu_table8.Item(i4).high2_upval + child_edu_table8.Item(i4).high3_upval + child_edu_table8.Item(i4).uni1_upval + child_edu_table8.Item(i4).uni2_upval + child_edu_table8.Item(i4).uni3_upval + child_edu_table8.Item(i4).uni4_upval + child_edu_table8.Item(i4).uni5_upval + child_edu_table8.Item(i4).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            subinc_chi_edu_all_val_label8.Text = allval
            subinc_chi_edu_all_upval_label8.Text = allupval
            ' Both totals are written back to the same row keyed as in the earlier update.
            Eme_chi_edu_tblTableAdapter.all_val_up(allval, plan_sel_family_no.Text, sel_fami_pat_no.Text, family_tbl4_8_table.Item(0).emergency_pat_no, family_tbl4_8_table.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(allupval, plan_sel_family_no.Text, sel_fami_pat_no.Text, family_tbl4_8_table.Item(0).emergency_pat_no, family_tbl4_8_table.Item(0).child_edu_no)

            ' The selection text boxes are assigned to cals before the call, so its calculation
            ' uses the same family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
