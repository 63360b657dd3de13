' Recomputes a child's elementary-school education costs once the elementary amount box for item 3
' has passed validation. It first saves pending edits. It then reads the child's school status,
' the plan's base date, the education inflation rate and the matching elementary-school master
' row, and splits the entered total into a first-year amount and a later-year amount. These
' amounts are spread over grades 1 to 6, each compounded by the inflation rate from the year it
' falls due, and written back with ele_val_up. The totals are then read back, shown in two labels
' and stored, and the follow-up calculation on cals is run with this form.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "教育資金　項目３の処理（子供）"
    ''' <summary>
    ''' Runs only after the text box has passed validation, so the entered value is final.
    ''' plan_sel_family_no and sel_fami_pat_no must hold integers, because they are converted with
    ''' CType further down.
    ''' </summary>
    Private Sub subeme_chi_edu_ele_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_val3.Validated


        ' Commits the binding source and saves every changed table first, so the queries below
        ' read the row as just edited rather than the older database values.
        Me.Eme_chi_edu_tbl2_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim child_data As moneyDataSet.eme_chi_edu_tbl2_3DataTable
        Dim kodomo_sabun_rs As moneyDataSet.fam_pat_tblDataTable
        ' Only the first row of each query result is used, so an empty result makes the (0) index
        ' throw.
        child_data = Eme_chi_edu_tbl2_3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        '基準年月の調査
        kodomo_sabun_rs = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' base_date is split on "/" into year, month and day. Index 0 is the year, and indices 1
        ' and 2 are the month and day used below to count the years before school.
        Dim base_date As String() = Split(kodomo_sabun_rs(0).base_date, "/")

        Dim price_rs As moneyDataSet.increase_budget_pay_tblDataTable
        Dim kyoiku_sabun_rs As moneyDataSet.fam_stru_tblDataTable
        price_rs = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage, so 2 means each later year is multiplied by 1.02.
        Dim up_val As Decimal = price_rs(0).education_up_per

        ' Looks up the family-structure row of the child named by child_edu_fs_no. Its birthday is
        ' needed only when the child is not yet in school.
        kyoiku_sabun_rs = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, child_data(0).child_edu_fs_no)

        ' The master key is the literal prefix joined to ele_school_mno. If no master row matches,
        ' the whole calculation and all the saves below are skipped.
        Dim near_school_name As String = "小学校" + child_data(0).ele_school_mno
        Dim syougaku_edu_rs As moneyDataSet.edu_mstDataTable
        syougaku_edu_rs = Edu_mstTableAdapter.GetData(near_school_name)

        Dim grade1_val As Double
        Dim next_year_val1 As Double
        Dim syougaku_ss As Double
        Dim ele_input_val As Double = 0
        ' Non-numeric input counts as 0, which makes every yearly amount 0.
        If IsNumeric(subeme_chi_edu_ele_school_val3.Text) Then ele_input_val = CType(subeme_chi_edu_ele_school_val3.Text, Double)

        If syougaku_edu_rs.Rows.Count > 0 Then
            If child_data(0).sch_status_mno = "小学校" Then
                If child_data(0).sch_status_grade <> 1 Then
                    ' Past grade 1, the input is spread evenly over the remaining years, including
                    ' the current one. With school_age 6 and grade 4 that is 3 years, so 300000
                    ' gives 100000 per year, rounded up.
                    grade1_val = Ceiling(ele_input_val / (syougaku_edu_rs(0).school_age - child_data(0).sch_status_grade + 1))
                    next_year_val1 = grade1_val
                Else
                    ' In grade 1, the input is split in proportion to the master's first-year and
                    ' later-year fees. With first_year_money 150, next_year_money 100 and
                    ' school_age 6, the weight is 150 + 100 × 5 = 650, so an input of 650000 gives
                    ' 150000 for grade 1 and 100000 for each later grade.
                    syougaku_ss = CType(syougaku_edu_rs(0).first_year_money + syougaku_edu_rs(0).next_year_money * (syougaku_edu_rs(0).school_age - 1), Double)
                    grade1_val = Ceiling(ele_input_val * syougaku_edu_rs(0).first_year_money / syougaku_ss)
                    next_year_val1 = Ceiling(ele_input_val * syougaku_edu_rs(0).next_year_money / syougaku_ss)
                End If
            ElseIf child_data(0).sch_status_mno = "大学" Or child_data(0).sch_status_mno = "高校" Or child_data(0).sch_status_mno = "中学校" Then
                ' A child already in a later stage owes nothing here, so every yearly amount below
                ' ends up 0.
                grade1_val = 0
                next_year_val1 = grade1_val
            Else
                ' Not yet in school: the same proportional split as for grade 1.
                syougaku_ss = CType(syougaku_edu_rs(0).first_year_money + syougaku_edu_rs(0).next_year_money * (syougaku_edu_rs(0).school_age - 1), Double)
                grade1_val = Ceiling(ele_input_val * syougaku_edu_rs(0).first_year_money / syougaku_ss)
                next_year_val1 = Ceiling(ele_input_val * syougaku_edu_rs(0).next_year_money / syougaku_ss)
            End If

            ' uprate is the exponent of the inflation factor. It starts at 0 for the first year
            ' still to be paid and rises by one for each later grade.
            Dim uprate As Double = 0

            ' The values come in pairs by grade. Grade 1 is sankoyou_grade1_val with
            ' sankoyou_grade2_val. For grades 2 to 5, sankoyou_next_year_valN pairs with
            ' sankoyou_grade(N+2)_val. Grade 6 is sankoyou_next_year_val5 with
            ' sankoyou_next_year_val6. The first value of each pair is the plain amount and the
            ' second is the compounded one.
            Dim sankoyou_grade1_val As Double
            Dim sankoyou_next_year_val1 As Double
            Dim sankoyou_grade2_val As Double
            Dim sankoyou_next_year_val2 As Double
            Dim sankoyou_grade3_val As Double
            Dim sankoyou_next_year_val3 As Double
            Dim sankoyou_grade4_val As Double
            Dim sankoyou_next_year_val4 As Double
            Dim sankoyou_grade5_val As Double
            Dim sankoyou_next_year_val5 As Double
            Dim sankoyou_grade6_val As Double
            Dim sankoyou_next_year_val6 As Double

            ' Each grade block zeroes the grades already passed and fills in the current grade
            ' onward. In grade 6 only the last pair is set, uncompounded.
            If child_data(0).sch_status_mno = "小学校" And child_data(0).sch_status_grade = 6 Then
                sankoyou_grade1_val = 0
                sankoyou_grade2_val = 0
                sankoyou_next_year_val1 = 0
                sankoyou_grade3_val = 0
                sankoyou_next_year_val2 = 0
                sankoyou_grade4_val = 0
                sankoyou_next_year_val3 = 0
                sankoyou_grade5_val = 0
                sankoyou_next_year_val4 = 0
                sankoyou_grade6_val = 0
                uprate = uprate

                sankoyou_next_year_val5 = next_year_val1
                sankoyou_next_year_val6 = (1 + up_val / 100) ^ uprate * next_year_val1
            End If

            If child_data(0).sch_status_mno = "小学校" And child_data(0).sch_status_grade = 5 Then

                sankoyou_grade1_val = 0
                sankoyou_grade2_val = 0
                sankoyou_next_year_val1 = 0
                sankoyou_grade3_val = 0
                sankoyou_next_year_val2 = 0
                sankoyou_grade4_val = 0
                sankoyou_next_year_val3 = 0
                sankoyou_grade5_val = 0
                uprate = uprate

                sankoyou_next_year_val4 = next_year_val1
                sankoyou_grade6_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val5 = next_year_val1
                sankoyou_next_year_val6 = (1 + up_val / 100) ^ uprate * next_year_val1
            End If

            ' Example for grade 4 at 2 percent with 100000 per year: grade 4 stays 100000, grade 5
            ' becomes 102000 and grade 6 becomes 104040.
            If child_data(0).sch_status_mno = "小学校" And child_data(0).sch_status_grade = 4 Then

                sankoyou_grade1_val = 0
                sankoyou_grade2_val = 0
                sankoyou_next_year_val1 = 0
                sankoyou_grade3_val = 0
                sankoyou_next_year_val2 = 0
                sankoyou_grade4_val = 0
                uprate = uprate

                sankoyou_next_year_val3 = next_year_val1
                sankoyou_grade5_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val4 = next_year_val1
                sankoyou_grade6_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val5 = next_year_val1
                sankoyou_next_year_val6 = (1 + up_val / 100) ^ uprate * next_year_val1
            End If
            If child_data(0).sch_status_mno = "小学校" And child_data(0).sch_status_grade = 3 Then
                sankoyou_grade1_val = 0
                sankoyou_grade2_val = 0
                sankoyou_next_year_val1 = 0
                sankoyou_grade3_val = 0
                uprate = uprate

                sankoyou_next_year_val2 = next_year_val1
                sankoyou_grade4_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val3 = next_year_val1
                sankoyou_grade5_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val4 = next_year_val1
                sankoyou_grade6_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val5 = next_year_val1
                sankoyou_next_year_val6 = (1 + up_val / 100) ^ uprate * next_year_val1
            End If
            If child_data(0).sch_status_mno = "小学校" And child_data(0).sch_status_grade = 2 Then

                sankoyou_grade1_val = 0
                sankoyou_grade2_val = 0
                uprate = uprate

                sankoyou_next_year_val1 = next_year_val1
                sankoyou_grade3_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val2 = next_year_val1
                sankoyou_grade4_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val3 = next_year_val1
                sankoyou_grade5_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val4 = next_year_val1
                sankoyou_grade6_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val5 = next_year_val1
                sankoyou_next_year_val6 = (1 + up_val / 100) ^ uprate * next_year_val1
            End If
            ' In grade 1, the first-year amount fills grade 1 and the later-year amount fills
            ' grades 2 to 6, with exponents 0 through 5.
            If child_data(0).sch_status_mno = "小学校" And child_data(0).sch_status_grade = 1 Then
                uprate = uprate
                sankoyou_grade1_val = grade1_val
                sankoyou_grade2_val = (1 + up_val / 100) ^ uprate * grade1_val

                uprate = uprate + 1

                sankoyou_next_year_val1 = next_year_val1
                sankoyou_grade3_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val2 = next_year_val1
                sankoyou_grade4_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val3 = next_year_val1
                sankoyou_grade5_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val4 = next_year_val1
                sankoyou_grade6_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val5 = next_year_val1
                sankoyou_next_year_val6 = (1 + up_val / 100) ^ uprate * next_year_val1
            End If

            '上段が小学校入学前の場合
            If child_data(0).sch_status_mno <> "小学校" And child_data(0).sch_status_mno <> "大学" And child_data(0).sch_status_mno <> "高校" And child_data(0).sch_status_mno <> "中学校" Then
                ' ko_sabun starts at 0, so a missing birthday leaves it 0 before the base-date
                ' adjustment.
                Dim ko_sabun As Double
                If Not kyoiku_sabun_rs(0).Isfam_birthdayNull Then
                    Dim ko_birthday As String = kyoiku_sabun_rs(0).fam_birthday
                    Dim ko_birthday_str As String() = Split(ko_birthday, "/")
                    ko_sabun = CType(base_date(0), Double) - CType(ko_birthday_str(0), Double)
                    ' A birthday from January 1 to April 1 adds one year. The comparisons of the
                    ' split strings with numbers rely on implicit conversion.
                    If (ko_birthday_str(1) = 4 And ko_birthday_str(2) = 1) Or ko_birthday_str(1) < 4 Then
                        ko_sabun += 1
                    End If
                End If
                ' A base date on or before April 1 takes one year off.
                If (base_date(1) = 4 And base_date(2) = 1) Or base_date(1) < 4 Then
                    ko_sabun -= 1
                End If
                ' nokori_val becomes the first exponent, for grade 1. Example: the base year minus
                ' the birth year is 3, the birthday is in June and the base date is in May. That
                ' gives ko_sabun 3 and nokori_val 4, so the grade 1 amount is compounded 4 times.
                Dim nokori_val As Integer = CInt(7 - ko_sabun)

                uprate = nokori_val

                sankoyou_grade1_val = grade1_val
                sankoyou_grade2_val = (1 + up_val / 100) ^ uprate * grade1_val

                uprate = uprate + 1

                sankoyou_next_year_val1 = next_year_val1
                sankoyou_grade3_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val2 = next_year_val1
                sankoyou_grade4_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val3 = next_year_val1
                sankoyou_grade5_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val4 = next_year_val1
                sankoyou_grade6_val = (1 + up_val / 100) ^ uprate * next_year_val1

                uprate = uprate + 1

                sankoyou_next_year_val5 = next_year_val1
                sankoyou_next_year_val6 = (1 + up_val / 100) ^ uprate * next_year_val1
            End If
            ' Passes the six plain amounts from grade 1 to 6, then the six compounded ones, then
            ' the keys of this child's row. Converting to Decimal leaves the compounded values
            ' unrounded.
            Eme_chi_edu_tblTableAdapter.ele_val_up(CType(sankoyou_grade1_val, Decimal), CType(sankoyou_next_year_val1, Decimal), CType(sankoyou_next_year_val2, Decimal), CType(sankoyou_next_year_val3, Decimal), CType(sankoyou_next_year_val4, Decimal), CType(sankoyou_next_year_val5, Decimal), CType(sankoyou_grade2_val, Decimal), CType(sankoyou_grade3_val, Decimal), CType(sankoyou_grade4_val, Decimal), CType(sankoyou_grade5_val, Decimal), CType(sankoyou_grade6_val, Decimal), CType(sankoyou_next_year_val6, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_data(0).emergency_pat_no, child_data(0).child_edu_no)

            Dim kodomo1_val_sum As Double
            Dim uperval1_val_sum As Double
            Dim goukei_syukei_rs As moneyDataSet.eme_chi_edu_tblDataTable

            ' Reads rows for this family and pattern with the fixed arguments 3 and 2. This runs
            ' after the update, so it sees the values just written.
            goukei_syukei_rs = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3, 2)
            If goukei_syukei_rs.Rows.Count > 0 Then
                ' Each pass overwrites both sums, so the values left after the loop come from the
                ' last row read. With no rows, both stay 0.
                For i As Integer = 0 To goukei_syukei_rs.Rows.Count - 1
                    kodomo1_val_sum = goukei_syukei_rs(i).kind_school_val + goukei_syukei_rs(i).ele_school_val + goukei_syukei_rs(i).mid_school_val + goukei_syukei_rs(i).high_school_val + goukei_syukei_rs(i).univ_school_val
                    ' The compounded total across all school stages is rounded to a whole number,
                    ' with halves rounded away from zero. The plain total is not rounded.
                    uperval1_val_sum = Math.Round(goukei_syukei_rs(i).kind1_upval + goukei_syukei_rs(i).kind2_upval + goukei_syukei_rs(i).kind3_upval + goukei_syukei_rs(i).kind4_upval + goukei_syukei_rs(i).kind5_upval + goukei_syukei_rs(i).kind6_upval + goukei_syukei_rs(i).ele1_upval + goukei_syukei_rs(i).ele2_upval + goukei_syukei_rs(i).ele3_upval + goukei_syukei_rs(i).ele4_upval + goukei_syukei_rs(i).ele5_upval + goukei_syukei_rs(i).ele6_upval + goukei_syukei_rs(i).mid1_upval + goukei_syukei_rs(i).mid2_upval + goukei_syukei_rs(i).mid3_upval + goukei_syukei_rs(i).high1_upval + goukei_syukei_rs(i).high2_upval + goukei_syukei_rs(i).high3_upval + goukei_syukei_rs(i).uni1_upval + goukei_syukei_rs(i).uni2_upval + goukei_syukei_rs(i).uni3_upval + goukei_syukei_rs(i).uni4_upval + goukei_syukei_rs(i).uni5_upval + goukei_syukei_rs(i).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            subeme_chi_edu_all_val_label3.Text = kodomo1_val_sum
            subeme_chi_edu_all_upval_label3.Text = uperval1_val_sum

            ' Writes both totals back to this child's row before the follow-up calculation runs.
            Eme_chi_edu_tblTableAdapter.all_val_up(kodomo1_val_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_data(0).emergency_pat_no, child_data(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(uperval1_val_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_data(0).emergency_pat_no, child_data(0).child_edu_no)


            ' cals is given this form's family and pattern controls before subeme_chi_edu_all_cal
            ' runs with the form itself.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)
        End If

    End Sub

#End Region


    ''' <summary>
    ''' Shows the plain total computed by the handler.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_all_val_label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text box whose Validated event drives the recalculation above.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_ele_school_val3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Supplies the child row read at the start of the handler.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl2_3TableAdapter
    ''' <summary>
    ''' Shows the rounded compounded total.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_all_upval_label3 As System.Windows.Forms.Label

End Class
