' Recomputes a child's middle-school and high-school education costs when the user leaves either
' of two amount text boxes on the form. Each handler saves pending edits and re-reads the
' child-education, pattern, inflation-rate, family-member and school-master rows for the selected
' family and pattern. It splits the entered total into a first-year amount and a later-year
' amount, then grows each school year's amount by the education inflation rate. The yearly amounts
' are written through the table adapter, and the child-education rows are re-read to refresh the
' two total labels and stored totals. Finally the shared calculator gets the form to recalculate.
' The two handlers follow the same steps and differ only in school stage, start offset and the
' adapter update they call.
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text box for the high-school total; its Validated event starts the high-school recalculation
    ''' below.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_high_school_val1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Text box for the middle-school total; its Validated event starts the middle-school
    ''' recalculation below.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_mid_school_val1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs once the middle-school amount has passed validation; every result depends on the
    ''' entered total and on the child's current stage and grade.
    ''' </summary>
    Private Sub maininc_chi_edu_mid_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_mid_school_val1.Validated

        ' Pushing the bound edit into the dataset first lets UpdateAll save it, so the GetData
        ' reads that follow see the new value.
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)


        ' Only row 0 of each lookup is used, so each query must return at least one row for the
        ' selected family and pattern.
        Dim Eme_chi_edu_tbl3_1DataTable As moneyDataSet.eme_chi_edu_tbl3_1DataTable = Me.Eme_chi_edu_tbl3_1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim Fam_pat_tblDataTable As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' base_date is split on slashes into year, month and day parts, which are compared with
        ' the birthday parts further down.
        Dim w() As String = Split(Fam_pat_tblDataTable(0).base_date, "/")

        Dim Increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' Annual education inflation percentage; a value of 2 multiplies each later year by
        ' another 1.02.
        Dim education_up_per As System.Decimal = Increase_budget_pay_tblDataTable(0).education_up_per

        ' Selects the family member linked to this child-education row; it supplies the birthday
        ' used for children not yet in middle school.
        Dim Fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_1DataTable(0).child_edu_fs_no)

        '学校
        Dim schoolName As String = "中学校" + Eme_chi_edu_tbl3_1DataTable(0).mid_school_mno
        ''STEP.4　子供教育費情報
        Dim x As Double
        Dim y As Double
        ' The master row is looked up by the stage name joined with the child's middle-school code
        ' and supplies school_age, first_year_money and next_year_money.
        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(schoolName)

        Dim g1 As Double
        Dim g2 As Double
        Dim g3 As Double
        Dim g1_up As Double
        Dim g2_up As Double
        Dim g3_up As Double
        Dim j As Double
        Dim up_v As Double
        Dim up_v3 As Double
        Dim Eme_chi_edu_tblDataTable As moneyDataSet.eme_chi_edu_tblDataTable

        Dim schoolyyyy As Integer
        Dim minyear As Double
        Dim middayv As Double
        Dim input_val As Double
        ' A non-numeric entry leaves input_val at 0, so every yearly amount computed below becomes
        ' 0.
        Double.TryParse(maininc_chi_edu_mid_school_val1.Text, input_val)
        Dim i As Integer
        ' Without a master row nothing is recalculated or stored beyond the UpdateAll above.
        If edu_mstDataTable.Rows.Count > 0 Then


            '学校教育費（資金計画の諸入学求めて表示）
            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "中学校" Then

                ' Past the first year, the total is spread evenly over the remaining years and
                ' rounded up: with school_age 3 and grade 2, an entry of 100001 gives 50001 per
                ' year.
                If Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade <> 1 Then

                    y = Math.Ceiling(input_val / (edu_mstDataTable(0).school_age - (Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade) + 1))
                    x = y

                Else

                    ' In the first year the total is split in proportion to the master's costs:
                    ' first_year_money 200, next_year_money 100 and school_age 3 give middayv 400,
                    ' so 100000 becomes x 50000 and y 25000.
                    middayv = edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                    x = Math.Ceiling((input_val * edu_mstDataTable(0).first_year_money) / middayv)
                    y = Math.Ceiling((input_val * edu_mstDataTable(0).next_year_money) / middayv)

                End If
            ElseIf Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "大学" Or Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "高校" Then

                ' A child in high school or university has no middle-school cost left.
                x = 0
                y = x
            Else
                ' Any other stage, including an empty one and the earlier stages, uses the same
                ' proportional split as a first-year child.
                middayv = edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                x = Math.Ceiling((input_val * edu_mstDataTable(0).first_year_money) / middayv)
                y = Math.Ceiling((input_val * edu_mstDataTable(0).next_year_money) / middayv)

            End If


            ' j is the inflation power: each year's grown amount is its base amount times (1 +
            ' rate/100)^j.
            j = 0

            ' Grade 3 keeps only the final year, at power 0, so g3_up equals y.
            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade = 3 Then
                g1 = 0
                g1_up = 0
                g2 = 0
                g2_up = 0
                j = j + 0

                g3 = y
                g3_up = g3 * ((1 + (education_up_per / 100)) ^ j)

            End If

            ' Grade 2 keeps years two and three: with y 25000 and rate 2, g2_up is 25000 and g3_up
            ' is 25500.
            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade = 2 Then
                g1 = 0
                g1_up = 0
                j = j + 0

                g2 = y
                g2_up = g2 * ((1 + (education_up_per / 100)) ^ j)
                j = j + 1

                g3 = y
                g3_up = g3 * ((1 + (education_up_per / 100)) ^ j)

            End If

            ' Grade 1 keeps all three years, grown by powers 0, 1 and 2. A grade outside 1 to 3
            ' leaves all six values at 0 unless the block below sets them.
            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade = 1 Then

                j = j + 0
                g1 = x
                g1_up = g1 * ((1 + ((education_up_per) / 100)) ^ j)
                j = j + 1
                g2 = y
                g2_up = g2 * ((1 + (education_up_per / 100)) ^ j)
                j = j + 1
                g3 = y
                g3_up = g3 * ((1 + (education_up_per / 100)) ^ j)

            End If




            ' For stages before middle school this block overwrites the grade-based values and
            ' starts the powers at a later offset.
            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "" Or Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "幼稚園" Or Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "小学校" Then


                ' minyear is the base year minus the birth year, plus one when the birthday falls
                ' before April or on April 1. With no birthday it starts at 0.
                If Fam_stru_tblDataTable(0).Isfam_birthdayNull = False Then
                    Dim strval As String = Fam_stru_tblDataTable(0).fam_birthday
                    Dim w1() As String = Split(strval, "/")

                    minyear = w(0) - w1(0)
                    If (w1(1) = 4 And w1(2) = 1) Or (w1(1) < 4) Then
                        minyear += 1
                    End If

                End If
                ' A base date before April or on April 1 takes one off.
                If (w(1) = 4 And w(2) = 1) Or (w(1) < 4) Then
                    minyear -= 1
                End If


                ' Example: a June birthday, a May base date and a year gap of 8 give minyear 8, so
                ' j starts at 5 and g1_up is x times 1.02^5 at a 2 percent rate.
                schoolyyyy = 13 - (minyear)
                j = schoolyyyy
                g1 = x
                g1_up = g1 * ((1 + ((education_up_per) / 100)) ^ j)
                j = j + 1
                g2 = y
                g2_up = g2 * ((1 + (education_up_per / 100)) ^ j)
                j = j + 1
                g3 = y
                g3_up = g3 * ((1 + (education_up_per / 100)) ^ j)

            End If

            ' Stores the three base and three grown middle-school amounts on the child's row,
            ' keyed by emergency pattern and child-education number.
            Me.Eme_chi_edu_tblTableAdapter.mid_val_up(g1, g2, g3, g1_up, g2_up, g3_up, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_1DataTable(0).emergency_pat_no, Eme_chi_edu_tbl3_1DataTable(0).child_edu_no)

            ' The read comes after the update, so the sums below include the values just written.
            Eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, 3)
            If Eme_chi_edu_tblDataTable.Rows.Count > 0 Then
                For i = 0 To Eme_chi_edu_tblDataTable.Rows.Count - 1


                    ' Each pass overwrites up_v and up_v3, so the values left after the loop come
                    ' from the last row returned. With no rows both stay 0.
                    up_v = Eme_chi_edu_tblDataTable(i).kind_school_val + Eme_chi_edu_tblDataTable(i).ele_school_val + Eme_chi_edu_tblDataTable(i).mid_school_val + Eme_chi_edu_tblDataTable(i).high_school_val + Eme_chi_edu_tblDataTable(i).univ_school_val
                    ' Sums every grown yearly amount from kindergarten to university and rounds it
                    ' to a whole number, with halves going away from zero (2.5 becomes 3).
                    up_v3 = Math.Round(Eme_chi_edu_tblDataTable(i).kind1_upval + Eme_chi_edu_tblDataTable(i).kind2_upval + Eme_chi_edu_tblDataTable(i).kind3_upval + Eme_chi_edu_tblDataTable(i).kind4_upval + Eme_chi_edu_tblDataTable(i).kind5_upval + Eme_chi_edu_tblDataTable(i).kind6_upval + Eme_chi_edu_tblDataTable(i).ele1_upval + Eme_chi_edu_tblDataTable(i).ele2_upval + Eme_chi_edu_tblDataTable(i).ele3_upval + Eme_chi_edu_tblDataTable(i).ele4_upval + Eme_chi_edu_tblDataTable(i).ele5_upval + Eme_chi_edu_tblDataTable(i).ele6_upval + Eme_chi_edu_tblDataTable(i).mid1_upval + Eme_chi_edu_tblDataTable(i).mid2_upval + Eme_chi_edu_tblDataTable(i).mid3_upval + Eme_chi_edu_tblDataTable(i).high1_upval + Eme_chi_edu_tblDataTable(i).high2_upval + Eme_chi_edu_tblDataTable(i).high3_upval + Eme_chi_edu_tblDataTable(i).uni1_upval + Eme_chi_edu_tblDataTable(i).uni2_upval + Eme_chi_edu_tblDataTable(i).uni3_upval + Eme_chi_edu_tblDataTable(i).uni4_upval + Eme_chi_edu_tblDataTable(i).uni5_upval + Eme_chi_edu_tblDataTable(i).uni6_upval, 0, MidpointRounding.AwayFromZero)


                Next
            End If
            ''STEP.4　子供教育費情報
            maininc_chi_edu_all_val_label1.Text = up_v
            maininc_chi_edu_all_upval_label1.Text = up_v3

            ' Both totals go to the same child row that mid_val_up updated.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(up_v, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_1DataTable(0).emergency_pat_no, Eme_chi_edu_tbl3_1DataTable(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(up_v3, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_1DataTable(0).emergency_pat_no, Eme_chi_edu_tbl3_1DataTable(0).child_edu_no)


            ' The form's family and pattern controls are handed to the calculator just before its
            ' recalculation call.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no

            cals.maininc_chi_edu_all_cal(Me)


        End If

    End Sub

    ''' <summary>
    ''' Same steps as the middle-school handler, applied to the high-school amount, stage and master
    ''' row.
    ''' </summary>
    Private Sub maininc_chi_edu_high_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_high_school_val1.Validated

        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim Eme_chi_edu_tbl3_1DataTable As moneyDataSet.eme_chi_edu_tbl3_1DataTable = Me.Eme_chi_edu_tbl3_1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim Fam_pat_tblDataTable As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim w() As String = Split(Fam_pat_tblDataTable(0).base_date, "/")

        Dim Increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim education_up_per As System.Decimal = Increase_budget_pay_tblDataTable(0).education_up_per

        Dim Fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_1DataTable(0).child_edu_fs_no)

        '学校
        Dim schoolName As String = "高校" + Eme_chi_edu_tbl3_1DataTable(0).high_school_mno
        ''STEP.4　子供教育費情報
        Dim y As Double
        Dim x As Double

        ' Here the master row is found by the high-school stage name joined with the child's
        ' high-school code.
        Dim edu_mstDataTable As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(schoolName)

        Dim g1 As Double
        Dim g2 As Double
        Dim g3 As Double
        Dim g1_up As Double
        Dim g2_up As Double
        Dim g3_up As Double
        Dim j As Double
        Dim up_v As Double
        Dim up_v3 As Double
        Dim Eme_chi_edu_tblDataTable As moneyDataSet.eme_chi_edu_tblDataTable

        Dim schoolyyyy As Integer
        Dim minyear As Double
        Dim middayv As Double
        Dim input_val As Double
        Double.TryParse(maininc_chi_edu_high_school_val1.Text, input_val)
        Dim i As Integer
        If edu_mstDataTable.Rows.Count > 0 Then


            '学校教育費（資金計画の諸入学求めて表示）
            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "高校" Then

                ' Past the first high-school year, the total is spread evenly over the remaining
                ' years and rounded up, as in the middle-school case.
                If Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade <> 1 Then

                    y = Math.Ceiling(input_val / (edu_mstDataTable(0).school_age - (Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade) + 1))
                    x = y

                Else

                    middayv = edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                    x = Math.Ceiling((input_val * edu_mstDataTable(0).first_year_money) / middayv)
                    y = Math.Ceiling((input_val * edu_mstDataTable(0).next_year_money) / middayv)

                End If
            ElseIf Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "大学" Then

                ' Only a university student is past high school; a middle-school child falls
                ' through to the proportional split below.
                x = 0
                y = x
            Else
                middayv = edu_mstDataTable(0).first_year_money + (edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                x = Math.Ceiling((input_val * edu_mstDataTable(0).first_year_money) / middayv)
                y = Math.Ceiling((input_val * edu_mstDataTable(0).next_year_money) / middayv)

            End If


            ' The grade blocks that follow use the high-school grade in the same way as the
            ' middle-school handler.
            j = 0


            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade = 3 Then
                g1 = 0
                g1_up = 0
                g2 = 0
                g2_up = 0
                j = j + 0

                g3 = y
                g3_up = g3 * ((1 + (education_up_per / 100)) ^ j)

            End If

            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade = 2 Then
                g1 = 0
                g1_up = 0
                j = j + 0

                g2 = y
                g2_up = g2 * ((1 + (education_up_per / 100)) ^ j)
                j = j + 1

                g3 = y
                g3_up = g3 * ((1 + (education_up_per / 100)) ^ j)

            End If

            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_grade = 1 Then

                j = j + 0
                g1 = x
                g1_up = g1 * ((1 + ((education_up_per) / 100)) ^ j)
                j = j + 1
                g2 = y
                g2_up = g2 * ((1 + (education_up_per / 100)) ^ j)
                j = j + 1
                g3 = y
                g3_up = g3 * ((1 + (education_up_per / 100)) ^ j)

            End If


            ' Middle school joins the earlier stages here, so any child not yet in high school
            ' gets a later starting power.
            If Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "" Or Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "幼稚園" Or Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "小学校" Or Eme_chi_edu_tbl3_1DataTable(0).sch_status_mno = "中学校" Then

                If Fam_stru_tblDataTable(0).Isfam_birthdayNull = False Then
                    Dim strval As String = Fam_stru_tblDataTable(0).fam_birthday
                    Dim w1() As String = Split(strval, "/")

                    minyear = w(0) - w1(0)
                    If (w1(1) = 4 And w1(2) = 1) Or (w1(1) < 4) Then
                        minyear += 1
                    End If

                End If
                If (w(1) = 4 And w(2) = 1) Or (w(1) < 4) Then
                    minyear -= 1
                End If


                ' With 16 in place of 13, the earlier example of minyear 8 gives a starting power
                ' of 8, so g1_up is x times 1.02^8 at a 2 percent rate.
                schoolyyyy = 16 - (minyear)
                j = schoolyyyy
                g1 = x
                g1_up = g1 * ((1 + ((education_up_per) / 100)) ^ j)
                j = j + 1
                g2 = y
                g2_up = g2 * ((1 + (education_up_per / 100)) ^ j)
                j = j + 1
                g3 = y
                g3_up = g3 * ((1 + (education_up_per / 100)) ^ j)

            End If



            ' Stores the high-school yearly and grown amounts on the same child row that the
            ' middle-school handler updates.
            Me.Eme_chi_edu_tblTableAdapter.high_val_up(g1, g2, g3, g1_up, g2_up, g3_up, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_1DataTable(0).emergency_pat_no, Eme_chi_edu_tbl3_1DataTable(0).child_edu_no)

            ' Re-read after high_val_up so the totals reflect the new high-school values.
            Eme_chi_edu_tblDataTable = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, 3)
            If Eme_chi_edu_tblDataTable.Rows.Count > 0 Then
                For i = 0 To Eme_chi_edu_tblDataTable.Rows.Count - 1


                    up_v = Eme_chi_edu_tblDataTable(i).kind_school_val + Eme_chi_edu_tblDataTable(i).ele_school_val + Eme_chi_edu_tblDataTable(i).mid_school_val + Eme_chi_edu_tblDataTable(i).high_school_val + Eme_chi_edu_tblDataTable(i).univ_school_val
                    ' Rounded half away from zero, like the middle-school total.
                    up_v3 = Math.Round(Eme_chi_edu_tblDataTable(i).kind1_upval + Eme_chi_edu_tblDataTable(i).kind2_upval + Eme_chi_edu_tblDataTable(i).kind3_upval + Eme_chi_edu_tblDataTable(i).kind4_upval + Eme_chi_edu_tblDataTable(i).kind5_upval + Eme_chi_edu_tblDataTable(i).kind6_upval + Eme_chi_edu_tblDataTable(i).ele1_upval + Eme_chi_edu_tblDataTable(i).ele2_upval + Eme_chi_edu_tblDataTable(i).ele3_upval + Eme_chi_edu_tblDataTable(i).ele4_upval + Eme_chi_edu_tblDataTable(i).ele5_upval + Eme_chi_edu_tblDataTable(i).ele6_upval + Eme_chi_edu_tblDataTable(i).mid1_upval + Eme_chi_edu_tblDataTable(i).mid2_upval + Eme_chi_edu_tblDataTable(i).mid3_upval + Eme_chi_edu_tblDataTable(i).high1_upval + Eme_chi_edu_tblDataTable(i).high2_upval + Eme_chi_edu_tblDataTable(i).high3_upval + Eme_chi_edu_tblDataTable(i).uni1_upval + Eme_chi_edu_tblDataTable(i).uni2_upval + Eme_chi_edu_tblDataTable(i).uni3_upval + Eme_chi_edu_tblDataTable(i).uni4_upval + Eme_chi_edu_tblDataTable(i).uni5_upval + Eme_chi_edu_tblDataTable(i).uni6_upval, 0, MidpointRounding.AwayFromZero)


                Next
            End If
            ''STEP.4　子供教育費情報
            maininc_chi_edu_all_val_label1.Text = up_v
            maininc_chi_edu_all_upval_label1.Text = up_v3


            ' The saved totals match the label values set just above.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(up_v, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_1DataTable(0).emergency_pat_no, Eme_chi_edu_tbl3_1DataTable(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(up_v3, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_1DataTable(0).emergency_pat_no, Eme_chi_edu_tbl3_1DataTable(0).child_edu_no)


            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no

            ' Runs only when a master row was found, after all stored values are current.
            cals.maininc_chi_edu_all_cal(Me)


        End If

    End Sub


End Class
