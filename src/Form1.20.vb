' Recalculates the university part of an education budget whenever the amount box below is
' validated. The edit is saved first. The entered total is then split into a first-year amount and
' a later-year amount using the school master's fees. Those amounts are spread over up to six
' university years, both as plain amounts and as amounts grown by the education increase rate. The
' per-year values and their totals are written back through the table adapters and shown in two
' labels, and then the shared cals object recomputes the overall education figures. Every query is
' keyed by the family and pattern numbers read from two selector controls.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Validated handler below can attach to it through its Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents chi_edu_college_school_val6 As System.Windows.Forms.TextBox

    '=========================================================================================
    '履歴

    '予算２－６教育

    Private Sub chi_edu_college_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_college_school_val6.Validated
        '入力した全ての大学名、大学２の入学金・授業料を大学、学校年数比例配分する
        Me.Child_edu_tbl6BindingSource.EndEdit()
        ' The pending edit is committed and the whole data set saved first because every GetData
        ' call below reads from the database; without this step the rows would still hold the
        ' values from before the edit.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' If the text is not a number, TryParse leaves college_val at 0, so every yearly amount
        ' computed below comes out 0.
        Double.TryParse(chi_edu_college_school_val6.Text, college_val)
        ' CInt throws if either selector text is not an integer, and the same conversions recur in
        ' every adapter call. Only the first returned row is used throughout.
        Dim chi_tbl = Me.Child_edu_tbl6TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim fam_pat_tbl = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim date1() As String
        ' base_date is expected as year/month/day separated by slashes; its parts are used later
        ' to count the years until university entry.
        date1 = Split(fam_pat_tbl(0).base_date, "/")

        Dim incr_pay_tbl = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim edu_up As Decimal
        ' education_up_per is a percentage, turned below into the yearly factor 1 + edu_up/100, so
        ' 2 gives 1.02.
        edu_up = incr_pay_tbl(0).education_up_per

        ' The family structure row of this child is used only for its birthday.
        Dim fam_stru_tbl = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chi_tbl(0).child_edu_fs_no)

        Dim chl_coll_val1, chl_coll_val2, all_tani As Double

        Dim edu_mst_keystr As String
        ' The master key is "大学" followed by the school type. Only a 私立 entry with a non-empty
        ' study_mno also appends study_mno, so the first and last branches build the same key.
        If chi_tbl(0).collenge_mno = "国立" Then
            edu_mst_keystr = "大学" & chi_tbl(0).collenge_mno
        ElseIf chi_tbl(0).collenge_mno = "私立" And chi_tbl(0).study_mno <> "" Then
            edu_mst_keystr = "大学" & chi_tbl(0).collenge_mno & chi_tbl(0).study_mno
        Else
            edu_mst_keystr = "大学" & chi_tbl(0).collenge_mno
        End If
        Dim edu_mst_tbl5 = Me.Edu_mstTableAdapter.GetData(edu_mst_keystr)

        ' With no matching master row, nothing is written, shown or recalculated.
        If edu_mst_tbl5.Rows.Count > 0 Then
            ' For 社会人 both yearly amounts are 0, so every column written below is 0 as well.
            If chi_tbl(0).collenge_mno = "社会人" Then
                chl_coll_val1 = 0
                chl_coll_val2 = chl_coll_val1
            Else
                If chi_tbl(0).sch_status_mno = "大学" Then
                    ' A student already past the first year gets the entered total divided evenly
                    ' over the years left, rounded up. For example, a total of 3,000,000 with
                    ' school_age 4 at grade 3 leaves 2 years, which gives 1,500,000 each. If the
                    ' grade exceeds school_age, both amounts stay 0.
                    If chi_tbl(0).sch_status_grade <> 1 Then
                        If edu_mst_tbl5(0).school_age >= chi_tbl(0).sch_status_grade Then
                            chl_coll_val1 = Math.Ceiling(college_val / (edu_mst_tbl5(0).school_age - chi_tbl(0).sch_status_grade + 1))
                            chl_coll_val2 = chl_coll_val1
                        End If
                    Else
                        If chi_tbl(0).area_mno = "仕送り" Then
                            ' Each year is weighted by its master fee, and with 仕送り send_money is
                            ' added to every year's weight. For example, first 1,000,000, next
                            ' 800,000 and school_age 4 give all_tani = 1,000,000 + 800,000 × 3 =
                            ' 3,400,000. A total of 3,400,000 then yields 1,000,000 and 800,000.
                            ' Rounding up can make the yearly sum slightly exceed the total.
                            all_tani = edu_mst_tbl5(0).first_year_money + edu_mst_tbl5(0).send_money + (edu_mst_tbl5(0).next_year_money + edu_mst_tbl5(0).send_money) * (edu_mst_tbl5(0).school_age - 1)
                            chl_coll_val1 = Math.Ceiling(college_val * (edu_mst_tbl5(0).first_year_money + edu_mst_tbl5(0).send_money) / all_tani)
                            chl_coll_val2 = Math.Ceiling(college_val * (edu_mst_tbl5(0).next_year_money + edu_mst_tbl5(0).send_money) / all_tani)
                        Else
                            all_tani = edu_mst_tbl5(0).first_year_money + edu_mst_tbl5(0).next_year_money * (edu_mst_tbl5(0).school_age - 1)
                            chl_coll_val1 = Math.Ceiling(college_val * edu_mst_tbl5(0).first_year_money / all_tani)
                            chl_coll_val2 = Math.Ceiling(college_val * edu_mst_tbl5(0).next_year_money / all_tani)
                        End If
                    End If
                Else
                    ' A child not yet in university gets the same proportional split as a
                    ' first-year student, since the whole course still lies ahead.
                    If chi_tbl(0).area_mno = "仕送り" Then
                        all_tani = edu_mst_tbl5(0).first_year_money + edu_mst_tbl5(0).send_money + (edu_mst_tbl5(0).next_year_money + edu_mst_tbl5(0).send_money) * (edu_mst_tbl5(0).school_age - 1)
                        chl_coll_val1 = Math.Ceiling(college_val * (edu_mst_tbl5(0).first_year_money + edu_mst_tbl5(0).send_money) / all_tani)
                        chl_coll_val2 = Math.Ceiling(college_val * (edu_mst_tbl5(0).next_year_money + edu_mst_tbl5(0).send_money) / all_tani)
                    Else
                        all_tani = edu_mst_tbl5(0).first_year_money + edu_mst_tbl5(0).next_year_money * (edu_mst_tbl5(0).school_age - 1)
                        chl_coll_val1 = Math.Ceiling(college_val * edu_mst_tbl5(0).first_year_money / all_tani)
                        chl_coll_val2 = Math.Ceiling(college_val * edu_mst_tbl5(0).next_year_money / all_tani)
                    End If
                End If
            End If

            ' col1 to col6 hold the plain yearly amounts, and col91 to col96 hold the same amounts
            ' grown by (1 + edu_up/100)^year_flg, where year_flg counts years from the base date.
            ' Years already finished stay 0.
            Dim year_flg, year_flg91 As Double
            Dim col1 As Double = 0
            Dim col91 As Double = 0
            Dim col2 As Double = 0
            Dim col92 As Double = 0
            Dim col3 As Double = 0
            Dim col93 As Double = 0
            Dim col4 As Double = 0
            Dim col94 As Double = 0
            Dim col5 As Double = 0
            Dim col95 As Double = 0
            Dim col6 As Double = 0
            Dim col96 As Double = 0
            Dim total_col As Double = 0
            Dim total_col91 As Double = 0

            year_flg = 0

            ' The grade blocks are separate Ifs, so at most one of them runs. The current grade's
            ' column gets exponent 0, and each later year gets one more. Columns 5 and 6 are
            ' filled together, and only when school_age is at least 6.
            If chi_tbl(0).sch_status_grade = 6 Then
                col1 = 0
                col91 = 0
                col2 = 0
                col92 = 0

                If edu_mst_tbl5(0).school_age >= 3 Then
                    col3 = 0
                    col93 = 0
                End If
                If edu_mst_tbl5(0).school_age >= 4 Then
                    col4 = 0
                    col94 = 0
                End If
                If edu_mst_tbl5(0).school_age >= 6 Then
                    col5 = 0
                    col95 = 0
                    year_flg = year_flg
                    col6 = chl_coll_val2
                    col96 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
            End If

            If chi_tbl(0).sch_status_grade = 5 Then
                col1 = 0
                col91 = 0
                col2 = 0
                col92 = 0

                If edu_mst_tbl5(0).school_age >= 3 Then
                    col3 = 0
                    col93 = 0
                End If
                If edu_mst_tbl5(0).school_age >= 4 Then
                    col4 = 0
                    col94 = 0
                End If
                If edu_mst_tbl5(0).school_age >= 6 Then
                    year_flg = year_flg
                    col5 = chl_coll_val2
                    col95 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                    year_flg = year_flg + 1
                    col6 = chl_coll_val2
                    col96 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
            End If
            ' For example, grade 4 with school_age 4 fills only col4 at exponent 0. With
            ' school_age 6, col5 also gets exponent 1 and col6 exponent 2.
            If chi_tbl(0).sch_status_grade = 4 Then
                col1 = 0
                col91 = 0
                col2 = 0
                col92 = 0


                If edu_mst_tbl5(0).school_age >= 3 Then
                    col3 = 0
                    col93 = 0
                End If
                If edu_mst_tbl5(0).school_age >= 4 Then
                    year_flg = year_flg
                    col4 = chl_coll_val2
                    col94 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 6 Then
                    year_flg = year_flg + 1
                    col5 = chl_coll_val2
                    col95 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                    year_flg = year_flg + 1
                    col6 = chl_coll_val2
                    col96 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
            End If

            If chi_tbl(0).sch_status_grade = 3 Then
                col1 = 0
                col91 = 0
                col2 = 0
                col92 = 0

                If edu_mst_tbl5(0).school_age >= 3 Then
                    year_flg = year_flg
                    col3 = chl_coll_val2
                    col93 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 4 Then
                    year_flg = year_flg + 1
                    col4 = chl_coll_val2
                    col94 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 6 Then
                    year_flg = year_flg + 1
                    col5 = chl_coll_val2
                    col95 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                    year_flg = year_flg + 1
                    col6 = chl_coll_val2
                    col96 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
            End If

            If chi_tbl(0).sch_status_grade = 2 Then
                col1 = 0
                col91 = 0
                year_flg = year_flg
                col2 = chl_coll_val2
                col92 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                If edu_mst_tbl5(0).school_age >= 3 Then
                    year_flg = year_flg + 1
                    col3 = chl_coll_val2
                    col93 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 4 Then
                    year_flg = year_flg + 1
                    col4 = chl_coll_val2
                    col94 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 6 Then
                    year_flg = year_flg + 1
                    col5 = chl_coll_val2
                    col95 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                    year_flg = year_flg + 1
                    col6 = chl_coll_val2
                    col96 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
            End If

            ' Only a first-year student uses chl_coll_val1, the entry-year share, and only in
            ' col1; every later year takes chl_coll_val2.
            If chi_tbl(0).sch_status_grade = 1 Then
                year_flg = year_flg
                col1 = chl_coll_val1
                col91 = (1 + edu_up / 100) ^ year_flg * chl_coll_val1
                year_flg = year_flg + 1
                col2 = chl_coll_val2
                col92 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2

                If edu_mst_tbl5(0).school_age >= 3 Then
                    year_flg = year_flg + 1
                    col3 = chl_coll_val2
                    col93 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 4 Then
                    year_flg = year_flg + 1
                    col4 = chl_coll_val2
                    col94 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 6 Then
                    year_flg = year_flg + 1
                    col5 = chl_coll_val2
                    col95 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                    year_flg = year_flg + 1
                    col6 = chl_coll_val2
                    col96 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
            End If
            ' For a child not yet in university, the starting exponent is the number of years
            ' until the first university year. This block rewrites col1 through col6 under the
            ' same school_age tests, replacing whatever the grade blocks above set.
            If chi_tbl(0).sch_status_mno <> "大学" Then
                Dim cn_val1, cn_val2, diff_y1 As Double
                If Not fam_stru_tbl(0).Isfam_birthdayNull Then
                    Dim str1 = fam_stru_tbl(0).fam_birthday
                    Dim date2() As String
                    date2 = Split(str1, "/")

                    ' diff_y1 is the base year minus the birth year, plus one for a birthday
                    ' before April or on April 1, matching an April school-year cutoff. With no
                    ' birthday it stays 0.
                    diff_y1 = CDbl(date1(0)) - CDbl(date2(0))
                    If (CDbl(date2(1)) = 4 And CDbl(date2(2)) = 1) Or (CDbl(date2(1)) < 4) Then
                        diff_y1 = diff_y1 + 1
                    End If
                End If
                ' A base date before April or on April 1 falls before the new school year starts,
                ' so one year is taken off.
                If (CDbl(date1(1)) = 4 And CDbl(date1(2)) = 1) Or (CDbl(date1(1)) < 4) Then
                    diff_y1 = diff_y1 - 1
                End If
                ' For example, a base year 10 after the birth year, with a June birthday and a May
                ' base month, gives diff_y1 = 10 and cn_val1 = 9, so the first university year
                ' grows by 1.02^9 at 2%. A child past that age gets a negative exponent, which
                ' shrinks the amounts.
                cn_val1 = 19 - diff_y1

                year_flg = cn_val1
                col1 = chl_coll_val1
                col91 = (1 + edu_up / 100) ^ year_flg * chl_coll_val1
                year_flg = year_flg + 1
                col2 = chl_coll_val2
                col92 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2

                If edu_mst_tbl5(0).school_age >= 3 Then
                    year_flg = year_flg + 1
                    col3 = chl_coll_val2
                    col93 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 4 Then
                    year_flg = year_flg + 1
                    col4 = chl_coll_val2
                    col94 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If
                If edu_mst_tbl5(0).school_age >= 6 Then
                    year_flg = year_flg + 1
                    col5 = chl_coll_val2
                    col95 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                    year_flg = year_flg + 1
                    col6 = chl_coll_val2
                    col96 = (1 + edu_up / 100) ^ year_flg * chl_coll_val2
                End If

            End If

            ' All twelve values are stored on the child's record identified by child_edu_no.
            Me.Child_edu_tblTableAdapter.uni_val_up(col1, col2, col3, col4, col5, col6, col91, col92, col93, col94, col95, col96, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chi_tbl(0).child_edu_no)

            ' The rows are re-read after the write so that the totals include the values just
            ' stored.
            Dim chi_tbl6 = Me.Child_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 6)

            If chi_tbl6.Rows.Count > 0 Then
                Dim i As Integer
                ' Each pass overwrites both totals, so the values kept are those of the last row
                ' returned; with no rows both stay 0.
                For i = 0 To chi_tbl6.Rows.Count - 1
                    total_col91 = chi_tbl6(i).kind_school_val + chi_tbl6(i).ele_school_val + chi_tbl6(i).mid_school_val + chi_tbl6(i).high_school_val + chi_tbl6(i).univ_school_val
                    ' Only the grown total is rounded to a whole number, with halves going away
                    ' from zero (1234.5 becomes 1235). The plain total in total_col91 is a
                    ' straight sum of the stage values.
                    total_col = Math.Round(chi_tbl6(i).kind1_upval + chi_tbl6(i).kind2_upval + chi_tbl6(i).kind3_upval + chi_tbl6(i).kind4_upval + chi_tbl6(i).kind5_upval + chi_tbl6(i).kind6_upval + chi_tbl6(i).ele1_upval + chi_tbl6(i).ele2_upval + chi_tbl6(i).ele3_upval + chi_tbl6(i).ele4_upval + chi_tbl6(i).ele5_upval + chi_tbl6(i).ele6_upval + chi_tbl6(i).mid1_upval + chi_tbl6(i).mid2_upval + chi_tbl6(i).mid3_upval + chi_tbl6(i).high1_upval + chi_tbl6(i).high2_upval + chi_tbl6(i).high3_upval + chi_tbl6(i).uni1_upval + chi_tbl6(i).uni2_upval + chi_tbl6(i).uni3_upval + chi_tbl6(i).uni4_upval + chi_tbl6(i).uni5_upval + chi_tbl6(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Double totals are converted implicitly to text for the labels.
            chi_edu_all_val_label6.Text = total_col91
            chi_edu_all_upval_label6.Text = total_col

            ' The same totals are saved to the child's record, so that the overall calculation
            ' reads values matching the labels.
            Me.Child_edu_tblTableAdapter.all_val_up(total_col91, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chi_tbl(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(total_col, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), chi_tbl(0).child_edu_no)
            ' cals is given the two selector controls themselves right before the call, so that
            ' chi_edu_all_cal works on the same family and pattern selection as this handler.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub

End Class
