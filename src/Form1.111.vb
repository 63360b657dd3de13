Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Data.Odbc
Imports Microsoft.Office.Interop
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Input box for the middle-school amount that the tbl4_6 handler reads after its Validated
    ''' event fires.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_mid_school_val6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Input box for the middle-school amount that the tbl4_5 handler reads after its Validated
    ''' event fires.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_mid_school_val5 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs when the tbl4_5 middle-school box loses focus with valid input. It saves the edit,
    ''' reads the plan's rows, and splits the typed total into per-year base amounts (val1, val2).
    ''' It then grows those amounts by the education increase rate and stores the six results.
    ''' Finally it recomputes the row's overall and increased totals, shows them, and hands off to
    ''' cals.subinc_chi_edu_all_cal.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_val5.Validated

        ' EndEdit and then UpdateAll have to run before any GetData call. Otherwise the rows read
        ' back below would not yet hold the value just typed.
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' If the text does not parse, TryParse sets mid_total to 0. Every share computed from it
        ' then comes out as 0.
        Double.TryParse(subinc_chi_edu_mid_school_val5.Text, mid_total)

        Dim vEme_chi_edu_tbl4_5 As moneyDataSet.eme_chi_edu_tbl4_5DataTable
        ' Every lookup below indexes row (0) of its result. So each query must return at least one
        ' row for this plan and pattern, or the indexing throws.
        vEme_chi_edu_tbl4_5 = Me.Eme_chi_edu_tbl4_5TableAdapter.GetData(plan_sel_family_no.Text(), sel_fami_pat_no.Text())

        Dim Vfam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        Vfam_pat_tbl = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text(), sel_fami_pat_no.Text())

        Dim VbaseDate() As String
        ' base_date must be a slash-separated string with at least three numeric parts. The parts
        ' are later read as year, month and day through CDbl.
        VbaseDate = Split(Vfam_pat_tbl(0).base_date, "/")

        Dim Vincrease_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        Vincrease_budget_pay_tbl = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text(), sel_fami_pat_no.Text())

        Dim ver_up_per As Decimal
        ' ver_up_per is the yearly percentage used to grow amounts. For example, 2 gives a factor
        ' of 1.02 per year counted.
        ver_up_per = Vincrease_budget_pay_tbl(0).education_up_per

        Dim Vfam_stru_tbl As moneyDataSet.fam_stru_tblDataTable
        ' The family-structure row is picked through the child's child_edu_fs_no. Only its
        ' birthday is used, in the elementary branch.
        Vfam_stru_tbl = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text(), sel_fami_pat_no.Text(), vEme_chi_edu_tbl4_5(0).child_edu_fs_no)

        Dim val1, val2, sum_col2_y As Double
        Dim eram_school_name As String

        ' The master lookup key is the text 中学校 with mid_school_mno appended. If no master row
        ' matches, the whole calculation is skipped, and only the save above has happened.
        eram_school_name = "中学校" & vEme_chi_edu_tbl4_5(0).mid_school_mno

        Dim Vedu_mst_tbl As moneyDataSet.edu_mstDataTable
        Vedu_mst_tbl = Me.Edu_mstTableAdapter.GetData(eram_school_name)

        If Vedu_mst_tbl.Rows.Count > 0 Then
            If vEme_chi_edu_tbl4_5(0).sch_status_mno = "中学校" Then
                ' For a current middle-school student past the first grade, the total is split
                ' evenly over the remaining years and rounded up. For example, school_age 3, grade
                ' 2 and total 1001 give ceil(1001 / 2) = 501 for both val1 and val2. A zero
                ' divisor here yields Infinity or NaN rather than an exception, because the
                ' division is in Double.
                If vEme_chi_edu_tbl4_5(0).sch_status_grade <> 1 Then
                    val1 = System.Math.Ceiling((mid_total / Convert.ToDouble(Vedu_mst_tbl(0).school_age - vEme_chi_edu_tbl4_5(0).sch_status_grade + 1)))
                    val2 = val1
                Else
                    ' For the first grade, the total is split in proportion to the first-year
                    ' amount and the later-year amounts. For example, first 200, next 100 and
                    ' school_age 3 give sum_col2_y = 400. A total of 1000 then gives val1 =
                    ' ceil(1000*200/400) = 500 and val2 = ceil(1000*100/400) = 250.
                    sum_col2_y = Convert.ToDouble(Vedu_mst_tbl(0).first_year_money + Vedu_mst_tbl(0).next_year_money * (Vedu_mst_tbl(0).school_age - 1))
                    val1 = System.Math.Ceiling(mid_total * Convert.ToDouble(Vedu_mst_tbl(0).first_year_money) / sum_col2_y)
                    val2 = System.Math.Ceiling(mid_total * Convert.ToDouble(Vedu_mst_tbl(0).next_year_money) / sum_col2_y)
                End If
            Else
                ' A child already in high school or university gets no middle-school amounts, so
                ' both bases are 0.
                If vEme_chi_edu_tbl4_5(0).sch_status_mno = "大学" Or vEme_chi_edu_tbl4_5(0).sch_status_mno = "高校" Then
                    val1 = 0
                    val2 = val1
                Else
                    ' Any other status, meaning a child not yet in middle school, uses the same
                    ' proportional first-year/later-year split as grade 1.
                    sum_col2_y = Convert.ToDouble(Vedu_mst_tbl(0).first_year_money + Vedu_mst_tbl(0).next_year_money * (Vedu_mst_tbl(0).school_age - 1))
                    val1 = System.Math.Ceiling(mid_total * Convert.ToDouble(Vedu_mst_tbl(0).first_year_money) / sum_col2_y)
                    val2 = System.Math.Ceiling(mid_total * Convert.ToDouble(Vedu_mst_tbl(0).next_year_money) / sum_col2_y)
                End If
            End If

            ' These six results are passed to mid_val_up in the order three, two, six, one, four,
            ' five. The "three/two/six" values hold unscaled bases. The "one/four/five" values
            ' hold the bases multiplied by the growth factor raised to year_cnt.
            Dim six_mon_upval As Double = 0
            Dim five_mon_upval As Double = 0
            Dim four_mon_upval As Double = 0
            Dim three_mon_upval As Double = 0
            Dim two_mon_upval As Double = 0
            Dim one_mon_upval As Double = 0
            Dim year_cnt As Double = 0
            Dim ky_cnt As Integer

            ' baseMonth defaults to 0. It stays 0 when the birthday is null, so ky_cnt then comes
            ' out as 13 or 14.
            Dim baseMonth As Double
            ' The grade blocks run whatever the status is. For a high-school or university child
            ' the bases are 0, so every result is 0. For a child who has not yet reached middle
            ' school, the later block overwrites all six values. A grade other than 1, 2 or 3
            ' leaves all six at 0.
            If vEme_chi_edu_tbl4_5(0).sch_status_grade = 3 Then
                ' Grade 3 fills only the last pair, with exponent 0, so five_mon_upval equals
                ' val2.
                three_mon_upval = 0
                one_mon_upval = 0
                two_mon_upval = 0
                four_mon_upval = 0
                year_cnt = year_cnt
                six_mon_upval = val2
                five_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
            End If
            If vEme_chi_edu_tbl4_5(0).sch_status_grade = 2 Then
                ' Grade 2 fills the second pair with exponent 0 and the last pair with exponent 1.
                ' For example, val2 250 at 2% gives four = 250 and five = 255.
                three_mon_upval = 0
                one_mon_upval = 0
                year_cnt = year_cnt
                two_mon_upval = val2
                four_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
                year_cnt = year_cnt + 1
                six_mon_upval = val2
                five_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
            End If
            If vEme_chi_edu_tbl4_5(0).sch_status_grade = 1 Then
                ' Grade 1 fills all three pairs, with exponents 0, 1 and 2. The first pair uses
                ' val1 and the other two use val2.
                year_cnt = year_cnt
                three_mon_upval = val1
                one_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val1
                year_cnt = year_cnt + 1
                two_mon_upval = val2
                four_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2

                year_cnt = year_cnt + 1
                six_mon_upval = val2
                five_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
            End If
            '小学生の場合
            If vEme_chi_edu_tbl4_5(0).sch_status_mno = "" Or vEme_chi_edu_tbl4_5(0).sch_status_mno = "幼稚園" Or vEme_chi_edu_tbl4_5(0).sch_status_mno = "小学校" Then
                ' The difference in years between base date and birthday is raised by one when the
                ' birthday falls before April 2. That is, the month is below 4, or the date is
                ' April 1.
                If Not Vfam_stru_tbl(0).Isfam_birthdayNull() Then
                    Dim chil_birth() As String
                    Dim birth_date_str As String
                    birth_date_str = Vfam_stru_tbl(0).fam_birthday
                    chil_birth = Split(birth_date_str, "/")
                    ' All three parts of the birthday must exist and be numeric. VB's And/Or
                    ' evaluate both sides, so chil_birth(2) is read even when the month alone
                    ' decides the test.
                    baseMonth = CDbl(VbaseDate(0)) - CDbl(chil_birth(0))

                    If (CDbl(chil_birth(1)) = 4 And CDbl(chil_birth(2)) = 1) Or CDbl(chil_birth(1)) < 4 Then
                        baseMonth = baseMonth + 1
                    End If

                End If
                ' The count is lowered by one when the base date falls before April 2. With a year
                ' difference of 6 and neither date before April 2, baseMonth is 6.
                If (CDbl(VbaseDate(1)) = 4 And CDbl(VbaseDate(2)) = 1) Or CDbl(VbaseDate(1)) < 4 Then
                    baseMonth = baseMonth - 1
                End If

                ' Continuing that example, ky_cnt = 13 - 6 = 7. The three grown values then use
                ' exponents 7, 8 and 9.
                ky_cnt = 13 - baseMonth

                year_cnt = ky_cnt
                three_mon_upval = val1
                one_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val1
                year_cnt = year_cnt + 1
                two_mon_upval = val2
                four_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
                year_cnt = year_cnt + 1
                six_mon_upval = val2
                five_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
            End If

            ' Stores the six values in the eme_chi_edu_tbl row picked by family number, pattern
            ' number, emergency_pat_no and child_edu_no. This must come before the re-read below,
            ' so the sums include them.
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(three_mon_upval, two_mon_upval, six_mon_upval, one_mon_upval, four_mon_upval, five_mon_upval, plan_sel_family_no.Text(), sel_fami_pat_no.Text(), vEme_chi_edu_tbl4_5(0).emergency_pat_no, vEme_chi_edu_tbl4_5(0).child_edu_no)


            Dim all_val As Double
            Dim upall_val As Double

            Dim Veme_chi_edu4_5 As moneyDataSet.eme_chi_edu_tblDataTable
            ' The query is called with the constant arguments 5 and 4. The tbl4_6 handler uses 6
            ' and 4.
            Veme_chi_edu4_5 = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text(), sel_fami_pat_no.Text(), 5, 4)

            If Veme_chi_edu4_5.Rows.Count > 0 Then

                ' Each pass overwrites all_val and upall_val, so the values kept are those of the
                ' last row returned. With no rows both stay 0.
                For k As Integer = 0 To Veme_chi_edu4_5.Rows.Count - 1
                    all_val = Veme_chi_edu4_5(k).kind_school_val + Veme_chi_edu4_5(k).ele_school_val + Veme_chi_edu4_5(k).mid_school_val + Veme_chi_edu4_5(k).high_school_val + Veme_chi_edu4_5(k).univ_school_val
                    ' The increased total is rounded to whole units with midpoint away from zero.
                    ' So 1234.5 becomes 1235, where banker's rounding would give 1234.
                    upall_val = Math.Round(Veme_chi_edu4_5(k).kind1_upval + Veme_chi_edu4_5(k).kind2_upval + Veme_chi_edu4_5(k).kind3_upval + Veme_chi_edu4_5(k).kind4_upval + Veme_chi_edu4_5(k).kind5_upval + Veme_chi_edu4_5(k).kind6_upval _
                                           + Veme_chi_edu4_5(k).ele1_upval + Veme_chi_edu4_5(k).ele2_upval + Veme_chi_edu4_5(k).ele3_upval + Veme_chi_edu4_5(k).ele4_upval + Veme_chi_edu4_5(k).ele5_upval + Veme_chi_edu4_5(k).ele6_upval _
                                           + Veme_chi_edu4_5(k).mid1_upval + Veme_chi_edu4_5(k).mid2_upval + Veme_chi_edu4_5(k).mid3_upval + Veme_chi_edu4_5(k).high1_upval + Veme_chi_edu4_5(k).high2_upval + Veme_chi_edu4_5(k).high3_upval _
                                           + Veme_chi_edu4_5(k).uni1_upval + Veme_chi_edu4_5(k).uni2_upval + Veme_chi_edu4_5(k).uni3_upval + Veme_chi_edu4_5(k).uni4_upval + Veme_chi_edu4_5(k).uni5_upval + Veme_chi_edu4_5(k).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next

            End If



            ' The Doubles are converted to text implicitly for display.
            subinc_chi_edu_all_val_label5.Text = all_val
            subinc_chi_edu_all_upval_label5.Text = upall_val
            ' The two totals are written back to the same keyed row that mid_val_up updated.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text(), sel_fami_pat_no.Text(), vEme_chi_edu_tbl4_5(0).emergency_pat_no, vEme_chi_edu_tbl4_5(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, plan_sel_family_no.Text(), sel_fami_pat_no.Text(), vEme_chi_edu_tbl4_5(0).emergency_pat_no, vEme_chi_edu_tbl4_5(0).child_edu_no)

            ' cals is given the same two selector controls before subinc_chi_edu_all_cal runs with
            ' this form. That call comes only after both totals above have been stored.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the tbl4_5 handler, but for the tbl4_6 box, its binding source, its table
    ''' adapter and the label6 controls.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_val6.Validated

        ' The edit is committed and saved before the re-reads below, for the same reason as in the
        ' tbl4_5 handler.
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_total As Double
        ' Unparseable input leaves mid_total at 0, which zeroes every share.
        Double.TryParse(subinc_chi_edu_mid_school_val6.Text, mid_total)

        Dim vEme_chi_edu_tbl4_6 As moneyDataSet.eme_chi_edu_tbl4_6DataTable
        ' Row (0) of this and each later lookup must exist.
        vEme_chi_edu_tbl4_6 = Me.Eme_chi_edu_tbl4_6TableAdapter.GetData(plan_sel_family_no.Text(), sel_fami_pat_no.Text())

        Dim Vfam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        Vfam_pat_tbl = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text(), sel_fami_pat_no.Text())

        Dim VbaseDate() As String
        VbaseDate = Split(Vfam_pat_tbl(0).base_date, "/")

        Dim Vincrease_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        Vincrease_budget_pay_tbl = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text(), sel_fami_pat_no.Text())

        Dim ver_up_per As Decimal
        ver_up_per = Vincrease_budget_pay_tbl(0).education_up_per

        Dim Vfam_stru_tbl As moneyDataSet.fam_stru_tblDataTable
        Vfam_stru_tbl = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text(), sel_fami_pat_no.Text(), vEme_chi_edu_tbl4_6(0).child_edu_fs_no)

        Dim val1, val2, sum_col2_y As Double
        Dim eram_school_name As String

        eram_school_name = "中学校" & vEme_chi_edu_tbl4_6(0).mid_school_mno

        Dim Vedu_mst_tbl As moneyDataSet.edu_mstDataTable
        ' The master key is 中学校 plus mid_school_mno. With no matching master row, nothing after
        ' the save runs.
        Vedu_mst_tbl = Me.Edu_mstTableAdapter.GetData(eram_school_name)

        If Vedu_mst_tbl.Rows.Count > 0 Then
            If vEme_chi_edu_tbl4_6(0).sch_status_mno = "中学校" Then
                ' Even split over the remaining middle-school years, rounded up. It is used when
                ' the child is a middle-school student past grade 1.
                If vEme_chi_edu_tbl4_6(0).sch_status_grade <> 1 Then
                    val1 = System.Math.Ceiling((mid_total / Convert.ToDouble(Vedu_mst_tbl(0).school_age - vEme_chi_edu_tbl4_6(0).sch_status_grade + 1)))
                    val2 = val1
                Else
                    ' Proportional split by first-year and later-year amounts, used for grade 1.
                    sum_col2_y = Convert.ToDouble(Vedu_mst_tbl(0).first_year_money + Vedu_mst_tbl(0).next_year_money * (Vedu_mst_tbl(0).school_age - 1))
                    val1 = System.Math.Ceiling(mid_total * Convert.ToDouble(Vedu_mst_tbl(0).first_year_money) / sum_col2_y)
                    val2 = System.Math.Ceiling(mid_total * Convert.ToDouble(Vedu_mst_tbl(0).next_year_money) / sum_col2_y)
                End If
            Else
                ' A high-school or university status zeroes both bases.
                If vEme_chi_edu_tbl4_6(0).sch_status_mno = "大学" Or vEme_chi_edu_tbl4_6(0).sch_status_mno = "高校" Then
                    val1 = 0
                    val2 = val1
                Else
                    ' Earlier stages use the proportional split.
                    sum_col2_y = Convert.ToDouble(Vedu_mst_tbl(0).first_year_money + Vedu_mst_tbl(0).next_year_money * (Vedu_mst_tbl(0).school_age - 1))
                    val1 = System.Math.Ceiling(mid_total * Convert.ToDouble(Vedu_mst_tbl(0).first_year_money) / sum_col2_y)
                    val2 = System.Math.Ceiling(mid_total * Convert.ToDouble(Vedu_mst_tbl(0).next_year_money) / sum_col2_y)
                End If
            End If

            Dim six_mon_upval As Double = 0
            Dim five_mon_upval As Double = 0
            Dim four_mon_upval As Double = 0
            Dim three_mon_upval As Double = 0
            Dim two_mon_upval As Double = 0
            Dim one_mon_upval As Double = 0
            Dim year_cnt As Double = 0
            Dim ky_cnt As Integer

            Dim baseMonth As Double
            ' Grade 3 fills only the last pair, with exponent 0.
            If vEme_chi_edu_tbl4_6(0).sch_status_grade = 3 Then
                three_mon_upval = 0
                one_mon_upval = 0
                two_mon_upval = 0
                four_mon_upval = 0
                year_cnt = year_cnt
                six_mon_upval = val2
                five_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
            End If
            ' Grade 2 uses exponents 0 and 1.
            If vEme_chi_edu_tbl4_6(0).sch_status_grade = 2 Then
                three_mon_upval = 0
                one_mon_upval = 0
                year_cnt = year_cnt
                two_mon_upval = val2
                four_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
                year_cnt = year_cnt + 1
                six_mon_upval = val2
                five_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
            End If
            ' Grade 1 uses exponents 0, 1 and 2.
            If vEme_chi_edu_tbl4_6(0).sch_status_grade = 1 Then
                year_cnt = year_cnt
                three_mon_upval = val1
                one_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val1
                year_cnt = year_cnt + 1
                two_mon_upval = val2
                four_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2

                year_cnt = year_cnt + 1
                six_mon_upval = val2
                five_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
            End If
            '小学生の場合
            If vEme_chi_edu_tbl4_6(0).sch_status_mno = "" Or vEme_chi_edu_tbl4_6(0).sch_status_mno = "幼稚園" Or vEme_chi_edu_tbl4_6(0).sch_status_mno = "小学校" Then
                ' A null birthday leaves baseMonth at 0.
                If Not Vfam_stru_tbl(0).Isfam_birthdayNull() Then
                    Dim chil_birth() As String
                    Dim birth_date_str As String
                    birth_date_str = Vfam_stru_tbl(0).fam_birthday
                    chil_birth = Split(birth_date_str, "/")
                    baseMonth = CDbl(VbaseDate(0)) - CDbl(chil_birth(0))

                    ' Add one when the birthday is before April 2.
                    If (CDbl(chil_birth(1)) = 4 And CDbl(chil_birth(2)) = 1) Or CDbl(chil_birth(1)) < 4 Then
                        baseMonth = baseMonth + 1
                    End If

                End If
                ' Subtract one when the base date is before April 2.
                If (CDbl(VbaseDate(1)) = 4 And CDbl(VbaseDate(2)) = 1) Or CDbl(VbaseDate(1)) < 4 Then
                    baseMonth = baseMonth - 1
                End If

                ' ky_cnt becomes the first exponent, and the next two pairs use ky_cnt+1 and
                ' ky_cnt+2.
                ky_cnt = 13 - baseMonth

                year_cnt = ky_cnt
                three_mon_upval = val1
                one_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val1
                year_cnt = year_cnt + 1
                two_mon_upval = val2
                four_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
                year_cnt = year_cnt + 1
                six_mon_upval = val2
                five_mon_upval = (1 + ver_up_per / 100) ^ year_cnt * val2
            End If

            ' Saves the six values before the totals are re-read.
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(three_mon_upval, two_mon_upval, six_mon_upval, one_mon_upval, four_mon_upval, five_mon_upval, plan_sel_family_no.Text(), sel_fami_pat_no.Text(), vEme_chi_edu_tbl4_6(0).emergency_pat_no, vEme_chi_edu_tbl4_6(0).child_edu_no)


            Dim all_val As Double
            Dim upall_val As Double

            Dim Veme_chi_edu4_5 As moneyDataSet.eme_chi_edu_tblDataTable
            ' The query is called with 6 and 4. The local keeps the 4_5 name from the other
            ' handler.
            Veme_chi_edu4_5 = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text(), sel_fami_pat_no.Text(), 6, 4)

            If Veme_chi_edu4_5.Rows.Count > 0 Then

                ' Only the last row's sums survive the loop. With no rows, both totals stay 0.
                For k As Integer = 0 To Veme_chi_edu4_5.Rows.Count - 1
                    all_val = Veme_chi_edu4_5(k).kind_school_val + Veme_chi_edu4_5(k).ele_school_val + Veme_chi_edu4_5(k).mid_school_val + Veme_chi_edu4_5(k).high_school_val + Veme_chi_edu4_5(k).univ_school_val
                    ' Rounded to whole units, midpoint away from zero.
                    upall_val = Math.Round(Veme_chi_edu4_5(k).kind1_upval + Veme_chi_edu4_5(k).kind2_upval + Veme_chi_edu4_5(k).kind3_upval + Veme_chi_edu4_5(k).kind4_upval + Veme_chi_edu4_5(k).kind5_upval + Veme_chi_edu4_5(k).kind6_upval _
                                           + Veme_chi_edu4_5(k).ele1_upval + Veme_chi_edu4_5(k).ele2_upval + Veme_chi_edu4_5(k).ele3_upval + Veme_chi_edu4_5(k).ele4_upval + Veme_chi_edu4_5(k).ele5_upval + Veme_chi_edu4_5(k).ele6_upval _
                                           + Veme_chi_edu4_5(k).mid1_upval + Veme_chi_edu4_5(k).mid2_upval + Veme_chi_edu4_5(k).mid3_upval + Veme_chi_edu4_5(k).high1_upval + Veme_chi_edu4_5(k).high2_upval + Veme_chi_edu4_5(k).high3_upval _
                                           + Veme_chi_edu4_5(k).uni1_upval + Veme_chi_edu4_5(k).uni2_upval + Veme_chi_edu4_5(k).uni3_upval + Veme_chi_edu4_5(k).uni4_upval + Veme_chi_edu4_5(k).uni5_upval + Veme_chi_edu4_5(k).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next

            End If



            ' Shows both totals in the label6 controls before they are stored.
            subinc_chi_edu_all_val_label6.Text = all_val
            subinc_chi_edu_all_upval_label6.Text = upall_val
            ' Both totals are written to the same keyed row.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text(), sel_fami_pat_no.Text(), vEme_chi_edu_tbl4_6(0).emergency_pat_no, vEme_chi_edu_tbl4_6(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, plan_sel_family_no.Text(), sel_fami_pat_no.Text(), vEme_chi_edu_tbl4_6(0).emergency_pat_no, vEme_chi_edu_tbl4_6(0).child_edu_no)

            ' Same hand-off to cals, after the totals above have been stored.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub


End Class
