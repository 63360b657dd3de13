' Recomputes the university cost schedule for one child's education plan whenever the college
' total text box passes validation. The handler first saves pending edits, then reads the plan
' row, the family pattern's base date, the education increase rate, the child's family-structure
' row and a master row of yearly university costs. It splits the college total into a first-year
' and a later-year base amount and assigns those to six yearly slots, each also grown by compound
' increase. It writes the slots back, re-reads the plan rows to refresh the totals shown on the
' form, and then hands the two selector controls to cals for a further calculation.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text box holding the college total; its Validated event drives the whole recalculation
    ''' below, and its text is parsed as a Double.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_college_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs only after the text box validates. It needs at least one row from each lookup it
    ''' indexes with Item(0). Nothing is saved or refreshed unless the cost master returns a row.
    ''' </summary>
    Private Sub subinc_chi_edu_college_school_val4_Validated(sender As Object, e As EventArgs) Handles subinc_chi_edu_college_school_val4.Validated
        ' EndEdit commits the bound row's pending edit, and UpdateAll writes it to the database.
        ' Both happen before the GetData reads below, so those reads see the value just entered.
        Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' If parsing fails, college_total stays 0, so every base amount and slot computed below
        ' comes out 0.
        Double.TryParse(subinc_chi_edu_college_school_val4.Text, college_total)

        Dim eme_chi_edu_4_4_ns As moneyDataSet.eme_chi_edu_tbl4_4DataTable
        eme_chi_edu_4_4_ns = Eme_chi_edu_tbl4_4TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_ns As moneyDataSet.fam_pat_tblDataTable
        fam_pat_ns = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim ay_p As String
        ' base_date is split on "/" into year, month and day parts. Those parts are compared
        ' numerically in the age calculation further down.
        ay_p = fam_pat_ns.Item(0).base_date
        Dim ay_y() As String
        ay_y = Split(ay_p, "/")

        Dim increase_budget_pay_ns As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_ns = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim subinc_edu_up_rate As Decimal
        ' Percentage used for compound growth. A value of 2 makes each year's factor 1.02.
        subinc_edu_up_rate = increase_budget_pay_ns.Item(0).education_up_per

        Dim ayBT As Double
        Dim fam_stru_ns As moneyDataSet.fam_stru_tblDataTable
        ' The family-structure row is selected by the plan's child_edu_fs_no. Its birthday feeds
        ' the years-until-entry calculation.
        fam_stru_ns = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_4_4_ns.Item(0).child_edu_fs_no)

        Dim first_sch_base As Double
        Dim next_sch_base As Double
        Dim ayj_base1 As Double
        Dim c_child_ea1 As String
        ' Builds the cost-master key: "大学" followed by collenge_mno. study_mno is appended only
        ' for "私立" when study_mno is non-empty, so "国立" and every other value give the same
        ' two-part key.
        If eme_chi_edu_4_4_ns.Item(0).collenge_mno = "国立" Then
            c_child_ea1 = "大学" + eme_chi_edu_4_4_ns.Item(0).collenge_mno
        ElseIf eme_chi_edu_4_4_ns.Item(0).collenge_mno = "私立" And eme_chi_edu_4_4_ns.Item(0).study_mno <> "" Then
            c_child_ea1 = "大学" + eme_chi_edu_4_4_ns.Item(0).collenge_mno + eme_chi_edu_4_4_ns.Item(0).study_mno
        Else
            c_child_ea1 = "大学" + eme_chi_edu_4_4_ns.Item(0).collenge_mno
        End If

        Dim edu_msts As moneyDataSet.edu_mstDataTable
        edu_msts = edu_mstTableAdapter.GetData(c_child_ea1)

        Dim univ_1_8_1 As Double
        Dim univ_1_8_2 As Double
        Dim univ_1_8_3 As Double
        Dim univ_1_8_4 As Double
        Dim univ_1_8_5 As Double
        Dim univ_1_8_6 As Double
        Dim univ_up_1_8_1 As Double
        Dim univ_up_1_8_2 As Double
        Dim univ_up_1_8_3 As Double
        Dim univ_up_1_8_4 As Double
        Dim univ_up_1_8_5 As Double
        Dim univ_up_1_8_6 As Double

        Dim nen_n_1 As Double

        ' All computation, the database writes, the label updates and the cals call sit inside
        ' this check. An empty master lookup leaves the form and tables untouched.
        If edu_msts.Rows.Count > 0 Then

            ' For "社会人" both base amounts are 0, so every slot written later is 0.
            If eme_chi_edu_4_4_ns.Item(0).collenge_mno = "社会人" Then
                first_sch_base = 0
                next_sch_base = first_sch_base
            Else

                ' Already in university. Grade 1 splits the total in proportion to the master's
                ' yearly costs, while higher grades spread it evenly over the remaining years.
                If eme_chi_edu_4_4_ns.Item(0).sch_status_mno = "大学" Then
                    If eme_chi_edu_4_4_ns.Item(0).sch_status_grade = 1 Then
                        ' With "仕送り", send_money is added to every year's cost. Example: first
                        ' 100, next 80, send 0, school_age 4 and total 300 give ayBT 340, first
                        ' ceil(300*100/340)=89 and next ceil(300*80/340)=71.
                        If eme_chi_edu_4_4_ns.Item(0).area_mno = "仕送り" Then
                            ayBT = (edu_msts.Item(0).first_year_money + edu_msts.Item(0).send_money) + (edu_msts.Item(0).next_year_money + edu_msts.Item(0).send_money) * (edu_msts.Item(0).school_age - 1)
                            first_sch_base = Math.Ceiling((college_total * (edu_msts.Item(0).first_year_money + edu_msts.Item(0).send_money)) / ayBT)
                            next_sch_base = Math.Ceiling((college_total * (edu_msts.Item(0).next_year_money + edu_msts.Item(0).send_money) / ayBT))
                        Else
                            ayBT = edu_msts.Item(0).first_year_money + edu_msts.Item(0).next_year_money * (edu_msts.Item(0).school_age - 1)
                            first_sch_base = Math.Ceiling((college_total * edu_msts.Item(0).first_year_money) / ayBT)
                            next_sch_base = Math.Ceiling((college_total * edu_msts.Item(0).next_year_money) / ayBT)
                        End If
                    Else
                        ' Years left are school_age minus grade plus 1. With school_age 4, grade 3
                        ' and total 300 that is 2 years, so 150 each. If grade exceeds school_age,
                        ' both bases keep their default of 0.
                        If edu_msts.Item(0).school_age >= eme_chi_edu_4_4_ns.Item(0).sch_status_grade Then
                            first_sch_base = Math.Ceiling(college_total / (edu_msts.Item(0).school_age - (eme_chi_edu_4_4_ns.Item(0).sch_status_grade) + 1))

                            next_sch_base = first_sch_base
                        End If
                    End If
                Else
                    ' Not yet in university: the same proportional split as grade 1, with or
                    ' without send_money.
                    If eme_chi_edu_4_4_ns.Item(0).area_mno = "仕送り" Then
                        ayBT = (edu_msts.Item(0).first_year_money + edu_msts.Item(0).send_money) + (edu_msts.Item(0).next_year_money + edu_msts.Item(0).send_money) * (edu_msts.Item(0).school_age - 1)
                        first_sch_base = Math.Ceiling(college_total * (edu_msts.Item(0).first_year_money + edu_msts.Item(0).send_money) / ayBT)
                        next_sch_base = Math.Ceiling(college_total * (edu_msts.Item(0).next_year_money + edu_msts.Item(0).send_money) / ayBT)
                    Else
                        ayBT = edu_msts.Item(0).first_year_money + edu_msts.Item(0).next_year_money * (edu_msts.Item(0).school_age - 1)
                        first_sch_base = Math.Ceiling(college_total * edu_msts.Item(0).first_year_money / ayBT)
                        next_sch_base = Math.Ceiling(college_total * edu_msts.Item(0).next_year_money / ayBT)
                    End If
                End If
            End If

            ' nen_n_1 is the growth exponent, counted in years from now. Starting at 0 means the
            ' current year's slot has factor 1, and each later slot gets one more year of growth.
            nen_n_1 = 0
            ' Grade 6: earlier slots are zeroed and only slot 6 is filled (exponent 0), and only
            ' when school_age is at least 6. Slots 5 and 6 are set only under that condition
            ' throughout.
            If eme_chi_edu_4_4_ns.Item(0).sch_status_grade = 6 Then
                univ_1_8_1 = 0
                univ_up_1_8_1 = 0
                univ_1_8_2 = 0
                univ_up_1_8_2 = 0
                If edu_msts.Item(0).school_age >= 3 Then
                    univ_1_8_3 = 0
                    univ_up_1_8_3 = 0
                End If
                If edu_msts.Item(0).school_age >= 4 Then
                    univ_1_8_4 = 0
                    univ_up_1_8_4 = 0
                End If

                If edu_msts.Item(0).school_age >= 6 Then
                    univ_1_8_5 = 0
                    univ_up_1_8_5 = 0
                    nen_n_1 = nen_n_1
                    univ_1_8_6 = next_sch_base
                    univ_up_1_8_6 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
            End If

            ' Grade 5: slots 5 and 6 get next_sch_base with exponents 0 and 1, and all earlier
            ' slots are 0.
            If eme_chi_edu_4_4_ns.Item(0).sch_status_grade = 5 Then
                univ_1_8_1 = 0
                univ_up_1_8_1 = 0
                univ_1_8_2 = 0
                univ_up_1_8_2 = 0
                If edu_msts.Item(0).school_age >= 3 Then
                    univ_1_8_3 = 0
                    univ_up_1_8_3 = 0
                End If
                If edu_msts.Item(0).school_age >= 4 Then
                    univ_1_8_4 = 0
                    univ_up_1_8_4 = 0
                End If

                If edu_msts.Item(0).school_age >= 6 Then
                    nen_n_1 = nen_n_1
                    univ_1_8_5 = next_sch_base
                    univ_up_1_8_5 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_6 = next_sch_base
                    univ_up_1_8_6 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
            End If

            ' Grade 4: slot 4 uses exponent 0, then slots 5 and 6 use 1 and 2. Example: base 150
            ' at rate 2 makes slot 6 equal to 150*1.0404 = 156.06.
            If eme_chi_edu_4_4_ns.Item(0).sch_status_grade = 4 Then
                univ_1_8_1 = 0
                univ_up_1_8_1 = 0
                univ_1_8_2 = 0
                univ_up_1_8_2 = 0
                If edu_msts.Item(0).school_age >= 3 Then
                    univ_1_8_3 = 0
                    univ_up_1_8_3 = 0
                End If
                If edu_msts.Item(0).school_age >= 4 Then
                    nen_n_1 = nen_n_1
                    univ_1_8_4 = next_sch_base
                    univ_up_1_8_4 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If

                If edu_msts.Item(0).school_age >= 6 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_5 = next_sch_base
                    univ_up_1_8_5 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_6 = next_sch_base
                    univ_up_1_8_6 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
            End If

            ' Grade 3: slots 3 to 6 use exponents 0 to 3 as far as school_age allows, and slots 1
            ' and 2 are 0.
            If eme_chi_edu_4_4_ns.Item(0).sch_status_grade = 3 Then
                univ_1_8_1 = 0
                univ_up_1_8_1 = 0
                univ_1_8_2 = 0
                univ_up_1_8_2 = 0
                If edu_msts.Item(0).school_age >= 3 Then
                    nen_n_1 = nen_n_1
                    univ_1_8_3 = next_sch_base
                    univ_up_1_8_3 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
                If edu_msts.Item(0).school_age >= 4 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_4 = next_sch_base
                    univ_up_1_8_4 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If

                If edu_msts.Item(0).school_age >= 6 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_5 = next_sch_base
                    univ_up_1_8_5 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_6 = next_sch_base
                    univ_up_1_8_6 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
            End If

            ' Grade 2: slot 2 uses exponent 0 and each following slot adds one year of growth.
            If eme_chi_edu_4_4_ns.Item(0).sch_status_grade = 2 Then
                univ_1_8_1 = 0
                univ_up_1_8_1 = 0
                nen_n_1 = nen_n_1
                univ_1_8_2 = next_sch_base
                univ_up_1_8_2 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                If edu_msts.Item(0).school_age >= 3 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_3 = next_sch_base
                    univ_up_1_8_3 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
                If edu_msts.Item(0).school_age >= 4 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_4 = next_sch_base
                    univ_up_1_8_4 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If

                If edu_msts.Item(0).school_age >= 6 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_5 = next_sch_base
                    univ_up_1_8_5 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_6 = next_sch_base
                    univ_up_1_8_6 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
            End If

            ' Grade 1: only slot 1 uses first_sch_base, and later slots use next_sch_base with
            ' exponents rising by one.
            If eme_chi_edu_4_4_ns.Item(0).sch_status_grade = 1 Then
                nen_n_1 = nen_n_1
                univ_1_8_1 = first_sch_base
                univ_up_1_8_1 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * first_sch_base
                nen_n_1 = nen_n_1 + 1
                univ_1_8_2 = next_sch_base
                univ_up_1_8_2 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                If edu_msts.Item(0).school_age >= 3 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_3 = next_sch_base
                    univ_up_1_8_3 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
                If edu_msts.Item(0).school_age >= 4 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_4 = next_sch_base
                    univ_up_1_8_4 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If

                If edu_msts.Item(0).school_age >= 6 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_5 = next_sch_base
                    univ_up_1_8_5 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_6 = next_sch_base
                    univ_up_1_8_6 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
            End If

            ' Empty or pre-university status ("幼稚園", "小学校", "中学校", "高校"). The exponent starts at
            ' the number of years until university entry, so the schedule is priced in future
            ' years. This block runs after the grade blocks and overwrites slots 1 to 4, and slots
            ' 5 and 6 when school_age is at least 6.
            If eme_chi_edu_4_4_ns.Item(0).sch_status_mno = "" Or eme_chi_edu_4_4_ns.Item(0).sch_status_mno = "幼稚園" Or eme_chi_edu_4_4_ns.Item(0).sch_status_mno = "小学校" Or eme_chi_edu_4_4_ns.Item(0).sch_status_mno = "中学校" Or eme_chi_edu_4_4_ns.Item(0).sch_status_mno = "高校" Then
                Dim ay_xq As String
                ' When there is no birthday, ayj_base1 keeps its default 0 and only the base-date
                ' adjustment below applies.
                If fam_stru_ns.Item(0).Isfam_birthdayNull = False Then
                    Dim c_birh() As String
                    ay_xq = fam_stru_ns.Item(0).fam_birthday
                    c_birh = Split(ay_xq, "/")
                    ' Age in school years: base year minus birth year, plus 1 for a birth on April
                    ' 1 or in months 1 to 3. Example: a year gap of 10 with birth month 2 gives
                    ' 11.
                    ayj_base1 = ay_y(0) - c_birh(0)
                    If (c_birh(1) = 4 And c_birh(2) = 1) Or (c_birh(1) < 4) Then
                        ayj_base1 = ayj_base1 + 1
                    End If
                End If

                ' Subtracts 1 when the base date is April 1 or falls in months 1 to 3. Example: 11
                ' with base month 6 stays 11.
                If (ay_y(1) = 4 And ay_y(2) = 1) Or (ay_y(1) < 4) Then
                    ayj_base1 = ayj_base1 - 1
                End If
                Dim sin_gen_dou_age_sc3_1 As Integer
                'First year of school
                sin_gen_dou_age_sc3_1 = 19 - ayj_base1

                nen_n_1 = sin_gen_dou_age_sc3_1
                univ_1_8_1 = first_sch_base
                univ_up_1_8_1 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * first_sch_base
                nen_n_1 = nen_n_1 + 1
                univ_1_8_2 = next_sch_base
                univ_up_1_8_2 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                If edu_msts.Item(0).school_age >= 3 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_3 = next_sch_base
                    univ_up_1_8_3 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
                If edu_msts.Item(0).school_age >= 4 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_4 = next_sch_base
                    univ_up_1_8_4 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If

                If edu_msts.Item(0).school_age >= 6 Then
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_5 = next_sch_base
                    univ_up_1_8_5 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                    nen_n_1 = nen_n_1 + 1
                    univ_1_8_6 = next_sch_base
                    univ_up_1_8_6 = ((1 + (subinc_edu_up_rate / 100)) ^ nen_n_1) * next_sch_base
                End If
            End If
            ' Stores the six base amounts and six grown amounts through the adapter's uni_val_up
            ' query. The query is keyed by family number, pattern number, emergency_pat_no and
            ' child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(univ_1_8_1, univ_1_8_2, univ_1_8_3, univ_1_8_4, univ_1_8_5, univ_1_8_6, univ_up_1_8_1, univ_up_1_8_2, univ_up_1_8_3, univ_up_1_8_4, univ_up_1_8_5, univ_up_1_8_6, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_4_4_ns.Item(0).emergency_pat_no, eme_chi_edu_4_4_ns.Item(0).child_edu_no)
            Dim eme_chi_edu_4_4 As moneyDataSet.eme_chi_edu_tblDataTable
            ' Re-reads the plan rows after the write, with the extra arguments 4 and 4, so the
            ' totals below include the slots just stored.
            eme_chi_edu_4_4 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 4, 4)

            Dim sub_all_val As Double
            Dim sub_up_all_val As Double
            Dim sub_upall_val As Decimal
            ' If no rows come back, both totals stay 0 and those zeros are still shown and saved.
            If eme_chi_edu_4_4.Rows.Count > 0 Then
                ' Each pass replaces the previous sums, so after the loop they hold the values of
                ' the last row read.
                For i = 0 To eme_chi_edu_4_4.Rows.Count - 1
                    ' Plain total: the five school-stage values added together.
                    sub_all_val = eme_chi_edu_4_4(i).kind_school_val + eme_chi_edu_4_4(i).ele_school_val + eme_chi_edu_4_4(i).mid_school_val + eme_chi_edu_4_4(i).high_school_val + eme_chi_edu_4_4(i).univ_school_val
                    ' Grown total: all 24 per-year upval fields, summed as Decimal.
                    sub_upall_val = eme_chi_edu_4_4(i).kind1_upval + eme_chi_edu_4_4(i).kind2_upval + eme_chi_edu_4_4(i).kind3_upval + eme_chi_edu_4_4(i).kind4_upval + eme_chi_edu_4_4(i).kind5_upval + eme_chi_edu_4_4(i).kind6_upval + eme_chi_edu_4_4(i).ele1_upval + eme_chi_edu_4_4(i).ele2_upval + eme_chi_edu_4_4(i).ele3_upval + eme_chi_edu_4_4(i).ele4_upval + eme_chi_edu_4_4(i).ele5_upval + eme_chi_edu_4_4(i).ele6_upval + eme_chi_edu_4_4(i).mid1_upval + eme_chi_edu_4_4(i).mid2_upval + eme_chi_edu_4_4(i).mid3_upval + eme_chi_edu_4_4(i).high1_upval + eme_chi_edu_4_4(i).high2_upval + eme_chi_edu_4_4(i).high3_upval + eme_chi_edu_4_4(i).uni1_upval + eme_chi_edu_4_4(i).uni2_upval + eme_chi_edu_4_4(i).uni3_upval + eme_chi_edu_4_4(i).uni4_upval + eme_chi_edu_4_4(i).uni5_upval + eme_chi_edu_4_4(i).uni6_upval
                    ' Rounded to a whole number with halves away from zero, for example 12.5
                    ' becomes 13.
                    sub_up_all_val = Math.Round(sub_upall_val, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Both labels show the totals via implicit conversion to text.
            subinc_chi_edu_all_val_label4.Text = sub_all_val
            subinc_chi_edu_all_upval_label4.Text = sub_up_all_val

            ' Saves the plain total and then the rounded grown total to the same plan row, using
            ' the keys from the original lookup.
            Eme_chi_edu_tblTableAdapter.all_val_up(sub_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_4_4_ns.Item(0).emergency_pat_no, eme_chi_edu_4_4_ns.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(sub_up_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, eme_chi_edu_4_4_ns.Item(0).emergency_pat_no, eme_chi_edu_4_4_ns.Item(0).child_edu_no)

            ' The selectors are assigned to cals before the call, so subinc_chi_edu_all_cal reads
            ' the current family and pattern controls and receives this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
