' Recalculates the elementary-school education cost for the selected child whenever the amount
' entered in subinc_chi_edu_ele_school_val4 is validated. The handler first saves pending edits.
' It then reads the child's education row, the pattern's base date, the education increase rate
' and the child's family-structure row, all keyed by the numbers in plan_sel_family_no and
' sel_fami_pat_no. It splits the entered total across six school years using the school master and
' compounds the increase per year. It writes the twelve figures back, recomputes the row totals
' for the labels and stores them, then passes the selection controls to cals for a further
' recalculation.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain sum of the five school-stage values read back after saving; the upval label
    ''' below shows the rounded inflated sum.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_val_label4 As System.Windows.Forms.Label
    Friend WithEvents subinc_chi_edu_ele_school_val4 As System.Windows.Forms.TextBox
    Friend WithEvents Eme_chi_edu_tbl4_4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl4_4TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl4_4TableAdapter
    Friend WithEvents subinc_chi_edu_all_upval_label4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Validated fires only after validation of the text box has not been cancelled, so the value
    ''' handled here is the one the user left the box with.
    ''' </summary>
    Private Sub subinc_chi_edu_ele_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_val4.Validated
        ' EndEdit pushes the text box value into the bound row before UpdateAll writes every
        ' changed table, so the queries below read the saved amount.
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' A blank or non-numeric entry leaves ele_total at 0, which makes every computed amount 0
        ' rather than raising an error.
        Double.TryParse(subinc_chi_edu_ele_school_val4.Text, ele_total)
        Dim get_ec_row As MoneyDataSet.eme_chi_edu_tbl4_4DataTable
        ' Only row 0 of each lookup is used, and an empty result here or in the queries below
        ' throws when indexed. CInt also throws on a non-integer family or pattern number.
        get_ec_row = Me.Eme_chi_edu_tbl4_4TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim get_base_date As MoneyDataSet.fam_pat_tblDataTable
        get_base_date = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" and read as year, month and day in the age calculation
        ' further down.
        Dim split_base_date() As String = Split(get_base_date(0).base_date, "/")
        Dim get_incup As MoneyDataSet.increase_budget_pay_tblDataTable
        get_incup = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' A percentage: 2 gives a yearly growth factor of 1.02.
        Dim upmeritsu As Decimal = get_incup(0).education_up_per
        Dim get_ec_fs As MoneyDataSet.fam_stru_tblDataTable
        get_ec_fs = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, get_ec_row(0).child_edu_fs_no)

        '小学校額計算
        Dim get_edu_cal_ele_a0, get_edu_cal_ele_a1 As Double   '算定なし　算定ありのカンマ
        ' The master key is the stage name followed by the child's elementary-school code; with no
        ' matching master row nothing after the save runs.
        Dim ss_school_school_birthday As String = "小学校" + get_ec_row(0).ele_school_mno
        Dim get_edu_ele As MoneyDataSet.edu_mstDataTable
        get_edu_ele = Me.Edu_mstTableAdapter.GetData(ss_school_school_birthday)


        '算定
        If get_edu_ele.Rows.Count > 0 Then
            If get_ec_row(0).sch_status_mno = "小学校" Then
                If get_ec_row(0).sch_status_grade <> 1 Then
                    ' Mid-course, the total is spread evenly over the remaining years including
                    ' the current one: total 600000, school_age 6 and grade 3 give ceil(600000 /
                    ' 4) = 150000 for every remaining year.
                    get_edu_cal_ele_a0 = Math.Ceiling(ele_total / (get_edu_ele(0).school_age - get_ec_row(0).sch_status_grade + 1))
                    get_edu_cal_ele_a1 = get_edu_cal_ele_a0
                Else
                    ' The master's first-year and later-year fees weight the split: first 200,
                    ' next 100 and school_age 6 give kj = 700, so 600000 yields a0 =
                    ' ceil(171428.57...) = 171429 and a1 = ceil(85714.28...) = 85715; rounding up
                    ' means the six years can slightly exceed the total.
                    Dim kj As Double = CDec(get_edu_ele(0).first_year_money + get_edu_ele(0).next_year_money * (get_edu_ele(0).school_age - 1))
                    get_edu_cal_ele_a0 = Math.Ceiling(ele_total * get_edu_ele(0).first_year_money / kj)
                    get_edu_cal_ele_a1 = Math.Ceiling(ele_total * get_edu_ele(0).next_year_money / kj)
                End If
            ElseIf get_ec_row(0).sch_status_mno = "大学" Or get_ec_row(0).sch_status_mno = "高校" Or get_ec_row(0).sch_status_mno = "中学校" Then
                ' A child whose status is a later stage gets no elementary amounts.
                get_edu_cal_ele_a0 = 0 : get_edu_cal_ele_a1 = get_edu_cal_ele_a0
            Else
                ' Any other status, including kindergarten, empty or an unmatched value, uses the
                ' same weighted split as a first-grader, since the whole course is still ahead.
                Dim kj As Double = CDec(get_edu_ele(0).first_year_money + get_edu_ele(0).next_year_money * (get_edu_ele(0).school_age - 1))
                get_edu_cal_ele_a0 = Math.Ceiling(ele_total * get_edu_ele(0).first_year_money / kj)
                get_edu_cal_ele_a1 = Math.Ceiling(ele_total * get_edu_ele(0).next_year_money / kj)
            End If



            '額求め
            Dim set_year As Double = 0
            ' Slots 1 to 6 hold each school year's amount, and the k slots hold the same amount
            ' grown by upmeritsu compounded over set_year years; set_year counts years from the
            ' current grade, starting at 0.
            Dim get_edu_ele1, get_edu_ele2, get_edu_ele3, get_edu_ele4, get_edu_ele5, get_edu_ele6 As Double
            Dim get_edu_ele1k, get_edu_ele2k, get_edu_ele3k, get_edu_ele4k, get_edu_ele5k, get_edu_ele6k As Double
            ' Each grade block zeroes the years already passed and fills the current and later
            ' years. For grade 6 only year 6 is set, at exponent 0, so its k value equals the
            ' plain amount. A grade outside 1 to 6 matches no block, and all twelve stay 0.
            If get_ec_row(0).sch_status_grade = 6 Then : get_edu_ele1 = 0 : get_edu_ele1k = 0 : get_edu_ele2 = 0 : get_edu_ele2k = 0 : get_edu_ele3 = 0 : get_edu_ele3k = 0 : get_edu_ele4 = 0 : get_edu_ele4k = 0 : get_edu_ele5 = 0 : get_edu_ele5k = 0 : set_year += 0 : get_edu_ele6 = get_edu_cal_ele_a1
                get_edu_ele6k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1
            End If '6年任意の算定
            If get_ec_row(0).sch_status_grade = 5 Then : get_edu_ele1 = 0 : get_edu_ele1k = 0 : get_edu_ele2 = 0 : get_edu_ele2k = 0 : get_edu_ele3 = 0 : get_edu_ele3k = 0 : get_edu_ele4 = 0 : get_edu_ele4k = 0 : set_year += 0 : get_edu_ele5 = get_edu_cal_ele_a1
                get_edu_ele5k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele6 = get_edu_cal_ele_a1 : get_edu_ele6k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1
            End If  '5年任意の算定
            ' Example with upmeritsu 2 and a1 150000 at grade 4: years 4, 5 and 6 get k values
            ' 150000, 153000 and 156060.
            If get_ec_row(0).sch_status_grade = 4 Then : get_edu_ele1 = 0 : get_edu_ele1k = 0 : get_edu_ele2 = 0 : get_edu_ele2k = 0 : get_edu_ele3 = 0 : get_edu_ele3k = 0 : set_year += 0 : get_edu_ele4 = get_edu_cal_ele_a1
                get_edu_ele4k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele5 = get_edu_cal_ele_a1 : get_edu_ele5k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele6 = get_edu_cal_ele_a1 : get_edu_ele6k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1
            End If '4年任意の算定
            If get_ec_row(0).sch_status_grade = 3 Then : get_edu_ele1 = 0 : get_edu_ele1k = 0 : get_edu_ele2 = 0 : get_edu_ele2k = 0 : set_year += 0 : get_edu_ele3 = get_edu_cal_ele_a1
                get_edu_ele3k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele4 = get_edu_cal_ele_a1 : get_edu_ele4k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele5 = get_edu_cal_ele_a1 : get_edu_ele5k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele6 = get_edu_cal_ele_a1 : get_edu_ele6k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1
            End If '３年任意の算定
            If get_ec_row(0).sch_status_grade = 2 Then : get_edu_ele1 = 0 : get_edu_ele1k = 0 : set_year += 0 : get_edu_ele2 = get_edu_cal_ele_a1
                get_edu_ele2k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele3 = get_edu_cal_ele_a1 : get_edu_ele3k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele4 = get_edu_cal_ele_a1 : get_edu_ele4k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele5 = get_edu_cal_ele_a1 : get_edu_ele5k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele6 = get_edu_cal_ele_a1 : get_edu_ele6k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1
            End If '２年任意の算定

            ' Grade 1 is the only grade block where year 1 takes a0, because only the weighted
            ' split makes a0 differ from a1.
            If get_ec_row(0).sch_status_grade = 1 Then : set_year += 0  '１年任意の算定
                get_edu_ele1 = get_edu_cal_ele_a0
                get_edu_ele1k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a0 : set_year += 1
                get_edu_ele2 = get_edu_cal_ele_a1 : get_edu_ele2k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele3 = get_edu_cal_ele_a1 : get_edu_ele3k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele4 = get_edu_cal_ele_a1 : get_edu_ele4k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele5 = get_edu_cal_ele_a1 : get_edu_ele5k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele6 = get_edu_cal_ele_a1 : get_edu_ele6k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1
            End If '１年任意の算定

            '１年切りの算定
            If get_ec_row(0).sch_status_mno = "" Or get_ec_row(0).sch_status_mno = "幼稚園" Then
                ' For a child with no status or in kindergarten, the six years are placed by age
                ' instead, overwriting whatever a grade block wrote; without a recorded birthday
                ' nenrei starts from 0.
                Dim nenrei As Double

                If Not get_ec_fs(0).Isfam_birthdayNull Then
                    Dim get_fam_fam_birthday As String = get_ec_fs(0).fam_birthday
                    Dim spilt_fam_fam_birthday() As String = Split(get_fam_fam_birthday, "/")
                    nenrei = CDbl(split_base_date(0)) - CDbl(spilt_fam_fam_birthday(0))
                    ' Birthdays from January 1 through April 1 count one year older against an
                    ' April 1 cutoff; the month and day strings are compared as numbers.
                    If (spilt_fam_fam_birthday(1) = 4 And spilt_fam_fam_birthday(2) = 1) Or (spilt_fam_fam_birthday(1) < 4) Then
                        nenrei += 1
                    End If
                End If

                ' A base date on or before April 1 belongs to the previous cutoff year, so one
                ' year is taken off.
                If (split_base_date(1) = 4 And split_base_date(2) = 1) Or (split_base_date(1) < 4) Then
                    nenrei -= 1
                End If

                ' start_year is the number of years until first grade. A child born in May whose
                ' base date falls in June five calendar years later has nenrei 5, so year 1 is
                ' compounded twice and year 6 seven times.
                Dim start_year As Integer = 7 - nenrei
                set_year = start_year
                get_edu_ele1 = get_edu_cal_ele_a0
                get_edu_ele1k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a0 : set_year += 1 '1
                get_edu_ele2 = get_edu_cal_ele_a1 : get_edu_ele2k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele3 = get_edu_cal_ele_a1 : get_edu_ele3k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele4 = get_edu_cal_ele_a1 : get_edu_ele4k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele5 = get_edu_cal_ele_a1 : get_edu_ele5k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1 : set_year += 1
                get_edu_ele6 = get_edu_cal_ele_a1 : get_edu_ele6k = (1 + upmeritsu / 100) ^ set_year * get_edu_cal_ele_a1
            End If  '年切りの算定
            ' Writes the twelve figures to the eme_chi_edu_tbl row identified by the family,
            ' pattern, emergency pattern and child education numbers taken from the row read
            ' above.
            Me.Eme_chi_edu_tblTableAdapter.ele_val_up(get_edu_ele1, get_edu_ele2, get_edu_ele3, get_edu_ele4, get_edu_ele5, get_edu_ele6, get_edu_ele1k, get_edu_ele2k, get_edu_ele3k, get_edu_ele4k, get_edu_ele5k, get_edu_ele6k, CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text, get_ec_row(0).emergency_pat_no, get_ec_row(0).child_edu_no)


            Dim get_up_row0 As MoneyDataSet.eme_chi_edu_tblDataTable
            ' Rows are read back after the write, so the totals include the amounts just stored.
            get_up_row0 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text, 4, 4)

            Dim up_all_val As Double
            Dim up_upall_val As Double


            If get_up_row0.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the labels and the saved totals come from
                ' the last row returned; with no rows both stay 0.
                For a = 0 To get_up_row0.Rows.Count - 1
                    up_all_val = get_up_row0(a).kind_school_val + get_up_row0(a).ele_school_val + get_up_row0(a).mid_school_val + get_up_row0(a).high_school_val + get_up_row0(a).univ_school_val
                    ' The inflated sum over all 24 year slots is rounded to a whole number with
                    ' halves away from zero, so 1234.5 becomes 1235.
                    up_upall_val = Math.Round(get_up_row0(a).kind1_upval + get_up_row0(a).kind2_upval + get_up_row0(a).kind3_upval + get_up_row0(a).kind4_upval + get_up_row0(a).kind5_upval + get_up_row0(a).kind6_upval + get_up_row0(a).ele1_upval + get_up_row0(a).ele2_upval + get_up_row0(a).ele3_upval + get_up_row0(a).ele4_upval + get_up_row0(a).ele5_upval + get_up_row0(a).ele6_upval + get_up_row0(a).mid1_upval + get_up_row0(a).mid2_upval + get_up_row0(a).mid3_upval + get_up_row0(a).high1_upval + get_up_row0(a).high2_upval + get_up_row0(a).high3_upval + get_up_row0(a).uni1_upval + get_up_row0(a).uni2_upval + get_up_row0(a).uni3_upval + get_up_row0(a).uni4_upval + get_up_row0(a).uni5_upval + get_up_row0(a).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            Me.subinc_chi_edu_all_val_label4.Text = up_all_val
            Me.subinc_chi_edu_all_upval_label4.Text = up_upall_val

            ' Both totals are stored on the same row that ele_val_up updated.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(up_all_val, CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text, get_ec_row(0).emergency_pat_no, get_ec_row(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(up_upall_val, CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text, get_ec_row(0).emergency_pat_no, get_ec_row(0).child_edu_no)


            ' cals is handed the same selection controls before subinc_chi_edu_all_cal receives
            ' the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)

        End If

    End Sub


End Class
