' Handles two parts of Form1: a university cost field in a child's education plan, and a grid of
' aid amounts for children. When the college amount passes validation, pending edits are saved.
' The amount is then split into yearly amounts using a school master row, and each year is grown
' by the education increase rate according to its distance from the base date. The yearly amounts
' and the all-stage totals are written back and handed to cals. The grid handlers cap editing at
' six rows, fill key columns on new rows, store a computed value after key cells change, and
' re-sum the aid amounts. Every handler uses the text of plan_sel_family_no and sel_fami_pat_no as
' query keys, and each handler that edits data saves through TableAdapterManager.UpdateAll before
' reading back.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub maineme_chi_edu_college_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_school_val8.Validated
        ' Commit and save before the GetData calls below, because those calls read saved data;
        ' without this step the shares would be computed from the previous amounts.
        Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Each lookup below reads row (0) without checking the count, so the key pair needs an
        ' existing child-education row, pattern row, increase row and family-structure row.
        Dim chi_edu_dt As MoneyDataSet.eme_chi_edu_tbl1_8DataTable = Eme_chi_edu_tbl1_8TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_dt As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" into strings. Later code subtracts and compares these
        ' parts as numbers through VB's implicit conversion, treating part 1 as a month and part 2
        ' as a day.
        Dim base_date As String() = Split(fam_pat_dt(0).base_date, "/")
        Dim incease_dt As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage; each later year is multiplied by (1 + up_per / 100)
        ' raised to that year's offset.
        Dim up_per As Decimal = incease_dt(0).education_up_per
        ' child_edu_fs_no selects the child's family-structure row, which is used only for the
        ' birthday in the pre-university branch.
        Dim fam_dt As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, chi_edu_dt(0).child_edu_fs_no)
        Dim base_val As Double
        Dim up_val As Double
        Dim idx As Double
        Dim all_val As Double
        Dim up_all_val As Double
        Dim all_count As Double
        Dim uni1_val As Double
        Dim uni2_val As Double
        Dim uni3_val As Double
        Dim uni4_val As Double
        Dim uni5_val As Double
        Dim uni6_val As Double
        Dim uni1_upval As Double
        Dim uni2_upval As Double
        Dim uni3_upval As Double
        Dim uni4_upval As Double
        Dim uni5_upval As Double
        Dim uni6_upval As Double
        Dim start_idx As Integer
        Dim ageTopMonth As Double
        Dim school_val_base As String
        Dim school_dt As MoneyDataSet.edu_mstDataTable
        Dim college_val As Double
        ' If the text is not a number, TryParse leaves college_val at 0, so every share below
        ' becomes 0 and no error is raised.
        Double.TryParse(maineme_chi_edu_college_school_val8.Text, college_val)
        ' The master key is "大学" plus the school type, with the study field appended only for "私立"
        ' when one is set; for example, "国立" gives "大学国立".
        If chi_edu_dt(0).collenge_mno = "国立" Then
            school_val_base = "大学" + chi_edu_dt(0).collenge_mno
        ElseIf chi_edu_dt(0).collenge_mno = "私立" And chi_edu_dt(0).study_mno <> "" Then
            school_val_base = "大学" + chi_edu_dt(0).collenge_mno + chi_edu_dt(0).study_mno
        Else
            school_val_base = "大学" + chi_edu_dt(0).collenge_mno
        End If

        school_dt = Edu_mstTableAdapter.GetData(school_val_base)
        ' When no master row matches, nothing is computed or saved and the labels keep their old
        ' text.
        If school_dt.Rows.Count > 0 Then
            If chi_edu_dt(0).collenge_mno = "社会人" Then
                base_val = 0
                up_val = base_val
            Else
                If chi_edu_dt(0).sch_status_mno = "大学" Then
                    ' A student past year one has the entered amount spread evenly over the
                    ' remaining years, counting the current year.
                    If Not chi_edu_dt(0).sch_status_grade = 1 Then


                        If Not school_dt(0).school_age < chi_edu_dt(0).sch_status_grade Then
                            ' With school_age 4 and grade 3, the divisor is 4 - 3 + 1 = 2, so 500
                            ' becomes 250 per year. A grade above school_age skips this step and
                            ' leaves both values at 0.
                            base_val = Math.Ceiling(college_val / (school_dt(0).school_age - chi_edu_dt(0).sch_status_grade + 1))
                            up_val = base_val
                        End If
                    Else

                        ' In year one the amount is split in proportion to the master's first-year
                        ' and later-year costs, and send_money is added to each year when the area
                        ' is "仕送り".
                        If chi_edu_dt(0).area_mno = "仕送り" Then
                            all_val = school_dt(0).first_year_money + school_dt(0).send_money + (school_dt(0).next_year_money + school_dt(0).send_money) * (school_dt(0).school_age - 1)
                            base_val = Math.Ceiling(college_val * (school_dt(0).first_year_money + school_dt(0).send_money) / all_val)
                            up_val = Math.Ceiling(college_val * (school_dt(0).next_year_money + school_dt(0).send_money) / all_val)
                        Else
                            ' Example: first_year_money 100, next_year_money 80, school_age 4 give
                            ' all_val = 100 + 80 × 3 = 340, so 680 splits into 200 for year one
                            ' and 160 for each later year. Ceiling rounds each share up.
                            all_val = school_dt(0).first_year_money + school_dt(0).next_year_money * (school_dt(0).school_age - 1)
                            base_val = Math.Ceiling(college_val * school_dt(0).first_year_money / all_val)
                            up_val = Math.Ceiling(college_val * school_dt(0).next_year_money / all_val)
                        End If


                    End If

                Else
                    ' When the status is not university, the same proportional split as in year
                    ' one is used.
                    If chi_edu_dt(0).area_mno = "仕送り" Then
                        all_val = school_dt(0).first_year_money + school_dt(0).send_money + (school_dt(0).next_year_money + school_dt(0).send_money) * (school_dt(0).school_age - 1)
                        base_val = Math.Ceiling(college_val * (school_dt(0).first_year_money + school_dt(0).send_money) / all_val)
                        up_val = Math.Ceiling(college_val * (school_dt(0).next_year_money + school_dt(0).send_money) / all_val)
                    Else
                        all_val = school_dt(0).first_year_money + school_dt(0).next_year_money * (school_dt(0).school_age - 1)
                        base_val = Math.Ceiling(college_val * school_dt(0).first_year_money / all_val)
                        up_val = Math.Ceiling(college_val * school_dt(0).next_year_money / all_val)
                    End If
                End If
            End If
            ' idx counts years of growth. The grade blocks set the years before the current grade
            ' to 0 and give the current grade offset 0.
            idx = 0
            ' Years 3 and 4 are filled only when school_age reaches 3 and 4, and years 5 and 6
            ' only when it reaches 6; other slots keep the 0 they were declared with.
            If chi_edu_dt(0).sch_status_grade = 6 Then

                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If Not school_dt(0).school_age < 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If Not school_dt(0).school_age < 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If Not school_dt(0).school_age < 6 Then
                    uni5_val = 0
                    uni5_upval = 0
                    idx = idx
                    uni6_val = up_val
                    ' Growth example: up_per 2 with idx 1 gives 1.02 × up_val, and idx 2 gives
                    ' 1.0404 × up_val.
                    uni6_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
            End If

            If chi_edu_dt(0).sch_status_grade = 5 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If Not school_dt(0).school_age < 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If Not school_dt(0).school_age < 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If Not school_dt(0).school_age < 6 Then
                    idx = idx
                    uni5_val = up_val
                    uni5_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                    idx = idx + 1
                    uni6_val = up_val
                    uni6_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
            End If

            If chi_edu_dt(0).sch_status_grade = 4 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If Not school_dt(0).school_age < 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If Not school_dt(0).school_age < 4 Then
                    idx = idx
                    uni4_val = up_val
                    uni4_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 6 Then
                    idx = idx + 1
                    uni5_val = up_val
                    uni5_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                    idx = idx + 1
                    uni6_val = up_val
                    uni6_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
            End If
            If chi_edu_dt(0).sch_status_grade = 3 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If Not school_dt(0).school_age < 3 Then
                    idx = idx
                    uni3_val = up_val
                    uni3_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 4 Then
                    idx = idx + 1
                    uni4_val = up_val
                    uni4_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 6 Then
                    idx = idx + 1
                    uni5_val = up_val
                    uni5_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                    idx = idx + 1
                    uni6_val = up_val
                    uni6_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
            End If
            If chi_edu_dt(0).sch_status_grade = 2 Then
                uni1_val = 0
                uni1_upval = 0
                idx = idx
                uni2_val = up_val
                uni2_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                If Not school_dt(0).school_age < 3 Then
                    idx = idx + 1
                    uni3_val = up_val
                    uni3_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 4 Then
                    idx = idx + 1
                    uni4_val = up_val
                    uni4_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 6 Then
                    idx = idx + 1
                    uni5_val = up_val
                    uni5_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                    idx = idx + 1
                    uni6_val = up_val
                    uni6_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
            End If
            ' Only grade 1 uses base_val for year one; every later year uses up_val.
            If chi_edu_dt(0).sch_status_grade = 1 Then
                idx = idx
                uni1_val = base_val
                uni1_upval = Math.Pow(1 + up_per / 100, idx) * base_val
                idx = idx + 1
                uni2_val = up_val
                uni2_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                If Not school_dt(0).school_age < 3 Then
                    idx = idx + 1
                    uni3_val = up_val
                    uni3_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 4 Then
                    idx = idx + 1
                    uni4_val = up_val
                    uni4_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 6 Then
                    idx = idx + 1
                    uni5_val = up_val
                    uni5_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                    idx = idx + 1
                    uni6_val = up_val
                    uni6_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
            End If

            ' For statuses before university, this block runs after the grade blocks and
            ' overwrites uni1 and uni2, plus later years under the same school_age limits. Growth
            ' starts at the number of years until entry instead of at 0.
            If chi_edu_dt(0).sch_status_mno = "" Or chi_edu_dt(0).sch_status_mno = "幼稚園" Or chi_edu_dt(0).sch_status_mno = "小学校" Or chi_edu_dt(0).sch_status_mno = "中学校" Or chi_edu_dt(0).sch_status_mno = "高校" Then
                If Not fam_dt(0).Isfam_birthdayNull Then
                    Dim fam_base_date As String = fam_dt(0).fam_birthday
                    Dim user_base_date As String() = Split(fam_base_date, "/")
                    ' Takes the year difference between the base date and the birthday, plus one
                    ' when the birthday falls before April or on April 1.
                    ageTopMonth = base_date(0) - user_base_date(0)
                    If (user_base_date(1) = 4 And user_base_date(2) = 1) Or user_base_date(1) < 4 Then
                        ageTopMonth = ageTopMonth + 1
                    End If
                End If


                ' A base date before April or on April 1 counts one year less. With no birthday,
                ' ageTopMonth starts at 0 and only this step can change it.
                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then
                    ageTopMonth = ageTopMonth - 1
                End If
                ' Counts years until year one from 19. Example: a May birthday and a June base
                ' date 14 years later give ageTopMonth 14 and start_idx 5, so year one is grown by
                ' (1 + up_per / 100)^5.
                start_idx = 19 - ageTopMonth
                idx = start_idx
                uni1_val = base_val
                uni1_upval = Math.Pow(1 + up_per / 100, idx) * base_val
                idx = idx + 1
                uni2_val = up_val
                uni2_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                If Not school_dt(0).school_age < 3 Then
                    idx = idx + 1
                    uni3_val = up_val
                    uni3_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 4 Then
                    idx = idx + 1
                    uni4_val = up_val
                    uni4_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If
                If Not school_dt(0).school_age < 6 Then
                    idx = idx + 1
                    uni5_val = up_val
                    uni5_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                    idx = idx + 1
                    uni6_val = up_val
                    uni6_upval = Math.Pow(1 + up_per / 100, idx) * up_val
                End If

            End If

            ' Writes the twelve plain and grown yearly amounts to the row keyed by the plan,
            ' pattern, emergency pattern and child-education numbers.
            Eme_chi_edu_tblTableAdapter.uni_val_up(uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val, uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, chi_edu_dt(0).emergency_pat_no, chi_edu_dt(0).child_edu_no)
            ' Reads back rows for arguments 8 and 1 so the totals cover every school stage, not
            ' only university.
            Dim up_dt As MoneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 8, 1)
            If up_dt.Rows.Count > 0 Then
                ' Each pass overwrites all_count and up_all_val, so the values shown and saved
                ' come from the last row returned; with no rows, both stay 0.
                For i = 0 To up_dt.Rows.Count - 1

                    all_count = up_dt(i).kind_school_val + up_dt(i).ele_school_val + up_dt(i).mid_school_val + up_dt(i).high_school_val + up_dt(i).univ_school_val
                    ' Sums all 24 grown yearly amounts and rounds half away from zero, so 1234.5
                    ' becomes 1235.
                    up_all_val = Math.Round(up_dt(i).kind1_upval + up_dt(i).kind2_upval + up_dt(i).kind3_upval + up_dt(i).kind4_upval + up_dt(i).kind5_upval + up_dt(i).kind6_upval + up_dt(i).ele1_upval + up_dt(i).ele2_upval + up_dt(i).ele3_upval + up_dt(i).ele4_upval + up_dt(i).ele5_upval + up_dt(i).ele6_upval + up_dt(i).mid1_upval + up_dt(i).mid2_upval + up_dt(i).mid3_upval + up_dt(i).high1_upval + up_dt(i).high2_upval + up_dt(i).high3_upval + up_dt(i).uni1_upval + up_dt(i).uni2_upval + up_dt(i).uni3_upval + up_dt(i).uni4_upval + up_dt(i).uni5_upval + up_dt(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next

            End If

            maineme_chi_edu_all_val_label8.Text = all_count
            maineme_chi_edu_all_upval_label8.Text = up_all_val
            ' Both totals are saved under the same key that uni_val_up used.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_count, plan_sel_family_no.Text, sel_fami_pat_no.Text, chi_edu_dt(0).emergency_pat_no, chi_edu_dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(up_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, chi_edu_dt(0).emergency_pat_no, chi_edu_dt(0).child_edu_no)
            ' The two key controls are assigned to cals before the call, which receives the form
            ' itself.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If
    End Sub


    Private Sub maineme_child_mar_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles maineme_child_mar_datalist.CellBeginEdit
        ' With seven or more grid rows, editing any row from index 6 onward is cancelled with a
        ' message, so only rows 0 to 5 can be entered.
        If maineme_child_mar_datalist.RowCount >= 7 And e.RowIndex >= 6 Then
            MessageBox.Show("本人万が一の場合のお子様への援助情報は6件までしか登録できません。")
            e.Cancel = True

        End If
    End Sub

    Private Sub maineme_child_mar_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_child_mar_datalist.CellEndEdit
        ' Commit, save and refill, so the cell values read below come from the saved table.
        EmechimartblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Eme_chi_mar_tblTableAdapter.Fill(MoneyDataSet.eme_chi_mar_tbl, plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim from_data As DataGridView = CType(sender, DataGridView)
        Dim lage_age As Integer
        ' Only a change to one of these two columns stores a new computed value, and only when
        ' cells 0 and 1 are both non-null, so a half-filled row is skipped.
        If from_data.Columns(e.ColumnIndex).Name = "mainemechildmar_fsno_colum" Or from_data.Columns(e.ColumnIndex).Name = "mainemechildmar_hopeaidage_colum" Then

            If Not IsDBNull(from_data(0, e.RowIndex).Value) And Not IsDBNull(from_data(1, e.RowIndex).Value) Then
                ' family_age_status receives column 0, the value 0 and column 1. Its result is
                ' saved through hope_aid_year_up with emergency pattern 1 and the value in column
                ' 8.
                lage_age = family_age_status(from_data(0, e.RowIndex).Value, 0, from_data(1, e.RowIndex).Value)

                Eme_chi_mar_tblTableAdapter.hope_aid_year_up(lage_age, plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, from_data(8, e.RowIndex).Value)
                ' Refill so the grid shows the newly stored value.
                Eme_chi_mar_tblTableAdapter.Fill(MoneyDataSet.eme_chi_mar_tbl, plan_sel_family_no.Text, sel_fami_pat_no.Text)
            End If


        End If
        Dim all_val As Double
        ' A change in any of these three columns re-sums the whole table from the database, not
        ' just the edited row.
        If from_data.Columns(e.ColumnIndex).Name = "mainemechildmar_fsno_colum" Or from_data.Columns(e.ColumnIndex).Name = "mainemechildmar_hopeaidage_colum" Or from_data.Columns(e.ColumnIndex).Name = "mainemechildmar_hopeaidval_colum" Then

            Dim fam_pat_dt As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

            Dim base_date As String() = Split(fam_pat_dt(0).base_date, "/")
            Dim pat_month_up As Double
            Dim chi_marr_dt As MoneyDataSet.eme_chi_mar_tblDataTable = Eme_chi_mar_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            If chi_marr_dt.Rows.Count > 0 Then
                For i = 0 To chi_marr_dt.Rows.Count - 1
                    ' Rows with any of the three fields null are left out of the total.
                    If Not chi_marr_dt(i).Ischild_mar_fs_noNull And Not chi_marr_dt(i).Ishope_aid_ageNull And Not chi_marr_dt(i).Ishope_aid_valNull Then
                        pat_month_up = family_age_status(chi_marr_dt(i).child_mar_fs_no, 0, chi_marr_dt(i).hope_aid_age)
                        ' An amount counts only when the family_age_status result is at least the
                        ' first part of the base date; a tie counts.
                        If pat_month_up >= base_date(0) Then
                            all_val = all_val + chi_marr_dt(i).hope_aid_val
                        End If
                    End If
                Next

            End If

            ' The same rounded sum is shown in the label and saved through help_all_up.
            maineme_child_mar_all.Text = Math.Round(all_val, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tblTableAdapter.help_all_up(Math.Round(all_val, 0, MidpointRounding.AwayFromZero), plan_sel_family_no.Text, sel_fami_pat_no.Text)
        End If

    End Sub


    Private Sub maineme_child_mar_datalist_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maineme_child_mar_datalist.DefaultValuesNeeded
        ' New rows get the current plan and pattern keys and emergency pattern 1, the same value
        ' passed to hope_aid_year_up above.
        e.Row.Cells("mainemechildmar_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("mainemechildmar_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("mainemechildmar_emergency_pat_no_colum").Value = 1

    End Sub

    Private Sub maineme_child_mar_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maineme_child_mar_datalist.CellEnter
        ' Columns 1 to 3 are passed to obj.RSet on every cell entry.
        Dim col_ime(2) As Integer
        col_ime(0) = 1
        col_ime(1) = 2
        col_ime(2) = 3
        obj.RSet(maineme_child_mar_datalist, col_ime)

        ' Column 0 gets Hiragana input and columns 1 to 3 have the IME disabled; any other column
        ' keeps the mode set last.
        Select Case e.ColumnIndex
            Case 0
                maineme_child_mar_datalist.ImeMode = ImeMode.Hiragana
            Case 1
                maineme_child_mar_datalist.ImeMode = ImeMode.Disable
            Case 2
                maineme_child_mar_datalist.ImeMode = ImeMode.Disable
            Case 3
                maineme_child_mar_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub
End Class
