' Recalculates one child's elementary-school cost plan whenever the amount in
' subinc_chi_edu_ele_school_val7 is validated. The handler saves pending edits and re-reads the
' plan, family and inflation rows for the family and pattern chosen in plan_sel_family_no and
' sel_fami_pat_no. It then splits the entered total into six yearly slots. Each slot is stored
' twice through ele_val_up: as a flat amount, and inflated by education_up_per compounded once per
' year. Last, it totals a related row set into two labels and the database, then passes the two
' selection controls to cals before calling subinc_chi_edu_all_cal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain total computed at the end of the Validated handler; the value is written as
    ''' Double-to-String text.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_val_label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Validated event drives the whole recalculation below, so it runs only after focus leaves
    ''' the box with validation passing.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_ele_school_val7 As System.Windows.Forms.TextBox
    Friend WithEvents Eme_chi_edu_tbl4_7TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl4_7TableAdapter
    ''' <summary>
    ''' Shows the inflated total, already rounded to a whole number by the handler.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_upval_label7 As System.Windows.Forms.Label

    Private Sub subinc_chi_edu_ele_school_val7_Validated(sender As System.Object, e As System.EventArgs) Handles subinc_chi_edu_ele_school_val7.Validated
        ' Commits the pending edit and saves the dataset first. The GetData calls below query the
        ' database, so skipping this would make them read the old amount.
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' On empty or non-numeric text TryParse leaves ele_total at 0, and every slot then comes
        ' out as 0.
        Double.TryParse(subinc_chi_edu_ele_school_val7.Text, ele_total)
        'ファイル費項目19番
        Dim eme_chi_edu_dt As moneyDataSet.eme_chi_edu_tbl4_7DataTable = Eme_chi_edu_tbl4_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tbl_dt As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Split on "/" gives year, month and day at indexes 0, 1 and 2, which the age logic relies
        ' on. Item(0) throws if no fam_pat_tbl row exists.
        Dim base_date_str() As String = Split(fam_pat_tbl_dt.Item(0).base_date, "/")
        Dim increase_budget_pay_tbl_dt As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' A percentage per year, so 2 means each later slot grows by a factor of 1.02 per year.
        Dim edu_per As Decimal = increase_budget_pay_tbl_dt.Item(0).education_up_per

        ' The family member is picked by child_edu_fs_no; only its birthday is used, in the
        ' pre-school age step.
        Dim fam_stru_tbl_dt As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_dt.Item(0).child_edu_fs_no)
        Dim mod_ele_val, mod_mid_val As Double
        Dim honts_total_year As Double
        ' The master lookup key is the elementary-school prefix joined to ele_school_mno.
        Dim ele_school_honts As String = "小学校" + eme_chi_edu_dt.Item(0).ele_school_mno
        Dim edu_ele_tbl_dt As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(ele_school_honts)
        Dim ele1_val, mid1_val, high1_val, high2_val, high3_val, high4_val As Double
        Dim ele1_upval, mid1_upval, high1_upval, high2_upval, high3_upval, high4_upval As Double
        ' With no master row nothing further runs, although the save above has already happened.
        If edu_ele_tbl_dt.Rows.Count > 0 Then

            If eme_chi_edu_dt.Item(0).sch_status_mno = "小学校" Then
                If eme_chi_edu_dt.Item(0).sch_status_grade <> 1 Then
                    ' In a later grade the cost is split evenly over the years left, rounded up.
                    ' For example, 600000 with school_age 6 at grade 3 covers 4 years, giving
                    ' 150000 per year.
                    mod_ele_val = Math.Ceiling(ele_total / (edu_ele_tbl_dt.Item(0).school_age - eme_chi_edu_dt.Item(0).sch_status_grade + 1))
                    mod_mid_val = mod_ele_val
                Else
                    ' First grade weights the split by the master's first-year and later-year
                    ' amounts. For example, first 120000, next 100000 and school_age 6 give
                    ' 620000; a total of 620000 then yields 120000 for the first year and 100000
                    ' for each later year.
                    honts_total_year = edu_ele_tbl_dt.Item(0).first_year_money + edu_ele_tbl_dt.Item(0).next_year_money * (edu_ele_tbl_dt.Item(0).school_age - 1)
                    mod_ele_val = Math.Ceiling(ele_total * edu_ele_tbl_dt.Item(0).first_year_money / honts_total_year)
                    mod_mid_val = Math.Ceiling(ele_total * edu_ele_tbl_dt.Item(0).next_year_money / honts_total_year)
                End If
            ElseIf eme_chi_edu_dt.Item(0).sch_status_mno = "大学" Or eme_chi_edu_dt.Item(0).sch_status_mno = "高校" Or eme_chi_edu_dt.Item(0).sch_status_mno = "中学校" Then
                ' Junior high, high school or university status means elementary years are over,
                ' so every slot ends up 0.
                mod_ele_val = 0
                mod_mid_val = mod_ele_val
            Else
                ' Any other status, such as pre-school or empty, uses the same weighted split as
                ' first grade.
                honts_total_year = edu_ele_tbl_dt.Item(0).first_year_money + edu_ele_tbl_dt.Item(0).next_year_money * (edu_ele_tbl_dt.Item(0).school_age - 1)
                mod_ele_val = Math.Ceiling(ele_total * edu_ele_tbl_dt.Item(0).first_year_money / honts_total_year)
                mod_mid_val = Math.Ceiling(ele_total * edu_ele_tbl_dt.Item(0).next_year_money / honts_total_year)
            End If
            ' The exponent starts at 0 for the first filled slot and rises by one per later slot.
            Dim ele_val_pow As Double = 0
            ' Grade g fills the last 7 - g slots, and earlier slots are 0. A grade outside 1 to 6
            ' leaves all slots at 0 unless the pre-school block below sets them.
            If eme_chi_edu_dt.Item(0).sch_status_grade = 6 Then
                ' Grade 6 fills only high4, with exponent 0, so its inflated value equals the flat
                ' value.
                ele1_val = 0
                ele1_upval = 0
                mid1_val = 0
                mid1_upval = 0
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                high3_val = 0
                high3_upval = 0
                ele_val_pow = ele_val_pow
                high4_val = mod_mid_val
                high4_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
            End If
            ' For example, with mod_mid_val 100000 and edu_per 2, high3_upval is 100000 and
            ' high4_upval is 102000.
            If eme_chi_edu_dt.Item(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                mid1_val = 0
                mid1_upval = 0
                high1_val = 0
                high1_upval = 0
                high2_val = 0
                high2_upval = 0
                ele_val_pow = ele_val_pow
                high3_val = mod_mid_val
                high3_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high4_val = mod_mid_val
                high4_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
            End If
            If eme_chi_edu_dt.Item(0).sch_status_grade = 4 Then
                '中学校'
                ele1_val = 0
                ele1_upval = 0
                mid1_val = 0
                mid1_upval = 0
                high1_val = 0
                high1_upval = 0
                ele_val_pow = ele_val_pow
                high2_val = mod_mid_val
                high2_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high3_val = mod_mid_val
                high3_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high4_val = mod_mid_val
                high4_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
            End If
            If eme_chi_edu_dt.Item(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                mid1_val = 0
                mid1_upval = 0
                ele_val_pow = ele_val_pow
                high1_val = mod_mid_val
                high1_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high2_val = mod_mid_val
                high2_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high3_val = mod_mid_val
                high3_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high4_val = mod_mid_val
                high4_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
            End If
            If eme_chi_edu_dt.Item(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0
                ele_val_pow = ele_val_pow
                mid1_val = mod_mid_val
                mid1_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high1_val = mod_mid_val
                high1_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high2_val = mod_mid_val
                high2_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high3_val = mod_mid_val
                high3_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high4_val = mod_mid_val
                high4_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
            End If
            ' Only grade 1 puts mod_ele_val, the first-year share, into ele1; the other grades
            ' fill every slot with mod_mid_val.
            If eme_chi_edu_dt.Item(0).sch_status_grade = 1 Then
                ele_val_pow = ele_val_pow
                ele1_val = mod_ele_val
                ele1_upval = mod_ele_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                mid1_val = mod_mid_val
                mid1_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high1_val = mod_mid_val
                high1_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high2_val = mod_mid_val
                high2_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high3_val = mod_mid_val
                high3_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high4_val = mod_mid_val
                high4_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
            End If
            ' An empty or pre-school status means the child has not started elementary school.
            ' This block runs after the grade blocks and overwrites every slot.
            If eme_chi_edu_dt.Item(0).sch_status_mno <> "小学校" And eme_chi_edu_dt.Item(0).sch_status_mno <> "大学" And eme_chi_edu_dt.Item(0).sch_status_mno <> "高校" And eme_chi_edu_dt.Item(0).sch_status_mno <> "中学校" Then
                '年齢求める
                Dim d7_age_yr As Double
                ' Without a birthday d7_age_yr stays 0, and only the base-date adjustment below
                ' changes it.
                Dim yr As Integer
                If fam_stru_tbl_dt(0).Isfam_birthdayNull = False Then
                    Dim fam_pat_mem_birthya() As String = Split(fam_stru_tbl_dt.Item(0).fam_birthday, "/")
                    ' The parts are strings; the subtraction and the comparisons below depend on
                    ' implicit numeric conversion.
                    d7_age_yr = base_date_str(0) - fam_pat_mem_birthya(0)
                    ' And binds tighter than Or, so this reads as "April 1, or any month before
                    ' April", which adds one year.
                    If fam_pat_mem_birthya(1) = 4 And fam_pat_mem_birthya(2) = 1 Or fam_pat_mem_birthya(1) < 4 Then
                        d7_age_yr = d7_age_yr + 1
                    End If
                End If
                ' A base date on or before April 1 takes one year off, counting age by the year
                ' that starts in April.
                If base_date_str(1) = 4 And base_date_str(2) = 1 Or base_date_str(1) < 4 Then
                    d7_age_yr = d7_age_yr - 1
                End If
                ' The first slot is inflated over the years left until age 7. For example, a
                ' computed age of 5 gives yr 2, so ele1_upval uses exponent 2 and high4 uses
                ' exponent 7.
                yr = 7 - d7_age_yr
                '現在＝7才の時セット
                ele_val_pow = yr
                ele1_val = mod_ele_val
                ele1_upval = mod_ele_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                mid1_val = mod_mid_val
                mid1_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high1_val = mod_mid_val
                high1_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high2_val = mod_mid_val
                high2_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high3_val = mod_mid_val
                high3_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
                ele_val_pow = ele_val_pow + 1
                high4_val = mod_mid_val
                high4_upval = mod_mid_val * (1 + edu_per / 100) ^ ele_val_pow
            End If
            ' Writes all six flat and six inflated slots to the row keyed by family, pattern,
            ' emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele1_val, mid1_val, high1_val, high2_val, high3_val, high4_val, ele1_upval, mid1_upval, high1_upval, high2_upval, high3_upval, high4_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_dt.Item(0).emergency_pat_no, eme_chi_edu_dt.Item(0).child_edu_no)
            '項目７園年度以降 
            Dim kindagarten_nextyear_dt As moneyDataSet.eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7, 4)

            Dim kind_ele_mid_high_uni_house_val As Double
            Dim kind_ele_mid_high_uni_upval As Double
            ' With no rows returned, both totals stay 0 and 0 is still shown and saved.
            If kindagarten_nextyear_dt.Rows.Count > 0 Then

                ' Each pass overwrites both totals instead of adding to them, so only the last row
                ' returned ends up in the labels and the database.
                For i As Integer = 0 To kindagarten_nextyear_dt.Rows.Count - 1

                    ' The plain total is the sum of the five per-school amount columns of the row.
                    kind_ele_mid_high_uni_house_val = kindagarten_nextyear_dt.Item(i).kind_school_val + kindagarten_nextyear_dt.Item(i).ele_school_val + kindagarten_nextyear_dt.Item(i).mid_school_val + kindagarten_nextyear_dt.Item(i).high_school_val + kindagarten_nextyear_dt.Item(i).univ_school_val
                    ' All twenty-four inflated slots are summed and rounded to whole units with
                    ' halves away from zero, so 102000.5 becomes 102001.
                    kind_ele_mid_high_uni_upval = Math.Round(kindagarten_nextyear_dt.Item(i).kind1_upval + kindagarten_nextyear_dt.Item(i).kind2_upval + kindagarten_nextyear_dt.Item(i).kind3_upval + kindagarten_nextyear_dt.Item(i).kind4_upval + kindagarten_nextyear_dt.Item(i).kind5_upval + kindagarten_nextyear_dt.Item(i).kind6_upval + kindagarten_nextyear_dt.Item(i).ele1_upval + kindagarten_nextyear_dt.Item(i).ele2_upval + kindagarten_nextyear_dt.Item(i).ele3_upval _
                     + kindagarten_nextyear_dt.Item(i).ele4_upval + kindagarten_nextyear_dt.Item(i).ele5_upval + kindagarten_nextyear_dt.Item(i).ele6_upval + kindagarten_nextyear_dt.Item(i).mid1_upval + kindagarten_nextyear_dt.Item(i).mid2_upval + kindagarten_nextyear_dt.Item(i).mid3_upval + kindagarten_nextyear_dt.Item(i).high1_upval + kindagarten_nextyear_dt.Item(i).high2_upval + kindagarten_nextyear_dt.Item(i).high3_upval _
                     + kindagarten_nextyear_dt.Item(i).uni1_upval + kindagarten_nextyear_dt.Item(i).uni2_upval + kindagarten_nextyear_dt.Item(i).uni3_upval + kindagarten_nextyear_dt.Item(i).uni4_upval + kindagarten_nextyear_dt.Item(i).uni5_upval + kindagarten_nextyear_dt.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            Me.subinc_chi_edu_all_val_label7.Text = kind_ele_mid_high_uni_house_val
            Me.subinc_chi_edu_all_upval_label7.Text = kind_ele_mid_high_uni_upval
            ' The plain total and the inflated total are saved by separate queries against the
            ' same four-part key used by ele_val_up.
            Eme_chi_edu_tblTableAdapter.all_val_up(kind_ele_mid_high_uni_house_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_dt.Item(0).emergency_pat_no, eme_chi_edu_dt.Item(0).child_edu_no)

            Eme_chi_edu_tblTableAdapter.upall_val_up(kind_ele_mid_high_uni_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_dt.Item(0).emergency_pat_no, eme_chi_edu_dt.Item(0).child_edu_no)
            ' cals receives references to the two selection controls, not their text, before
            ' subinc_chi_edu_all_cal is given the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
