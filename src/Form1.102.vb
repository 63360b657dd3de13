' Two Validated handlers turn a total fee typed for a child's middle-school or high-school years
' into three yearly fees and their increased prices, store them, and refresh the education totals.
' Both take the same path. They commit the form's pending edits, then read the education, pattern,
' increase-rate and family rows keyed by plan_sel_family_no and sel_fami_pat_no. They find the
' school master row, split the amount per year, and write the results through table-adapter
' queries. Which year slots are filled, and with which increase exponent, depends on the child's
' current school status and grade. Afterwards both re-read the child rows, show and store the
' totals, and call cals.subinc_chi_edu_all_cal so that step works on the values just saved.
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Validated event drives the high-school handler below, which reads this box's text as the
    ''' total high-school amount.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_high_school_val1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its Validated event drives the middle-school handler below, which reads this box's text as
    ''' the total middle-school amount.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_mid_school_val1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Recomputes the three middle-school yearly fees and their increased prices from the amount in
    ''' subinc_chi_edu_mid_school_val1. It saves them, refreshes the education totals and reruns the
    ''' overall calculation. An empty result from any read below makes its (0) index throw, and
    ''' non-numeric key text makes CInt throw.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_val1.Validated
        ' EndEdit commits pending binding-source edits and UpdateAll writes changed MoneyDataSet
        ' tables, so the GetData reads below see the value just typed; reading first would compute
        ' from stale rows.
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' TryParse leaves mid_total at 0 when the text is blank or not a number, so an empty box
        ' produces zero fees instead of an exception.
        Double.TryParse(subinc_chi_edu_mid_school_val1.Text, mid_total)
        ' Every read below is keyed by the numbers in these two controls, and only row (0) of each
        ' result is used.
        Dim Eme_chi_edu_tbl4_1DataTable = Me.Eme_chi_edu_tbl4_1TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), _
                                                                                    CInt(Me.sel_fami_pat_no.Text))

        Dim Fam_pat_tblRows = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), _
                                                                    CInt(Me.sel_fami_pat_no.Text))

        Dim work_base_date As String()
        ' base_date is split on "/" and later read as year, month and day parts (0) to (2); fewer
        ' than three parts makes the age step below throw.
        work_base_date = Split(Fam_pat_tblRows(0).base_date, "/")
        Dim increase_budget_pay_tblRows = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), _
                                                                                         CInt(Me.sel_fami_pat_no.Text))

        Dim education_up_per = increase_budget_pay_tblRows(0).education_up_per
        ' Fetches the family-structure row that this education record's child_edu_fs_no points to;
        ' its birthday drives the years-until-entry count below.
        Dim Fam_stru_tbl1Rows = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), _
                                                                       CInt(Me.sel_fami_pat_no.Text), _
                                                                        Eme_chi_edu_tbl4_1DataTable(0).child_edu_fs_no)
        ' The master lookup key joins the fixed school kind with the record's mid_school_mno.
        Dim work_schol_name = "中学校" + Eme_chi_edu_tbl4_1DataTable(0).mid_school_mno

        Dim edu_mstRows = Me.Edu_mstTableAdapter.GetData(work_schol_name)

        '入力値(一人当たり学費)
        Dim entu_height1 As Double
        Dim entu_height2 As Double
        Dim entu_val1 As Double
        Dim entu_val2 As Double
        Dim entu_val3 As Double
        Dim entu_price1 As Double
        Dim entu_price2 As Double
        Dim entu_price3 As Double
        Dim child_edu_age As Double
        Dim sum_all_val As Double 'all_val合計
        Dim sum_all_upval As Double 'all_upval合計
        Dim nenn As Double '経過年
        Dim work_age As Integer
        ' With no matching master row, every calculation and update below is skipped, and only the
        ' save at the top has taken effect.
        If edu_mstRows.Rows.Count > 0 Then
            '中学校・大学・高校・上記以外(機械的計算)
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "中学校" Then
                If Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade <> 1 Then
                    ' A pupil already in middle school past year one gets the amount spread evenly
                    ' over the years left, school_age - grade + 1; with school_age 3 and grade 2,
                    ' an amount of 100001 gives Ceiling(50000.5) = 50001 per year.
                    entu_height1 = Math.Ceiling(mid_total / (edu_mstRows(0).school_age - Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade + 1))
                    entu_height2 = entu_height1
                Else
                    ' The first year is weighted by the master's first_year_money and each later
                    ' year by next_year_money; j is the weighted total, e.g. 200 + 100 * (3 - 1) =
                    ' 400.
                    Dim j As Double = (edu_mstRows(0).first_year_money + edu_mstRows(0).next_year_money * (edu_mstRows(0).school_age - 1))
                    ' With j = 400, an amount of 400000 gives a first year of 400000 * 200 / 400 =
                    ' 200000 and later years of 100000. Ceiling rounds each share up, so the
                    ' shares can add up to slightly more than the amount.
                    entu_height1 = Math.Ceiling(mid_total * edu_mstRows(0).first_year_money / j)
                    entu_height2 = Math.Ceiling(mid_total * edu_mstRows(0).next_year_money / j)
                End If
            ElseIf Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "大学" Or Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "高校" Then
                ' A child whose status is already high school or university gets zero
                ' middle-school fees.
                entu_height1 = 0
                entu_height2 = entu_height1

            Else
                ' Any other status, meaning not yet in middle school, takes the same weighted
                ' split as a first-year pupil.
                Dim j As Double = (edu_mstRows(0).first_year_money + edu_mstRows(0).next_year_money * (edu_mstRows(0).school_age - 1))
                entu_height1 = Math.Ceiling(mid_total * edu_mstRows(0).first_year_money / j)
                entu_height2 = Math.Ceiling(mid_total * edu_mstRows(0).next_year_money / j)
            End If
            ' child_edu_age is the exponent of the yearly increase, counted in years from the base
            ' date; 0 means the fee is used unchanged.
            child_edu_age = 0
            ' The grade blocks test only the grade, not the status, so a grade of 1 to 3 under any
            ' status fills the slots with the shares chosen above; slots for years already passed
            ' stay 0.
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade = 3 Then
                entu_val1 = 0
                entu_price1 = 0
                entu_val2 = 0
                entu_price2 = 0
                child_edu_age = child_edu_age
                ' Each price is (1 + education_up_per / 100) ^ exponent * fee; at a rate of 2 with
                ' exponent 2, a fee of 100000 becomes 1.0404 * 100000 = 104040.
                entu_val3 = entu_height2
                ' 学費計算
                entu_price3 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
            End If
            ' In second grade, year two is priced at exponent 0 and year three at exponent 1.
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade = 2 Then
                entu_val1 = 0
                entu_price1 = 0
                child_edu_age = child_edu_age
                entu_val2 = entu_height2
                ' 学費計算
                entu_price2 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
                child_edu_age = child_edu_age + 1
                entu_val3 = entu_height2
                ' 学費計算
                entu_price3 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
            End If
            ' In first grade, all three slots are filled with exponents 0, 1 and 2, and the first
            ' uses the first-year share.
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade = 1 Then
                child_edu_age = child_edu_age
                entu_val1 = entu_height1
                ' 学費計算
                entu_price1 = (1 + education_up_per / 100) ^ child_edu_age * entu_height1
                child_edu_age = child_edu_age + 1
                entu_val2 = entu_height2
                ' 学費計算
                entu_price2 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
                child_edu_age = child_edu_age + 1
                entu_val3 = entu_height2
                ' 学費計算
                entu_price3 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
            End If
            ' Children not yet in middle school are handled after the grade blocks and overwrite
            ' whatever those blocks set. Their starting exponent is the number of years until
            ' middle-school entry.
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "" Or Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "幼稚園" Or Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "小学校" Then
                ' With no stored birthday, nenn stays 0 here, so the starting exponent becomes 13
                ' or 14 depending only on the base date.
                If Fam_stru_tbl1Rows(0).Isfam_birthdayNull = False Then
                    Dim work_fam_bart As String()
                    Dim work_fam_birthday As String = Fam_stru_tbl1Rows(0).fam_birthday
                    work_fam_bart = Split(work_fam_birthday, "/")
                    ' nenn starts as the year difference. A birth month before April, or April 1
                    ' itself, adds one year, which places the child in the earlier school cohort.
                    nenn = CDbl(work_base_date(0)) - CDbl(work_fam_bart(0))
                    If (CDbl(work_fam_bart(1)) = 4 And CDbl(work_fam_bart(2)) = 1) Or _
                       (CDbl(work_fam_bart(1)) < 4) Then
                        nenn = nenn + 1
                    End If
                End If
                ' A base date before April, or on April 1, takes one year off, because the school
                ' year has not turned over at that point.
                If (CDbl(work_base_date(1)) = 4 And CDbl(work_base_date(2)) = 1) Or CDbl(work_base_date(1)) < 4 Then
                    nenn = nenn - 1
                End If
                ' Example: a year difference of 8 with birth month 6 and base month 5 leaves nenn
                ' at 8, so the exponents run 5, 6, 7.
                work_age = CInt(13 - nenn)
                child_edu_age = work_age
                entu_val1 = entu_height1
                ' 学費計算
                entu_price1 = (1 + education_up_per / 100) ^ child_edu_age * entu_height1
                child_edu_age = child_edu_age + 1
                entu_val2 = entu_height2
                ' 学費計算
                entu_price2 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
                child_edu_age = child_edu_age + 1
                entu_val3 = entu_height2
                ' 学費計算
                entu_price3 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
            End If
            '中学校DB更新
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(entu_val1, entu_val2, entu_val3, entu_price1, _
                                                      entu_price2, entu_price3, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), Eme_chi_edu_tbl4_1DataTable(0).emergency_pat_no, _
                                                      Eme_chi_edu_tbl4_1DataTable(0).child_edu_no)
            ' mid_val_up has just stored the three fees and prices for this record; the child rows
            ' are re-read with arguments 1 and 4 so the totals include those values.
            Dim Eme_chi_edu_tblChd = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), _
                                                                           CInt(sel_fami_pat_no.Text), _
                                                                           1, 4)

            If Eme_chi_edu_tblChd.Rows.Count > 0 Then
                ' Each pass overwrites both sums instead of adding to them, so the labels and
                ' stored totals hold the last returned row's values; with no rows, both stay 0.
                For qa = 0 To (Eme_chi_edu_tblChd.Rows.Count - 1)
                    sum_all_val = (Eme_chi_edu_tblChd(qa).kind_school_val + Eme_chi_edu_tblChd(qa).ele_school_val + Eme_chi_edu_tblChd(qa).mid_school_val + Eme_chi_edu_tblChd(qa).high_school_val + Eme_chi_edu_tblChd(qa).univ_school_val)
                    ' The increased-price total is rounded to whole units with halves away from
                    ' zero, so 12344.5 becomes 12345 rather than the banker's-rounding 12344.
                    sum_all_upval = Math.Round((Eme_chi_edu_tblChd(qa).kind1_upval + Eme_chi_edu_tblChd(qa).kind2_upval + Eme_chi_edu_tblChd(qa).kind3_upval + Eme_chi_edu_tblChd(qa).kind4_upval + Eme_chi_edu_tblChd(qa).kind5_upval + Eme_chi_edu_tblChd(qa).kind6_upval + Eme_chi_edu_tblChd(qa).ele1_upval + Eme_chi_edu_tblChd(qa).ele2_upval + Eme_chi_edu_tblChd(qa).ele3_upval + Eme_chi_edu_tblChd(qa).ele4_upval + Eme_chi_edu_tblChd(qa).ele5_upval + Eme_chi_edu_tblChd(qa).ele6_upval + Eme_chi_edu_tblChd(qa).mid1_upval + Eme_chi_edu_tblChd(qa).mid2_upval + Eme_chi_edu_tblChd(qa).mid3_upval + Eme_chi_edu_tblChd(qa).high1_upval + Eme_chi_edu_tblChd(qa).high2_upval + Eme_chi_edu_tblChd(qa).high3_upval + Eme_chi_edu_tblChd(qa).uni1_upval + Eme_chi_edu_tblChd(qa).uni2_upval + Eme_chi_edu_tblChd(qa).uni3_upval + Eme_chi_edu_tblChd(qa).uni4_upval + Eme_chi_edu_tblChd(qa).uni5_upval + Eme_chi_edu_tblChd(qa).uni6_upval), 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double-to-label assignments here, and the raw Text passed to the update queries
            ' below, rely on VB implicit conversion.
            subinc_chi_edu_all_val_label1.Text = sum_all_val
            subinc_chi_edu_all_upval_label1.Text = sum_all_upval
            '累計更新(all_val)
            Eme_chi_edu_tblTableAdapter.all_val_up(sum_all_val, _
                                              plan_sel_family_no.Text, _
                                              sel_fami_pat_no.Text, _
                                              Eme_chi_edu_tbl4_1DataTable(0).emergency_pat_no, _
                                               Eme_chi_edu_tbl4_1DataTable(0).child_edu_no)
            '累計更新(upall_val)
            Eme_chi_edu_tblTableAdapter.upall_val_up(sum_all_upval, _
                                              plan_sel_family_no.Text, _
                                              sel_fami_pat_no.Text, _
                                              Eme_chi_edu_tbl4_1DataTable(0).emergency_pat_no, _
                                               Eme_chi_edu_tbl4_1DataTable(0).child_edu_no)
            ' cals is given the same key controls before subinc_chi_edu_all_cal runs with this
            ' form, so the follow-up calculation uses the same plan and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as the middle-school handler for the high-school amount. The master
    ''' key uses "高校" with high_school_mno, results are written through high_val_up, and only a
    ''' university status gets zero fees.
    ''' </summary>
    Private Sub subinc_chi_edu_high_school_val1_Validated(sender As Object, e As EventArgs) Handles subinc_chi_edu_high_school_val1.Validated
        ' Saving first lets the reads below see the high-school value just entered.
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_total As Double
        ' A blank or non-numeric entry leaves high_total at 0, which gives zero fees without an
        ' exception.
        Double.TryParse(subinc_chi_edu_high_school_val1.Text, high_total)
        Dim Eme_chi_edu_tbl4_1DataTable = Me.Eme_chi_edu_tbl4_1TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), _
                                                                                    CInt(Me.sel_fami_pat_no.Text))

        Dim Fam_pat_tblRows = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), _
                                                                    CInt(Me.sel_fami_pat_no.Text))

        Dim work_base_date As String()
        work_base_date = Split(Fam_pat_tblRows(0).base_date, "/")
        Dim increase_budget_pay_tblRows = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), _
                                                                                         CInt(Me.sel_fami_pat_no.Text))

        Dim education_up_per = increase_budget_pay_tblRows(0).education_up_per
        Dim Fam_stru_tbl1Rows = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), _
                                                                       CInt(Me.sel_fami_pat_no.Text), _
                                                                        Eme_chi_edu_tbl4_1DataTable(0).child_edu_fs_no)
        ' If no master row matches this key, everything after the save is skipped.
        Dim work_schol_name = "高校" + Eme_chi_edu_tbl4_1DataTable(0).high_school_mno

        Dim edu_mstRows = Me.Edu_mstTableAdapter.GetData(work_schol_name)

        '入力値(一人当たり学費)
        Dim entu_height1 As Double
        Dim entu_height2 As Double
        Dim entu_val1 As Double
        Dim entu_val2 As Double
        Dim entu_val3 As Double
        Dim entu_price1 As Double
        Dim entu_price2 As Double
        Dim entu_price3 As Double
        Dim child_edu_age As Double
        Dim sum_all_val As Double 'all_val合計
        Dim sum_all_upval As Double 'all_upval合計
        Dim nenn As Double '経過年
        Dim work_age As Integer
        If edu_mstRows.Rows.Count > 0 Then
            '中学校・大学・高校・上記以外(機械的計算)
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "高校" Then
                If Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade <> 1 Then
                    ' A high-school pupil past year one gets an even split over the remaining
                    ' years; a total of 90000 at grade 2 of a three-year school gives 45000 per
                    ' year.
                    entu_height1 = Math.Ceiling(high_total / (edu_mstRows(0).school_age - Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade + 1))
                    entu_height2 = entu_height1
                Else
                    Dim j As Double = (edu_mstRows(0).first_year_money + edu_mstRows(0).next_year_money * (edu_mstRows(0).school_age - 1))
                    entu_height1 = Math.Ceiling(high_total * edu_mstRows(0).first_year_money / j)
                    entu_height2 = Math.Ceiling(high_total * edu_mstRows(0).next_year_money / j)
                End If

            ElseIf Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "大学" Then
                ' A university student has no high-school years left, so both shares are 0.
                entu_height1 = 0
                entu_height2 = entu_height1

            Else
                ' Middle-school pupils and anyone earlier take the weighted split between the
                ' first year and later years.
                Dim j As Double = (edu_mstRows(0).first_year_money + edu_mstRows(0).next_year_money * (edu_mstRows(0).school_age - 1))
                entu_height1 = Math.Ceiling(high_total * edu_mstRows(0).first_year_money / j)
                entu_height2 = Math.Ceiling(high_total * edu_mstRows(0).next_year_money / j)
            End If
            child_edu_age = 0
            ' As in the handler above, the grade tests ignore status, so a middle-school grade
            ' fills these slots before the block below replaces them.
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade = 3 Then
                entu_val1 = 0
                entu_price1 = 0
                entu_val2 = 0
                entu_price2 = 0
                child_edu_age = child_edu_age
                entu_val3 = entu_height2
                ' 学費計算
                entu_price3 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
            End If
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade = 2 Then
                entu_val1 = 0
                entu_price1 = 0
                child_edu_age = child_edu_age
                entu_val2 = entu_height2
                ' 学費計算
                entu_price2 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
                child_edu_age = child_edu_age + 1
                entu_val3 = entu_height2
                ' 学費計算
                entu_price3 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
            End If
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_grade = 1 Then
                child_edu_age = child_edu_age
                entu_val1 = entu_height1
                ' 学費計算
                entu_price1 = (1 + education_up_per / 100) ^ child_edu_age * entu_height1
                child_edu_age = child_edu_age + 1
                entu_val2 = entu_height2
                ' 学費計算
                entu_price2 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
                child_edu_age = child_edu_age + 1
                entu_val3 = entu_height2
                ' 学費計算
                entu_price3 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
            End If
            ' This status list also includes middle school, so any child below high school is
            ' priced from the years until high-school entry, 16 - nenn, overwriting the
            ' grade-block results.
            If Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "" Or Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "幼稚園" Or Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "小学校" Or Eme_chi_edu_tbl4_1DataTable(0).sch_status_mno = "中学校" Then
                If Fam_stru_tbl1Rows(0).Isfam_birthdayNull = False Then
                    Dim work_fam_bart As String()
                    Dim work_fam_birthday As String = Fam_stru_tbl1Rows(0).fam_birthday
                    work_fam_bart = Split(work_fam_birthday, "/")
                    nenn = CDbl(work_base_date(0)) - CDbl(work_fam_bart(0))
                    If (CDbl(work_fam_bart(1)) = 4 And CDbl(work_fam_bart(2)) = 1) Or _
                       (CDbl(work_fam_bart(1)) < 4) Then
                        nenn = nenn + 1
                    End If
                End If
                If (CDbl(work_base_date(1)) = 4 And CDbl(work_base_date(2)) = 1) Or CDbl(work_base_date(1)) < 4 Then
                    nenn = nenn - 1
                End If
                ' Example: a year difference of 12 with birth and base months both after April
                ' leaves nenn at 12, so the exponents run 4, 5, 6.
                work_age = CInt(16 - nenn)
                child_edu_age = work_age
                entu_val1 = entu_height1
                ' 学費計算
                entu_price1 = (1 + education_up_per / 100) ^ child_edu_age * entu_height1
                child_edu_age = child_edu_age + 1
                entu_val2 = entu_height2
                ' 学費計算
                entu_price2 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
                child_edu_age = child_edu_age + 1
                entu_val3 = entu_height2
                ' 学費計算
                entu_price3 = (1 + education_up_per / 100) ^ child_edu_age * entu_height2
            End If
            '高校DB更新
            Me.Eme_chi_edu_tblTableAdapter.high_val_up(entu_val1, entu_val2, entu_val3, entu_price1, _
                                                      entu_price2, entu_price3, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), Eme_chi_edu_tbl4_1DataTable(0).emergency_pat_no, _
                                                      Eme_chi_edu_tbl4_1DataTable(0).child_edu_no)
            ' The child rows are re-read after high_val_up so that the sums include the
            ' high-school values just stored.
            Dim Eme_chi_edu_tblChd = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), _
                                                                           CInt(sel_fami_pat_no.Text), _
                                                                           1, 4)

            If Eme_chi_edu_tblChd.Rows.Count > 0 Then
                ' As above, each row replaces the sums, so only the last row's totals reach the
                ' labels and the database.
                For qa = 0 To (Eme_chi_edu_tblChd.Rows.Count - 1)
                    sum_all_val = (Eme_chi_edu_tblChd(qa).kind_school_val + Eme_chi_edu_tblChd(qa).ele_school_val + Eme_chi_edu_tblChd(qa).mid_school_val + Eme_chi_edu_tblChd(qa).high_school_val + Eme_chi_edu_tblChd(qa).univ_school_val)
                    sum_all_upval = Math.Round((Eme_chi_edu_tblChd(qa).kind1_upval + Eme_chi_edu_tblChd(qa).kind2_upval + Eme_chi_edu_tblChd(qa).kind3_upval + Eme_chi_edu_tblChd(qa).kind4_upval + Eme_chi_edu_tblChd(qa).kind5_upval + Eme_chi_edu_tblChd(qa).kind6_upval + Eme_chi_edu_tblChd(qa).ele1_upval + Eme_chi_edu_tblChd(qa).ele2_upval + Eme_chi_edu_tblChd(qa).ele3_upval + Eme_chi_edu_tblChd(qa).ele4_upval + Eme_chi_edu_tblChd(qa).ele5_upval + Eme_chi_edu_tblChd(qa).ele6_upval + Eme_chi_edu_tblChd(qa).mid1_upval + Eme_chi_edu_tblChd(qa).mid2_upval + Eme_chi_edu_tblChd(qa).mid3_upval + Eme_chi_edu_tblChd(qa).high1_upval + Eme_chi_edu_tblChd(qa).high2_upval + Eme_chi_edu_tblChd(qa).high3_upval + Eme_chi_edu_tblChd(qa).uni1_upval + Eme_chi_edu_tblChd(qa).uni2_upval + Eme_chi_edu_tblChd(qa).uni3_upval + Eme_chi_edu_tblChd(qa).uni4_upval + Eme_chi_edu_tblChd(qa).uni5_upval + Eme_chi_edu_tblChd(qa).uni6_upval), 0, MidpointRounding.AwayFromZero)
                Next
            End If
            subinc_chi_edu_all_val_label1.Text = sum_all_val
            subinc_chi_edu_all_upval_label1.Text = sum_all_upval
            '累計更新(all_val)
            Eme_chi_edu_tblTableAdapter.all_val_up(sum_all_val, _
                                              plan_sel_family_no.Text, _
                                              sel_fami_pat_no.Text, _
                                              Eme_chi_edu_tbl4_1DataTable(0).emergency_pat_no, _
                                               Eme_chi_edu_tbl4_1DataTable(0).child_edu_no)
            '累計更新(upall_val)
            Eme_chi_edu_tblTableAdapter.upall_val_up(sum_all_upval, _
                                              plan_sel_family_no.Text, _
                                              sel_fami_pat_no.Text, _
                                              Eme_chi_edu_tbl4_1DataTable(0).emergency_pat_no, _
                                               Eme_chi_edu_tbl4_1DataTable(0).child_edu_no)
            ' The key controls are handed to cals before the follow-up calculation, which runs
            ' only when a master row was found.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
