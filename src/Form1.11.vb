' Recomputes the private middle-school cost plan when the amount boxes numbered 7 or 8 pass
' validation. Each handler saves pending edits. It then reads the child's education row, the
' pattern's base date, the education increase rate, a birthday and a school master row, and splits
' the entered total into a first-year amount and a per-later-year amount. Those amounts are raised
' by the increase rate for the years until each middle-school year and written through mid_val_up.
' The totals are then recalculated, shown, stored and passed to cals.chi_edu_all_cal. The two
' handlers differ only in their numbered controls, adapters and the number given to the totals
' query.
Imports System
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Amount box numbered 7; every validated edit here rewrites the stored middle-school values
    ''' through the handler below.
    ''' </summary>
    Friend WithEvents chi_edu_mid_school_val7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Counterpart numbered 8, handled by chi_edu_mid_school_val8_Validated with identical steps.
    ''' </summary>
    Friend WithEvents chi_edu_mid_school_val8 As System.Windows.Forms.TextBox

#Region "Controlフィールドの値による計算処理"
#Region "＜教育関係費の計算＞私立中学校費"
    ''' <summary>
    ''' Order matters: the bound edit is committed and saved before any query, so each GetData call
    ''' below sees the value just entered. Every lookup converts plan_sel_family_no and
    ''' sel_fami_pat_no with CInt, so both must hold integers.
    ''' </summary>
    Private Sub chi_edu_mid_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_val7.Validated
        'バインディングソースの変更を確定
        Child_edu_tbl7BindingSource.EndEdit()
        '子供情報データを全取得。
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim child_edu_tbl As MoneyDataSet.child_edu_tbl7DataTable
        ' Only row 0 is used, so the query must return at least one row for the selected family
        ' and pattern, or indexing throws.
        child_edu_tbl = Me.Child_edu_tbl7TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        'パターン情報から計画年月を取得
        Dim fam_pat_tbls As MoneyDataSet.fam_pat_tblDataTable
        fam_pat_tbls = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' base_date is expected as year/month/day separated by slashes; the three parts are later
        ' read with CDbl as year, month and day.
        Dim planning_date As String = fam_pat_tbls(0).base_date
        Dim planning_year() As String = Split(planning_date, "/")

        '増加率を取得
        Dim increase_per As MoneyDataSet.increase_budget_pay_tblDataTable
        increase_per = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' edu_per is a percentage: a value of 2 makes each further year a factor of 1.02.
        Dim edu_per As Decimal = increase_per(0).education_up_per

        '家族情報から生年月を取得
        Dim fam_strus As MoneyDataSet.fam_stru_tblDataTable
        ' child_edu_fs_no picks the family member whose birthday drives the age calculation
        ' further down.
        fam_strus = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_fs_no)

        Dim one_mon_val, total_money, first_year_risval1, first_year_risval2 As Double

        '中学卒業年の通過年度数を検索(父での近似)
        Dim search_edu_mst As String = "中学校" + child_edu_tbl(0).mid_school_mno
        Dim edu_mst As MoneyDataSet.edu_mstDataTable
        ' The master row found for the fixed prefix joined with mid_school_mno supplies
        ' school_age, first_year_money and next_year_money, which shape the split of the entered
        ' total.
        edu_mst = Me.Edu_mstTableAdapter.GetData(search_edu_mst)

        ' These Doubles start at 0, so any year value a branch below leaves unassigned is written
        ' as 0 by mid_val_up.
        Dim first_year_val, next_year_val, kind1_val, kind2_val, kind3_val, kind4_val, loop_year_down, max_loop_year_down As Double
        ' Without a master row nothing is recomputed or stored, although the save above has
        ' already happened.
        If edu_mst.Rows.Count > 0 Then  'データが取得出来ているならば
            ' An empty or non-numeric entry counts as 0.
            Dim mid_school_input As Double = 0
            If IsNumeric(chi_edu_mid_school_val7.Text) Then mid_school_input = CDbl(chi_edu_mid_school_val7.Text)
            '一カ月分の額を設定
            If child_edu_tbl(0).sch_status_mno = "中学校" Then
                If child_edu_tbl(0).sch_status_grade <> 1 Then
                    ' Past the first grade the input is spread evenly over the remaining years,
                    ' the current one included. With school_age 3 and grade 2 the divisor is 2, so
                    ' 1000 gives 500, used for both amounts.
                    one_mon_val = Math.Ceiling(mid_school_input / Convert.ToDouble(edu_mst(0).school_age - child_edu_tbl(0).sch_status_grade + 1))
                    first_year_risval1 = one_mon_val
                Else
                    ' The input is split in proportion to the master's yearly amounts. With
                    ' first_year_money 400, next_year_money 300 and school_age 3, total_money is
                    ' 1000, so an input of 1000 gives 400 for the first year and 300 per later
                    ' year. Math.Ceiling rounds each share up.
                    total_money = (Convert.ToDouble(edu_mst(0).first_year_money + (edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))))
                    one_mon_val = Math.Ceiling(mid_school_input * Convert.ToDouble(edu_mst(0).first_year_money) / total_money)
                    first_year_risval1 = Math.Ceiling(mid_school_input * Convert.ToDouble(edu_mst(0).next_year_money) / total_money)
                End If
            ElseIf child_edu_tbl(0).sch_status_mno = "大学" Or child_edu_tbl(0).sch_status_mno = "高校" Then
                ' A status of high school or university leaves no middle-school cost, so both
                ' amounts are zero.
                one_mon_val = 0
                first_year_risval1 = one_mon_val
            Else
                ' Every other status, including those before middle school, uses the same
                ' proportional split as first grade.
                total_money = (Convert.ToDouble(edu_mst(0).first_year_money + (edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))))
                one_mon_val = Math.Ceiling(mid_school_input * Convert.ToDouble(edu_mst(0).first_year_money) / total_money)
                first_year_risval1 = Math.Ceiling(mid_school_input * Convert.ToDouble(edu_mst(0).next_year_money) / total_money)
            End If
            'アップ額(1～6年目初期値設定)
            max_loop_year_down = 0
            ' The exponent counts years after the plan's base year. In third grade only year three
            ' remains and falls in the base year, so kind4_val equals kind3_val and all earlier
            ' values are zero.
            If child_edu_tbl(0).sch_status_grade = 3 Then
                first_year_val = 0
                next_year_val = 0
                kind1_val = 0
                kind2_val = 0
                max_loop_year_down = max_loop_year_down
                kind3_val = first_year_risval1
                kind4_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
            End If
            ' Second grade: year two is at exponent 0 and year three at exponent 1. With 500 and
            ' edu_per 2, kind2_val is 500 and kind4_val is 510.
            If child_edu_tbl(0).sch_status_grade = 2 Then
                first_year_val = 0
                next_year_val = 0
                max_loop_year_down = max_loop_year_down
                kind1_val = first_year_risval1
                kind2_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
                max_loop_year_down += 1
                kind3_val = first_year_risval1
                kind4_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
            End If
            ' First grade: the three years use exponents 0, 1 and 2. With 300 and edu_per 2,
            ' kind4_val is 300 × 1.0404 = 312.12.
            If child_edu_tbl(0).sch_status_grade = 1 Then
                max_loop_year_down = max_loop_year_down
                first_year_val = one_mon_val
                next_year_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * one_mon_val
                max_loop_year_down += 1
                kind1_val = first_year_risval1
                kind2_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
                max_loop_year_down += 1
                kind3_val = first_year_risval1
                kind4_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
            End If

            ' A status that is empty, pre-school or elementary school overrides the grade-based values
            ' above, because inflation must start from the years still to go before middle school.
            If child_edu_tbl(0).sch_status_mno = "" Or child_edu_tbl(0).sch_status_mno = "幼稚園" Or child_edu_tbl(0).sch_status_mno = "小学校" Then
                ' this_year starts at 0. Without a birthday it stays 0, or becomes −1 after the
                ' base-date check, giving an exponent of 13 or 14.
                Dim this_year As Double
                If Not fam_strus(0).Isfam_birthdayNull Then
                    Dim birthday As String = fam_strus(0).fam_birthday
                    Dim birthdat_split() As String = Split(birthday, "/")
                    ' The year difference becomes a school-year age: a birth in January to March,
                    ' or on April 1, counts one year more.
                    this_year = CDbl(planning_year(0)) - CDbl(birthdat_split(0))
                    If (CDbl(birthdat_split(1)) = 4 And CDbl(birthdat_split(2)) = 1) Or CDbl(birthdat_split(1)) < 4 Then
                        this_year += 1
                    End If
                End If
                ' A base date before April 2 lies in the previous school year, so one year is
                ' taken off.
                If (CDbl(planning_year(1)) = 4 And CDbl(planning_year(2)) = 1) Or CDbl(planning_year(1)) < 4 Then
                    this_year -= 1
                End If
                ' Years until middle-school entry. Take a birth year 9 below the planning year,
                ' birth month 5 and planning month 6. Then this_year is 9 and year one uses
                ' exponent 4, year two 5 and year three 6.
                loop_year_down = 13 - this_year
                max_loop_year_down = loop_year_down
                first_year_val = one_mon_val
                next_year_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * one_mon_val
                max_loop_year_down += 1
                kind1_val = first_year_risval1
                kind2_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
                max_loop_year_down += 1
                kind3_val = first_year_risval1
                kind4_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
            End If
            ' Arguments are the three raw amounts (years one, two, three), then the three inflated
            ' ones, keyed by family, pattern and child_edu_no.
            Me.Child_edu_tblTableAdapter.mid_val_up(first_year_val, kind1_val, kind3_val, next_year_val, kind2_val, kind4_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(child_edu_tbl(0).child_edu_no))

            '全体額再計算
            Dim child_edu_al_val_tbls As MoneyDataSet.child_edu_tblDataTable
            ' The 7 selects the rows for this number; the other handler passes 8.
            child_edu_al_val_tbls = Me.Child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 7)
            Dim all_val As Double
            Dim all_up_val As Double
            If child_edu_al_val_tbls.Rows.Count > 0 Then
                Dim row_num As Integer = child_edu_al_val_tbls.Rows.Count - 1
                Dim ii As Integer
                ' Each pass reassigns both totals, so the values left after the loop come from the
                ' last row returned. With no rows both stay 0.
                For ii = 0 To row_num
                    all_val = child_edu_al_val_tbls(ii).kind_school_val + child_edu_al_val_tbls(ii).ele_school_val + child_edu_al_val_tbls(ii).mid_school_val + child_edu_al_val_tbls(ii).high_school_val + child_edu_al_val_tbls(ii).univ_school_val
                    ' The 24 yearly increments are summed and rounded to a whole number half away
                    ' from zero, so 12.5 becomes 13.
                    all_up_val = Convert.ToDouble(Math.Round(child_edu_al_val_tbls(ii).kind1_upval + child_edu_al_val_tbls(ii).kind2_upval + child_edu_al_val_tbls(ii).kind3_upval + child_edu_al_val_tbls(ii).kind4_upval + child_edu_al_val_tbls(ii).kind5_upval + child_edu_al_val_tbls(ii).kind6_upval + child_edu_al_val_tbls(ii).ele1_upval + child_edu_al_val_tbls(ii).ele2_upval + child_edu_al_val_tbls(ii).ele3_upval + child_edu_al_val_tbls(ii).ele4_upval + child_edu_al_val_tbls(ii).ele5_upval + child_edu_al_val_tbls(ii).ele6_upval + child_edu_al_val_tbls(ii).mid1_upval + child_edu_al_val_tbls(ii).mid2_upval + child_edu_al_val_tbls(ii).mid3_upval + child_edu_al_val_tbls(ii).high1_upval + child_edu_al_val_tbls(ii).high2_upval + child_edu_al_val_tbls(ii).high3_upval + child_edu_al_val_tbls(ii).uni1_upval + child_edu_al_val_tbls(ii).uni2_upval + child_edu_al_val_tbls(ii).uni3_upval + child_edu_al_val_tbls(ii).uni4_upval + child_edu_al_val_tbls(ii).uni5_upval + child_edu_al_val_tbls(ii).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If

            ' The Doubles reach the labels through implicit conversion to text.
            Me.chi_edu_all_val_label7.Text = all_val
            Me.chi_edu_all_upval_label7.Text = all_up_val
            ' Both totals are stored under the same child_edu_no that mid_val_up just updated.
            Me.Child_edu_tblTableAdapter.all_val_up(all_val, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), CInt(child_edu_tbl(0).child_edu_no))
            Me.Child_edu_tblTableAdapter.upall_val_up(all_up_val, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), CInt(child_edu_tbl(0).child_edu_no))
            ' cals gets the form's selection controls before chi_edu_all_cal runs, so it reads the
            ' same family and pattern.
            cals.plan_sel_family_no = Me.plan_sel_family_no    '計画管理表 (Form1で定義)のコントロールに値を設定している
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub
#End Region

#Region "＜教育関係費の計算＞私立中学校費"
    ''' <summary>
    ''' Same calculation as the handler numbered 7, using the 8-numbered binding source, adapter,
    ''' labels and query key; a change to the formulas must be made in both.
    ''' </summary>
    Private Sub chi_edu_mid_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_mid_school_val8.Validated
        'バインディングソースの変更を確定
        Child_edu_tbl8BindingSource.EndEdit()
        '子供情報データを全取得。
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim child_edu_tbl As MoneyDataSet.child_edu_tbl8DataTable
        ' As above, row 0 must exist for the selected family and pattern.
        child_edu_tbl = Me.Child_edu_tbl8TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        'パターン情報から計画年月を取得
        Dim fam_pat_tbls As MoneyDataSet.fam_pat_tblDataTable
        fam_pat_tbls = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim planning_date As String = fam_pat_tbls(0).base_date
        Dim planning_year() As String = Split(planning_date, "/")

        '増加率を取得
        Dim increase_per As MoneyDataSet.increase_budget_pay_tblDataTable
        increase_per = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim edu_per As Decimal = increase_per(0).education_up_per

        '家族情報から生年月を取得
        Dim fam_strus As MoneyDataSet.fam_stru_tblDataTable
        fam_strus = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), child_edu_tbl(0).child_edu_fs_no)

        Dim one_mon_val, total_money, first_year_risval1, first_year_risval2 As Double

        '中学卒業年の通過年度数を検索(父での近似)
        Dim search_edu_mst As String = "中学校" + child_edu_tbl(0).mid_school_mno
        Dim edu_mst As MoneyDataSet.edu_mstDataTable
        ' The key again joins the fixed prefix with this row's mid_school_mno.
        edu_mst = Me.Edu_mstTableAdapter.GetData(search_edu_mst)

        Dim first_year_val, next_year_val, kind1_val, kind2_val, kind3_val, kind4_val, loop_year_down, max_loop_year_down As Double
        If edu_mst.Rows.Count > 0 Then  'データが取得出来ているならば
            ' An empty or non-numeric entry counts as 0.
            Dim mid_school_input As Double = 0
            ' Text that IsNumeric rejects leaves the input at 0, so every computed amount becomes
            ' 0.
            If IsNumeric(chi_edu_mid_school_val8.Text) Then mid_school_input = CDbl(chi_edu_mid_school_val8.Text)
            '一カ月分の額を設定
            If child_edu_tbl(0).sch_status_mno = "中学校" Then
                If child_edu_tbl(0).sch_status_grade <> 1 Then
                    ' Even spread over the remaining years, current one included. With school_age
                    ' 3 and grade 3, the divisor is 1 and the whole input falls in the last year.
                    one_mon_val = Math.Ceiling(mid_school_input / Convert.ToDouble(edu_mst(0).school_age - child_edu_tbl(0).sch_status_grade + 1))
                    first_year_risval1 = one_mon_val
                Else
                    total_money = (Convert.ToDouble(edu_mst(0).first_year_money + (edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))))
                    one_mon_val = Math.Ceiling(mid_school_input * Convert.ToDouble(edu_mst(0).first_year_money) / total_money)
                    first_year_risval1 = Math.Ceiling(mid_school_input * Convert.ToDouble(edu_mst(0).next_year_money) / total_money)
                End If
            ElseIf child_edu_tbl(0).sch_status_mno = "大学" Or child_edu_tbl(0).sch_status_mno = "高校" Then
                one_mon_val = 0
                first_year_risval1 = one_mon_val
            Else
                ' Proportional split for first grade and pre-middle-school statuses. A total_money
                ' of 0 from the master row would make both divisions non-finite.
                total_money = (Convert.ToDouble(edu_mst(0).first_year_money + (edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))))
                one_mon_val = Math.Ceiling(mid_school_input * Convert.ToDouble(edu_mst(0).first_year_money) / total_money)
                first_year_risval1 = Math.Ceiling(mid_school_input * Convert.ToDouble(edu_mst(0).next_year_money) / total_money)
            End If
            'アップ額(1～6年目初期値設定)
            max_loop_year_down = 0
            If child_edu_tbl(0).sch_status_grade = 3 Then
                first_year_val = 0
                next_year_val = 0
                kind1_val = 0
                kind2_val = 0
                max_loop_year_down = max_loop_year_down
                kind3_val = first_year_risval1
                kind4_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
            End If
            If child_edu_tbl(0).sch_status_grade = 2 Then
                first_year_val = 0
                next_year_val = 0
                max_loop_year_down = max_loop_year_down
                kind1_val = first_year_risval1
                kind2_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
                max_loop_year_down += 1
                kind3_val = first_year_risval1
                kind4_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
            End If
            If child_edu_tbl(0).sch_status_grade = 1 Then
                max_loop_year_down = max_loop_year_down
                first_year_val = one_mon_val
                next_year_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * one_mon_val
                max_loop_year_down += 1
                kind1_val = first_year_risval1
                kind2_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
                max_loop_year_down += 1
                kind3_val = first_year_risval1
                kind4_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
            End If

            ' Statuses before middle school replace the grade-based values, and the exponents
            ' count from the years left until entry.
            If child_edu_tbl(0).sch_status_mno = "" Or child_edu_tbl(0).sch_status_mno = "幼稚園" Or child_edu_tbl(0).sch_status_mno = "小学校" Then
                Dim this_year As Double
                If Not fam_strus(0).Isfam_birthdayNull Then
                    Dim birthday As String = fam_strus(0).fam_birthday
                    Dim birthdat_split() As String = Split(birthday, "/")
                    this_year = CDbl(planning_year(0)) - CDbl(birthdat_split(0))
                    If (CDbl(birthdat_split(1)) = 4 And CDbl(birthdat_split(2)) = 1) Or CDbl(birthdat_split(1)) < 4 Then
                        this_year += 1
                    End If
                End If
                If (CDbl(planning_year(1)) = 4 And CDbl(planning_year(2)) = 1) Or CDbl(planning_year(1)) < 4 Then
                    this_year -= 1
                End If
                ' With a school-year age of 12, year one uses exponent 1, year two 2 and year
                ' three 3.
                loop_year_down = 13 - this_year
                max_loop_year_down = loop_year_down
                first_year_val = one_mon_val
                next_year_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * one_mon_val
                max_loop_year_down += 1
                kind1_val = first_year_risval1
                kind2_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
                max_loop_year_down += 1
                kind3_val = first_year_risval1
                kind4_val = (1 + (edu_per / 100)) ^ (max_loop_year_down) * first_year_risval1
            End If
            ' Same argument order as for number 7: three raw amounts, then three inflated ones.
            Me.Child_edu_tblTableAdapter.mid_val_up(first_year_val, kind1_val, kind3_val, next_year_val, kind2_val, kind4_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(child_edu_tbl(0).child_edu_no))

            '全体額再計算
            Dim child_edu_al_val_tbls As MoneyDataSet.child_edu_tblDataTable
            child_edu_al_val_tbls = Me.Child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 8)
            Dim all_val As Double
            Dim all_up_val As Double
            If child_edu_al_val_tbls.Rows.Count > 0 Then
                Dim row_num As Integer = child_edu_al_val_tbls.Rows.Count - 1
                Dim ii As Integer
                For ii = 0 To row_num
                    all_val = child_edu_al_val_tbls(ii).kind_school_val + child_edu_al_val_tbls(ii).ele_school_val + child_edu_al_val_tbls(ii).mid_school_val + child_edu_al_val_tbls(ii).high_school_val + child_edu_al_val_tbls(ii).univ_school_val
                    ' Summed and rounded half away from zero, as for number 7.
                    all_up_val = Convert.ToDouble(Math.Round(child_edu_al_val_tbls(ii).kind1_upval + child_edu_al_val_tbls(ii).kind2_upval + child_edu_al_val_tbls(ii).kind3_upval + child_edu_al_val_tbls(ii).kind4_upval + child_edu_al_val_tbls(ii).kind5_upval + child_edu_al_val_tbls(ii).kind6_upval + child_edu_al_val_tbls(ii).ele1_upval + child_edu_al_val_tbls(ii).ele2_upval + child_edu_al_val_tbls(ii).ele3_upval + child_edu_al_val_tbls(ii).ele4_upval + child_edu_al_val_tbls(ii).ele5_upval + child_edu_al_val_tbls(ii).ele6_upval + child_edu_al_val_tbls(ii).mid1_upval + child_edu_al_val_tbls(ii).mid2_upval + child_edu_al_val_tbls(ii).mid3_upval + child_edu_al_val_tbls(ii).high1_upval + child_edu_al_val_tbls(ii).high2_upval + child_edu_al_val_tbls(ii).high3_upval + child_edu_al_val_tbls(ii).uni1_upval + child_edu_al_val_tbls(ii).uni2_upval + child_edu_al_val_tbls(ii).uni3_upval + child_edu_al_val_tbls(ii).uni4_upval + child_edu_al_val_tbls(ii).uni5_upval + child_edu_al_val_tbls(ii).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next
            End If

            Me.chi_edu_all_val_label8.Text = all_val
            Me.chi_edu_all_upval_label8.Text = all_up_val
            Me.Child_edu_tblTableAdapter.all_val_up(all_val, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), CInt(child_edu_tbl(0).child_edu_no))
            Me.Child_edu_tblTableAdapter.upall_val_up(all_up_val, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), CInt(child_edu_tbl(0).child_edu_no))
            cals.plan_sel_family_no = Me.plan_sel_family_no    '計画管理表 (Form1で定義)のコントロールに値を設定している
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            ' Reached only when a master row was found; otherwise the labels keep their earlier
            ' totals.
            cals.chi_edu_all_cal(Me)
        End If
    End Sub
#End Region


#End Region

End Class
