' Recalculates a child's emergency education costs when the middle-school or high-school amount
' box finishes validation. Each handler first saves pending edits. It then reads rows keyed by the
' family and pattern number boxes: the child's education row, the base date, the education
' increase rate, the child's family-structure row, and a cost master row. It splits the entered
' amount into a first-year cost and a later-year cost and places them in three yearly slots, each
' grown by the increase rate. It writes the slots back, recomputes the two totals shown in the
' labels, and hands the form to cals.subeme_chi_edu_all_cal.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop
Imports System
Imports System.Runtime.InteropServices.Marshal

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows all_val, the sum of the five stage amounts; both handlers overwrite it.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_all_val_label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Validated event drives the high-school recalculation.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_high_school_val1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its Validated event drives the middle-school recalculation.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_mid_school_val1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' EndEdit on this source must come before UpdateAll, so the typed amount is stored before the
    ''' rows are read back.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Only the first row returned for the family and pattern is used by either handler.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl2_1TableAdapter
    ''' <summary>
    ''' Shows base_uall_val, the rounded sum of every per-year upval column.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_all_upval_label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Requires integer text in plan_sel_family_no and sel_fami_pat_no, and at least one row from
    ''' each lookup, because row 0 is read without a count check and an empty table throws.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_val1.Validated

        ' Saving first means the row read back below already holds the new amount.
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_school_val As Double
        ' Text that does not parse leaves mid_school_val at 0, which gives zero costs rather than
        ' an error.
        Double.TryParse(subeme_chi_edu_mid_school_val1.Text, mid_school_val)

        Dim Eme_chi_edu_tbl2_1dt As moneyDataSet.eme_chi_edu_tbl2_1DataTable
        Eme_chi_edu_tbl2_1dt = Eme_chi_edu_tbl2_1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim Fam_pat_tbldt As moneyDataSet.fam_pat_tblDataTable
        Fam_pat_tbldt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        ' base_date is split on slashes into year, month and day; these parts are compared with
        ' numbers later, so non-numeric parts throw there.
        Dim buf As String() = Split(Fam_pat_tbldt(0).base_date, "/")

        Dim Increase_budget_pay_tbldt As moneyDataSet.increase_budget_pay_tblDataTable
        Increase_budget_pay_tbldt = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim hiyou_up_rate As Decimal
        ' Percent per year: a value of 2 grows a cost by 1.02 for each year i ahead.
        hiyou_up_rate = Increase_budget_pay_tbldt(0).education_up_per

        Dim Fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable
        Fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_1dt(0).child_edu_fs_no)

        Dim edu_mst_mid_school As String
        Dim up_cost1, up_cost2 As Double

        ' The master lookup key is this literal prefix joined with the child's school code, so the
        ' master row must be stored under the combined text.
        edu_mst_mid_school = "中学校" & Eme_chi_edu_tbl2_1dt(0).mid_school_mno
        Dim Edu_mstdt As moneyDataSet.edu_mstDataTable
        Edu_mstdt = Edu_mstTableAdapter.GetData(edu_mst_mid_school)

        Dim kindgarten_up_cost_y1 As Double
        Dim ele_school_up_cost_y1 As Double
        Dim mid_school_up_cost_y2 As Double

        Dim kindgarten_all_cost_y, ele_school_all_cost_y As Double
        Dim mid_school_all_cost_y As Double

        Dim i As Double
        Dim chi_age As Double
        Dim year_age As Integer

        Dim Eme_chi_edu_tbldt As moneyDataSet.eme_chi_edu_tblDataTable
        Dim tmp_kari_year As Double
        Dim all_val, base_uall_val As Double
        ' With no matching master row nothing below runs, and the stored costs and totals keep
        ' their previous values.
        If Edu_mstdt.Rows.Count > 0 Then
            If Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "中学校" Then
                If Eme_chi_edu_tbl2_1dt(0).sch_status_grade = 1 Then
                    ' tmp_kari_year is the whole-course total. Example: first 120, next 90 and
                    ' school_age 3 give 300, so an amount of 300 splits into up_cost1 120 and
                    ' up_cost2 90, each rounded up.
                    tmp_kari_year = Edu_mstdt(0).first_year_money + Edu_mstdt(0).next_year_money * (Edu_mstdt(0).school_age - 1)
                    up_cost1 = Math.Ceiling((mid_school_val * Edu_mstdt(0).first_year_money) / tmp_kari_year)
                    up_cost2 = Math.Ceiling((mid_school_val * Edu_mstdt(0).next_year_money) / tmp_kari_year)
                Else
                    ' From grade 2 on, the amount is spread evenly over the remaining years,
                    ' counting the current one. Example: amount 200, school_age 3 and grade 2 give
                    ' 200 / 2 = 100 for both costs.
                    up_cost1 = Math.Ceiling(mid_school_val / ((Edu_mstdt(0).school_age - Eme_chi_edu_tbl2_1dt(0).sch_status_grade) + 1))
                    up_cost2 = up_cost1
                End If
            ElseIf Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "大学" Or Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "高校" Then
                ' Statuses past this stage get zero cost in every slot.
                up_cost1 = 0
                up_cost2 = up_cost1
            Else
                ' Earlier or unrecognised statuses use the same first/later-year split as grade 1.
                tmp_kari_year = Edu_mstdt(0).first_year_money + Edu_mstdt(0).next_year_money * (Edu_mstdt(0).school_age - 1)
                up_cost1 = Math.Ceiling((mid_school_val * Edu_mstdt(0).first_year_money) / tmp_kari_year)
                up_cost2 = Math.Ceiling((mid_school_val * Edu_mstdt(0).next_year_money) / tmp_kari_year)
            End If

            ' The grade tests below ignore sch_status_mno, and i is the year offset used as the
            ' growth exponent. A grade outside 1 to 3 leaves all six values at 0 unless the
            ' age-based block replaces them.
            i = 0
            ' Grade 3: only the third pair is filled, at i = 0.
            If Eme_chi_edu_tbl2_1dt(0).sch_status_grade = 3 Then
                kindgarten_up_cost_y1 = 0
                kindgarten_all_cost_y = 0
                ele_school_up_cost_y1 = 0
                ele_school_all_cost_y = 0
                i = i

                mid_school_up_cost_y2 = up_cost2
                mid_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2
            End If
            ' Grade 2: the second and third pairs are filled, at i = 0 and 1.
            If Eme_chi_edu_tbl2_1dt(0).sch_status_grade = 2 Then
                kindgarten_up_cost_y1 = 0
                kindgarten_all_cost_y = 0
                i = i
                ele_school_up_cost_y1 = up_cost2
                ele_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2

                i = i + 1
                mid_school_up_cost_y2 = up_cost2
                mid_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2
            End If
            ' Example with up_cost1 120, up_cost2 90 and rate 2: the pairs become 120/120, 90/91.8
            ' and 90/about 93.64.
            If Eme_chi_edu_tbl2_1dt(0).sch_status_grade = 1 Then
                i = i
                kindgarten_up_cost_y1 = up_cost1
                kindgarten_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost1

                i = i + 1
                ele_school_up_cost_y1 = up_cost2
                ele_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2

                i = i + 1
                mid_school_up_cost_y2 = up_cost2
                mid_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2
            End If

            ' This runs after the grade blocks and replaces everything they set when there is no
            ' school status or the child is in 幼稚園 or elementary school.
            If Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "" Or Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "幼稚園" Or Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "小学校" Then
                ' Age is counted in school years with an April 1 cutoff. Subtract the birth year
                ' from the base year, then add one if born on or before April 1. Without a
                ' birthday, chi_age starts at 0.
                If Not (Fam_stru_tbl(0).Isfam_birthdayNull) Then
                    Dim tmpbuf As String()
                    tmpbuf = Split(Fam_stru_tbl(0).fam_birthday, "/")

                    chi_age = buf(0) - tmpbuf(0)

                    If (tmpbuf(1) = 4 And tmpbuf(2) = 1) Or (tmpbuf(1) < 4) Then
                        chi_age = chi_age + 1
                    End If
                End If
                ' This runs even without a birthday, so a missing birthday gives chi_age 0 or -1.
                If (buf(1) = 4 And buf(2) = 1) Or (buf(1) < 4) Then
                    chi_age = chi_age - 1
                End If

                ' Example: chi_age 10 gives year_age 3, so the three pairs use exponents 3, 4 and
                ' 5. A missing birthday gives 13 or 14.
                year_age = 13 - chi_age
                i = year_age
                kindgarten_up_cost_y1 = up_cost1
                kindgarten_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost1

                i = i + 1
                ele_school_up_cost_y1 = up_cost2
                ele_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2

                i = i + 1
                mid_school_up_cost_y2 = up_cost2
                mid_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2
            End If

            ' Stores the three base costs and the three grown costs on the row keyed by family,
            ' pattern, emergency pattern and child education numbers.
            Eme_chi_edu_tblTableAdapter.mid_val_up(kindgarten_up_cost_y1, ele_school_up_cost_y1, mid_school_up_cost_y2, kindgarten_all_cost_y, ele_school_all_cost_y, mid_school_all_cost_y, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_1dt(0).emergency_pat_no, Eme_chi_edu_tbl2_1dt(0).child_edu_no)

            ' Re-read after the write so the totals include the values just stored.
            Eme_chi_edu_tbldt = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, 2)
            If Eme_chi_edu_tbldt.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so only the last row's sums remain. With no
                ' rows, both stay 0, and 0 is shown and stored.
                For j As Integer = 0 To Eme_chi_edu_tbldt.Rows.Count - 1
                    all_val = Eme_chi_edu_tbldt(j).kind_school_val + Eme_chi_edu_tbldt(j).ele_school_val + Eme_chi_edu_tbldt(j).mid_school_val + Eme_chi_edu_tbldt(j).high_school_val + Eme_chi_edu_tbldt(j).univ_school_val
                    ' Rounds to a whole number with halves going away from zero: 93.5 becomes 94.
                    base_uall_val = Math.Round(Eme_chi_edu_tbldt(j).kind1_upval + Eme_chi_edu_tbldt(j).kind2_upval + Eme_chi_edu_tbldt(j).kind3_upval + Eme_chi_edu_tbldt(j).kind4_upval + Eme_chi_edu_tbldt(j).kind5_upval + Eme_chi_edu_tbldt(j).kind6_upval + _
                                Eme_chi_edu_tbldt(j).ele1_upval + Eme_chi_edu_tbldt(j).ele2_upval + Eme_chi_edu_tbldt(j).ele3_upval + Eme_chi_edu_tbldt(j).ele4_upval + Eme_chi_edu_tbldt(j).ele5_upval + Eme_chi_edu_tbldt(j).ele6_upval + _
                                Eme_chi_edu_tbldt(j).mid1_upval + Eme_chi_edu_tbldt(j).mid2_upval + Eme_chi_edu_tbldt(j).mid3_upval + _
                                Eme_chi_edu_tbldt(j).high1_upval + Eme_chi_edu_tbldt(j).high2_upval + Eme_chi_edu_tbldt(j).high3_upval + _
                                Eme_chi_edu_tbldt(j).uni1_upval + Eme_chi_edu_tbldt(j).uni2_upval + Eme_chi_edu_tbldt(j).uni3_upval + Eme_chi_edu_tbldt(j).uni4_upval + Eme_chi_edu_tbldt(j).uni5_upval + Eme_chi_edu_tbldt(j).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            subeme_chi_edu_all_val_label1.Text = all_val
            subeme_chi_edu_all_upval_label1.Text = base_uall_val

            ' Both totals go back to the same row that received the slot costs.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_1dt(0).emergency_pat_no, Eme_chi_edu_tbl2_1dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(base_uall_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_1dt(0).emergency_pat_no, Eme_chi_edu_tbl2_1dt(0).child_edu_no)

            ' cals gets the same two key boxes before subeme_chi_edu_all_cal runs, so it works on
            ' the same family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the middle-school handler with these changes: the master key uses the 高校 prefix and
    ''' high_school_mno, and the grade split applies when the status is 高校. Also, only 大学 counts as
    ''' past the stage, 中学校 joins the age-based statuses, the age base is 16, and results go through
    ''' high_val_up.
    ''' </summary>
    Private Sub subeme_chi_edu_high_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_high_school_val1.Validated

        ' Saving first means the row read back below already holds the new amount.
        Me.Eme_chi_edu_tbl2_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_school_val As Double
        ' An unparsable entry counts as 0.
        Double.TryParse(subeme_chi_edu_high_school_val1.Text, high_school_val)

        Dim Eme_chi_edu_tbl2_1dt As moneyDataSet.eme_chi_edu_tbl2_1DataTable
        Eme_chi_edu_tbl2_1dt = Eme_chi_edu_tbl2_1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim Fam_pat_tbldt As moneyDataSet.fam_pat_tblDataTable
        Fam_pat_tbldt = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim buf As String() = Split(Fam_pat_tbldt(0).base_date, "/")

        Dim Increase_budget_pay_tbldt As moneyDataSet.increase_budget_pay_tblDataTable
        Increase_budget_pay_tbldt = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim hiyou_up_rate As Decimal
        hiyou_up_rate = Increase_budget_pay_tbldt(0).education_up_per

        Dim Fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable
        Fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_1dt(0).child_edu_fs_no)

        Dim edu_mst_mid_school As String
        Dim up_cost1, up_cost2 As Double

        ' The master row must be stored under the 高校 prefix joined with the high-school code.
        edu_mst_mid_school = "高校" & Eme_chi_edu_tbl2_1dt(0).high_school_mno
        Dim Edu_mstdt As moneyDataSet.edu_mstDataTable
        Edu_mstdt = Edu_mstTableAdapter.GetData(edu_mst_mid_school)

        Dim kindgarten_up_cost_y1 As Double
        Dim ele_school_up_cost_y1 As Double
        Dim mid_school_up_cost_y1 As Double

        Dim kindgarten_all_cost_y, ele_school_all_cost_y As Double
        Dim mid_school_all_cost_y As Double

        Dim i As Double
        Dim chi_age As Double
        Dim year_age As Integer

        Dim Eme_chi_edu_tbldt As moneyDataSet.eme_chi_edu_tblDataTable
        Dim tmp_kari_year As Double
        Dim all_val, base_uall_val As Double
        ' Without a master row, the previously stored values remain unchanged.
        If Edu_mstdt.Rows.Count > 0 Then
            If Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "高校" Then
                If Eme_chi_edu_tbl2_1dt(0).sch_status_grade = 1 Then
                    ' Same first/later-year split as grade 1 in middle school, applied to the
                    ' high-school amount.
                    tmp_kari_year = Edu_mstdt(0).first_year_money + Edu_mstdt(0).next_year_money * (Edu_mstdt(0).school_age - 1)
                    up_cost1 = Math.Ceiling((high_school_val * Edu_mstdt(0).first_year_money) / tmp_kari_year)
                    up_cost2 = Math.Ceiling((high_school_val * Edu_mstdt(0).next_year_money) / tmp_kari_year)
                Else
                    ' Spreads the amount evenly over the years left, including the current one.
                    up_cost1 = Math.Ceiling(high_school_val / ((Edu_mstdt(0).school_age - Eme_chi_edu_tbl2_1dt(0).sch_status_grade) + 1))
                    up_cost2 = up_cost1
                End If
            ElseIf Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "大学" Then
                up_cost1 = 0
                up_cost2 = up_cost1
            Else
                tmp_kari_year = Edu_mstdt(0).first_year_money + Edu_mstdt(0).next_year_money * (Edu_mstdt(0).school_age - 1)
                up_cost1 = Math.Ceiling((high_school_val * Edu_mstdt(0).first_year_money) / tmp_kari_year)
                up_cost2 = Math.Ceiling((high_school_val * Edu_mstdt(0).next_year_money) / tmp_kari_year)
            End If

            ' As in the middle-school handler, the grade tests ignore the status, and i is the
            ' growth exponent.
            i = 0
            If Eme_chi_edu_tbl2_1dt(0).sch_status_grade = 3 Then
                kindgarten_up_cost_y1 = 0
                kindgarten_all_cost_y = 0
                ele_school_up_cost_y1 = 0
                ele_school_all_cost_y = 0
                i = i

                mid_school_up_cost_y1 = up_cost2
                mid_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2
            End If
            If Eme_chi_edu_tbl2_1dt(0).sch_status_grade = 2 Then
                kindgarten_up_cost_y1 = 0
                kindgarten_all_cost_y = 0
                i = i
                ele_school_up_cost_y1 = up_cost2
                ele_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2

                i = i + 1
                mid_school_up_cost_y1 = up_cost2
                mid_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2
            End If
            ' Grade 1 fills all three pairs at exponents 0, 1 and 2.
            If Eme_chi_edu_tbl2_1dt(0).sch_status_grade = 1 Then
                i = i
                kindgarten_up_cost_y1 = up_cost1
                kindgarten_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost1

                i = i + 1
                ele_school_up_cost_y1 = up_cost2
                ele_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2

                i = i + 1
                mid_school_up_cost_y1 = up_cost2
                mid_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2
            End If
            ' Including 中学校 here means every pre-high-school child has the grade results replaced
            ' by age-based placement.
            If Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "" Or Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "幼稚園" Or Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "小学校" Or Eme_chi_edu_tbl2_1dt(0).sch_status_mno = "中学校" Then
                ' Same April 1 school-year age rule; without a birthday, chi_age starts at 0.
                If Not (Fam_stru_tbl(0).Isfam_birthdayNull) Then
                    Dim tmpbuf As String()
                    tmpbuf = Split(Fam_stru_tbl(0).fam_birthday, "/")

                    chi_age = buf(0) - tmpbuf(0)

                    If (tmpbuf(1) = 4 And tmpbuf(2) = 1) Or (tmpbuf(1) < 4) Then
                        chi_age = chi_age + 1
                    End If
                End If
                ' Applies even when the birthday is missing.
                If (buf(1) = 4 And buf(2) = 1) Or (buf(1) < 4) Then
                    chi_age = chi_age - 1
                End If

                ' Example: chi_age 13 gives year_age 3, so the pairs use exponents 3, 4 and 5.
                year_age = 16 - chi_age
                i = year_age
                kindgarten_up_cost_y1 = up_cost1
                kindgarten_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost1

                i = i + 1
                ele_school_up_cost_y1 = up_cost2
                ele_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2

                i = i + 1
                mid_school_up_cost_y1 = up_cost2
                mid_school_all_cost_y = ((1 + (hiyou_up_rate / 100)) ^ i) * up_cost2
            End If

            ' Stores the six values through high_val_up on the same row keys used for reading.
            Eme_chi_edu_tblTableAdapter.high_val_up(kindgarten_up_cost_y1, ele_school_up_cost_y1, mid_school_up_cost_y1, kindgarten_all_cost_y, ele_school_all_cost_y, mid_school_all_cost_y, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_1dt(0).emergency_pat_no, Eme_chi_edu_tbl2_1dt(0).child_edu_no)

            ' Re-read so the totals reflect the values just written.
            Eme_chi_edu_tbldt = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, 2)
            If Eme_chi_edu_tbldt.Rows.Count > 0 Then
                ' Only the last row's sums survive the loop; no rows leaves both totals at 0.
                For j As Integer = 0 To Eme_chi_edu_tbldt.Rows.Count - 1
                    all_val = Eme_chi_edu_tbldt(j).kind_school_val + Eme_chi_edu_tbldt(j).ele_school_val + Eme_chi_edu_tbldt(j).mid_school_val + Eme_chi_edu_tbldt(j).high_school_val + Eme_chi_edu_tbldt(j).univ_school_val
                    ' Whole-number rounding with halves away from zero.
                    base_uall_val = Math.Round(Eme_chi_edu_tbldt(j).kind1_upval + Eme_chi_edu_tbldt(j).kind2_upval + Eme_chi_edu_tbldt(j).kind3_upval + Eme_chi_edu_tbldt(j).kind4_upval + Eme_chi_edu_tbldt(j).kind5_upval + Eme_chi_edu_tbldt(j).kind6_upval + _
                                Eme_chi_edu_tbldt(j).ele1_upval + Eme_chi_edu_tbldt(j).ele2_upval + Eme_chi_edu_tbldt(j).ele3_upval + Eme_chi_edu_tbldt(j).ele4_upval + Eme_chi_edu_tbldt(j).ele5_upval + Eme_chi_edu_tbldt(j).ele6_upval + _
                                Eme_chi_edu_tbldt(j).mid1_upval + Eme_chi_edu_tbldt(j).mid2_upval + Eme_chi_edu_tbldt(j).mid3_upval + _
                                Eme_chi_edu_tbldt(j).high1_upval + Eme_chi_edu_tbldt(j).high2_upval + Eme_chi_edu_tbldt(j).high3_upval + _
                                Eme_chi_edu_tbldt(j).uni1_upval + Eme_chi_edu_tbldt(j).uni2_upval + Eme_chi_edu_tbldt(j).uni3_upval + Eme_chi_edu_tbldt(j).uni4_upval + Eme_chi_edu_tbldt(j).uni5_upval + Eme_chi_edu_tbldt(j).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            subeme_chi_edu_all_val_label1.Text = all_val
            subeme_chi_edu_all_upval_label1.Text = base_uall_val

            ' Both totals are written back to the child row that received the costs.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_1dt(0).emergency_pat_no, Eme_chi_edu_tbl2_1dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(base_uall_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_tbl2_1dt(0).emergency_pat_no, Eme_chi_edu_tbl2_1dt(0).child_edu_no)

            ' The key boxes are passed to cals before the final recalculation runs with this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If

    End Sub

End Class
