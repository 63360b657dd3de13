' Recalculates one child's emergency-fund education cost schedule after either of two text boxes
' passes validation: the elementary-school amount box ending in 8 or the middle-school amount box
' ending in 2. Each handler first commits the bound edit and saves the dataset. It then reads the
' plan's base date, the yearly education inflation rate, the child's birthday and a school master
' row, and splits the entered total into per-year amounts. Those amounts fill year slots, each
' paired with a value compounded by inflation for the years until that slot, and are written back
' through the table adapter. The handler then reloads the record, sums every school stage into a
' plain total and an inflated total, shows both in labels, stores them, and passes the form to
' cals. Both handlers take the selection from plan_sel_family_no and sel_fami_pat_no, which must
' hold integers.
Imports Microsoft.Office.Interop
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain total of all school stages for the record handled by the elementary-school
    ''' handler; it is set from all_val.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_val_label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Elementary-school total typed by the user; its Validated event runs the first handler, and
    ''' text that does not parse as a Double counts as 0.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_ele_school_val8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Middle-school total typed by the user; its Validated event runs the second handler.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_mid_school_val2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the eme_chi_edu_tbl1_8 rows for the selected family and pattern; the first handler
    ''' uses only row 0 for status, grade, master codes and keys.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl1_8TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl1_8TableAdapter
    ''' <summary>
    ''' Shows the inflation-adjusted total, rounded to whole units, from all_upval.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_upval_label8 As System.Windows.Forms.Label

    '-------------------------------------------------------------------------
    '非常事態時対応費用 子供の教育費 小学校 計算更新処理 2015.5.4
    'オブジェクト複数回インスタンスする汚い記述を訂正しました2015.5.4
    '-------------------------------------------------------------------------
    Private Sub maineme_chi_edu_ele_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_val8.Validated

        '入力テーブル更新
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        ' EndEdit and UpdateAll must run first so the typed value is saved before the GetData
        ' calls below read the tables again; without them the calculation would use the previous
        ' value.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' The TryParse result is ignored, so empty or non-numeric text leaves ele_school_val at 0.
        Double.TryParse(maineme_chi_edu_ele_school_val8.Text, ele_school_val)


        '非常事態対応用費子どもの教育費を取得
        Dim emechieduDt As moneyDataSet.eme_chi_edu_tbl1_8DataTable
        ' Every lookup below indexes row 0 without a check, so each query must return a row or an
        ' IndexOutOfRangeException ends the handler after the save has already happened; CInt also
        ' throws if a selection box is not numeric.
        emechieduDt = Eme_chi_edu_tbl1_8TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '家族構成親データテーブル1件取得（親誕生日）
        Dim fampatDt As moneyDataSet.fam_pat_tblDataTable
        ' base_date is split on "/" and its parts are used by position as year, month and day in
        ' the year arithmetic below.
        fampatDt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim bases() As String
        'base_date
        bases = Split(fampatDt(0).base_date, "/")
        '予算の元データテーブル取得
        Dim incpayDt As moneyDataSet.increase_budget_pay_tblDataTable
        incpayDt = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim edu_up_per As Decimal
        ' Percent per year, e.g. 2 means 2%; it is Decimal, but the ^ operator below works in
        ' Double.
        edu_up_per = incpayDt(0).education_up_per

        Dim fam_stru_dt As moneyDataSet.fam_stru_tblDataTable
        ' Picks the child's family-structure row through child_edu_fs_no, for its birthday.
        fam_stru_dt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), emechieduDt(0).child_edu_fs_no)

        Dim sho As String

        ' The master key is the stage name joined to the school type code.
        sho = "小学校" & emechieduDt(0).ele_school_mno

        Dim ele_born As Double
        Dim mid_born As Double
        Dim tou1 As Double
        Dim edumstDt As moneyDataSet.edu_mstDataTable
        edumstDt = Edu_mstTableAdapter.GetData(sho)
        ' With no matching master row nothing below runs, so the slots and totals keep their
        ' stored values.
        If edumstDt.Rows.Count > 0 Then

            ' ele_born becomes the first slot's amount and mid_born the amount for each later
            ' slot.
            If emechieduDt(0).sch_status_mno = "小学校" Then
                If emechieduDt(0).sch_status_grade <> 1 Then
                    ' Mid-course, the total is spread evenly over the years left, rounded up:
                    ' 600000 with school_age 6 and grade 3 gives 4 years and 150000 each.
                    ele_born = Ceiling(ele_school_val / (edumstDt(0).school_age - emechieduDt(0).sch_status_grade + 1))
                    mid_born = ele_born
                Else
                    ' Grade 1 is weighted by the master costs: first_year_money 200,
                    ' next_year_money 100 and school_age 6 give tou1 700, so 700000 splits into
                    ' 200000 and 100000. Ceiling can make the slots sum slightly above the total.
                    tou1 = edumstDt(0).first_year_money + edumstDt(0).next_year_money * (edumstDt(0).school_age - 1)
                    ele_born = Ceiling(ele_school_val * edumstDt(0).first_year_money / tou1)
                    mid_born = Ceiling(ele_school_val * edumstDt(0).next_year_money / tou1)
                End If

            ElseIf emechieduDt(0).sch_status_mno = "大学" Or emechieduDt(0).sch_status_mno = "高校" Or emechieduDt(0).sch_status_mno = "中学校" Then
                ' A child already past elementary school has nothing left to pay here, so every
                ' slot is 0.
                ele_born = 0
                mid_born = ele_born
            Else
                ' Any other status, empty and 幼稚園 included, uses the grade-1 weighting because the
                ' whole course is still ahead.
                tou1 = edumstDt(0).first_year_money + edumstDt(0).next_year_money * (edumstDt(0).school_age - 1)
                ele_born = Ceiling(ele_school_val * edumstDt(0).first_year_money / tou1)
                mid_born = Ceiling(ele_school_val * edumstDt(0).next_year_money / tou1)
            End If

            ' plus_grade is the number of years from now to a slot and is the exponent of the
            ' inflation factor.
            Dim plus_grade As Double
            plus_grade = 0
            ' All twelve are Double and start at 0; a grade outside 1 to 6 leaves them 0 unless
            ' the kindergarten block below fills them.
            Dim sch_val1_7, sch_val2_7, sch_val3_7, sch_val4_7, sch_val5_7, sch_val6_7, upsch_val1_7, upsch_val2_7, upsch_val3_7, upsch_val4_7, upsch_val5_7, upsch_val6_7 As Double


            ' For grade g, slots before g get 0 and slots g to 6 get mid_born, inflated by (1 +
            ' edu_up_per/100)^(slot − g); these blocks test the grade only, not the status.
            If emechieduDt(0).sch_status_grade = 6 Then
                sch_val1_7 = 0
                upsch_val1_7 = 0
                sch_val2_7 = 0
                upsch_val2_7 = 0
                sch_val3_7 = 0
                upsch_val3_7 = 0
                sch_val4_7 = 0
                upsch_val4_7 = 0
                sch_val5_7 = 0
                upsch_val5_7 = 0
                plus_grade = plus_grade + 0
                sch_val6_7 = mid_born
                ' Exponent 0: the current year is not inflated.
                upsch_val6_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If

            If emechieduDt(0).sch_status_grade = 5 Then
                sch_val1_7 = 0
                upsch_val1_7 = 0
                sch_val2_7 = 0
                upsch_val2_7 = 0
                sch_val3_7 = 0
                upsch_val3_7 = 0
                sch_val4_7 = 0
                upsch_val4_7 = 0
                plus_grade = plus_grade + 0
                sch_val5_7 = mid_born
                upsch_val5_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val6_7 = mid_born
                ' E.g. rate 2 and mid_born 100000 give 100000 for slot 5 and 102000 for slot 6.
                upsch_val6_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If
            If emechieduDt(0).sch_status_grade = 4 Then
                sch_val1_7 = 0
                upsch_val1_7 = 0
                sch_val2_7 = 0
                upsch_val2_7 = 0
                sch_val3_7 = 0
                upsch_val3_7 = 0
                plus_grade = plus_grade + 0
                sch_val4_7 = mid_born
                upsch_val4_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val5_7 = mid_born
                upsch_val5_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val6_7 = mid_born
                upsch_val6_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If
            If emechieduDt(0).sch_status_grade = 3 Then
                sch_val1_7 = 0
                upsch_val1_7 = 0
                sch_val2_7 = 0
                upsch_val2_7 = 0
                plus_grade = plus_grade + 0
                sch_val3_7 = mid_born
                upsch_val3_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val4_7 = mid_born
                upsch_val4_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val5_7 = mid_born
                upsch_val5_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val6_7 = mid_born
                upsch_val6_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If
            If emechieduDt(0).sch_status_grade = 2 Then
                sch_val1_7 = 0
                upsch_val1_7 = 0
                plus_grade = plus_grade + 0
                sch_val2_7 = mid_born
                upsch_val2_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val3_7 = mid_born
                upsch_val3_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val4_7 = mid_born
                upsch_val4_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val5_7 = mid_born
                upsch_val5_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val6_7 = mid_born
                upsch_val6_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If
            ' Only grade 1 puts ele_born in slot 1, matching the weighted split above.
            If emechieduDt(0).sch_status_grade = 1 Then
                plus_grade = plus_grade + 0
                sch_val1_7 = ele_born
                upsch_val1_7 = (1 + edu_up_per / 100) ^ (plus_grade) * ele_born
                plus_grade = plus_grade + 1
                sch_val2_7 = mid_born
                upsch_val2_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val3_7 = mid_born
                upsch_val3_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born

                plus_grade = plus_grade + 1
                sch_val4_7 = mid_born
                upsch_val4_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val5_7 = mid_born
                upsch_val5_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val6_7 = mid_born
                upsch_val6_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If

            ' Runs after the grade blocks and overwrites all six slots when the child has no
            ' school status yet or is in 幼稚園.
            If emechieduDt(0).sch_status_mno = "" Or emechieduDt(0).sch_status_mno = "幼稚園" Then
                '子供の入学年数の残年数より算出する
                Dim nokori As Double
                ' Starts from base year minus birth year; a birthday from January 1 to April 1
                ' adds one year, since the test reads (April and day 1) or month before April.
                If Not fam_stru_dt(0).Isfam_birthdayNull Then
                    Dim strs() As String
                    strs = Split(fam_stru_dt(0).fam_birthday, "/")
                    nokori = CDbl(bases(0)) - CDbl(strs(0))

                    If CDbl(strs(1)) = 4 And CDbl(strs(2)) = 1 Or CDbl(strs(1)) < 4 Then
                        nokori = nokori + 1
                    End If

                End If
                ' A base date from January 1 to April 1 removes one year; with a null birthday
                ' nokori starts at 0, so only this step can change it.
                If CDbl(bases(1)) = 4 And CDbl(bases(2)) = 1 Or CDbl(bases(1)) < 4 Then
                    nokori = nokori - 1
                End If
                Dim tyu As Integer
                ' E.g. base 2015/05/04 and birthday 2011/06/10 give nokori 4 and tyu 3, so slot 1
                ' is inflated 3 years and slot 6 eight years; birthday 2011/03/10 gives nokori 5
                ' and tyu 2.
                tyu = 7 - nokori
                plus_grade = tyu
                sch_val1_7 = ele_born
                upsch_val1_7 = (1 + edu_up_per / 100) ^ (plus_grade) * ele_born
                plus_grade = plus_grade + 1
                sch_val2_7 = mid_born
                upsch_val2_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val3_7 = mid_born
                upsch_val3_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born

                plus_grade = plus_grade + 1
                sch_val4_7 = mid_born
                upsch_val4_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val5_7 = mid_born
                upsch_val5_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val6_7 = mid_born
                upsch_val6_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born

            End If
            ' Stores six plain and six inflated slot values for the row keyed by plan, pattern,
            ' emergency_pat_no and child_edu_no; this must come before the reload so the totals
            ' include them.
            Eme_chi_edu_tblTableAdapter.ele_val_up(sch_val1_7, sch_val2_7, sch_val3_7, sch_val4_7, sch_val5_7, sch_val6_7, upsch_val1_7, upsch_val2_7, upsch_val3_7, upsch_val4_7, upsch_val5_7, upsch_val6_7, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), emechieduDt(0).emergency_pat_no, emechieduDt(0).child_edu_no)

            Dim emechieduDt2 As moneyDataSet.eme_chi_edu_tblDataTable
            ' The literals 8 and 1 select the record that is reloaded for the totals.
            emechieduDt2 = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 8, 1)
            Dim all_val As Double
            Dim all_upval As Double
            Dim k As Integer

            If emechieduDt2.Rows.Count > 0 Then
                ' Each pass overwrites all_val and all_upval, so only the last row's sums remain;
                ' with no rows both stay 0.
                For k = 0 To emechieduDt2.Rows.Count - 1

                    all_val = emechieduDt2(k).kind_school_val + emechieduDt2(k).ele_school_val + emechieduDt2(k).mid_school_val + emechieduDt2(k).high_school_val + emechieduDt2(k).univ_school_val
                    ' Adds all 24 inflated slot columns across the stages and rounds halves away
                    ' from zero, e.g. 1234.5 becomes 1235.
                    all_upval = Round(emechieduDt2(k).kind1_upval + emechieduDt2(k).kind2_upval + emechieduDt2(k).kind3_upval + emechieduDt2(k).kind4_upval + emechieduDt2(k).kind5_upval + emechieduDt2(k).kind6_upval + emechieduDt2(k).ele1_upval + emechieduDt2(k).ele2_upval + emechieduDt2(k).ele3_upval + emechieduDt2(k).ele4_upval + emechieduDt2(k).ele5_upval + emechieduDt2(k).ele6_upval + emechieduDt2(k).mid1_upval + emechieduDt2(k).mid2_upval + emechieduDt2(k).mid3_upval + emechieduDt2(k).high1_upval + emechieduDt2(k).high2_upval + emechieduDt2(k).high3_upval + emechieduDt2(k).uni1_upval + emechieduDt2(k).uni2_upval + emechieduDt2(k).uni3_upval + emechieduDt2(k).uni4_upval + emechieduDt2(k).uni5_upval + emechieduDt2(k).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            ' The Doubles convert to text implicitly for display.
            Me.maineme_chi_edu_all_val_label8.Text = all_val
            Me.maineme_chi_edu_all_upval_label8.Text = all_upval
            ' The two totals are stored by separate updates after the slot update.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), emechieduDt(0).emergency_pat_no, emechieduDt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), emechieduDt(0).emergency_pat_no, emechieduDt(0).child_edu_no)

            '合計入れたら
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            ' cals gets the form's selection boxes before the form itself, and this must run only
            ' after both totals are stored.
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub
    '-------------------------------------------------------------------------
    '非常事態時対応費用 子供の教育費 中学校 計算更新処理 2015.5.4
    'オブジェクト複数回インスタンスする汚い記述を訂正しました2015.5.4
    '-------------------------------------------------------------------------
    Private Sub maineme_chi_edu_mid_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_mid_school_val2.Validated

        '入力テーブル更新
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        ' The same save-before-read order applies, here through the tbl1_2 binding source.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_school_val As Double
        ' Text that does not parse leaves mid_school_val at 0.
        Double.TryParse(maineme_chi_edu_mid_school_val2.Text, mid_school_val)


        '非常事態対応用費子どもの教育費を取得
        Dim emechieduDt As moneyDataSet.eme_chi_edu_tbl1_2DataTable
        ' Row 0 of this table and of each lookup below must exist, or the handler throws after the
        ' save.
        emechieduDt = Eme_chi_edu_tbl1_2TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        '家族構成親データテーブル1件取得（親誕生日）
        Dim fampatDt As moneyDataSet.fam_pat_tblDataTable
        fampatDt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim bases() As String
        'base_date
        bases = Split(fampatDt(0).base_date, "/")
        '予算の元データテーブル取得
        Dim incpayDt As moneyDataSet.increase_budget_pay_tblDataTable
        incpayDt = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim edu_up_per As Decimal
        edu_up_per = incpayDt(0).education_up_per

        Dim fam_stru_dt As moneyDataSet.fam_stru_tblDataTable
        fam_stru_dt = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), emechieduDt(0).child_edu_fs_no)

        Dim sho As String

        ' The master key is 中学校 joined to mid_school_mno; with no match the handler stops after
        ' the lookup.
        sho = "中学校" & emechieduDt(0).mid_school_mno

        Dim ele_born As Double
        Dim mid_born As Double
        Dim tou1 As Double
        Dim edumstDt As moneyDataSet.edu_mstDataTable
        edumstDt = Edu_mstTableAdapter.GetData(sho)
        If edumstDt.Rows.Count > 0 Then

            If emechieduDt(0).sch_status_mno = "中学校" Then
                If emechieduDt(0).sch_status_grade <> 1 Then
                    ' Mid-course even split, rounded up: 300000 with school_age 3 and grade 2
                    ' gives 2 years and 150000 each.
                    ele_born = Ceiling(mid_school_val / (edumstDt(0).school_age - emechieduDt(0).sch_status_grade + 1))
                    mid_born = ele_born
                Else
                    tou1 = edumstDt(0).first_year_money + edumstDt(0).next_year_money * (edumstDt(0).school_age - 1)
                    ele_born = Ceiling(mid_school_val * edumstDt(0).first_year_money / tou1)
                    mid_born = Ceiling(mid_school_val * edumstDt(0).next_year_money / tou1)
                End If


            ElseIf emechieduDt(0).sch_status_mno = "大学" Or emechieduDt(0).sch_status_mno = "高校" Then
                ' A child in 高校 or 大学 has nothing left to pay here; 小学校 falls to the weighted
                ' branch below.
                ele_born = 0
                mid_born = ele_born
            Else
                ' First-year weighting: first_year_money 150, next_year_money 100 and school_age 3
                ' give tou1 350, so 350000 splits into 150000 and 100000.
                tou1 = edumstDt(0).first_year_money + edumstDt(0).next_year_money * (edumstDt(0).school_age - 1)
                ele_born = Ceiling(mid_school_val * edumstDt(0).first_year_money / tou1)
                mid_born = Ceiling(mid_school_val * edumstDt(0).next_year_money / tou1)
            End If

            Dim plus_grade As Double
            plus_grade = 0
            ' Three slots starting at 0; a grade outside 1 to 3 leaves them 0 unless the block
            ' below fills them.
            Dim sch_val1_7, sch_val2_7, sch_val3_7, upsch_val1_7, upsch_val2_7, upsch_val3_7 As Double


            ' Same pattern as the elementary blocks: slots before the grade get 0, and later slots
            ' get mid_born inflated from exponent 0 upward.
            If emechieduDt(0).sch_status_grade = 3 Then
                sch_val1_7 = 0
                upsch_val1_7 = 0
                sch_val2_7 = 0
                upsch_val2_7 = 0
                plus_grade = plus_grade + 0
                sch_val3_7 = mid_born
                upsch_val3_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If
            If emechieduDt(0).sch_status_grade = 2 Then
                sch_val1_7 = 0
                upsch_val1_7 = 0
                plus_grade = plus_grade + 0
                sch_val2_7 = mid_born
                upsch_val2_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val3_7 = mid_born
                upsch_val3_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If

            ' Only grade 1 puts ele_born in slot 1.
            If emechieduDt(0).sch_status_grade = 1 Then
                plus_grade = plus_grade + 0
                sch_val1_7 = ele_born
                upsch_val1_7 = (1 + edu_up_per / 100) ^ (plus_grade) * ele_born
                plus_grade = plus_grade + 1
                sch_val2_7 = mid_born
                upsch_val2_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born

                plus_grade = plus_grade + 1
                sch_val3_7 = mid_born
                upsch_val3_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If
            ' Runs after the grade blocks, so for a child not yet in middle school it overwrites
            ' anything they set from an elementary grade.
            If emechieduDt(0).sch_status_mno = "" Or emechieduDt(0).sch_status_mno = "幼稚園" Or emechieduDt(0).sch_status_mno = "小学校" Then
                '子供の入学年数の残年数より算出する
                Dim nokori As Double
                If Not fam_stru_dt(0).Isfam_birthdayNull Then
                    Dim strs() As String
                    strs = Split(fam_stru_dt(0).fam_birthday, "/")
                    nokori = CDbl(bases(0)) - CDbl(strs(0))

                    ' As in the first handler, a birthday from January 1 to April 1 adds one year.
                    If CDbl(strs(1)) = 4 And CDbl(strs(2)) = 1 Or CDbl(strs(1)) < 4 Then
                        nokori = nokori + 1
                    End If

                End If
                ' A base date from January 1 to April 1 removes one year.
                If CDbl(bases(1)) = 4 And CDbl(bases(2)) = 1 Or CDbl(bases(1)) < 4 Then
                    nokori = nokori - 1
                End If
                Dim tyu As Integer
                ' Offset 13 instead of 7: base 2015/05/04 and birthday 2009/06/10 give nokori 6
                ' and tyu 7, so slot 1 is inflated 7 years.
                tyu = 13 - nokori
                plus_grade = tyu
                sch_val1_7 = ele_born
                upsch_val1_7 = (1 + edu_up_per / 100) ^ (plus_grade) * ele_born
                plus_grade = plus_grade + 1
                sch_val2_7 = mid_born
                upsch_val2_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
                plus_grade = plus_grade + 1
                sch_val3_7 = mid_born
                upsch_val3_7 = (1 + edu_up_per / 100) ^ (plus_grade) * mid_born
            End If
            ' Stores three plain and three inflated values before the reload below.
            Eme_chi_edu_tblTableAdapter.mid_val_up(sch_val1_7, sch_val2_7, sch_val3_7, upsch_val1_7, upsch_val2_7, upsch_val3_7, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), emechieduDt(0).emergency_pat_no, emechieduDt(0).child_edu_no)


            Dim emechieduDt2 As moneyDataSet.eme_chi_edu_tblDataTable
            ' The literals 2 and 1 select the reloaded record.
            emechieduDt2 = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 2, 1)
            Dim all_val As Double
            Dim all_upval As Double
            Dim k As Integer

            If emechieduDt2.Rows.Count > 0 Then
                ' Only the last row's sums survive the loop; with no rows both totals stay 0.
                For k = 0 To emechieduDt2.Rows.Count - 1

                    all_val = emechieduDt2(k).kind_school_val + emechieduDt2(k).ele_school_val + emechieduDt2(k).mid_school_val + emechieduDt2(k).high_school_val + emechieduDt2(k).univ_school_val
                    all_upval = Round(emechieduDt2(k).kind1_upval + emechieduDt2(k).kind2_upval + emechieduDt2(k).kind3_upval + emechieduDt2(k).kind4_upval + emechieduDt2(k).kind5_upval + emechieduDt2(k).kind6_upval + emechieduDt2(k).ele1_upval + emechieduDt2(k).ele2_upval + emechieduDt2(k).ele3_upval + emechieduDt2(k).ele4_upval + emechieduDt2(k).ele5_upval + emechieduDt2(k).ele6_upval + emechieduDt2(k).mid1_upval + emechieduDt2(k).mid2_upval + emechieduDt2(k).mid3_upval + emechieduDt2(k).high1_upval + emechieduDt2(k).high2_upval + emechieduDt2(k).high3_upval + emechieduDt2(k).uni1_upval + emechieduDt2(k).uni2_upval + emechieduDt2(k).uni3_upval + emechieduDt2(k).uni4_upval + emechieduDt2(k).uni5_upval + emechieduDt2(k).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            ' The labels ending in 2 show this record's totals.
            Me.maineme_chi_edu_all_val_label2.Text = all_val
            Me.maineme_chi_edu_all_upval_label2.Text = all_upval
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), emechieduDt(0).emergency_pat_no, emechieduDt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), emechieduDt(0).emergency_pat_no, emechieduDt(0).child_edu_no)

            '合計入れたら
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            ' Runs only after both totals are stored, with the selection boxes copied first.
            cals.maineme_chi_edu_all_cal(Me)

        End If
    End Sub

End Class
