' Handles the Validated event of two middle-school tuition boxes, one handler per box, turning the
' entered total into yearly middle-school amounts with and without the education increase rate.
' Each handler first commits the bound edit to the database. It then reads the child's education
' row, the pattern's base date, the increase rate, the child's birthday and a tuition master row,
' splits the total into first-year and later-year amounts, and grows each by the rate raised to
' its year offset from the base year. It stores six values, rereads the child rows to show and
' store a plain and an increased grand total, and only then gives cals the selectors and asks it
' to recompute. Imports System.Math is what lets Ceiling appear unqualified.
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both boxes are declared WithEvents so the Handles clauses on the two handlers below can
    ''' attach to their Validated events.
    ''' </summary>
    Friend WithEvents subeme_chi_edu_mid_school_val8 As System.Windows.Forms.TextBox
    Friend WithEvents subeme_chi_edu_mid_school_val7 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A blank or non-numeric entry still runs the whole recompute with a total of 0. Non-integer
    ''' selector text makes the CType calls throw. An empty education, pattern, rate or family
    ''' lookup makes its Item(0) throw, because only the tuition master result is count-checked.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_val7.Validated

        Dim mid_val_row_avg As Double '一年間の金額：合計金額÷（在籍年齢の最終-今何年生＋１）
        Dim mid_val_up_row As Double '上昇時金額初年度
        Dim mid_val_up_row_mid As Double '上昇時金額２年目
        Dim mid_val_up_row_next As Double '上昇時金額３年目
        Dim mid_val_before_row As Double '初年度までの現状の金額（合計額÷（現年度－年度）＋１と初年度）
        Dim mid_val_row_next As Double '２年目の現状の金額
        Dim mid_val_before_row_vsam As Double '上昇率の指数とする経過年数
        Dim input_val As Double
        ' On failure TryParse sets input_val to 0 and returns False, and the False result is not
        ' checked here.
        Double.TryParse(subeme_chi_edu_mid_school_val7.Text, input_val)


        ' EndEdit pushes the pending box edit into MoneyDataSet, and UpdateAll writes it to the
        ' database. Without this order, the GetData calls below would read the amount stored
        ' before this edit.
        Eme_chi_edu_tbl2_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Inside this With, a leading dot means the tbl2_7 result, and .Item(0) is its first row,
        ' the child whose middle-school cost is being planned.
        With Eme_chi_edu_tbl2_7TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))

            Dim fam_pat As MoneyDataSet.fam_pat_tblDataTable
            Dim pat_date() As String
            fam_pat = Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))

            ' pat_date(0), (1) and (2) are used below as the base year, month and day, so
            ' base_date must be slash-separated in that order.
            pat_date = Split(fam_pat.Item(0).base_date, "/", -1)

            Dim performance = Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))


            'Performance.Item(0)は第１引数の家族No、第２引数の家族の何番目かにある情報の抽出
            Dim scale_up_per As Decimal
            ' A percentage: a value of 2 gives a growth factor of 1.02 per year in the formulas
            ' below.
            scale_up_per = performance.Item(0).education_up_per

            Dim fam_birth As MoneyDataSet.fam_stru_tblDataTable
            ' The family member is chosen by the child row's child_edu_fs_no. Its birthday is read
            ' only when the child has not yet reached middle school.
            fam_birth = Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), .Item(0).child_edu_fs_no)

            'edu_mstから読む範囲 "中学校" + .Item(0).mid_school_mnoを検索文字列として
            Dim ch_status_grade As String = "中学校" & .Item(0).mid_school_mno
            ' When the concatenated key finds no master row, the If below skips everything:
            ' nothing is stored, the labels keep their old text and cals is not called.
            Dim edu_mst = Edu_mstTableAdapter.GetData(ch_status_grade)

            ' The first variable holds the first-year share and the second holds the share for
            ' each later year. The two differ only when the master row's first_year_money and
            ' next_year_money differ.
            Dim mid_val_row_amt_split As Double 'split = 分割　=一年間に必要な額：小数点以下切り上げ＋分割
            Dim mid_val_up_row_amt_split As Double
            Dim periody As Double


            ' school_age, first_year_money and next_year_money all come from this first master
            ' row.
            If edu_mst.Rows.Count > 0 Then
                If .Item(0).sch_status_mno = "中学校" Then
                    ' Already past the first middle-school year, the entered amount is spread
                    ' evenly over the remaining years. For example, input 100001 with school_age 3
                    ' and grade 2 divides by 2 and rounds 50000.5 up to 50001, and both shares get
                    ' 50001.
                    If Not (.Item(0).sch_status_grade = 1) Then
                        '在籍している中学校で分かるデータは学費合計と入力された金額等

                        'その学校での在籍年数　School_age = 5
                        'その学年　Grade = 2  school_age - grade + 1. = 5 - 2 + 1 = 4　
                        'その年にかかる学費 = 全体の学費 / 残りの在籍年数
                        '上昇させた金額　学費 x (1 + 増加率/100) ^ ([各分子数列の年度]-[基準年])

                        mid_val_row_amt_split = Ceiling(input_val _
                                                / (edu_mst.Item(0).school_age - .Item(0).sch_status_grade + 1))

                        mid_val_up_row_amt_split = mid_val_row_amt_split

                    Else
                        ' Weights the total by the master's yearly amounts. With first 400, next
                        ' 300 and school_age 3, periody is 1000, so an input of 1000000 gives a
                        ' first-year share of 400000 and a later-year share of 300000. If both
                        ' master amounts are 0, periody is 0 and the Double division gives a
                        ' non-finite value, which the later Decimal conversion rejects with an
                        ' exception.
                        periody = edu_mst.Item(0).first_year_money + (edu_mst.Item(0).next_year_money * (edu_mst.Item(0).school_age - 1))
                        '初年度の学費
                        mid_val_row_amt_split = Ceiling(input_val _
                            * edu_mst.Item(0).first_year_money / periody)
                        '２年目以降の学費
                        mid_val_up_row_amt_split = Ceiling(input_val _
                            * edu_mst.Item(0).next_year_money / periody)
                    End If

                ' A child already in high school or university has no middle-school cost left, so
                ' both shares are 0 and every stored value below becomes 0.
                ElseIf .Item(0).sch_status_mno = "大学" Or .Item(0).sch_status_mno = "高校" Then
                    mid_val_row_amt_split = 0
                    mid_val_up_row_amt_split = mid_val_row_amt_split
                Else
                    ' Any other stage, including an empty one, means middle school is still ahead,
                    ' so the proportional split from the first-year branch applies.
                    periody = edu_mst.Item(0).first_year_money + (edu_mst.Item(0).next_year_money * (edu_mst.Item(0).school_age - 1))

                    mid_val_row_amt_split = Ceiling(input_val _
                            * edu_mst.Item(0).first_year_money / periody)
                    mid_val_up_row_amt_split = Ceiling(input_val _
                        * edu_mst.Item(0).next_year_money / periody)
                End If

                ' Exponent for the first middle-school year. For a child already in middle school
                ' the base year is that year, so the growth factor starts at 1.
                mid_val_before_row_vsam = 0

                'ここから上昇時の計算
                '計算を最終年まで＝今のランクに合わせる
                If .Item(0).sch_status_grade = 3 Then
                    mid_val_before_row = 0
                    mid_val_up_row = 0
                    mid_val_row_next = 0
                    mid_val_up_row_mid = 0
                    mid_val_before_row_vsam = mid_val_before_row_vsam
                    mid_val_row_avg = mid_val_up_row_amt_split
                    ' With the exponent still 0, the third-year increased value equals the
                    ' later-year share. For example, 50001 stays 50001.
                    mid_val_up_row_next = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                End If

                ' A second-year student has no first-year amount. Their current year uses exponent
                ' 0 and the third year uses exponent 1, so rate 2 on a 50000 share gives 50000 and
                ' 51000.
                If .Item(0).sch_status_grade = 2 Then
                    mid_val_before_row = 0
                    mid_val_up_row = 0
                    mid_val_before_row_vsam = mid_val_before_row_vsam
                    mid_val_row_next = mid_val_up_row_amt_split
                    mid_val_up_row_mid = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_avg = mid_val_up_row_amt_split
                    ' The exponent was incremented just above, so this is one year of growth on
                    ' the later-year share.
                    mid_val_up_row_next = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split

                End If


                ' For a first-year student, the three years use exponents 0, 1 and 2. The first
                ' year grows the first-year share, and the other two grow the later-year share.
                If .Item(0).sch_status_grade = 1 Then

                    mid_val_before_row_vsam = mid_val_before_row_vsam
                    mid_val_before_row = mid_val_row_amt_split
                    mid_val_up_row = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_next = mid_val_up_row_amt_split
                    mid_val_up_row_mid = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_avg = mid_val_up_row_amt_split
                    ' For example, rate 2 and a 300000 share give 1.02^2 × 300000 = 312120.
                    mid_val_up_row_next = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split

                End If

                ' A child not yet in middle school has its exponents shifted by the school years
                ' still to pass before middle school, computed from the child's birth year and the
                ' base year.
                If .Item(0).sch_status_mno = "" Or .Item(0).sch_status_mno = "幼稚園" Or .Item(0).sch_status_mno = "小学校" Then
                    Dim monthdif As Double
                    ' With no birthday recorded, monthdif stays 0. The exponent then becomes 13,
                    ' or 12 after the base-date adjustment below.
                    If Not fam_birth.Item(0).Isfam_birthdayNull() Then
                        Dim eme_adm_birthday As String = fam_birth.Item(0).fam_birthday
                        Dim birthday() As String
                        birthday = Split(eme_adm_birthday, "/", -1)
                        ' Both year strings are converted to Double for the subtraction, so
                        ' non-numeric parts throw here.
                        monthdif = pat_date(0) - birthday(0)
                        ' A birthday in January to March, or on April 1, places the child in the
                        ' school cohort one year earlier, so one is added.
                        If (CDbl(birthday(1)) = 4 And CDbl(birthday(2)) = 1) Or (CDbl(birthday(1)) < 4) Then
                            monthdif = monthdif + 1
                        End If
                    End If
                    ' A base date on or before April 1 still belongs to the previous school year,
                    ' so one is subtracted.
                    If (CDbl(pat_date(1)) = 4 And CDbl(pat_date(2)) = 1) Or (CDbl(pat_date(1)) < 4) Then
                        monthdif = monthdif - 1
                    End If
                    Dim chidv_max As Integer
                    ' For example, a birth year 10 before the base year, with both dates after
                    ' April 1, gives monthdif 10 and an exponent of 3 for the first middle-school
                    ' year. The second and third years then use 4 and 5.
                    chidv_max = 13 - monthdif

                    mid_val_before_row_vsam = chidv_max
                    mid_val_before_row = mid_val_row_amt_split
                    ' The first year grows the first-year share. The following lines grow the
                    ' later-year share for the second and third years with consecutive exponents.
                    mid_val_up_row = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_next = mid_val_up_row_amt_split
                    mid_val_up_row_mid = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_avg = mid_val_up_row_amt_split

                    mid_val_up_row_next = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                End If

                ' The arguments go in this order: the three plain amounts (first, second, later
                ' average), then the three increased amounts (first, second, third), then the four
                ' keys that pick the child row to update. The Double values are converted to
                ' Decimal here.
                Eme_chi_edu_tblTableAdapter.mid_val_up(CType(mid_val_before_row, Decimal), CType(mid_val_row_next, Decimal), _
                       CType(mid_val_row_avg, Decimal), CType(mid_val_up_row, Decimal), CType(mid_val_up_row_mid, Decimal), _
                       CType(mid_val_up_row_next, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), _
                       .Item(0).emergency_pat_no, .Item(0).child_edu_no)


                '=================================================================================================
                '・応用　このタイミングで、上昇した情報を合計する！
                Dim kind_school_val_amount As Double
                Dim upall_val As Double

                ' The rows are reread after mid_val_up, so the totals include the values just
                ' stored. The 7 and 2 are passed as they stand; the val8 handler passes 8 and 2.
                With Eme_chi_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), 7, 2)
                    If .Rows.Count > 0 Then
                        ' Each pass assigns rather than adds, so after the loop both variables
                        ' hold the last returned row's totals. When no rows come back, both stay
                        ' 0.
                        For chi = 0 To (.Rows.Count - 1)
                            '一般額はそのまま合計
                            kind_school_val_amount = .Item(chi).kind_school_val _
                                                     + .Item(chi).ele_school_val _
                                                     + .Item(chi).mid_school_val _
                                                     + .Item(chi).high_school_val _
                                                     + .Item(chi).univ_school_val

                            '上昇する金額　kind1(k2)_up/ele1(e2)_up/mid1(m2)_up/high1(h2)_up/uni1(u2)_up
                            upall_val = Math.Round(.Item(chi).kind1_upval + .Item(chi).kind2_upval + .Item(chi).kind3_upval _
                                            + .Item(chi).kind4_upval + .Item(chi).kind5_upval + .Item(chi).kind6_upval _
                                            + .Item(chi).ele1_upval + .Item(chi).ele2_upval + .Item(chi).ele3_upval _
                                            + .Item(chi).ele4_upval + .Item(chi).ele5_upval + .Item(chi).ele6_upval _
                                            + .Item(chi).mid1_upval + .Item(chi).mid2_upval + .Item(chi).mid3_upval _
                                            + .Item(chi).high1_upval + .Item(chi).high2_upval + .Item(chi).high3_upval _
                                            + .Item(chi).uni1_upval + .Item(chi).uni2_upval + .Item(chi).uni3_upval _
                                            + .Item(chi).uni4_upval + .Item(chi).uni5_upval + .Item(chi).uni6_upval, _
                                            0, MidpointRounding.AwayFromZero)

                        Next chi
                    End If
                End With

                '金額の結果を出力
                subeme_chi_edu_all_val_label7.Text = CType(kind_school_val_amount, String)
                ' The Double-to-String conversions use the current culture's number format.
                subeme_chi_edu_all_upval_label7.Text = CType(upall_val, String)

                ''ここに変数kind_school_val_amountが確定して入っている。
                Eme_chi_edu_tblTableAdapter.all_val_up(CType(kind_school_val_amount, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), .Item(0).emergency_pat_no, .Item(0).child_edu_no)

                ' Both totals are written back under the same four keys used by mid_val_up, before
                ' cals recomputes.
                Eme_chi_edu_tblTableAdapter.upall_val_up(CType(upall_val, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), .Item(0).emergency_pat_no, .Item(0).child_edu_no)

                ' cals reads these two selectors, so they must be assigned before
                ' subeme_chi_edu_all_cal runs.
                cals.plan_sel_family_no = plan_sel_family_no
                cals.sel_fami_pat_no = sel_fami_pat_no

                '合計金額の表示
                cals.subeme_chi_edu_all_cal(Me)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Mirrors the val7 handler. It uses the tbl2_8 binding source and adapter, rereads with 8 and
    ''' 2, and writes to the label8 pair, so any change to the formulas has to be made in both
    ''' handlers.
    ''' </summary>
    Private Sub subeme_chi_edu_mid_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_mid_school_val8.Validated

        Dim mid_val_row_avg As Double '一年間の金額：合計金額÷（在籍年齢の最終-今何年生＋１）
        Dim mid_val_up_row As Double '上昇時金額初年度
        Dim mid_val_up_row_mid As Double '上昇時金額２年目
        Dim mid_val_up_row_next As Double '上昇時金額３年目
        Dim mid_val_before_row As Double '初年度までの現状の金額（合計額÷（現年度－年度）＋１と初年度）
        Dim mid_val_row_next As Double '２年目の現状の金額
        Dim mid_val_before_row_vsam As Double '上昇率の指数とする経過年数
        Dim input_val As Double
        ' An unparsable entry again yields 0 and still recomputes.
        Double.TryParse(subeme_chi_edu_mid_school_val8.Text, input_val)


        ' Commit first so the tbl2_8 read below sees the new entry.
        Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' A dot inside this With refers to the tbl2_8 result, and its first row must exist.
        With Eme_chi_edu_tbl2_8TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))

            Dim fam_pat As MoneyDataSet.fam_pat_tblDataTable
            Dim pat_date() As String
            fam_pat = Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))

            pat_date = Split(fam_pat.Item(0).base_date, "/", -1)

            Dim performance = Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))


            'Performance.Item(0)は第１引数の家族No、第２引数の家族の何番目かにある情報の抽出
            Dim scale_up_per As Decimal
            scale_up_per = performance.Item(0).education_up_per

            Dim fam_birth As MoneyDataSet.fam_stru_tblDataTable
            fam_birth = Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), .Item(0).child_edu_fs_no)

            'edu_mstから読む範囲 "中学校" + .Item(0).mid_school_mnoを検索文字列として
            Dim ch_status_grade As String = "中学校" & .Item(0).mid_school_mno
            ' An empty master result skips all storing and display for this box.
            Dim edu_mst = Edu_mstTableAdapter.GetData(ch_status_grade)

            Dim mid_val_row_amt_split As Double 'split = 分割　=一年間に必要な額：小数点以下切り上げ＋分割
            Dim mid_val_up_row_amt_split As Double
            Dim periody As Double


            ' If this check fails, the handler ends without touching the labels or calling cals.
            If edu_mst.Rows.Count > 0 Then
                If .Item(0).sch_status_mno = "中学校" Then
                    If Not (.Item(0).sch_status_grade = 1) Then
                        '在籍している中学校で分かるデータは学費合計と入力された金額等

                        'その学校での在籍年数　School_age = 5
                        'その学年　Grade = 2  school_age - grade + 1. = 5 - 2 + 1 = 4　
                        'その年にかかる学費 = 全体の学費 / 残りの在籍年数
                        '上昇させた金額　学費 x (1 + 増加率/100) ^ ([各分子数列の年度]-[基準年])

                        mid_val_row_amt_split = Ceiling(input_val _
                                                / (edu_mst.Item(0).school_age - .Item(0).sch_status_grade + 1))

                        mid_val_up_row_amt_split = mid_val_row_amt_split

                    Else
                        ' This is the same weighted split: each share is the input times that
                        ' year's master amount over the master total periody.
                        periody = edu_mst.Item(0).first_year_money + (edu_mst.Item(0).next_year_money * (edu_mst.Item(0).school_age - 1))
                        '初年度の学費
                        mid_val_row_amt_split = Ceiling(input_val _
                            * edu_mst.Item(0).first_year_money / periody)
                        '２年目以降の学費
                        mid_val_up_row_amt_split = Ceiling(input_val _
                            * edu_mst.Item(0).next_year_money / periody)
                    End If

                ElseIf .Item(0).sch_status_mno = "大学" Or .Item(0).sch_status_mno = "高校" Then
                    mid_val_row_amt_split = 0
                    mid_val_up_row_amt_split = mid_val_row_amt_split
                Else
                    ' The proportional split here covers every stage other than 中学校, 大学 and 高校.
                    periody = edu_mst.Item(0).first_year_money + (edu_mst.Item(0).next_year_money * (edu_mst.Item(0).school_age - 1))

                    mid_val_row_amt_split = Ceiling(input_val _
                            * edu_mst.Item(0).first_year_money / periody)
                    mid_val_up_row_amt_split = Ceiling(input_val _
                        * edu_mst.Item(0).next_year_money / periody)
                End If

                mid_val_before_row_vsam = 0

                'ここから上昇時の計算
                '計算を最終年まで＝今のランクに合わせる
                If .Item(0).sch_status_grade = 3 Then
                    ' As in the val7 handler, grade 3 keeps only the third-year value, at a factor
                    ' of 1.
                    mid_val_before_row = 0
                    mid_val_up_row = 0
                    mid_val_row_next = 0
                    mid_val_up_row_mid = 0
                    mid_val_before_row_vsam = mid_val_before_row_vsam
                    mid_val_row_avg = mid_val_up_row_amt_split
                    mid_val_up_row_next = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                End If

                ' The grade-2 exponents are 0 and 1.
                If .Item(0).sch_status_grade = 2 Then
                    mid_val_before_row = 0
                    mid_val_up_row = 0
                    mid_val_before_row_vsam = mid_val_before_row_vsam
                    mid_val_row_next = mid_val_up_row_amt_split
                    mid_val_up_row_mid = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_avg = mid_val_up_row_amt_split
                    mid_val_up_row_next = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split

                End If


                ' The grade-1 exponents are 0, 1 and 2, with the first-year share used only for
                ' the first year.
                If .Item(0).sch_status_grade = 1 Then

                    mid_val_before_row_vsam = mid_val_before_row_vsam
                    mid_val_before_row = mid_val_row_amt_split
                    mid_val_up_row = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_next = mid_val_up_row_amt_split
                    mid_val_up_row_mid = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_avg = mid_val_up_row_amt_split
                    mid_val_up_row_next = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split

                End If

                ' This block must stay after the grade blocks because it replaces all six of their
                ' results.
                If .Item(0).sch_status_mno = "" Or .Item(0).sch_status_mno = "幼稚園" Or .Item(0).sch_status_mno = "小学校" Then
                    Dim monthdif As Double
                    If Not fam_birth.Item(0).Isfam_birthdayNull() Then
                        Dim eme_adm_birthday As String = fam_birth.Item(0).fam_birthday
                        Dim birthday() As String
                        birthday = Split(eme_adm_birthday, "/", -1)
                        monthdif = pat_date(0) - birthday(0)
                        If (CDbl(birthday(1)) = 4 And CDbl(birthday(2)) = 1) Or (CDbl(birthday(1)) < 4) Then
                            monthdif = monthdif + 1
                        End If
                    End If
                    ' The base-date April 1 cutoff mirrors the birthday cutoff above it.
                    If (CDbl(pat_date(1)) = 4 And CDbl(pat_date(2)) = 1) Or (CDbl(pat_date(1)) < 4) Then
                        monthdif = monthdif - 1
                    End If
                    Dim chidv_max As Integer
                    ' Assigning to an Integer rounds monthdif, which is whole here. For example,
                    ' monthdif 11 gives exponent 2.
                    chidv_max = 13 - monthdif

                    mid_val_before_row_vsam = chidv_max
                    mid_val_before_row = mid_val_row_amt_split
                    mid_val_up_row = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_next = mid_val_up_row_amt_split
                    mid_val_up_row_mid = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                    mid_val_before_row_vsam += 1
                    mid_val_row_avg = mid_val_up_row_amt_split

                    mid_val_up_row_next = (1 + (scale_up_per / 100)) ^ (mid_val_before_row_vsam) * mid_val_up_row_amt_split
                End If

                ' The same ten-argument order as the val7 call applies: the plain amounts, the
                ' increased amounts, then the keys.
                Eme_chi_edu_tblTableAdapter.mid_val_up(CType(mid_val_before_row, Decimal), CType(mid_val_row_next, Decimal), _
                       CType(mid_val_row_avg, Decimal), CType(mid_val_up_row, Decimal), CType(mid_val_up_row_mid, Decimal), _
                       CType(mid_val_up_row_next, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), _
                       .Item(0).emergency_pat_no, .Item(0).child_edu_no)


                '=================================================================================================
                '・応用　このタイミングで、上昇した情報を合計する！
                Dim kind_school_val_amount As Double
                Dim upall_val As Double

                ' The reread reflects the just-stored values, and the trailing arguments are 8 and
                ' 2.
                With Eme_chi_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), 8, 2)
                    If .Rows.Count > 0 Then
                        For chi = 0 To (.Rows.Count - 1)
                            '一般額はそのまま合計
                            kind_school_val_amount = .Item(chi).kind_school_val _
                                                     + .Item(chi).ele_school_val _
                                                     + .Item(chi).mid_school_val _
                                                     + .Item(chi).high_school_val _
                                                     + .Item(chi).univ_school_val

                            '上昇する金額　kind1(k2)_up/ele1(e2)_up/mid1(m2)_up/high1(h2)_up/uni1(u2)_up
                            upall_val = Math.Round(.Item(chi).kind1_upval + .Item(chi).kind2_upval + .Item(chi).kind3_upval _
                                            + .Item(chi).kind4_upval + .Item(chi).kind5_upval + .Item(chi).kind6_upval _
                                            + .Item(chi).ele1_upval + .Item(chi).ele2_upval + .Item(chi).ele3_upval _
                                            + .Item(chi).ele4_upval + .Item(chi).ele5_upval + .Item(chi).ele6_upval _
                                            + .Item(chi).mid1_upval + .Item(chi).mid2_upval + .Item(chi).mid3_upval _
                                            + .Item(chi).high1_upval + .Item(chi).high2_upval + .Item(chi).high3_upval _
                                            + .Item(chi).uni1_upval + .Item(chi).uni2_upval + .Item(chi).uni3_upval _
                                            + .Item(chi).uni4_upval + .Item(chi).uni5_upval + .Item(chi).uni6_upval, _
                                            0, MidpointRounding.AwayFromZero)

                        Next chi
                    End If
                End With

                '金額の結果を出力
                subeme_chi_edu_all_val_label8.Text = CType(kind_school_val_amount, String)
                ' The label8 pair shows the last row's plain total and its rounded increased
                ' total.
                subeme_chi_edu_all_upval_label8.Text = CType(upall_val, String)

                ''ここに変数kind_school_val_amountが確定して入っている。
                Eme_chi_edu_tblTableAdapter.all_val_up(CType(kind_school_val_amount, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), .Item(0).emergency_pat_no, .Item(0).child_edu_no)

                ' Stores the increased total, already rounded to a whole number with midpoints
                ' away from zero.
                Eme_chi_edu_tblTableAdapter.upall_val_up(CType(upall_val, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), .Item(0).emergency_pat_no, .Item(0).child_edu_no)

                ' Set before the recompute call, as cals depends on them.
                cals.plan_sel_family_no = plan_sel_family_no
                cals.sel_fami_pat_no = sel_fami_pat_no

                '合計金額の表示
                cals.subeme_chi_edu_all_cal(Me)
            End If
        End With
    End Sub

End Class
