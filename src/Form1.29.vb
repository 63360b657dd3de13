' Recalculates a child's university costs when the university total field is validated, and opens
' a bundled education-cost PDF from several reference buttons. The validation handler saves
' pending edits and reads several rows: the child's education row, the pattern's base date, the
' education inflation rate and the child's family-structure row. It then looks up per-year costs
' in the education master. It splits the entered total into a first-year amount tt and a
' later-year amount val and places them into up to six year slots, each with a compounding
' inflation exponent. It then writes both plain and inflated slots back, recomputes the stage
' totals and hands off to cals for the plan-wide recalculation. Every button handler runs the same
' start-and-wait routine against one fixed file path.
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters
Imports MONEY_BALANCE_PLANNING.moneyDataSet
Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Input for the university total. WithEvents is what lets the Validated handler below attach
    ''' through its Handles clause.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_college_school_val1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Takes the university total entered in maineme_chi_edu_college_school_val1 and splits it into
    ''' yearly amounts. It then applies education inflation, saves both sets, refreshes the totals
    ''' and triggers the plan recalculation. Each Item(0) below needs its query to return at least
    ''' one row.
    ''' </summary>
    Private Sub maineme_chi_edu_college_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_college_school_val1.Validated
        ' Commits the in-progress binding edit and writes every changed table in MoneyDataSet
        ' first. The GetData queries that follow read the database, so this lets them see the
        ' value just entered rather than the previously saved one.
        Me.Eme_chi_edu_tbl1_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' TryParse leaves college_val at 0 when the text is empty or not a number, so every yearly
        ' amount then comes out as 0 instead of raising an error.
        Double.TryParse(maineme_chi_edu_college_school_val1.Text, college_val)
        Dim o_eme_chi_edu_tbl1_1DataTable As eme_chi_edu_tbl1_1DataTable
        ' The plan family number and pattern number text boxes key every query in this handler,
        ' and only the first returned row of each table is used.
        o_eme_chi_edu_tbl1_1DataTable = Me.Eme_chi_edu_tbl1_1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim a_fam_pat_tblDataTable As fam_pat_tblDataTable
        a_fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' The base date is split on slashes. Index 0 is used as a year and indexes 1 and 2 as
        ' month and day further down, relying on Visual Basic's implicit string-to-number
        ' conversion.
        Dim base_date = Split(a_fam_pat_tblDataTable.Item(0).base_date, "/")

        Dim o_increase_budget_pay_tblDataTable As increase_budget_pay_tblDataTable
        Dim edu_up_per As Decimal
        o_increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' edu_up_per is a percentage that later becomes the yearly growth factor 1 + edu_up_per /
        ' 100; for example, 2 gives 1.02 per year.
        edu_up_per = o_increase_budget_pay_tblDataTable.Item(0).education_up_per

        Dim o_fam_stru_tblDataTable As fam_stru_tblDataTable
        ' The child's own family-structure row is found through child_edu_fs_no. It supplies the
        ' birthday used when the child has not yet reached university.
        o_fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, o_eme_chi_edu_tbl1_1DataTable.Item(0).child_edu_fs_no)

        Dim tt As Double
        Dim val As Double
        Dim i_bu As Double
        Dim t_bu As System.String
        Dim a_edu_mstDataTable As edu_mstDataTable
        ' Builds the education master key as 大学 followed by collenge_mno. study_mno is appended
        ' only for 私立 with a non-empty study_mno. The 国立 branch and the fallback produce the same
        ' key form.
        If (o_eme_chi_edu_tbl1_1DataTable.Item(0).collenge_mno = "国立") Then
            t_bu = "大学" + o_eme_chi_edu_tbl1_1DataTable.Item(0).collenge_mno
        ElseIf (o_eme_chi_edu_tbl1_1DataTable.Item(0).collenge_mno = "私立" And o_eme_chi_edu_tbl1_1DataTable.Item(0).study_mno <> "") Then
            t_bu = "大学" + o_eme_chi_edu_tbl1_1DataTable.Item(0).collenge_mno + o_eme_chi_edu_tbl1_1DataTable.Item(0).study_mno
        Else
            t_bu = "大学" + o_eme_chi_edu_tbl1_1DataTable.Item(0).collenge_mno
        End If
        ' The first master row for the key supplies school_age (course length in years),
        ' first_year_money, next_year_money and send_money.
        a_edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(t_bu)
        Dim uni6_val As Double
        Dim uni5_val As Double
        Dim uni4_val As Double
        Dim uni3_val As Double
        Dim uni2_val As Double
        Dim uni1_val As Double
        Dim uni6_upval As Double
        Dim uni5_upval As Double
        Dim uni4_upval As Double
        Dim uni3_upval As Double
        Dim uni2_upval As Double
        Dim uni1_upval As Double
        Dim aa As Double
        Dim up_aa As Double
        ' With no master row for the key, nothing below runs. No slots are saved, the total labels
        ' keep their old text and the plan recalculation is skipped.
        If (a_edu_mstDataTable.Rows.Count > 0) Then
            ' For 社会人, both tt and val are 0, so every slot filled later, plain or inflated, is 0.
            If (o_eme_chi_edu_tbl1_1DataTable.Item(0).collenge_mno = "社会人") Then
                tt = 0
                val = tt
            Else
                If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_mno = "大学") Then
                    ' A student past first year spreads the entered total evenly over the years
                    ' left, including the current one. If the grade exceeds school_age, tt and val
                    ' stay 0.
                    If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade <> 1) Then
                        If (a_edu_mstDataTable.Item(0).school_age >= o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade) Then
                            ' Example: school_age 4, grade 3 and a total of 2,000,000 give a
                            ' divisor of 4 - 3 + 1 = 2, so tt = val = 1,000,000.
                            tt = Math.Ceiling(college_val / (a_edu_mstDataTable.Item(0).school_age - o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade + 1))
                            val = tt
                        End If
                    Else
                        ' A first-year student has the total apportioned in the master's ratio of
                        ' first-year to later-year cost, with send_money added to each year for
                        ' 仕送り. Math.Ceiling rounds each share up, so the shares can sum to
                        ' slightly more than the total.
                        If (o_eme_chi_edu_tbl1_1DataTable.Item(0).area_mno = "仕送り") Then
                            Dim allc1 As Double
                            ' Example: first 800, next 600, send 100 and school_age 4 give allc1 =
                            ' 900 + 700 × 3 = 3,000. A 3,000,000 total then yields tt = 900,000
                            ' and val = 700,000, which add back to 3,000,000.
                            allc1 = a_edu_mstDataTable.Item(0).first_year_money + a_edu_mstDataTable.Item(0).send_money + (a_edu_mstDataTable.Item(0).next_year_money + a_edu_mstDataTable.Item(0).send_money) * (a_edu_mstDataTable.Item(0).school_age - 1)
                            tt = Math.Ceiling(college_val * (a_edu_mstDataTable.Item(0).first_year_money + a_edu_mstDataTable.Item(0).send_money) / allc1)
                            val = Math.Ceiling(college_val * (a_edu_mstDataTable.Item(0).next_year_money + a_edu_mstDataTable.Item(0).send_money) / allc1)
                        Else
                            Dim allc1 As Double
                            ' Example without 仕送り: first 800, next 600 and school_age 4 give allc1
                            ' = 800 + 600 × 3 = 2,600. A 2,600,000 total then splits into tt =
                            ' 800,000 and val = 600,000.
                            allc1 = a_edu_mstDataTable.Item(0).first_year_money + a_edu_mstDataTable.Item(0).next_year_money * (a_edu_mstDataTable.Item(0).school_age - 1)
                            tt = Math.Ceiling(college_val * a_edu_mstDataTable.Item(0).first_year_money / allc1)
                            val = Math.Ceiling(college_val * a_edu_mstDataTable.Item(0).next_year_money / allc1)
                        End If
                    End If
                Else
                    ' Any sch_status_mno other than 大学 gets the same ratio split as a first-year
                    ' student, because the whole course still lies ahead.
                    If (o_eme_chi_edu_tbl1_1DataTable.Item(0).area_mno = "仕送り") Then
                        Dim allc1 As Double
                        allc1 = a_edu_mstDataTable.Item(0).first_year_money + a_edu_mstDataTable.Item(0).send_money + (a_edu_mstDataTable.Item(0).next_year_money + a_edu_mstDataTable.Item(0).send_money) * (a_edu_mstDataTable.Item(0).school_age - 1)
                        tt = Math.Ceiling(college_val * (a_edu_mstDataTable.Item(0).first_year_money + a_edu_mstDataTable.Item(0).send_money) / allc1)
                        val = Math.Ceiling(college_val * (a_edu_mstDataTable.Item(0).next_year_money + a_edu_mstDataTable.Item(0).send_money) / allc1)
                    Else
                        Dim allc1 As Double
                        allc1 = a_edu_mstDataTable.Item(0).first_year_money + a_edu_mstDataTable.Item(0).next_year_money * (a_edu_mstDataTable.Item(0).school_age - 1)
                        tt = Math.Ceiling(college_val * a_edu_mstDataTable.Item(0).first_year_money / allc1)
                        val = Math.Ceiling(college_val * a_edu_mstDataTable.Item(0).next_year_money / allc1)
                    End If

                End If
            End If
            ' tto_i is the inflation exponent. The first filled slot gets tto_i's starting value
            ' and each later slot gets one more, so a slot's inflated value is its amount × (1 +
            ' edu_up_per / 100) ^ tto_i.
            Dim tto_i As Double = 0
            ' Each grade branch zeroes the years already passed and fills one slot per remaining
            ' year, starting at the current grade. Slots 3 and 4 are touched only when school_age
            ' reaches 3 and 4. Slots 5 and 6 are filled together only when school_age is at least
            ' 6.
            If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade = 6) Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If (a_edu_mstDataTable.Item(0).school_age >= 3) Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 4) Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 6) Then
                    uni5_val = 0
                    uni5_upval = 0
                    tto_i = tto_i
                    uni6_val = val
                    uni6_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
            End If
            ' Example: grade 5 with edu_up_per 2 and val 1,000,000 gives uni5_upval = 1,000,000
            ' and uni6_upval = 1,020,000.
            If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade = 5) Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If (a_edu_mstDataTable.Item(0).school_age >= 3) Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 4) Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 6) Then
                    tto_i = tto_i
                    uni5_val = val
                    uni5_upval = (1 + edu_up_per / 100) ^ tto_i * val
                    tto_i = tto_i + 1
                    uni6_val = val
                    uni6_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
            End If
            ' At grade 4, slot 4 is the uninflated current year, and slots 5 and 6 take exponents
            ' 1 and 2 when the course is at least six years.
            If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade = 4) Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If (a_edu_mstDataTable.Item(0).school_age >= 3) Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 4) Then
                    tto_i = tto_i
                    uni4_val = val
                    uni4_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 6) Then
                    tto_i = tto_i + 1
                    uni5_val = val
                    uni5_upval = (1 + edu_up_per / 100) ^ tto_i * val
                    tto_i = tto_i + 1
                    uni6_val = val
                    uni6_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
            End If
            ' At grade 3 with a four-year course, slot 3 uses exponent 0 and slot 4 uses exponent
            ' 1. Slots 5 and 6 keep their declared value of 0.
            If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade = 3) Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If (a_edu_mstDataTable.Item(0).school_age >= 3) Then
                    tto_i = tto_i
                    uni3_val = val
                    uni3_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 4) Then
                    tto_i = tto_i + 1
                    uni4_val = val
                    uni4_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 6) Then
                    tto_i = tto_i + 1
                    uni5_val = val
                    uni5_upval = (1 + edu_up_per / 100) ^ tto_i * val
                    tto_i = tto_i + 1
                    uni6_val = val
                    uni6_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
            End If
            ' At grade 2, slot 1 is zeroed as past and the per-year val starts in slot 2 with
            ' exponent 0.
            If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade = 2) Then
                uni1_val = 0
                uni1_upval = 0
                tto_i = tto_i
                uni2_val = val
                uni2_upval = (1 + edu_up_per / 100) ^ tto_i * val
                If (a_edu_mstDataTable.Item(0).school_age >= 3) Then
                    tto_i = tto_i + 1
                    uni3_val = val
                    uni3_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 4) Then
                    tto_i = tto_i + 1
                    uni4_val = val
                    uni4_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 6) Then
                    tto_i = tto_i + 1
                    uni5_val = val
                    uni5_upval = (1 + edu_up_per / 100) ^ tto_i * val
                    tto_i = tto_i + 1
                    uni6_val = val
                    uni6_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
            End If
            ' Grade 1 is the only grade branch that puts tt into a slot, since the current year is
            ' the first year and carries the first-year cost.
            If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_grade = 1) Then
                tto_i = tto_i
                uni1_val = tt
                uni1_upval = (1 + edu_up_per / 100) ^ tto_i * tt
                tto_i = tto_i + 1
                uni2_val = val
                uni2_upval = (1 + edu_up_per / 100) ^ tto_i * val
                If (a_edu_mstDataTable.Item(0).school_age >= 3) Then
                    tto_i = tto_i + 1
                    uni3_val = val
                    uni3_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 4) Then
                    tto_i = tto_i + 1
                    uni4_val = val
                    uni4_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 6) Then
                    tto_i = tto_i + 1
                    uni5_val = val
                    uni5_upval = (1 + edu_up_per / 100) ^ tto_i * val
                    tto_i = tto_i + 1
                    uni6_val = val
                    uni6_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
            End If
            ' This block runs after the grade branches, so for a child not yet at university its
            ' slots replace anything set above. Its exponent starts at the number of years until
            ' university entry instead of 0.
            If (o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_mno = "" Or o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_mno = "幼稚園" Or o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_mno = "小学校" Or o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_mno = "中学校" Or o_eme_chi_edu_tbl1_1DataTable.Item(0).sch_status_mno = "高校") Then
                ' When no birthday is stored, i_bu stays at its default 0, so the exponent starts
                ' at 19 or 18 depending only on the base date.
                If o_fam_stru_tblDataTable.Item(0).Isfam_birthdayNull = False Then
                    Dim babase_date() As String
                    Dim birthday As String = o_fam_stru_tblDataTable.Item(0).fam_birthday
                    babase_date = Split(birthday, "/")
                    ' i_bu counts school years: base year minus birth year, plus one when the
                    ' birthday falls before April or on April 1, since such a child is placed one
                    ' school year ahead.
                    i_bu = base_date(0) - babase_date(0)
                    If (babase_date(1) = 4 And babase_date(2) = 1) Or babase_date(1) < 4 Then
                        i_bu = i_bu + 1
                    End If
                End If
                ' A base date before April or on April 1 is counted in the previous school year,
                ' so one is taken off.
                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then
                    i_bu = i_bu - 1
                End If
                ' The first university year is offset 19 - i_bu years from the base date. Example:
                ' a year difference of 10 with both dates after April 1 gives i_bu 10 and s_age 9,
                ' so slot 1 becomes tt × (1 + edu_up_per / 100) ^ 9.
                Dim s_age As Integer = 19 - i_bu
                tto_i = s_age
                uni1_val = tt
                uni1_upval = (1 + edu_up_per / 100) ^ tto_i * tt
                tto_i = tto_i + 1
                uni2_val = val
                uni2_upval = (1 + edu_up_per / 100) ^ tto_i * val
                If (a_edu_mstDataTable.Item(0).school_age >= 3) Then
                    tto_i = tto_i + 1
                    uni3_val = val
                    uni3_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 4) Then
                    tto_i = tto_i + 1
                    uni4_val = val
                    uni4_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
                If (a_edu_mstDataTable.Item(0).school_age >= 6) Then
                    tto_i = tto_i + 1
                    uni5_val = val
                    uni5_upval = (1 + edu_up_per / 100) ^ tto_i * val
                    tto_i = tto_i + 1
                    uni6_val = val
                    uni6_upval = (1 + edu_up_per / 100) ^ tto_i * val
                End If
            End If
            'save
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val, uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, o_eme_chi_edu_tbl1_1DataTable.Item(0).emergency_pat_no, o_eme_chi_edu_tbl1_1DataTable.Item(0).child_edu_no)

            ' After uni_val_up has written the twelve slot values to this child's row, the stored
            ' rows are read back so the totals include the save.
            Dim emcho_edu_tblDataTable As eme_chi_edu_tblDataTable
            emcho_edu_tblDataTable = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, 1)
            If emcho_edu_tblDataTable.Rows.Count > 0 Then
                For i As Integer = 0 To emcho_edu_tblDataTable.Rows.Count - 1
                    ' aa adds the five stage totals, and up_aa adds every inflated per-year value,
                    ' rounded half away from zero to a whole unit. Each pass assigns rather than
                    ' adds, so the labels and saved totals take the last row's values. With no
                    ' rows, both stay 0.
                    aa = emcho_edu_tblDataTable.Item(i).kind_school_val + emcho_edu_tblDataTable.Item(i).ele_school_val + emcho_edu_tblDataTable.Item(i).mid_school_val + emcho_edu_tblDataTable.Item(i).high_school_val + emcho_edu_tblDataTable.Item(i).univ_school_val
                    up_aa = Math.Round(emcho_edu_tblDataTable.Item(i).kind1_upval + emcho_edu_tblDataTable.Item(i).kind2_upval + emcho_edu_tblDataTable.Item(i).kind3_upval + emcho_edu_tblDataTable.Item(i).kind4_upval + emcho_edu_tblDataTable.Item(i).kind5_upval + emcho_edu_tblDataTable.Item(i).kind6_upval + emcho_edu_tblDataTable.Item(i).ele1_upval + emcho_edu_tblDataTable.Item(i).ele2_upval + emcho_edu_tblDataTable.Item(i).ele3_upval + emcho_edu_tblDataTable.Item(i).ele4_upval + emcho_edu_tblDataTable.Item(i).ele5_upval + emcho_edu_tblDataTable.Item(i).ele6_upval + emcho_edu_tblDataTable.Item(i).mid1_upval + emcho_edu_tblDataTable.Item(i).mid2_upval + emcho_edu_tblDataTable.Item(i).mid3_upval + emcho_edu_tblDataTable.Item(i).high1_upval + emcho_edu_tblDataTable.Item(i).high2_upval + emcho_edu_tblDataTable.Item(i).high3_upval + emcho_edu_tblDataTable.Item(i).uni1_upval + emcho_edu_tblDataTable.Item(i).uni2_upval + emcho_edu_tblDataTable.Item(i).uni3_upval + emcho_edu_tblDataTable.Item(i).uni4_upval + emcho_edu_tblDataTable.Item(i).uni5_upval + emcho_edu_tblDataTable.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The labels receive the Double totals through implicit conversion to text.
            maineme_chi_edu_all_val_label1.Text = aa
            maineme_chi_edu_all_upval_label1.Text = up_aa
            ' Both totals are written to this child's row, keyed by emergency_pat_no and
            ' child_edu_no from the first education row.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(aa, plan_sel_family_no.Text, sel_fami_pat_no.Text, o_eme_chi_edu_tbl1_1DataTable.Item(0).emergency_pat_no, o_eme_chi_edu_tbl1_1DataTable.Item(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(up_aa, plan_sel_family_no.Text, sel_fami_pat_no.Text, o_eme_chi_edu_tbl1_1DataTable.Item(0).emergency_pat_no, o_eme_chi_edu_tbl1_1DataTable.Item(0).child_edu_no)
            ' cals receives this form's two selection controls before maineme_chi_edu_all_cal is
            ' called with the form itself.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Opens the reference PDF through its file association. The wait loop keeps the form
    ''' responding until the started process ends. Start returns False when no new process is
    ''' started, which shows the failure message. An exception from Start (Win32Exception for a
    ''' missing file or viewer) shows its message.
    ''' </summary>
    Private Sub maineme_chi_edu_school_test_val_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_school_test_val_btn2.Click
        Dim pi As New System.Diagnostics.ProcessStartInfo()
        Dim pro As New System.Diagnostics.Process()
        Dim objSI As System.Collections.ArrayList = New System.Collections.ArrayList()
        ' The path is apPath joined to the report folder and a fixed PDF name; every reference
        ' button opens this same file.
        Dim filep As String = apPath + "\report\教育費参考資料.pdf" 'ファイルのパス
        Try
            With pi
                .FileName = filep
                .CreateNoWindow = False
                .WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            End With
            pro.StartInfo = pi
            If pro.Start() Then
                'プロセスの終了を待機（必要なし時は記載しない）
                Do Until pro.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e1 As System.Exception
            ' The exception's message is shown and not rethrown, so a failure to open the file
            ' never leaves the click handler.
            MessageBox.Show(e1.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same steps as the btn2 handler, opening the same PDF and polling until the viewer
    ''' exits.
    ''' </summary>
    Private Sub maineme_chi_edu_school_test_val_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_school_test_val_btn3.Click
        Dim pi As New System.Diagnostics.ProcessStartInfo()
        Dim pro As New System.Diagnostics.Process()
        Dim objSI As System.Collections.ArrayList = New System.Collections.ArrayList()
        Dim filep As String = apPath + "\report\教育費参考資料.pdf" 'ファイルのパス
        Try
            With pi
                .FileName = filep
                .CreateNoWindow = False
                .WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            End With
            pro.StartInfo = pi
            If pro.Start() Then
                'プロセスの終了を待機（必要なし時は記載しない）
                Do Until pro.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e1 As System.Exception
            MessageBox.Show(e1.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Repeats the btn2 routine. A change to the file path or wait behaviour has to be made in each
    ''' of these button handlers separately.
    ''' </summary>
    Private Sub maineme_chi_edu_school_test_val_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_school_test_val_btn4.Click
        Dim pi As New System.Diagnostics.ProcessStartInfo()
        Dim pro As New System.Diagnostics.Process()
        Dim objSI As System.Collections.ArrayList = New System.Collections.ArrayList()
        Dim filep As String = apPath + "\report\教育費参考資料.pdf" 'ファイルのパス
        Try
            With pi
                .FileName = filep
                .CreateNoWindow = False
                .WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            End With
            pro.StartInfo = pi
            ' Start returning False and Start throwing are reported through two separate message
            ' boxes, both titled エラー.
            If pro.Start() Then
                'プロセスの終了を待機（必要なし時は記載しない）
                Do Until pro.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e1 As System.Exception
            MessageBox.Show(e1.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Same start-and-wait routine as btn2, opening the same file.
    ''' </summary>
    Private Sub maineme_chi_edu_school_test_val_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_school_test_val_btn5.Click
        Dim pi As New System.Diagnostics.ProcessStartInfo()
        Dim pro As New System.Diagnostics.Process()
        Dim objSI As System.Collections.ArrayList = New System.Collections.ArrayList()
        Dim filep As String = apPath + "\report\教育費参考資料.pdf" 'ファイルのパス
        Try
            With pi
                .FileName = filep
                .CreateNoWindow = False
                .WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            End With
            pro.StartInfo = pi
            If pro.Start() Then
                'プロセスの終了を待機（必要なし時は記載しない）
                Do Until pro.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e1 As System.Exception
            MessageBox.Show(e1.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Same start-and-wait routine as btn2, opening the same file.
    ''' </summary>
    Private Sub maineme_chi_edu_school_test_val_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_school_test_val_btn6.Click
        Dim pi As New System.Diagnostics.ProcessStartInfo()
        Dim pro As New System.Diagnostics.Process()
        Dim objSI As System.Collections.ArrayList = New System.Collections.ArrayList()
        Dim filep As String = apPath + "\report\教育費参考資料.pdf" 'ファイルのパス
        Try
            With pi
                .FileName = filep
                .CreateNoWindow = False
                .WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            End With
            pro.StartInfo = pi
            If pro.Start() Then
                'プロセスの終了を待機（必要なし時は記載しない）
                Do Until pro.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e1 As System.Exception
            MessageBox.Show(e1.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Same start-and-wait routine as btn2, opening the same file.
    ''' </summary>
    Private Sub maineme_chi_edu_school_test_val_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_school_test_val_btn7.Click
        Dim pi As New System.Diagnostics.ProcessStartInfo()
        Dim pro As New System.Diagnostics.Process()
        Dim objSI As System.Collections.ArrayList = New System.Collections.ArrayList()
        Dim filep As String = apPath + "\report\教育費参考資料.pdf" 'ファイルのパス
        Try
            With pi
                .FileName = filep
                .CreateNoWindow = False
                .WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            End With
            pro.StartInfo = pi
            If pro.Start() Then
                'プロセスの終了を待機（必要なし時は記載しない）
                Do Until pro.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e1 As System.Exception
            MessageBox.Show(e1.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub
    ''' <summary>
    ''' Same start-and-wait routine as btn2, opening the same file. Its click handler returns only
    ''' after the viewer process exits.
    ''' </summary>
    Private Sub maineme_chi_edu_school_test_val_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maineme_chi_edu_school_test_val_btn8.Click
        Dim pi As New System.Diagnostics.ProcessStartInfo()
        Dim pro As New System.Diagnostics.Process()
        Dim objSI As System.Collections.ArrayList = New System.Collections.ArrayList()
        Dim filep As String = apPath + "\report\教育費参考資料.pdf" 'ファイルのパス
        Try
            With pi
                .FileName = filep
                .CreateNoWindow = False
                .WindowStyle = System.Diagnostics.ProcessWindowStyle.Normal
            End With
            pro.StartInfo = pi
            If pro.Start() Then
                'プロセスの終了を待機（必要なし時は記載しない）
                Do Until pro.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e1 As System.Exception
            MessageBox.Show(e1.Message, "エラー", MessageBoxButtons.OK)
        End Try
    End Sub

End Class
