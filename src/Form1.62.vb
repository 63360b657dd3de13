' Recalculates a school-cost plan each time one of two amount boxes passes validation. It saves
' the edit, splits the entered amount into per-year figures using a master row, and stores each
' figure both flat and raised by a yearly percentage. Each handler first commits the bound edit
' and saves the whole dataset. It then reads the plan row, base date, increase percentage and
' family-structure row for the family and pattern numbers chosen on the form. After mid_val_up
' writes the figures, the reloaded rows are summed into two labels and written back, and finally
' cals gets the two selector controls and runs subeme_chi_edu_all_cal with this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Validated event drives the set-6 recalculation below.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_mid_school_val6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its Validated event drives the set-5 recalculation below.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_mid_school_val5 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs only after the box passes validation, so the typed amount is final. Every lookup below
    ''' indexes row 0, so the plan, pattern, increase and family-structure rows must already exist.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_val5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_val5.Validated
        ' EndEdit must come before UpdateAll, or the new amount stays in the binding source and
        ' the GetData calls below read the old database value.
        Me.Eme_chi_edu_tbl2_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim t_eme_chi_edu2_5 = Me.Eme_chi_edu_tbl2_5TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim t_fam_paj1 = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' base_date is expected as year/month/day separated by "/". The three parts feed the
        ' April-1 age rule further down.
        Dim base_datesp() As String = Split(t_fam_paj1(0).base_date, "/")
        Dim t_imp = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' Percentage growth per year, used as the base (1 + per_imp/100) in every inflated figure
        ' below.
        Dim per_imp = t_imp(0).education_up_per
        Dim t_fam_str = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), t_eme_chi_edu2_5(0).child_edu_fs_no)
        Dim t_edu_mst As moneyDataSet.edu_mstDataTable
        Dim school_ex1 As Double
        Dim school_ex2 As Double
        Dim school_exSUM As Double
        Dim input_val As Double
        ' If the text is not a number, TryParse leaves input_val at 0, so every derived amount
        ' becomes 0 rather than raising an error.
        Double.TryParse(Me.subeme_chi_edu_mid_school_val5.Text, input_val)
        Dim schS As String
        ' The master key is the literal school-type text joined with the row's mid_school_mno. It
        ' selects school_age, first_year_money and next_year_money.
        schS = "中学校" & t_eme_chi_edu2_5(0).mid_school_mno
        t_edu_mst = Me.Edu_mstTableAdapter.GetData(schS)

        Dim ele_ex5 As Double
        Dim ele_ex6 As Double
        Dim mid_ex5 As Double
        Dim mid_ex6 As Double
        Dim high_ex5 As Double
        Dim high_ex6 As Double
        Dim val As Double
        Dim t_eme_chi_edu5_6 As moneyDataSet.eme_chi_edu_tblDataTable
        ' Without a master row nothing is computed or written, and the labels and stored totals
        ' keep their previous values.
        If t_edu_mst.Rows.Count > 0 Then

            If t_eme_chi_edu2_5(0).sch_status_mno = "中学校" Then
                If t_eme_chi_edu2_5(0).sch_status_grade <> 1 Then
                    ' Past the first year, the entered amount is split evenly over the remaining
                    ' years and rounded up. Example: school_age 3, grade 2 and 100000 give 2 years
                    ' of 50000. A grade of school_age + 1 makes the divisor 0.
                    school_ex1 = Math.Ceiling(input_val / CDbl(t_edu_mst(0).school_age - (t_eme_chi_edu2_5(0).sch_status_grade) + 1))
                    school_ex2 = school_ex1
                Else
                    ' The total cost over all years weights the entered amount. For example, first
                    ' 200, next 100 and school_age 3 give a total of 400.
                    school_exSUM = CDbl(t_edu_mst(0).first_year_money + (t_edu_mst(0).next_year_money * (t_edu_mst(0).school_age - 1)))

                    ' With that total, an input of 1000 gives a first-year share of
                    ' ceiling(1000*200/400) = 500.
                    school_ex1 = Math.Ceiling(input_val * CDbl(t_edu_mst(0).first_year_money) / school_exSUM)

                    ' For later years the same input gives ceiling(1000*100/400) = 250, so 500 +
                    ' 2*250 returns the 1000 entered.
                    school_ex2 = Math.Ceiling(input_val * CDbl(t_edu_mst(0).next_year_money) / school_exSUM)
                End If
            ElseIf t_eme_chi_edu2_5(0).sch_status_mno = "大学" Or t_eme_chi_edu2_5(0).sch_status_mno = "高校" Then
                school_ex1 = 0
                school_ex2 = school_ex1
            Else
                school_exSUM = CDbl(t_edu_mst(0).first_year_money + (t_edu_mst(0).next_year_money * (t_edu_mst(0).school_age - 1)))

                school_ex1 = Math.Ceiling(input_val * CDbl(t_edu_mst(0).first_year_money) / school_exSUM)

                school_ex2 = Math.Ceiling(input_val * CDbl(t_edu_mst(0).next_year_money) / school_exSUM)
            End If
            ' val is the number of years from the base date to each stored year. It is the
            ' exponent of the yearly increase.
            val = 0

            ' These grade checks run whatever the status text is. A status of "", 幼稚園 or 小学校 has
            ' its results replaced by the age branch below.
            If t_eme_chi_edu2_5(0).sch_status_grade = 3 Then
                '通学　中学校　3年　
                ele_ex5 = 0
                ele_ex6 = 0
                mid_ex5 = 0
                mid_ex6 = 0
                val = val
                '中学校 up_per（％）
                high_ex5 = school_ex2
                ' With val still 0, Math.Pow gives 1, so the inflated figure equals the flat one
                ' for the only year left.
                high_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
            End If

            ' Two years remain, so the first is stored at the current level and the second is
            ' raised by one year of increase.
            If t_eme_chi_edu2_5(0).sch_status_grade = 2 Then
                '通学　中学校　2年
                ele_ex5 = 0
                ele_ex6 = 0
                val = val
                '中学校 up_per（％）
                mid_ex5 = school_ex2
                mid_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
                ' Raising val to 1 multiplies the last year by (1 + per_imp/100). For example, 5
                ' percent turns 250 into 262.5.
                val += 1
                high_ex5 = school_ex2
                high_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
            End If
            ' All three years are filled. Only the first uses school_ex1, and the exponents run 0,
            ' 1 and 2.
            If t_eme_chi_edu2_5(0).sch_status_grade = 1 Then
                '通学　中学校　1年
                val = val
                '中学校 up_per（％）
                ele_ex5 = school_ex1
                ele_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex1
                val += 1
                mid_ex5 = school_ex2
                mid_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
                val += 1
                high_ex5 = school_ex2
                high_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
            End If
            ' For a child not yet at this level, the exponents start at the number of years until
            ' the first year instead of 0.
            If t_eme_chi_edu2_5(0).sch_status_mno = "" Or t_eme_chi_edu2_5(0).sch_status_mno = "幼稚園" Or t_eme_chi_edu2_5(0).sch_status_mno = "小学校" Then

                Dim age As Double
                ' With no birthday, age stays at its default of 0 before the base-date adjustment.
                If Not t_fam_str(0).Isfam_birthdayNull Then

                    Dim bif() As String
                    Dim bBday As String

                    bBday = t_fam_str(0).fam_birthday
                    bif = Split(bBday, "/")

                    age = CDbl(base_datesp(0)) - CDbl(bif(0))
                    ' A birthday on or before April 1 counts as one school year older. For
                    ' example, year difference 8 with a March birthday gives age 9.
                    If (CDbl(bif(1)) = 4 And CDbl(bif(2)) = 1) Or CDbl(bif(1)) < 4 Then
                        age += 1
                    End If
                End If

                ' A base date on or before April 1 falls in the earlier school year, so one is
                ' taken off the age.
                If (CDbl(base_datesp(1)) = 4 And CDbl(base_datesp(2)) = 1) Or CDbl(base_datesp(1)) < 4 Then
                    age -= 1
                End If

                Dim val_age As Integer
                ' 13 minus the school-year age gives the years until the first year. For example,
                ' age 8 gives 5, so the three years use exponents 5, 6 and 7.
                val_age = 13 - age

                val = val_age
                '中学校 up_per（％）
                ele_ex5 = school_ex1
                ele_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex1
                val += 1
                mid_ex5 = school_ex2
                mid_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
                val += 1
                high_ex5 = school_ex2
                high_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
            End If

            ' Writes the three flat figures and then the three inflated ones, converted to
            ' Decimal, into the row chosen by emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(ele_ex5), CDec(mid_ex5), CDec(high_ex5), CDec(ele_ex6), CDec(mid_ex6), CDec(high_ex6), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(t_eme_chi_edu2_5(0).emergency_pat_no), CInt(t_eme_chi_edu2_5(0).child_edu_no))
            ' Reloads rows for this set (5, 2) from the database, so the totals include the values
            ' just written.
            t_eme_chi_edu5_6 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 5, 2)
            Dim sum_val As Double
            Dim sum_val2 As Double
            If t_eme_chi_edu5_6.Rows.Count > 0 Then
                ' Each pass overwrites both sums, so only the last row's totals remain. With no
                ' rows, both stay 0.
                For i = 0 To (t_eme_chi_edu5_6.Rows.Count - 1)
                    sum_val = t_eme_chi_edu5_6(i).kind_school_val + t_eme_chi_edu5_6(i).ele_school_val + t_eme_chi_edu5_6(i).mid_school_val + t_eme_chi_edu5_6(i).high_school_val + t_eme_chi_edu5_6(i).univ_school_val
                    ' Rounded to a whole number with midpoints away from zero, so a raw total of
                    ' 1234.5 becomes 1235.
                    sum_val2 = Math.Round(t_eme_chi_edu5_6(i).kind1_upval + t_eme_chi_edu5_6(i).kind2_upval + t_eme_chi_edu5_6(i).kind3_upval + t_eme_chi_edu5_6(i).kind4_upval + t_eme_chi_edu5_6(i).kind5_upval + t_eme_chi_edu5_6(i).kind6_upval + t_eme_chi_edu5_6(i).ele1_upval + t_eme_chi_edu5_6(i).ele2_upval + t_eme_chi_edu5_6(i).ele3_upval + t_eme_chi_edu5_6(i).ele4_upval + t_eme_chi_edu5_6(i).ele5_upval + t_eme_chi_edu5_6(i).ele6_upval + t_eme_chi_edu5_6(i).mid1_upval + t_eme_chi_edu5_6(i).mid2_upval + t_eme_chi_edu5_6(i).mid3_upval + t_eme_chi_edu5_6(i).high1_upval + t_eme_chi_edu5_6(i).high2_upval + t_eme_chi_edu5_6(i).high3_upval + t_eme_chi_edu5_6(i).uni1_upval + t_eme_chi_edu5_6(i).uni2_upval + t_eme_chi_edu5_6(i).uni3_upval + t_eme_chi_edu5_6(i).uni4_upval + t_eme_chi_edu5_6(i).uni5_upval + t_eme_chi_edu5_6(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double is converted to text implicitly for display.
            Me.subeme_chi_edu_all_val_label5.Text = sum_val
            Me.subeme_chi_edu_all_upval_label5.Text = sum_val2
            ' Writes the flat total back to the same row that mid_val_up updated.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(sum_val), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), CInt(t_eme_chi_edu2_5(0).emergency_pat_no), CInt(t_eme_chi_edu2_5(0).child_edu_no))
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(sum_val2), CInt(Me.plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(t_eme_chi_edu2_5(0).emergency_pat_no), CInt(t_eme_chi_edu2_5(0).child_edu_no))
            ' cals gets the form's selector controls, not copies of their text, before
            ' subeme_chi_edu_all_cal runs with this form.
            Me.cals.plan_sel_family_no = Me.plan_sel_family_no
            Me.cals.sel_fami_pat_no = Me.sel_fami_pat_no
            Me.cals.subeme_chi_edu_all_cal(Me)

        End If
    End Sub

    ''' <summary>
    ''' Same steps as the set-5 handler, reading tbl2_6, loading set (6, 2) and filling the label6
    ''' pair.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_val6.Validated
        ' As in set 5, the edit is committed before the save, so the reads below see the new
        ' amount.
        Me.Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim t_eme_chi_edu2_6 = Me.Eme_chi_edu_tbl2_6TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim t_fam_paj1 = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_datesp() As String = Split(t_fam_paj1(0).base_date, "/")
        Dim t_imp = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim per_imp = t_imp(0).education_up_per
        Dim t_fam_str = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), t_eme_chi_edu2_6(0).child_edu_fs_no)
        Dim t_edu_mst As moneyDataSet.edu_mstDataTable
        Dim school_ex1 As Double
        Dim school_ex2 As Double
        Dim school_exSUM As Double
        Dim input_val As Double
        ' Non-numeric text leaves input_val at 0, which gives zero amounts.
        Double.TryParse(Me.subeme_chi_edu_mid_school_val6.Text, input_val)
        Dim schS As String
        schS = "中学校" & t_eme_chi_edu2_6(0).mid_school_mno
        ' Same key rule as set 5: the school-type literal joined with this row's mid_school_mno.
        t_edu_mst = Me.Edu_mstTableAdapter.GetData(schS)

        Dim ele_ex5 As Double
        Dim ele_ex6 As Double
        Dim mid_ex5 As Double
        Dim mid_ex6 As Double
        Dim high_ex5 As Double
        Dim high_ex6 As Double
        Dim val As Double
        Dim t_eme_chi_edu5_6 As moneyDataSet.eme_chi_edu_tblDataTable
        ' With no master row this handler writes nothing and leaves the label6 pair unchanged.
        If t_edu_mst.Rows.Count > 0 Then

            If t_eme_chi_edu2_6(0).sch_status_mno = "中学校" Then
                If t_eme_chi_edu2_6(0).sch_status_grade <> 1 Then
                    ' Divides over the remaining years, the current one included. For example,
                    ' school_age 3 and grade 3 leave one year, which takes the whole input.
                    school_ex1 = Math.Ceiling(input_val / CDbl(t_edu_mst(0).school_age - (t_eme_chi_edu2_6(0).sch_status_grade) + 1))
                    school_ex2 = school_ex1
                Else
                    school_exSUM = CDbl(t_edu_mst(0).first_year_money + (t_edu_mst(0).next_year_money * (t_edu_mst(0).school_age - 1)))

                    school_ex1 = Math.Ceiling(input_val * CDbl(t_edu_mst(0).first_year_money) / school_exSUM)

                    school_ex2 = Math.Ceiling(input_val * CDbl(t_edu_mst(0).next_year_money) / school_exSUM)
                End If
            ElseIf t_eme_chi_edu2_6(0).sch_status_mno = "大学" Or t_eme_chi_edu2_6(0).sch_status_mno = "高校" Then
                ' Both per-year amounts are zero for these statuses.
                school_ex1 = 0
                school_ex2 = school_ex1
            Else
                ' Weighted split by first-year and next-year money, identical to the set-5
                ' calculation.
                school_exSUM = CDbl(t_edu_mst(0).first_year_money + (t_edu_mst(0).next_year_money * (t_edu_mst(0).school_age - 1)))

                school_ex1 = Math.Ceiling(input_val * CDbl(t_edu_mst(0).first_year_money) / school_exSUM)

                school_ex2 = Math.Ceiling(input_val * CDbl(t_edu_mst(0).next_year_money) / school_exSUM)
            End If
            val = 0

            ' Only the last year is filled, at exponent 0.
            If t_eme_chi_edu2_6(0).sch_status_grade = 3 Then
                '通学　中学校　3年　
                ele_ex5 = 0
                ele_ex6 = 0
                mid_ex5 = 0
                mid_ex6 = 0
                val = val
                '中学校 up_per（％）
                high_ex5 = school_ex2
                high_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
            End If

            ' Two years at exponents 0 and 1.
            If t_eme_chi_edu2_6(0).sch_status_grade = 2 Then
                '通学　中学校　2年
                ele_ex5 = 0
                ele_ex6 = 0
                val = val
                '中学校 up_per（％）
                mid_ex5 = school_ex2
                mid_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
                val += 1
                high_ex5 = school_ex2
                high_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
            End If
            ' Three years at exponents 0, 1 and 2, the first taking the first-year amount.
            If t_eme_chi_edu2_6(0).sch_status_grade = 1 Then
                '通学　中学校　1年
                val = val
                '中学校 up_per（％）
                ele_ex5 = school_ex1
                ele_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex1
                val += 1
                mid_ex5 = school_ex2
                mid_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
                val += 1
                high_ex5 = school_ex2
                high_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
            End If
            ' Replaces the grade-based results with age-based exponents.
            If t_eme_chi_edu2_6(0).sch_status_mno = "" Or t_eme_chi_edu2_6(0).sch_status_mno = "幼稚園" Or t_eme_chi_edu2_6(0).sch_status_mno = "小学校" Then

                Dim age As Double
                If Not t_fam_str(0).Isfam_birthdayNull Then

                    Dim bif() As String
                    Dim bBday As String

                    bBday = t_fam_str(0).fam_birthday
                    bif = Split(bBday, "/")

                    age = CDbl(base_datesp(0)) - CDbl(bif(0))
                    ' Same April-1 rule: a birthday before April, or on April 1, adds one.
                    If (CDbl(bif(1)) = 4 And CDbl(bif(2)) = 1) Or CDbl(bif(1)) < 4 Then
                        age += 1
                    End If
                End If

                ' A base date before April, or on April 1, takes one off.
                If (CDbl(base_datesp(1)) = 4 And CDbl(base_datesp(2)) = 1) Or CDbl(base_datesp(1)) < 4 Then
                    age -= 1
                End If

                Dim val_age As Integer
                ' Assigning to an Integer rounds any fraction, and the result becomes the first
                ' exponent.
                val_age = 13 - age

                val = val_age
                '中学校 up_per（％）
                ele_ex5 = school_ex1
                ele_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex1
                val += 1
                mid_ex5 = school_ex2
                mid_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
                val += 1
                high_ex5 = school_ex2
                high_ex6 = Math.Pow((1 + per_imp / 100), val) * school_ex2
            End If

            ' Stores flat and inflated figures for the set-6 row.
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(ele_ex5), CDec(mid_ex5), CDec(high_ex5), CDec(ele_ex6), CDec(mid_ex6), CDec(high_ex6), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(t_eme_chi_edu2_6(0).emergency_pat_no), CInt(t_eme_chi_edu2_6(0).child_edu_no))
            ' Reloads set (6, 2) so the totals reflect the figures just stored.
            t_eme_chi_edu5_6 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 6, 2)
            Dim sum_val As Double
            Dim sum_val2 As Double
            If t_eme_chi_edu5_6.Rows.Count > 0 Then
                ' As in set 5, each pass overwrites both sums, so the last row decides them.
                For i = 0 To (t_eme_chi_edu5_6.Rows.Count - 1)
                    sum_val = t_eme_chi_edu5_6(i).kind_school_val + t_eme_chi_edu5_6(i).ele_school_val + t_eme_chi_edu5_6(i).mid_school_val + t_eme_chi_edu5_6(i).high_school_val + t_eme_chi_edu5_6(i).univ_school_val
                    sum_val2 = Math.Round(t_eme_chi_edu5_6(i).kind1_upval + t_eme_chi_edu5_6(i).kind2_upval + t_eme_chi_edu5_6(i).kind3_upval + t_eme_chi_edu5_6(i).kind4_upval + t_eme_chi_edu5_6(i).kind5_upval + t_eme_chi_edu5_6(i).kind6_upval + t_eme_chi_edu5_6(i).ele1_upval + t_eme_chi_edu5_6(i).ele2_upval + t_eme_chi_edu5_6(i).ele3_upval + t_eme_chi_edu5_6(i).ele4_upval + t_eme_chi_edu5_6(i).ele5_upval + t_eme_chi_edu5_6(i).ele6_upval + t_eme_chi_edu5_6(i).mid1_upval + t_eme_chi_edu5_6(i).mid2_upval + t_eme_chi_edu5_6(i).mid3_upval + t_eme_chi_edu5_6(i).high1_upval + t_eme_chi_edu5_6(i).high2_upval + t_eme_chi_edu5_6(i).high3_upval + t_eme_chi_edu5_6(i).uni1_upval + t_eme_chi_edu5_6(i).uni2_upval + t_eme_chi_edu5_6(i).uni3_upval + t_eme_chi_edu5_6(i).uni4_upval + t_eme_chi_edu5_6(i).uni5_upval + t_eme_chi_edu5_6(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Shows the flat total in the set-6 label.
            Me.subeme_chi_edu_all_val_label6.Text = sum_val
            Me.subeme_chi_edu_all_upval_label6.Text = sum_val2
            ' Persists both totals to the same row keyed by emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(sum_val), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), CInt(t_eme_chi_edu2_6(0).emergency_pat_no), CInt(t_eme_chi_edu2_6(0).child_edu_no))
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(sum_val2), CInt(Me.plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(t_eme_chi_edu2_6(0).emergency_pat_no), CInt(t_eme_chi_edu2_6(0).child_edu_no))
            ' Passes the selector controls to cals and reruns its overall calculation, as in set
            ' 5.
            Me.cals.plan_sel_family_no = Me.plan_sel_family_no
            Me.cals.sel_fami_pat_no = Me.sel_fami_pat_no
            Me.cals.subeme_chi_edu_all_cal(Me)
        End If
    End Sub
End Class
