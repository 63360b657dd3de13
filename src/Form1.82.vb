' Recalculates a child's six yearly elementary-school costs whenever the elementary amount box
' passes validation. The handler saves pending edits, then reads the child's education row, the
' plan's base date, the yearly education growth rate, the child's family-structure row and the
' elementary master row. It splits the entered amount into six yearly amounts and six
' growth-adjusted amounts and writes all twelve back through the education table adapter. It then
' shows the totals of the reloaded rows in two labels, stores them, and runs the recalculation on
' cals with this form. The queries and updates keyed by plan and pattern read both numbers from
' the plan_sel_family_no and sel_fami_pat_no text boxes, so both must hold integers.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the unadjusted total of the reloaded education rows, set near the end of the handler.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_val_label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text is parsed as the total elementary amount when its Validated event fires.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_ele_school_val3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Supplies the child's education row for the selected plan and pattern; only its first row is
    ''' used.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl3_3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl3_3TableAdapter
    ''' <summary>
    ''' Shows the growth-adjusted total, rounded to a whole number.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_upval_label3 As System.Windows.Forms.Label

    Private Sub maininc_chi_edu_ele_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_ele_school_val3.Validated
        Dim money_diff, money_next, post_month As Double
        Dim i As Integer
        Dim age_stru As Double
        Dim mp1, mp2, mp3, mp4, mp5, mp6 As Double
        Dim ymp1, ymp2, ymp3, ymp4, ymp5, ymp6 As Double

        ' EndEdit pushes the pending edit into MoneyDataSet and UpdateAll writes it to the
        ' database, so the GetData calls below read saved values rather than stale ones.
        Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(MoneyDataSet)

        ' Only row 0 is used throughout; an empty result makes the (0) index throw.
        Dim eme_chi_edu_tbl2_Dt As moneyDataSet.eme_chi_edu_tbl3_3DataTable = Eme_chi_edu_tbl3_3TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim fa_pa_tblDt As moneyDataSet.fam_pat_tblDataTable
        fa_pa_tblDt = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim array_base_date() As String
        ' base_date is split on "/" into year, month and day parts, which the age calculation
        ' reads by index as numbers.
        array_base_date = Split(fa_pa_tblDt(0).base_date, "/")

        Dim increase_budget_pay_tblDt As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDt = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim budget_up1 As Decimal
        ' education_up_per is a yearly percentage; 2 becomes the factor 1.02 raised to the year
        ' offset.
        budget_up1 = increase_budget_pay_tblDt(0).education_up_per

        Dim fam_stru_tblDt As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tblDt = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl2_Dt(0).child_edu_fs_no)

        Dim edu_mstDt As moneyDataSet.edu_mstDataTable
        Dim ele_school As String
        ' The master key is the literal elementary-school word followed by the row's
        ' ele_school_mno.
        ele_school = "小学校" & eme_chi_edu_tbl2_Dt(0).ele_school_mno
        edu_mstDt = Me.Edu_mstTableAdapter.GetData(ele_school)

        Dim money_diff1_ele As Double
        Dim input_val As Double
        ' When the text is not a number TryParse leaves input_val at 0, so every amount becomes 0
        ' rather than raising an error.
        Double.TryParse(maininc_chi_edu_ele_school_val3.Text, input_val)

        ' Without a master row nothing is computed, saved or displayed.
        If edu_mstDt.Rows.Count > 0 Then

            If eme_chi_edu_tbl2_Dt(0).sch_status_mno = "小学校" Then
                If eme_chi_edu_tbl2_Dt(0).sch_status_grade <> 1 Then
                    ' Past first grade the entry is spread evenly over the grades left, counting
                    ' the current one. Example: 300000 with school_age 6 in grade 4 gives 3 years
                    ' of 100000.
                    money_diff1_ele = Math.Ceiling(input_val / (edu_mstDt(0).school_age - eme_chi_edu_tbl2_Dt(0).sch_status_grade + 1))
                    money_diff = money_diff1_ele
                Else
                    ' Weights the total by the master's first-year and later-year amounts.
                    ' Example: first 150000, next 100000 and school_age 6 give money_next 650000;
                    ' an input of 1300000 yields 300000 for the first year and 200000 for each
                    ' later year, each rounded up.
                    money_next = edu_mstDt(0).first_year_money + edu_mstDt(0).next_year_money * (edu_mstDt(0).school_age - 1)

                    money_diff1_ele = Math.Ceiling(input_val * edu_mstDt(0).first_year_money / money_next)
                    money_diff = Math.Ceiling(input_val * edu_mstDt(0).next_year_money / money_next)

                End If
            ElseIf eme_chi_edu_tbl2_Dt(0).sch_status_mno = "大学" Or eme_chi_edu_tbl2_Dt(0).sch_status_mno = "高校" Or eme_chi_edu_tbl2_Dt(0).sch_status_mno = "中学校" Then
                ' A child already in junior high, high school or university gets 0 for these
                ' years.
                money_diff1_ele = 0
                money_diff = money_diff1_ele
            Else
                ' Covers an empty status, kindergarten and any other value with the same weighted
                ' split as first grade.
                money_next = edu_mstDt(0).first_year_money + edu_mstDt(0).next_year_money * (edu_mstDt(0).school_age - 1)

                money_diff1_ele = Math.Ceiling(input_val * edu_mstDt(0).first_year_money / money_next)
                money_diff = Math.Ceiling(input_val * edu_mstDt(0).next_year_money / money_next)

            End If

            post_month = 0
            ' Each grade block zeroes the years already passed and fills the current and later
            ' years. The growth exponent starts at 0 for the current grade and rises by one per
            ' year. Grades outside 1 to 6 match no block, so the values stay at their default 0
            ' unless the kindergarten branch below fills them.
            If eme_chi_edu_tbl2_Dt(0).sch_status_grade = 6 Then

                mp1 = 0 : ymp1 = 0 : mp2 = 0 : ymp2 = 0 : mp3 = 0 : ymp3 = 0 : mp4 = 0 : ymp4 = 0 : mp5 = 0 : ymp5 = 0
                post_month = post_month
                ' Grade 6 keeps only the last year, with no growth applied.
                mp6 = money_diff
                ymp6 = (1 + budget_up1 / 100) ^ post_month * money_diff


            End If

            If eme_chi_edu_tbl2_Dt(0).sch_status_grade = 5 Then
                mp1 = 0 : ymp1 = 0 : mp2 = 0 : ymp2 = 0 : mp3 = 0 : ymp3 = 0 : mp4 = 0 : ymp4 = 0
                post_month = post_month
                mp5 = money_diff
                ymp5 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp6 = money_diff
                ymp6 = (1 + budget_up1 / 100) ^ post_month * money_diff

            End If

            If eme_chi_edu_tbl2_Dt(0).sch_status_grade = 4 Then
                mp1 = 0 : ymp1 = 0 : mp2 = 0 : ymp2 = 0 : mp3 = 0 : ymp3 = 0
                post_month = post_month
                mp4 = money_diff
                ymp4 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp5 = money_diff
                ymp5 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp6 = money_diff
                ymp6 = (1 + budget_up1 / 100) ^ post_month * money_diff
            End If

            If eme_chi_edu_tbl2_Dt(0).sch_status_grade = 3 Then
                mp1 = 0 : ymp1 = 0 : mp2 = 0 : ymp2 = 0
                post_month = post_month
                mp3 = money_diff
                ymp3 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp4 = money_diff
                ymp4 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp5 = money_diff
                ymp5 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp6 = money_diff
                ymp6 = (1 + budget_up1 / 100) ^ post_month * money_diff
            End If

            If eme_chi_edu_tbl2_Dt(0).sch_status_grade = 2 Then
                mp1 = 0 : ymp1 = 0
                post_month = post_month
                mp2 = money_diff
                ymp2 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp3 = money_diff
                ymp3 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp4 = money_diff
                ymp4 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp5 = money_diff
                ymp5 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp6 = money_diff
                ymp6 = (1 + budget_up1 / 100) ^ post_month * money_diff
            End If

            ' Only grade 1 uses money_diff1_ele for the first year; the other blocks start from
            ' money_diff.
            If eme_chi_edu_tbl2_Dt(0).sch_status_grade = 1 Then
                post_month = post_month
                mp1 = money_diff1_ele
                ymp1 = (1 + budget_up1 / 100) ^ post_month * money_diff1_ele
                post_month = post_month + 1
                mp2 = money_diff
                ymp2 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp3 = money_diff
                ymp3 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp4 = money_diff
                ymp4 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp5 = money_diff
                ymp5 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1
                mp6 = money_diff
                ymp6 = (1 + budget_up1 / 100) ^ post_month * money_diff
            End If

            ' For a child not yet in school this block overwrites all six values. It pushes the
            ' growth exponent forward by the years left until first grade.
            If eme_chi_edu_tbl2_Dt(0).sch_status_mno = "" Or eme_chi_edu_tbl2_Dt(0).sch_status_mno = "幼稚園" Then

                ' With a null birthday age_stru stays 0, so i becomes 7, or 8 after the base-date
                ' adjustment.
                If fam_stru_tblDt(0).Isfam_birthdayNull = False Then
                    Dim array_fam_birthday() As String
                    Dim fam_birth As String
                    fam_birth = fam_stru_tblDt(0).fam_birthday
                    array_fam_birthday = Split(fam_birth, "/")
                    age_stru = CDbl(array_base_date(0)) - CDbl(array_fam_birthday(0))
                    ' April 1 is the cutoff: a birthday in January to March, or on April 1, adds
                    ' one year.
                    If (CDbl(array_fam_birthday(1)) = 4 And CDbl(array_fam_birthday(2)) = 1) Or (CDbl(array_fam_birthday(1)) < 4) Then
                        age_stru = age_stru + 1
                    End If
                End If

                ' The same cutoff removes a year when the base date falls on or before April 1.
                If (CDbl(array_base_date(1)) = 4 And CDbl(array_base_date(2)) = 1) Or CDbl(array_base_date(1)) < 4 Then
                    age_stru = age_stru - 1
                End If

                ' Example: base year minus birth year is 4, and the birthday and base date both
                ' fall after April 1. This gives age_stru 4 and i 3, so the first-grade amount
                ' grows by three years of the factor.
                i = 7 - age_stru

                post_month = CInt(i)
                mp1 = money_diff1_ele
                ymp1 = (1 + budget_up1 / 100) ^ post_month * money_diff1_ele
                post_month = post_month + 1

                mp2 = money_diff
                ymp2 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1

                mp3 = money_diff
                ymp3 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1

                mp4 = money_diff
                ymp4 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1

                mp5 = money_diff
                ymp5 = (1 + budget_up1 / 100) ^ post_month * money_diff
                post_month = post_month + 1

                mp6 = money_diff
                ymp6 = (1 + budget_up1 / 100) ^ post_month * money_diff

            End If


            ' Writes the six plain and six growth-adjusted yearly amounts to the row identified by
            ' plan, pattern, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.ele_val_up(mp1, mp2, mp3, mp4, mp5, mp6, ymp1, ymp2, ymp3, ymp4, ymp5, ymp6, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl2_Dt(0).emergency_pat_no, eme_chi_edu_tbl2_Dt(0).child_edu_no)
            ' Reloads education rows with the fixed keys 3 and 3, so the totals below are read
            ' after the update.
            Dim eme_chi_edu_tbl2_Dt_up As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, 3)

            Dim iall As Double


            Dim main_val1_label, main_upval1_label, upall As Double

            If eme_chi_edu_tbl2_Dt_up.Rows.Count > 0 Then
                ' Each pass overwrites iall and upall, so the values left after the loop come from
                ' the last row; with no rows both stay 0.
                For i = 0 To eme_chi_edu_tbl2_Dt_up.Rows.Count - 1
                    iall = eme_chi_edu_tbl2_Dt_up(i).kind_school_val + eme_chi_edu_tbl2_Dt_up(i).ele_school_val + eme_chi_edu_tbl2_Dt_up(i).mid_school_val + eme_chi_edu_tbl2_Dt_up(i).high_school_val + eme_chi_edu_tbl2_Dt_up(i).univ_school_val
                    ' Sums the growth-adjusted amounts of all five stages and rounds half away
                    ' from zero to a whole number; iall is left unrounded.
                    upall = Math.Round(eme_chi_edu_tbl2_Dt_up(i).kind1_upval + eme_chi_edu_tbl2_Dt_up(i).kind2_upval + eme_chi_edu_tbl2_Dt_up(i).kind3_upval + eme_chi_edu_tbl2_Dt_up(i).kind4_upval + eme_chi_edu_tbl2_Dt_up(i).kind5_upval + eme_chi_edu_tbl2_Dt_up(i).kind6_upval + eme_chi_edu_tbl2_Dt_up(i).ele1_upval + eme_chi_edu_tbl2_Dt_up(i).ele2_upval + eme_chi_edu_tbl2_Dt_up(i).ele3_upval + eme_chi_edu_tbl2_Dt_up(i).ele4_upval + eme_chi_edu_tbl2_Dt_up(i).ele5_upval + eme_chi_edu_tbl2_Dt_up(i).ele6_upval + eme_chi_edu_tbl2_Dt_up(i).mid1_upval + eme_chi_edu_tbl2_Dt_up(i).mid2_upval + eme_chi_edu_tbl2_Dt_up(i).mid3_upval + eme_chi_edu_tbl2_Dt_up(i).high1_upval + eme_chi_edu_tbl2_Dt_up(i).high2_upval + eme_chi_edu_tbl2_Dt_up(i).high3_upval + eme_chi_edu_tbl2_Dt_up(i).uni1_upval + eme_chi_edu_tbl2_Dt_up(i).uni2_upval + eme_chi_edu_tbl2_Dt_up(i).uni3_upval + eme_chi_edu_tbl2_Dt_up(i).uni4_upval + eme_chi_edu_tbl2_Dt_up(i).uni5_upval + eme_chi_edu_tbl2_Dt_up(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            main_val1_label = iall
            maininc_chi_edu_all_val_label3.Text = main_val1_label

            main_upval1_label = upall
            maininc_chi_edu_all_upval_label3.Text = main_upval1_label


            ' Stores both totals on the same row that received the yearly amounts.
            Eme_chi_edu_tblTableAdapter.all_val_up(main_val1_label, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl2_Dt(0).emergency_pat_no, eme_chi_edu_tbl2_Dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(main_upval1_label, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_tbl2_Dt(0).emergency_pat_no, eme_chi_edu_tbl2_Dt(0).child_edu_no)

            ' cals is given the selection text boxes before its calculation runs against this
            ' form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)


        End If


    End Sub
End Class
