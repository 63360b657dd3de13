' Saves the elementary-school cost entered for one child and turns it into yearly figures for the
' six elementary grades. The Validated handler first writes pending edits to the database. It then
' reloads the child's education row, the pattern's base date, the education increase rate, the
' family member's birthday and the school master row. From these it splits the amount into a
' first-year cost and a later-year cost, places them in the grades still ahead, and compounds the
' rate for each further year. It stores the twelve values, re-totals the child's costs, shows and
' saves the totals, and then calls cals with the form.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports system.math
Imports System.Data.SqlClient
Imports excel = Microsoft.Office.Interop.Excel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_all_val_label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Validated event of this box drives the whole recalculation below, and its text is read
    ''' back as a Double.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_ele_school_val6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the child's education row by family number and pattern number; the handler uses only
    ''' the first row it returns.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_6TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl2_6TableAdapter
    Friend WithEvents subeme_chi_edu_all_upval_label6 As System.Windows.Forms.Label


    ''' <summary>
    ''' Runs after the elementary-school cost box is left. It saves the entry, spreads the cost over
    ''' the six elementary years, raises each year by the education increase rate, stores both sets
    ''' and refreshes the child's totals.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_val6.Validated
        Dim edu_dt As moneyDataSet.eme_chi_edu_tbl2_6DataTable
        Dim edu_dt3 As moneyDataSet.edu_mstDataTable
        Dim fam_pat_dt As moneyDataSet.fam_pat_tblDataTable
        Dim increase_budget_pay_dt As moneyDataSet.increase_budget_pay_tblDataTable
        Dim fam_stru_dt As moneyDataSet.fam_stru_tblDataTable

        ' ele_educost_first is the cost for grade one and ele_educost_next the cost for each later
        ' grade; outside the weighted split both equal the average.
        Dim ele_educost_ave As Double
        Dim ele_educost_first As Double
        Dim ele_educost_next As Double
        Dim sya As Double

        ' val1 to val6 hold the plain cost for grades one to six, and val7 to val12 hold the same
        ' years raised by the rate; Doubles start at zero, so unfilled grades are saved as zero.
        Dim val1 As Double
        Dim val2 As Double = 0
        Dim val3 As Double = 0
        Dim val4 As Double = 0
        Dim val5 As Double = 0
        Dim val6 As Double = 0
        Dim val7 As Double = 0
        Dim val8 As Double = 0
        Dim val9 As Double = 0
        Dim val10 As Double = 0
        Dim val11 As Double = 0
        Dim val12 As Double = 0
        Dim fam_age As Double
        Dim target_year As Integer


        'バインドされているデータ・セットのデータをデータ・ベースに保存する
        Eme_chi_edu_tbl2_6BindingSource.EndEdit()
        ' The save comes before the reads below so that GetData returns the value just typed.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' TryParse leaves zero on blank or non-numeric text, so every yearly cost becomes zero
        ' instead of an error being raised.
        Double.TryParse(subeme_chi_edu_ele_school_val6.Text, ele_school_val)

        'データセットの更新
        edu_dt = Me.Eme_chi_edu_tbl2_6TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        ' CType throws if either selector text is not an integer, and the (0) indexing here and
        ' below expects at least one row.
        fam_pat_dt = Me.Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        ' base_date is split on "/" into year, month and day parts, which are later compared and
        ' subtracted as numbers through implicit conversion.
        Dim date_array() As String = Split(fam_pat_dt(0).base_date, "/")
        increase_budget_pay_dt = Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        ' The rate is a percentage, so 2 gives a yearly factor of 1.02.
        Dim ed As Decimal = increase_budget_pay_dt(0).education_up_per

        fam_stru_dt = Me.Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), edu_dt(0).child_edu_fs_no)

        Dim st1 As String = "小学校" & edu_dt(0).ele_school_mno
        ' The master row is looked up by "小学校" plus the child's school kind; with no row nothing
        ' after the save runs, and the stored values stay as they were.
        edu_dt3 = Edu_mstTableAdapter.GetData(st1)
        If edu_dt3.Rows.Count > 0 Then
            If edu_dt(0).sch_status_mno = "小学校" Then
                If edu_dt(0).sch_status_grade <> 1 Then
                    ' A child already partway through school shares the amount evenly over the
                    ' grades left, rounded up: 400000 with school_age 6 at grade 3 gives 400000 /
                    ' 4 = 100000 a year. Rounding up can push the sum past the entry, since 100000
                    ' over 3 years gives 33334 each.
                    ele_educost_ave = Ceiling(ele_school_val / (edu_dt3(0).school_age - edu_dt(0).sch_status_grade + 1))
                    ele_educost_first = ele_educost_ave
                    ele_educost_next = ele_educost_ave

                Else
                    ' First grade weighs the amount by the master's first-year and later-year
                    ' money: with 150 and 100 over 6 years, sya is 650, so 650000 becomes 150000
                    ' for grade one and 100000 for each later grade.
                    sya = edu_dt3(0).first_year_money + edu_dt3(0).next_year_money * (edu_dt3(0).school_age - 1)
                    ele_educost_first = Ceiling((ele_school_val * edu_dt3(0).first_year_money) / sya)
                    ele_educost_next = Ceiling((ele_school_val * edu_dt3(0).next_year_money) / sya)

                End If
            ElseIf edu_dt(0).sch_status_mno = "大学" Or edu_dt(0).sch_status_mno = "高校" Or edu_dt(0).sch_status_mno = "中学校" Then
                ' A child in middle school, high school or university has no elementary years
                ' left, so both costs are zero.
                ele_educost_ave = 0
                ele_educost_first = ele_educost_ave
                ele_educost_next = ele_educost_ave

            Else
                ' Empty status, 幼稚園 and any other text that is not listed above all take the
                ' weighted split, because every elementary year is still ahead.
                sya = edu_dt3(0).first_year_money + edu_dt3(0).next_year_money * (edu_dt3(0).school_age - 1)
                ele_educost_first = Ceiling((ele_school_val * edu_dt3(0).first_year_money) / sya)
                ele_educost_next = Ceiling((ele_school_val * edu_dt3(0).next_year_money) / sya)

            End If
            ' nnn is the exponent of the rate: the grade the child is in now counts as year 0, and
            ' each later grade adds one.
            Dim nnn As Double
            nnn = 0

            ' Each block is chosen only by grade number, whatever the school status, so at most
            ' one matches; for a child past elementary school they store zeros, and a grade
            ' outside 1 to 6 leaves all twelve at zero.
            If edu_dt(0).sch_status_grade = 6 Then
                val1 = 0

                val7 = 0
                val2 = 0
                val8 = 0
                val3 = 0
                val9 = 0
                val4 = 0
                val10 = 0
                val5 = 0
                val11 = 0

                nnn = nnn
                val6 = ele_educost_next

                val12 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
            End If
            If edu_dt(0).sch_status_grade = 5 Then
                val1 = 0

                val7 = 0
                val2 = 0
                val8 = 0
                val3 = 0
                val9 = 0
                val4 = 0
                val10 = 0

                nnn = nnn
                val5 = ele_educost_next
                val11 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val6 = ele_educost_next
                val12 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
            End If
            ' With a 2 percent rate at grade 4, val10 is the cost itself, val11 is 1.02 times it
            ' and val12 is 1.0404 times it.
            If edu_dt(0).sch_status_grade = 4 Then

                val1 = 0
                val7 = 0
                val2 = 0
                val8 = 0
                val3 = 0
                val9 = 0

                nnn = nnn
                val4 = ele_educost_next
                val10 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val5 = ele_educost_next
                val11 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val6 = ele_educost_next
                val12 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next

            End If
            If edu_dt(0).sch_status_grade = 3 Then

                val1 = 0
                val7 = 0
                val2 = 0
                val8 = 0

                nnn = nnn
                val3 = ele_educost_next
                val9 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val4 = ele_educost_next
                val10 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val5 = ele_educost_next
                val11 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val6 = ele_educost_next
                val12 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
            End If
            If edu_dt(0).sch_status_grade = 2 Then

                val1 = 0
                val7 = 0

                nnn = nnn
                val2 = ele_educost_next
                val8 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val3 = ele_educost_next
                val9 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val4 = ele_educost_next
                val10 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val5 = ele_educost_next
                val11 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val6 = ele_educost_next
                val12 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
            End If
            ' Grade one is the only grade block that uses ele_educost_first.
            If edu_dt(0).sch_status_grade = 1 Then
                nnn = nnn
                val1 = ele_educost_first
                val7 = ((1 + (ed / 100)) ^ nnn) * ele_educost_first

                nnn = nnn + 1
                val2 = ele_educost_next
                val8 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next

                nnn = nnn + 1
                val3 = ele_educost_next
                val9 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val4 = ele_educost_next
                val10 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val5 = ele_educost_next
                val11 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val6 = ele_educost_next
                val12 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
            End If

            ' With no status set, or 幼稚園, the child has not started school. This block overwrites all
            ' twelve values, and the exponent starts at the years left until first grade.
            If edu_dt(0).sch_status_mno = "" Or edu_dt(0).sch_status_mno = "幼稚園" Then

                ' When the birthday is null, fam_age keeps its default of zero, so the exponent
                ' starts at 7 or 8.
                If fam_stru_dt(0).Isfam_birthdayNull = False Then
                    Dim date_array2() As String = Split(fam_stru_dt(0).fam_birthday, "/")
                    fam_age = date_array(0) - date_array2(0)
                    ' Someone born from January 1 through April 1 belongs to the school year ahead
                    ' of their birth year, so one is added.
                    If (date_array2(1) = 4 And date_array2(2) = 1) Or date_array2(1) < 4 Then
                        fam_age = fam_age + 1
                    End If

                End If

                ' A base date on or before April 1 still falls in the previous school year, so one
                ' is taken off.
                If (date_array(1) = 4 And date_array(2) = 1) Or (date_array(1) < 4) Then
                    fam_age = fam_age - 1
                End If


                ' Base year minus birth year of 5, with both dates after April 1, gives fam_age 5;
                ' the grade-one cost is then raised by two years of the rate, and grade six by
                ' seven.
                target_year = 7 - fam_age

                nnn = target_year
                val1 = ele_educost_first
                val7 = ((1 + (ed / 100)) ^ nnn) * ele_educost_first

                nnn = nnn + 1
                val2 = ele_educost_next
                val8 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next

                nnn = nnn + 1
                val3 = ele_educost_next
                val9 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val4 = ele_educost_next
                val10 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val5 = ele_educost_next
                val11 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
                nnn = nnn + 1
                val6 = ele_educost_next
                val12 = ((1 + (ed / 100)) ^ nnn) * ele_educost_next
            End If

            ' The twelve values are passed as six plain yearly costs followed by six raised ones,
            ' then the keys of the child's row.
            Eme_chi_edu_tblTableAdapter.ele_val_up(val1, val2, val3, val4, val5, val6, val7, val8, val9, val10, val11, val12, plan_sel_family_no.Text, sel_fami_pat_no.Text, edu_dt(0).emergency_pat_no, edu_dt(0).child_edu_no)

            Dim eme_chi_edu_tbl_dt As moneyDataSet.eme_chi_edu_tblDataTable
            eme_chi_edu_tbl_dt = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6, 2)
            Dim subeme_chi_edu_all_val As Double = 0
            Dim subeme_chi_edu_all_upval As Double = 0
            If eme_chi_edu_tbl_dt.Rows.Count > 0 Then
                Dim int_i1 As Integer
                ' Each pass assigns the totals instead of adding to them, so the totals that
                ' remain come from the last row returned; with no rows both stay zero.
                For int_i1 = 0 To eme_chi_edu_tbl_dt.Rows.Count - 1
                    subeme_chi_edu_all_val = eme_chi_edu_tbl_dt(int_i1).kind_school_val + eme_chi_edu_tbl_dt(int_i1).ele_school_val + eme_chi_edu_tbl_dt(int_i1).mid_school_val + eme_chi_edu_tbl_dt(int_i1).high_school_val + eme_chi_edu_tbl_dt(int_i1).univ_school_val

                    ' The raised total is rounded to a whole amount, with halves going away from
                    ' zero, while the plain total is not rounded.
                    subeme_chi_edu_all_upval = System.Math.Round(eme_chi_edu_tbl_dt(int_i1).kind1_upval + eme_chi_edu_tbl_dt(int_i1).kind2_upval + eme_chi_edu_tbl_dt(int_i1).kind3_upval + eme_chi_edu_tbl_dt(int_i1).kind4_upval + eme_chi_edu_tbl_dt(int_i1).kind5_upval + eme_chi_edu_tbl_dt(int_i1).kind6_upval + eme_chi_edu_tbl_dt(int_i1).ele1_upval + eme_chi_edu_tbl_dt(int_i1).ele2_upval + eme_chi_edu_tbl_dt(int_i1).ele3_upval + eme_chi_edu_tbl_dt(int_i1).ele4_upval + eme_chi_edu_tbl_dt(int_i1).ele5_upval + eme_chi_edu_tbl_dt(int_i1).ele6_upval + eme_chi_edu_tbl_dt(int_i1).mid1_upval + eme_chi_edu_tbl_dt(int_i1).mid2_upval + eme_chi_edu_tbl_dt(int_i1).mid3_upval + eme_chi_edu_tbl_dt(int_i1).high1_upval + eme_chi_edu_tbl_dt(int_i1).high2_upval + eme_chi_edu_tbl_dt(int_i1).high3_upval + eme_chi_edu_tbl_dt(int_i1).uni1_upval + eme_chi_edu_tbl_dt(int_i1).uni2_upval + eme_chi_edu_tbl_dt(int_i1).uni3_upval + eme_chi_edu_tbl_dt(int_i1).uni4_upval + eme_chi_edu_tbl_dt(int_i1).uni5_upval + eme_chi_edu_tbl_dt(int_i1).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If
            Me.subeme_chi_edu_all_val_label6.Text = subeme_chi_edu_all_val
            Me.subeme_chi_edu_all_upval_label6.Text = subeme_chi_edu_all_upval
            ' Both totals are written back under the same family, pattern, emergency-pattern and
            ' child keys that ele_val_up used.
            Eme_chi_edu_tblTableAdapter.all_val_up(subeme_chi_edu_all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, edu_dt(0).emergency_pat_no, edu_dt(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(subeme_chi_edu_all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, edu_dt(0).emergency_pat_no, edu_dt(0).child_edu_no)

            ' cals is given this form's family and pattern selector controls, and is then called
            ' with the form itself.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no

            cals.subeme_chi_edu_all_cal(Me)
        End If


    End Sub


End Class
