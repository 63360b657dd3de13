' Recomputes a child's university cost schedule whenever the university amount text box passes
' validation. The handler commits and saves the bound dataset. It then reads the plan's base date,
' the yearly education growth percentage, the child's education and family rows and the matching
' education master row, and splits the entered amount into a first-year and a later-year charge.
' Those charges are spread over up to six yearly slots, each also stored grown by the percentage
' compounded per year, and written back. It then re-reads the education rows, shows and saves
' their totals, and hands the form to cals.
Imports System.Data.SqlClient
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clause below attach the Validated handler to this box,
    ''' whose text is the university amount being spread over the years.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_college_school_val4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the box's text has passed validation, so the whole recalculation below follows
    ''' every committed edit of the amount.
    ''' </summary>
    Private Sub maineme_chi_edu_college_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_school_val4.Validated
        ' Pushes the pending edit into the bound row; without it UpdateAll would save the row
        ' without the value just typed.
        Eme_chi_edu_tbl1_4BindingSource.EndEdit()

        ' Saving first means the GetData queries below read the database with this edit already
        ' stored.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' Unparsable text leaves college_val at 0, so every derived yearly value becomes 0 rather
        ' than raising an error.
        Double.TryParse(maineme_chi_edu_college_school_val4.Text, college_val)
        ' CInt throws if either selection box is not an integer, and each lookup here is read
        ' through index (0), which throws on an empty result, so every query must return at least
        ' one row.
        Dim eme_chi_edu_tbl1_4DataTable = Eme_chi_edu_tbl1_4TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim select_days() As String
        ' The parts are used as year, month and day, in that order, by the age calculation further
        ' down, so base_date must have at least three slash-separated parts.
        select_days = Split(fam_pat_tblDataTable(0).base_date, "/")
        Dim increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' A percentage; 1 + edu_up_per / 100 is the per-year growth factor applied to the yearly
        ' slots.
        Dim edu_up_per = increase_budget_pay_tblDataTable(0).education_up_per
        ' The family member row for this child, whose birthday sets the first study year when the
        ' child is not yet at university.
        Dim fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_4DataTable(0).child_edu_fs_no)

        '****変更20111227_ver1.4.3***************************************************************start
        Dim uni_val1, uni_val2, total_pay As Double
        ' Key for the education master: "大学" followed by collenge_mno, with study_mno appended
        ' only for "私立" when study_mno is not empty.
        Dim college_period As String
        If eme_chi_edu_tbl1_4DataTable(0).collenge_mno = "国立" Then
            college_period = "大学" + eme_chi_edu_tbl1_4DataTable(0).collenge_mno
        ElseIf eme_chi_edu_tbl1_4DataTable(0).collenge_mno = "私立" And eme_chi_edu_tbl1_4DataTable(0).study_mno <> "" Then
            college_period = "大学" + eme_chi_edu_tbl1_4DataTable(0).collenge_mno + eme_chi_edu_tbl1_4DataTable(0).study_mno
        Else
            college_period = "大学" + eme_chi_edu_tbl1_4DataTable(0).collenge_mno
        End If
        '****変更20111227_ver1.4.3***************************************************************end

        Dim edu_mstDataTable = Edu_mstTableAdapter.GetData(college_period)

        ' With no master row for the key, nothing below runs and no yearly values or totals are
        ' written.
        If edu_mstDataTable.Rows.Count > 0 Then

            ' For "社会人" both charges are 0, so every slot below ends up 0.
            If eme_chi_edu_tbl1_4DataTable(0).collenge_mno = "社会人" Then
                uni_val1 = 0
                uni_val2 = uni_val1
            Else
                ' Already at university past the first year: the amount is split evenly over the
                ' years left, e.g. 2,000,000 with school_age 4 and grade 3 gives ceil(2,000,000 /
                ' 2) = 1,000,000 per year.
                If eme_chi_edu_tbl1_4DataTable(0).sch_status_mno = "大学" Then
                    If eme_chi_edu_tbl1_4DataTable(0).sch_status_grade <> 1 Then
                        ' If the grade is above school_age both charges stay 0.
                        If Not edu_mstDataTable(0).school_age < eme_chi_edu_tbl1_4DataTable(0).sch_status_grade Then
                            uni_val1 = Math.Ceiling(college_val / CDbl(edu_mstDataTable(0).school_age - eme_chi_edu_tbl1_4DataTable(0).sch_status_grade + 1))
                            uni_val2 = uni_val1
                        End If
                    Else
                        ' First-year entrants are split in proportion to the master's costs; with
                        ' "仕送り", send_money is added to the first year and to each of the
                        ' school_age - 1 later years.
                        If eme_chi_edu_tbl1_4DataTable(0).area_mno = "仕送り" Then
                            total_pay = CDbl(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money + (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) * (edu_mstDataTable(0).school_age - 1))
                            uni_val1 = Math.Ceiling(college_val * CDbl((edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money)) / total_pay)
                            uni_val2 = Math.Ceiling(college_val * CDbl(edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) / total_pay)
                        Else
                            ' Example: first 1,200,000, next 1,000,000, school_age 4 gives total
                            ' 4,200,000; an amount of 2,100,000 yields 600,000 for the first year
                            ' and 500,000 for each later year.
                            total_pay = CDbl(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                            uni_val1 = Math.Ceiling(college_val * CDbl(edu_mstDataTable(0).first_year_money) / total_pay)
                            uni_val2 = Math.Ceiling(college_val * CDbl(edu_mstDataTable(0).next_year_money) / total_pay)
                        End If
                    End If
                Else
                    ' Children not yet at university use the same proportional split as first-year
                    ' entrants; a total_pay of 0 makes the quotients non-finite, and the CDec
                    ' conversion when saving then throws.
                    If eme_chi_edu_tbl1_4DataTable(0).area_mno = "仕送り" Then
                        total_pay = CDbl(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money + (edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money) * (edu_mstDataTable(0).school_age - 1))
                        uni_val1 = Math.Ceiling(college_val * CDbl((edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).send_money)) / total_pay)
                        uni_val2 = Math.Ceiling(college_val * CDbl((edu_mstDataTable(0).next_year_money + edu_mstDataTable(0).send_money)) / total_pay)
                    Else
                        total_pay = CDbl(edu_mstDataTable(0).first_year_money + edu_mstDataTable(0).next_year_money * (edu_mstDataTable(0).school_age - 1))
                        uni_val1 = Math.Ceiling(college_val * CDbl(edu_mstDataTable(0).first_year_money) / total_pay)
                        uni_val2 = Math.Ceiling(college_val * CDbl((edu_mstDataTable(0).next_year_money)) / total_pay)
                    End If
                End If
            End If
            ' Slots 1 to 6 hold one year each; the _val set is the flat charge and the _upval set
            ' the charge grown by the yearly percentage.
            Dim uni1_val As Double = 0
            Dim uni2_val As Double = 0
            Dim uni3_val As Double = 0
            Dim uni4_val As Double = 0
            Dim uni5_val As Double = 0
            Dim uni6_val As Double = 0
            Dim uni1_upval As Double = 0
            Dim uni2_upval As Double = 0
            Dim uni3_upval As Double = 0
            Dim uni4_upval As Double = 0
            Dim uni5_upval As Double = 0
            Dim uni6_upval As Double = 0
            ' Exponent for the growth factor, counted in years from the base date; each filled
            ' slot after the first adds 1.
            Dim studyinyear As Double = 0
            ' The grade blocks below zero the slots before the current grade and fill the current
            ' grade and later ones, starting at exponent 0 for the current year.
            If eme_chi_edu_tbl1_4DataTable(0).sch_status_grade = 6 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                '20111103変更'
                If edu_mstDataTable(0).school_age >= 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                '20111103変更'
                If edu_mstDataTable(0).school_age >= 6 Then
                    uni5_val = 0
                    uni5_upval = 0
                    studyinyear = studyinyear
                    uni6_val = uni_val2
                    ' Exponent 0 here, so the grown value equals the flat charge.
                    uni6_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
            End If
            ' Slot 5 gets exponent 0 and slot 6 exponent 1; e.g. 500,000 at 2 percent gives
            ' 500,000 and 510,000.
            If eme_chi_edu_tbl1_4DataTable(0).sch_status_grade = 5 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                '20111103変更'
                If edu_mstDataTable(0).school_age >= 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                '20111103変更'
                If edu_mstDataTable(0).school_age >= 6 Then
                    studyinyear = studyinyear
                    uni5_val = uni_val2
                    uni5_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                    studyinyear = studyinyear + 1
                    uni6_val = uni_val2
                    uni6_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
            End If
            ' Slot 4 is filled at exponent 0, then slots 5 and 6 at 1 and 2 when school_age is at
            ' least 6.
            If eme_chi_edu_tbl1_4DataTable(0).sch_status_grade = 4 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                '20111103変更'
                If edu_mstDataTable(0).school_age >= 4 Then
                    studyinyear = studyinyear
                    uni4_val = uni_val2
                    uni4_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    studyinyear = studyinyear + 1
                    uni5_val = uni_val2
                    uni5_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                    studyinyear = studyinyear + 1
                    uni6_val = uni_val2
                    uni6_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
            End If
            ' From slot 3 at exponent 0, each later slot that school_age allows adds 1; with 2
            ' percent on 500,000, exponent 2 gives 520,200.
            If eme_chi_edu_tbl1_4DataTable(0).sch_status_grade = 3 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_mstDataTable(0).school_age >= 3 Then
                    studyinyear = studyinyear
                    uni3_val = uni_val2
                    uni3_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    studyinyear = studyinyear + 1
                    uni4_val = uni_val2
                    uni4_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    studyinyear = studyinyear + 1
                    uni5_val = uni_val2
                    uni5_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                    studyinyear = studyinyear + 1
                    uni6_val = uni_val2
                    uni6_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
            End If
            ' Slot 1 is zeroed and slot 2 is filled at exponent 0.
            If eme_chi_edu_tbl1_4DataTable(0).sch_status_grade = 2 Then
                uni1_val = 0
                uni1_upval = 0
                studyinyear = studyinyear
                uni2_val = uni_val2
                uni2_upval = (1 + edu_up_per / 100) ^ (studyinyear) * uni_val2
                If edu_mstDataTable(0).school_age >= 3 Then
                    studyinyear = studyinyear + 1
                    uni3_val = uni_val2
                    uni3_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    studyinyear = studyinyear + 1
                    uni4_val = uni_val2
                    uni4_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    studyinyear = studyinyear + 1
                    uni5_val = uni_val2
                    uni5_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                    studyinyear = studyinyear + 1
                    uni6_val = uni_val2
                    uni6_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
            End If
            ' Only first grade uses the first-year charge, in slot 1; every later slot uses the
            ' later-year charge.
            If eme_chi_edu_tbl1_4DataTable(0).sch_status_grade = 1 Then
                studyinyear = studyinyear
                uni1_val = uni_val1
                uni1_upval = (1 + edu_up_per / 100) ^ (studyinyear) * uni_val1
                studyinyear = studyinyear + 1
                uni2_val = uni_val2
                uni2_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                If edu_mstDataTable(0).school_age >= 3 Then
                    studyinyear = studyinyear + 1
                    uni3_val = uni_val2
                    uni3_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    studyinyear = studyinyear + 1
                    uni4_val = uni_val2
                    uni4_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    studyinyear = studyinyear + 1
                    uni5_val = uni_val2
                    uni5_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                    studyinyear = studyinyear + 1
                    uni6_val = uni_val2
                    uni6_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
            End If
            ' Before university, all slots are refilled from a start exponent derived from the
            ' child's age; this block runs last and writes every slot the grade blocks could
            ' write, so it overrides them.
            If eme_chi_edu_tbl1_4DataTable(0).sch_status_mno = "" Or eme_chi_edu_tbl1_4DataTable(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl1_4DataTable(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl1_4DataTable(0).sch_status_mno = "中学校" Or eme_chi_edu_tbl1_4DataTable(0).sch_status_mno = "高校" Then

                ' Ends up as the child's age in school years at the base date; it stays 0 when the
                ' birthday is null.
                Dim diff_num_sosltbirthmonth As Double

                '今月現在の(子供誕生日より幼稚園年次入学)
                If Not fam_stru_tblDataTable(0).Isfam_birthdayNull Then
                    Dim select_day_soltbirthmonth() As String
                    Dim soltbirthmonth = fam_stru_tblDataTable(0).fam_birthday
                    select_day_soltbirthmonth = Split(soltbirthmonth, "/")
                    ' String parts are converted to numbers for the subtraction and for the
                    ' comparisons with 4 and 1 below.
                    diff_num_sosltbirthmonth = CDbl(select_days(0) - select_day_soltbirthmonth(0))
                    '20110908'
                    If (select_day_soltbirthmonth(1) = 4 And select_day_soltbirthmonth(2) = 1) Or select_day_soltbirthmonth(1) < 4 Then
                        diff_num_sosltbirthmonth = diff_num_sosltbirthmonth + 1
                    End If
                    '20110908'
                End If
                '20110908'
                If (select_days(1) = 4 And select_days(2) = 1) Or select_days(1) < 4 Then
                    diff_num_sosltbirthmonth = diff_num_sosltbirthmonth - 1
                End If
                '20110908'
                Dim first_study_yaer As Integer
                ' Example: base 2011/5/10 and birthday 2005/6/15 give diff 6 and a start of 13
                ' years out; a birthday of 2005/3/1 gives diff 7 and 12; a null birthday with base
                ' 2011/3/1 gives diff -1 and 20.
                first_study_yaer = CInt(19 - diff_num_sosltbirthmonth)
                studyinyear = first_study_yaer
                uni1_val = uni_val1
                uni1_upval = (1 + edu_up_per / 100) ^ (studyinyear) * uni_val1
                studyinyear = studyinyear + 1
                uni2_val = uni_val2
                uni2_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                If edu_mstDataTable(0).school_age >= 3 Then
                    studyinyear = studyinyear + 1
                    uni3_val = uni_val2
                    uni3_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 4 Then
                    studyinyear = studyinyear + 1
                    uni4_val = uni_val2
                    uni4_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
                If edu_mstDataTable(0).school_age >= 6 Then
                    studyinyear = studyinyear + 1
                    uni5_val = uni_val2
                    uni5_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                    studyinyear = studyinyear + 1
                    uni6_val = uni_val2
                    uni6_upval = (1 + (edu_up_per / 100)) ^ (studyinyear) * uni_val2
                End If
            End If
            ' Values are converted to Decimal for storage and written to the row identified by
            ' family, pattern, emergency pattern and child education numbers.
            Eme_chi_edu_tblTableAdapter.uni_val_up(CDec(uni1_val), CDec(uni2_val), CDec(uni3_val), CDec(uni4_val), CDec(uni5_val), CDec(uni6_val), CDec(uni1_upval), CDec(uni2_upval), CDec(uni3_upval), CDec(uni4_upval), CDec(uni5_upval), CDec(uni6_upval), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_4DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_4DataTable(0).child_edu_no)
            Dim all_val_sum As Double
            Dim uniall_val_sum As Double
            ' Re-read after the update so that the totals include the yearly values just saved.
            Dim eme_chi_edu_tblDataTable1 = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 4, 1)
            If eme_chi_edu_tblDataTable1.Rows.Count > 0 Then
                For i = 0 To eme_chi_edu_tblDataTable1.Rows.Count - 1
                    ' Flat total over the five school-stage amounts.
                    all_val_sum = eme_chi_edu_tblDataTable1(i).kind_school_val + eme_chi_edu_tblDataTable1(i).ele_school_val + eme_chi_edu_tblDataTable1(i).mid_school_val + eme_chi_edu_tblDataTable1(i).high_school_val + eme_chi_edu_tblDataTable1(i).univ_school_val
                    ' Grown total over all 24 yearly grown values, rounded to a whole number with
                    ' halves away from zero, e.g. 1,234.5 becomes 1,235.
                    uniall_val_sum = Math.Round(eme_chi_edu_tblDataTable1(i).kind1_upval + eme_chi_edu_tblDataTable1(i).kind2_upval + eme_chi_edu_tblDataTable1(i).kind3_upval + eme_chi_edu_tblDataTable1(i).kind4_upval + eme_chi_edu_tblDataTable1(i).kind5_upval + eme_chi_edu_tblDataTable1(i).kind6_upval + eme_chi_edu_tblDataTable1(i).ele1_upval + eme_chi_edu_tblDataTable1(i).ele2_upval + eme_chi_edu_tblDataTable1(i).ele3_upval + eme_chi_edu_tblDataTable1(i).ele4_upval + eme_chi_edu_tblDataTable1(i).ele5_upval + eme_chi_edu_tblDataTable1(i).ele6_upval + eme_chi_edu_tblDataTable1(i).mid1_upval + eme_chi_edu_tblDataTable1(i).mid2_upval + eme_chi_edu_tblDataTable1(i).mid3_upval + eme_chi_edu_tblDataTable1(i).high1_upval + eme_chi_edu_tblDataTable1(i).high2_upval + eme_chi_edu_tblDataTable1(i).high3_upval + eme_chi_edu_tblDataTable1(i).uni1_upval + eme_chi_edu_tblDataTable1(i).uni2_upval + eme_chi_edu_tblDataTable1(i).uni3_upval + eme_chi_edu_tblDataTable1(i).uni4_upval + eme_chi_edu_tblDataTable1(i).uni5_upval + eme_chi_edu_tblDataTable1(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' If no rows came back, both totals stay 0 and 0 is shown and saved.
            Me.maineme_chi_edu_all_val_label4.Text = all_val_sum
            Me.maineme_chi_edu_all_upval_label4.Text = uniall_val_sum
            ' Flat and grown totals are written to the same row keyed like the yearly values.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val_sum, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_4DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_4DataTable(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(uniall_val_sum, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl1_4DataTable(0).emergency_pat_no, eme_chi_edu_tbl1_4DataTable(0).child_edu_no)
            ' Set before the call so that cals holds this form's selection boxes when
            ' maineme_chi_edu_all_cal runs.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If
    End Sub


End Class
