' Recalculates and saves the university part of a child's education cost when the university
' amount box passes validation, and keeps a grid of support entries and its total in step with the
' database. The validated handler first commits pending edits. It then reads the child's education
' row, the family pattern's base date, the education growth rate and an education master row, and
' splits the entered total into a first-year and a later-year amount. It lays those over up to six
' year slots with compounding growth, writes them back, rereads the totals and hands off to cals.
' The grid handlers cap editing at six rows, seed key columns on new rows, recompute a stored
' value and the support total after each edit, and switch the input method by column. Every query
' is keyed by the integer text in plan_sel_family_no and sel_fami_pat_no, so both must convert to
' Integer or the CType calls throw.
Imports System.Math
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every table read below uses row 0 only, so the child education, family pattern, growth rate
    ''' and family structure queries each need at least one row or the indexing throws.
    ''' </summary>
    Private Sub subeme_chi_edu_college_school_val8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_college_school_val8.Validated
        ' Any slot not assigned below stays at 0, the Double default, and that 0 is what gets
        ' stored for years beyond the course length.
        Dim uni_val_year1 As Double  '大学金額1年目
        Dim uni_val_year2 As Double  '大学金額2年目
        Dim uni_val_year3 As Double  '大学金額3年目
        Dim uni_val_year4 As Double  '大学金額4年目
        Dim uni_val_year5 As Double  '大学金額5年目
        Dim uni_val_year6 As Double  '大学金額6年目

        ' Same six slots after compounding by the education growth rate.
        Dim uni_up_year1 As Double  '大学金額1年目（昇給）
        Dim uni_up_year2 As Double  '大学金額2年目（昇給）
        Dim uni_up_year3 As Double  '大学金額3年目（昇給）
        Dim uni_up_year4 As Double  '大学金額4年目（昇給）
        Dim uni_up_year5 As Double  '大学金額5年目（昇給）
        Dim uni_up_year6 As Double  '大学金額6年目（昇給）

        ' Exponent for the growth factor; it rises by one for each slot filled after the first.
        Dim uni_year As Double  '経過年数
        Dim all_val As Double = 0 '教育費総額
        Dim all_up_val As Double = 0 '教育総額（昇給）
        Dim bio_age As Integer
        Dim bio_age_all As Double
        Dim input_val As Double
        ' The TryParse result is ignored, so text that is not a number leaves input_val at 0 and
        ' every slot comes out 0.
        Double.TryParse(subeme_chi_edu_college_school_val8.Text, input_val)

        ' Saving before GetData means the row read back already carries the amount just entered.
        Me.Eme_chi_edu_tbl2_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim chi_edu As MoneyDataSet.eme_chi_edu_tbl2_8DataTable
        chi_edu = Eme_chi_edu_tbl2_8TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        '現在年齢の設定
        Dim fam_data As MoneyDataSet.fam_pat_tblDataTable
        fam_data = Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        Dim fam_base_date() As String
        ' The base date is split on "/"; its first field is used as a year figure and its second
        ' and third fields in the cut-off tests further down.
        fam_base_date = Split(fam_data(0).base_date, "/")

        '　昇給率取得
        Dim inc_pay As MoneyDataSet.increase_budget_pay_tblDataTable
        inc_pay = Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        ' education_up_per is a percentage; the factor used below is 1 + edu_per / 100, so 2 gives
        ' 1.02 per year.
        Dim edu_per As Decimal = inc_pay(0).education_up_per

        '　家族情報の呼び出し
        Dim fam_st_data As MoneyDataSet.fam_stru_tblDataTable
        fam_st_data = Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), chi_edu(0).child_edu_fs_no)

        '　大学情報取得
        Dim univ_data As MoneyDataSet.edu_mstDataTable
        Dim edu_status As String
        ' The master key is "大学" plus collenge_mno, with study_mno appended only for "私立" with a
        ' non-empty study_mno; the first and last branches build the same key.
        If chi_edu(0).collenge_mno = "国立" Then
            edu_status = "大学" & chi_edu(0).collenge_mno
        ElseIf chi_edu(0).collenge_mno = "私立" And chi_edu(0).study_mno <> "" Then
            edu_status = "大学" & chi_edu(0).collenge_mno & chi_edu(0).study_mno
        Else
            edu_status = "大学" & chi_edu(0).collenge_mno
        End If

        univ_data = Edu_mstTableAdapter.GetData(edu_status)
        ' With no master row nothing is recalculated or stored, although the entered amount was
        ' already saved above.
        If univ_data.Rows.Count > 0 Then  '　大学情報を1件以上取得している場合
            '　大学費用設定
            Dim uni_year1, uni_yearn As Double  '大学金額1年目、2年目以降
            Dim send_uni_all As Double
            ' For "社会人" both per-year amounts are zero, so every slot later gets 0.
            If chi_edu(0).collenge_mno = "社会人" Then
                uni_year1 = 0
                uni_yearn = uni_year1
            Else
                If chi_edu(0).sch_status_mno = "大学" Then
                    If chi_edu(0).sch_status_grade <> 1 Then
                        If univ_data(0).school_age >= chi_edu(0).sch_status_grade Then
                            '1年目
                            uni_year1 = Ceiling(input_val / CType((univ_data(0).school_age - chi_edu(0).sch_status_grade) + 1, System.Double))
                            uni_yearn = uni_year1
                        End If
                    Else
                        If chi_edu(0).area_mno = "仕送り" Then
                            ' In year one the entry is split in proportion to the master costs,
                            ' adding send_money to every year when area_mno is "仕送り"; send_uni_all
                            ' is the full course cost the shares are taken from.
                            send_uni_all = CType(univ_data(0).first_year_money + univ_data(0).send_money + (univ_data(0).next_year_money + univ_data(0).send_money) * (univ_data(0).school_age - 1), System.Double)
                            uni_year1 = Ceiling(input_val * CType(univ_data(0).first_year_money + univ_data(0).send_money, System.Double) / send_uni_all)
                            uni_yearn = Ceiling(input_val * CType(univ_data(0).next_year_money + univ_data(0).send_money, System.Double) / send_uni_all)
                        Else
                            ' Example without the allowance: first_year_money 1,200,000,
                            ' next_year_money 1,000,000 and school_age 4 give 1,200,000 +
                            ' 1,000,000 × 3 = 4,200,000, so entering 2,100,000 yields 600,000 for
                            ' year one and 500,000 for each later year. Ceiling rounds each share
                            ' up, so the slots can sum slightly above the entry.
                            send_uni_all = CType(univ_data(0).first_year_money + univ_data(0).next_year_money * (univ_data(0).school_age - 1), System.Double)
                            uni_year1 = Ceiling(input_val * CType(univ_data(0).first_year_money, System.Double) / send_uni_all)
                            uni_yearn = Ceiling(input_val * CType(univ_data(0).next_year_money, System.Double) / send_uni_all)
                        End If
                    End If
                Else
                    ' Same proportional split as the year-one branch, used when sch_status_mno is
                    ' not "大学".
                    If chi_edu(0).area_mno = "仕送り" Then
                        send_uni_all = CType(univ_data(0).first_year_money + univ_data(0).send_money + (univ_data(0).next_year_money + univ_data(0).send_money) * (univ_data(0).school_age - 1), System.Double)
                        uni_year1 = Ceiling(input_val * CType(univ_data(0).first_year_money + univ_data(0).send_money, System.Double) / send_uni_all)
                        uni_yearn = Ceiling(input_val * CType(univ_data(0).next_year_money + univ_data(0).send_money, System.Double) / send_uni_all)
                    Else
                        send_uni_all = CType(univ_data(0).first_year_money + univ_data(0).next_year_money * (univ_data(0).school_age - 1), System.Double)
                        uni_year1 = Ceiling(input_val * CType(univ_data(0).first_year_money, System.Double) / send_uni_all)
                        uni_yearn = Ceiling(input_val * CType(univ_data(0).next_year_money, System.Double) / send_uni_all)
                    End If
                End If
            End If

            ' Starting at 0 leaves the first filled slot in each grade block uncompounded.
            uni_year = 0

            ' In each grade block, slots before the current grade are zeroed and later slots take
            ' uni_yearn with the exponent rising by one. Slot 3 needs school_age of at least 3,
            ' slot 4 at least 4, and slots 5 and 6 at least 6, so with school_age 5 slots 5 and 6
            ' stay 0.
            If chi_edu(0).sch_status_grade = 6 Then    '　大学6年
                uni_val_year1 = 0
                uni_up_year1 = 0
                uni_val_year2 = 0
                uni_up_year2 = 0

                If univ_data(0).school_age >= 3 Then
                    uni_val_year3 = 0
                    uni_up_year3 = 0
                End If
                If univ_data(0).school_age >= 4 Then
                    uni_val_year4 = 0
                    uni_up_year4 = 0
                End If
                If univ_data(0).school_age >= 6 Then
                    uni_val_year5 = 0
                    uni_up_year5 = 0
                    uni_year = uni_year
                    uni_val_year6 = uni_yearn
                    ' For grade 6 only slot 6 is filled, at exponent 0, so it equals uni_yearn.
                    uni_up_year6 = (1 + edu_per / 100) ^ uni_year * uni_yearn

                End If
            End If

            If chi_edu(0).sch_status_grade = 5 Then    '　大学5年
                uni_val_year1 = 0
                uni_up_year1 = 0
                uni_val_year2 = 0
                uni_up_year2 = 0

                If univ_data(0).school_age >= 3 Then
                    uni_val_year3 = 0
                    uni_up_year3 = 0
                End If
                If univ_data(0).school_age >= 4 Then
                    uni_val_year4 = 0
                    uni_up_year4 = 0
                End If
                If univ_data(0).school_age >= 6 Then
                    uni_year = uni_year
                    uni_val_year5 = uni_yearn
                    uni_up_year5 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                    uni_year = uni_year + 1
                    uni_val_year6 = uni_yearn
                    ' Grade 5 fills slot 5 at exponent 0 and slot 6 at 1; with edu_per 2 and
                    ' uni_yearn 500,000, slot 6 becomes 1.02 × 500,000 = 510,000.
                    uni_up_year6 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
            End If

            If chi_edu(0).sch_status_grade = 4 Then    '　大学4年
                uni_val_year1 = 0
                uni_up_year1 = 0
                uni_val_year2 = 0
                uni_up_year2 = 0

                If univ_data(0).school_age >= 3 Then
                    uni_val_year3 = 0
                    uni_up_year3 = 0
                End If
                If univ_data(0).school_age >= 4 Then
                    uni_year = uni_year
                    uni_val_year4 = uni_yearn
                    ' Slot 4 is filled at exponent 0 when school_age reaches 4; slots 5 and 6
                    ' follow at exponents 1 and 2 only when school_age reaches 6.
                    uni_up_year4 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 6 Then
                    uni_year = uni_year + 1
                    uni_val_year5 = uni_yearn
                    uni_up_year5 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                    uni_year = uni_year + 1
                    uni_val_year6 = uni_yearn
                    uni_up_year6 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
            End If

            If chi_edu(0).sch_status_grade = 3 Then    '　大学3年
                uni_val_year1 = 0
                uni_up_year1 = 0
                uni_val_year2 = 0
                uni_up_year2 = 0

                If univ_data(0).school_age >= 3 Then
                    uni_year = uni_year
                    uni_val_year3 = uni_yearn
                    uni_up_year3 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 4 Then
                    uni_year = uni_year + 1
                    uni_val_year4 = uni_yearn
                    uni_up_year4 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 6 Then
                    uni_year = uni_year + 1
                    uni_val_year5 = uni_yearn
                    uni_up_year5 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                    uni_year = uni_year + 1
                    uni_val_year6 = uni_yearn
                    uni_up_year6 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
            End If

            If chi_edu(0).sch_status_grade = 2 Then    '　大学2年
                uni_val_year1 = 0
                uni_up_year1 = 0

                uni_year = uni_year
                uni_val_year2 = uni_yearn
                ' Slot 2 is filled here without any school_age test, unlike slots 3 to 6.
                uni_up_year2 = (1 + edu_per / 100) ^ uni_year * uni_yearn

                If univ_data(0).school_age >= 3 Then
                    uni_year = uni_year + 1
                    uni_val_year3 = uni_yearn
                    uni_up_year3 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 4 Then
                    uni_year = uni_year + 1
                    uni_val_year4 = uni_yearn
                    uni_up_year4 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 6 Then
                    uni_year = uni_year + 1
                    uni_val_year5 = uni_yearn
                    uni_up_year5 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                    uni_year = uni_year + 1
                    uni_val_year6 = uni_yearn
                    uni_up_year6 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
            End If

            If chi_edu(0).sch_status_grade = 1 Then    '　入学
                uni_year = uni_year
                uni_val_year1 = uni_year1
                ' Only grade 1 and the pre-university block use uni_year1; every other filled slot
                ' uses uni_yearn.
                uni_up_year1 = (1 + edu_per / 100) ^ uni_year * uni_year1
                uni_year = uni_year + 1
                uni_val_year2 = uni_yearn
                uni_up_year2 = (1 + edu_per / 100) ^ uni_year * uni_yearn

                If univ_data(0).school_age >= 3 Then
                    uni_year = uni_year + 1
                    uni_val_year3 = uni_yearn
                    uni_up_year3 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 4 Then
                    uni_year = uni_year + 1
                    uni_val_year4 = uni_yearn
                    uni_up_year4 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 6 Then
                    uni_year = uni_year + 1
                    uni_val_year5 = uni_yearn
                    uni_up_year5 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                    uni_year = uni_year + 1
                    uni_val_year6 = uni_yearn
                    uni_up_year6 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If

            End If

            ' A child not yet at university has the slots recomputed from an age figure; this
            ' block runs after the grade blocks and overwrites what they wrote, since slots 1 and
            ' 2 are set unconditionally and the rest under the same school_age tests.
            If chi_edu(0).sch_status_mno = "" Or chi_edu(0).sch_status_mno = "幼稚園" Or chi_edu(0).sch_status_mno = "小学校" Or chi_edu(0).sch_status_mno = "中学校" Or chi_edu(0).sch_status_mno = "高校" Then
                Dim bird_dat() As String
                Dim all_bird_dat As String

                If fam_st_data(0).Isfam_birthdayNull = False Then
                    all_bird_dat = CType(fam_st_data(0).fam_birthday, String)
                    bird_dat = Split(all_bird_dat, "/")
                    ' The age figure is the base date's first field minus the birthday's first
                    ' field, plus 1 when the birthday's second field is below 4, or is 4 with the
                    ' third field 1; a null birthday leaves bio_age_all at 0.
                    bio_age_all = CType(fam_base_date(0), Double) - CType(bird_dat(0), Double)
                    If (CType(bird_dat(1), Double) = 4 And CType(bird_dat(2), Double) = 1) Or CType(bird_dat(1), Double) < 4 Then
                        bio_age_all = bio_age_all + 1
                    End If
                End If
                ' One is taken off again when the base date meets the same cut-off. Example:
                ' neither date meets it and the first fields differ by 10, so bio_age_all is 10.
                If (CType(fam_base_date(1), Double) = 4 And CType(fam_base_date(2), Double) = 1) Or CType(fam_base_date(1), Double) < 4 Then
                    bio_age_all = bio_age_all - 1
                End If

                ' The starting exponent is 19 minus that figure, so 10 gives 9 and slot 1 is
                ' compounded nine times; each further year of age lowers it by one.
                bio_age = CInt(19 - bio_age_all)
                uni_year = bio_age

                uni_val_year1 = uni_year1
                uni_up_year1 = (1 + edu_per / 100) ^ uni_year * uni_year1
                uni_year = uni_year + 1
                uni_val_year2 = uni_yearn
                uni_up_year2 = (1 + edu_per / 100) ^ uni_year * uni_yearn

                If univ_data(0).school_age >= 3 Then
                    uni_year = uni_year + 1
                    uni_val_year3 = uni_yearn
                    uni_up_year3 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 4 Then
                    uni_year = uni_year + 1
                    uni_val_year4 = uni_yearn
                    uni_up_year4 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
                If univ_data(0).school_age >= 6 Then
                    uni_year = uni_year + 1
                    uni_val_year5 = uni_yearn
                    uni_up_year5 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                    uni_year = uni_year + 1
                    uni_val_year6 = uni_yearn
                    uni_up_year6 = (1 + edu_per / 100) ^ uni_year * uni_yearn
                End If
            End If

            ' All twelve slots go to the row matched by family, pattern, emergency_pat_no and
            ' child_edu_no.
            Eme_chi_edu_tblTableAdapter.uni_val_up(uni_val_year1, uni_val_year2, uni_val_year3, uni_val_year4, uni_val_year5, uni_val_year6, uni_up_year1, uni_up_year2, uni_up_year3, uni_up_year4, uni_up_year5, uni_up_year6, CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), chi_edu(0).emergency_pat_no, chi_edu(0).child_edu_no)

            Dim all_val_up_t As MoneyDataSet.eme_chi_edu_tblDataTable
            ' The 8 and 2 arguments are fixed filters passed as they stand.
            all_val_up_t = Eme_chi_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), 8, 2)

            If all_val_up_t.Rows.Count > 0 Then
                For j As Integer = 0 To all_val_up_t.Rows.Count - 1
                    ' Each pass overwrites both totals, so after the loop they hold the sums from
                    ' the last row returned; with no rows both stay 0.
                    all_val = all_val_up_t(j).kind_school_val + all_val_up_t(j).ele_school_val + all_val_up_t(j).mid_school_val + all_val_up_t(j).high_school_val + all_val_up_t(j).univ_school_val
                    ' The growth total is rounded to a whole number with halves going away from
                    ' zero; the plain total is left unrounded.
                    all_up_val = Math.Round(all_val_up_t(j).kind1_upval + all_val_up_t(j).kind2_upval + all_val_up_t(j).kind3_upval + all_val_up_t(j).kind4_upval + all_val_up_t(j).kind5_upval + all_val_up_t(j).kind6_upval + all_val_up_t(j).ele1_upval + all_val_up_t(j).ele2_upval + all_val_up_t(j).ele3_upval + all_val_up_t(j).ele4_upval + all_val_up_t(j).ele5_upval + all_val_up_t(j).ele6_upval + all_val_up_t(j).mid1_upval + all_val_up_t(j).mid2_upval + all_val_up_t(j).mid3_upval + all_val_up_t(j).high1_upval + all_val_up_t(j).high2_upval + all_val_up_t(j).high3_upval + all_val_up_t(j).uni1_upval + all_val_up_t(j).uni2_upval + all_val_up_t(j).uni3_upval + all_val_up_t(j).uni4_upval + all_val_up_t(j).uni5_upval + all_val_up_t(j).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            subeme_chi_edu_all_val_label8.Text = all_val
            subeme_chi_edu_all_upval_label8.Text = all_up_val
            ' Both totals are saved to the same row that uni_val_up wrote.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), chi_edu(0).emergency_pat_no, chi_edu(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_up_val, CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), chi_edu(0).emergency_pat_no, chi_edu(0).child_edu_no)

            ' cals is given the two key controls themselves, not their text, before
            ' subeme_chi_edu_all_cal runs with the form passed in, so these assignments must come
            ' first.
            cals.plan_sel_family_no = plan_sel_family_no '家族No.
            cals.sel_fami_pat_no = sel_fami_pat_no  '家族パターンN
            cals.subeme_chi_edu_all_cal(Me)

        End If
    End Sub

    Private Sub subeme_child_mar_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles subeme_child_mar_datalist.CellBeginEdit

        '行数が上限以上の場合
        If subeme_child_mar_datalist.RowCount >= 7 _
            And e.RowIndex >= 6 Then
            MessageBox.Show("配偶者万が一の場合のお子様への援助情報は6件までしか登録できません。")
            e.Cancel = True
        End If

    End Sub

    Private Sub subeme_child_mar_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subeme_child_mar_datalist.CellEndEdit
        Dim h_age As Integer
        Dim bio_age_all As Double
        Dim i As Integer

        ' Saving and refilling eme_chi_mar_tbl1 for the current family and pattern makes the grid
        ' show what the database now holds before any cell is read back.
        Me.Emechimartbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Me.Eme_chi_mar_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl1, CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))

        Dim grid As DataGridView
        grid = CType(sender, DataGridView)

        ' An edit in either of these two columns recomputes the stored value, which needs cells 0
        ' and 1 of the row to be non-null.
        If grid.Columns(e.ColumnIndex).Name = "subemechildmar_fsno_colum" Or grid.Columns(e.ColumnIndex).Name = "subemechildmar_hopeaidage_colum" Then
            If IsDBNull(CType(grid(0, e.RowIndex).Value, Object)) = False And IsDBNull(CType(grid(1, e.RowIndex).Value, Object)) = False Then
                ' family_age_status gets column 0 as text, 0, and column 1 as a Double; its result
                ' is narrowed to Integer in h_age.
                h_age = family_age_status(CStr(grid(0, e.RowIndex).Value), 0, CType(grid(1, e.RowIndex).Value, Double))
                ' The row is matched by family, pattern, the fixed 2 also seeded in
                ' DefaultValuesNeeded, and the key in column 8; the grid is refilled afterwards to
                ' show the stored value.
                Eme_chi_mar_tblTableAdapter.hope_aid_year_up(h_age, CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), 2, grid(8, e.RowIndex).Value)
                Me.Eme_chi_mar_tbl1TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl1, CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
            End If
        End If

        ' Edits to the amount column also reach this block, so the support total is rebuilt from
        ' the database after any of the three edits.
        If grid.Columns(e.ColumnIndex).Name = "subemechildmar_fsno_colum" Or grid.Columns(e.ColumnIndex).Name = "subemechildmar_hopeaidage_colum" _
        Or grid.Columns(e.ColumnIndex).Name = "subemechildmar_hopeaidval_colum" Then
            Dim family_pat As MoneyDataSet.fam_pat_tblDataTable
            family_pat = Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
            Dim fam_base_date() As String
            fam_base_date = Split(family_pat(0).base_date, "/")

            Dim help_all_val As Double
            Dim eme_ch_mar As MoneyDataSet.eme_chi_mar_tbl1DataTable
            eme_ch_mar = Eme_chi_mar_tbl1TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
            If eme_ch_mar.Rows.Count > 0 Then
                For i = 0 To eme_ch_mar.Rows.Count - 1
                    ' Rows missing any of the three fields are skipped; the rest add their
                    ' hope_aid_val only when family_age_status returns at least the base date's
                    ' first field.
                    If eme_ch_mar(i).Ischild_mar_fs_noNull = False And eme_ch_mar(i).Ishope_aid_ageNull = False And eme_ch_mar(i).Ishope_aid_valNull = False Then
                        bio_age_all = family_age_status(eme_ch_mar(i).child_mar_fs_no, 0, eme_ch_mar(i).hope_aid_age)
                        If bio_age_all >= CType(fam_base_date(0), Double) Then
                            help_all_val = help_all_val + eme_ch_mar(i).hope_aid_val
                        End If
                    End If
                Next
            End If
            ' The total is rounded to a whole number with halves away from zero, shown, and saved
            ' to the emergency pattern row; with no qualifying rows 0 is stored.
            subeme_child_mar_all.Text = Math.Round(help_all_val, 0, MidpointRounding.AwayFromZero)
            Emergency_pat_tbl1TableAdapter.help_all_up(Math.Round(help_all_val, 0, MidpointRounding.AwayFromZero), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        End If

    End Sub

    Private Sub subeme_child_mar_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles subeme_child_mar_datalist.DefaultValuesNeeded
        ' New rows get key columns from the current selection and emergency_pat_no 2, the same
        ' value CellEndEdit uses when it updates these rows.
        e.Row.Cells("subemechildmar_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("subemechildmar_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("subemechildmar_emergency_pat_no_colum").Value = 2
    End Sub

    Private Sub subeme_child_mar_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles subeme_child_mar_datalist.CellEnter
        ' Columns 1 to 3 are the ones passed to obj.RSet and the ones where the input method is
        ' disabled; column 0 gets hiragana input, and any other column keeps the mode last set.
        Dim ime_col() As Integer = {1, 2, 3}
        obj.RSet(subeme_child_mar_datalist, ime_col) 'IME表示対応
        Select Case e.ColumnIndex
            Case 0
                subeme_child_mar_datalist.ImeMode = ImeMode.Hiragana
            Case 1
                subeme_child_mar_datalist.ImeMode = ImeMode.Disable
            Case 2
                subeme_child_mar_datalist.ImeMode = ImeMode.Disable
            Case 3
                subeme_child_mar_datalist.ImeMode = ImeMode.Disable
        End Select
    End Sub

End Class
