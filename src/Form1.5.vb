' Recomputes and stores a six-year elementary-school cost schedule when the total in
' chi_edu_ele_school_val5 is validated. The handler saves the edit, then reloads the child's
' education row, the family base date, the education increase rate, the child's family-structure
' row and the matching school master row. It splits the entered total into a first-year amount and
' a later-year amount. Each school year gets a plain amount and an amount compounded by the
' increase rate, and grades already passed are zeroed. The twelve values are written back, stage
' totals are re-summed from child_edu_tbl, and cals.chi_edu_all_cal runs last with this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the sum of the five stage totals computed at the end of the handler.
    ''' </summary>
    Friend WithEvents chi_edu_all_val_label5 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_school_val5 As System.Windows.Forms.TextBox
    Friend WithEvents Child_edu_tbl5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Child_edu_tbl5TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tbl5TableAdapter
    ''' <summary>
    ''' Shows the rounded sum of all compounded yearly amounts.
    ''' </summary>
    Friend WithEvents chi_edu_all_upval_label5 As System.Windows.Forms.Label

    ''' <summary>
    ''' Every call rewrites all twelve elementary values and both totals, even when the text has not
    ''' changed.
    ''' </summary>
    Private Sub chi_edu_ele_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_val5.Validated

        ' The row must be committed and saved before the later GetData calls, because those calls
        ' query the database and would otherwise miss the edit.
        Me.Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim chieducash5 As moneyDataSet.child_edu_tbl5DataTable
        Dim ages As moneyDataSet.fam_pat_tblDataTable
        Dim base_dates() As String
        Dim increse_pers As moneyDataSet.increase_budget_pay_tblDataTable
        Dim increse_per As Decimal
        Dim child_strus As moneyDataSet.fam_stru_tblDataTable
        Dim cash_ym As Double
        Dim school_cashs As moneyDataSet.edu_mstDataTable
        Dim schoolname As String
        Dim schoolmoney As Double
        Dim scho_period As Double
        Dim ele_money As Double
        Dim uP_ele_money As Double
        Dim ele1_money As Double
        Dim ele2_money As Double
        Dim ele3_money As Double
        Dim ele4_money As Double
        Dim ele5_money As Double
        Dim ele6_money As Double
        Dim uP_ele1_money As Double
        Dim uP_ele2_money As Double
        Dim uP_ele3_money As Double
        Dim uP_ele4_money As Double
        Dim uP_ele5_money As Double
        Dim uP_ele6_money As Double
        Dim sch_year As Double
        Dim i As Integer
        Dim sumval As Double
        Dim sumupval As Double
        'setting data_getting
        chieducash5 = Me.Child_edu_tbl5TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '現在の家族の年月の取得
        ages = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' Splits the base date into year, month and day parts; the school-year arithmetic further
        ' down reads all three.
        base_dates = Split(ages.Item(0).base_date, "/")
        '家計を上げる割合の取得
        increse_pers = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' Each GetData result is read with Item(0), so an empty table throws here instead of
        ' producing zero amounts.
        increse_per = increse_pers.Item(0).education_up_per
        '家族の構造を取得
        child_strus = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chieducash5.Item(0).child_edu_fs_no)


        '学校のタイトルの呼出（金額計算）
        schoolname = "小学校" + chieducash5.Item(0).ele_school_mno
        ' The master row is looked up by the text 小学校 joined to the row's ele_school_mno; if no
        ' row matches, nothing below runs and nothing is saved.
        school_cashs = Me.Edu_mstTableAdapter.GetData(schoolname)

        Dim ele_total As Double
        ' Unparsable text leaves ele_total at 0, so every yearly amount becomes 0.
        Double.TryParse(chi_edu_ele_school_val5.Text, ele_total)
        If school_cashs.Rows.Count > 0 Then
            '学校の0年目の金額を出す
            If chieducash5.Item(0).sch_status_mno = "小学校" Then
                ' A child already partway through elementary school gets an equal share of the
                ' total for each remaining year.
                If chieducash5.Item(0).sch_status_grade <> 1 Then
                    ' Every remaining year gets an equal share, rounded up. Example: total 600000,
                    ' school_age 6, grade 3 leaves 4 years, so 150000 each.
                    ele_money = Math.Ceiling(ele_total / CType(school_cashs.Item(0).school_age - chieducash5.Item(0).sch_status_grade + 1, Double))
                    uP_ele_money = ele_money
                Else
                    ' For a child in first grade, the total is split in the master's ratio of
                    ' first-year to later-year cost. Example: first_year_money 120000,
                    ' next_year_money 100000 and school_age 6 give schoolmoney 620000, so a total
                    ' of 310000 yields 60000 and 50000.
                    schoolmoney = CDbl(school_cashs.Item(0).first_year_money + (school_cashs.Item(0).next_year_money * (school_cashs.Item(0).school_age - 1)))
                    ele_money = Math.Ceiling(ele_total * school_cashs.Item(0).first_year_money / schoolmoney)
                    uP_ele_money = Math.Ceiling(ele_total * school_cashs.Item(0).next_year_money / schoolmoney)
                End If
            ElseIf chieducash5.Item(0).sch_status_mno = "大学" Or chieducash5.Item(0).sch_status_mno = "高校" Or chieducash5.Item(0).sch_status_mno = "中学校" Then
                ' A child already past elementary school owes nothing for it, so every yearly
                ' amount below becomes 0.
                ele_money = 0
                uP_ele_money = ele_money
            Else
                ' For any other status, such as before school, the same ratio split as for first
                ' grade is used.
                schoolmoney = CDbl(school_cashs.Item(0).first_year_money + (school_cashs.Item(0).next_year_money * (school_cashs.Item(0).school_age - 1)))
                ele_money = Math.Ceiling(ele_total * school_cashs.Item(0).first_year_money / schoolmoney)
                uP_ele_money = Math.Ceiling(ele_total * school_cashs.Item(0).next_year_money / schoolmoney)
            End If
            '現在の年月の設定
            cash_ym = 0

            '学校の年度別年月の設定

            If chieducash5.Item(0).sch_status_grade = 6 Then
                ele1_money = 0
                uP_ele1_money = 0
                ele2_money = 0
                uP_ele2_money = 0
                ele3_money = 0
                uP_ele3_money = 0
                ele4_money = 0
                uP_ele4_money = 0
                ele5_money = 0
                uP_ele5_money = 0
                'ユアップ式の計算
                cash_ym = cash_ym
                ele6_money = uP_ele_money
                ' At exponent 0 the compounded amount equals the plain amount.
                uP_ele6_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
            End If
            If chieducash5.Item(0).sch_status_grade = 5 Then
                ele1_money = 0
                uP_ele1_money = 0
                ele2_money = 0
                uP_ele2_money = 0
                ele3_money = 0
                uP_ele3_money = 0
                ele4_money = 0
                uP_ele4_money = 0
                'ユアップ式の計算
                cash_ym = cash_ym
                ele5_money = uP_ele_money
                uP_ele5_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele6_money = uP_ele_money
                uP_ele6_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
            End If


            ' Example: increase 2 and uP_ele_money 100000 give 100000, 102000 and 104040 for
            ' grades 4, 5 and 6.
            If chieducash5.Item(0).sch_status_grade = 4 Then
                ele1_money = 0
                uP_ele1_money = 0
                ele2_money = 0
                uP_ele2_money = 0
                ele3_money = 0
                uP_ele3_money = 0
                'ユアップ式の計算
                cash_ym = cash_ym
                ele4_money = uP_ele_money
                uP_ele4_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele5_money = uP_ele_money
                uP_ele5_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele6_money = uP_ele_money
                uP_ele6_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
            End If
            If chieducash5.Item(0).sch_status_grade = 3 Then
                ele1_money = 0
                uP_ele1_money = 0
                ele2_money = 0
                uP_ele2_money = 0
                'ユアップ式の計算
                cash_ym = cash_ym
                ele3_money = uP_ele_money
                uP_ele3_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele4_money = uP_ele_money
                uP_ele4_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele5_money = uP_ele_money
                uP_ele5_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele6_money = uP_ele_money
                uP_ele6_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
            End If
            If chieducash5.Item(0).sch_status_grade = 2 Then
                ele1_money = 0
                uP_ele1_money = 0
                'ユアップ式の計算
                cash_ym = cash_ym
                ele2_money = uP_ele_money
                uP_ele2_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele3_money = uP_ele_money
                uP_ele3_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele4_money = uP_ele_money
                uP_ele4_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele5_money = uP_ele_money
                uP_ele5_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele6_money = uP_ele_money
                uP_ele6_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
            End If
            If chieducash5.Item(0).sch_status_grade = 1 Then
                'ユアップ式の計算
                cash_ym = cash_ym
                ' Only first grade uses the first-year amount; every later year uses the
                ' later-year amount.
                ele1_money = ele_money
                uP_ele1_money = Math.Pow(1 + (increse_per / 100), cash_ym) * ele_money
                cash_ym += 1
                ele2_money = uP_ele_money
                uP_ele2_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele3_money = uP_ele_money
                uP_ele3_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele4_money = uP_ele_money
                uP_ele4_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele5_money = uP_ele_money
                uP_ele5_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele6_money = uP_ele_money
                uP_ele6_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
            End If

            ' This block runs for any status other than the four schools named here and overwrites
            ' all twelve values set above. It places the first school year a number of years ahead
            ' of the base year.
            If Not (chieducash5.Item(0).sch_status_mno = "小学校" Or chieducash5.Item(0).sch_status_mno = "大学" Or chieducash5.Item(0).sch_status_mno = "高校" Or chieducash5.Item(0).sch_status_mno = "中学校") Then
                If Not child_strus.Item(0).Isfam_birthdayNull Then
                    Dim base_births() As String
                    Dim base_birth As String = child_strus.Item(0).fam_birthday
                    base_births = Split(base_birth, "/")
                    ' sch_year starts as base year minus birth year. If the birthday is null, it
                    ' stays at its default of 0.
                    sch_year = CDbl(base_dates(0)) - CDbl(base_births(0))

                    ' Children born on or before April 1 count one more year, so they enter school
                    ' a year earlier; the And is evaluated before the Or.
                    If (CDbl(base_births(1)) = 4 And CDbl(base_births(2)) = 1) Or CDbl(base_births(1)) < 4 Then
                        sch_year += 1
                    End If
                End If
                ' A base date on or before April 1 still falls in the previous school year, so one
                ' is taken away.
                If CDbl(base_dates(1)) = 4 And CDbl(base_dates(2)) = 1 Or CDbl(base_dates(1)) < 4 Then
                    sch_year -= 1
                End If
                ' Example: the base year is 4 after the birth year, the birth month is 6 and the
                ' base month is 5, so sch_year is 4 and first grade is compounded with exponent 3.
                scho_period = 7 - sch_year
                'ユアップ式の計算
                cash_ym = scho_period
                ele1_money = ele_money
                uP_ele1_money = Math.Pow(1 + (increse_per / 100), cash_ym) * ele_money
                cash_ym += 1
                ele2_money = uP_ele_money
                uP_ele2_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele3_money = uP_ele_money
                uP_ele3_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele4_money = uP_ele_money
                uP_ele4_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele5_money = uP_ele_money
                uP_ele5_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
                cash_ym += 1
                ele6_money = uP_ele_money
                uP_ele6_money = Math.Pow(1 + (increse_per / 100), cash_ym) * uP_ele_money
            End If
            ' Saves the six plain and six compounded values to child_edu_tbl, keyed by family
            ' number, pattern number and child_edu_no.
            Me.Child_edu_tblTableAdapter.ele_val_up(CDec(ele1_money), CDec(ele2_money), CDec(ele3_money), CDec(ele4_money), CDec(ele5_money), CDec(ele6_money), CDec(uP_ele1_money), CDec(uP_ele2_money), CDec(uP_ele3_money), CDec(uP_ele4_money), CDec(uP_ele5_money), CDec(uP_ele6_money), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chieducash5(0).child_edu_no)
            Dim d3 As moneyDataSet.child_edu_tblDataTable
            d3 = Me.Child_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 5)

            If d3.Rows.Count > 0 Then


                ' Each pass assigns rather than adds, so the totals come from the last row
                ' returned; with no rows they stay at 0.
                For i = 0 To d3.Rows.Count - 1

                    sumval = d3(i).kind_school_val + d3(i).ele_school_val + d3(i).mid_school_val + d3(i).high_school_val + d3(i).univ_school_val
                    ' The compounded total covers all 24 yearly values across every stage and is
                    ' rounded half away from zero to a whole number.
                    sumupval = Math.Round(d3(i).kind1_upval + d3(i).kind2_upval + d3(i).kind3_upval + d3(i).kind4_upval + d3(i).kind5_upval + d3(i).kind6_upval + d3(i).ele1_upval + d3(i).ele2_upval + d3(i).ele3_upval + d3(i).ele4_upval + d3(i).ele5_upval + d3(i).ele6_upval + d3(i).mid1_upval + d3(i).mid2_upval + d3(i).mid3_upval + d3(i).high1_upval + d3(i).high2_upval + d3(i).high3_upval + d3(i).uni1_upval + d3(i).uni2_upval + d3(i).uni3_upval + d3(i).uni4_upval + d3(i).uni5_upval + d3(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            chi_edu_all_val_label5.Text = sumval
            chi_edu_all_upval_label5.Text = sumupval
            ' Both totals are stored for the same child_edu_no that the yearly values were written
            ' to.
            Me.Child_edu_tblTableAdapter.all_val_up(CDec(sumval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chieducash5(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(CDec(sumupval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chieducash5(0).child_edu_no)
            '合計の部分の計算の呼出

            cals.plan_sel_family_no = plan_sel_family_no
            ' cals is handed the selection textboxes themselves before chi_edu_all_cal is called
            ' with this form.
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If


    End Sub
End Class
