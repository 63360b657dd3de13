' Recomputes a child's university cost schedule each time the college amount text box is
' validated, using plan_sel_family_no and sel_fami_pat_no as the record keys throughout. The
' handler saves pending edits, then reads the current education record, the base date, the yearly
' increase percentage, the child's family-structure row and a cost master row chosen by college
' type. From these it splits the entered total into a first-year and a later-year amount and
' spreads them over six yearly slots, both plain and compounded by the increase rate. It writes
' the slots back, re-reads rows to fill and store two totals, and finally calls
' cals.subinc_chi_edu_all_cal with this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subinc_chi_edu_college_school_val2 As System.Windows.Forms.TextBox

    Private Sub subinc_chi_edu_college_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_school_val2.Validated
        Dim co_1 As Double
        Dim co_2 As Double
        Dim sum As Double

        ' Commits the pending edit and saves it before the GetData calls below, which return fresh
        ' tables; without the save they would read the values from before this edit.
        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' TryParse leaves college_total at 0 on empty or non-numeric text, so every amount below
        ' then comes out 0.
        Double.TryParse(subinc_chi_edu_college_school_val2.Text, college_total)
        ' The code reads row (0) of this and the next tables without a count check, so each query
        ' must return at least one row.
        Dim eme_chi_edu_tblDataTable = Me.Eme_chi_edu_tbl4_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is split on "/" and read as year, month and day in that order by the age
        ' calculation further down.
        Dim d_data() As String = Split(fam_pat_tblDataTable(0).base_date, "/")
        Dim m_ratio As Decimal

        '20.06.22 add start
        Dim increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage, used later as the growth factor (1 + m_ratio / 100)
        ' per year.
        m_ratio = increase_budget_pay_tblDataTable(0).education_up_per
        '20.06.22 add end

        '20.06.17 add start
        Dim fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_tblDataTable(0).child_edu_fs_no)
        '20.06.17 add end

        Dim max_y As Double
        Dim state_s As String

        ' Only a private entry with a non-empty study_mno adds study_mno to the master key; every
        ' other case looks up "大学" followed by collenge_mno alone.
        If eme_chi_edu_tblDataTable(0).collenge_mno = "国立" Then
            state_s = "大学" + eme_chi_edu_tblDataTable(0).collenge_mno
        ElseIf eme_chi_edu_tblDataTable(0).collenge_mno = "私立" And eme_chi_edu_tblDataTable(0).study_mno <> "" Then
            state_s = "大学" + eme_chi_edu_tblDataTable(0).collenge_mno + eme_chi_edu_tblDataTable(0).study_mno
        Else
            state_s = "大学" + eme_chi_edu_tblDataTable(0).collenge_mno
        End If
        Dim edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(state_s)
        Dim c9 As Double
        Dim c10 As Double
        Dim c11 As Double
        Dim c12 As Double
        Dim c13 As Double
        Dim c14 As Double
        Dim v9 As Double
        Dim v10 As Double
        Dim v11 As Double
        Dim v12 As Double
        Dim v13 As Double
        Dim v14 As Double
        Dim s_sum3 As Double
        Dim s_sum4 As Double
        ' With no master row, nothing below runs, so slots and totals keep their stored values
        ' even though the save above has already happened.
        If edu_mstDataTable.Rows.Count > 0 Then
            '２０１９.０７.３０ ADD START
            If eme_chi_edu_tblDataTable(0).collenge_mno = "社会人" Then
                co_1 = 0
                co_2 = co_1
            Else
                '２０１９.０７.３０ ADD END

                If eme_chi_edu_tblDataTable(0).sch_status_mno = "大学" Then
                    ' Only a student already past the first university year takes the even-spread
                    ' path; grade 1 uses the same proportional split as a child not yet at
                    ' university.
                    If eme_chi_edu_tblDataTable(0).sch_status_grade <> 1 Then
                        If edu_mstDataTable(0).school_age >= eme_chi_edu_tblDataTable(0).sch_status_grade Then
                            ' Past the first year, the total is spread evenly over the years left
                            ' (school_age - grade + 1) and rounded up. Example: 2,000,000 with
                            ' school_age 4 and grade 3 gives 1,000,000 a year. A grade above
                            ' school_age leaves both amounts at 0.
                            co_1 = Math.Ceiling(college_total / (edu_mstDataTable(0).school_age - eme_chi_edu_tblDataTable(0).sch_status_grade + 1))
                            co_2 = co_1
                        End If
                    Else
                        ' The total is split in proportion to the master costs: first_year_money
                        ' for year one and next_year_money for each of the other school_age - 1
                        ' years, with send_money added to both when the area is "仕送り". Example
                        ' without it: first 1,500,000, next 1,000,000, school_age 4 gives sum
                        ' 4,500,000, and a total of 9,000,000 gives co_1 3,000,000 and co_2
                        ' 2,000,000.
                        If eme_chi_edu_tblDataTable(0).area_mno = "仕送り" Then
                            sum = CType(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money + (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) * (edu_mstDataTable(0).school_age - 1), Double)
                            co_1 = Math.Ceiling(college_total * (edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money) / sum)
                            co_2 = Math.Ceiling(college_total * (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) / sum)
                        Else
                            sum = CType(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1), Double)
                            co_1 = Math.Ceiling(college_total * edu_mstDataTable(0).first_year_money / sum)
                            co_2 = Math.Ceiling(college_total * edu_mstDataTable(0).next_year_money / sum)
                        End If
                    End If
                Else
                    ' A status other than "大学" uses the same proportional split as a first-year
                    ' student.
                    If eme_chi_edu_tblDataTable(0).area_mno = "仕送り" Then
                        sum = CType(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money + (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) * (edu_mstDataTable(0).school_age - 1), Double)
                        co_1 = Math.Ceiling(college_total * (edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money) / sum)
                        co_2 = Math.Ceiling(college_total * (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) / sum)
                    Else
                        sum = CType(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1), Double)
                        co_1 = Math.Ceiling(college_total * edu_mstDataTable(0).first_year_money / sum)
                        co_2 = Math.Ceiling(college_total * edu_mstDataTable(0).next_year_money / sum)
                    End If
                End If
            End If

            ' max_y is the compounding exponent; each filled year gets one more year of growth
            ' than the one before it.
            max_y = 0
            ' Slots 9 to 14 stand for university years 1 to 6: c holds the plain amount and v
            ' holds it times (1 + m_ratio / 100) ^ max_y. Slot 11 needs school_age of at least 3,
            ' slot 12 at least 4, and slots 13 and 14 are filled together only when it is at least
            ' 6. Unassigned locals stay 0. For grade 6 only slot 14 gets an amount, at exponent 0.
            If eme_chi_edu_tblDataTable(0).sch_status_grade = 6 Then
                '２０２０.０４.１５　ADD START
                c9 = 0
                v9 = 0
                c10 = 0
                v10 = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    c11 = 0
                    v11 = 0
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    c12 = 0
                    v12 = 0
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    c13 = 0
                    v13 = 0
                    max_y = max_y
                    c14 = co_2
                    v14 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                '２０２０.０４.１５　ADD END

            End If
            ' Grade 5 fills slots 13 and 14 with exponents 0 and 1. Example: co_2 1,000,000 and
            ' m_ratio 2 give v13 1,000,000 and v14 1,020,000.
            If eme_chi_edu_tblDataTable(0).sch_status_grade = 5 Then
                '２０２０.０４.１５　ADD START
                c9 = 0
                v9 = 0
                c10 = 0
                v10 = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    c11 = 0
                    v11 = 0
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    c12 = 0
                    v12 = 0
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    max_y = max_y
                    c13 = co_2
                    v13 = (1 + m_ratio / 100) ^ max_y * co_2
                    max_y = max_y + 1
                    c14 = co_2
                    v14 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                '２０２０.０４.１５　ADD END

            End If
            ' Grade 4 starts at slot 12 with exponent 0. With school_age 4 only slot 12 is filled;
            ' with 6, slots 13 and 14 get exponents 1 and 2.
            If eme_chi_edu_tblDataTable(0).sch_status_grade = 4 Then
                '２０２０.０４.１５　ADD START
                c9 = 0
                v9 = 0
                c10 = 0
                v10 = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    c11 = 0
                    v11 = 0
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    max_y = max_y
                    c12 = co_2
                    v12 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    max_y = max_y + 1
                    c13 = co_2
                    v13 = (1 + m_ratio / 100) ^ max_y * co_2
                    max_y = max_y + 1
                    c14 = co_2
                    v14 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                '２０２０.０４.１５　ADD END

            End If
            ' Grade 3 starts at slot 11 with exponent 0 and counts up through each later slot that
            ' school_age allows.
            If eme_chi_edu_tblDataTable(0).sch_status_grade = 3 Then
                '２０２０.０４.１５　ADD START
                c9 = 0
                v9 = 0
                c10 = 0
                v10 = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    max_y = max_y
                    c11 = co_2
                    v11 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    max_y = max_y + 1
                    c12 = co_2
                    v12 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    max_y = max_y + 1
                    c13 = co_2
                    v13 = (1 + m_ratio / 100) ^ max_y * co_2
                    max_y = max_y + 1
                    c14 = co_2
                    v14 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                '２０２０.０４.１５　ADD END

            End If
            ' Grade 2 always fills slot 10 at exponent 0, whatever school_age is, and later slots
            ' only under the school_age conditions.
            If eme_chi_edu_tblDataTable(0).sch_status_grade = 2 Then
                '２０２０.０４.１５　ADD START
                c9 = 0
                v9 = 0
                max_y = max_y
                c10 = co_2
                v10 = (1 + m_ratio / 100) ^ max_y * co_2
                If edu_mstDataTable(0).school_age >= 3 Then
                    max_y = max_y + 1
                    c11 = co_2
                    v11 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    max_y = max_y + 1
                    c12 = co_2
                    v12 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    max_y = max_y + 1
                    c13 = co_2
                    v13 = (1 + m_ratio / 100) ^ max_y * co_2
                    max_y = max_y + 1
                    c14 = co_2
                    v14 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                '２０２０.０４.１５　ADD END

            End If
            ' Only grade 1 puts the first-year share co_1 into slot 9; later slots use co_2.
            ' Example: co_1 3,000,000, co_2 2,000,000, m_ratio 2, school_age 4 give v9 3,000,000,
            ' v10 2,040,000, v11 2,080,800 and v12 2,122,416.
            If eme_chi_edu_tblDataTable(0).sch_status_grade = 1 Then
                '２０２０.０４.１５　ADD START
                max_y = max_y
                c9 = co_1
                v9 = (1 + m_ratio / 100) ^ max_y * co_1
                max_y = max_y + 1
                c10 = co_2
                v10 = (1 + m_ratio / 100) ^ max_y * co_2
                If edu_mstDataTable(0).school_age >= 3 Then
                    max_y = max_y + 1
                    c11 = co_2
                    v11 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    max_y = max_y + 1
                    c12 = co_2
                    v12 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    max_y = max_y + 1
                    c13 = co_2
                    v13 = (1 + m_ratio / 100) ^ max_y * co_2
                    max_y = max_y + 1
                    c14 = co_2
                    v14 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                '２０２０.０４.１５　ADD END

            End If
            ' This block runs after the grade blocks and sets every slot they could have set under
            ' the same school_age conditions. For these statuses it therefore decides the result,
            ' starting compounding at the years left before university.
            If eme_chi_edu_tblDataTable(0).sch_status_mno = "" Or eme_chi_edu_tblDataTable(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tblDataTable(0).sch_status_mno = "小学校" Or eme_chi_edu_tblDataTable(0).sch_status_mno = "中学校" Or eme_chi_edu_tblDataTable(0).sch_status_mno = "高校" Then
                Dim year_age As Double

                ' With no birthday the year difference stays 0, and only the base-date adjustment
                ' below applies.
                If Not fam_stru_tblDataTable(0).Isfam_birthdayNull Then
                    Dim fam_birthday_d As String
                    fam_birthday_d = fam_stru_tblDataTable(0).fam_birthday
                    Dim d_data2() As String = Split(fam_birthday_d, "/")
                    year_age = CType(d_data(0), Double) - CType(d_data2(0), Double)
                    ' A birthday from January 1 to April 1 counts one more year, matching a school
                    ' year that starts on April 2.
                    If (CType(d_data2(1), Double) = 4 And CType(d_data2(2), Double) = 1) Or (CType(d_data2(1), Double) < 4) Then
                        year_age = year_age + 1
                    End If
                End If
                ' A base date on or before April 1 still falls in the previous school year, so one
                ' year is taken off.
                If (CType(d_data(1), Double) = 4 And CType(d_data(2), Double) = 1) Or (CType(d_data(1), Double) < 4) Then
                    year_age = year_age - 1
                End If
                Dim age_x As Integer
                ' Example: born 2010-05-10 with base date 2024-06-01 gives year_age 14 and age_x
                ' 5, so slot 9 is compounded five years and slot 10 six. Born 2010-03-15 with the
                ' same base date gives year_age 15 and age_x 4.
                age_x = 19 - year_age
                max_y = age_x

                '２０２０.０４.１５　ADD START
                c9 = co_1
                v9 = (1 + m_ratio / 100) ^ max_y * co_1
                max_y = max_y + 1
                c10 = co_2
                v10 = (1 + m_ratio / 100) ^ max_y * co_2
                If edu_mstDataTable(0).school_age >= 3 Then
                    max_y = max_y + 1
                    c11 = co_2
                    v11 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    max_y = max_y + 1
                    c12 = co_2
                    v12 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    max_y = max_y + 1
                    c13 = co_2
                    v13 = (1 + m_ratio / 100) ^ max_y * co_2
                    max_y = max_y + 1
                    c14 = co_2
                    v14 = (1 + m_ratio / 100) ^ max_y * co_2
                End If
                '２０２０.０４.１５　ADD END

            End If

            '２０２０.０４.１５　ADD START
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(CType(c9, Decimal?), CType(c10, Decimal?), CType(c11, Decimal?), CType(c12, Decimal?), CType(c13, Decimal?), CType(c14, Decimal?), CType(v9, Decimal?), CType(v10, Decimal?), CType(v11, Decimal?), CType(v12, Decimal?), CType(v13, Decimal?), CType(v14, Decimal?), plan_sel_family_no.Text, sel_fami_pat_no.Text, CType(eme_chi_edu_tblDataTable(0).emergency_pat_no, Integer?), CType(eme_chi_edu_tblDataTable(0).child_edu_no, Integer?))

            ' Rows are re-read after uni_val_up has stored the new slots, so the sums below
            ' include them.
            Dim eme_chi_edu_tblDataTable3 = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 4)

            If (eme_chi_edu_tblDataTable3.Rows.Count > 0) Then
                Dim cnt_s3 As Integer
                cnt_s3 = eme_chi_edu_tblDataTable3.Rows.Count - 1
                For index As Integer = 0 To cnt_s3
                    ' s_sum3 adds the plain school-stage amounts, while s_sum4 adds every per-year
                    ' increased amount and rounds to whole units with halves going away from zero,
                    ' so 2.5 becomes 3.
                    s_sum3 = eme_chi_edu_tblDataTable3(index).kind_school_val + eme_chi_edu_tblDataTable3(index).ele_school_val + eme_chi_edu_tblDataTable3(index).mid_school_val + eme_chi_edu_tblDataTable3(index).high_school_val + eme_chi_edu_tblDataTable3(index).univ_school_val
                    s_sum4 = Math.Round(eme_chi_edu_tblDataTable3(index).kind1_upval + eme_chi_edu_tblDataTable3(index).kind2_upval + eme_chi_edu_tblDataTable3(index).kind3_upval + eme_chi_edu_tblDataTable3(index).kind4_upval + eme_chi_edu_tblDataTable3(index).kind5_upval + eme_chi_edu_tblDataTable3(index).kind6_upval + eme_chi_edu_tblDataTable3(index).ele1_upval + eme_chi_edu_tblDataTable3(index).ele2_upval + eme_chi_edu_tblDataTable3(index).ele3_upval + eme_chi_edu_tblDataTable3(index).ele4_upval + eme_chi_edu_tblDataTable3(index).ele5_upval + eme_chi_edu_tblDataTable3(index).ele6_upval + eme_chi_edu_tblDataTable3(index).mid1_upval + eme_chi_edu_tblDataTable3(index).mid2_upval + eme_chi_edu_tblDataTable3(index).mid3_upval + eme_chi_edu_tblDataTable3(index).high1_upval + eme_chi_edu_tblDataTable3(index).high2_upval + eme_chi_edu_tblDataTable3(index).high3_upval + eme_chi_edu_tblDataTable3(index).uni1_upval + eme_chi_edu_tblDataTable3(index).uni2_upval + eme_chi_edu_tblDataTable3(index).uni3_upval + eme_chi_edu_tblDataTable3(index).uni4_upval + eme_chi_edu_tblDataTable3(index).uni5_upval + eme_chi_edu_tblDataTable3(index).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' With no rows from the query, both sums stay 0 and the labels show "0".
            subinc_chi_edu_all_val_label2.Text = CType(s_sum3, String)
            subinc_chi_edu_all_upval_label2.Text = CType(s_sum4, String)

            ' The two totals are stored on the current record, which is picked out by its
            ' emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CType(s_sum3, Decimal?), plan_sel_family_no.Text, sel_fami_pat_no.Text, CType(eme_chi_edu_tblDataTable(0).emergency_pat_no, Integer?), CType(eme_chi_edu_tblDataTable(0).child_edu_no, Integer?))
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CType(s_sum4, Decimal?), plan_sel_family_no.Text, sel_fami_pat_no.Text, CType(eme_chi_edu_tblDataTable(0).emergency_pat_no, Integer?), CType(eme_chi_edu_tblDataTable(0).child_edu_no, Integer?))

            ' The two key text boxes are assigned to cals before subinc_chi_edu_all_cal runs, so
            ' that call sees the current family and pattern selection.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
            '２０２０.０４.１５　ADD END

        End If
    End Sub

End Class
