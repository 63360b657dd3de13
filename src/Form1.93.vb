' Recalculates the high-school cost plan for one child each time one of two amount boxes loses
' focus after validation, then stores and displays the totals. Each handler first commits pending
' edits to the dataset. It then reads the plan's base date, growth rate, family member and the
' master row for the chosen school. It splits the entered amount into per-year values and grows
' them by the education rate. It writes the three year values back, re-sums every school stage for
' the row, shows the totals in that box's labels and finally hands the selectors to cals.
Imports Excel = Microsoft.Office.Interop.Excel 'ExcelをDLLでなくこれでアクセスできるように
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two amount boxes are declared WithEvents so the Handles clauses below can attach their
    ''' Validated handlers; the box number matches the row set each handler reads and the labels it
    ''' writes.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_high_school_val7 As System.Windows.Forms.TextBox
    Friend WithEvents maininc_chi_edu_high_school_val6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the amount box passes validation, so every step uses the amount just entered.
    ''' Every lookup reads only row (0), so a missing plan, rate, family or child row raises an
    ''' exception before anything is written.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_val6_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_val6.Validated

        'DataGridViewへの入力終了。変更が確定する。
        Me.Eme_chi_edu_tbl3_6BindingSource.EndEdit()
        'DataGridViewの内容を更新する
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim eme_chi_edu_t6 As moneyDataSet.eme_chi_edu_tbl3_6DataTable
        eme_chi_edu_t6 = Eme_chi_edu_tbl3_6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tbldt As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbldt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text)

        ' The base date is split on "/" into year, month and day strings, which the age
        ' calculation below compares as numbers.
        Dim basedate As String() = Split(fam_pat_tbldt(0).base_date, "/")

        Dim incdt As moneyDataSet.increase_budget_pay_tblDataTable
        incdt = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text)

        Dim education_up_per As Decimal
        ' The growth rate is a percentage, used as (1 + rate/100) raised to the number of years
        ' from the base date.
        education_up_per = incdt(0).education_up_per

        Dim fam_strudt As moneyDataSet.fam_stru_tblDataTable
        fam_strudt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text, eme_chi_edu_t6(0).child_edu_fs_no)

        Dim high_school_first_val As Double
        Dim high_school_next_val As Double

        Dim search_shcool_name As String
        ' The master lookup key is the literal prefix joined with the child's chosen high-school
        ' kind, so it matches only master rows named that way.
        search_shcool_name = "高校" & eme_chi_edu_t6(0).high_school_mno

        Dim edu_mstdt As moneyDataSet.edu_mstDataTable
        edu_mstdt = Edu_mstTableAdapter.GetData(search_shcool_name)

        Dim high_school_1year_val As Double
        Dim high_school_2year_val As Double
        Dim high_school_3year_val As Double
        Dim high_school_1year_upval As Double
        Dim high_school_2year_upval As Double
        Dim high_school_3year_upval As Double

        ' When no master row matches, the handler stops here: nothing is written, the labels keep
        ' their old text and cals is not called.
        If (edu_mstdt.Rows.Count > 0) Then


            Dim total_sum As Double
            If (eme_chi_edu_t6(0).sch_status_mno = "高校") Then
                If (eme_chi_edu_t6(0).sch_status_grade <> 1) Then
                    ' A high-school student past first grade splits the amount evenly over the
                    ' remaining years, rounding up: with school_age 3 and grade 2, 600000 becomes
                    ' 300000 for each of the last two years.
                    high_school_first_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val6.Text) / (edu_mstdt(0).school_age - eme_chi_edu_t6(0).sch_status_grade + 1))
                    high_school_next_val = high_school_first_val
                Else
                    ' A first-year student gets a split weighted by the master's first-year and
                    ' later-year fees: fees 300 and 200 over 3 years give total 700, so 1000000
                    ' becomes ceil(428571.4) = 428572 and ceil(285714.3) = 285715.
                    total_sum = CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1))
                    high_school_first_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val6.Text) * edu_mstdt(0).first_year_money / total_sum)
                    high_school_next_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val6.Text) * edu_mstdt(0).next_year_money / total_sum)
                End If
            ElseIf (eme_chi_edu_t6(0).sch_status_mno = "大学") Then
                ' A child already at university gets zero for every high-school year, so all
                ' values written below are 0.
                high_school_first_val = 0
                high_school_next_val = high_school_first_val
            Else
                ' Any other status uses the same weighted split as a first-year high-school
                ' student; the pre-high-school block below then decides which year each value
                ' falls in.
                total_sum = CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1))
                high_school_first_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val6.Text) * edu_mstdt(0).first_year_money / total_sum)
                high_school_next_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val6.Text) * edu_mstdt(0).next_year_money / total_sum)
            End If

            ' count is the exponent for growth: 0 means the base year, and each later school year
            ' adds one.
            Dim count As Double = 0
            'High school
            If (eme_chi_edu_t6(0).sch_status_grade = 3) Then
                high_school_1year_val = 0
                high_school_1year_upval = 0
                high_school_2year_val = 0
                high_school_2year_upval = 0
                count = count
                high_school_3year_val = high_school_next_val
                ' Grade 3 leaves only the third year, charged at the base-year level with no
                ' growth.
                high_school_3year_upval = CDbl(((1 + education_up_per / 100) ^ count)) * high_school_next_val

            End If

            If (eme_chi_edu_t6(0).sch_status_grade = 2) Then
                high_school_1year_val = 0
                high_school_1year_upval = 0
                count = count
                high_school_2year_val = high_school_next_val
                ' Grade 2 zeroes the first year and grows the third year by one year of the rate.
                high_school_2year_upval = CDbl(((1 + education_up_per / 100) ^ count)) * high_school_next_val

                count = count + 1
                high_school_3year_val = high_school_next_val

                high_school_3year_upval = CDbl(((1 + education_up_per / 100) ^ count)) * high_school_next_val
            End If


            If (eme_chi_edu_t6(0).sch_status_grade = 1) Then
                count = count
                high_school_1year_val = high_school_first_val
                ' For grade 1 with rate 2, the three years are multiplied by 1, 1.02 and 1.0404.
                high_school_1year_upval = CDbl((1 + education_up_per / 100) ^ count) * high_school_first_val

                count = count + 1
                high_school_2year_val = high_school_next_val
                high_school_2year_upval = CDbl((1 + education_up_per / 100) ^ count) * high_school_next_val

                count = count + 1
                high_school_3year_val = high_school_next_val
                high_school_3year_upval = CDbl((1 + education_up_per / 100) ^ count) * high_school_next_val

            End If

            ' This block runs after the grade checks and overwrites their values, so a child not
            ' yet in high school always gets all three years, whatever the stored grade is.
            If (eme_chi_edu_t6(0).sch_status_mno = "" Or eme_chi_edu_t6(0).sch_status_mno = "幼稚園" Or eme_chi_edu_t6(0).sch_status_mno = "小学校" Or eme_chi_edu_t6(0).sch_status_mno = "中学校") Then

                Dim fam_pat_bdt As String
                Dim fambirth_date As String()
                Dim fam_pat_age As Double
                Dim newfamstru_age As Integer


                ' With no birthday the age stays 0, so the first year lands 16 or 17 years out
                ' depending on the base date.
                If (fam_strudt(0).Isfam_birthdayNull = False) Then
                    fam_pat_bdt = fam_strudt(0).fam_birthday
                    fambirth_date = Split(fam_pat_bdt, "/")
                    fam_pat_age = basedate(0) - fambirth_date(0)

                    ' And binds tighter than Or, so this adds a year when the birth month and day
                    ' fall on or before April 1.
                    If (fambirth_date(1) = 4 And fambirth_date(2) = 1 Or fambirth_date(1) < 4) Then
                        fam_pat_age = fam_pat_age + 1
                    End If
                End If
                ' The same cut-off applied to the base date takes the year back off when the base
                ' date falls on or before April 1.
                If (basedate(1) = 4 And basedate(2) = 1 Or basedate(1) < 4) Then
                    fam_pat_age = fam_pat_age - 1
                End If

                ' Example: base year minus birth year is 10, a March birthday adds 1, a May base
                ' date changes nothing, so 16 - 11 = 5 years before the first high-school year.
                newfamstru_age = 16 - fam_pat_age

                count = newfamstru_age

                high_school_1year_val = high_school_first_val
                high_school_1year_upval = CDbl((1 + education_up_per / 100) ^ count) * high_school_first_val
                count = count + 1
                high_school_2year_val = high_school_next_val
                high_school_2year_upval = CDbl((1 + education_up_per / 100) ^ count) * high_school_next_val
                count = count + 1
                high_school_3year_val = high_school_next_val
                high_school_3year_upval = CDbl((1 + education_up_per / 100) ^ count) * high_school_next_val
            End If

            'High school
            Eme_chi_edu_tblTableAdapter.high_val_up(CDec(high_school_1year_val), CDec(high_school_2year_val), CDec(high_school_3year_val), CDec(high_school_1year_upval), CDec(high_school_2year_upval), CDec(high_school_3year_upval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_t6(0).emergency_pat_no, eme_chi_edu_t6(0).child_edu_no)


            ' This re-reads the child rows only after high_val_up has stored the new values, so
            ' the sums below include them; 6 and 3 are fixed arguments, and the val7 handler
            ' passes 7 instead of 6.
            Dim eme_chi_edu_tbl4dt As moneyDataSet.eme_chi_edu_tblDataTable
            eme_chi_edu_tbl4dt = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 6, 3)

            Dim all_val As Double
            Dim up_all_val As Double
            If (eme_chi_edu_tbl4dt.Rows.Count > 0) Then

                ' Each pass overwrites both totals, so the labels and stored totals come from the
                ' last row returned; with no rows both stay 0.
                For i As Integer = 0 To (eme_chi_edu_tbl4dt.Rows.Count - 1)

                    all_val = (eme_chi_edu_tbl4dt(i).kind_school_val + eme_chi_edu_tbl4dt(i).ele_school_val + eme_chi_edu_tbl4dt(i).mid_school_val + eme_chi_edu_tbl4dt(i).high_school_val + eme_chi_edu_tbl4dt(i).univ_school_val)
                    ' The grown totals of all stages are summed and rounded to whole units, with
                    ' halves rounded away from zero; the plain total is not rounded.
                    up_all_val = Math.Round(eme_chi_edu_tbl4dt(i).kind1_upval + eme_chi_edu_tbl4dt(i).kind2_upval + eme_chi_edu_tbl4dt(i).kind3_upval + eme_chi_edu_tbl4dt(i).kind4_upval + eme_chi_edu_tbl4dt(i).kind5_upval + eme_chi_edu_tbl4dt(i).kind6_upval + eme_chi_edu_tbl4dt(i).ele1_upval + eme_chi_edu_tbl4dt(i).ele2_upval + eme_chi_edu_tbl4dt(i).ele3_upval + eme_chi_edu_tbl4dt(i).ele4_upval + eme_chi_edu_tbl4dt(i).ele5_upval + eme_chi_edu_tbl4dt(i).ele6_upval + eme_chi_edu_tbl4dt(i).mid1_upval + eme_chi_edu_tbl4dt(i).mid2_upval + eme_chi_edu_tbl4dt(i).mid3_upval + eme_chi_edu_tbl4dt(i).high1_upval + eme_chi_edu_tbl4dt(i).high2_upval + eme_chi_edu_tbl4dt(i).high3_upval + eme_chi_edu_tbl4dt(i).uni1_upval + eme_chi_edu_tbl4dt(i).uni2_upval + eme_chi_edu_tbl4dt(i).uni3_upval + eme_chi_edu_tbl4dt(i).uni4_upval + eme_chi_edu_tbl4dt(i).uni5_upval + eme_chi_edu_tbl4dt(i).uni6_upval, 0, MidpointRounding.AwayFromZero)


                Next i

            End If

            ' The Double totals are converted implicitly to label text.
            Me.maininc_chi_edu_all_val_label6.Text = all_val
            Me.maininc_chi_edu_all_upval_label6.Text = up_all_val

            ' Both totals are saved to the same child row that high_val_up updated, matched by
            ' plan, pattern, emergency pattern and child numbers.
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_t6(0).emergency_pat_no, eme_chi_edu_t6(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(up_all_val), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_t6(0).emergency_pat_no, eme_chi_edu_t6(0).child_edu_no)

            ' cals receives the current selector controls before maininc_chi_edu_all_cal runs on
            ' this form, so it works from the same plan and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Repeats the val6 calculation for the second box, using the tbl3_7 row set and the label pair
    ''' numbered 7.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_val7_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_val7.Validated
        'DataGridViewへの入力終了。変更が確定する。
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()

        'DataGridViewの内容を更新する
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim eme_chi_edu_t7 As moneyDataSet.eme_chi_edu_tbl3_7DataTable
        ' Unlike the val6 handler, this one converts both selector texts with CInt before the
        ' lookup, so text that is not numeric fails here.
        eme_chi_edu_t7 = Eme_chi_edu_tbl3_7TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim fam_pat_tbldt As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbldt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text)

        Dim basedate As String() = Split(fam_pat_tbldt(0).base_date, "/")

        Dim incdt As moneyDataSet.increase_budget_pay_tblDataTable
        incdt = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim education_up_per As Decimal
        education_up_per = incdt(0).education_up_per

        Dim fam_strudt As moneyDataSet.fam_stru_tblDataTable
        fam_strudt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), sel_fami_pat_no.Text, eme_chi_edu_t7(0).child_edu_fs_no)

        Dim high_school_first_val As Double
        Dim high_school_next_val As Double

        Dim search_shcool_name As String
        search_shcool_name = "高校" & eme_chi_edu_t7(0).high_school_mno

        Dim edu_mstdt As moneyDataSet.edu_mstDataTable
        edu_mstdt = Edu_mstTableAdapter.GetData(search_shcool_name)

        Dim high_school_1year_val As Double
        Dim high_school_2year_val As Double
        Dim high_school_3year_val As Double
        Dim high_school_1year_upval As Double
        Dim high_school_2year_upval As Double
        Dim high_school_3year_upval As Double

        If (edu_mstdt.Rows.Count > 0) Then


            Dim total_sum As Double
            If (eme_chi_edu_t7(0).sch_status_mno = "高校") Then
                If (eme_chi_edu_t7(0).sch_status_grade <> 1) Then
                    ' The even split divides by the remaining years; at grade 1 the weighted
                    ' branch below is used instead.
                    high_school_first_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val7.Text) / (edu_mstdt(0).school_age - eme_chi_edu_t7(0).sch_status_grade + 1))
                    high_school_next_val = high_school_first_val
                Else
                    total_sum = CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1))
                    high_school_first_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val7.Text) * edu_mstdt(0).first_year_money / total_sum)
                    high_school_next_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val7.Text) * edu_mstdt(0).next_year_money / total_sum)
                End If
            ElseIf (eme_chi_edu_t7(0).sch_status_mno = "大学") Then
                high_school_first_val = 0
                high_school_next_val = high_school_first_val
            Else
                total_sum = CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1))
                high_school_first_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val7.Text) * edu_mstdt(0).first_year_money / total_sum)
                high_school_next_val = Math.Ceiling(high_school_amount(Me.maininc_chi_edu_high_school_val7.Text) * edu_mstdt(0).next_year_money / total_sum)
            End If

            Dim count As Double = 0
            'High school
            If (eme_chi_edu_t7(0).sch_status_grade = 3) Then
                high_school_1year_val = 0
                high_school_1year_upval = 0
                high_school_2year_val = 0
                high_school_2year_upval = 0
                count = count
                high_school_3year_val = high_school_next_val
                ' Math.Pow gives the same growth factor as the ^ operator in the val6 handler, so
                ' the two boxes produce the same values for the same inputs.
                high_school_3year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_next_val

            End If

            If (eme_chi_edu_t7(0).sch_status_grade = 2) Then
                high_school_1year_val = 0
                high_school_1year_upval = 0
                count = count
                high_school_2year_val = high_school_next_val
                high_school_2year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_next_val

                count = count + 1
                high_school_3year_val = high_school_next_val

                high_school_3year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_next_val
            End If


            If (eme_chi_edu_t7(0).sch_status_grade = 1) Then
                count = count
                high_school_1year_val = high_school_first_val
                high_school_1year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_first_val

                count = count + 1
                high_school_2year_val = high_school_next_val
                high_school_2year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_next_val

                count = count + 1
                high_school_3year_val = high_school_next_val
                high_school_3year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_next_val

            End If

            ' As in the val6 handler, this overrides the grade results for children not yet in
            ' high school.
            If (eme_chi_edu_t7(0).sch_status_mno = "" Or eme_chi_edu_t7(0).sch_status_mno = "幼稚園" Or eme_chi_edu_t7(0).sch_status_mno = "小学校" Or eme_chi_edu_t7(0).sch_status_mno = "中学校") Then

                Dim fam_pat_bdt As String
                Dim fambirth_date As String()
                Dim fam_pat_age As Double
                Dim newfamstru_age As Integer


                If (fam_strudt(0).Isfam_birthdayNull = False) Then
                    fam_pat_bdt = fam_strudt(0).fam_birthday
                    fambirth_date = Split(fam_pat_bdt, "/")
                    fam_pat_age = basedate(0) - fambirth_date(0)

                    If (fambirth_date(1) = 4 And fambirth_date(2) = 1 Or fambirth_date(1) < 4) Then
                        fam_pat_age = fam_pat_age + 1
                    End If
                End If
                If (basedate(1) = 4 And basedate(2) = 1 Or basedate(1) < 4) Then
                    fam_pat_age = fam_pat_age - 1
                End If

                ' A child already 16 or older by this reckoning gets a count of zero or less, so a
                ' negative exponent shrinks the values instead of growing them.
                newfamstru_age = 16 - fam_pat_age

                count = newfamstru_age
                high_school_1year_val = high_school_first_val
                high_school_1year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_first_val
                count = count + 1
                high_school_2year_val = high_school_next_val
                high_school_2year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_next_val
                count = count + 1
                high_school_3year_val = high_school_next_val
                high_school_3year_upval = CDbl((Math.Pow((1 + education_up_per / 100), count))) * high_school_next_val
            End If

            'High school
            Eme_chi_edu_tblTableAdapter.high_val_up(CDec(high_school_1year_val), CDec(high_school_2year_val), CDec(high_school_3year_val), CDec(high_school_1year_upval), CDec(high_school_2year_upval), CDec(high_school_3year_upval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_t7(0).emergency_pat_no, eme_chi_edu_t7(0).child_edu_no)


            Dim eme_chi_edu_tbl4dt As moneyDataSet.eme_chi_edu_tblDataTable
            ' The rows are read again after the update, with 7 in place of the val6 handler's 6.
            eme_chi_edu_tbl4dt = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 7, 3)

            Dim all_val As Double
            Dim up_all_val As Double
            If (eme_chi_edu_tbl4dt.Rows.Count > 0) Then

                ' As above, only the last row's sums survive the loop.
                For i As Integer = 0 To (eme_chi_edu_tbl4dt.Rows.Count - 1)

                    all_val = (eme_chi_edu_tbl4dt(i).kind_school_val + eme_chi_edu_tbl4dt(i).ele_school_val + eme_chi_edu_tbl4dt(i).mid_school_val + eme_chi_edu_tbl4dt(i).high_school_val + eme_chi_edu_tbl4dt(i).univ_school_val)
                    up_all_val = Math.Round(eme_chi_edu_tbl4dt(i).kind1_upval + eme_chi_edu_tbl4dt(i).kind2_upval + eme_chi_edu_tbl4dt(i).kind3_upval + eme_chi_edu_tbl4dt(i).kind4_upval + eme_chi_edu_tbl4dt(i).kind5_upval + eme_chi_edu_tbl4dt(i).kind6_upval + eme_chi_edu_tbl4dt(i).ele1_upval + eme_chi_edu_tbl4dt(i).ele2_upval + eme_chi_edu_tbl4dt(i).ele3_upval + eme_chi_edu_tbl4dt(i).ele4_upval + eme_chi_edu_tbl4dt(i).ele5_upval + eme_chi_edu_tbl4dt(i).ele6_upval + eme_chi_edu_tbl4dt(i).mid1_upval + eme_chi_edu_tbl4dt(i).mid2_upval + eme_chi_edu_tbl4dt(i).mid3_upval + eme_chi_edu_tbl4dt(i).high1_upval + eme_chi_edu_tbl4dt(i).high2_upval + eme_chi_edu_tbl4dt(i).high3_upval + eme_chi_edu_tbl4dt(i).uni1_upval + eme_chi_edu_tbl4dt(i).uni2_upval + eme_chi_edu_tbl4dt(i).uni3_upval + eme_chi_edu_tbl4dt(i).uni4_upval + eme_chi_edu_tbl4dt(i).uni5_upval + eme_chi_edu_tbl4dt(i).uni6_upval, 0, MidpointRounding.AwayFromZero)


                Next i

            End If

            ' The results are shown in the labels numbered 7, which leaves the val6 labels
            ' unchanged.
            Me.maininc_chi_edu_all_val_label7.Text = all_val
            Me.maininc_chi_edu_all_upval_label7.Text = up_all_val

            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_t7(0).emergency_pat_no, eme_chi_edu_t7(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(up_all_val), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_t7(0).emergency_pat_no, eme_chi_edu_t7(0).child_edu_no)

            ' The same handoff as the val6 handler, so cals recalculates with the current
            ' selectors whichever box changed.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
