' Recalculates and saves the yearly university costs for one child's education row whenever the
' user leaves the university cost text box. The handler first saves pending edits, then re-reads
' the education row, the plan's base date, the growth rate and the linked family-member row. From
' these and a school master row it derives a first-year amount and a later-year amount from the
' entered total. It spreads them over up to six university year slots, each with a
' compounded-growth copy, and writes them back. It then rebuilds the grand totals, shows them in
' two labels and passes the form to cals for further aggregate work.
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters
Imports Microsoft.Office.Interop
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text of this box is the total university cost the user enters; its Validated event
    ''' drives the whole recalculation below.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_college_school_val6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Validated fires after validation succeeds when focus leaves the box, so the recalculation
    ''' runs once per edit rather than on each keystroke.
    ''' </summary>
    Private Sub subeme_chi_edu_college_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_school_val6.Validated


        ' Ending the edit and saving every table first puts the entered value in the database
        ' before the rows are re-read with GetData; without this the queries below would return
        ' the previous values.
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Every query is keyed by the selected family and pattern numbers, and CInt throws if
        ' either box is not numeric. Each result is read through Item(0), so an empty result
        ' raises an exception here or below.
        Dim Eme_chi_edu_tbl2_6DataTable As moneyDataSet.eme_chi_edu_tbl2_6DataTable = Eme_chi_edu_tbl2_6TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim fam_pat_tblDataTable As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' base_date is split on "/" and its parts are used later as year, month and day, so it
        ' must be stored in that order.
        Dim base As String() = Split(fam_pat_tblDataTable.Item(0).base_date, "/")
        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        ' education_up_per is a percentage. A value of 2 gives a yearly growth factor of 1.02 in
        ' the compounded amounts below.
        Dim education_up_per As Decimal = increase_budget_pay_tblDataTable.Item(0).education_up_per
        ' The family-member row is found through the education row's child_edu_fs_no; it supplies
        ' the birthday used to count the years until university.
        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_6DataTable.Item(0).child_edu_fs_no)
        '大学費用の計算
        '大学教育費用の自動計算
        Dim first_year_val As Double = 0
        Dim next_year_val As Double = 0
        Dim input_val As Double
        ' TryParse leaves input_val at 0 when the text is blank or not a number, so such input
        ' yields zero amounts instead of an error.
        Double.TryParse(Me.subeme_chi_edu_college_school_val6.Text, input_val)
        Dim edu_mstDataTable_sch_name As String
        ' The master key is "大学" followed by collenge_mno. study_mno is appended only for "私立"
        ' when it is non-empty.
        If Eme_chi_edu_tbl2_6DataTable.Item(0).collenge_mno = "国立" Then
            edu_mstDataTable_sch_name = "大学" + Eme_chi_edu_tbl2_6DataTable.Item(0).collenge_mno
        ElseIf Eme_chi_edu_tbl2_6DataTable.Item(0).collenge_mno = "私立" And Eme_chi_edu_tbl2_6DataTable.Item(0).study_mno <> "" Then
            edu_mstDataTable_sch_name = "大学" + Eme_chi_edu_tbl2_6DataTable.Item(0).collenge_mno + Eme_chi_edu_tbl2_6DataTable.Item(0).study_mno
        Else
            edu_mstDataTable_sch_name = "大学" + Eme_chi_edu_tbl2_6DataTable.Item(0).collenge_mno
        End If
        ' All of the calculation, saving and label updates below run only when the master has a
        ' row for this key; otherwise the handler ends after the save above.
        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(edu_mstDataTable_sch_name)
        If edu_mstDataTable.Rows.Count > 0 Then
            ' For "社会人" both amounts are zero, so every slot written below becomes zero.
            If Eme_chi_edu_tbl2_6DataTable.Item(0).collenge_mno = "社会人" Then
                first_year_val = 0
                next_year_val = first_year_val
            Else

                ' Past the first university year, the remaining total is split evenly. In grade 1,
                ' or before university, it is split in proportion to the master's yearly costs.
                If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_mno = "大学" Then
                    If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade <> 1 Then
                        If edu_mstDataTable.Item(0).school_age >= Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade Then
                            ' Past the first university year, the entered total is split evenly
                            ' over the remaining years, counting the current one. Example:
                            ' school_age 4, grade 2 and 1,000,000 give Ceiling(1,000,000 / 3) =
                            ' 333,334 a year. If the grade is above school_age, both amounts stay
                            ' 0.
                            first_year_val = Math.Ceiling(input_val / Convert.ToDouble(edu_mstDataTable.Item(0).school_age - Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade + 1))
                            next_year_val = first_year_val
                        End If
                    Else
                        Dim ekee As Double
                        ' For "仕送り", send_money is added to the first year and to every later year
                        ' before the proportions are taken.
                        If Eme_chi_edu_tbl2_6DataTable.Item(0).area_mno = "仕送り" Then
                            ' ekee is the master cost of the whole course with send money
                            ' included. With first 1,000,000, next 800,000, send 200,000 and
                            ' school_age 4, ekee = 1,200,000 + 1,000,000 × 3 = 4,200,000.
                            ekee = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).send_money + (edu_mstDataTable.Item(0).next_year_money + edu_mstDataTable.Item(0).send_money) * (edu_mstDataTable.Item(0).school_age - 1)
                            first_year_val = Math.Ceiling(input_val * Convert.ToDouble(edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).send_money) / ekee)
                            next_year_val = Math.Ceiling(input_val * Convert.ToDouble(edu_mstDataTable.Item(0).next_year_money + edu_mstDataTable.Item(0).send_money) / ekee)
                        Else
                            ' Example without send money: first 1,000,000, next 800,000 and
                            ' school_age 4 give ekee 3,400,000. An input of 6,800,000 then yields
                            ' 2,000,000 for the first year and 1,600,000 for each later year, both
                            ' rounded up by Ceiling.
                            ekee = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).next_year_money * (edu_mstDataTable.Item(0).school_age - 1)
                            first_year_val = Math.Ceiling(input_val * Convert.ToDouble(edu_mstDataTable.Item(0).first_year_money) / ekee)
                            next_year_val = Math.Ceiling(input_val * Convert.ToDouble(edu_mstDataTable.Item(0).next_year_money) / ekee)
                        End If
                    End If
                Else
                    ' Before university, or for any status other than "大学", the same proportional
                    ' split as in grade 1 applies.
                    Dim ekee As Double
                    If Eme_chi_edu_tbl2_6DataTable.Item(0).area_mno = "仕送り" Then
                        ekee = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).send_money + (edu_mstDataTable.Item(0).next_year_money + edu_mstDataTable.Item(0).send_money) * (edu_mstDataTable.Item(0).school_age - 1)
                        first_year_val = Math.Ceiling(input_val * Convert.ToDouble(edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).send_money) / ekee)
                        next_year_val = Math.Ceiling(input_val * Convert.ToDouble(edu_mstDataTable.Item(0).next_year_money + edu_mstDataTable.Item(0).send_money) / ekee)
                    Else
                        ekee = edu_mstDataTable.Item(0).first_year_money + edu_mstDataTable.Item(0).next_year_money * (edu_mstDataTable.Item(0).school_age - 1)
                        first_year_val = Math.Ceiling(input_val * Convert.ToDouble(edu_mstDataTable.Item(0).first_year_money) / ekee)
                        next_year_val = Math.Ceiling(input_val * Convert.ToDouble(edu_mstDataTable.Item(0).next_year_money) / ekee)
                    End If

                End If
            End If
            '追加予定教育一覧の更新
            Dim u As Double = 0
            ' Each of the six slots has a plain amount and an _upval amount equal to it times (1 +
            ' education_up_per / 100) ^ u. Here u counts the years from now until that slot's
            ' year.
            Dim c_one_val As Double = 0
            Dim c_one_val_upval As Double = 0
            Dim c_two_val As Double = 0
            Dim c_two_val_upval As Double = 0
            Dim c_three_val As Double = 0
            Dim c_three_val_upval As Double = 0
            Dim c_four_val As Double = 0
            Dim c_four_val_upval As Double = 0
            Dim c_five_val As Double = 0
            Dim c_five_val_upval As Double = 0
            Dim c_six_val As Double = 0
            Dim c_six_val_upval As Double = 0
            ' years_to_univ sets the starting exponent for a child not yet at university.
            Dim years_to_univ As Integer
            '６(大学6年)の時の更新
            If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade = 6 Then
                c_one_val = 0
                c_one_val_upval = 0
                c_two_val = 0
                c_two_val_upval = 0
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    c_three_val = 0
                    c_three_val_upval = 0
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    c_four_val = 0
                    c_four_val_upval = 0
                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    c_five_val = 0
                    c_five_val_upval = 0
                    u = u
                    ' In grade 6 only slot six is filled, at exponent 0, so its grown value equals
                    ' next_year_val.
                    c_six_val = next_year_val
                    c_six_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
            End If
            '５(大学5年)の時の更新
            If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade = 5 Then
                c_one_val = 0
                c_one_val_upval = 0
                c_two_val = 0
                c_two_val_upval = 0
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    c_three_val = 0
                    c_three_val_upval = 0
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    c_four_val = 0
                    c_four_val_upval = 0
                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    u = u
                    ' Example at 2% with next_year_val 300,000: slot five keeps 300,000 at
                    ' exponent 0, and slot six grows to 306,000 at exponent 1.
                    c_five_val = next_year_val
                    c_five_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                    u = u + 1
                    c_six_val = next_year_val
                    c_six_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
            End If
            '４(大学4年)の時の更新
            If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade = 4 Then
                c_one_val = 0
                c_one_val_upval = 0
                c_two_val = 0
                c_two_val_upval = 0
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    c_three_val = 0
                    c_three_val_upval = 0
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    u = u
                    ' In grade 4, slot four is the current year at exponent 0, and slots five and
                    ' six follow only when school_age is at least 6.
                    c_four_val = next_year_val
                    c_four_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    u = u + 1
                    c_five_val = next_year_val
                    c_five_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                    u = u + 1
                    c_six_val = next_year_val
                    c_six_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
            End If
            '３(大学3年)の時の更新
            If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade = 3 Then
                c_one_val = 0
                c_one_val_upval = 0
                c_two_val = 0
                c_two_val_upval = 0
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    u = u
                    ' In grade 3, slot three is the current year, and the exponent rises by one
                    ' for each later slot that school_age allows.
                    c_three_val = next_year_val
                    c_three_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    u = u + 1
                    c_four_val = next_year_val
                    c_four_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    u = u + 1
                    c_five_val = next_year_val
                    c_five_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                    u = u + 1
                    c_six_val = next_year_val
                    c_six_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
            End If
            '２(大学2年)の時の更新
            If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade = 2 Then
                c_one_val = 0
                c_one_val_upval = 0
                u = u
                ' In grade 2, slot two is the current year at exponent 0.
                c_two_val = next_year_val
                c_two_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    u = u + 1
                    c_three_val = next_year_val
                    c_three_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    u = u + 1
                    c_four_val = next_year_val
                    c_four_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    u = u + 1
                    c_five_val = next_year_val
                    c_five_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                    u = u + 1
                    c_six_val = next_year_val
                    c_six_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
            End If
            '１(大学1年)の時の更新
            If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_grade = 1 Then
                u = u
                ' Only grade 1 and the pre-university branch put first_year_val in slot one; every
                ' other slot uses next_year_val.
                c_one_val = first_year_val
                c_one_val_upval = ((1 + education_up_per / 100) ^ u) * first_year_val
                u = u + 1
                c_two_val = next_year_val
                c_two_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    u = u + 1
                    c_three_val = next_year_val
                    c_three_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    u = u + 1
                    c_four_val = next_year_val
                    c_four_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    u = u + 1
                    c_five_val = next_year_val
                    c_five_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                    u = u + 1
                    c_six_val = next_year_val
                    c_six_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
            End If
            ' For an empty status or any of these pre-university stages, all slots are filled
            ' starting from exponent years_to_univ. This assignment replaces whatever the grade
            ' blocks above set.
            If Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_mno = "" Or Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_mno = "幼稚園" Or Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_mno = "小学校" Or Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_mno = "中学校" Or Eme_chi_edu_tbl2_6DataTable.Item(0).sch_status_mno = "高校" Then
                Dim age As Double
                ' When the birthday is null, no birthday-based adjustment is made and the
                ' year-only count starts from 0.
                If fam_stru_tblDataTable.Item(0).Isfam_birthdayNull = False Then
                    Dim fam_birthday As String
                    fam_birthday = fam_stru_tblDataTable.Item(0).fam_birthday
                    Dim st As String() = Split(fam_birthday, "/")
                    ' age starts as the base year minus the birth year. One is added for a
                    ' birthday before April or on April 1.
                    age = CDbl(base(0)) - CDbl(st(0))
                    If (CDbl(st(1)) = 4 And CDbl(st(2)) = 1) Or CDbl(st(1)) < 4 Then
                        age = age + 1
                    End If
                End If
                ' One is subtracted when the base date itself falls before April or on April 1, so
                ' both dates are measured against the same April 1 cutoff.
                If (CDbl(base(1)) = 4 And CDbl(base(2)) = 1) Or CDbl(base(1)) < 4 Then
                    age = age - 1
                End If

                ' Example: a year difference of 10, a June birthday and a May base date give age
                ' 10 and years_to_univ 9. At 2%, slot one is then grown by 1.02 ^ 9.
                years_to_univ = 19.0 - age
                u = years_to_univ
                c_one_val = first_year_val
                c_one_val_upval = ((1 + education_up_per / 100) ^ u) * first_year_val
                u = u + 1
                c_two_val = next_year_val
                c_two_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                If edu_mstDataTable.Item(0).school_age >= 3 Then
                    u = u + 1
                    c_three_val = next_year_val
                    c_three_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 4 Then
                    u = u + 1
                    c_four_val = next_year_val
                    c_four_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
                If edu_mstDataTable.Item(0).school_age >= 6 Then
                    u = u + 1
                    c_five_val = next_year_val
                    c_five_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                    u = u + 1
                    c_six_val = next_year_val
                    c_six_val_upval = ((1 + education_up_per / 100) ^ u) * next_year_val
                End If
            End If
            ' uni_val_up writes the six plain and six grown amounts to the row keyed by family,
            ' pattern, emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(c_one_val, c_two_val, c_three_val, c_four_val, c_five_val, c_six_val, c_one_val_upval, c_two_val_upval, c_three_val_upval, c_four_val_upval, c_five_val_upval, c_six_val_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_6DataTable.Item(0).emergency_pat_no, Eme_chi_edu_tbl2_6DataTable.Item(0).child_edu_no)

            ' The rows are re-read with the literal keys 6 and 2 after the update, so the totals
            ' below include the slots just written.
            Dim eme_chi_edu_tbl_k6DataTable As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 6, 2)
            Dim all_val As Double
            Dim upall_val As Double
            If eme_chi_edu_tbl_k6DataTable.Rows.Count > 0 Then
                ' Each pass replaces both totals, so after the loop they hold the values from the
                ' last row returned. With no rows they stay 0.
                For g As Integer = 0 To eme_chi_edu_tbl_k6DataTable.Rows.Count - 1
                    ' all_val adds the five stage totals. upall_val adds all 24 grown slot values
                    ' and rounds half away from zero, so 1,234.5 becomes 1,235.
                    all_val = (eme_chi_edu_tbl_k6DataTable(g).kind_school_val + eme_chi_edu_tbl_k6DataTable(g).ele_school_val + eme_chi_edu_tbl_k6DataTable(g).mid_school_val + eme_chi_edu_tbl_k6DataTable(g).high_school_val + eme_chi_edu_tbl_k6DataTable(g).univ_school_val)
                    upall_val = Math.Round(eme_chi_edu_tbl_k6DataTable.Item(g).kind1_upval + eme_chi_edu_tbl_k6DataTable.Item(g).kind2_upval + eme_chi_edu_tbl_k6DataTable.Item(g).kind3_upval + eme_chi_edu_tbl_k6DataTable.Item(g).kind4_upval + eme_chi_edu_tbl_k6DataTable.Item(g).kind5_upval + eme_chi_edu_tbl_k6DataTable.Item(g).kind6_upval + eme_chi_edu_tbl_k6DataTable.Item(g).ele1_upval + eme_chi_edu_tbl_k6DataTable.Item(g).ele2_upval + eme_chi_edu_tbl_k6DataTable.Item(g).ele3_upval + eme_chi_edu_tbl_k6DataTable.Item(g).ele4_upval + eme_chi_edu_tbl_k6DataTable.Item(g).ele5_upval + eme_chi_edu_tbl_k6DataTable.Item(g).ele6_upval + eme_chi_edu_tbl_k6DataTable.Item(g).mid1_upval + eme_chi_edu_tbl_k6DataTable.Item(g).mid2_upval + eme_chi_edu_tbl_k6DataTable.Item(g).mid3_upval + eme_chi_edu_tbl_k6DataTable.Item(g).high1_upval + eme_chi_edu_tbl_k6DataTable.Item(g).high2_upval + eme_chi_edu_tbl_k6DataTable.Item(g).high3_upval + eme_chi_edu_tbl_k6DataTable.Item(g).uni1_upval + eme_chi_edu_tbl_k6DataTable.Item(g).uni2_upval + eme_chi_edu_tbl_k6DataTable.Item(g).uni3_upval + eme_chi_edu_tbl_k6DataTable.Item(g).uni4_upval + eme_chi_edu_tbl_k6DataTable.Item(g).uni5_upval + eme_chi_edu_tbl_k6DataTable.Item(g).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The labels show the numbers converted implicitly to text.
            Me.subeme_chi_edu_all_val_label6.Text = all_val
            Me.subeme_chi_edu_all_upval_label6.Text = upall_val
            ' The totals are saved back to the same education row through two separate update
            ' queries.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_6DataTable.Item(0).emergency_pat_no, Eme_chi_edu_tbl2_6DataTable.Item(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_6DataTable.Item(0).emergency_pat_no, Eme_chi_edu_tbl2_6DataTable.Item(0).child_edu_no)

            ' cals is given the form's family and pattern boxes before subeme_chi_edu_all_cal runs
            ' with this form.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
