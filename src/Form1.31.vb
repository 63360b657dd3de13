' Runs when the elementary-school amount box passes validation. It first saves the edit, then
' reads back this child's education row, the pattern's base date, the yearly education increase
' rate, the family member and the school master row. It splits the entered total into six yearly
' amounts, each paired with an inflated amount, and writes all twelve back. It then re-totals the
' education rows, shows and stores the totals, and passes control to cals.maineme_chi_edu_all_cal.
' Every query is keyed by the texts of plan_sel_family_no and sel_fami_pat_no.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the plain education total computed at the end of the handler.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_val_label3 As System.Windows.Forms.Label
    Friend WithEvents maineme_chi_edu_ele_school_val3 As System.Windows.Forms.TextBox
    Friend WithEvents Eme_chi_edu_tbl1_3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl1_3TableAdapter
    ''' <summary>
    ''' Shows the rounded total of all inflated yearly amounts.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_all_upval_label3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Validated fires only after validation succeeded, so the computation runs once per accepted
    ''' edit.
    ''' </summary>
    Private Sub maineme_chi_edu_ele_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_ele_school_val3.Validated

        ' EndEdit pushes the box's pending value into the bound row before UpdateAll saves it.
        ' Without it, the reads below would return the old amount.
        Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' If the text does not parse, TryParse leaves 0, so every yearly amount written below
        ' becomes 0.
        Double.TryParse(maineme_chi_edu_ele_school_val3.Text, ele_school_val)
        ' Only row 0 is used from here on. An empty result makes the indexing throw.
        Dim educat_pers_data As moneyDataSet.eme_chi_edu_tbl1_3DataTable = Eme_chi_edu_tbl1_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_data As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split on "/" into year, month and day parts, which are later compared as
        ' numbers through implicit conversion.
        Dim base_date_ar() As String = Split(fam_data(0).base_date, "/")

        Dim base As moneyDataSet.increase_budget_pay_tblDataTable
        base = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a yearly percentage. A value of 2 gives a growth factor of 1.02 per
        ' year.
        Dim educat_up_per As Decimal = base(0).education_up_per
        ' The family member linked through child_edu_fs_no supplies the birthday used for children
        ' not yet in school.
        Dim ltc_care_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, educat_pers_data(0).child_edu_fs_no)
        Dim n20_val, n20_upval As Double
        Dim int_val As Double
        Dim kstr As String
        ' The master row key is "小学校" followed by the row's ele_school_mno.
        kstr = "小学校" & educat_pers_data(0).ele_school_mno
        Dim base_edu_mst As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(kstr)
        Dim base_ele_val1, base_ele_val2, base_ele_val3, base_ele_val4, base_ele_val5, base_ele_val6, base_ele_val7, _
        base_ele_val8, base_ele_val9, base_ele_val10, base_ele_val11, base_ele_val12, lp, all_val, all_upval As Double
        Dim educat_pers_datax As moneyDataSet.eme_chi_edu_tblDataTable
        Dim base_year As Double
        ' With no master row, nothing is computed, saved or passed on to cals.
        If base_edu_mst.Rows.Count > 0 Then
            If educat_pers_data(0).sch_status_mno = "小学校" Then
                If educat_pers_data(0).sch_status_grade <> 1 Then
                    ' The total is split evenly over the remaining years, counting the current
                    ' one. With school_age 6, grade 4 and 300000, that is 3 years of 100000.
                    ' Ceiling rounds up, so the yearly sum can exceed the entry.
                    n20_val = Math.Ceiling(ele_school_val / (base_edu_mst(0).school_age - educat_pers_data(0).sch_status_grade + 1))
                    ' Every remaining year gets the same amount.
                    n20_upval = n20_val
                Else
                    ' int_val is the weight of a full course: one first year plus (school_age - 1)
                    ' later years. With first 120, next 100 and school_age 6, int_val is 620, and
                    ' an entry of 620000 gives n20_val 120000 and n20_upval 100000.
                    int_val = (base_edu_mst(0).first_year_money + base_edu_mst(0).next_year_money * (base_edu_mst(0).school_age - 1))
                    n20_val = Math.Ceiling(ele_school_val * base_edu_mst(0).first_year_money / int_val)
                    n20_upval = Math.Ceiling(ele_school_val * base_edu_mst(0).next_year_money / int_val)
                End If
            ElseIf educat_pers_data(0).sch_status_mno = "大学" Or educat_pers_data(0).sch_status_mno = "高校" Or educat_pers_data(0).sch_status_mno = "中学校" Then
                ' A child already past this stage has no elementary cost.
                n20_val = 0
                n20_upval = n20_val
            Else
                ' A child not yet in elementary school gets the same first-year and later-year
                ' split as grade 1.
                int_val = (base_edu_mst(0).first_year_money + base_edu_mst(0).next_year_money * (base_edu_mst(0).school_age - 1))
                n20_val = Math.Ceiling(ele_school_val * base_edu_mst(0).first_year_money / int_val)
                n20_upval = Math.Ceiling(ele_school_val * base_edu_mst(0).next_year_money / int_val)
            End If

            ' lp counts the years from now and is the exponent of the growth factor.
            lp = 0
            ' ele_val_up takes the nominal slots in the order 7, 6, 5, 4, 3, 1 and the inflated
            ' slots in the order 12, 11, 10, 9, 8, 2, so the pairs 7/12 through 1/2 run from the
            ' first year to the sixth. In grade 6 only the last pair is filled, with lp 0, so its
            ' inflated value equals the nominal one. Pairs for past years are zeroed.
            If educat_pers_data(0).sch_status_mno = "小学校" And educat_pers_data(0).sch_status_grade = 6 Then
                base_ele_val7 = 0
                base_ele_val12 = 0
                base_ele_val6 = 0
                base_ele_val11 = 0
                base_ele_val5 = 0
                base_ele_val10 = 0
                base_ele_val4 = 0
                base_ele_val9 = 0
                base_ele_val3 = 0
                base_ele_val8 = 0
                lp = lp
                base_ele_val1 = n20_upval
                base_ele_val2 = (1 + educat_up_per / 100) ^ lp * n20_upval
            End If
            ' Example for grade 5 with rate 2 and n20_upval 100000: pair 3/8 gets 100000 and
            ' 100000, and pair 1/2 gets 100000 and 102000.
            If educat_pers_data(0).sch_status_mno = "小学校" And educat_pers_data(0).sch_status_grade = 5 Then
                base_ele_val7 = 0
                base_ele_val12 = 0
                base_ele_val6 = 0
                base_ele_val11 = 0
                base_ele_val5 = 0
                base_ele_val10 = 0
                base_ele_val4 = 0
                base_ele_val9 = 0
                lp = lp
                base_ele_val3 = n20_upval
                base_ele_val8 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val1 = n20_upval
                base_ele_val2 = (1 + educat_up_per / 100) ^ lp * n20_upval
            End If

            If educat_pers_data(0).sch_status_mno = "小学校" And educat_pers_data(0).sch_status_grade = 4 Then
                base_ele_val7 = 0
                base_ele_val12 = 0
                base_ele_val6 = 0
                base_ele_val11 = 0
                base_ele_val5 = 0
                base_ele_val10 = 0
                lp = lp
                base_ele_val4 = n20_upval
                base_ele_val9 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val3 = n20_upval
                base_ele_val8 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val1 = n20_upval
                base_ele_val2 = (1 + educat_up_per / 100) ^ lp * n20_upval
            End If
            If educat_pers_data(0).sch_status_mno = "小学校" And educat_pers_data(0).sch_status_grade = 3 Then
                base_ele_val7 = 0
                base_ele_val12 = 0
                base_ele_val6 = 0
                base_ele_val11 = 0
                lp = lp
                base_ele_val5 = n20_upval
                base_ele_val10 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val4 = n20_upval
                base_ele_val9 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val3 = n20_upval
                base_ele_val8 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val1 = n20_upval
                base_ele_val2 = (1 + educat_up_per / 100) ^ lp * n20_upval
            End If
            If educat_pers_data(0).sch_status_mno = "小学校" And educat_pers_data(0).sch_status_grade = 2 Then
                base_ele_val7 = 0
                base_ele_val12 = 0
                lp = lp
                base_ele_val6 = n20_upval
                base_ele_val11 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val5 = n20_upval
                base_ele_val10 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val4 = n20_upval
                base_ele_val9 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val3 = n20_upval
                base_ele_val8 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val1 = n20_upval
                base_ele_val2 = (1 + educat_up_per / 100) ^ lp * n20_upval
            End If
            ' In grade 1 the first slot uses the first-year amount n20_val, and the later slots
            ' use n20_upval.
            If educat_pers_data(0).sch_status_mno = "小学校" And educat_pers_data(0).sch_status_grade = 1 Then
                lp = lp
                base_ele_val7 = n20_val
                base_ele_val12 = (1 + educat_up_per / 100) ^ lp * n20_val
                lp = lp + 1
                base_ele_val6 = n20_upval
                base_ele_val11 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val5 = n20_upval
                base_ele_val10 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val4 = n20_upval
                base_ele_val9 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val3 = n20_upval
                base_ele_val8 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val1 = n20_upval
                base_ele_val2 = (1 + educat_up_per / 100) ^ lp * n20_upval
            End If
            ' Not yet in elementary school. Entry is lp2 years away, and that many years of
            ' inflation apply to year 1.
            If educat_pers_data(0).sch_status_mno <> "小学校" And educat_pers_data(0).sch_status_mno <> "大学" And educat_pers_data(0).sch_status_mno <> "高校" And educat_pers_data(0).sch_status_mno <> "中学校" Then
                ' With a null birthday, base_year keeps its earlier value, which is 0 on a first
                ' pass, so lp2 becomes 7 or 8.
                If ltc_care_tbl(0).Isfam_birthdayNull = False Then
                    Dim base_birth_ar() As String
                    Dim work_s As String = ltc_care_tbl(0).fam_birthday
                    base_birth_ar = Split(work_s, "/")
                    ' Age is the difference in year parts. A birthday of April 1 or before April
                    ' adds one, which counts the child into the earlier school cohort.
                    base_year = base_date_ar(0) - base_birth_ar(0)
                    If (base_birth_ar(1) = 4 And base_birth_ar(2) = 1) Or (base_birth_ar(1) < 4) Then
                        base_year = base_year + 1
                    End If
                End If
                ' A base date of April 1 or before April falls in the previous school year, so one
                ' is taken off. Example: born in May five years before the base year, with base
                ' month June, gives base_year 5 and lp2 2.
                If (base_date_ar(1) = 4 And base_date_ar(2) = 1) Or (base_date_ar(1) < 4) Then
                    base_year = base_year - 1
                End If
                ' lp2 is the number of years until entry. It can be 0 or negative for an older
                ' child whose status is unset.
                Dim lp2 As Integer = CInt(7 - base_year)
                lp = lp2
                base_ele_val7 = n20_val
                base_ele_val12 = (1 + educat_up_per / 100) ^ lp * n20_val
                lp = lp + 1
                base_ele_val6 = n20_upval
                base_ele_val11 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val5 = n20_upval
                base_ele_val10 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val4 = n20_upval
                base_ele_val9 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val3 = n20_upval
                base_ele_val8 = (1 + educat_up_per / 100) ^ lp * n20_upval
                lp = lp + 1
                base_ele_val1 = n20_upval
                base_ele_val2 = (1 + educat_up_per / 100) ^ lp * n20_upval
            End If
            ' For 中学校, 高校 and 大学, and for an elementary grade outside 1 to 6, no fill block ran,
            ' so all twelve values written are 0. The row is identified by emergency_pat_no and
            ' child_edu_no.
            Eme_chi_edu_tblTableAdapter.ele_val_up(base_ele_val7, base_ele_val6, base_ele_val5, base_ele_val4, base_ele_val3, base_ele_val1, _
            base_ele_val12, base_ele_val11, base_ele_val10, base_ele_val9, base_ele_val8, base_ele_val2, _
            plan_sel_family_no.Text, sel_fami_pat_no.Text, educat_pers_data(0).emergency_pat_no, educat_pers_data(0).child_edu_no)
            ' The rows are read after the update so that the totals include the values just
            ' written.
            educat_pers_datax = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 1)
            If educat_pers_datax.Rows.Count > 0 Then
                ' all_val and all_upval are reassigned on each pass, so only the last row's sums
                ' remain after the loop.
                For i As Integer = 0 To educat_pers_datax.Rows.Count - 1
                    all_val = educat_pers_datax(i).kind_school_val + educat_pers_datax(i).ele_school_val + educat_pers_datax(i).mid_school_val + educat_pers_datax(i).high_school_val + educat_pers_datax(i).univ_school_val
                    ' The rounding gives whole units away from zero: 1234.5 becomes 1235.
                    all_upval = CDbl(Math.Round(educat_pers_datax(i).kind1_upval + _
                    educat_pers_datax(i).kind2_upval + _
                    educat_pers_datax(i).kind3_upval + _
                    educat_pers_datax(i).kind4_upval + _
                    educat_pers_datax(i).kind5_upval + _
                    educat_pers_datax(i).kind6_upval + _
                    educat_pers_datax(i).ele1_upval + _
                    educat_pers_datax(i).ele2_upval + _
                    educat_pers_datax(i).ele3_upval + _
                    educat_pers_datax(i).ele4_upval + _
                    educat_pers_datax(i).ele5_upval + _
                    educat_pers_datax(i).ele6_upval + _
                     educat_pers_datax(i).mid1_upval + _
                     educat_pers_datax(i).mid2_upval + _
                     educat_pers_datax(i).mid3_upval + _
                     educat_pers_datax(i).high1_upval + _
                     educat_pers_datax(i).high2_upval + _
                     educat_pers_datax(i).high3_upval + _
                     educat_pers_datax(i).uni1_upval + _
                     educat_pers_datax(i).uni2_upval + _
                     educat_pers_datax(i).uni3_upval + _
                     educat_pers_datax(i).uni4_upval + _
                     educat_pers_datax(i).uni5_upval + _
                     educat_pers_datax(i).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next i
            End If
            ' With no rows returned, both labels show 0.
            maineme_chi_edu_all_val_label3.Text = all_val
            maineme_chi_edu_all_upval_label3.Text = all_upval
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, educat_pers_data(0).emergency_pat_no, educat_pers_data(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, educat_pers_data(0).emergency_pat_no, educat_pers_data(0).child_edu_no)

            ' The selection controls are handed to cals before the call so that its calculation
            ' uses the current family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If
    End Sub
End Class
