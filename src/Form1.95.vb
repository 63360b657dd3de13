' Recalculates one child's university cost plan when the university total box is validated, after
' first saving pending edits. The entered total is split into a first-year and a later-year
' amount, using the education master row that matches the chosen school type. Those amounts are
' placed into six year slots, each also compounded by the budget's yearly education increase rate.
' The slots are written back to the child's record, and the record's totals are re-read, shown in
' two labels and saved. Every query is keyed by the texts of plan_sel_family_no and
' sel_fami_pat_no, and cals is then given the same two controls.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause below can attach the Validated handler; whatever
    ''' text it holds when focus leaves is the total to distribute.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_college_school_val2 As System.Windows.Forms.TextBox

    Private Sub maininc_chi_edu_college_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_school_val2.Validated

        ' Edits are committed and saved before any GetData call because the adapters query the
        ' database, not the bound table; unsaved edits would not be seen by the reads below.
        Eme_chi_edu_tbl3_2BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim input_val As Double
        ' If the text does not parse, TryParse leaves input_val at 0, so every computed amount
        ' becomes 0.
        Double.TryParse(maininc_chi_edu_college_school_val2.Text, input_val)
        Dim fam_pat_data As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tbl3_2DataTable
        ' Item(0) is read from this table and the three below without a row check, so an empty
        ' result throws instead of skipping the recalculation.
        fam_pat_data = Eme_chi_edu_tbl3_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        '家族位置データ
        Dim fam_pat_data1 As MONEY_BALANCE_PLANNING.moneyDataSet.fam_pat_tblDataTable
        fam_pat_data1 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim base_date As String()
        ' The base date is split on "/" into year, month and day parts, used later to work out the
        ' child's school-year age.
        base_date = Split(fam_pat_data1.Item(0).base_date, "/")
        'budget_pay_tblデータ
        Dim bud1 As MONEY_BALANCE_PLANNING.moneyDataSet.increase_budget_pay_tblDataTable
        bud1 = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim edu_up_per As Decimal
        ' The yearly increase percentage used as the base of every compounding factor below.
        edu_up_per = bud1.Item(0).education_up_per
        '出生年月日
        Dim fam_snto1 As MONEY_BALANCE_PLANNING.moneyDataSet.fam_stru_tblDataTable
        ' The child's own structure row is chosen by child_edu_fs_no from the plan row, and is
        ' only used for the birthday.
        fam_snto1 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, fam_pat_data.Item(0).child_edu_fs_no)
        Dim uni_school_first_year_val As Double
        Dim uni_school_next_year_val As Double
        '大学設定
        Dim all As Double
        Dim cs_gname As String
        ' Builds the master lookup key: for example "国立" gives "大学国立", while "私立" plus a non-empty
        ' study_mno appends both; every other value gets just the prefix.
        If fam_pat_data.Item(0).collenge_mno = "国立" Then
            cs_gname = "大学" & fam_pat_data.Item(0).collenge_mno
        ElseIf fam_pat_data.Item(0).collenge_mno = "私立" And fam_pat_data.Item(0).study_mno <> "" Then
            cs_gname = "大学" & fam_pat_data.Item(0).collenge_mno & fam_pat_data.Item(0).study_mno
        Else
            cs_gname = "大学" & fam_pat_data.Item(0).collenge_mno
        End If
        Dim edu_mst As MONEY_BALANCE_PLANNING.moneyDataSet.edu_mstDataTable
        edu_mst = Edu_mstTableAdapter.GetData(cs_gname)
        ' With no matching master row nothing after the save runs, so the slots, totals and labels
        ' keep their previous values.
        If edu_mst.Rows.Count > 0 Then '本体
            ' The "社会人" choice zeroes both amounts, so the slot code below writes zeros for every
            ' year.
            If fam_pat_data.Item(0).collenge_mno = "社会人" Then
                uni_school_first_year_val = 0
                uni_school_next_year_val = uni_school_first_year_val
            ElseIf fam_pat_data.Item(0).sch_status_mno = "大学" Then
                ' A student already past first year gets an equal share for each remaining year.
                ' For example, school_age 4, grade 2 and input 3,000,000 give 3,000,000 / 3 =
                ' 1,000,000 per year. If the grade exceeds school_age, both amounts stay 0.
                If fam_pat_data.Item(0).sch_status_grade <> 1 Then
                    If edu_mst(0).school_age >= fam_pat_data.Item(0).sch_status_grade Then
                        uni_school_first_year_val = Math.Ceiling(input_val / (edu_mst(0).school_age - fam_pat_data.Item(0).sch_status_grade + 1))
                        uni_school_next_year_val = uni_school_first_year_val
                    End If
                Else
                    ' For "仕送り" the yearly send_money is added to every year's tuition before the
                    ' proportional split.
                    If fam_pat_data.Item(0).area_mno = "仕送り" Then
                        all = edu_mst(0).first_year_money + edu_mst(0).send_money + (edu_mst(0).next_year_money + edu_mst(0).send_money) * (edu_mst(0).school_age - 1)
                        ' Ceiling rounds each share up, so the yearly amounts can add up to
                        ' slightly more than the entered total.
                        uni_school_first_year_val = Math.Ceiling(input_val * (edu_mst(0).first_year_money + edu_mst(0).send_money) / all)
                        uni_school_next_year_val = Math.Ceiling(input_val * (edu_mst(0).next_year_money + edu_mst(0).send_money) / all)
                    Else
                        ' Proportional split by tuition. With first_year_money 1,200,000,
                        ' next_year_money 900,000 and school_age 4, all is 3,900,000. An input of
                        ' 2,000,000 then gives ceil(615,384.6) = 615,385 and ceil(461,538.5) =
                        ' 461,539.
                        all = edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1)
                        uni_school_first_year_val = Math.Ceiling(input_val * edu_mst(0).first_year_money / all)
                        uni_school_next_year_val = Math.Ceiling(input_val * edu_mst(0).next_year_money / all)
                    End If
                End If
            Else
                ' Pre-university and other statuses use the same proportional split as a
                ' first-year student.
                If fam_pat_data.Item(0).area_mno = "仕送り" Then
                    all = edu_mst(0).first_year_money + edu_mst(0).send_money + (edu_mst(0).next_year_money + edu_mst(0).send_money) * (edu_mst(0).school_age - 1)
                    uni_school_first_year_val = Math.Ceiling(input_val * (edu_mst(0).first_year_money + edu_mst(0).send_money) / all)
                    uni_school_next_year_val = Math.Ceiling(input_val * (edu_mst(0).next_year_money + edu_mst(0).send_money) / all)
                Else
                    all = edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1)
                    uni_school_first_year_val = Math.Ceiling(input_val * edu_mst(0).first_year_money / all)
                    uni_school_next_year_val = Math.Ceiling(input_val * edu_mst(0).next_year_money / all)
                End If
            End If

            ' a is the compounding exponent. Slots that no branch assigns keep the Double default
            ' of 0 and are saved as 0.
            Dim a As Double = 0
            Dim uni_year1_val As Double
            Dim uni_year1_upval As Double
            Dim uni_year2_val As Double
            Dim uni_year2_upval As Double
            Dim uni_year3_val As Double
            Dim uni_year3_upval As Double
            Dim uni_year4_val As Double
            Dim uni_year4_upval As Double
            Dim uni_year5_val As Double
            Dim uni_year5_upval As Double
            Dim uni_year6_val As Double
            Dim uni_year6_upval As Double

            ' In each grade block, the slots before the current grade are zeroed and the current
            ' grade's slot gets exponent 0. Slots 3 and 4 need school_age of at least 3 and 4,
            ' while slots 5 and 6 need at least 6, so a five-year program never fills slot 5.
            If fam_pat_data.Item(0).sch_status_grade = 6 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                uni_year2_val = 0
                uni_year2_upval = 0
                If edu_mst(0).school_age >= 3 Then
                    uni_year3_val = 0
                    uni_year3_upval = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    uni_year4_val = 0
                    uni_year4_upval = 0
                End If
                If edu_mst(0).school_age >= 6 Then
                    uni_year5_val = 0
                    uni_year5_upval = 0
                    a = a
                    uni_year6_val = uni_school_next_year_val
                    ' upval is val × (1 + rate/100)^a; for a rate of 2 and a = 2, 900,000 × 1.0404
                    ' = 936,360.
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' Only one of these grade blocks can match, since each tests a different value of the
            ' same grade.
            If fam_pat_data.Item(0).sch_status_grade = 5 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                uni_year2_val = 0
                uni_year2_upval = 0
                If edu_mst(0).school_age >= 3 Then
                    uni_year3_val = 0
                    uni_year3_upval = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    uni_year4_val = 0
                    uni_year4_upval = 0
                End If
                If edu_mst(0).school_age >= 6 Then
                    a = a
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            If fam_pat_data.Item(0).sch_status_grade = 4 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                uni_year2_val = 0
                uni_year2_upval = 0
                If edu_mst(0).school_age >= 3 Then
                    uni_year3_val = 0
                    uni_year3_upval = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    a = a
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            If fam_pat_data.Item(0).sch_status_grade = 3 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                uni_year2_val = 0
                uni_year2_upval = 0
                If edu_mst(0).school_age >= 3 Then
                    a = a
                    uni_year3_val = uni_school_next_year_val
                    uni_year3_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 4 Then
                    a += 1
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            If fam_pat_data.Item(0).sch_status_grade = 2 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                a = a
                uni_year2_val = uni_school_next_year_val
                uni_year2_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                If edu_mst(0).school_age >= 3 Then
                    a += 1
                    uni_year3_val = uni_school_next_year_val
                    uni_year3_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 4 Then
                    a += 1
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' Only a first-year student uses the first-year amount, in slot 1; every other grade
            ' block starts from the later-year amount.
            If fam_pat_data.Item(0).sch_status_grade = 1 Then
                a = a
                uni_year1_val = uni_school_first_year_val
                uni_year1_upval = (1 + edu_up_per / 100) ^ a * uni_school_first_year_val
                a += 1
                uni_year2_val = uni_school_next_year_val
                uni_year2_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                If edu_mst(0).school_age >= 3 Then
                    a += 1
                    uni_year3_val = uni_school_next_year_val
                    uni_year3_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 4 Then
                    a += 1
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' This block runs after the grade blocks, so for a pre-university status it overwrites
            ' any slots they set. The exponent then starts at the number of years left before
            ' university.
            If fam_pat_data.Item(0).sch_status_mno = "" Or fam_pat_data.Item(0).sch_status_mno = "幼稚園" Or fam_pat_data.Item(0).sch_status_mno = "小学校" Or fam_pat_data.Item(0).sch_status_mno = "中学校" Or fam_pat_data.Item(0).sch_status_mno = "高校" Then
                Dim ag As Double
                ' With a null birthday, ag is only changed by the base-date check, so the first
                ' exponent becomes 19 or 20.
                If fam_snto1.Item(0).Isfam_birthdayNull = False Then
                    Dim f_birth As String()
                    Dim fam_birthday As String
                    fam_birthday = fam_snto1.Item(0).fam_birthday
                    f_birth = Split(fam_birthday, "/")
                    ' The string parts are converted implicitly to numbers for the subtraction and
                    ' comparisons.
                    ag = base_date(0) - f_birth(0)
                    ' And binds tighter than Or, so this counts a birth on or before April 1 of
                    ' its year, making the child one school year older.
                    If f_birth(1) = 4 And f_birth(2) = 1 Or f_birth(1) < 4 Then
                        ag += 1
                    End If
                End If
                ' A base date on or before April 1 still belongs to the previous school year, so
                ' one is taken off.
                If base_date(1) = 4 And base_date(2) = 1 Or base_date(1) < 4 Then
                    ag -= 1
                End If
                Dim uni_school_goal_age1 As Integer
                ' ag is the school-year age at the base date. For example, a year difference of 10
                ' with both dates after April 1 gives ag 10, so slot 1 is compounded 9 times.
                uni_school_goal_age1 = 19 - ag
                a = uni_school_goal_age1
                uni_year1_val = uni_school_first_year_val
                uni_year1_upval = (1 + edu_up_per / 100) ^ a * uni_school_first_year_val
                a += 1
                uni_year2_val = uni_school_next_year_val
                uni_year2_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                If edu_mst(0).school_age >= 3 Then
                    a += 1
                    uni_year3_val = uni_school_next_year_val
                    uni_year3_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 4 Then
                    a += 1
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' All twelve slot values are written to the record identified by family, pattern,
            ' emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(uni_year1_val, uni_year2_val, uni_year3_val, uni_year4_val, uni_year5_val, uni_year6_val, uni_year1_upval, uni_year2_upval, uni_year3_upval, uni_year4_upval, uni_year5_upval, uni_year6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, fam_pat_data.Item(0).emergency_pat_no, fam_pat_data.Item(0).child_edu_no)

            'テーブルから選択分を読み込む
            Dim uniu_data As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tblDataTable
            uniu_data = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 3)
            Dim all_val2 As Double
            Dim all_nyval2 As Double
            If uniu_data.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the values shown and saved come from the
                ' last returned row. With no rows, both stay 0.
                For c = 0 To uniu_data.Rows.Count - 1
                    all_val2 = uniu_data.Item(c).kind_school_val + uniu_data.Item(c).ele_school_val + uniu_data.Item(c).mid_school_val + uniu_data.Item(c).high_school_val + uniu_data.Item(c).univ_school_val
                    ' The 24 increased values from kindergarten through university are summed and
                    ' rounded to a whole number, with halves going away from zero (2.5 becomes 3).
                    all_nyval2 = Math.Round(uniu_data.Item(c).kind1_upval + uniu_data.Item(c).kind2_upval + uniu_data.Item(c).kind3_upval + uniu_data.Item(c).kind4_upval + uniu_data.Item(c).kind5_upval + uniu_data.Item(c).kind6_upval + uniu_data.Item(c).ele1_upval + uniu_data.Item(c).ele2_upval + uniu_data.Item(c).ele3_upval + uniu_data.Item(c).ele4_upval + uniu_data.Item(c).ele5_upval + uniu_data.Item(c).ele6_upval + uniu_data.Item(c).mid1_upval + uniu_data.Item(c).mid2_upval + uniu_data.Item(c).mid3_upval + uniu_data.Item(c).high1_upval + uniu_data.Item(c).high2_upval + uniu_data.Item(c).high3_upval + uniu_data.Item(c).uni1_upval + uniu_data.Item(c).uni2_upval + uniu_data.Item(c).uni3_upval + uniu_data.Item(c).uni4_upval + uniu_data.Item(c).uni5_upval + uniu_data.Item(c).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next c
            End If
            ' The Double totals are converted implicitly to label text.
            maininc_chi_edu_all_val_label2.Text = all_val2
            maininc_chi_edu_all_upval_label2.Text = all_nyval2
            ' The same two totals are saved back to the child's record, using the key that
            ' received the slot values.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val2, plan_sel_family_no.Text, sel_fami_pat_no.Text, fam_pat_data.Item(0).emergency_pat_no, fam_pat_data.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_nyval2, plan_sel_family_no.Text, sel_fami_pat_no.Text, fam_pat_data.Item(0).emergency_pat_no, fam_pat_data.Item(0).child_edu_no)

            ' cals is handed the same selection controls before the call, so it works on the
            ' family and pattern used here.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
