' Recomputes middle-school education costs for two child slots when their amount text box passes
' validation. Each handler saves pending edits and reads the typed total. It loads the selected
' family and pattern's plan row, base date, education increase rate and the child's family-member
' record, then splits the total into three yearly amounts using the school master row. Each yearly
' amount is grown by compound yearly increase from the year it falls due, the six figures and the
' row totals are saved and shown, and the shared cals object recomputes the overall figure. The
' two handlers follow the same steps and differ only in their slot's table, binding source, labels
' and slot number.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Amount box for slot 4; its Validated event drives the slot-4 recalculation below.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_mid_school_val4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Amount box for slot 3; its Validated event drives the slot-3 recalculation below.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_mid_school_val3 As System.Windows.Forms.TextBox

#Region "中学校3"
    ''' <summary>
    ''' Runs only after the slot-3 box has passed validation, so the typed amount is already
    ''' accepted before anything reads it.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_val3_Validated(sender As Object, e As EventArgs) Handles maineme_chi_edu_mid_school_val3.Validated
        ' Pushes the typed amount into the data set and saves everything first, so the GetData
        ' calls below read the stored value rather than the old one.
        Me.Eme_chi_edu_tbl1_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_school_val As Double
        ' A blank or non-numeric entry leaves mid_school_val at 0, so every yearly amount becomes
        ' 0 instead of raising an error.
        Double.TryParse(maineme_chi_edu_mid_school_val3.Text, mid_school_val)
        ' Every lookup below reads row 0, so the family and pattern in the two selector boxes must
        ' be numeric and must have rows, otherwise CInt or the row indexer throws.
        Dim tbl2db As moneyDataSet.eme_chi_edu_tbl1_3DataTable
        'テーブルeme_chi_edu_tbl1_3を開く
        tbl2db = Eme_chi_edu_tbl1_3TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_datex As String()
        ' base_date is split as year/month/day; the parts stay strings and are used later in the
        ' school-year age calculation.
        base_datex = Split(fam_pat_tbl(0).base_date, "/")
        Dim intcheck2 As moneyDataSet.increase_budget_pay_tblDataTable
        intcheck2 = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        ' Yearly education increase as a percentage, e.g. 2 means each later year is multiplied by
        ' 1.02 once more.
        Dim incomecheck3 As Decimal = intcheck2(0).education_up_per
        Dim memtbl As moneyDataSet.fam_stru_tblDataTable
        ' The member row is indexed only in the pre-middle-school branch, where its birthday sets
        ' how far away middle school is.
        memtbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).child_edu_fs_no)

        Dim valcala, valcalb, valtotal3 As Double
        ' The master row name is the fixed prefix joined with the row's middle-school kind code;
        ' with no matching master row nothing after the save is recalculated.
        Dim mid_schoolname3 As String = "中学校" & tbl2db(0).mid_school_mno
        Dim mid_chi_dbtbl3 As moneyDataSet.edu_mstDataTable
        mid_chi_dbtbl3 = Edu_mstTableAdapter.GetData(mid_schoolname3)
        Dim val_total31, val_total32, val_total33 As Double
        Dim val_up_total31, val_up_total32, val_up_total33, yeari3 As Double
        If mid_chi_dbtbl3.Rows.Count > 0 Then
            ' Already in middle school: grade 2 or 3 spreads the amount evenly over school_age -
            ' grade + 1 years, e.g. age 3, grade 2, amount 100001 gives two years of 50001 after
            ' rounding up.
            If tbl2db(0).sch_status_mno = "中学校" Then
                If tbl2db(0).sch_status_grade <> 1 Then
                    valcala = Math.Ceiling(mid_school_val / (mid_chi_dbtbl3(0).school_age - tbl2db(0).sch_status_grade + 1))
                    valcalb = valcala
                Else
                    ' Weighted split: the first year takes first_year_money's share and each later
                    ' year next_year_money's share. Example first 200, next 100, age 3: total 400,
                    ' amount 1000 gives 500 then 250 a year.
                    valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                    valcala = Math.Ceiling((mid_school_val * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                    valcalb = Math.Ceiling((mid_school_val * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
                End If
            ElseIf tbl2db(0).sch_status_mno = "大学" Or tbl2db(0).sch_status_mno = "高校" Then
                ' Past middle school, so no middle-school cost remains.
                valcala = 0
                valcalb = valcala
            Else
                ' Not yet in middle school, or any other status: same weighted split as a
                ' first-year pupil.
                valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                valcala = Math.Ceiling((mid_school_val * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                valcalb = Math.Ceiling((mid_school_val * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
            End If

            ' yeari3 is the exponent of the increase factor; the grade branches start at 0 because
            ' the current year is paid first.
            yeari3 = 0
            '中学3
            If tbl2db(0).sch_status_grade = 3 Then
                ' Only the third year is still ahead, so years one and two are cleared and year
                ' three is paid now, without increase.
                val_total31 = 0
                val_up_total31 = 0
                val_total32 = 0
                val_up_total32 = 0
                yeari3 = yeari3
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学2
            If tbl2db(0).sch_status_grade = 2 Then
                ' Years two and three remain; year three gets one year of increase, e.g. 250 at 2%
                ' becomes 255.
                val_total31 = 0
                val_up_total31 = 0
                yeari3 = yeari3
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学1
            If tbl2db(0).sch_status_grade = 1 Then
                yeari3 = yeari3
                ' All three years are ahead, with increase exponents 0, 1 and 2.
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' For a child below middle school, all six values set by the grade branches are
            ' reassigned, with the start year pushed out by the school years left before middle
            ' school.
            If tbl2db(0).sch_status_mno = "" Or tbl2db(0).sch_status_mno = "幼稚園" Or tbl2db(0).sch_status_mno = "小学校" Then
                Dim agemem3 As Double
                ' Without a birthday agemem3 stays 0, so only the base-date correction applies and
                ' the start exponent is 13 or 14.
                If memtbl(0).Isfam_birthdayNull = False Then

                    Dim member_birthday As String = memtbl(0).fam_birthday()
                    Dim members_birthday As String()
                    members_birthday = Split(member_birthday, "/")
                    ' Subtracting the year parts relies on implicit string-to-number conversion.
                    agemem3 = base_datex(0) - members_birthday(0)
                    ' Birthdays up to April 1 are counted one year older, placing them in the
                    ' earlier school year.
                    If (members_birthday(1) = 4 And members_birthday(2) = 1) Or members_birthday(1) < 4 Then
                        agemem3 = agemem3 + 1
                    End If
                End If

                ' A base date on or before April 1 takes one year back. Example: year difference
                ' 10, birthday in June, base date in May gives age 10.
                If (base_datex(1) = 4 And base_datex(2) = 1) Or base_datex(1) < 4 Then
                    agemem3 = agemem3 - 1
                End If
                '13-年齢
                Dim base_age3 As Int32 = 13 - agemem3
                ' The start exponent is 13 minus the school-year age, e.g. age 10 gives 3, so the
                ' first middle-school year carries three years of increase.
                yeari3 = base_age3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If

            ' Writes the three plain and three increased yearly amounts to the plan row identified
            ' by family, pattern, emergency pattern and child number.
            Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(val_total31), CDec(val_total32), CDec(val_total33), CDec(val_up_total31), CDec(val_up_total32), CDec(val_up_total33), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Dim tbl2dbmid As moneyDataSet.eme_chi_edu_tblDataTable
            ' Re-reads the slot-3 plan rows to total every school stage, not only middle school.
            tbl2dbmid = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 3, 1)
            Dim all_val_mid3, allupval_mid3 As Double
            If tbl2dbmid.Rows.Count > 0 Then
                ' Each pass overwrites both totals, so the shown and saved values are those of the
                ' last row returned.
                For i As Integer = 0 To tbl2dbmid.Rows.Count - 1
                    all_val_mid3 = tbl2dbmid(i).kind_school_val + tbl2dbmid(i).ele_school_val + tbl2dbmid(i).mid_school_val + tbl2dbmid(i).high_school_val + tbl2dbmid(i).univ_school_val

                    ' The 24 increased yearly values are summed and rounded to a whole amount,
                    ' halves away from zero, e.g. 1234.5 becomes 1235.
                    allupval_mid3 = Math.Round(tbl2dbmid(i).kind1_upval + tbl2dbmid(i).kind2_upval + tbl2dbmid(i).kind3_upval + tbl2dbmid(i).kind4_upval + tbl2dbmid(i).kind5_upval + tbl2dbmid(i).kind6_upval + tbl2dbmid(i).ele1_upval + tbl2dbmid(i).ele2_upval + tbl2dbmid(i).ele3_upval + tbl2dbmid(i).ele4_upval + tbl2dbmid(i).ele5_upval + tbl2dbmid(i).ele6_upval + tbl2dbmid(i).mid1_upval + tbl2dbmid(i).mid2_upval + tbl2dbmid(i).mid3_upval + tbl2dbmid(i).high1_upval + tbl2dbmid(i).high2_upval + tbl2dbmid(i).high3_upval + tbl2dbmid(i).uni1_upval + tbl2dbmid(i).uni2_upval + tbl2dbmid(i).uni3_upval + tbl2dbmid(i).uni4_upval + tbl2dbmid(i).uni5_upval + tbl2dbmid(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Double totals are turned into label text by implicit conversion.
            maineme_chi_edu_all_val_label3.Text = all_val_mid3
            maineme_chi_edu_all_upval_label3.Text = allupval_mid3
            ' Saves the plain total and then the increased total to the same plan row.
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(allupval_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)

            ' cals reads the selectors from these boxes, so they are handed over before the
            ' overall recalculation runs.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)

        End If
    End Sub

#End Region

#Region "中学校4"
    ''' <summary>
    ''' Same steps as the slot-3 handler, but with slot 4's table, binding source and labels.
    ''' </summary>
    Private Sub maineme_chi_edu_mid_school_val4_Validated(sender As Object, e As EventArgs) Handles maineme_chi_edu_mid_school_val4.Validated
        Me.Eme_chi_edu_tbl1_4BindingSource.EndEdit()
        ' Saving before any reads keeps the queries below in step with the value just typed.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim mid_school_val As Double
        ' Unparseable input yields 0.
        Double.TryParse(maineme_chi_edu_mid_school_val4.Text, mid_school_val)
        Dim tbl2db As moneyDataSet.eme_chi_edu_tbl1_4DataTable
        'テーブルeme_chi_edu_tbl1_4を開く
        tbl2db = Eme_chi_edu_tbl1_4TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_datex As String()
        base_datex = Split(fam_pat_tbl(0).base_date, "/")
        Dim intcheck2 As moneyDataSet.increase_budget_pay_tblDataTable
        intcheck2 = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        Dim incomecheck3 As Decimal = intcheck2(0).education_up_per
        Dim memtbl As moneyDataSet.fam_stru_tblDataTable
        memtbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).child_edu_fs_no)

        Dim valcala, valcalb, valtotal3 As Double
        Dim mid_schoolname3 As String = "中学校" & tbl2db(0).mid_school_mno
        Dim mid_chi_dbtbl3 As moneyDataSet.edu_mstDataTable
        mid_chi_dbtbl3 = Edu_mstTableAdapter.GetData(mid_schoolname3)
        Dim val_total31, val_total32, val_total33 As Double
        Dim val_up_total31, val_up_total32, val_up_total33, yeari3 As Double
        ' No master row for this school kind means the slot is saved but not recalculated.
        If mid_chi_dbtbl3.Rows.Count > 0 Then
            If tbl2db(0).sch_status_mno = "中学校" Then
                If tbl2db(0).sch_status_grade <> 1 Then
                    ' Even split over the remaining years; grade 3 with school_age 3 puts the
                    ' whole amount into one year.
                    valcala = Math.Ceiling(mid_school_val / (mid_chi_dbtbl3(0).school_age - tbl2db(0).sch_status_grade + 1))
                    valcalb = valcala
                Else
                    valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                    valcala = Math.Ceiling((mid_school_val * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                    valcalb = Math.Ceiling((mid_school_val * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
                End If
            ElseIf tbl2db(0).sch_status_mno = "大学" Or tbl2db(0).sch_status_mno = "高校" Then
                valcala = 0
                valcalb = valcala
            Else
                ' Weighted first-year and next-year split for a child not yet in middle school.
                valtotal3 = mid_chi_dbtbl3(0).first_year_money + (mid_chi_dbtbl3(0).next_year_money * (mid_chi_dbtbl3(0).school_age - 1))
                valcala = Math.Ceiling((mid_school_val * mid_chi_dbtbl3(0).first_year_money) / valtotal3)
                valcalb = Math.Ceiling((mid_school_val * mid_chi_dbtbl3(0).next_year_money) / valtotal3)
            End If

            yeari3 = 0
            '中学3
            If tbl2db(0).sch_status_grade = 3 Then
                ' Grade 3 leaves only year three to pay.
                val_total31 = 0
                val_up_total31 = 0
                val_total32 = 0
                val_up_total32 = 0
                yeari3 = yeari3
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学2
            If tbl2db(0).sch_status_grade = 2 Then
                val_total31 = 0
                val_up_total31 = 0
                yeari3 = yeari3
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' 中学1
            If tbl2db(0).sch_status_grade = 1 Then
                yeari3 = yeari3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If
            ' School-year age decides how many years of increase apply before middle school
            ' starts.
            If tbl2db(0).sch_status_mno = "" Or tbl2db(0).sch_status_mno = "幼稚園" Or tbl2db(0).sch_status_mno = "小学校" Then
                Dim agemem3 As Double
                If memtbl(0).Isfam_birthdayNull = False Then

                    Dim member_birthday As String = memtbl(0).fam_birthday()
                    Dim members_birthday As String()
                    members_birthday = Split(member_birthday, "/")
                    agemem3 = base_datex(0) - members_birthday(0)
                    If (members_birthday(1) = 4 And members_birthday(2) = 1) Or members_birthday(1) < 4 Then
                        agemem3 = agemem3 + 1
                    End If
                End If

                ' Same April 1 correction, applied to the base date.
                If (base_datex(1) = 4 And base_datex(2) = 1) Or base_datex(1) < 4 Then
                    agemem3 = agemem3 - 1
                End If
                '13-年齢
                Dim base_age3 As Int32 = 13 - agemem3
                ' 13 minus age is the first exponent; the next two years add one each.
                yeari3 = base_age3
                val_total31 = valcala
                val_up_total31 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcala)
                yeari3 = yeari3 + 1
                val_total32 = valcalb
                val_up_total32 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
                yeari3 = yeari3 + 1
                val_total33 = valcalb
                val_up_total33 = (Math.Pow((1 + (incomecheck3 / 100)), yeari3) * valcalb)
            End If

            ' Stores the six yearly values for the slot-4 row.
            Eme_chi_edu_tblTableAdapter.mid_val_up(CDec(val_total31), CDec(val_total32), CDec(val_total33), CDec(val_up_total31), CDec(val_up_total32), CDec(val_up_total33), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Dim tbl2dbmid As moneyDataSet.eme_chi_edu_tblDataTable
            ' Slot number 4 here is what keeps this total apart from slot 3's.
            tbl2dbmid = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 4, 1)
            Dim all_val_mid3, allupval_mid3 As Double
            If tbl2dbmid.Rows.Count > 0 Then
                For i As Integer = 0 To tbl2dbmid.Rows.Count - 1
                    all_val_mid3 = tbl2dbmid(i).kind_school_val + tbl2dbmid(i).ele_school_val + tbl2dbmid(i).mid_school_val + tbl2dbmid(i).high_school_val + tbl2dbmid(i).univ_school_val

                    ' Same whole-number rounding, halves away from zero.
                    allupval_mid3 = Math.Round(tbl2dbmid(i).kind1_upval + tbl2dbmid(i).kind2_upval + tbl2dbmid(i).kind3_upval + tbl2dbmid(i).kind4_upval + tbl2dbmid(i).kind5_upval + tbl2dbmid(i).kind6_upval + tbl2dbmid(i).ele1_upval + tbl2dbmid(i).ele2_upval + tbl2dbmid(i).ele3_upval + tbl2dbmid(i).ele4_upval + tbl2dbmid(i).ele5_upval + tbl2dbmid(i).ele6_upval + tbl2dbmid(i).mid1_upval + tbl2dbmid(i).mid2_upval + tbl2dbmid(i).mid3_upval + tbl2dbmid(i).high1_upval + tbl2dbmid(i).high2_upval + tbl2dbmid(i).high3_upval + tbl2dbmid(i).uni1_upval + tbl2dbmid(i).uni2_upval + tbl2dbmid(i).uni3_upval + tbl2dbmid(i).uni4_upval + tbl2dbmid(i).uni5_upval + tbl2dbmid(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            maineme_chi_edu_all_val_label4.Text = all_val_mid3
            maineme_chi_edu_all_upval_label4.Text = allupval_mid3
            ' Both totals are saved after the labels are updated.
            Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_val_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(allupval_mid3), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), tbl2db(0).emergency_pat_no, tbl2db(0).child_edu_no)
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            ' The overall recalculation runs last, after every slot-4 value is stored.
            cals.maineme_chi_edu_all_cal(Me)

        End If

    End Sub
#End Region

End Class
