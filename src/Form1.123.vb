' Recalculates and saves a child's university cost schedule when its total field is validated, and
' keeps a grid of child aid entries and its running total in step with the database. The Validated
' handler first commits the edit through TableAdapterManager.UpdateAll. It then rereads the child
' row, the plan's base date, the education growth rate and an edu_mst row. From these it splits
' the typed total into a first-year amount and a later-year amount, spreads them over up to six
' year slots with compound growth, and writes the slots and sums back through
' Eme_chi_edu_tblTableAdapter before calling cals.subinc_chi_edu_all_cal. The grid handlers follow
' the same save, refill and re-total pattern, and they limit the grid to six entries under
' emergency pattern 4.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub subinc_chi_edu_college_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_school_val8.Validated
        ' The pending edit must be committed and the whole dataset saved before the GetData calls
        ' below, or they would read the row as it was before this edit.
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' If the text does not parse, TryParse leaves college_total at 0, so every amount computed
        ' from it becomes 0.
        Double.TryParse(subinc_chi_edu_college_school_val8.Text, college_total)
        Dim chi_edu_tbl4_8 As MoneyDataSet.eme_chi_edu_tbl4_8DataTable = Me.Eme_chi_edu_tbl4_8TableAdapter.GetData( _
       CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' Row 0 of each result is used without a count check, so the plan and child rows must
        ' exist. base_date is split on "/" into year, month and day parts, and the year part
        ' drives the age and total checks below.
        Dim start_date As MoneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim basedate_s() = Split(start_date(0).base_date, "/")
        Dim increase_up As MoneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' education_up_per is a percent growth per year, applied later as (1 + ed_up / 100) raised
        ' to the number of years ahead.
        Dim ed_up As Decimal = increase_up(0).education_up_per
        ' The child's family-structure row supplies the birthday used to count the years left
        ' before university.
        Dim fam_s_no As MoneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), chi_edu_tbl4_8(0).child_edu_fs_no)
        Dim chi_edu_status As MoneyDataSet.edu_mstDataTable
        Dim first_val, tota_val, first, netx As Double
        ' The edu_mst key is "大学" plus collenge_mno, and study_mno is appended only for "私立" with
        ' a non-empty study_mno. The first and last branches build the same key.
        If chi_edu_tbl4_8(0).collenge_mno = "国立" Then
            chi_edu_status = Me.Edu_mstTableAdapter.GetData("大学" & chi_edu_tbl4_8(0).collenge_mno)
        ElseIf chi_edu_tbl4_8(0).collenge_mno = "私立" And chi_edu_tbl4_8(0).study_mno <> "" Then
            chi_edu_status = Me.Edu_mstTableAdapter.GetData("大学" & chi_edu_tbl4_8(0).collenge_mno & chi_edu_tbl4_8(0).study_mno)
        Else
            chi_edu_status = Me.Edu_mstTableAdapter.GetData("大学" & chi_edu_tbl4_8(0).collenge_mno)
        End If

        ' If no master row matches, nothing is recalculated or written, and the labels and stored
        ' totals keep their old values.
        If chi_edu_status.Rows.Count > 0 Then
            ' For "社会人" both yearly amounts are 0, and the jump skips the split, so every year
            ' slot written below is 0.
            If chi_edu_tbl4_8(0).collenge_mno = "社会人" Then
                first = 0
                netx = first
                GoTo Lineend
            End If
            'event eme_chi_edu_tbl4 value edit
            '初年度の金額
            If chi_edu_tbl4_8(0).sch_status_mno = "大学" Then
                ' A child already past the first university year gets an even split over the years
                ' left. For example, school_age 4, grade 3 and a total of 1,000,000 give 2 years,
                ' so first = netx = 500,000. If the grade exceeds school_age, both amounts stay 0.
                If chi_edu_tbl4_8(0).sch_status_grade <> 1 Then
                    If chi_edu_status(0).school_age >= chi_edu_tbl4_8(0).sch_status_grade Then
                        first = Math.Ceiling(college_total / Convert.ToDouble(chi_edu_status(0).school_age - chi_edu_tbl4_8(0).sch_status_grade + 1))
                        netx = first
                    End If
                Else
                    ' With "仕送り" the send_money amount is added to every year's weight. For
                    ' example, first_year_money 800,000, next_year_money 600,000, send_money
                    ' 100,000 and school_age 4 give tota_val 900,000 + 700,000 × 3 = 3,000,000. A
                    ' total of 3,000,000 then splits into first 900,000 and netx 700,000.
                    If chi_edu_tbl4_8(0).area_mno = "仕送り" Then
                        tota_val = Convert.ToDouble(chi_edu_status(0).first_year_money + chi_edu_status(0).send_money + _
                                              (chi_edu_status(0).next_year_money + chi_edu_status(0).send_money) * (chi_edu_status(0).school_age - 1))
                        ' Math.Ceiling rounds each share up, so first plus later years can
                        ' slightly exceed college_total. If tota_val is 0 the division gives
                        ' infinity or NaN.
                        first = Math.Ceiling(college_total * Convert.ToDouble(chi_edu_status(0).first_year_money + chi_edu_status(0).send_money) / tota_val)
                        netx = Math.Ceiling(college_total * Convert.ToDouble(chi_edu_status(0).next_year_money + chi_edu_status(0).send_money) / tota_val)
                    Else
                        ' Without the allowance, only the master's own yearly fees set the split.
                        tota_val = Convert.ToDouble(chi_edu_status(0).first_year_money + chi_edu_status(0).next_year_money * (chi_edu_status(0).school_age - 1))
                        first = Math.Ceiling(college_total * Convert.ToDouble(chi_edu_status(0).first_year_money) / tota_val)
                        netx = Math.Ceiling(college_total * Convert.ToDouble(chi_edu_status(0).next_year_money) / tota_val)
                    End If
                End If
            Else
                ' Before university the split uses the same proportional weights as a first-year
                ' student.
                If chi_edu_tbl4_8(0).area_mno = "仕送り" Then
                    tota_val = Convert.ToDouble(chi_edu_status(0).first_year_money + chi_edu_status(0).send_money + _
                                            (chi_edu_status(0).next_year_money + chi_edu_status(0).send_money) * (chi_edu_status(0).school_age - 1))
                    first = Math.Ceiling(college_total * Convert.ToDouble(chi_edu_status(0).first_year_money + chi_edu_status(0).send_money) / tota_val)
                    netx = Math.Ceiling(college_total * Convert.ToDouble(chi_edu_status(0).next_year_money + chi_edu_status(0).send_money) / tota_val)
                Else
                    tota_val = Convert.ToDouble(chi_edu_status(0).first_year_money + chi_edu_status(0).next_year_money * (chi_edu_status(0).school_age - 1))
                    first = Math.Ceiling(college_total * Convert.ToDouble(chi_edu_status(0).first_year_money) / tota_val)
                    netx = Math.Ceiling(college_total * Convert.ToDouble(chi_edu_status(0).next_year_money) / tota_val)
                End If
            End If

            '終了
Lineend:
            ' Each year slot has a pair: a base amount and a grown amount. The pairs are
            ' first_val_up/first_val, second_vall2/second_val, Third_vall6/Third_vall4,
            ' Third_vall5/third_val, Third_vall9/Third_vall8 and fourth_vall4/fourth_val.
            ' Thirdval_up is the growth exponent, and it rises by 1 for each later slot that is
            ' filled.
            Dim com_val As Integer
            Dim Third_vall9, Third_vall8, third_val, fourth_vall4, fourth_val As Double
            Dim Third_vall6, Third_vall5, Third_vall4 As Double
            Dim Thirdval_up As Double
            Dim second_vall2 As Double
            Dim second_val As Double
            Dim first_val_up As Double
            Thirdval_up = 0

            ' In every grade block, slots already passed are zeroed, and the current grade's slot
            ' gets exponent 0. Slots 5 and 6 are both filled only when school_age is at least 6.
            ' So with school_age 4, only slots up to 4 get amounts.
            If chi_edu_tbl4_8(0).sch_status_grade = 6 Then
                first_val_up = 0
                first_val = 0
                second_vall2 = 0
                second_val = 0
                If chi_edu_status(0).school_age >= 3 Then
                    Third_vall6 = 0
                    Third_vall4 = 0
                End If
                'grade 6 nensei
                If chi_edu_status(0).school_age >= 4 Then
                    Third_vall5 = 0
                    third_val = 0
                End If
                If chi_edu_status(0).school_age >= 6 Then
                    Third_vall9 = 0
                    Third_vall8 = 0
                    Thirdval_up = Thirdval_up
                    fourth_vall4 = netx
                    fourth_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
            End If
            ' Grade 5 fills slot 5 at exponent 0 and slot 6 at exponent 1.
            If chi_edu_tbl4_8(0).sch_status_grade = 5 Then
                first_val_up = 0
                first_val = 0
                second_vall2 = 0
                second_val = 0
                If chi_edu_status(0).school_age >= 3 Then
                    Third_vall6 = 0
                    Third_vall4 = 0
                End If
                If chi_edu_status(0).school_age >= 4 Then
                    Third_vall5 = 0
                    third_val = 0
                End If
                If chi_edu_status(0).school_age >= 6 Then
                    Thirdval_up = Thirdval_up
                    Third_vall9 = netx
                    Third_vall8 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                    Thirdval_up = Thirdval_up + 1
                    fourth_vall4 = netx
                    fourth_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                'grade 5 nensei
            End If
            ' Grade 4 fills slots 4, 5 and 6 at exponents 0, 1 and 2.
            If chi_edu_tbl4_8(0).sch_status_grade = 4 Then
                first_val_up = 0
                first_val = 0
                second_vall2 = 0
                second_val = 0
                If chi_edu_status(0).school_age >= 3 Then
                    Third_vall6 = 0
                    Third_vall4 = 0
                End If
                If chi_edu_status(0).school_age >= 4 Then
                    Thirdval_up = Thirdval_up
                    Third_vall5 = netx
                    third_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 6 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall9 = netx
                    Third_vall8 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                    Thirdval_up = Thirdval_up + 1
                    fourth_vall4 = netx
                    fourth_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                'grade 4 nensei
            End If
            ' Grade 3 starts at slot 3. For example, with ed_up 2 and netx 700,000, slot 4 holds
            ' 700,000 × 1.02 = 714,000.
            If chi_edu_tbl4_8(0).sch_status_grade = 3 Then
                first_val_up = 0
                first_val = 0
                second_vall2 = 0
                second_val = 0
                If chi_edu_status(0).school_age >= 3 Then
                    Thirdval_up = Thirdval_up
                    Third_vall6 = netx
                    Third_vall4 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 4 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall5 = netx
                    third_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 6 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall9 = netx
                    Third_vall8 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                    Thirdval_up = Thirdval_up + 1
                    fourth_vall4 = netx
                    fourth_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                'grade 3 nensei
            End If
            ' Grade 2 starts at slot 2, so only slot 1 is zeroed.
            If chi_edu_tbl4_8(0).sch_status_grade = 2 Then
                first_val_up = 0
                first_val = 0
                Thirdval_up = Thirdval_up
                second_vall2 = netx
                second_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                If chi_edu_status(0).school_age >= 3 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall6 = netx
                    Third_vall4 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 4 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall5 = netx
                    third_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 6 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall9 = netx
                    Third_vall8 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                    Thirdval_up = Thirdval_up + 1
                    fourth_vall4 = netx
                    fourth_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                'grade 2 nensei
            End If
            ' Grade 1 puts first, not netx, into slot 1 at exponent 0, and every later slot uses
            ' netx.
            If chi_edu_tbl4_8(0).sch_status_grade = 1 Then
                Thirdval_up = Thirdval_up
                first_val_up = first
                first_val = (1 + ed_up / 100) ^ (Thirdval_up) * first
                Thirdval_up = Thirdval_up + 1
                second_vall2 = netx
                second_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                If chi_edu_status(0).school_age >= 3 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall6 = netx
                    Third_vall4 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 4 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall5 = netx
                    third_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 6 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall9 = netx
                    Third_vall8 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                    Thirdval_up = Thirdval_up + 1
                    fourth_vall4 = netx
                    fourth_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                'kaisuuha grade 1 nensei
            End If

            ' For a child not yet at university, this block runs after the grade blocks and
            ' overwrites the slots it reaches. The starting exponent is the number of years until
            ' university.
            If chi_edu_tbl4_8(0).sch_status_mno = "" Or chi_edu_tbl4_8(0).sch_status_mno = "幼稚園" Or _
                    chi_edu_tbl4_8(0).sch_status_mno = "小学校" Or _
                    chi_edu_tbl4_8(0).sch_status_mno = "中学校" Or _
                    chi_edu_tbl4_8(0).sch_status_mno = "高校" Then
                Dim birthday As Double
                If Not fam_s_no(0).Isfam_birthdayNull Then
                    Dim birth_s() = Split(fam_s_no(0).fam_birthday, "/")
                    ' The age starts as base year minus birth year. If the birthday is null, it
                    ' stays 0.
                    birthday = CDbl(basedate_s(0)) - CDbl(birth_s(0))
                    ' A birthday in January to March, or on April 1, adds one year, and a base
                    ' date in that same range takes one away. This counts age by school year
                    ' rather than by calendar birthday.
                    If birth_s(1) = 4 And birth_s(2) = 1 Or birth_s(1) < 4 Then
                        birthday = birthday + 1
                    End If
                End If
                If basedate_s(1) = 4 And basedate_s(2) = 1 Or basedate_s(1) < 4 Then
                    birthday = birthday - 1
                End If
                ' For example, an adjusted age of 10 gives com_val 9, so slot 1 grows by (1 +
                ' ed_up / 100)^9 and slot 2 by the 10th power.
                com_val = 19 - birthday
                Thirdval_up = com_val
                first_val_up = first
                first_val = (1 + ed_up / 100) ^ (Thirdval_up) * first
                Thirdval_up = Thirdval_up + 1
                second_vall2 = netx
                second_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                If chi_edu_status(0).school_age >= 3 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall6 = netx
                    Third_vall4 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 4 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall5 = netx
                    third_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                If chi_edu_status(0).school_age >= 6 Then
                    Thirdval_up = Thirdval_up + 1
                    Third_vall9 = netx
                    Third_vall8 = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                    Thirdval_up = Thirdval_up + 1
                    fourth_vall4 = netx
                    fourth_val = (1 + ed_up / 100) ^ (Thirdval_up) * netx
                End If
                'koukouinnkokomade
            End If
            ' All twelve values are written together to the child's row, keyed by family number,
            ' pattern number, emergency_pat_no and child_edu_no. The base amounts come first and
            ' the grown amounts follow in the same slot order.
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up( _
                                                    CDec(first_val_up), CDec(second_vall2), _
                                                    CDec(Third_vall6), CDec(Third_vall5), CDec(Third_vall9), CDec(fourth_vall4), _
                                                    CDec(first_val), CDec(second_val), _
                                                    CDec(Third_vall4), CDec(third_val), _
                                                    CDec(Third_vall8), CDec(fourth_val), _
                                                    CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), chi_edu_tbl4_8(0).emergency_pat_no, chi_edu_tbl4_8(0).child_edu_no)

            ' The rows are read back with the fixed arguments 8 and 4 as written, so the totals
            ' include the slots just saved.
            Dim eme_chi_edu_val8_0 As MoneyDataSet.eme_chi_edu_tblDataTable = Me.Eme_chi_edu_tblTableAdapter.GetData( _
            CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 8, 4)
            Dim all_val_up As Double
            Dim uup_val As Double
            If eme_chi_edu_val8_0.Rows.Count > 0 Then
                ' Each pass replaces all_val_up and uup_val rather than adding to them, so after
                ' the loop they hold the sums of the last row returned. With no rows, both stay 0.
                For kk As Integer = 0 To eme_chi_edu_val8_0.Rows.Count - 1
                    all_val_up = eme_chi_edu_val8_0.Item(kk).kind_school_val + eme_chi_edu_val8_0.Item(kk).ele_school_val + eme_chi_edu_val8_0.Item(kk).mid_school_val + _
                                    eme_chi_edu_val8_0.Item(kk).high_school_val + eme_chi_edu_val8_0.Item(kk).univ_school_val
                    ' The twenty-four per-year growth amounts are summed and rounded half away
                    ' from zero to a whole number. all_val_up is not rounded.
                    uup_val = Math.Round(eme_chi_edu_val8_0.Item(kk).kind1_upval + eme_chi_edu_val8_0.Item(kk).kind2_upval + eme_chi_edu_val8_0.Item(kk).kind3_upval + eme_chi_edu_val8_0.Item(kk).kind4_upval + _
                                       eme_chi_edu_val8_0.Item(kk).kind5_upval + eme_chi_edu_val8_0.Item(kk).kind6_upval + _
                                       eme_chi_edu_val8_0.Item(kk).ele1_upval + eme_chi_edu_val8_0.Item(kk).ele2_upval + eme_chi_edu_val8_0.Item(kk).ele3_upval + _
                                          eme_chi_edu_val8_0.Item(kk).ele4_upval + eme_chi_edu_val8_0.Item(kk).ele5_upval + eme_chi_edu_val8_0.Item(kk).ele6_upval + _
                                       eme_chi_edu_val8_0.Item(kk).mid1_upval + eme_chi_edu_val8_0.Item(kk).mid2_upval + eme_chi_edu_val8_0.Item(kk).mid3_upval + _
                                       eme_chi_edu_val8_0.Item(kk).high1_upval + eme_chi_edu_val8_0.Item(kk).high2_upval + eme_chi_edu_val8_0.Item(kk).high3_upval + _
                                       eme_chi_edu_val8_0.Item(kk).uni1_upval + eme_chi_edu_val8_0.Item(kk).uni2_upval + eme_chi_edu_val8_0.Item(kk).uni3_upval + _
                                        eme_chi_edu_val8_0.Item(kk).uni4_upval + eme_chi_edu_val8_0.Item(kk).uni5_upval + eme_chi_edu_val8_0.Item(kk).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            subinc_chi_edu_all_val_label8.Text = all_val_up
            subinc_chi_edu_all_upval_label8.Text = uup_val
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_up), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chi_edu_tbl4_8(0).emergency_pat_no, chi_edu_tbl4_8(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(uup_val), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chi_edu_tbl4_8(0).emergency_pat_no, chi_edu_tbl4_8(0).child_edu_no)
            ' cals is handed the form's two selection controls before subinc_chi_edu_all_cal(Me)
            ' runs, so that call sees the current family and pattern.
            Me.cals.plan_sel_family_no = Me.plan_sel_family_no
            Me.cals.sel_fami_pat_no = Me.sel_fami_pat_no
            Me.cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub
    Private Sub subinc_child_mar_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles subinc_child_mar_datalist.CellBeginEdit
        ' RowCount counts every grid row, including the blank new row when adding is allowed.
        ' Editing is cancelled on row index 6 and beyond once seven rows exist, which keeps the
        ' entries to six as the message states.
        If Me.subinc_child_mar_datalist.RowCount >= 7 And e.RowIndex >= 6 Then
            MessageBox.Show("配偶者就労不能の場合のお子様への援助情報は6件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub
    Private Sub subinc_child_mar_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_child_mar_datalist.CellEndEdit
        ' The edit is committed and saved, and the table is refilled, so the grid and the queries
        ' below work from stored data.
        Me.Emechimartbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Me.Eme_chi_mar_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl3, _
   CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim data As DataGridView = CType(sender, DataGridView)
        Dim family_s_no As Integer
        ' When the family or hope-aid-age column changes and columns 0 and 1 both hold values, the
        ' result of family_age_status(column 0, 0, column 1) is stored. It goes through
        ' hope_aid_year_up under emergency pattern 4, with column 8's value as a nullable Integer
        ' key. The grid is then refilled to show the stored value.
        If data.Columns(e.ColumnIndex).Name = "subincchildmar_fsno_colum" Or _
            data.Columns(e.ColumnIndex).Name = "subincchildmar_hopeaidage_colum" Then
            If Not IsDBNull(data.Item(0, e.RowIndex).Value) And Not IsDBNull(data.Item(1, e.RowIndex).Value) Then
                family_s_no = family_age_status(data.Item(0, e.RowIndex).Value, 0, data.Item(1, e.RowIndex).Value)
                Me.Eme_chi_mar_tblTableAdapter.hope_aid_year_up(family_s_no, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, CType(data.Item(8, e.RowIndex).Value, Integer?))
                Me.Eme_chi_mar_tbl3TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl3, _
         CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
            End If
        End If
        ' Any of the three aid columns triggers a full re-total over the stored rows, not just the
        ' edited row.
        If data.Columns(e.ColumnIndex).Name = "subincchildmar_fsno_colum" Or _
            data.Columns(e.ColumnIndex).Name = "subincchildmar_hopeaidage_colum" Or _
              data.Columns(e.ColumnIndex).Name = "subincchildmar_hopeaidval_colum" Then
            Dim all_help As Double
            Dim start_date As MoneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            Dim basedate_s() = Split(start_date(0).base_date, "/")
            Dim child_mar_val As MoneyDataSet.eme_chi_mar_tbl3DataTable = Me.Eme_chi_mar_tbl3TableAdapter.GetData( _
             CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
            If child_mar_val.Rows.Count > 0 Then
                For kk As Integer = 0 To child_mar_val.Rows.Count - 1
                    ' Rows missing the family number, age or amount are skipped entirely.
                    If Not child_mar_val.Item(kk).Ischild_mar_fs_noNull And Not child_mar_val.Item(kk).Ishope_aid_ageNull _
                        And Not child_mar_val.Item(kk).Ishope_aid_valNull Then
                        Dim child_mar_age As Double
                        child_mar_age = family_age_status(child_mar_val.Item(kk).child_mar_fs_no, 0, child_mar_val.Item(kk).hope_aid_age)
                        ' Only entries whose family_age_status result is at or after the base-date
                        ' year count toward the total.
                        If child_mar_age >= basedate_s(0) Then
                            all_help = all_help + child_mar_val.Item(kk).hope_aid_val
                        End If
                    End If
                Next
            End If
            ' The total is rounded half away from zero, then shown in the label and saved through
            ' help_all_up for the plan.
            subinc_child_mar_all.Text = Math.Round(all_help, 0, MidpointRounding.AwayFromZero)
            Me.Emergency_pat_tbl3TableAdapter.help_all_up(Math.Round(all_help, 0, MidpointRounding.AwayFromZero), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        End If
    End Sub
    Private Sub subinc_child_mar_datalist_DefaultValuesNeeded(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles subinc_child_mar_datalist.DefaultValuesNeeded
        ' New rows get the plan's family and pattern numbers from the selection text boxes, plus
        ' emergency_pat_no 4. That is the same pattern number the aid-year update above uses.
        e.Row.Cells("subincchildmar_family_no_colum").Value = Me.plan_sel_family_no.Text
        e.Row.Cells("subincchildmar_fami_pat_no_colum").Value = Me.sel_fami_pat_no.Text
        e.Row.Cells("subincchildmar_emergency_pat_no_colum").Value = 4
    End Sub

    Private Sub subinc_child_mar_datalist_CellEnter( _
      ByVal sender As Object, ByVal e As _
      System.Windows.Forms.DataGridViewCellEventArgs) Handles subinc_child_mar_datalist.CellEnter
        Dim rset_cols() As Integer = {1, 2, 3}
        ' obj.RSet receives the grid and columns 1 to 3 on every cell entry.
        obj.RSet(subinc_child_mar_datalist, rset_cols)
        ' Column 0 takes hiragana input and columns 1 to 3 disable the IME. Any other column keeps
        ' whatever mode was last set.
        Select Case e.ColumnIndex

            Case 0
                Me.subinc_child_mar_datalist.ImeMode = ImeMode.Hiragana
            Case 1
                Me.subinc_child_mar_datalist.ImeMode = ImeMode.Disable
            Case 2
                Me.subinc_child_mar_datalist.ImeMode = ImeMode.Disable
            Case 3
                Me.subinc_child_mar_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub
End Class
