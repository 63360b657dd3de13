' When the elementary-school amount for the sixth child-education pattern is validated, the form
' saves pending edits and spreads the entered total over the six elementary years. Each year's
' share is then grown by the plan's education increase rate. The inputs are the child's education
' row, the pattern's base date, the increase rate, the child's family-structure row and a school
' master row, all keyed by the numbers typed in plan_sel_family_no and sel_fami_pat_no. The twelve
' yearly values are written back, totals are shown in two labels and stored, and cals recalculates
' the form. If no master row matches, nothing happens after the save.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the sum of the school-level amounts from the last row read back after an update.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_val_label6 As System.Windows.Forms.Label
    Friend WithEvents maininc_chi_edu_ele_school_val6 As System.Windows.Forms.TextBox
    Friend WithEvents Eme_chi_edu_tbl3_6TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl3_6TableAdapter
    ''' <summary>
    ''' Shows the rounded sum of all escalated per-year amounts from that same row.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_upval_label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs only after the text box passes validation, so the amount the user typed is already
    ''' final when this handler reads it.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_val6.Validated
        ' The edit is committed and saved before anything is read back, so the rows fetched below
        ' include the value just entered.
        Eme_chi_edu_tbl3_6BindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim dtfc6 As moneyDataSet.eme_chi_edu_tbl3_6DataTable
        ' Only the first row of each lookup is used. An empty result makes any Item(0) access
        ' below throw.
        dtfc6 = Eme_chi_edu_tbl3_6TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))

        Dim dtm10 As moneyDataSet.fam_pat_tblDataTable
        dtm10 = Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))

        Dim tmptime() As String
        ' base_date splits into year, month and day parts. They are used only when the child is
        ' not yet in school.
        tmptime = Split(dtm10.Item(0).base_date, "/")

        Dim dtm18 As moneyDataSet.increase_budget_pay_tblDataTable
        dtm18 = Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))
        Dim up As Decimal
        ' A percentage: 2 means each later year costs 2 percent more than the year before.
        up = dtm18.Item(0).education_up_per

        Dim dtm9 As moneyDataSet.fam_stru_tblDataTable
        ' The family member is chosen by the child_edu_fs_no on the education row, and that
        ' member's birthday is used later.
        dtm9 = Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), dtfc6.Item(0).child_edu_fs_no)

        Dim tmp4, tmp5, tmp6 As Double
        Dim input_val As Double
        ' Text that does not parse leaves input_val at 0, so every yearly share becomes 0.
        Double.TryParse(maininc_chi_edu_ele_school_val6.Text, input_val)
        ' The master key is the elementary-school prefix followed by the row's ele_school_mno
        ' code.
        Dim tmp12 As String = "小学校" + dtfc6.Item(0).ele_school_mno

        Dim tabl7 As moneyDataSet.edu_mstDataTable
        tabl7 = Edu_mstTableAdapter.GetData(tmp12)

        Dim tmp7, tmp8, tmp9, tmp10, tmp11, tmp13, tmp14, tmp15, tmp16, tmp17, tmp18, tmp100, in_cnt As Double
        Dim dtm12 As moneyDataSet.eme_chi_edu_tblDataTable
        Dim in_start As Integer
        Dim in_count As Double
        ' All work after the save depends on a matching school master row.
        If tabl7.Rows.Count > 0 Then
            If dtfc6.Item(0).sch_status_mno = "小学校" Then
                If dtfc6.Item(0).sch_status_grade <> 1 Then
                    ' Mid-course, the total is split evenly over the remaining years with the
                    ' current year counted. For example, 600000 with school_age 6 and grade 3
                    ' gives 4 years and 150000 each. Both first-year and later-year values are
                    ' equal.
                    tmp4 = Math.Ceiling(input_val / (tabl7.Item(0).school_age - CType(dtfc6.Item(0).sch_status_grade, Decimal) + 1))
                    tmp5 = tmp4
                Else
                    ' In first grade the total is split in proportion to the master's first-year
                    ' and later-year costs. With first 150000, next 100000 and school_age 6, the
                    ' weight sum is 650000, so an input of 1300000 gives 300000 and 200000.
                    tmp6 = (tabl7.Item(0).first_year_money + tabl7.Item(0).next_year_money * (tabl7.Item(0).school_age - 1))
                    tmp4 = Math.Ceiling(input_val * tabl7.Item(0).first_year_money / tmp6)
                    tmp5 = Math.Ceiling(input_val * tabl7.Item(0).next_year_money / tmp6)
                End If
            ElseIf dtfc6.Item(0).sch_status_mno = "大学" Or dtfc6.Item(0).sch_status_mno = "高校" Or dtfc6.Item(0).sch_status_mno = "中学校" Then
                ' A child already past elementary school gets no elementary amounts.
                tmp4 = 0
                tmp5 = tmp4
            Else

                tmp6 = tabl7.Item(0).first_year_money + tabl7.Item(0).next_year_money * (tabl7.Item(0).school_age - 1)
                tmp4 = Math.Ceiling(input_val * tabl7.Item(0).first_year_money / tmp6)
                tmp5 = Math.Ceiling(input_val * tabl7.Item(0).next_year_money / tmp6)
            End If

            ' in_cnt counts how many years of increase apply. The current grade always gets
            ' exponent 0.
            in_cnt = 0

            ' Each grade block sets the base and escalated values for every year from the current
            ' grade to grade 6, and zeroes years already finished. tmp11/tmp17 hold year 1,
            ' tmp10/tmp16 year 2, and so on to tmp100/tmp18 for year 6. A grade outside 1 to 6
            ' matches no block and leaves all twelve at 0.
            If dtfc6.Item(0).sch_status_grade = 6 Then
                tmp11 = 0
                tmp17 = 0
                tmp10 = 0
                tmp16 = 0
                tmp9 = 0
                tmp15 = 0
                tmp8 = 0
                tmp14 = 0
                tmp7 = 0
                tmp13 = 0
                in_cnt = in_cnt
                tmp100 = tmp5
                tmp18 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
            End If
            ' With up = 2, grade 5 keeps tmp5 for year 5 and gets tmp5 × 1.02 for year 6.
            If dtfc6.Item(0).sch_status_grade = 5 Then
                tmp11 = 0
                tmp17 = 0
                tmp10 = 0
                tmp16 = 0
                tmp9 = 0
                tmp15 = 0
                tmp8 = 0
                tmp14 = 0
                in_cnt = in_cnt
                tmp7 = tmp5
                tmp13 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp100 = tmp5
                tmp18 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
            End If
            If dtfc6.Item(0).sch_status_grade = 4 Then
                tmp11 = 0
                tmp17 = 0
                tmp10 = 0
                tmp16 = 0
                tmp9 = 0
                tmp15 = 0
                in_cnt = in_cnt
                tmp8 = tmp5
                tmp14 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp7 = tmp5
                tmp13 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp100 = tmp5
                tmp18 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
            End If
            If dtfc6.Item(0).sch_status_grade = 3 Then
                tmp11 = 0
                tmp17 = 0
                tmp10 = 0
                tmp16 = 0
                in_cnt = in_cnt
                tmp9 = tmp5
                tmp15 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp8 = tmp5
                tmp14 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp7 = tmp5
                tmp13 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp100 = tmp5
                tmp18 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
            End If
            If dtfc6.Item(0).sch_status_grade = 2 Then
                tmp11 = 0
                tmp17 = 0
                in_cnt = in_cnt
                tmp10 = tmp5
                tmp16 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp9 = tmp5
                tmp15 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp8 = tmp5
                tmp14 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp7 = tmp5
                tmp13 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp100 = tmp5
                tmp18 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
            End If
            ' Only this block and the not-yet-in-school block use tmp4, the weighted first-year amount.
            If dtfc6.Item(0).sch_status_grade = 1 Then
                in_cnt = in_cnt
                tmp11 = tmp4
                tmp17 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp4
                in_cnt += 1
                tmp10 = tmp5
                tmp16 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp9 = tmp5
                tmp15 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp8 = tmp5
                tmp14 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp7 = tmp5
                tmp13 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp100 = tmp5
                tmp18 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
            End If
            ' An empty status, or any status other than the four school levels, means the child is
            ' not yet in school. This block overwrites all twelve values set by any grade block above.
            If dtfc6.Item(0).sch_status_mno <> "小学校" And dtfc6.Item(0).sch_status_mno <> "大学" And dtfc6.Item(0).sch_status_mno <> "高校" And dtfc6.Item(0).sch_status_mno <> "中学校" Then
                If dtm9.Item(0).Isfam_birthdayNull = False Then
                    Dim avy() As String
                    Dim tmp101 As String

                    tmp101 = dtm9.Item(0).fam_birthday
                    avy = Split(tmp101, "/")
                    ' in_count becomes the child's age in school years at the base date. A
                    ' birthday from January through April 1 counts one year earlier.
                    in_count = tmptime(0) - avy(0)
                    If (avy(1) = 4 And avy(2) = 1) Or avy(1) < 4 Then
                        in_count += 1
                    End If
                End If
                ' A base date on or before April 1 falls in the previous school year, so one year
                ' is subtracted.
                If (tmptime(1) = 4 And tmptime(2) = 1) Or tmptime(1) < 4 Then
                    in_count -= 1
                End If
                ' First grade is taken as school-year age 7. A child born in August, three years
                ' before the base year, with the base date in June, gets in_count 3 and in_start
                ' 4. Year 1 then grows by four years of increase. Without a birthday, in_count
                ' starts from 0.
                in_start = 7 - in_count
                in_cnt = in_start
                tmp11 = tmp4
                tmp17 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp4
                in_cnt += 1
                tmp10 = tmp5
                tmp16 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp9 = tmp5
                tmp15 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp8 = tmp5
                tmp14 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp7 = tmp5
                tmp13 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
                in_cnt += 1
                tmp100 = tmp5
                tmp18 = ((Decimal.One + (up) / 100) ^ in_cnt) * tmp5
            End If
            ' Writes the six base values and then the six escalated values, in year order, to the
            ' row identified by family, pattern, emergency pattern and child-education numbers.
            Eme_chi_edu_tblTableAdapter.ele_val_up(CType(tmp11, Decimal?), CType(tmp10, Decimal?), CType(tmp9, Decimal?), CType(tmp8, Decimal?), CType(tmp7, Decimal?), CType(tmp100, Decimal?), CType(tmp17, Decimal?), CType(tmp16, Decimal?), CType(tmp15, Decimal?), CType(tmp14, Decimal?), CType(tmp13, Decimal?), CType(tmp18, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(dtfc6.Item(0).emergency_pat_no, Integer?), CType(dtfc6.Item(0).child_edu_no, Integer?))
            ' Reads back the rows selected by family and pattern numbers together with the fixed
            ' arguments 6 and 3.
            dtm12 = Eme_chi_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), 6, 3)
            Dim in_upall, tmp22up As Double
            Dim row As Integer
            If dtm12.Rows.Count > 0 Then
                ' Each pass replaces both totals rather than adding to them, so the values kept
                ' are those of the last row. With no rows, both stay 0.
                For row = 0 To dtm12.Rows.Count - 1
                    ' Each school-level amount is converted to a whole number before summing.
                    in_upall = CInt(dtm12.Item(row).kind_school_val) + CInt(dtm12.Item(row).ele_school_val) + CInt(dtm12.Item(row).mid_school_val) + CInt(dtm12.Item(row).high_school_val) + CInt(dtm12.Item(row).univ_school_val)
                    ' The per-year escalated amounts for every school level are added together and
                    ' rounded to a whole number, with halves rounded away from zero.
                    tmp22up = CDbl(Math.Round(dtm12.Item(row).kind1_upval + dtm12.Item(row).kind2_upval + dtm12.Item(row).kind3_upval + dtm12.Item(row).kind4_upval + dtm12.Item(row).kind5_upval + dtm12.Item(row).kind6_upval + dtm12.Item(row).ele1_upval + dtm12.Item(row).ele2_upval + dtm12.Item(row).ele3_upval + dtm12.Item(row).ele4_upval + dtm12.Item(row).ele5_upval + dtm12.Item(row).ele6_upval + dtm12.Item(row).mid1_upval + dtm12.Item(row).mid2_upval + dtm12.Item(row).mid3_upval + dtm12.Item(row).high1_upval + dtm12.Item(row).high2_upval + dtm12.Item(row).high3_upval + dtm12.Item(row).uni1_upval + dtm12.Item(row).uni2_upval + dtm12.Item(row).uni3_upval + dtm12.Item(row).uni4_upval + dtm12.Item(row).uni5_upval + dtm12.Item(row).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If
            maininc_chi_edu_all_val_label6.Text = in_upall
            maininc_chi_edu_all_upval_label6.Text = tmp22up
            ' The two totals are stored on the child-education row for this emergency pattern, the
            ' same row updated above.
            Eme_chi_edu_tblTableAdapter.all_val_up(CType(in_upall, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(dtfc6.Item(0).emergency_pat_no, Integer?), CType(dtfc6.Item(0).child_edu_no, Integer?))
            Eme_chi_edu_tblTableAdapter.upall_val_up(CType(tmp22up, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(dtfc6.Item(0).emergency_pat_no, Integer?), CType(dtfc6.Item(0).child_edu_no, Integer?))
            ' cals is given the two selector controls before its calculation runs against this
            ' form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If


    End Sub


End Class
