' Recalculates a child's elementary-school cost plan each time the elementary amount text box
' passes validation. The handler saves pending edits, then reads the child's plan row, the
' pattern's base date, the education growth rate, the child's family record and the matching
' school master row. It splits the entered total into six yearly amounts, each with an inflated
' counterpart, and writes those twelve values back. It then rereads the plan rows to total every
' school stage, shows and stores the totals, and finally runs the wider recalculation in cals.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label that shows the plain total of all school stages after recalculation.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_val_label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Entering an amount here and leaving the box triggers the whole recalculation below.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_ele_school_val5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the child's plan row that supplies the school status, grade, master key and record
    ''' keys.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_5TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl1_5TableAdapter
    ''' <summary>
    ''' Label that shows the rounded total of the inflated yearly values.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_upval_label5 As System.Windows.Forms.Label

    Private Sub maineme_chi_edu_ele_school_val5_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_val5.Validated

        ' Committing the edit and saving everything first means the rows queried below already
        ' hold what the user just changed.
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' A non-numeric entry leaves ele_school_val at zero, so every yearly amount comes out
        ' zero.
        Double.TryParse(maineme_chi_edu_ele_school_val5.Text, ele_school_val)

        Dim ele_Eme_chi_edu_tbl1_5dt As moneyDataSet.eme_chi_edu_tbl1_5DataTable = Me.Eme_chi_edu_tbl1_5TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_dt As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' Expects year/month/day text: index 0 is used as the base year and indexes 1 and 2 as
        ' month and day in the school-entry test further down.
        Dim basess() As String = Split(fam_pat_dt(0).base_date, "/")

        Dim inc_budget_dt As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' Yearly growth in percent; it is applied as (1 + p/100) raised to the number of years
        ' ahead.
        Dim educ_p As Decimal = inc_budget_dt(0).education_up_per
        Dim ino_dt As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, ele_Eme_chi_edu_tbl1_5dt(0).child_edu_fs_no)

        Dim ele_frt, ele_next, ele_nex As Double
        ' The master row is keyed by the school type text joined with the child's ele_school_mno
        ' value.
        Dim ele_m As String = "小学校" & ele_Eme_chi_edu_tbl1_5dt(0).ele_school_mno
        Dim ele_edu_ret As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(ele_m)

        Dim ele_val6, ele_val5, ele_val4, ele_val3, ele_val2, ele_val1, ele_upval6, ele_upval5, ele_upval4, ele_upval3, ele_upval2, ele_upval1, ele_swit As Double

        ' With no master row nothing below runs, so nothing is written and the labels keep their
        ' old text.
        If ele_edu_ret.Rows.Count > 0 Then

            If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_mno = "小学校" Then

                '修学年齢に達している場合
                If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_grade <> 1 Then

                    ' A child already in school spreads the total evenly over the remaining years,
                    ' rounded up: 300000 with school_age 6 at grade 4 gives 300000 / 3 = 100000
                    ' per year.
                    ele_frt = Math.Ceiling(ele_school_val / (ele_edu_ret(0).school_age - ele_Eme_chi_edu_tbl1_5dt(0).sch_status_grade + 1))
                    ele_next = ele_frt

                Else

                    ' Weighted split by the master's first-year and later-year costs: first
                    ' 120000, next 100000 and age 6 give a weight sum of 620000, so 600000 becomes
                    ' 116130 for year one and 96775 for each later year after rounding up.
                    ele_nex = ele_edu_ret(0).first_year_money + ele_edu_ret(0).next_year_money * (ele_edu_ret(0).school_age - 1)

                    ele_frt = Math.Ceiling(ele_school_val * ele_edu_ret(0).first_year_money / ele_nex)
                    ele_next = Math.Ceiling(ele_school_val * ele_edu_ret(0).next_year_money / ele_nex)

                End If

            ElseIf ele_Eme_chi_edu_tbl1_5dt(0).sch_status_mno = "大学" Or ele_Eme_chi_edu_tbl1_5dt(0).sch_status_mno = "高校" Or ele_Eme_chi_edu_tbl1_5dt(0).sch_status_mno = "中学校" Then

                ' A child already beyond elementary school gets zero for every elementary year.
                ele_frt = 0
                ele_next = ele_frt

            Else

                ele_nex = ele_edu_ret(0).first_year_money + ele_edu_ret(0).next_year_money * (ele_edu_ret(0).school_age - 1)

                ele_frt = Math.Ceiling(ele_school_val * ele_edu_ret(0).first_year_money / ele_nex)
                ele_next = Math.Ceiling(ele_school_val * ele_edu_ret(0).next_year_money / ele_nex)

            End If

            ' Exponent counter; starting at 0 leaves the current grade's year uninflated.
            ele_swit = 0

            ' 小学6年の子供
            If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_grade = 6 Then

                ' Each grade block zeroes the years already completed, gives the current grade
                ' exponent 0 and adds one per later year.
                ele_val1 = 0
                ele_upval1 = 0
                ele_val2 = 0
                ele_upval2 = 0
                ele_val3 = 0
                ele_upval3 = 0
                ele_val4 = 0
                ele_upval4 = 0
                ele_val5 = 0
                ele_upval5 = 0

                ele_swit = ele_swit
                ele_val6 = ele_next
                ' A sixth grader has only one year left, so its inflated value equals the plain
                ' one.
                ele_upval6 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next

            End If

            ' 小学5年の子供
            If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_grade = 5 Then

                ele_val1 = 0
                ele_upval1 = 0
                ele_val2 = 0
                ele_upval2 = 0
                ele_val3 = 0
                ele_upval3 = 0
                ele_val4 = 0
                ele_upval4 = 0

                ele_swit = ele_swit
                ele_val5 = ele_next
                ele_upval5 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val6 = ele_next
                ' With a 2 percent rate, a fifth grader's year-six value is 1.02 times ele_next.
                ele_upval6 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
            End If

            ' 小学4年の子供
            If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_grade = 4 Then

                ele_val1 = 0
                ele_upval1 = 0
                ele_val2 = 0
                ele_upval2 = 0
                ele_val3 = 0
                ele_upval3 = 0

                ele_swit = ele_swit
                ele_val4 = ele_next
                ele_upval4 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val5 = ele_next
                ele_upval5 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val6 = ele_next
                ele_upval6 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
            End If

            ' 小学3年の子供
            If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_grade = 3 Then

                ele_val1 = 0
                ele_upval1 = 0
                ele_val2 = 0
                ele_upval2 = 0

                ele_swit = ele_swit
                ele_val3 = ele_next
                ele_upval3 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val4 = ele_next
                ele_upval4 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val5 = ele_next
                ele_upval5 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val6 = ele_next
                ele_upval6 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
            End If

            ' 小学2年の子供
            If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_grade = 2 Then

                ele_val1 = 0
                ele_upval1 = 0

                ele_swit = ele_swit
                ele_val2 = ele_next
                ele_upval2 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val3 = ele_next
                ele_upval3 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val4 = ele_next
                ele_upval4 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val5 = ele_next
                ele_upval5 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val6 = ele_next
                ele_upval6 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next

            End If

            ' 小学1年の子供
            If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_grade = 1 Then

                ele_swit = ele_swit

                ' Only a first grader uses the first-year share; later years use ele_next.
                ele_val1 = ele_frt

                ele_upval1 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_frt

                ele_swit += 1
                ele_val2 = ele_next
                ele_upval2 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val3 = ele_next
                ele_upval3 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val4 = ele_next
                ele_upval4 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val5 = ele_next
                ele_upval5 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val6 = ele_next
                ele_upval6 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next

            End If
            ' An empty or 幼稚園 status means the child is not yet in school, so all six years are pushed
            ' forward by the years until entry.
            If ele_Eme_chi_edu_tbl1_5dt(0).sch_status_mno = "" Or ele_Eme_chi_edu_tbl1_5dt(0).sch_status_mno = "幼稚園" Then

                ' This block overwrites all six values, including any a grade block above set, for
                ' a child with an empty or kindergarten status.
                Dim chd_val_sd As Double

                '子供の生年月日の年を取得
                If Not ino_dt(0).Isfam_birthdayNull() Then

                    ' Birthday text is split the same way as the base date, year first.
                    Dim fami_birt_ss() As String = Split(ino_dt(0).fam_birthday, "/")

                    chd_val_sd = basess(0) - fami_birt_ss(0)

                    ' A birthday in January through March, or on April 1, counts the child one
                    ' school year older.
                    If fami_birt_ss(1) = 4 And fami_birt_ss(2) = 1 Or fami_birt_ss(1) < 4 Then
                        chd_val_sd += 1
                    End If

                End If

                ' 入学する年
                If basess(1) = 4 And basess(2) = 1 Or basess(1) < 4 Then
                    ' A base date on or before April 1 falls in the previous school year, so one
                    ' year is taken back.
                    chd_val_sd -= 1

                End If

                ' If the base year minus the birth year is 4 and neither adjustment applies, entry
                ' is 3 years away, so year one is inflated by (1 + p/100)^3. A missing birthday
                ' leaves the year difference at 0 before the base-date adjustment.
                Dim ddyy As Integer = 7 - chd_val_sd

                '小学校の学費換算（1年生から）
                ele_swit = ddyy
                ' Counting continues from the entry offset, so each later grade's year is inflated
                ' by one more year.
                ele_val1 = ele_frt

                ele_upval1 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_frt

                ele_swit += 1
                ele_val2 = ele_next
                ele_upval2 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val3 = ele_next
                ele_upval3 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val4 = ele_next
                ele_upval4 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val5 = ele_next
                ele_upval5 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next
                ele_swit += 1
                ele_val6 = ele_next
                ele_upval6 = Math.Pow(1 + educ_p / 100, ele_swit) * ele_next

            End If

            ' Stores the six plain and six inflated yearly values on the row identified by family,
            ' pattern, emergency pattern and child numbers.
            Me.Eme_chi_edu_tblTableAdapter.ele_val_up(ele_val1, ele_val2, ele_val3, ele_val4, ele_val5, ele_val6, ele_upval1, ele_upval2, ele_upval3, ele_upval4, ele_upval5, ele_upval6, plan_sel_family_no.Text, sel_fami_pat_no.Text, ele_Eme_chi_edu_tbl1_5dt(0).emergency_pat_no, ele_Eme_chi_edu_tbl1_5dt(0).child_edu_no)

            ' Rereads the plan rows after the update so the totals include the values just
            ' written.
            Dim ele_Eme_chi_edu_tbl1_5dt2 As moneyDataSet.eme_chi_edu_tblDataTable = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 5, 1)

            Dim ele_all_muney_colval As Double = 0
            Dim upup As Double = 0

            If ele_Eme_chi_edu_tbl1_5dt2.Rows.Count > 0 Then
                ' Each pass assigns rather than adds, so the totals kept are those of the last row
                ' returned.
                For ccq As Integer = 0 To ele_Eme_chi_edu_tbl1_5dt2.Rows.Count - 1
                    ele_all_muney_colval = ele_Eme_chi_edu_tbl1_5dt2(ccq).kind_school_val + ele_Eme_chi_edu_tbl1_5dt2(ccq).ele_school_val + ele_Eme_chi_edu_tbl1_5dt2(ccq).mid_school_val + ele_Eme_chi_edu_tbl1_5dt2(ccq).high_school_val + ele_Eme_chi_edu_tbl1_5dt2(ccq).univ_school_val
                    ' The plain total sums the five stage amounts, while the inflated total sums
                    ' every per-year inflated value and rounds it to a whole number, halves away
                    ' from zero.
                    upup = Math.Round(ele_Eme_chi_edu_tbl1_5dt2(ccq).kind1_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).kind2_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).kind3_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).kind4_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).kind5_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).kind6_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).ele1_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).ele2_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).ele3_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).ele4_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).ele5_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).ele6_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).mid1_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).mid2_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).mid3_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).high1_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).high2_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).high3_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).uni1_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).uni2_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).uni3_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).uni4_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).uni5_upval + ele_Eme_chi_edu_tbl1_5dt2(ccq).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double totals become label text by implicit conversion.
            maineme_chi_edu_all_val_label5.Text = ele_all_muney_colval
            maineme_chi_edu_all_upval_label5.Text = upup

            ' The plain and inflated totals are stored separately on the same child row.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(ele_all_muney_colval, plan_sel_family_no.Text, sel_fami_pat_no.Text, ele_Eme_chi_edu_tbl1_5dt(0).emergency_pat_no, ele_Eme_chi_edu_tbl1_5dt(0).child_edu_no)

            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(upup, plan_sel_family_no.Text, sel_fami_pat_no.Text, ele_Eme_chi_edu_tbl1_5dt(0).emergency_pat_no, ele_Eme_chi_edu_tbl1_5dt(0).child_edu_no)

            ' ２回目　3回目の計算とデータグリッドとグラフ
            cals.plan_sel_family_no = plan_sel_family_no
            ' The selection controls are given to cals before its calculation runs with this form
            ' passed in.
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub

End Class
