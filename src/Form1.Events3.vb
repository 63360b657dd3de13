Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the first child's elementary-school total passes validation. It splits that total
    ''' over six school years and applies the education increase rate to each year. It stores the
    ''' plain and grown amounts through ele_val_up, then re-reads the child rows to refresh the
    ''' all-years totals and labels, and finally calls cals. Every lookup reads row 0, so each
    ''' fetched table needs at least one row for the keys in plan_sel_family_no and sel_fami_pat_no;
    ''' if one is empty, an IndexOutOfRangeException stops the handler partway.
    ''' </summary>
    Private Sub chi_edu_ele_school_val1_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_ele_school_val1.Validated

        ' EndEdit pushes the bound control's pending edit into its dataset row, and UpdateAll
        ' writes it to the database. Both must run before the GetData calls below, because those
        ' calls re-read the stored row and would otherwise see the value from before the edit.
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' When the text is empty or not a number, TryParse leaves ele_total at 0. The rest of the
        ' handler still runs, and every year amount it writes becomes 0.
        Double.TryParse(chi_edu_ele_school_val1.Text, ele_total)

        Dim child_edu_tbl1 As moneyDataSet.child_edu_tbl1DataTable

        ' child_edu_tbl1 supplies this child's school settings: status, grade, school type and the
        ' keys child_edu_fs_no and child_edu_no. Only its first row is read anywhere in the
        ' handler.
        child_edu_tbl1 = Me.Child_edu_tbl1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable

        ' Row 0 of fam_pat_tbl provides base_date, which is split on "/" into year, month and day
        ' strings. The age step further down indexes all three parts, so the stored value needs at
        ' least three slash-separated parts when that step runs.
        fam_pat_tbl = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim BaseDateWork As String()

        BaseDateWork = Split(fam_pat_tbl(0).base_date, "/")

        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' g is the yearly education increase as a percentage. Each later year's amount is
        ' multiplied by (1 + g/100) one more time. For example, g = 2 gives a factor of 1.02 after
        ' one year and 1.0404 after two.
        Dim g As Decimal = increase_budget_pay_tbl(0).education_up_per

        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable

        ' The family-structure row picked by child_edu_fs_no supplies the birthday, which only the
        ' pre-school branch near the end reads.
        fam_stru_tbl = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl1(0).child_edu_fs_no)

        ' The master key is the fixed prefix "小学校" joined with ele_school_mno, so edu_mst returns
        ' the row for the school type chosen for this child.
        Dim schtype As String = "小学校" + child_edu_tbl1(0).ele_school_mno

        Dim edu_mst As moneyDataSet.edu_mstDataTable

        edu_mst = Me.Edu_mstTableAdapter.GetData(schtype)

        Dim ele_val, ele_val_1 As Double
        Dim round_ele As Double
        ' All calculation and all writes sit inside this check. A school type with no master row
        ' leaves the stored year values, the totals and the labels unchanged, and cals is not
        ' called.
        If edu_mst.Rows.Count > 0 Then
            If child_edu_tbl1(0).sch_status_mno = "小学校" Then
                ' There are two ways to get the yearly amounts. A child already in elementary
                ' school past grade 1 has the total divided evenly over the years left. Otherwise
                ' the total is divided in proportion to the master's first-year and later-year
                ' amounts.
                If child_edu_tbl1(0).sch_status_grade <> 1 Then
                    ' This is an even split over the remaining years, counting the current one.
                    ' With school_age 6, grade 3 and a total of 600000, the divisor is 6 - 3 + 1 =
                    ' 4, so each year gets 150000. Because Math.Ceiling rounds each share up, the
                    ' remaining years never add up to less than the total.
                    ele_val = Math.Ceiling(ele_total / (edu_mst(0).school_age - child_edu_tbl1(0).sch_status_grade + 1))
                    ' In the even split the first and later years carry the same amount, so
                    ' ele_val_1 simply copies ele_val.
                    ele_val_1 = ele_val
                Else
                    ' round_ele is the master's whole-course weight: first_year_money plus
                    ' next_year_money for each of the other school_age - 1 years. With 100, 50 and
                    ' school_age 6 it is 100 + 50 × 5 = 350.
                    round_ele = CDbl(edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))
                    ' Each share is the total times its own weight divided by round_ele, rounded
                    ' up. With a total of 700 and the weights above, the first year gets ceil(700
                    ' × 100 / 350) = 200 and each later year gets ceil(700 × 50 / 350) = 100.
                    ele_val = Math.Ceiling(ele_total * edu_mst(0).first_year_money / round_ele)
                    ele_val_1 = Math.Ceiling(ele_total * edu_mst(0).next_year_money / round_ele)
                End If

            ElseIf child_edu_tbl1(0).sch_status_mno = "大学" Or child_edu_tbl1(0).sch_status_mno = "高校" Or child_edu_tbl1(0).sch_status_mno = "中学校" Then
                ' A child whose status is 大学, 高校 or 中学校 gets zero for both amounts. Whichever
                ' grade block runs below therefore stores zeros for every year it touches.
                ele_val = 0
                ele_val_1 = ele_val
            Else
                ' Any other status, such as an empty value or 幼稚園, uses the same proportional
                ' split as a first-grader.
                round_ele = CDbl(edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))
                ele_val = Math.Ceiling(ele_total * edu_mst(0).first_year_money / round_ele)
                ele_val_1 = Math.Ceiling(ele_total * edu_mst(0).next_year_money / round_ele)
            End If

            ' m is the number of growth years applied to a given year's amount. Each grade block
            ' starts it at 0 for the current year and adds 1 for each following year.
            Dim m As Double = 0
            Dim ele1_val As Double
            Dim ele2_val As Double
            Dim ele3_val As Double
            Dim ele4_val As Double
            Dim ele5_val As Double
            Dim ele6_val As Double
            Dim ele1_upval As Double
            Dim ele2_upval As Double
            Dim ele3_upval As Double
            Dim ele4_upval As Double
            Dim ele5_upval As Double
            Dim ele6_upval As Double

            ' The grade blocks are separate If statements keyed only on sch_status_grade, so at
            ' most one of them matches. Years before the current grade are set to 0. Any year no
            ' block sets keeps its Double default of 0, and so does every year when the grade is
            ' outside 1 to 6.
            If child_edu_tbl1(0).sch_status_grade = 6 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                ele5_val = 0
                ele5_upval = 0

                ' m + 0 keeps the factor at (1 + g/100)^0 = 1, so a sixth-grader's only remaining
                ' year is stored with the same value in both the plain and the grown column.
                m = m + 0
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            If child_edu_tbl1(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0

                m = m + 0
                ' For grade 5, year 5 is stored unchanged and year 6 gets one year of growth. With
                ' ele_val_1 = 100 and g = 2 that gives 100 and 102.
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            If child_edu_tbl1(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0

                m = m + 0

                ' Grade 4 fills years 4 to 6 with exponents 0, 1 and 2. Years 1 to 3 were zeroed
                ' just above.
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            If child_edu_tbl1(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0

                m = m + 0

                ' Grade 3 fills years 3 to 6 with exponents 0 to 3. With 100 at 2% the grown
                ' values are 100, 102, 104.04 and about 106.12.
                ele3_val = ele_val_1
                ele3_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            If child_edu_tbl1(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0

                m = m + 0
                ' Grade 2 leaves only year 1 at zero and fills years 2 to 6 with exponents 0 to 4.
                ele2_val = ele_val_1
                ele2_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele3_val = ele_val_1
                ele3_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            ' Only the grade-1 block uses ele_val, which in the proportional split is the larger
            ' first-year share. Every later year uses ele_val_1.
            If child_edu_tbl1(0).sch_status_grade = 1 Then
                m = m + 0
                ele1_val = ele_val
                ele1_upval = (1 + g / 100) ^ m * ele_val
                m = m + 1
                ele2_val = ele_val_1
                ele2_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele3_val = ele_val_1
                ele3_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If

            ' For a child not yet in school, the exponent comes from the child's age at the base
            ' date rather than from the grade. This block overwrites all twelve values that a
            ' grade block may have set above.
            If child_edu_tbl1(0).sch_status_mno = "" Or child_edu_tbl1(0).sch_status_mno = "幼稚園" Then
                Dim nenmei As Double
                ' If the birthday is null, nenmei stays 0 and only the base-date adjustment below
                ' changes it.
                If fam_stru_tbl(0).Isfam_birthdayNull() = False Then

                    Dim fam_birthdayWork As String()

                    Dim fam_birthdaya As String

                    fam_birthdaya = fam_stru_tbl(0).fam_birthday

                    fam_birthdayWork = Split(fam_birthdaya, "/")

                    ' The subtraction works on the split strings and relies on VB's implicit
                    ' conversion to numbers. A year, month or day part that is not numeric throws
                    ' InvalidCastException here or in the test below.
                    nenmei = BaseDateWork(0) - fam_birthdayWork(0)

                    ' A birthday from January to March, or exactly on 4/1, adds 1; a base date in
                    ' that same range subtracts 1 below. For example, base 2020/5/10 and birthday
                    ' 2015/3/2 give 2020 - 2015 = 5, plus 1 for March and nothing for May, so
                    ' nenmei is 6.
                    If (fam_birthdayWork(1) = 4 And fam_birthdayWork(2) = 1) Or fam_birthdayWork(1) < 4 Then
                        nenmei = nenmei + 1
                    End If

                End If
                If (BaseDateWork(1) = 4 And BaseDateWork(2) = 1) Or BaseDateWork(1) < 4 Then
                    nenmei = nenmei - 1
                End If
                ' me_round is 7 minus nenmei. With nenmei 6 from the example it is 1, so year 1
                ' gets one year of growth and year 6 gets six. A nenmei above 7 makes the exponent
                ' negative, and the grown values then come out below the plain ones.
                Dim me_round As Double = 7 - nenmei

                m = me_round
                ele1_val = ele_val
                ele1_upval = (1 + g / 100) ^ m * ele_val
                m = m + 1
                ele2_val = ele_val_1
                ele2_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele3_val = ele_val_1
                ele3_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            ' ele_val_up receives the six plain amounts, then the six grown amounts, then the keys
            ' of this child_edu_no row. All twelve amounts are Doubles, so the compiler would not
            ' catch a change in this order.
            Me.Child_edu_tblTableAdapter.ele_val_up(ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl1(0).child_edu_no)

            Dim child_edu_tbl As moneyDataSet.child_edu_tblDataTable

            ' Reading again after the update makes the sums include the values just written. The
            ' literal 1 is passed as the adapter's third parameter, next to the plan keys.
            child_edu_tbl = Me.Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1)
            Dim all_val As Double
            Dim all_upval As Double

            If child_edu_tbl.Rows.Count > 0 Then
                Dim k As Integer
                ' Each pass overwrites all_val and all_upval, so after the loop they hold the sums
                ' of the last row returned. With no rows both stay 0.
                For k = 0 To child_edu_tbl.Rows.Count - 1
                    ' all_val adds the five stage totals exactly as stored, with no rounding.
                    all_val = child_edu_tbl(k).kind_school_val + child_edu_tbl(k).ele_school_val + child_edu_tbl(k).mid_school_val + child_edu_tbl(k).high_school_val + child_edu_tbl(k).univ_school_val
                    ' all_upval adds the twenty-four grown year columns (kind1 to 6, ele1 to 6,
                    ' mid1 to 3, high1 to 3, uni1 to 6) and rounds to a whole number with
                    ' midpoints away from zero. For example, 104.5 becomes 105 and -104.5 becomes
                    ' -105.
                    all_upval = Math.Round(child_edu_tbl(k).kind1_upval + child_edu_tbl(k).kind2_upval + child_edu_tbl(k).kind3_upval + child_edu_tbl(k).kind4_upval + child_edu_tbl(k).kind5_upval + child_edu_tbl(k).kind6_upval + child_edu_tbl(k).ele1_upval + child_edu_tbl(k).ele2_upval + child_edu_tbl(k).ele3_upval + child_edu_tbl(k).ele4_upval + child_edu_tbl(k).ele5_upval + child_edu_tbl(k).ele6_upval + child_edu_tbl(k).mid1_upval + child_edu_tbl(k).mid2_upval + child_edu_tbl(k).mid3_upval + child_edu_tbl(k).high1_upval + child_edu_tbl(k).high2_upval + child_edu_tbl(k).high3_upval + child_edu_tbl(k).uni1_upval + child_edu_tbl(k).uni2_upval + child_edu_tbl(k).uni3_upval + child_edu_tbl(k).uni4_upval + child_edu_tbl(k).uni5_upval + child_edu_tbl(k).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Assigning a Double to Text uses VB's implicit conversion to a string, formatted for
            ' the current culture.
            chi_edu_all_val_label1.Text = all_val
            chi_edu_all_upval_label1.Text = all_upval

            ' Both totals are written back to the child_edu_no row before cals is called.
            Me.Child_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl1(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl1(0).child_edu_no)
            ' cals receives this form's two selector controls on every run, before chi_edu_all_cal
            ' is called with the form itself.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If

    End Sub

    ''' <summary>
    ''' Does for the first child's middle-school total what the elementary handler does: three years
    ''' instead of six, growth from education_up_per, storage through mid_val_up, then the all-years
    ''' totals. Here the plan keys are converted with CType to Integer, so non-numeric selector text
    ''' throws InvalidCastException before anything is read.
    ''' </summary>
    Private Sub chi_edu_mid_school_val1_Validated(sender As Object, e As EventArgs) Handles chi_edu_mid_school_val1.Validated  '中学校

        ' Committing the edit and saving it before the reads lets the GetData calls below return
        ' the total that was just entered.
        Me.Child_edu_tbl1BindingSource.EndEdit()
        'TableAdapterManagerのUpdateAllメソッドを呼び出してデータベースを更新します
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' A failed parse leaves mid_total at 0, so all three years are written as 0.
        Double.TryParse(chi_edu_mid_school_val1.Text, mid_total)
        Dim child_edu_tbl1_DataTable As moneyDataSet.child_edu_tbl1DataTable
        child_edu_tbl1_DataTable = CType(Me.Child_edu_tbl1TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer)), moneyDataSet.child_edu_tbl1DataTable)
        Dim fam_pat_tblDataTable As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        ' Base_date holds the year, month and day strings of fam_pat_tbl's base_date. Only the age
        ' step near the end reads them.
        Dim Base_date() As String = Split(fam_pat_tblDataTable(0).base_date, "/")
        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        Dim education_up_per As Decimal = increase_budget_pay_tblDataTable(0).education_up_per

        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl1_DataTable(0).child_edu_fs_no)

        '子供の教育設定の中学校が変更されたら、中学校の該当レコード検索
        Dim select_edu_mst_command As String
        ' The prefix "中学校" joined with mid_school_mno selects the master row. If nothing matches,
        ' nothing is calculated or written and cals is not called.
        select_edu_mst_command = "中学校" + child_edu_tbl1_DataTable(0).mid_school_mno

        Dim edu_mst_DataTable As moneyDataSet.edu_mstDataTable
        edu_mst_DataTable = Me.Edu_mstTableAdapter.GetData(select_edu_mst_command)
        Dim first_year_money_ju, next_year_money_ju, year_money_goukei As Double
        Dim mid3_val, mid2_val, mid1_val, mid3_upval, mid2_upval, mid1_upval As Double
        If edu_mst_DataTable.Rows.Count > 0 Then
            ' The even split applies only when the child is already in middle school and past
            ' grade 1. For example, a total of 300000 with school_age 3 and grade 2 uses a divisor
            ' of 3 - 2 + 1 = 2, giving 150000 a year.
            If child_edu_tbl1_DataTable(0).sch_status_mno = "中学校" Then
                If child_edu_tbl1_DataTable(0).sch_status_grade <> 1 Then
                    first_year_money_ju = Math.Ceiling(mid_total / Convert.ToDouble(edu_mst_DataTable(0).school_age - child_edu_tbl1_DataTable(0).sch_status_grade + 1))
                    next_year_money_ju = first_year_money_ju
                Else
                    ' year_money_goukei is the whole-course weight. With 120 for the first year,
                    ' 90 for later years and school_age 3 it is 120 + 90 × 2 = 300, so a total of
                    ' 600 gives ceil(600 × 120 / 300) = 240 and ceil(600 × 90 / 300) = 180.
                    year_money_goukei = Convert.ToDouble(edu_mst_DataTable(0).first_year_money + edu_mst_DataTable(0).next_year_money * (edu_mst_DataTable(0).school_age - 1))
                    first_year_money_ju = Math.Ceiling(mid_total * Convert.ToDouble(edu_mst_DataTable(0).first_year_money) / year_money_goukei)
                    next_year_money_ju = Math.Ceiling(mid_total * Convert.ToDouble(edu_mst_DataTable(0).next_year_money) / year_money_goukei)
                End If
            ElseIf child_edu_tbl1_DataTable(0).sch_status_mno = "大学" Or child_edu_tbl1_DataTable(0).sch_status_mno = "高校" Then
                first_year_money_ju = 0
                next_year_money_ju = first_year_money_ju
            Else
                year_money_goukei = Convert.ToDouble(edu_mst_DataTable(0).first_year_money + edu_mst_DataTable(0).next_year_money * (edu_mst_DataTable(0).school_age - 1))
                first_year_money_ju = Math.Ceiling(mid_total * Convert.ToDouble(edu_mst_DataTable(0).first_year_money) / year_money_goukei)
                next_year_money_ju = Math.Ceiling(mid_total * Convert.ToDouble(edu_mst_DataTable(0).next_year_money) / year_money_goukei)
            End If
            ' ban_tmp is the exponent counter. It starts at 0 for the current year and increases
            ' by one for each later year.
            Dim ban_tmp As Double = 0
            ' A third-grader has only year 3 left, stored with factor 1. Years 1 and 2 are zeroed.
            If child_edu_tbl1_DataTable(0).sch_status_grade = 3 Then
                mid1_val = 0
                mid1_upval = 0
                mid2_val = 0
                mid2_upval = 0
                ban_tmp = ban_tmp
                mid3_val = next_year_money_ju
                mid3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' Grade 2 fills years 2 and 3 with exponents 0 and 1. For example, 180 at 3% becomes
            ' 180 and 185.4.
            If child_edu_tbl1_DataTable(0).sch_status_grade = 2 Then
                mid1_val = 0
                mid1_upval = 0
                ban_tmp = ban_tmp
                mid2_val = next_year_money_ju
                mid2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                mid3_val = next_year_money_ju
                mid3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' Grade 1 is the only case that uses first_year_money_ju, which goes to year 1. Years
            ' 2 and 3 take next_year_money_ju with exponents 1 and 2.
            If child_edu_tbl1_DataTable(0).sch_status_grade = 1 Then
                ban_tmp = ban_tmp
                mid1_val = first_year_money_ju
                mid1_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * first_year_money_ju
                ban_tmp += 1
                mid2_val = next_year_money_ju
                mid2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                mid3_val = next_year_money_ju
                mid3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' For statuses that come before middle school, this block overwrites whatever a grade
            ' block stored, using an age-based starting exponent instead.
            If child_edu_tbl1_DataTable(0).sch_status_mno = "" Or child_edu_tbl1_DataTable(0).sch_status_mno = "幼稚園" Or child_edu_tbl1_DataTable(0).sch_status_mno = "小学校" Then
                Dim gap_month As Double
                If fam_stru_tblDataTable(0).Isfam_birthdayNull = False Then
                    Dim fam_birthday As String = fam_stru_tblDataTable(0).fam_birthday '1971/9/19
                    Dim fam_birth() As String = Split(fam_birthday, "/")

                    ' The year parts are converted with CType, which throws on non-numeric text.
                    ' The month and day checks then apply the same before-April adjustment as in
                    ' the elementary handler.
                    gap_month = CType(Base_date(0), Double) - CType(fam_birth(0), Double)
                    If (CType(fam_birth(1), Double) = 4 And CType(fam_birth(2), Double) = 1) Or CType(fam_birth(1), Double) < 4 Then
                        gap_month += 1
                    End If
                End If
                If (CType(Base_date(1), Double) = 4 And CType(Base_date(2), Double) = 1) Or CType(Base_date(1), Double) < 4 Then
                    gap_month -= 1
                End If

                ' The starting exponent is 13 minus the adjusted year difference. Base 2020/5/10
                ' with birthday 2010/6/1 gives 10 and no adjustment, so year 1 uses exponent 3 and
                ' years 2 and 3 use 4 and 5.
                Dim mid_school_grade As Double = 13 - gap_month
                ban_tmp = mid_school_grade
                mid1_val = first_year_money_ju
                mid1_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * first_year_money_ju
                ban_tmp += 1
                mid2_val = next_year_money_ju
                mid2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                mid3_val = next_year_money_ju
                mid3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' Each Double is converted to Decimal for mid_val_up. An infinite or out-of-range
            ' value, such as a division by a zero year_money_goukei, throws OverflowException
            ' here, before anything is stored.
            Me.Child_edu_tblTableAdapter.mid_val_up(CType(mid1_val, Decimal), CType(mid2_val, Decimal), CType(mid3_val, Decimal), CType(mid1_upval, Decimal), CType(mid2_upval, Decimal), CType(mid3_upval, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl1_DataTable(0).child_edu_no)

            Dim child_edu_tbl_DataTable As moneyDataSet.child_edu_tblDataTable
            ' Reading again after mid_val_up makes the loop add up the values just written. The
            ' literal 1 goes in the third parameter.
            child_edu_tbl_DataTable = Me.Child_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), 1)
            Dim all_val_bfup As Double
            Dim all_val As Double
            If child_edu_tbl_DataTable.Rows.Count > 0 Then
                ' Each pass replaces both sums, so the labels and stored totals reflect the last
                ' row returned. With no rows both stay 0.
                For ban_ch As Integer = 0 To child_edu_tbl_DataTable.Rows.Count - 1
                    ' In this handler all_val_bfup holds the plain stage sum and all_val holds the
                    ' rounded sum of the grown year columns.
                    all_val_bfup = child_edu_tbl_DataTable(ban_ch).kind_school_val + child_edu_tbl_DataTable(ban_ch).ele_school_val + child_edu_tbl_DataTable(ban_ch).mid_school_val + child_edu_tbl_DataTable(ban_ch).high_school_val + child_edu_tbl_DataTable(ban_ch).univ_school_val
                    all_val = Math.Round(child_edu_tbl_DataTable(ban_ch).kind1_upval + child_edu_tbl_DataTable(ban_ch).kind2_upval + child_edu_tbl_DataTable(ban_ch).kind3_upval + child_edu_tbl_DataTable(ban_ch).kind4_upval + child_edu_tbl_DataTable(ban_ch).kind5_upval + child_edu_tbl_DataTable(ban_ch).kind6_upval + child_edu_tbl_DataTable(ban_ch).ele1_upval + child_edu_tbl_DataTable(ban_ch).ele2_upval + child_edu_tbl_DataTable(ban_ch).ele3_upval + child_edu_tbl_DataTable(ban_ch).ele4_upval + child_edu_tbl_DataTable(ban_ch).ele5_upval + child_edu_tbl_DataTable(ban_ch).ele6_upval + child_edu_tbl_DataTable(ban_ch).mid1_upval + child_edu_tbl_DataTable(ban_ch).mid2_upval + child_edu_tbl_DataTable(ban_ch).mid3_upval + child_edu_tbl_DataTable(ban_ch).high1_upval + child_edu_tbl_DataTable(ban_ch).high2_upval + child_edu_tbl_DataTable(ban_ch).high3_upval + child_edu_tbl_DataTable(ban_ch).uni1_upval + child_edu_tbl_DataTable(ban_ch).uni2_upval + child_edu_tbl_DataTable(ban_ch).uni3_upval + child_edu_tbl_DataTable(ban_ch).uni4_upval + child_edu_tbl_DataTable(ban_ch).uni5_upval + child_edu_tbl_DataTable(ban_ch).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The plain sum goes to the all_val label and the grown sum to the upval label,
            ' matching the elementary handler's display.
            chi_edu_all_val_label1.Text = all_val_bfup
            chi_edu_all_upval_label1.Text = all_val

            ' Both totals are converted to Decimal and stored on the child_edu_no row before cals
            ' is called.
            Me.Child_edu_tblTableAdapter.all_val_up(CType(all_val_bfup, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl1_DataTable(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(CType(all_val, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl1_DataTable(0).child_edu_no)
            ' As in the other handlers, cals receives the selector controls first and
            ' chi_edu_all_cal then runs with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Spreads the university total entered for the child_edu_tbl8 settings over up to six years.
    ''' How many years are filled depends on the master's school_age: year 3 when it is at least 3,
    ''' year 4 when it is at least 4, and years 5 and 6 together only when it is at least 6. With
    ''' school_age 5, only years 1 to 4 receive amounts.
    ''' </summary>
    Private Sub chi_edu_college_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_college_school_val8.Validated
        Me.Child_edu_tbl8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' An unparsable entry leaves college_total at 0, and every filled year becomes 0.
        Double.TryParse(chi_edu_college_school_val8.Text, college_total)
        Dim f_chkCoNoDt As moneyDataSet.child_edu_tbl8DataTable
        ' CInt converts the selector texts and throws InvalidCastException on non-numeric text,
        ' before any data is read.
        f_chkCoNoDt = Me.Child_edu_tbl8TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_date_Dt As moneyDataSet.fam_pat_tblDataTable
        base_date_Dt = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' basedate holds the year, month and day parts of the base date. Only the pre-university
        ' age step reads them.
        Dim basedate As String() = Split(base_date_Dt.Item(0).base_date, "/")
        Dim edu_rate_Dt As moneyDataSet.increase_budget_pay_tblDataTable
        edu_rate_Dt = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim educationup_per As Decimal = edu_rate_Dt.Item(0).education_up_per
        Dim ageDt As moneyDataSet.fam_stru_tblDataTable
        ' ageDt's row 0 supplies the birthday for the child that child_edu_fs_no points to.
        ageDt = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), f_chkCoNoDt.Item(0).child_edu_fs_no)
        Dim thisMoney As Double
        Dim nextMoney As Double
        Dim divmoney As Double
        Dim searchSchool As String
        ' The master key starts with "大学". "国立" gives "大学国立". "私立" with a non-empty study_mno
        ' appends study_mno as well. Any other value, including "私立" with an empty study_mno,
        ' gives "大学" followed by collenge_mno alone.
        If f_chkCoNoDt.Item(0).collenge_mno = "国立" Then
            searchSchool = "大学" & f_chkCoNoDt.Item(0).collenge_mno
        ElseIf f_chkCoNoDt.Item(0).collenge_mno = "私立" And f_chkCoNoDt.Item(0).study_mno <> "" Then
            searchSchool = "大学" & f_chkCoNoDt.Item(0).collenge_mno & f_chkCoNoDt.Item(0).study_mno
        Else
            searchSchool = "大学" & f_chkCoNoDt.Item(0).collenge_mno
        End If
        Dim MstSDt As moneyDataSet.edu_mstDataTable
        MstSDt = Me.Edu_mstTableAdapter.GetData(searchSchool)

        Dim uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val As Double
        Dim uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval As Double

        ' Without a master row, no year values or totals are written and cals is not called.
        If MstSDt.Rows.Count > 0 Then
            ' "社会人" forces both amounts to 0 whatever the status and grade, so every year that a
            ' later block fills is stored as 0.
            If f_chkCoNoDt.Item(0).collenge_mno = "社会人" Then
                thisMoney = 0.0
                nextMoney = thisMoney
            Else
                If f_chkCoNoDt.Item(0).sch_status_mno = "大学" Then
                    If f_chkCoNoDt.Item(0).sch_status_grade <> 1 Then
                        ' The even split runs only when school_age is at least the current grade.
                        ' Otherwise thisMoney and nextMoney keep 0. For example, a total of
                        ' 2000000 with school_age 4 and grade 3 is divided over 2 years, giving
                        ' 1000000 each.
                        If MstSDt.Item(0).school_age >= f_chkCoNoDt.Item(0).sch_status_grade Then
                            thisMoney = Math.Ceiling(college_total / (MstSDt.Item(0).school_age - f_chkCoNoDt.Item(0).sch_status_grade + 1))
                            nextMoney = thisMoney
                        End If
                    Else

                        ' When area_mno is "仕送り", send_money is added to every year's weight. With
                        ' 100 for the first year, 80 for later years, 20 sent and school_age 4,
                        ' the divisor is 120 + 100 × 3 = 420, and a total of 840 gives 240 for the
                        ' first year and 200 for each later year.
                        If f_chkCoNoDt.Item(0).area_mno = "仕送り" Then
                            divmoney = MstSDt.Item(0).first_year_money + MstSDt.Item(0).send_money + (MstSDt.Item(0).next_year_money + MstSDt.Item(0).send_money) * (MstSDt.Item(0).school_age - 1)
                            thisMoney = Math.Ceiling(college_total * (MstSDt.Item(0).first_year_money + MstSDt.Item(0).send_money) / divmoney)
                            nextMoney = Math.Ceiling(college_total * (MstSDt.Item(0).next_year_money + MstSDt.Item(0).send_money) / divmoney)
                        Else
                            ' Without that setting, the split uses only the master's first-year
                            ' and later-year amounts as weights.
                            divmoney = MstSDt.Item(0).first_year_money + MstSDt.Item(0).next_year_money * (MstSDt.Item(0).school_age - 1)
                            thisMoney = Math.Ceiling(college_total * (MstSDt.Item(0).first_year_money) / divmoney)
                            nextMoney = Math.Ceiling(college_total * (MstSDt.Item(0).next_year_money) / divmoney)
                        End If

                    End If
                Else
                    ' Any status other than 大学 uses the same two weightings as a university
                    ' first-year.
                    If f_chkCoNoDt.Item(0).area_mno = "仕送り" Then
                        divmoney = MstSDt.Item(0).first_year_money + MstSDt.Item(0).send_money + (MstSDt.Item(0).next_year_money + MstSDt.Item(0).send_money) * (MstSDt.Item(0).school_age - 1)
                        thisMoney = Math.Ceiling(college_total * (MstSDt.Item(0).first_year_money + MstSDt.Item(0).send_money) / divmoney)
                        nextMoney = Math.Ceiling(college_total * (MstSDt.Item(0).next_year_money + MstSDt.Item(0).send_money) / divmoney)
                    Else
                        divmoney = MstSDt.Item(0).first_year_money + MstSDt.Item(0).next_year_money * (MstSDt.Item(0).school_age - 1)
                        thisMoney = Math.Ceiling(college_total * (MstSDt.Item(0).first_year_money) / divmoney)
                        nextMoney = Math.Ceiling(college_total * (MstSDt.Item(0).next_year_money) / divmoney)
                    End If
                End If
            End If
            ' colNoUni is the exponent counter for the grade blocks. strSchool holds the starting
            ' exponent computed in the pre-university branch.
            Dim strSchool As Double
            Dim colNoUni As Double
            colNoUni = 0
            ' A sixth-year student has years 1 to 4 zeroed. Year 6 gets nextMoney with factor 1,
            ' but only when school_age is at least 6; otherwise no year receives an amount.
            If f_chkCoNoDt.Item(0).sch_status_grade = 6 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If MstSDt.Item(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    uni5_val = 0
                    uni5_upval = 0
                    colNoUni = colNoUni
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If

            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 5 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If MstSDt.Item(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If

            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 4 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If MstSDt.Item(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If

            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 3 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If MstSDt.Item(0).school_age >= 3 Then
                    colNoUni = colNoUni
                    uni3_val = nextMoney
                    uni3_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni + 1
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If

            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 2 Then
                uni1_val = 0
                uni1_upval = 0
                colNoUni = colNoUni
                uni2_val = nextMoney
                uni2_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                If MstSDt.Item(0).school_age >= 3 Then
                    colNoUni = colNoUni + 1
                    uni3_val = nextMoney
                    uni3_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni + 1
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 1 Then
                colNoUni = colNoUni
                uni1_val = thisMoney
                uni1_upval = (1 + educationup_per / 100) ^ colNoUni * thisMoney
                colNoUni = colNoUni + 1
                uni2_val = nextMoney
                uni2_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                If MstSDt.Item(0).school_age >= 3 Then
                    colNoUni = colNoUni + 1
                    uni3_val = nextMoney
                    uni3_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni + 1
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
            End If

            ' For any status before university, this block overwrites the filled years, starting
            ' from an age-based exponent instead of 0.
            If f_chkCoNoDt.Item(0).sch_status_mno = "" Or f_chkCoNoDt.Item(0).sch_status_mno = "幼稚園" Or _
            f_chkCoNoDt.Item(0).sch_status_mno = "小学校" Or _
            f_chkCoNoDt.Item(0).sch_status_mno = "中学校" Or _
            f_chkCoNoDt.Item(0).sch_status_mno = "高校" Then
                ' If the birthday is null, diffCnt stays 0 and only the base-date adjustment below
                ' changes it.
                Dim diffCnt As Double
                If Not ageDt.Item(0).Isfam_birthdayNull Then
                    Dim splstr As String()
                    splstr = Split(ageDt.Item(0).fam_birthday, "/")
                    ' CDbl converts each part and throws InvalidCastException on non-numeric text.
                    ' A birthday from January to March, or on 4/1, adds 1.
                    diffCnt = CDbl(basedate(0)) - CDbl(splstr(0))
                    If (CDbl(splstr(1)) = 4 And CDbl(splstr(2)) = 1) Or CDbl(splstr(1)) < 4 Then
                        diffCnt = diffCnt + 1
                    End If
                End If
                If (CDbl(basedate(1)) = 4 And CDbl(basedate(2)) = 1) Or CDbl(basedate(1)) < 4 Then
                    diffCnt = diffCnt - 1
                End If
                ' The starting exponent is 19 minus the adjusted year difference. Base 2020/5/10
                ' with birthday 2005/2/1 gives 15, plus 1 for February, so 16, and year 1 uses
                ' exponent 19 - 16 = 3.
                strSchool = 19.0 - diffCnt
                colNoUni = strSchool
                uni1_val = thisMoney
                uni1_upval = (1 + educationup_per / 100) ^ colNoUni * thisMoney
                colNoUni = colNoUni + 1
                uni2_val = nextMoney
                uni2_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                If MstSDt.Item(0).school_age >= 3 Then
                    colNoUni = colNoUni + 1
                    uni3_val = nextMoney
                    uni3_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni + 1
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
            End If
            ' Each value is converted with CDec, which throws OverflowException for an infinite or
            ' out-of-range Double, such as one produced by a zero divmoney.
            Me.Child_edu_tblTableAdapter.uni_val_up( _
            CDec(uni1_val), _
            CDec(uni2_val), _
            CDec(uni3_val), _
            CDec(uni4_val), _
            CDec(uni5_val), _
            CDec(uni6_val), _
            CDec(uni1_upval), _
            CDec(uni2_upval), _
            CDec(uni3_upval), _
            CDec(uni4_upval), _
            CDec(uni5_upval), _
            CDec(uni6_upval), _
            CInt(Me.plan_sel_family_no.Text), _
            CInt(Me.sel_fami_pat_no.Text), _
            f_chkCoNoDt.Item(0).child_edu_no)

            Dim edu_tblDt As moneyDataSet.child_edu_tblDataTable
            ' The literal 8 is passed as the third parameter, next to the plan keys, when the rows
            ' to be summed are read back.
            edu_tblDt = Me.Child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 8)

            Dim comp_val As Double = 0
            Dim uptotal As Double
            If edu_tblDt.Rows.Count > 0 Then
                ' Each pass overwrites comp_val and uptotal, so what is shown and stored are the
                ' sums of the last row read. With no rows, comp_val is 0 and uptotal keeps its
                ' default 0.
                For i = 0 To CInt(edu_tblDt.Rows.Count - 1)
                    comp_val = edu_tblDt.Item(i).kind_school_val + edu_tblDt.Item(i).ele_school_val + edu_tblDt.Item(i).mid_school_val + edu_tblDt.Item(i).high_school_val + edu_tblDt.Item(i).univ_school_val
                    ' The twenty-four grown year columns are added and rounded to a whole number
                    ' with midpoints away from zero. The plain stage sum above is not rounded.
                    uptotal = Math.Round(edu_tblDt.Item(i).kind1_upval + edu_tblDt.Item(i).kind2_upval + edu_tblDt.Item(i).kind3_upval + _
                                              edu_tblDt.Item(i).kind4_upval + edu_tblDt.Item(i).kind5_upval + edu_tblDt.Item(i).kind6_upval + _
                                              edu_tblDt.Item(i).ele1_upval + edu_tblDt.Item(i).ele2_upval + edu_tblDt.Item(i).ele3_upval + _
                                              edu_tblDt.Item(i).ele4_upval + edu_tblDt.Item(i).ele5_upval + edu_tblDt.Item(i).ele6_upval + _
                                              edu_tblDt.Item(i).mid1_upval + edu_tblDt.Item(i).mid2_upval + edu_tblDt.Item(i).mid3_upval + _
                                              edu_tblDt.Item(i).high1_upval + edu_tblDt.Item(i).high2_upval + edu_tblDt.Item(i).high3_upval + _
                                              edu_tblDt.Item(i).uni1_upval + edu_tblDt.Item(i).uni2_upval + edu_tblDt.Item(i).uni3_upval + _
                                              edu_tblDt.Item(i).uni4_upval + edu_tblDt.Item(i).uni5_upval + edu_tblDt.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next i
            End If
            ' These results go to the label pair numbered 8, not the pair numbered 1 used by the
            ' first-child handlers.
            Me.chi_edu_all_val_label8.Text = comp_val
            Me.chi_edu_all_upval_label8.Text = uptotal
            ' The plain total is stored first and the grown total second, both on the child_edu_no
            ' row of the settings just used.
            Me.Child_edu_tblTableAdapter.all_val_up( _
            CDec(comp_val), _
            CInt(Me.plan_sel_family_no.Text), _
            CInt(Me.sel_fami_pat_no.Text), _
            f_chkCoNoDt.Item(0).child_edu_no)

            Me.Child_edu_tblTableAdapter.upall_val_up( _
            CDec(uptotal), _
            CInt(Me.plan_sel_family_no.Text), _
            CInt(Me.sel_fami_pat_no.Text), _
            f_chkCoNoDt.Item(0).child_edu_no)
            ' The selector controls are handed to cals before chi_edu_all_cal is called with this
            ' form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If

    End Sub

    ''' <summary>
    ''' Runs the same elementary-school calculation as the first handler, but on the
    ''' eme_chi_edu_tbl2_1 settings. The writes go through Eme_chi_edu_tblTableAdapter, with
    ''' emergency_pat_no as an extra key next to child_edu_no, and the handler ends with
    ''' cals.subeme_chi_edu_all_cal instead of chi_edu_all_cal.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_val1.Validated
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' An empty or non-numeric entry leaves ele_total at 0, so every year is stored as 0.
        Double.TryParse(subeme_chi_edu_ele_school_val1.Text, ele_total)

        Dim subeme_chi_edu_tbl1_1DataTable As moneyDataSet.eme_chi_edu_tbl2_1DataTable
        ''@ 抽出２
        subeme_chi_edu_tbl1_1DataTable = Eme_chi_edu_tbl2_1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tblDataTable As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' base_date keeps the year, month and day strings. Only the pre-school branch reads them,
        ' and it needs all three parts.
        Dim base_date() As String = Split(fam_pat_tblDataTable(0).base_date, "/")

        '@ 増額テーブルより上昇率割り出し
        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' rev_IncreaseRate is a percentage. It is raised to a power inside the ^ operator, so the
        ' growth factors are computed as Double.
        Dim rev_IncreaseRate As Decimal = increase_budget_pay_tblDataTable(0).education_up_per

        '@　fam_stru_tblより誕生日取得
        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, subeme_chi_edu_tbl1_1DataTable(0).child_edu_fs_no)

        Dim ele_cv1, ele_cv2, senFirst As Double
        ' The "小学校" prefix joined with ele_school_mno picks the master row, which gives
        ' first_year_money, next_year_money and school_age.
        Dim rank_chk_ele As String = "小学校" & subeme_chi_edu_tbl1_1DataTable(0).ele_school_mno

        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable

        edu_mstDataTable = Edu_mstTableAdapter.GetData(rank_chk_ele)
        ' ele_val1 to ele_val6 are the plain yearly amounts and ele_val7 to ele_val12 the grown
        ' ones. This matches the order in which ele_val_up receives them. They start at 0, so
        ' years that no block sets are stored as 0.
        Dim ele_val1 As Double = 0
        Dim ele_val2 As Double = 0
        Dim ele_val3 As Double = 0
        Dim ele_val4 As Double = 0
        Dim ele_val5 As Double = 0
        Dim ele_val6 As Double = 0
        Dim ele_val7 As Double = 0
        Dim ele_val8 As Double = 0
        Dim ele_val9 As Double = 0
        Dim ele_val10 As Double = 0
        Dim ele_val11 As Double = 0
        Dim ele_val12 As Double = 0
        ' ele_val13 is an Integer, so 7 - up_age is converted from Double. With whole year parts
        ' the result is already whole.
        Dim ele_val13 As Integer
        Dim eme_chi_edu_tblDataTable As moneyDataSet.eme_chi_edu_tblDataTable
        Dim allcnt As Double
        Dim allupcnt As Double
        Dim up_age As Double
        ''小学校処理
        If edu_mstDataTable.Rows.Count > 0 Then
            '@ 幼小中高大区分Mno=小学校(5）
            If subeme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "小学校" Then
                '@ 小学校・小学校２分割でない
                If subeme_chi_edu_tbl1_1DataTable(0).sch_status_grade <> 1 Then
                    '@ ele_cv1(仮変数）＝Int(@学校教育２．入力教育費／@年額計算月数）
                    ele_cv1 = Math.Ceiling(ele_total / (edu_mstDataTable(0).school_age - subeme_chi_edu_tbl1_1DataTable(0).sch_status_grade + 1))
                    ' This is the same even split as in the first elementary handler. For example,
                    ' 420000 with school_age 6 and grade 5 is divided by 6 - 5 + 1 = 2, giving
                    ' 210000 for each of the last two years.
                    ele_cv2 = ele_cv1
                Else
                    ''@ 小学校２分割の場合
                    '@ senFirst（一年目）＝Int(@学校教育２．単年度当初＋次年度以降*(@教育マスタの在学年数-1）
                    senFirst = edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)
                    '@ ele_cv1（仮変数）
                    ele_cv1 = Math.Ceiling(ele_total * edu_mstDataTable(0).first_year_money / senFirst)
                    ' The later-year share is rounded up separately from the first-year share.
                    ' With weights 100 and 50 over six years and a total of 700, that gives 200
                    ' for the first year and 100 for each later year.
                    ele_cv2 = Math.Ceiling(ele_total * edu_mstDataTable(0).next_year_money / senFirst)
                End If
                ''中学校処理
            ElseIf subeme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "大学" Or _
                    subeme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "高校" Or subeme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "中学校" Then
                '@　ele_cv1（仮変数）
                ele_cv1 = 0
                '@ ele_cv2（仮変数）
                ele_cv2 = ele_cv1
            Else
                '@ senFirst（一年目）＝Int(@学校教育２．単年度当初＋次年度以降*(@教育マスタの在学年数-1）
                senFirst = edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1)
                '@ ele_cv1（仮変数）開始年齢
                ele_cv1 = Math.Ceiling(ele_total * edu_mstDataTable(0).first_year_money / senFirst)
                '@ ele_cv2（仮変数）終了年齢
                ele_cv2 = Math.Ceiling(ele_total * edu_mstDataTable(0).next_year_money / senFirst)
            End If
            ' ele_mnth_age counts growth years, starting at 0 for the current grade. The
            ' pre-school branch replaces it with an age-based start.
            Dim ele_mnth_age As Double = 0
            ' For grade 6, only year 6 keeps an amount, stored with factor 1 in both columns.
            If subeme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 6 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_val2 = 0
                ele_val8 = 0
                ele_val3 = 0
                ele_val9 = 0
                ele_val4 = 0
                ele_val10 = 0
                ele_val5 = 0
                ele_val11 = 0
                ele_mnth_age = ele_mnth_age '0
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' For grade 5, year 5 uses exponent 0 and year 6 exponent 1.
            If subeme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 5 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_val2 = 0
                ele_val8 = 0
                ele_val3 = 0
                ele_val9 = 0
                ele_val4 = 0
                ele_val10 = 0
                ele_mnth_age = ele_mnth_age '0
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '1
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' For grade 4, years 4, 5 and 6 use exponents 0, 1 and 2; the trailing numbers in the
            ' line comments give the counter value.
            If subeme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 4 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_val2 = 0
                ele_val8 = 0
                ele_val3 = 0
                ele_val9 = 0
                ele_mnth_age = ele_mnth_age '0
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '1
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' For grade 3, four years remain, with exponents 0 to 3.
            If subeme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 3 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_val2 = 0
                ele_val8 = 0
                ele_mnth_age = ele_mnth_age
                ele_val3 = ele_cv2
                ele_val9 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '1
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '3
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' For grade 2, only year 1 is zeroed; years 2 to 6 use exponents 0 to 4.
            If subeme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 2 Then
                ele_val1 = 0
                ele_val7 = 0
                ele_mnth_age = ele_mnth_age
                ele_val2 = ele_cv2
                ele_val8 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '1
                ele_val3 = ele_cv2
                ele_val9 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '3
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '4
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' Only grade 1 uses ele_cv1 for year 1. All later years use ele_cv2.
            If subeme_chi_edu_tbl1_1DataTable(0).sch_status_grade = 1 Then
                ele_mnth_age = ele_mnth_age '0
                ele_val1 = ele_cv1
                ele_val7 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv1
                ele_mnth_age += 1 '1
                ele_val2 = ele_cv2
                ele_val8 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val3 = ele_cv2
                ele_val9 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '3
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '4
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '5
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If
            ' For an empty or 幼稚園 status, this block overwrites all twelve values, starting from
            ' an age-based exponent.
            If subeme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "" Or subeme_chi_edu_tbl1_1DataTable(0).sch_status_mno = "幼稚園" Then
                If Not fam_stru_tblDataTable(0).Isfam_birthdayNull Then
                    Dim fam_brthDay() As String = Split(fam_stru_tblDataTable(0).fam_birthday, "/")
                    ' The string parts are subtracted through VB's implicit numeric conversion,
                    ' which throws InvalidCastException on non-numeric text. up_age stays 0 when
                    ' the birthday is null.
                    up_age = base_date(0) - fam_brthDay(0)
                    ' VB gives And higher precedence than Or, so this reads as (month 4 and day 1)
                    ' or month below 4, the same as the parenthesized tests in the other handlers.
                    ' And and Or do not short-circuit, so the month and day parts must both exist.
                    If fam_brthDay(1) = 4 And fam_brthDay(2) = 1 Or fam_brthDay(1) < 4 Then
                        up_age = up_age + 1
                    End If
                Else
                End If
                If base_date(1) = 4 And base_date(2) = 1 Or base_date(1) < 4 Then
                    up_age = up_age - 1
                End If
                ' With base 2020/5/10 and birthday 2015/3/2, up_age is 5 + 1 = 6. ele_val13 is
                ' then 1, so year 1 is grown once and year 6 six times.
                ele_val13 = 7 - up_age
                ele_mnth_age = ele_val13
                ele_val1 = ele_cv1
                ele_val7 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv1
                ele_mnth_age += 1 '1
                ele_val2 = ele_cv2
                ele_val8 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '2
                ele_val3 = ele_cv2
                ele_val9 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '3
                ele_val4 = ele_cv2
                ele_val10 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '4
                ele_val5 = ele_cv2
                ele_val11 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
                ele_mnth_age += 1 '5
                ele_val6 = ele_cv2
                ele_val12 = (1 + rev_IncreaseRate / 100) ^ ele_mnth_age * ele_cv2
            End If

            ''@ 更新処理
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele_val1, ele_val2, ele_val3, ele_val4, ele_val5, ele_val6, _
                          ele_val7, ele_val8, ele_val9, ele_val10, ele_val11, ele_val12, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                          subeme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, subeme_chi_edu_tbl1_1DataTable(0).child_edu_no)

            ' The rows to be totalled are read back with the literals 1 and 2 next to the plan
            ' keys, after ele_val_up has stored the new values.
            eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, 2)
            If eme_chi_edu_tblDataTable.Rows.Count > 0 Then
                ' The loop replaces allcnt and allupcnt on every row, so the last row returned
                ' decides the result. With no rows both stay 0.
                For i As Integer = 0 To eme_chi_edu_tblDataTable.Rows.Count - 1
                    allcnt = eme_chi_edu_tblDataTable(i).kind_school_val + _
               eme_chi_edu_tblDataTable(i).ele_school_val + eme_chi_edu_tblDataTable(i).mid_school_val + _
               eme_chi_edu_tblDataTable(i).high_school_val + eme_chi_edu_tblDataTable(i).univ_school_val
                    ' The outer parentheses group the whole sum, so a single rounding to a whole
                    ' number, with midpoints away from zero, is applied to the total of the
                    ' twenty-four grown columns.
                    allupcnt = Math.Round((eme_chi_edu_tblDataTable(i).kind1_upval + eme_chi_edu_tblDataTable(i).kind2_upval + eme_chi_edu_tblDataTable(i).kind3_upval + eme_chi_edu_tblDataTable(i).kind4_upval + _
                eme_chi_edu_tblDataTable(i).kind5_upval + eme_chi_edu_tblDataTable(i).kind6_upval + _
                eme_chi_edu_tblDataTable(i).ele1_upval + eme_chi_edu_tblDataTable(i).ele2_upval + _
                eme_chi_edu_tblDataTable(i).ele3_upval + eme_chi_edu_tblDataTable(i).ele4_upval + _
                eme_chi_edu_tblDataTable(i).ele5_upval + eme_chi_edu_tblDataTable(i).ele6_upval + _
                eme_chi_edu_tblDataTable(i).mid1_upval + eme_chi_edu_tblDataTable(i).mid2_upval + _
                eme_chi_edu_tblDataTable(i).mid3_upval + eme_chi_edu_tblDataTable(i).high1_upval + _
                eme_chi_edu_tblDataTable(i).high2_upval + eme_chi_edu_tblDataTable(i).high3_upval + _
                eme_chi_edu_tblDataTable(i).uni1_upval + eme_chi_edu_tblDataTable(i).uni2_upval + _
                eme_chi_edu_tblDataTable(i).uni3_upval + eme_chi_edu_tblDataTable(i).uni4_upval + _
                eme_chi_edu_tblDataTable(i).uni5_upval + eme_chi_edu_tblDataTable(i).uni6_upval), 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The totals appear in the subeme label pair, with the plain sum first and the grown
            ' sum second.
            subeme_chi_edu_all_val_label1.Text = allcnt
            subeme_chi_edu_all_upval_label1.Text = allupcnt

            ' Both totals are stored with the emergency_pat_no and child_edu_no of the settings
            ' row this handler read.
            Eme_chi_edu_tblTableAdapter.all_val_up(allcnt, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                                                    subeme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, subeme_chi_edu_tbl1_1DataTable(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(allupcnt, plan_sel_family_no.Text, sel_fami_pat_no.Text,
                         subeme_chi_edu_tbl1_1DataTable(0).emergency_pat_no, subeme_chi_edu_tbl1_1DataTable(0).child_edu_no)
            ' cals receives the selector controls, then subeme_chi_edu_all_cal runs with this
            ' form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Distributes the middle-school total for the eme_chi_edu_tbl1_5 settings over three years and
    ''' stores the plain and grown amounts through Eme_chi_edu_tblTableAdapter.mid_val_up. It then
    ''' refreshes the all-years totals on label pair 5 and calls cals.maineme_chi_edu_all_cal. The
    ''' keys are converted with CInt, and every table read must return a row 0.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_val5_Validated(sender As Object, e As EventArgs) Handles maineme_chi_edu_mid_school_val5.Validated
        Me.Eme_chi_edu_tbl1_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' A text that does not parse leaves mid_total at 0, and all three years are written as 0.
        Double.TryParse(maineme_chi_edu_mid_school_val5.Text, mid_total)
        Dim tbl2db As moneyDataSet.eme_chi_edu_tbl1_5DataTable
        tbl2db = Eme_chi_edu_tbl1_5TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_datex As String()
        base_datex = Split(fam_pat_tbl(0).base_date, "/")
        Dim intcheck2 As moneyDataSet.increase_budget_pay_tblDataTable
        intcheck2 = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        ' incomecheck3 is the yearly education increase as a percentage. For example, 3 gives
        ' factors 1, 1.03 and 1.0609 for exponents 0 to 2.
        Dim incomecheck3 As Decimal = intcheck2(0).education_up_per
        Dim memtbl As moneyDataSet.fam_stru_tblDataTable
        memtbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).child_edu_fs_no)

        Dim valcala, valcalb, valtotal3 As Double
        ' The master row is chosen by "中学校" joined with mid_school_mno. An empty result skips
        ' every write.
        Dim mid_schoolname3 As String = "中学校" & tbl2db(0).mid_school_mno
        Dim mid_chi_dbtbl3 As moneyDataSet.edu_mstDataTable
        mid_chi_dbtbl3 = Edu_mstTableAdapter.GetData(mid_schoolname3)
        Dim val_total31, val_total32, val_total33 As Double
        Dim val_up_total31, val_up_total32, val_up_total33, yeari3 As Double
        If mid_chi_dbtbl3.Rows.Count > 0 Then
            If tbl2db(0).sch_status_mno = "中学校" Then
                ' A child already in middle school past grade 1 has the total divided evenly over
                ' the years left. For example, 240000 with school_age 3 and grade 3 is divided by
                ' 3 - 3 + 1 = 1, so all 240000 goes to year 3.
                If tbl2db(0).sch_status_grade <> 1 Then
                    valcala = Math.Ceiling(mid_total / (mid_chi_dbtbl3(0).school_age - tbl2db(0).sch_status_grade + 1))
                    valcalb = valcala
                Else
                    ' valtotal3 adds the first-year weight to the later-year weight times
                    ' school_age - 1. The two shares below are then the total scaled by each
                    ' weight, rounded up.
                    valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                    valcala = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                    valcalb = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
                End If
            ElseIf tbl2db(0).sch_status_mno = "大学" Or tbl2db(0).sch_status_mno = "高校" Then
                valcala = 0
                valcalb = valcala
            Else
                valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                valcala = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                valcalb = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
            End If

            ' yeari3 counts growth years from 0 for the current grade. The pre-school branch
            ' replaces it with 13 minus the adjusted age.
            yeari3 = 0
            '中学3
            If tbl2db(0).sch_status_grade = 3 Then
                ' Grade 3 keeps only year 3, with factor 1.
                val_total31 = 0
                val_up_total31 = 0
                val_total32 = 0
                val_up_total32 = 0
                yeari3 = yeari3
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学2
            If tbl2db(0).sch_status_grade = 2 Then
                ' Grade 2 fills years 2 and 3 with exponents 0 and 1. Year 1 is zeroed.
                val_total31 = 0
                val_up_total31 = 0
                yeari3 = yeari3
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学1
            If tbl2db(0).sch_status_grade = 1 Then
                ' Grade 1 alone uses valcala, for year 1. Years 2 and 3 use valcalb, grown once
                ' and twice.
                yeari3 = yeari3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' For an empty, 幼稚園 or 小学校 status, this block overwrites the three years, starting
            ' from an exponent based on age.
            If tbl2db(0).sch_status_mno = "" Or tbl2db(0).sch_status_mno = "幼稚園" Or tbl2db(0).sch_status_mno = "小学校" Then
                Dim agemem3 As Double
                If memtbl(0).Isfam_birthdayNull = False Then

                    Dim member_birthday As String = memtbl(0).fam_birthday()
                    Dim members_birthday As String()
                    members_birthday = Split(member_birthday, "/")
                    ' The string parts are subtracted through VB's implicit conversion to numbers.
                    ' agemem3 stays 0 if the birthday is null.
                    agemem3 = base_datex(0) - members_birthday(0)
                    ' A birthday before April, or on 4/1, adds one year, and a base date in the
                    ' same range takes one away below.
                    If (members_birthday(1) = 4 And members_birthday(2) = 1) Or members_birthday(1) < 4 Then
                        agemem3 = agemem3 + 1
                    End If
                End If

                If (base_datex(1) = 4 And base_datex(2) = 1) Or base_datex(1) < 4 Then
                    agemem3 = agemem3 - 1
                End If
                '13-年齢
                Dim base_age3 As Int32 = 13 - agemem3
                ' base_age3 is an Int32 converted from 13 - agemem3. For example, base 2020/5/10
                ' and birthday 2010/6/1 give 10, so the starting exponent is 3.
                yeari3 = base_age3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If

            ' CDec turns each Double into a Decimal. An infinite value from a zero valtotal3 would
            ' throw OverflowException before the update.
            Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(val_total31), CDec(val_total32), CDec(val_total33), CDec(val_up_total31), CDec(val_up_total32), CDec(val_up_total33), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Dim tbl2dbmid As moneyDataSet.eme_chi_edu_tblDataTable
            ' The rows are read back with the literals 5 and 1 so the just-written values are
            ' included in the sums.
            tbl2dbmid = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 5, 1)
            Dim all_val_mid3, allupval_mid3 As Double
            If tbl2dbmid.Rows.Count > 0 Then
                ' Each pass overwrites the two sums, so the final values come from the last row
                ' returned. They stay 0 when no rows come back.
                For i As Integer = 0 To tbl2dbmid.Rows.Count - 1
                    all_val_mid3 = tbl2dbmid(i).kind_school_val + tbl2dbmid(i).ele_school_val + tbl2dbmid(i).mid_school_val + tbl2dbmid(i).high_school_val + tbl2dbmid(i).univ_school_val

                    ' The grown year columns are added and then rounded once to a whole number,
                    ' with midpoints away from zero.
                    allupval_mid3 = Math.Round(tbl2dbmid(i).kind1_upval + tbl2dbmid(i).kind2_upval + tbl2dbmid(i).kind3_upval + tbl2dbmid(i).kind4_upval + tbl2dbmid(i).kind5_upval + tbl2dbmid(i).kind6_upval + tbl2dbmid(i).ele1_upval + tbl2dbmid(i).ele2_upval + tbl2dbmid(i).ele3_upval + tbl2dbmid(i).ele4_upval + tbl2dbmid(i).ele5_upval + tbl2dbmid(i).ele6_upval + tbl2dbmid(i).mid1_upval + tbl2dbmid(i).mid2_upval + tbl2dbmid(i).mid3_upval + tbl2dbmid(i).high1_upval + tbl2dbmid(i).high2_upval + tbl2dbmid(i).high3_upval + tbl2dbmid(i).uni1_upval + tbl2dbmid(i).uni2_upval + tbl2dbmid(i).uni3_upval + tbl2dbmid(i).uni4_upval + tbl2dbmid(i).uni5_upval + tbl2dbmid(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' Results go to label pair 5: the plain stage sum first, then the rounded grown sum.
            maineme_chi_edu_all_val_label5.Text = all_val_mid3
            maineme_chi_edu_all_upval_label5.Text = allupval_mid3
            ' Both totals are stored with this settings row's emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(allupval_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            ' The selector controls are assigned to cals before maineme_chi_edu_all_cal is called
            ' with this form.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub

    ''' <summary>
    ''' Runs the same three-year middle-school calculation as the handler for eme_chi_edu_tbl1_5,
    ''' but reads eme_chi_edu_tbl1_6. It passes 6 when re-reading the rows and fills label pair 6
    ''' before calling cals.maineme_chi_edu_all_cal.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_val6_Validated(sender As Object, e As EventArgs) Handles maineme_chi_edu_mid_school_val6.Validated
        Me.Eme_chi_edu_tbl1_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' An unparsable entry gives mid_total 0 and leads to zero amounts for all three years.
        Double.TryParse(maineme_chi_edu_mid_school_val6.Text, mid_total)
        Dim tbl2db As moneyDataSet.eme_chi_edu_tbl1_6DataTable
        tbl2db = Eme_chi_edu_tbl1_6TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_datex As String()
        ' The base date is split into year, month and day. Only the age-based branch reads the
        ' parts.
        base_datex = Split(fam_pat_tbl(0).base_date, "/")
        Dim intcheck2 As moneyDataSet.increase_budget_pay_tblDataTable
        intcheck2 = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        Dim incomecheck3 As Decimal = intcheck2(0).education_up_per
        Dim memtbl As moneyDataSet.fam_stru_tblDataTable
        memtbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).child_edu_fs_no)

        Dim valcala, valcalb, valtotal3 As Double
        Dim mid_schoolname3 As String = "中学校" & tbl2db(0).mid_school_mno
        Dim mid_chi_dbtbl3 As moneyDataSet.edu_mstDataTable
        mid_chi_dbtbl3 = Edu_mstTableAdapter.GetData(mid_schoolname3)
        Dim val_total31, val_total32, val_total33 As Double
        Dim val_up_total31, val_up_total32, val_up_total33, yeari3 As Double
        ' No matching master row for "中学校" joined with mid_school_mno means nothing is written and
        ' cals is not called.
        If mid_chi_dbtbl3.Rows.Count > 0 Then
            If tbl2db(0).sch_status_mno = "中学校" Then
                ' The even split covers only the years left. For grade 2 with school_age 3, the
                ' divisor is 2.
                If tbl2db(0).sch_status_grade <> 1 Then
                    valcala = Math.Ceiling(mid_total / (mid_chi_dbtbl3(0).school_age - tbl2db(0).sch_status_grade + 1))
                    valcalb = valcala
                Else
                    ' This is the weighted split. First 120, later 90 and school_age 3 give
                    ' valtotal3 = 300, so 600 becomes 240 and 180.
                    valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                    valcala = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                    valcalb = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
                End If
            ElseIf tbl2db(0).sch_status_mno = "大学" Or tbl2db(0).sch_status_mno = "高校" Then
                valcala = 0
                valcalb = valcala
            Else
                valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                valcala = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                valcalb = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
            End If

            yeari3 = 0
            '中学3
            If tbl2db(0).sch_status_grade = 3 Then
                val_total31 = 0
                val_up_total31 = 0
                val_total32 = 0
                val_up_total32 = 0
                yeari3 = yeari3
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学2
            If tbl2db(0).sch_status_grade = 2 Then
                val_total31 = 0
                val_up_total31 = 0
                yeari3 = yeari3
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学1
            If tbl2db(0).sch_status_grade = 1 Then
                yeari3 = yeari3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' Statuses before middle school replace the grade-based amounts with an age-based
            ' starting exponent of 13 minus the adjusted age.
            If tbl2db(0).sch_status_mno = "" Or tbl2db(0).sch_status_mno = "幼稚園" Or tbl2db(0).sch_status_mno = "小学校" Then
                Dim agemem3 As Double
                If memtbl(0).Isfam_birthdayNull = False Then

                    Dim member_birthday As String = memtbl(0).fam_birthday()
                    Dim members_birthday As String()
                    members_birthday = Split(member_birthday, "/")
                    ' The year parts are subtracted as strings through VB's implicit conversion,
                    ' which throws on non-numeric text.
                    agemem3 = base_datex(0) - members_birthday(0)
                    If (members_birthday(1) = 4 And members_birthday(2) = 1) Or members_birthday(1) < 4 Then
                        agemem3 = agemem3 + 1
                    End If
                End If

                If (base_datex(1) = 4 And base_datex(2) = 1) Or base_datex(1) < 4 Then
                    agemem3 = agemem3 - 1
                End If
                '13-年齢
                Dim base_age3 As Int32 = 13 - agemem3
                yeari3 = base_age3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If

            ' The six values are converted to Decimal for mid_val_up; an infinite Double throws
            ' OverflowException here.
            Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(val_total31), CDec(val_total32), CDec(val_total33), CDec(val_up_total31), CDec(val_up_total32), CDec(val_up_total33), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Dim tbl2dbmid As moneyDataSet.eme_chi_edu_tblDataTable
            ' The literals 6 and 1 accompany the plan keys when the rows are read back for
            ' summing.
            tbl2dbmid = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 6, 1)
            Dim all_val_mid3, allupval_mid3 As Double
            If tbl2dbmid.Rows.Count > 0 Then
                ' Only the last row's sums survive the loop, and they go to label pair 6 and to
                ' the stored totals.
                For i As Integer = 0 To tbl2dbmid.Rows.Count - 1
                    all_val_mid3 = tbl2dbmid(i).kind_school_val + tbl2dbmid(i).ele_school_val + tbl2dbmid(i).mid_school_val + tbl2dbmid(i).high_school_val + tbl2dbmid(i).univ_school_val

                    allupval_mid3 = Math.Round(tbl2dbmid(i).kind1_upval + tbl2dbmid(i).kind2_upval + tbl2dbmid(i).kind3_upval + tbl2dbmid(i).kind4_upval + tbl2dbmid(i).kind5_upval + tbl2dbmid(i).kind6_upval + tbl2dbmid(i).ele1_upval + tbl2dbmid(i).ele2_upval + tbl2dbmid(i).ele3_upval + tbl2dbmid(i).ele4_upval + tbl2dbmid(i).ele5_upval + tbl2dbmid(i).ele6_upval + tbl2dbmid(i).mid1_upval + tbl2dbmid(i).mid2_upval + tbl2dbmid(i).mid3_upval + tbl2dbmid(i).high1_upval + tbl2dbmid(i).high2_upval + tbl2dbmid(i).high3_upval + tbl2dbmid(i).uni1_upval + tbl2dbmid(i).uni2_upval + tbl2dbmid(i).uni3_upval + tbl2dbmid(i).uni4_upval + tbl2dbmid(i).uni5_upval + tbl2dbmid(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            maineme_chi_edu_all_val_label6.Text = all_val_mid3
            maineme_chi_edu_all_upval_label6.Text = allupval_mid3
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(allupval_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            ' cals receives the selector controls before maineme_chi_edu_all_cal runs.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub

    ''' <summary>
    ''' Repeats the three-year middle-school calculation for the eme_chi_edu_tbl1_7 settings. It
    ''' re-reads the rows with 7 and 1, shows the totals on label pair 7 and ends with
    ''' cals.maineme_chi_edu_all_cal.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_val7_Validated(sender As Object, e As EventArgs) Handles maineme_chi_edu_mid_school_val7.Validated
        Me.Eme_chi_edu_tbl1_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' If the text cannot be parsed, mid_total stays 0 and zeros are stored for every year.
        Double.TryParse(maineme_chi_edu_mid_school_val7.Text, mid_total)
        Dim tbl2db As moneyDataSet.eme_chi_edu_tbl1_7DataTable
        tbl2db = Eme_chi_edu_tbl1_7TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_datex As String()
        base_datex = Split(fam_pat_tbl(0).base_date, "/")
        Dim intcheck2 As moneyDataSet.increase_budget_pay_tblDataTable
        intcheck2 = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        Dim incomecheck3 As Decimal = intcheck2(0).education_up_per
        Dim memtbl As moneyDataSet.fam_stru_tblDataTable
        memtbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).child_edu_fs_no)

        Dim valcala, valcalb, valtotal3 As Double
        Dim mid_schoolname3 As String = "中学校" & tbl2db(0).mid_school_mno
        Dim mid_chi_dbtbl3 As moneyDataSet.edu_mstDataTable
        mid_chi_dbtbl3 = Edu_mstTableAdapter.GetData(mid_schoolname3)
        Dim val_total31, val_total32, val_total33 As Double
        Dim val_up_total31, val_up_total32, val_up_total33, yeari3 As Double
        ' The rest of the handler runs only when edu_mst has a row for the key built just above.
        If mid_chi_dbtbl3.Rows.Count > 0 Then
            If tbl2db(0).sch_status_mno = "中学校" Then
                ' Past grade 1 in middle school, the total is divided evenly over the remaining
                ' years and rounded up.
                If tbl2db(0).sch_status_grade <> 1 Then
                    valcala = Math.Ceiling(mid_total / (mid_chi_dbtbl3(0).school_age - tbl2db(0).sch_status_grade + 1))
                    valcalb = valcala
                Else
                    valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                    valcala = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                    valcalb = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
                End If
            ElseIf tbl2db(0).sch_status_mno = "大学" Or tbl2db(0).sch_status_mno = "高校" Then
                valcala = 0
                valcalb = valcala
            Else
                valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                valcala = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                valcalb = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
            End If

            yeari3 = 0
            '中学3
            If tbl2db(0).sch_status_grade = 3 Then
                val_total31 = 0
                val_up_total31 = 0
                val_total32 = 0
                val_up_total32 = 0
                yeari3 = yeari3
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学2
            If tbl2db(0).sch_status_grade = 2 Then
                val_total31 = 0
                val_up_total31 = 0
                yeari3 = yeari3
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学1
            If tbl2db(0).sch_status_grade = 1 Then
                yeari3 = yeari3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' For an empty, 幼稚園 or 小学校 status, the three years start from exponent 13 minus the
            ' adjusted age and overwrite any grade-block values.
            If tbl2db(0).sch_status_mno = "" Or tbl2db(0).sch_status_mno = "幼稚園" Or tbl2db(0).sch_status_mno = "小学校" Then
                Dim agemem3 As Double
                If memtbl(0).Isfam_birthdayNull = False Then

                    Dim member_birthday As String = memtbl(0).fam_birthday()
                    Dim members_birthday As String()
                    members_birthday = Split(member_birthday, "/")
                    agemem3 = base_datex(0) - members_birthday(0)
                    If (members_birthday(1) = 4 And members_birthday(2) = 1) Or members_birthday(1) < 4 Then
                        agemem3 = agemem3 + 1
                    End If
                End If

                ' A base date before April, or on 4/1, lowers the age by one; for example, base
                ' 2021/3/1 with birthday 2010/6/1 gives 11 - 1 = 10.
                If (base_datex(1) = 4 And base_datex(2) = 1) Or base_datex(1) < 4 Then
                    agemem3 = agemem3 - 1
                End If
                '13-年齢
                Dim base_age3 As Int32 = 13 - agemem3
                yeari3 = base_age3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If

            ' mid_val_up receives Decimal amounts, plain first and grown second, plus
            ' emergency_pat_no and child_edu_no as keys.
            Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(val_total31), CDec(val_total32), CDec(val_total33), CDec(val_up_total31), CDec(val_up_total32), CDec(val_up_total33), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Dim tbl2dbmid As moneyDataSet.eme_chi_edu_tblDataTable
            ' The rows are read back with 7 and 1, so the sums include the update just made.
            tbl2dbmid = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 7, 1)
            Dim all_val_mid3, allupval_mid3 As Double
            If tbl2dbmid.Rows.Count > 0 Then
                ' The last row read determines both sums. With no rows, label pair 7 shows 0.
                For i As Integer = 0 To tbl2dbmid.Rows.Count - 1
                    all_val_mid3 = tbl2dbmid(i).kind_school_val + tbl2dbmid(i).ele_school_val + tbl2dbmid(i).mid_school_val + tbl2dbmid(i).high_school_val + tbl2dbmid(i).univ_school_val

                    allupval_mid3 = Math.Round(tbl2dbmid(i).kind1_upval + tbl2dbmid(i).kind2_upval + tbl2dbmid(i).kind3_upval + tbl2dbmid(i).kind4_upval + tbl2dbmid(i).kind5_upval + tbl2dbmid(i).kind6_upval + tbl2dbmid(i).ele1_upval + tbl2dbmid(i).ele2_upval + tbl2dbmid(i).ele3_upval + tbl2dbmid(i).ele4_upval + tbl2dbmid(i).ele5_upval + tbl2dbmid(i).ele6_upval + tbl2dbmid(i).mid1_upval + tbl2dbmid(i).mid2_upval + tbl2dbmid(i).mid3_upval + tbl2dbmid(i).high1_upval + tbl2dbmid(i).high2_upval + tbl2dbmid(i).high3_upval + tbl2dbmid(i).uni1_upval + tbl2dbmid(i).uni2_upval + tbl2dbmid(i).uni3_upval + tbl2dbmid(i).uni4_upval + tbl2dbmid(i).uni5_upval + tbl2dbmid(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            maineme_chi_edu_all_val_label7.Text = all_val_mid3
            maineme_chi_edu_all_upval_label7.Text = allupval_mid3
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(allupval_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            ' cals receives the selector controls, then maineme_chi_edu_all_cal runs with this
            ' form.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub

    ''' <summary>
    ''' Performs the same middle-school calculation for the eme_chi_edu_tbl1_8 settings. It reads
    ''' back with 8 and 1, shows label pair 8 and calls cals.maineme_chi_edu_all_cal.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_val8_Validated(sender As Object, e As EventArgs) Handles maineme_chi_edu_mid_school_val8.Validated
        Me.Eme_chi_edu_tbl1_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' TryParse leaves mid_total at 0 for an empty or invalid entry.
        Double.TryParse(maineme_chi_edu_mid_school_val8.Text, mid_total)
        Dim tbl2db As moneyDataSet.eme_chi_edu_tbl1_8DataTable
        tbl2db = Eme_chi_edu_tbl1_8TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_datex As String()
        base_datex = Split(fam_pat_tbl(0).base_date, "/")
        Dim intcheck2 As moneyDataSet.increase_budget_pay_tblDataTable
        intcheck2 = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        Dim incomecheck3 As Decimal = intcheck2(0).education_up_per
        Dim memtbl As moneyDataSet.fam_stru_tblDataTable
        memtbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).child_edu_fs_no)

        Dim valcala, valcalb, valtotal3 As Double
        Dim mid_schoolname3 As String = "中学校" & tbl2db(0).mid_school_mno
        Dim mid_chi_dbtbl3 As moneyDataSet.edu_mstDataTable
        mid_chi_dbtbl3 = Edu_mstTableAdapter.GetData(mid_schoolname3)
        Dim val_total31, val_total32, val_total33 As Double
        Dim val_up_total31, val_up_total32, val_up_total33, yeari3 As Double
        ' Without a master row, the stored values, labels and totals stay as they were.
        If mid_chi_dbtbl3.Rows.Count > 0 Then
            If tbl2db(0).sch_status_mno = "中学校" Then
                If tbl2db(0).sch_status_grade <> 1 Then
                    valcala = Math.Ceiling(mid_total / (mid_chi_dbtbl3(0).school_age - tbl2db(0).sch_status_grade + 1))
                    valcalb = valcala
                Else
                    valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                    valcala = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                    valcalb = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
                End If
            ElseIf tbl2db(0).sch_status_mno = "大学" Or tbl2db(0).sch_status_mno = "高校" Then
                valcala = 0
                valcalb = valcala
            Else
                ' A status outside 中学校, 大学 and 高校 takes the weighted split, so year 1 can differ
                ' from years 2 and 3.
                valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                valcala = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                valcalb = Math.Ceiling((mid_total * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
            End If

            yeari3 = 0
            '中学3
            If tbl2db(0).sch_status_grade = 3 Then
                val_total31 = 0
                val_up_total31 = 0
                val_total32 = 0
                val_up_total32 = 0
                yeari3 = yeari3
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学2
            If tbl2db(0).sch_status_grade = 2 Then
                val_total31 = 0
                val_up_total31 = 0
                yeari3 = yeari3
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学1
            If tbl2db(0).sch_status_grade = 1 Then
                yeari3 = yeari3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' Any status before middle school overwrites the grade results, starting from exponent
            ' 13 minus the adjusted age.
            If tbl2db(0).sch_status_mno = "" Or tbl2db(0).sch_status_mno = "幼稚園" Or tbl2db(0).sch_status_mno = "小学校" Then
                Dim agemem3 As Double
                If memtbl(0).Isfam_birthdayNull = False Then

                    Dim member_birthday As String = memtbl(0).fam_birthday()
                    Dim members_birthday As String()
                    members_birthday = Split(member_birthday, "/")
                    agemem3 = base_datex(0) - members_birthday(0)
                    If (members_birthday(1) = 4 And members_birthday(2) = 1) Or members_birthday(1) < 4 Then
                        agemem3 = agemem3 + 1
                    End If
                End If

                If (base_datex(1) = 4 And base_datex(2) = 1) Or base_datex(1) < 4 Then
                    agemem3 = agemem3 - 1
                End If
                '13-年齢
                Dim base_age3 As Int32 = 13 - agemem3
                yeari3 = base_age3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If

            ' Amounts are stored as Decimal through mid_val_up, keyed by emergency_pat_no and
            ' child_edu_no of this settings row.
            Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(val_total31), CDec(val_total32), CDec(val_total33), CDec(val_up_total31), CDec(val_up_total32), CDec(val_up_total33), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Dim tbl2dbmid As moneyDataSet.eme_chi_edu_tblDataTable
            ' The literals 8 and 1 are passed alongside the plan keys to read back the rows for
            ' summing.
            tbl2dbmid = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 8, 1)
            Dim all_val_mid3, allupval_mid3 As Double
            If tbl2dbmid.Rows.Count > 0 Then
                ' Each iteration replaces both sums, so label pair 8 shows the last row's plain
                ' and rounded grown totals.
                For i As Integer = 0 To tbl2dbmid.Rows.Count - 1
                    all_val_mid3 = tbl2dbmid(i).kind_school_val + tbl2dbmid(i).ele_school_val + tbl2dbmid(i).mid_school_val + tbl2dbmid(i).high_school_val + tbl2dbmid(i).univ_school_val

                    allupval_mid3 = Math.Round(tbl2dbmid(i).kind1_upval + tbl2dbmid(i).kind2_upval + tbl2dbmid(i).kind3_upval + tbl2dbmid(i).kind4_upval + tbl2dbmid(i).kind5_upval + tbl2dbmid(i).kind6_upval + tbl2dbmid(i).ele1_upval + tbl2dbmid(i).ele2_upval + tbl2dbmid(i).ele3_upval + tbl2dbmid(i).ele4_upval + tbl2dbmid(i).ele5_upval + tbl2dbmid(i).ele6_upval + tbl2dbmid(i).mid1_upval + tbl2dbmid(i).mid2_upval + tbl2dbmid(i).mid3_upval + tbl2dbmid(i).high1_upval + tbl2dbmid(i).high2_upval + tbl2dbmid(i).high3_upval + tbl2dbmid(i).uni1_upval + tbl2dbmid(i).uni2_upval + tbl2dbmid(i).uni3_upval + tbl2dbmid(i).uni4_upval + tbl2dbmid(i).uni5_upval + tbl2dbmid(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            maineme_chi_edu_all_val_label8.Text = all_val_mid3
            maineme_chi_edu_all_upval_label8.Text = allupval_mid3
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(allupval_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            ' The selector controls are set on cals before maineme_chi_edu_all_cal is called.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub

    ''' <summary>
    ''' Spreads the university total entered for the eme_chi_edu_tbl3_3 settings over up to six
    ''' years. It builds the master key and applies the year rules the same way as the
    ''' child_edu_tbl8 college handler. It writes through Eme_chi_edu_tblTableAdapter with
    ''' emergency_pat_no, refreshes label pair 3 and calls cals.maininc_chi_edu_all_cal. Here "社会人"
    ''' is the first branch of one If chain, so it overrides both the status and the area checks.
    ''' </summary>
    Private Sub maininc_chi_edu_college_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_school_val3.Validated

        Eme_chi_edu_tbl3_3BindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' A failed parse gives college_total 0, so every filled year is 0.
        Double.TryParse(maininc_chi_edu_college_school_val3.Text, college_total)
        Dim fam_pat_data As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tbl3_3DataTable
        ' fam_pat_data holds the eme_chi_edu_tbl3_3 settings rows. Its row 0 supplies
        ' collenge_mno, study_mno, area_mno, the status and grade, and the keys used for every
        ' later write.
        fam_pat_data = Eme_chi_edu_tbl3_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        '家族位置データ
        Dim fam_pat_data1 As MONEY_BALANCE_PLANNING.moneyDataSet.fam_pat_tblDataTable
        fam_pat_data1 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim base_date As String()
        ' base_date is split into year, month and day strings. Only the pre-university branch
        ' reads them.
        base_date = Split(fam_pat_data1.Item(0).base_date, "/")
        Dim bud1 As MONEY_BALANCE_PLANNING.moneyDataSet.increase_budget_pay_tblDataTable
        bud1 = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim edu_up_per As Decimal
        ' edu_up_per is the yearly growth percentage. For example, 2 turns 100 into 102 after one
        ' year and 104.04 after two.
        edu_up_per = bud1.Item(0).education_up_per
        '出生年月日
        Dim fam_snto1 As MONEY_BALANCE_PLANNING.moneyDataSet.fam_stru_tblDataTable
        fam_snto1 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, fam_pat_data.Item(0).child_edu_fs_no)
        Dim uni_school_first_year_val As Double
        Dim uni_school_next_year_val As Double
        '大学設定
        Dim all As Double
        Dim cs_gname As String
        ' "国立" gives "大学国立". "私立" with a non-empty study_mno appends it. Every other case,
        ' including "私立" with no study_mno, gives "大学" and collenge_mno alone.
        If fam_pat_data.Item(0).collenge_mno = "国立" Then
            cs_gname = "大学" & fam_pat_data.Item(0).collenge_mno
        ElseIf fam_pat_data.Item(0).collenge_mno = "私立" And fam_pat_data.Item(0).study_mno <> "" Then
            cs_gname = "大学" & fam_pat_data.Item(0).collenge_mno & fam_pat_data.Item(0).study_mno
        Else
            cs_gname = "大学" & fam_pat_data.Item(0).collenge_mno
        End If
        Dim edu_mst As MONEY_BALANCE_PLANNING.moneyDataSet.edu_mstDataTable
        edu_mst = Edu_mstTableAdapter.GetData(cs_gname)
        ' Nothing below runs when the key matches no master row.
        If edu_mst.Rows.Count > 0 Then '本体
            If fam_pat_data.Item(0).collenge_mno = "社会人" Then
                uni_school_first_year_val = 0
                uni_school_next_year_val = uni_school_first_year_val
            ElseIf fam_pat_data.Item(0).sch_status_mno = "大学" Then
                If fam_pat_data.Item(0).sch_status_grade <> 1 Then
                    ' The even split needs school_age at least as large as the current grade.
                    ' Otherwise both amounts keep 0. For example, 1800000 with school_age 4 and
                    ' grade 2 is divided by 3, giving 600000 a year.
                    If edu_mst(0).school_age >= fam_pat_data.Item(0).sch_status_grade Then
                        uni_school_first_year_val = Math.Ceiling(college_total / (edu_mst(0).school_age - fam_pat_data.Item(0).sch_status_grade + 1))
                        uni_school_next_year_val = uni_school_first_year_val
                    End If
                Else
                    ' "仕送り" adds send_money to each year's weight. With 100 first, 80 later, 20
                    ' sent and school_age 4, the divisor is 420, and 840 gives 240 and 200.
                    If fam_pat_data.Item(0).area_mno = "仕送り" Then
                        all = edu_mst(0).first_year_money + edu_mst(0).send_money + (edu_mst(0).next_year_money + edu_mst(0).send_money) * (edu_mst(0).school_age - 1)
                        uni_school_first_year_val = Math.Ceiling(college_total * (edu_mst(0).first_year_money + edu_mst(0).send_money) / all)
                        uni_school_next_year_val = Math.Ceiling(college_total * (edu_mst(0).next_year_money + edu_mst(0).send_money) / all)
                    Else
                        all = edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1)
                        uni_school_first_year_val = Math.Ceiling(college_total * edu_mst(0).first_year_money / all)
                        uni_school_next_year_val = Math.Ceiling(college_total * edu_mst(0).next_year_money / all)
                    End If
                End If
            Else
                If fam_pat_data.Item(0).area_mno = "仕送り" Then
                    all = edu_mst(0).first_year_money + edu_mst(0).send_money + (edu_mst(0).next_year_money + edu_mst(0).send_money) * (edu_mst(0).school_age - 1)
                    uni_school_first_year_val = Math.Ceiling(college_total * (edu_mst(0).first_year_money + edu_mst(0).send_money) / all)
                    uni_school_next_year_val = Math.Ceiling(college_total * (edu_mst(0).next_year_money + edu_mst(0).send_money) / all)
                Else
                    all = edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1)
                    uni_school_first_year_val = Math.Ceiling(college_total * edu_mst(0).first_year_money / all)
                    uni_school_next_year_val = Math.Ceiling(college_total * edu_mst(0).next_year_money / all)
                End If
            End If

            ' a is the exponent counter. The grade blocks start it at 0, and the pre-university
            ' branch sets it from the child's age.
            Dim a As Double = 0
            Dim uni_year1_val As Double
            Dim uni_year1_upval As Double
            Dim uni_year2_val As Double
            Dim uni_year2_upval As Double
            Dim uni_year3_val As Double
            Dim uni_year3_upval As Double
            Dim uni_year4_val As Double
            Dim uni_year4_upval As Double
            Dim uni_year5_val As Double
            Dim uni_year5_upval As Double
            Dim uni_year6_val As Double
            Dim uni_year6_upval As Double

            ' A sixth-year student gets only year 6 filled, with factor 1, and only when
            ' school_age is at least 6.
            If fam_pat_data.Item(0).sch_status_grade = 6 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                uni_year2_val = 0
                uni_year2_upval = 0
                If edu_mst(0).school_age >= 3 Then
                    uni_year3_val = 0
                    uni_year3_upval = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    uni_year4_val = 0
                    uni_year4_upval = 0
                End If
                If edu_mst(0).school_age >= 6 Then
                    uni_year5_val = 0
                    uni_year5_upval = 0
                    a = a
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' For grade 5, years 5 and 6 are filled together, with exponents 0 and 1, only when
            ' school_age reaches 6.
            If fam_pat_data.Item(0).sch_status_grade = 5 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                uni_year2_val = 0
                uni_year2_upval = 0
                If edu_mst(0).school_age >= 3 Then
                    uni_year3_val = 0
                    uni_year3_upval = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    uni_year4_val = 0
                    uni_year4_upval = 0
                End If
                If edu_mst(0).school_age >= 6 Then
                    a = a
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' For grade 4, the counter increases only inside the school_age checks, so with
            ' school_age 6 years 4 to 6 use exponents 0 to 2.
            If fam_pat_data.Item(0).sch_status_grade = 4 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                uni_year2_val = 0
                uni_year2_upval = 0
                If edu_mst(0).school_age >= 3 Then
                    uni_year3_val = 0
                    uni_year3_upval = 0
                End If
                If edu_mst(0).school_age >= 4 Then
                    a = a
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' For grade 3, years 3 and 4 depend on school_age 3 and 4, and years 5 and 6 on 6.
            ' With school_age 4 only years 3 and 4 are filled.
            If fam_pat_data.Item(0).sch_status_grade = 3 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                uni_year2_val = 0
                uni_year2_upval = 0
                If edu_mst(0).school_age >= 3 Then
                    a = a
                    uni_year3_val = uni_school_next_year_val
                    uni_year3_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 4 Then
                    a += 1
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' For grade 2, year 2 is always filled with exponent 0, and the later years follow the
            ' school_age checks.
            If fam_pat_data.Item(0).sch_status_grade = 2 Then
                uni_year1_val = 0
                uni_year1_upval = 0
                a = a
                uni_year2_val = uni_school_next_year_val
                uni_year2_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                If edu_mst(0).school_age >= 3 Then
                    a += 1
                    uni_year3_val = uni_school_next_year_val
                    uni_year3_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 4 Then
                    a += 1
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' Only the grade-1 block uses uni_school_first_year_val, for year 1. Every other
            ' filled year uses the later-year amount.
            If fam_pat_data.Item(0).sch_status_grade = 1 Then
                a = a
                uni_year1_val = uni_school_first_year_val
                uni_year1_upval = (1 + edu_up_per / 100) ^ a * uni_school_first_year_val
                a += 1
                uni_year2_val = uni_school_next_year_val
                uni_year2_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                If edu_mst(0).school_age >= 3 Then
                    a += 1
                    uni_year3_val = uni_school_next_year_val
                    uni_year3_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 4 Then
                    a += 1
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' Any status before university replaces the grade results and starts year 1 at
            ' exponent 19 minus the adjusted age.
            If fam_pat_data.Item(0).sch_status_mno = "" Or fam_pat_data.Item(0).sch_status_mno = "幼稚園" Or fam_pat_data.Item(0).sch_status_mno = "小学校" Or fam_pat_data.Item(0).sch_status_mno = "中学校" Or fam_pat_data.Item(0).sch_status_mno = "高校" Then
                Dim ag As Double
                If fam_snto1.Item(0).Isfam_birthdayNull = False Then
                    Dim f_birth As String()
                    Dim fam_birthday As String
                    fam_birthday = fam_snto1.Item(0).fam_birthday
                    f_birth = Split(fam_birthday, "/")
                    ' The string parts are subtracted through VB's implicit conversion. ag stays 0
                    ' when the birthday is null.
                    ag = base_date(0) - f_birth(0)
                    ' Because And binds tighter than Or, this means (April 1) or any month before
                    ' April. Both operators evaluate every part, so month and day must both be
                    ' present.
                    If f_birth(1) = 4 And f_birth(2) = 1 Or f_birth(1) < 4 Then
                        ag += 1
                    End If
                End If
                If base_date(1) = 4 And base_date(2) = 1 Or base_date(1) < 4 Then
                    ag -= 1
                End If
                Dim uni_school_goal_age1 As Integer
                ' With base 2020/5/10 and birthday 2005/2/1, ag is 15 + 1 = 16, so the Integer
                ' starting exponent is 3.
                uni_school_goal_age1 = 19 - ag
                a = uni_school_goal_age1
                uni_year1_val = uni_school_first_year_val
                uni_year1_upval = (1 + edu_up_per / 100) ^ a * uni_school_first_year_val
                a += 1
                uni_year2_val = uni_school_next_year_val
                uni_year2_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                If edu_mst(0).school_age >= 3 Then
                    a += 1
                    uni_year3_val = uni_school_next_year_val
                    uni_year3_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 4 Then
                    a += 1
                    uni_year4_val = uni_school_next_year_val
                    uni_year4_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
                If edu_mst(0).school_age >= 6 Then
                    a += 1
                    uni_year5_val = uni_school_next_year_val
                    uni_year5_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                    a += 1
                    uni_year6_val = uni_school_next_year_val
                    uni_year6_upval = (1 + edu_up_per / 100) ^ a * uni_school_next_year_val
                End If
            End If
            ' The plain amounts come first and the grown ones second, keyed by emergency_pat_no
            ' and child_edu_no. Years that no block filled are passed as 0.
            Eme_chi_edu_tblTableAdapter.uni_val_up(uni_year1_val, uni_year2_val, uni_year3_val, uni_year4_val, uni_year5_val, uni_year6_val, uni_year1_upval, uni_year2_upval, uni_year3_upval, uni_year4_upval, uni_year5_upval, uni_year6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, fam_pat_data.Item(0).emergency_pat_no, fam_pat_data.Item(0).child_edu_no)

            'テーブルから選択分を読み込む
            Dim uniu_data As MONEY_BALANCE_PLANNING.moneyDataSet.eme_chi_edu_tblDataTable
            ' The rows are read back with the literals 3 and 3, so the sums include the values
            ' just written.
            uniu_data = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 3)
            Dim all_val2 As Double
            Dim all_nyval2 As Double
            If uniu_data.Rows.Count > 0 Then
                ' Each pass overwrites both sums, so the last row returned decides the totals.
                ' With no rows they stay 0.
                For c = 0 To uniu_data.Rows.Count - 1
                    all_val2 = uniu_data.Item(c).kind_school_val + uniu_data.Item(c).ele_school_val + uniu_data.Item(c).mid_school_val + uniu_data.Item(c).high_school_val + uniu_data.Item(c).univ_school_val
                    ' The grown year columns are added and rounded to a whole number with
                    ' midpoints away from zero. all_val2 is not rounded.
                    all_nyval2 = Math.Round(uniu_data.Item(c).kind1_upval + uniu_data.Item(c).kind2_upval + uniu_data.Item(c).kind3_upval + uniu_data.Item(c).kind4_upval + uniu_data.Item(c).kind5_upval + uniu_data.Item(c).kind6_upval + uniu_data.Item(c).ele1_upval + uniu_data.Item(c).ele2_upval + uniu_data.Item(c).ele3_upval + uniu_data.Item(c).ele4_upval + uniu_data.Item(c).ele5_upval + uniu_data.Item(c).ele6_upval + uniu_data.Item(c).mid1_upval + uniu_data.Item(c).mid2_upval + uniu_data.Item(c).mid3_upval + uniu_data.Item(c).high1_upval + uniu_data.Item(c).high2_upval + uniu_data.Item(c).high3_upval + uniu_data.Item(c).uni1_upval + uniu_data.Item(c).uni2_upval + uniu_data.Item(c).uni3_upval + uniu_data.Item(c).uni4_upval + uniu_data.Item(c).uni5_upval + uniu_data.Item(c).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next c
            End If
            ' Label pair 3 shows the plain total first and the rounded grown total second.
            maininc_chi_edu_all_val_label3.Text = all_val2
            maininc_chi_edu_all_upval_label3.Text = all_nyval2
            ' Both totals are stored on this settings row's keys before cals runs.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val2, plan_sel_family_no.Text, sel_fami_pat_no.Text, fam_pat_data.Item(0).emergency_pat_no, fam_pat_data.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_nyval2, plan_sel_family_no.Text, sel_fami_pat_no.Text, fam_pat_data.Item(0).emergency_pat_no, fam_pat_data.Item(0).child_edu_no)

            ' cals receives the selector controls, then maininc_chi_edu_all_cal is called with
            ' this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
