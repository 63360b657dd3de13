' Recomputes a child's university cost plan each time the college total box is validated. The
' handler saves pending edits, then reads the child's plan row, the family pattern's base date,
' the education increase rate and the child's birthday, and finds the matching university row in
' edu_mst. It splits the entered total into a first-year amount and a later-year amount and places
' them into six yearly slots. Each slot is also raised by the increase rate, compounded once per
' year ahead of now. The slots and the recomputed totals are written back through table adapters
' and shown in two labels, and cals.maininc_chi_edu_all_cal then runs with this form.
Imports System.Data.DataTableExtensions
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.Transactions


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on the Validated handler below can attach to
    ''' this text box.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_college_school_val7 As System.Windows.Forms.TextBox

#Region "（３−７）子供の教育プラン"



    ''' <summary>
    ''' Runs only after the box has passed validation. Everything below it depends on edu_mst
    ''' holding a row for the built key; without one, the only effect is the save at the top.
    ''' </summary>
    Private Sub maininc_chi_edu_college_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_school_val7.Validated
        '追加　20111202
        Me.Eme_chi_edu_tbl3_7BindingSource.EndEdit()
        ' EndEdit must come first so the value just typed is in the bound row. UpdateAll then
        ' writes it to the database, which matters because every GetData call below reads from the
        ' database rather than from MoneyDataSet.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' If the text does not parse, college_total stays 0 and every yearly amount below works
        ' out to 0.
        Double.TryParse(maininc_chi_edu_college_school_val7.Text, college_total)
        ' Row 0 of this table and of the three tables read next is used without a count check, so
        ' each query must return at least one row.
        Dim Eme_chi_edu_tbl3_7DataTable1 As moneyDataSet.eme_chi_edu_tbl3_7DataTable = Eme_chi_edu_tbl3_7TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim fam_pat_tblDataTable1 As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on "/" into year, month and day strings. They are only used in
        ' the branch for a child not yet at university, where implicit conversion turns them into
        ' numbers.
        Dim ar_today() As String = Split(fam_pat_tblDataTable1(0).base_date, "/")
        Dim increase_budget_pay_tblDataTable1 As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' Percentage growth per year: a value of 2 gives a yearly factor of 1.02 in the Math.Pow
        ' calls below.
        Dim per_edu_up As Decimal = increase_budget_pay_tblDataTable1(0).education_up_per
        ' Finds the child's own family-structure row through child_edu_fs_no; its birthday sets
        ' how many years remain before university.
        Dim fam_stru_tblDataTable1 As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_7DataTable1(0).child_edu_fs_no)
        Dim up_val1, up_val2 As Double
        Dim kind_edu_child_study As String
        ' Builds the lookup key for edu_mst. study_mno is appended only for 私立 with a non-empty
        ' study_mno; the 国立 branch and the Else branch give the same result.
        If Eme_chi_edu_tbl3_7DataTable1(0).collenge_mno = "国立" Then
            kind_edu_child_study = "大学" & Eme_chi_edu_tbl3_7DataTable1(0).collenge_mno

        ElseIf Eme_chi_edu_tbl3_7DataTable1(0).collenge_mno = "私立" And Eme_chi_edu_tbl3_7DataTable1(0).study_mno <> "" Then
            kind_edu_child_study = "大学" & Eme_chi_edu_tbl3_7DataTable1(0).collenge_mno & Eme_chi_edu_tbl3_7DataTable1(0).study_mno

        Else
            kind_edu_child_study = "大学" & Eme_chi_edu_tbl3_7DataTable1(0).collenge_mno
        End If


        ' The master row supplies school_age (years of study), first_year_money, next_year_money
        ' and send_money, which are used to split and to place the entered total.
        Dim edu_mstDataTable1 As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(kind_edu_child_study)
        If edu_mstDataTable1.Rows.Count > 0 Then

            Dim val_18up_first, val_18up_second As Double
            Dim val_19up_first, val_19up_second As Double
            Dim val_20up_first, val_20up_second As Double
            Dim val_21up_first, val_21up_second As Double
            Dim val_22up_first, val_22up_second As Double
            Dim val_23up_first, val_23up_second As Double
            Dim val_18up_second_search, val_19up_second_search, val_20up_second_search, val_21up_second_search, val_22up_second_search, val_23up_second_search As Double
            Dim u_val_18up_second, u_val_19up_second, u_val_20up_second, u_val_21up_second, u_val_22up_second, u_val_23up_second As Double
            Dim val_right_second, up_val_right_second As Double
            Dim times_amount As Double
            Dim val_18up_first_val, val_19up_first_val, val_20up_first_val, val_21up_first_val, val_22up_first_val, val_23up_first_val As Double
            Dim val_18up_second_val, val_19up_second_val, val_20up_second_val, val_21up_second_val, val_22up_second_val, val_23up_second_val As Double
            ' For 社会人 both yearly amounts are 0, so every slot written later is 0.
            If Eme_chi_edu_tbl3_7DataTable1(0).collenge_mno = "社会人" Then
                up_val1 = 0
                up_val2 = 0
            Else
                ' A child already at university past first year has no first-year cost left. The
                ' total is split evenly over the years remaining: with school_age 4 and grade 3,
                ' the divisor is 4 - 3 + 1 = 2, so 2,000,000 gives 1,000,000 per year. If grade
                ' exceeds school_age, both amounts stay 0.
                If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_mno = "大学" Then
                    If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade <> 1 Then
                        If edu_mstDataTable1(0).school_age >= Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade Then
                            up_val1 = Math.Ceiling((college_total) / ((edu_mstDataTable1(0).school_age - Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade) + 1))
                            up_val2 = up_val1
                        End If
                    Else
                        If Eme_chi_edu_tbl3_7DataTable1(0).area_mno = "仕送り" Then
                            ' With 仕送り the split weights include send_money in every year. The
                            ' denominator is the cost of the whole course, so each year gets its
                            ' share of the entry.
                            val_right_second = (edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).send_money) + ((edu_mstDataTable1(0).next_year_money + edu_mstDataTable1(0).send_money) * (edu_mstDataTable1(0).school_age - 1))
                            ' Math.Ceiling rounds each year up, so the yearly figures can add up
                            ' to slightly more than the entry.
                            up_val1 = Math.Ceiling(college_total * CDbl(edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).send_money) / val_right_second)
                            up_val2 = Math.Ceiling(college_total * CDbl(edu_mstDataTable1(0).next_year_money + edu_mstDataTable1(0).send_money) / val_right_second)
                        Else
                            ' Proportional split without send_money. For example, first 800,000,
                            ' next 600,000 and school_age 4 give a denominator of 800,000 +
                            ' 600,000 × 3 = 2,600,000. An entry of 1,300,000 then yields 400,000
                            ' for the first year and 300,000 for each later year.
                            val_right_second = edu_mstDataTable1(0).first_year_money + (edu_mstDataTable1(0).next_year_money * (edu_mstDataTable1(0).school_age - 1))
                            up_val1 = Math.Ceiling(college_total * CDbl(edu_mstDataTable1(0).first_year_money) / val_right_second)
                            up_val2 = Math.Ceiling(college_total * CDbl(edu_mstDataTable1(0).next_year_money) / val_right_second)
                        End If


                    End If

                Else

                    ' A child not yet at university, or with an empty or unmatched status, always
                    ' gets the proportional split, since the whole course is still ahead.
                    If Eme_chi_edu_tbl3_7DataTable1(0).area_mno = "仕送り" Then
                        val_right_second = (edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).send_money) + ((edu_mstDataTable1(0).next_year_money + edu_mstDataTable1(0).send_money) * (edu_mstDataTable1(0).school_age - 1))
                        up_val1 = Math.Ceiling(college_total * CDbl(edu_mstDataTable1(0).first_year_money + edu_mstDataTable1(0).send_money) / val_right_second)
                        up_val2 = Math.Ceiling(college_total * CDbl(edu_mstDataTable1(0).next_year_money + edu_mstDataTable1(0).send_money) / val_right_second)
                    Else
                        val_right_second = edu_mstDataTable1(0).first_year_money + (edu_mstDataTable1(0).next_year_money * (edu_mstDataTable1(0).school_age - 1))
                        up_val1 = Math.Ceiling(college_total * CDbl(edu_mstDataTable1(0).first_year_money) / val_right_second)
                        up_val2 = Math.Ceiling(college_total * CDbl(edu_mstDataTable1(0).next_year_money) / val_right_second)
                    End If
                End If
            End If
            'マスターの年額
            times_amount = 0
            ' The grade blocks place amounts by current grade. The slot order, as passed to
            ' uni_val_up, is 22, 20, 21, 23, 19, 18 for years one to six. Slots for years already
            ' passed are set to 0. The current year gets exponent 0, and each later year adds one.
            ' Slots beyond school_age are never assigned and keep their default of 0.
            If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade = 6 Then
                val_22up_first = 0
                val_22up_second_search = 0
                val_20up_first = 0
                val_20up_second_search = 0
                If edu_mstDataTable1(0).school_age >= 3 Then
                    val_21up_first = 0
                    val_21up_second_search = 0
                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    val_23up_first = 0
                    val_23up_second_search = 0
                End If
                If edu_mstDataTable1(0).school_age >= 6 Then
                    val_19up_first = 0
                    val_19up_second_search = 0
                    times_amount = times_amount
                    val_18up_first = up_val2
                    val_18up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
            End If
            ' Grade 5 fills only the last two slots, 19 and 18, with exponents 0 and 1; those
            ' slots exist only for a six-year course.
            If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade = 5 Then
                val_22up_first = 0
                val_22up_second_search = 0
                val_20up_first = 0
                val_20up_second_search = 0
                If edu_mstDataTable1(0).school_age >= 3 Then
                    val_21up_first = 0
                    val_21up_second_search = 0
                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    val_23up_first = 0
                    val_23up_second_search = 0
                End If
                If edu_mstDataTable1(0).school_age >= 6 Then
                    times_amount = times_amount
                    val_19up_first = up_val2
                    val_19up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                    times_amount = times_amount + 1
                    val_18up_first = up_val2
                    val_18up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
            End If
            ' Grade 4 starts at slot 23 with exponent 0. For a four-year course that is the only
            ' non-zero slot.
            If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade = 4 Then
                val_22up_first = 0
                val_22up_second_search = 0
                val_20up_first = 0
                val_20up_second_search = 0
                If edu_mstDataTable1(0).school_age >= 3 Then
                    val_21up_first = 0
                    val_21up_second_search = 0
                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    times_amount = times_amount
                    val_23up_first = up_val2
                    val_23up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 6 Then
                    times_amount = times_amount + 1
                    val_19up_first = up_val2
                    val_19up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                    times_amount = times_amount + 1
                    val_18up_first = up_val2
                    val_18up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
            End If
            ' For example, grade 3 of a four-year course with per_edu_up 2 and up_val2 1,000,000
            ' puts 1,000,000 in slot 21 and 1,020,000 in slot 23.
            If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade = 3 Then
                val_22up_first = 0
                val_22up_second_search = 0
                val_20up_first = 0
                val_20up_second_search = 0
                If edu_mstDataTable1(0).school_age >= 3 Then
                    times_amount = times_amount
                    val_21up_first = up_val2
                    val_21up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    times_amount = times_amount + 1
                    val_23up_first = up_val2
                    val_23up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 6 Then
                    times_amount = times_amount + 1
                    val_19up_first = up_val2
                    val_19up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                    times_amount = times_amount + 1
                    val_18up_first = up_val2
                    val_18up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
            End If
            ' Grade 2 zeroes only the first-year slot and starts compounding at slot 20.
            If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade = 2 Then
                val_22up_first = 0
                val_22up_second_search = 0
                times_amount = times_amount
                val_20up_first = up_val2
                val_20up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                If edu_mstDataTable1(0).school_age >= 3 Then
                    times_amount = times_amount + 1
                    val_21up_first = up_val2
                    val_21up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    times_amount = times_amount + 1
                    val_23up_first = up_val2
                    val_23up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 6 Then
                    times_amount = times_amount + 1
                    val_19up_first = up_val2
                    val_19up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                    times_amount = times_amount + 1
                    val_18up_first = up_val2
                    val_18up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
            End If
            ' Only grade 1 uses up_val1, the first-year amount, for slot 22; every later slot uses
            ' up_val2.
            If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_grade = 1 Then
                times_amount = times_amount
                val_22up_first = up_val1
                val_22up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val1
                times_amount = times_amount + 1
                val_20up_first = up_val2
                val_20up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                If edu_mstDataTable1(0).school_age >= 3 Then
                    times_amount = times_amount + 1
                    val_21up_first = up_val2
                    val_21up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    times_amount = times_amount + 1
                    val_23up_first = up_val2
                    val_23up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 6 Then
                    times_amount = times_amount + 1
                    val_19up_first = up_val2
                    val_19up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                    times_amount = times_amount + 1
                    val_18up_first = up_val2
                    val_18up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
            End If
            ' This block runs after the grade blocks, so for a child not yet at university it
            ' overwrites any slots they set. Compounding starts from the number of years until
            ' entry instead of 0.
            If Eme_chi_edu_tbl3_7DataTable1(0).sch_status_mno = "" Or Eme_chi_edu_tbl3_7DataTable1(0).sch_status_mno = "幼稚園" Or Eme_chi_edu_tbl3_7DataTable1(0).sch_status_mno = "小学校" Or Eme_chi_edu_tbl3_7DataTable1(0).sch_status_mno = "中学校" Or Eme_chi_edu_tbl3_7DataTable1(0).sch_status_mno = "高校" Then
                Dim cn_yr, cn_mn, cn_dy As Double
                ' Without a birthday, cn_yr starts from 0, which makes the exponent 19 or 20.
                If fam_stru_tblDataTable1(0).Isfam_birthdayNull = False Then
                    Dim ar_today1() As String
                    Dim birthday1 As String = fam_stru_tblDataTable1(0).fam_birthday
                    ar_today1 = Split(birthday1, "/")
                    cn_yr = ar_today(0) - ar_today1(0)
                    ' A birthday on or before April 1 (month below 4, or April 1 itself) adds a
                    ' year. This counts age by school year, which starts in April.
                    If ((ar_today1(1) = 4 And ar_today1(2) = 1) Or ar_today1(1) < 4) Then
                        cn_yr = cn_yr + 1
                    End If
                End If
                ' If the base date itself falls on or before April 1, the previous school year is
                ' still running, so one year is taken off.
                If ((ar_today(1) = 4 And ar_today(2) = 1) Or ar_today(1) < 4) Then
                    cn_yr = cn_yr - 1
                End If

                Dim edu_val7 As Integer
                ' Years until the first university year, treated as entry in the school year the
                ' child reaches 19. For example, a year difference of 11, birth month 5 and base
                ' month 6 leave cn_yr at 11, so the first-year amount is compounded 8 times.
                edu_val7 = 19 - cn_yr
                times_amount = edu_val7

                val_22up_first = up_val1
                val_22up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val1
                times_amount = times_amount + 1

                val_20up_first = up_val2
                val_20up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                If edu_mstDataTable1(0).school_age >= 3 Then
                    times_amount = times_amount + 1
                    val_21up_first = up_val2
                    val_21up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 4 Then
                    times_amount = times_amount + 1
                    val_23up_first = up_val2
                    val_23up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
                If edu_mstDataTable1(0).school_age >= 6 Then
                    times_amount = times_amount + 1
                    val_19up_first = up_val2
                    val_19up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                    times_amount = times_amount + 1
                    val_18up_first = up_val2
                    val_18up_second_search = Math.Pow((1 + (per_edu_up / 100)), times_amount) * up_val2
                End If
            End If



            ' Writes the six plain amounts and the six compounded amounts to the child's plan row,
            ' matched by family number, pattern number, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(val_22up_first,
                                                         val_20up_first,
                                                         val_21up_first,
                                                         val_23up_first,
                                                         val_19up_first,
                                                         val_18up_first,
                                                         val_22up_second_search,
                                                         val_20up_second_search,
                                                         val_21up_second_search,
                                                         val_23up_second_search,
                                                         val_19up_second_search,
                                                         val_18up_second_search,
                                                         plan_sel_family_no.Text,
                                                         sel_fami_pat_no.Text,
                                                         Eme_chi_edu_tbl3_7DataTable1(0).emergency_pat_no,
                                                         Eme_chi_edu_tbl3_7DataTable1(0).child_edu_no)
            Dim Eme_chi_edu_tbl_7DataTable7 As moneyDataSet.eme_chi_edu_tblDataTable
            ' Rereads the plan table after the write, so the sums below include the slots just
            ' stored.
            Eme_chi_edu_tbl_7DataTable7 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 7, 3)
            Dim val_18up_second_allval, val_19up_second_allval, val_20up_second_allval, val_21up_second_allval, val_22up_second_allval, val_23up_second_allval As Double
            '倍率アップ額

            Dim allval As Double
            Dim upallval As Double

            ' Each pass overwrites allval and upallval, so the labels and the stored totals carry
            ' the sums of the last row returned. If no row comes back, both stay 0.
            If Eme_chi_edu_tbl_7DataTable7.Rows.Count > 0 Then
                For i As Integer = 0 To Eme_chi_edu_tbl_7DataTable7.Rows.Count - 1
                    ' allval adds the stage totals of one row as they are stored.
                    allval = Eme_chi_edu_tbl_7DataTable7(i).kind_school_val + Eme_chi_edu_tbl_7DataTable7(i).ele_school_val + Eme_chi_edu_tbl_7DataTable7(i).mid_school_val + Eme_chi_edu_tbl_7DataTable7(i).high_school_val + Eme_chi_edu_tbl_7DataTable7(i).univ_school_val
                    ' upallval adds all twenty-four per-year compounded values and rounds to a
                    ' whole number with halves away from zero, so 1,234,567.5 becomes 1,234,568.
                    upallval = Math.Round(Eme_chi_edu_tbl_7DataTable7(i).kind1_upval + Eme_chi_edu_tbl_7DataTable7(i).kind2_upval + Eme_chi_edu_tbl_7DataTable7(i).kind3_upval + Eme_chi_edu_tbl_7DataTable7(i).kind4_upval + Eme_chi_edu_tbl_7DataTable7(i).kind5_upval + Eme_chi_edu_tbl_7DataTable7(i).kind6_upval + Eme_chi_edu_tbl_7DataTable7(i).ele1_upval + Eme_chi_edu_tbl_7DataTable7(i).ele2_upval + Eme_chi_edu_tbl_7DataTable7(i).ele3_upval + Eme_chi_edu_tbl_7DataTable7(i).ele4_upval + Eme_chi_edu_tbl_7DataTable7(i).ele5_upval + Eme_chi_edu_tbl_7DataTable7(i).ele6_upval + Eme_chi_edu_tbl_7DataTable7(i).mid1_upval + Eme_chi_edu_tbl_7DataTable7(i).mid2_upval + Eme_chi_edu_tbl_7DataTable7(i).mid3_upval + Eme_chi_edu_tbl_7DataTable7(i).high1_upval + Eme_chi_edu_tbl_7DataTable7(i).high2_upval + Eme_chi_edu_tbl_7DataTable7(i).high3_upval + Eme_chi_edu_tbl_7DataTable7(i).uni1_upval + Eme_chi_edu_tbl_7DataTable7(i).uni2_upval + Eme_chi_edu_tbl_7DataTable7(i).uni3_upval + Eme_chi_edu_tbl_7DataTable7(i).uni4_upval + Eme_chi_edu_tbl_7DataTable7(i).uni5_upval + Eme_chi_edu_tbl_7DataTable7(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' Assigning the Doubles to Text relies on implicit conversion to String.
            maininc_chi_edu_all_val_label7.Text = allval

            maininc_chi_edu_all_upval_label7.Text = upallval


            ' The two totals are stored with the same four keys used by uni_val_up, so they land
            ' on the same plan row.
            Eme_chi_edu_tblTableAdapter.all_val_up(allval, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_7DataTable1(0).emergency_pat_no, Eme_chi_edu_tbl3_7DataTable1(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upallval, plan_sel_family_no.Text, sel_fami_pat_no.Text, Eme_chi_edu_tbl3_7DataTable1(0).emergency_pat_no, Eme_chi_edu_tbl3_7DataTable1(0).child_edu_no)

            '20111201
            cals.plan_sel_family_no = plan_sel_family_no
            ' The selection controls are handed over before the call, so
            ' cals.maininc_chi_edu_all_cal works with the same family and pattern. The call comes
            ' only after both totals have been written.
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub
#End Region
End Class
