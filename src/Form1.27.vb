' Recalculates a child's emergency education budget whenever the elementary or junior-high amount
' textbox is validated. Each handler first commits the bound edit to the database, then reads it
' back together with the base date, the education growth rate, the child's birthday and a school
' master row. From these it spreads the entered total across the school years and projects each
' year forward with compound growth. It writes the per-year values and the grand totals through
' Eme_chi_edu_tblTableAdapter, shows the totals in two labels, and hands the form to cals for the
' wider recalculation.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain sum of the five school-level totals of the last row read back after a
    ''' recalculation.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_val_label1 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_mid_school_val1 As System.Windows.Forms.TextBox
    Friend WithEvents maineme_chi_edu_ele_school_val1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Binds the eme_chi_edu_tbl1_1 row being edited; EndEdit on it must run before UpdateAll so
    ''' the typed value reaches the dataset.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Used with GetData(family number, pattern number); each handler reads row 0 of the result, so
    ''' at least one row is expected.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl1_1TableAdapter
    ''' <summary>
    ''' Shows the rounded sum of every grown per-year value of that same row.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_upval_label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Leaving the area control commits the pending edit and writes every changed table of
    ''' MoneyDataSet back through TableAdapterManager.
    ''' </summary>
    Private Sub maineme_chi_edu_area_mno1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_area_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    Private Sub maineme_chi_edu_kind_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_kind_school_val1.Validated

    End Sub

    Private Sub maineme_chi_edu_ele_school_val1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_val1.Validated
        ' Commit and save before any query, because the GetData calls below read from the
        ' database, not from the bound row.
        Me.Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' A value that fails to parse leaves ele_school_val at 0, so every year amount computed
        ' below becomes 0.
        Double.TryParse(maineme_chi_edu_ele_school_val1.Text, ele_school_val)
        ' Both key textboxes go through CInt, so they must hold integers.
        Dim eme_chi_edu_tbl1_1DataTable As MoneyDataSet.eme_chi_edu_tbl1_1DataTable = Me.Eme_chi_edu_tbl1_1TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tblDataTable As MoneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' base_date is split on "/" into year, month and day, in that order; s(0), s(1) and s(2)
        ' are read later for the school-year offset.
        Dim s As String() = Split(fam_pat_tblDataTable(0).base_date, "/")
        Dim increase_budget_pay_tblDataTable As MoneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' education_up_per is an annual percentage; 2 gives a yearly growth factor of 1.02.
        Dim up_per As Decimal = increase_budget_pay_tblDataTable(0).education_up_per
        Dim fam_stru_tblDataTable As MoneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_1DataTable(0).child_edu_fs_no)
        Dim v0_temp As Double
        Dim v1_temp As Double
        Dim a_temp, n_temp As Double
        ' The master key is the literal 小学校 followed by the row's ele_school_mno, so its rows hold
        ' school_age, first_year_money and next_year_money for that school type.
        Dim edu_search_mst As String = "小学校" & eme_chi_edu_tbl1_1DataTable(0).ele_school_mno
        Dim edu_mstDataTable As MoneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(edu_search_mst)
        Dim v0, v1, v2, v3, v4, v5, v0_up, v1_up, v2_up, v3_up, v4_up, v5_up As Double
        Dim m As Double = 0.0#
        Dim eme_chi_edu_tblDataTable1 As MoneyDataSet.eme_chi_edu_tblDataTable
        Dim daynum As Integer
        Dim cal As Double
        ' With no master row nothing is computed or saved, and the labels keep their earlier text.
        If edu_mstDataTable.Rows.Count > 0 Then
            ' A child already in elementary school spreads the total over the years left;
            ' otherwise the total is split by the master's first-year and later-year weights.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "小学校" Then
                If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade <> 1 Then
                    ' Equal split over remaining years, rounded up: total 100000, school_age 6,
                    ' grade 3 gives 6-3+1 = 4 years and 25000 per year.
                    v0_temp = Math.Ceiling(ele_school_val / (edu_mstDataTable(0).school_age - eme_chi_edu_tbl1_1DataTable(0).sch_status_grade + 1))
                    v1_temp = v0_temp
                Else
                    ' a_temp is the master's cost of the whole course: first 150000, next 100000,
                    ' school_age 6 gives 650000. A total of 130000 then yields v0_temp = 30000 for
                    ' the first year and v1_temp = 20000 for each later year.
                    a_temp = CDbl(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                    v0_temp = Math.Ceiling(ele_school_val * edu_mstDataTable(0).first_year_money / a_temp)
                    v1_temp = Math.Ceiling(ele_school_val * edu_mstDataTable(0).next_year_money / a_temp)
                End If
            ElseIf eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "大学" Or eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "高校" Or eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "中学校" Then
                v0_temp = 0.0#
                v1_temp = v0_temp
            Else
                a_temp = CDbl(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                v0_temp = Math.Ceiling(ele_school_val * edu_mstDataTable(0).first_year_money / a_temp)
                v1_temp = Math.Ceiling(ele_school_val * edu_mstDataTable(0).next_year_money / a_temp)
            End If
            ' n_temp is the number of years of growth applied; the current school year gets
            ' exponent 0, so grown equals base.
            n_temp = 0.0#
            ' The grade blocks fill the year slots in the order v4, v3, v2, v1, v0, v5 for years
            ' one to six, matching the argument order of ele_val_up; finished years are set to
            ' zero.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 6 Then
                v4 = 0.0#
                v4_up = 0.0#
                v3 = 0.0#
                v3_up = 0.0#
                v2 = 0.0#
                v2_up = 0.0#
                v1 = 0.0#
                v1_up = 0.0#
                v0 = 0.0#
                v0_up = 0.0#

                n_temp = n_temp
                v5 = v1_temp
                ' Grown value is base times (1 + up_per/100)^n; with 2 percent and n = 2 the
                ' factor is 1.0404.
                v5_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            ' Grade 5: year five now, year six one year later.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 5 Then
                v4 = 0.0#
                v4_up = 0.0#
                v3 = 0.0#
                v3_up = 0.0#
                v2 = 0.0#
                v2_up = 0.0#
                v1 = 0.0#
                v1_up = 0.0#

                n_temp = n_temp
                v0 = v1_temp
                v0_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v5 = v1_temp
                v5_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 4 Then
                v4 = 0.0#
                v4_up = 0.0#
                v3 = 0.0#
                v3_up = 0.0#
                v2 = 0.0#
                v2_up = 0.0#

                n_temp = n_temp
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v0 = v1_temp
                v0_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v5 = v1_temp
                v5_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 3 Then
                v4 = 0.0#
                v4_up = 0.0#
                v3 = 0.0#
                v3_up = 0.0#

                n_temp = n_temp
                v2 = v1_temp
                v2_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v0 = v1_temp
                v0_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v5 = v1_temp
                v5_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 2 Then
                v4 = 0.0#
                v4_up = 0.0#

                n_temp = n_temp
                v3 = v1_temp
                v3_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v2 = v1_temp
                v2_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v0 = v1_temp
                v0_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v5 = v1_temp
                v5_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            ' Only the first-year slot takes v0_temp, the first-year amount; later years use
            ' v1_temp.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 1 Then

                n_temp = n_temp
                v4 = v0_temp
                v4_up = Math.Pow(1 + up_per / 100, n_temp) * v0_temp
                n_temp = n_temp + 1
                v3 = v1_temp
                v3_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v2 = v1_temp
                v2_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v0 = v1_temp
                v0_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v5 = v1_temp
                v5_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp


            End If
            ' Children not yet in school are handled after the grade blocks and replace whatever
            ' they set; their first year starts daynum years after the base date.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "" Or eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "幼稚園" Then
                ' Without a birthday cal keeps its default 0, so daynum becomes 7.
                If Not fam_stru_tblDataTable(0).Isfam_birthdayNull Then
                    Dim fam_stru_tblDataTable_fam As String = fam_stru_tblDataTable(0).fam_birthday
                    Dim ss As String() = Split(fam_stru_tblDataTable_fam, "/")
                    ' cal counts school years from birth to the base date: year difference, plus
                    ' one for a birthday on or before April 1 (early enrollment), minus one when
                    ' the base date is itself on or before April 1.
                    cal = CDbl(s(0)) - CDbl(ss(0))
                    If (CDbl(ss(1)) = 4 And CDbl(ss(2)) = 1) Or CDbl(ss(1)) < 4 Then
                        cal = cal + 1
                    End If
                End If
                If (CDbl(s(1)) = 4 And CDbl(s(2)) = 1) Or CDbl(s(1)) < 4 Then
                    cal = cal - 1
                End If
                ' Example: born five years before the base year in June, base date in May, gives
                ' cal 5 and no adjustments, so daynum = 7-5 = 2 and year one is grown by two
                ' years.
                daynum = 7 - cal
                n_temp = daynum
                v4 = v0_temp
                v4_up = Math.Pow(1 + up_per / 100, n_temp) * v0_temp
                n_temp = n_temp + 1
                v3 = v1_temp
                v3_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v2 = v1_temp
                v2_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v0 = v1_temp
                v0_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v5 = v1_temp
                v5_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            ' Writes the six base values, then the six grown values, keyed by family, pattern,
            ' emergency pattern and child row.
            Me.Eme_chi_edu_tblTableAdapter.ele_val_up(CDec(v4), CDec(v3), CDec(v2), CDec(v1), CDec(v0), CDec(v5), CDec(v4_up), CDec(v3_up), CDec(v2_up), CDec(v1_up), CDec(v0_up), CDec(v5_up), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_1DataTable(0).child_edu_no)
            ' Reads back the saved rows, with 1 and 1 as the last two query arguments, so the
            ' totals include the values just written.
            eme_chi_edu_tblDataTable1 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 1, 1)
            Dim k As Integer, label_k As Double
            If (eme_chi_edu_tblDataTable1.Rows.Count > 0) Then
                ' Each pass overwrites label_k and m, so the labels and saved totals hold the sums
                ' of the last row returned.
                For k = 0 To eme_chi_edu_tblDataTable1.Rows.Count - 1
                    label_k = eme_chi_edu_tblDataTable1(k).kind_school_val + eme_chi_edu_tblDataTable1(k).ele_school_val + eme_chi_edu_tblDataTable1(k).mid_school_val + eme_chi_edu_tblDataTable1(k).high_school_val + eme_chi_edu_tblDataTable1(k).univ_school_val
                    ' Sums all 24 grown slots from kindergarten to university and rounds to whole
                    ' units, halves away from zero (2.5 becomes 3).
                    m = Math.Round(eme_chi_edu_tblDataTable1(k).kind1_upval + eme_chi_edu_tblDataTable1(k).kind2_upval + eme_chi_edu_tblDataTable1(k).kind3_upval + eme_chi_edu_tblDataTable1(k).kind4_upval + eme_chi_edu_tblDataTable1(k).kind5_upval + eme_chi_edu_tblDataTable1(k).kind6_upval + eme_chi_edu_tblDataTable1(k).ele1_upval + eme_chi_edu_tblDataTable1(k).ele2_upval + eme_chi_edu_tblDataTable1(k).ele3_upval + eme_chi_edu_tblDataTable1(k).ele4_upval + eme_chi_edu_tblDataTable1(k).ele5_upval + eme_chi_edu_tblDataTable1(k).ele6_upval + eme_chi_edu_tblDataTable1(k).mid1_upval + eme_chi_edu_tblDataTable1(k).mid2_upval + eme_chi_edu_tblDataTable1(k).mid3_upval + eme_chi_edu_tblDataTable1(k).high1_upval + eme_chi_edu_tblDataTable1(k).high2_upval + eme_chi_edu_tblDataTable1(k).high3_upval + eme_chi_edu_tblDataTable1(k).uni1_upval + eme_chi_edu_tblDataTable1(k).uni2_upval + eme_chi_edu_tblDataTable1(k).uni3_upval + eme_chi_edu_tblDataTable1(k).uni4_upval + eme_chi_edu_tblDataTable1(k).uni5_upval + eme_chi_edu_tblDataTable1(k).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' If no rows came back, label_k stays at its default 0.
            Me.maineme_chi_edu_all_val_label1.Text = CStr(label_k)
            Me.maineme_chi_edu_all_upval_label1.Text = CStr(m)
            ' The plain and grown totals are stored separately through all_val_up and upall_val_up
            ' under the same four keys.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(label_k), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_1DataTable(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(m), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_1DataTable(0).child_edu_no)
            ' cals reads the family and pattern textboxes set here, so they must be assigned
            ' before maineme_chi_edu_all_cal runs.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If
    End Sub


    ''' <summary>
    ''' Same pipeline as the elementary handler but for the three junior-high years, stored through
    ''' mid_val_up.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_val1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_val1.Validated
        Me.Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_school_val As Double
        ' An unparsable entry leaves mid_school_val at 0.
        Double.TryParse(maineme_chi_edu_mid_school_val1.Text, mid_school_val)
        Dim eme_chi_edu_tbl1_1DataTable As MoneyDataSet.eme_chi_edu_tbl1_1DataTable = Me.Eme_chi_edu_tbl1_1TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tblDataTable As MoneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim s As String() = Split(fam_pat_tblDataTable(0).base_date, "/")
        Dim increase_budget_pay_tblDataTable As MoneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim up_per As Decimal = increase_budget_pay_tblDataTable(0).education_up_per
        Dim fam_stru_tblDataTable As MoneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_1DataTable(0).child_edu_fs_no)
        Dim v0_temp As Double
        Dim v1_temp As Double
        Dim a_temp, n_temp As Double
        ' Master key is the literal 中学校 plus mid_school_mno.
        Dim edu_search_mst As String = "中学校" & eme_chi_edu_tbl1_1DataTable(0).mid_school_mno
        Dim edu_mstDataTable As MoneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(edu_search_mst)
        Dim v1, v2, v3, v1_up, v2_up, v3_up As Double
        Dim label_k As Double = 0.0#
        Dim eme_chi_edu_tblDataTable1 As MoneyDataSet.eme_chi_edu_tblDataTable
        Dim daynum As Integer
        Dim cal As Double
        If edu_mstDataTable.Rows.Count > 0 Then
            ' Only a child already in junior high gets the remaining-years split; high school or
            ' university gives zeros; every other status uses the weighted split.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "中学校" Then
                If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade <> 1 Then
                    ' Example: total 90000, school_age 3, grade 2 gives 3-2+1 = 2 years and 45000
                    ' each.
                    v0_temp = Math.Ceiling(mid_school_val / (edu_mstDataTable(0).school_age - eme_chi_edu_tbl1_1DataTable(0).sch_status_grade + 1))
                    v1_temp = v0_temp
                Else
                    ' With first 200000, next 100000 and school_age 3, a_temp is 400000; a total
                    ' of 120000 gives 60000 for year one and 30000 for each later year.
                    a_temp = CDbl(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                    v0_temp = Math.Ceiling(mid_school_val * edu_mstDataTable(0).first_year_money / a_temp)
                    v1_temp = Math.Ceiling(mid_school_val * edu_mstDataTable(0).next_year_money / a_temp)
                End If
            ElseIf eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "大学" Or eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "高校" Then
                v0_temp = 0.0#
                v1_temp = v0_temp
            Else
                a_temp = CDbl(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                v0_temp = Math.Ceiling(mid_school_val * edu_mstDataTable(0).first_year_money / a_temp)
                v1_temp = Math.Ceiling(mid_school_val * edu_mstDataTable(0).next_year_money / a_temp)
            End If
            n_temp = 0.0#
            ' Slots here are v3, v2, v1 for years one to three; unset slots keep the Double
            ' default 0.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 3 Then
                v3 = 0.0#
                v3_up = 0.0#
                v2 = 0.0#
                v2_up = 0.0#

                n_temp = n_temp
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 2 Then
                v3 = 0.0#
                v3_up = 0.0#

                n_temp = n_temp
                v2 = v1_temp
                v2_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            ' First grader: year one uses the first-year amount at exponent 0, then two later
            ' years at exponents 1 and 2.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 1 Then

                n_temp = n_temp
                v3 = v0_temp
                v3_up = Math.Pow(1 + up_per / 100, n_temp) * v0_temp
                n_temp = n_temp + 1
                v2 = v1_temp
                v2_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            ' Children in kindergarten, in elementary school or with no status replace the grade
            ' results with a delayed start; elementary pupils are included here because junior
            ' high has not begun.
            If eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "" Or eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "小学校" Then
                If Not fam_stru_tblDataTable(0).Isfam_birthdayNull Then
                    Dim fam_stru_tblDataTable_fam As String = fam_stru_tblDataTable(0).fam_birthday
                    Dim ss As String() = Split(fam_stru_tblDataTable_fam, "/")
                    ' Same school-year count as the elementary handler: years between birth and
                    ' base date, adjusted for April 1 cut-offs.
                    cal = CDbl(s(0)) - CDbl(ss(0))
                    If (CDbl(ss(1)) = 4 And CDbl(ss(2)) = 1) Or CDbl(ss(1)) < 4 Then
                        cal = cal + 1
                    End If
                End If
                If (CDbl(s(1)) = 4 And CDbl(s(2)) = 1) Or CDbl(s(1)) < 4 Then
                    cal = cal - 1
                End If
                ' Junior high starts 13 school years after birth; with cal 10 the first year is
                ' grown over 3 years, the next two over 4 and 5.
                daynum = CInt(13 - cal)
                n_temp = daynum
                v3 = v0_temp
                v3_up = Math.Pow(1 + up_per / 100, n_temp) * v0_temp
                n_temp = n_temp + 1
                v2 = v1_temp
                v2_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp
                n_temp = n_temp + 1
                v1 = v1_temp
                v1_up = Math.Pow(1 + up_per / 100, n_temp) * v1_temp

            End If
            ' Saves the three base and three grown junior-high values under the same keys used by
            ' the elementary handler.
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(v3), CDec(v2), CDec(v1), CDec(v3_up), CDec(v2_up), CDec(v1_up), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_1DataTable(0).child_edu_no)
            Dim k As Integer
            Dim sum As Double = 0.0#
            ' Reads back the saved rows after the write, so the new junior-high values appear in
            ' the totals.
            eme_chi_edu_tblDataTable1 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 1, 1)
            If (eme_chi_edu_tblDataTable1.Rows.Count > 0) Then
                For k = 0 To eme_chi_edu_tblDataTable1.Rows.Count - 1
                    label_k = eme_chi_edu_tblDataTable1(k).kind_school_val + eme_chi_edu_tblDataTable1(k).ele_school_val + eme_chi_edu_tblDataTable1(k).mid_school_val + eme_chi_edu_tblDataTable1(k).high_school_val + eme_chi_edu_tblDataTable1(k).univ_school_val
                    ' Same 24-slot sum as the elementary handler, rounded halves away from zero;
                    ' only the last row's result remains after the loop.
                    sum = Math.Round(eme_chi_edu_tblDataTable1(k).kind1_upval + eme_chi_edu_tblDataTable1(k).kind2_upval + eme_chi_edu_tblDataTable1(k).kind3_upval + eme_chi_edu_tblDataTable1(k).kind4_upval + eme_chi_edu_tblDataTable1(k).kind5_upval + eme_chi_edu_tblDataTable1(k).kind6_upval + eme_chi_edu_tblDataTable1(k).ele1_upval + eme_chi_edu_tblDataTable1(k).ele2_upval + eme_chi_edu_tblDataTable1(k).ele3_upval + eme_chi_edu_tblDataTable1(k).ele4_upval + eme_chi_edu_tblDataTable1(k).ele5_upval + eme_chi_edu_tblDataTable1(k).ele6_upval + eme_chi_edu_tblDataTable1(k).mid1_upval + eme_chi_edu_tblDataTable1(k).mid2_upval + eme_chi_edu_tblDataTable1(k).mid3_upval + eme_chi_edu_tblDataTable1(k).high1_upval + eme_chi_edu_tblDataTable1(k).high2_upval + eme_chi_edu_tblDataTable1(k).high3_upval + eme_chi_edu_tblDataTable1(k).uni1_upval + eme_chi_edu_tblDataTable1(k).uni2_upval + eme_chi_edu_tblDataTable1(k).uni3_upval + eme_chi_edu_tblDataTable1(k).uni4_upval + eme_chi_edu_tblDataTable1(k).uni5_upval + eme_chi_edu_tblDataTable1(k).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' label_k and sum start at 0, so with no rows both labels show 0.
            Me.maineme_chi_edu_all_val_label1.Text = CStr(label_k)
            Me.maineme_chi_edu_all_upval_label1.Text = CStr(sum)
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(label_k), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_1DataTable(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(sum), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_1DataTable(0).child_edu_no)
            ' Passes the current keys to cals before asking it to recalculate the form's overall
            ' education figures.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
