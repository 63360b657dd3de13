' Recomputes and saves one child's university cost plan each time the university amount box passes
' validation. The handler first saves pending edits. It then reloads the child's plan row, the
' pattern's base date, the education inflation rate, the child's family row and the matching
' education master row. The entered total is split into a first-year amount and a later-year
' amount, which fill up to six yearly slots, each with a compound-inflated twin, and these are
' written back through uni_val_up. The handler then re-reads the plan rows, shows and stores their
' totals, and passes the form to cals.chi_edu_all_cal.
Imports System.Data.Odbc
Imports System.Drawing.Color
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Partial Public Class Form1

#Region "チャイルドプランの設定(大学)"

    Private Sub chi_edu_college_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_college_school_val3.Validated
        '計算用
        Dim z As Double
        ' z ends as the first-year amount and v as the amount for each later year. The face and
        ' inflated pairs for years one to six are (ee,b), (d,a), (zz,zzzzzzz), (zzz,zzzzzz),
        ' (zzzz,zzzzz) and the two long names, passed in that order to uni_val_up. Any slot a
        ' branch does not set stays at the Double default of 0.
        Dim zz As Double
        Dim zzz As Double
        Dim zzzz As Double
        Dim zzzzz As Double
        Dim zzzzzz As Double
        Dim zzzzzzz As Double
        Dim zzzzzzzzzzzzzzzzz As Double
        Dim zzzzzzzzzzzzzzzzzzzzzzzzzz As Double
        ' y is the exponent for inflation, counted in years from the base date. It rises by one
        ' for each later slot.
        Dim y As Double 'なるのに必要な年数

        Dim b As Double 'インフレによる金額の増減
        Dim d As Double
        Dim a As Double
        Dim ee As Double
        Dim v As Double
        Dim x As Double
        ' div_age ends as the base year minus the birth year, shifted by the month and day checks
        ' in the pre-university branch.
        Dim div_age As Double 'インフレ率を計算するために使う変数
        Dim base_date() As String = Nothing
        Dim age() As String = Nothing

        Dim chi_edu_all_val_label As Double
        Dim chi_edu_all_upval_label As Double

        Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim Child_edu_tbl3dt As MoneyDataSet.child_edu_tbl3DataTable
        Child_edu_tbl3dt = Child_edu_tbl3TableAdapter.GetData(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)

        Dim fam_pat_tbldt As MoneyDataSet.fam_pat_tblDataTable
        fam_pat_tbldt = Fam_pat_tblTableAdapter.GetDataBy1(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)

        ' Index 0 is used as the year, 1 as the month and 2 as the day in the checks further down.
        base_date = Split(fam_pat_tbldt(0).base_date, "/")

        Dim increase_budgetdt As MoneyDataSet.increase_budget_pay_tblDataTable
        increase_budgetdt = Increase_budget_pay_tblTableAdapter.GetData(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)
        Dim up_per As Decimal
        ' up_per is a percentage, so 2 gives a yearly factor of 1.02 in every Math.Pow call below.
        up_per = increase_budgetdt(0).education_up_per

        Dim fam_stru_tbldt As MoneyDataSet.fam_stru_tblDataTable
        ' Only the first plan row is used here and below. Its child_edu_fs_no selects which family
        ' member's birthday is read.
        fam_stru_tbldt = Fam_stru_tblTableAdapter.GetDataBy1(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, Child_edu_tbl3dt(0).child_edu_fs_no)

        Dim edu_mstdt As MoneyDataSet.edu_mstDataTable
        ' The master key is "大学" followed by the school type. Only a private school ("私立") with a
        ' non-empty study field also appends that field.
        If Child_edu_tbl3dt(0).collenge_mno = "国立" Then
            edu_mstdt = Edu_mstTableAdapter.GetData("大学" + Child_edu_tbl3dt(0).collenge_mno)
        ElseIf Child_edu_tbl3dt(0).collenge_mno = "私立" And Child_edu_tbl3dt(0).study_mno <> "" Then
            edu_mstdt = Edu_mstTableAdapter.GetData("大学" + Child_edu_tbl3dt(0).collenge_mno + Child_edu_tbl3dt(0).study_mno)
        Else
            edu_mstdt = Edu_mstTableAdapter.GetData("大学" + Child_edu_tbl3dt(0).collenge_mno)
        End If

        Dim child_edu_tbldt3 As MoneyDataSet.child_edu_tblDataTable
        Dim div_age2 As Double
        ' With no master row, nothing is updated, the labels are left as they were, and cals is
        ' not called.
        If edu_mstdt.Rows.Count > 0 Then
            ' A working-adult entry ("社会人") sets z and v to 0, so every slot written for it is
            ' zero.
            If Child_edu_tbl3dt(0).collenge_mno = "社会人" Then
                z = 0 '入学時点の価値
                v = z
            Else
                Dim college_amount As Double
                ' If the text is not a number, TryParse leaves college_amount at 0.
                Double.TryParse(Me.chi_edu_college_school_val3.Text, college_amount)
                If Child_edu_tbl3dt(0).sch_status_mno = "大学" Then
                    ' Already in university past the first year: the total is spread evenly over
                    ' the years that remain, rounded up.
                    If Child_edu_tbl3dt(0).sch_status_grade <> 1 Then
                        ' For example, 3,000,000 with school_age 4 and grade 2 divides by 3,
                        ' giving 1,000,000 per year. When the grade is above school_age, z and v
                        ' stay 0.
                        If edu_mstdt(0).school_age >= Child_edu_tbl3dt(0).sch_status_grade Then
                            z = Math.Ceiling(college_amount / CDbl(((edu_mstdt(0).school_age - Child_edu_tbl3dt(0).sch_status_grade) + 1))) '入学時点の作表用価値
                            v = z
                        End If
                    Else
                        ' With the allowance option ("仕送り"), send_money is added to both the
                        ' first-year and the later-year master amounts before they are weighted.
                        If Child_edu_tbl3dt(0).area_mno = "仕送り" Then
                            x = CDbl((edu_mstdt(0).first_year_money + edu_mstdt(0).send_money) + ((edu_mstdt(0).next_year_money + edu_mstdt(0).send_money) * (edu_mstdt(0).school_age - 1)))
                            z = Math.Ceiling(college_amount * (CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).send_money)) / x)
                            v = Math.Ceiling(college_amount * (CDbl(edu_mstdt(0).next_year_money + edu_mstdt(0).send_money)) / x)
                        Else
                            ' The total is split in the ratio the master gives between the first
                            ' year and each later year. For example, with first 800, next 600 and
                            ' school_age 4, x = 800 + 600*3 = 2600. An entry of 2,600,000 then
                            ' gives z = 800,000 and v = 600,000, both rounded up.
                            x = CDbl(edu_mstdt(0).first_year_money + (edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1)))
                            z = Math.Ceiling(college_amount * CDbl(edu_mstdt(0).first_year_money) / x)
                            v = Math.Ceiling(college_amount * CDbl(edu_mstdt(0).next_year_money) / x)
                        End If
                    End If
                Else
                    ' Not currently in university: the split uses the same master ratio as the
                    ' first-grade case.
                    If Child_edu_tbl3dt(0).area_mno = "仕送り" Then
                        x = CDbl((edu_mstdt(0).first_year_money + edu_mstdt(0).send_money) + ((edu_mstdt(0).next_year_money + edu_mstdt(0).send_money) * (edu_mstdt(0).school_age - 1)))
                        z = Math.Ceiling(college_amount * (CDbl(edu_mstdt(0).first_year_money + edu_mstdt(0).send_money)) / x)
                        v = Math.Ceiling(college_amount * (CDbl(edu_mstdt(0).next_year_money + edu_mstdt(0).send_money)) / x)
                    Else
                        x = CDbl(edu_mstdt(0).first_year_money + (edu_mstdt(0).next_year_money * (edu_mstdt(0).school_age - 1)))
                        z = Math.Ceiling(college_amount * CDbl(edu_mstdt(0).first_year_money) / x)
                        v = Math.Ceiling(college_amount * (CDbl(edu_mstdt(0).next_year_money)) / x)
                    End If
                End If

            End If
            'グレードにより教育費が発生する回数(6年、申込時の子供の年齢から)
            'インフレによる金額（申込時の年齢-通った年数(家族の生年月日から)+通う予定の年数
            y = 0
            ' The grade branches fill only the slots from the current grade onward and zero the
            ' earlier ones. Inflation starts at y = 0 for the current grade. Slots 3 and 4 need
            ' school_age of at least 3 and 4, and slots 5 and 6 are filled together only when
            ' school_age is at least 6.
            If Child_edu_tbl3dt(0).sch_status_grade = 6 Then
                ee = 0
                b = 0
                d = 0
                a = 0
                If edu_mstdt(0).school_age >= 3 Then
                    zz = 0
                    zzzzzzz = 0
                End If
                If (edu_mstdt(0).school_age >= 4) Then
                    zzz = 0
                    zzzzzz = 0
                End If
                If (edu_mstdt(0).school_age >= 6) Then
                    zzzz = 0
                    zzzzz = 0
                    y = y
                    zzzzzzzzzzzzzzzzz = v
                    zzzzzzzzzzzzzzzzzzzzzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
            End If

            If Child_edu_tbl3dt(0).sch_status_grade = 5 Then
                ee = 0
                b = 0
                d = 0
                a = 0
                If edu_mstdt(0).school_age >= 3 Then
                    zz = 0
                    zzzzzzz = 0
                End If
                If (edu_mstdt(0).school_age >= 4) Then
                    zzz = 0
                    zzzzzz = 0
                End If
                If (edu_mstdt(0).school_age >= 6) Then
                    y = y
                    zzzz = v
                    zzzzz = Math.Pow(1 + up_per / 100, y) * v
                    y = y + 1
                    zzzzzzzzzzzzzzzzz = v
                    zzzzzzzzzzzzzzzzzzzzzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
            End If

            If Child_edu_tbl3dt(0).sch_status_grade = 4 Then
                ee = 0
                b = 0
                d = 0
                a = 0
                If edu_mstdt(0).school_age >= 3 Then
                    zz = 0
                    zzzzzzz = 0
                End If
                If (edu_mstdt(0).school_age >= 4) Then
                    y = y
                    zzz = v
                    zzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 6) Then
                    y = y + 1
                    zzzz = v
                    zzzzz = Math.Pow(1 + up_per / 100, y) * v
                    y = y + 1
                    zzzzzzzzzzzzzzzzz = v
                    zzzzzzzzzzzzzzzzzzzzzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
            End If
            If Child_edu_tbl3dt(0).sch_status_grade = 3 Then
                ee = 0
                b = 0
                d = 0
                a = 0
                If edu_mstdt(0).school_age >= 3 Then
                    y = y
                    zz = v
                    zzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 4) Then
                    y = y + 1
                    zzz = v
                    zzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 6) Then
                    y = y + 1
                    zzzz = v
                    zzzzz = Math.Pow(1 + up_per / 100, y) * v
                    y = y + 1
                    zzzzzzzzzzzzzzzzz = v
                    zzzzzzzzzzzzzzzzzzzzzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
            End If

            ' For example, at grade 2 with school_age 4 and up_per 2: year 2 uses a factor of 1,
            ' year 3 uses 1.02 and year 4 uses 1.0404, all applied to v.
            If Child_edu_tbl3dt(0).sch_status_grade = 2 Then
                ee = 0
                b = 0
                y = y
                d = v
                a = Math.Pow(1 + up_per / 100, y) * v
                If edu_mstdt(0).school_age >= 3 Then
                    y = y + 1
                    zz = v
                    zzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 4) Then
                    y = y + 1
                    zzz = v
                    zzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 6) Then
                    y = y + 1
                    zzzz = v
                    zzzzz = Math.Pow(1 + up_per / 100, y) * v
                    y = y + 1
                    zzzzzzzzzzzzzzzzz = v
                    zzzzzzzzzzzzzzzzzzzzzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
            End If
            ' The first grade is the only branch that uses z. It inflates z for year 1 and v from
            ' year 2 onward.
            If Child_edu_tbl3dt(0).sch_status_grade = 1 Then
                y = y
                ee = z
                b = Math.Pow(1 + up_per / 100, y) * z
                y = y + 1
                d = v
                a = Math.Pow(1 + up_per / 100, y) * v
                If edu_mstdt(0).school_age >= 3 Then
                    y = y + 1
                    zz = v
                    zzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 4) Then
                    y = y + 1
                    zzz = v
                    zzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 6) Then
                    y = y + 1
                    zzzz = v
                    zzzzz = Math.Pow(1 + up_per / 100, y) * v
                    y = y + 1
                    zzzzzzzzzzzzzzzzz = v
                    zzzzzzzzzzzzzzzzzzzzzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
            End If
            ' This block runs after the grade blocks, so for a child not yet in university its
            ' values replace any set above. The first year is inflated by 19 - div_age years
            ' instead of 0.
            If Child_edu_tbl3dt(0).sch_status_mno = "" Or Child_edu_tbl3dt(0).sch_status_mno = "幼稚園" Or Child_edu_tbl3dt(0).sch_status_mno = "小学校" Or Child_edu_tbl3dt(0).sch_status_mno = "中学校" Or Child_edu_tbl3dt(0).sch_status_mno = "高校" Then
                ' With no birthday on record, div_age is not set from the birth year and only the
                ' base-date adjustment below applies.
                If fam_stru_tbldt(0).Isfam_birthdayNull() = False Then
                    age = Split(fam_stru_tbldt(0).fam_birthday, "/")
                    div_age = CDbl(base_date(0)) - CDbl(age(0))
                    ' A birth on or before month 4, day 1 adds one. For example, a year difference
                    ' of 10 with birth month 3 gives 11.
                    If ((CDbl(age(1)) = 4) And (CDbl(age(2)) = 1)) Or (CDbl(age(1)) < 4) Then
                        div_age = div_age + 1
                    End If
                End If
                ' A base date on or before month 4, day 1 subtracts one. Continuing the example, a
                ' base month of 5 leaves 11, so y starts at 8.
                If ((CDbl(base_date(1)) = 4) And (CDbl(base_date(2)) = 1)) Or (CDbl(base_date(1)) < 4) Then
                    div_age = div_age - 1
                End If
                div_age2 = 19 - div_age
                y = div_age2
                ee = z
                b = Math.Pow(1 + up_per / 100, y) * z
                y = y + 1
                d = v
                a = Math.Pow(1 + up_per / 100, y) * v
                If edu_mstdt(0).school_age >= 3 Then
                    y = y + 1
                    zz = v
                    zzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 4) Then
                    y = y + 1
                    zzz = v
                    zzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
                If (edu_mstdt(0).school_age >= 6) Then
                    y = y + 1
                    zzzz = v
                    zzzzz = Math.Pow(1 + up_per / 100, y) * v
                    y = y + 1
                    zzzzzzzzzzzzzzzzz = v
                    zzzzzzzzzzzzzzzzzzzzzzzzzz = Math.Pow(1 + up_per / 100, y) * v
                End If
            End If

            'チャイルドプランを更新
            Child_edu_tblTableAdapter.uni_val_up(ee, d, zz, zzz, zzzz, zzzzzzzzzzzzzzzzz, b, a, zzzzzzz, zzzzzz, zzzzz, zzzzzzzzzzzzzzzzzzzzzzzzzz, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, Child_edu_tbl3dt(0).child_edu_no)

            '更新した後のチャイルドプランで合算して、表示
            child_edu_tbldt3 = Child_edu_tblTableAdapter.GetData(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, 3)
            ' Each pass overwrites both totals, so after the loop they hold the last row returned.
            ' With no rows they stay 0.
            If child_edu_tbldt3.Rows.Count > 0 Then
                For ii = 0 To child_edu_tbldt3.Rows.Count - 1
                    ' The face total adds the five per-stage values stored on the row.
                    chi_edu_all_val_label = child_edu_tbldt3(ii).kind_school_val + child_edu_tbldt3(ii).ele_school_val + child_edu_tbldt3(ii).mid_school_val + child_edu_tbldt3(ii).high_school_val + child_edu_tbldt3(ii).univ_school_val

                    ' The inflated total adds all 24 yearly inflated fields and rounds to a whole
                    ' number with halves going up, so 1234.5 becomes 1235.
                    chi_edu_all_upval_label = Math.Round(child_edu_tbldt3(ii).kind1_upval + child_edu_tbldt3(ii).kind2_upval + child_edu_tbldt3(ii).kind3_upval + child_edu_tbldt3(ii).kind4_upval + child_edu_tbldt3(ii).kind5_upval + child_edu_tbldt3(ii).kind6_upval + _
                                          child_edu_tbldt3(ii).ele1_upval + child_edu_tbldt3(ii).ele2_upval + child_edu_tbldt3(ii).ele3_upval + child_edu_tbldt3(ii).ele4_upval + child_edu_tbldt3(ii).ele5_upval + child_edu_tbldt3(ii).ele6_upval + _
                                          child_edu_tbldt3(ii).mid1_upval + child_edu_tbldt3(ii).mid2_upval + child_edu_tbldt3(ii).mid3_upval + _
                                          child_edu_tbldt3(ii).high1_upval + child_edu_tbldt3(ii).high2_upval + child_edu_tbldt3(ii).high3_upval + _
                                          child_edu_tbldt3(ii).uni1_upval + child_edu_tbldt3(ii).uni2_upval + child_edu_tbldt3(ii).uni3_upval + child_edu_tbldt3(ii).uni4_upval + child_edu_tbldt3(ii).uni5_upval + child_edu_tbldt3(ii).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If
            ' The labels show the totals as computed above, including 0 when no rows came back.
            Me.chi_edu_all_val_label3.Text = chi_edu_all_val_label
            Me.chi_edu_all_upval_label3.Text = chi_edu_all_upval_label

            'チャイルドプランを更新
            Child_edu_tblTableAdapter.all_val_up(chi_edu_all_val_label, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, Child_edu_tbl3dt(0).child_edu_no)
            ' The face total and the inflated total are stored on the plan row with separate
            ' update queries, both keyed by family, pattern and this plan's number.
            Child_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval_label, Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text, Child_edu_tbl3dt(0).child_edu_no)

            ' The form's two selection controls are handed to cals before chi_edu_all_cal runs, so
            ' that call works on the same family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

        End If

    End Sub
#End Region
End Class
