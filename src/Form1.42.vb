' Recomputes a child's university cost schedule each time the university amount box passes
' validation, then saves it and refreshes the education totals. The handler first commits pending
' edits, then reloads the child's education row, the household base date, the education increase
' percentage and the child's family-structure row, and looks up a master row keyed by university
' type. It splits the entered amount into a first-year figure and a later-year figure. It places
' these into six yearly slots by current grade or, for children not yet at university, by the
' years left until that age, compounding the increase percentage once per year. The slots are
' written back, the header totals are re-read, summed, shown in two labels and saved, and finally
' cals is given the two selection controls and the form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause of the Validated handler below can attach to it;
    ''' its text is the amount that handler distributes across university years.
    ''' </summary>
    Friend WithEvents maineme_chi_edu_college_school_val2 As System.Windows.Forms.TextBox

#Region "Declare F1.SER FILES " 'F1.SERファイルの宣言

#Region "UNIONF1"

#End Region
#End Region

#Region "END CHILD PLAN "

#Region "EDUCATION"
#Region "MAINEME_CHI_EDU_ALL"
    ''' <summary>
    ''' Each lookup below is keyed by the text of plan_sel_family_no and sel_fami_pat_no and uses
    ''' only the first row returned, so every one of these queries needs at least one row for the
    ''' handler to get past it.
    ''' </summary>
    Private Sub maineme_chi_edu_college_school_val2_Validated(sender As Object, e As System.EventArgs) Handles maineme_chi_edu_college_school_val2.Validated
        ' EndEdit and UpdateAll must come first so the GetData calls below read the value just
        ' typed rather than the previously stored one.
        Me.Eme_chi_edu_tbl1_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' A blank or non-numeric entry leaves college_val at 0 instead of raising an error.
        Double.TryParse(maineme_chi_edu_college_school_val2.Text, college_val)

        'EME_CHI_EDU_TBL1_2データ読込み
        Dim ds_eme_chi_edu_tbl1_2 As moneyDataSet.eme_chi_edu_tbl1_2DataTable
        ds_eme_chi_edu_tbl1_2 = Eme_chi_edu_tbl1_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        '世帯情報取得
        Dim ds_fam_pa As moneyDataSet.fam_pat_tblDataTable
        ds_fam_pa = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        'base_date取得
        Dim tmp_base_date As String()
        ' base_date is expected as year, month and day separated by "/"; later arithmetic converts
        ' these string parts to numbers implicitly.
        tmp_base_date = Split(ds_fam_pa.Item(0).base_date, "/")

        '昇給計算設定データ 読込み
        Dim ds_inc_budget_pa As moneyDataSet.increase_budget_pay_tblDataTable
        ds_inc_budget_pa = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim drc_edu As Decimal
        ' education_up_per is a percentage: each grown slot is the plain value times (1 + drc_edu
        ' / 100) raised to its year offset, so 2 means 2 percent per year.
        drc_edu = ds_inc_budget_pa.Item(0).education_up_per

        '世帯員構成リスト内での、"子ども"の数：1～ を取得
        Dim ds_fam_stru As moneyDataSet.fam_stru_tblDataTable
        ' child_edu_fs_no selects this child among the family members; the row supplies the
        ' birthday used for the years-until-university count.
        ds_fam_stru = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, ds_eme_chi_edu_tbl1_2.Item(0).child_edu_fs_no)

        'EDU_MST 読込み
        Dim tmp_first_year_val As Double
        Dim tmp_next_year_val As Double
        Dim tmp_val_all As Double
        Dim college_now_tmp As String

        Dim ds_edu_mst As moneyDataSet.edu_mstDataTable
        ' Builds the edu_mst key as "大学" followed by collenge_mno, appending study_mno only for
        ' "私立" with a nonempty study_mno; "私立" with study_mno "X" gives "大学私立X", while "国立" gives
        ' "大学国立".
        If ds_eme_chi_edu_tbl1_2.Item(0).collenge_mno = "国立" Then
            college_now_tmp = "大学" & ds_eme_chi_edu_tbl1_2.Item(0).collenge_mno
        Else
            If ds_eme_chi_edu_tbl1_2.Item(0).collenge_mno = "私立" And ds_eme_chi_edu_tbl1_2.Item(0).study_mno <> "" Then
                college_now_tmp = "大学" & ds_eme_chi_edu_tbl1_2.Item(0).collenge_mno & ds_eme_chi_edu_tbl1_2.Item(0).study_mno
            Else
                college_now_tmp = "大学" & ds_eme_chi_edu_tbl1_2.Item(0).collenge_mno
            End If
        End If
        ds_edu_mst = Edu_mstTableAdapter.GetData(college_now_tmp)

        '初年度
        Dim val0 As Double
        Dim val1 As Double
        Dim val2 As Double
        Dim val3 As Double
        Dim val4 As Double
        Dim val5 As Double

        '次年度
        Dim val_next_0 As Double
        Dim val_next_1 As Double
        Dim val_next_2 As Double
        Dim val_next_3 As Double
        Dim val_next_4 As Double
        Dim val_next_5 As Double

        Dim tmp_year_up As Double
        ' Without a matching master row nothing below runs, so the edits are saved but no slot,
        ' total or label changes.
        If ds_edu_mst.Rows.Count > 0 Then
            ' For "社会人" both yearly figures are 0, so every slot written below becomes 0.
            If ds_eme_chi_edu_tbl1_2.Item(0).collenge_mno = "社会人" Then
                tmp_first_year_val = 0
                tmp_next_year_val = tmp_first_year_val

            Else
                ' Already at university past the first year: the whole amount is spread evenly
                ' over the remaining years, school_age minus grade plus one, rounded up.
                If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_mno = "大学" Then
                    If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade <> 1 Then
                        '在籍年
                        If ds_edu_mst.Item(0).school_age >= ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade Then
                            ' Example: school_age 4, grade 2 and 1,000,000 entered give 3 years
                            ' and ceil(333,333.33) = 333,334 per year; if the grade exceeds
                            ' school_age both figures stay 0.
                            tmp_first_year_val = Math.Ceiling(college_val / (ds_edu_mst.Item(0).school_age - ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade + 1))
                            tmp_next_year_val = tmp_first_year_val
                        End If
                    Else
                        ' In the first university year, the amount is split in proportion to the
                        ' master's first-year and later-year costs, with send_money added to every
                        ' year when area_mno is "仕送り".
                        If ds_eme_chi_edu_tbl1_2.Item(0).area_mno = "仕送り" Then
                            tmp_val_all = ds_edu_mst.Item(0).first_year_money _
                                            + ds_edu_mst.Item(0).send_money _
                                            + (ds_edu_mst.Item(0).next_year_money + ds_edu_mst.Item(0).send_money) _
                                            * (ds_edu_mst.Item(0).school_age - 1)
                            '小数点第１以下は切り上げ
                            tmp_first_year_val = Math.Ceiling(college_val * (ds_edu_mst.Item(0).first_year_money + ds_edu_mst.Item(0).send_money) / tmp_val_all)
                            '小数点第１以下は切り上げ
                            tmp_next_year_val = Math.Ceiling(college_val _
                                                * (ds_edu_mst.Item(0).next_year_money + ds_edu_mst.Item(0).send_money) _
                                                / tmp_val_all)
                        Else
                            ' Example: first_year_money 1,000,000, next_year_money 800,000 and
                            ' school_age 4 give a weight total of 3,400,000; entering 2,000,000
                            ' yields ceil(588,235.29) = 588,236 for the first year and
                            ' ceil(470,588.24) = 470,589 for each later year, so rounded shares
                            ' can sum slightly above the entry.
                            tmp_val_all = ds_edu_mst.Item(0).first_year_money + ds_edu_mst.Item(0).next_year_money * (ds_edu_mst.Item(0).school_age - 1)
                            '小数点第１以下は切り上げ
                            tmp_first_year_val = Math.Ceiling(college_val _
                                                * ds_edu_mst.Item(0).first_year_money / tmp_val_all)

                            tmp_next_year_val = Math.Ceiling(college_val _
                                                * (ds_edu_mst.Item(0).next_year_money) _
                                                / tmp_val_all)
                        End If
                    End If
                Else
                    ' Same proportional split as the first-year university case, applied when the
                    ' status is not "大学".
                    If ds_eme_chi_edu_tbl1_2.Item(0).area_mno = "仕送り" Then
                        tmp_val_all = ds_edu_mst.Item(0).first_year_money _
                                            + ds_edu_mst.Item(0).send_money _
                                            + (ds_edu_mst.Item(0).next_year_money + ds_edu_mst.Item(0).send_money) _
                                            * (ds_edu_mst.Item(0).school_age - 1)
                        tmp_first_year_val = Math.Ceiling(college_val * (ds_edu_mst.Item(0).first_year_money + ds_edu_mst.Item(0).send_money) / tmp_val_all)
                        tmp_next_year_val = Math.Ceiling(college_val * (ds_edu_mst.Item(0).next_year_money + ds_edu_mst.Item(0).send_money) / tmp_val_all)
                    Else
                        tmp_val_all = ds_edu_mst.Item(0).first_year_money + ds_edu_mst.Item(0).next_year_money * (ds_edu_mst.Item(0).school_age - 1)
                        tmp_first_year_val = Math.Ceiling(college_val * ds_edu_mst.Item(0).first_year_money / tmp_val_all)
                        tmp_next_year_val = Math.Ceiling(college_val * ds_edu_mst.Item(0).next_year_money / tmp_val_all)
                    End If
                End If
            End If

            ' tmp_year_up counts compounding years; in the grade branches the current year's slot
            ' gets exponent 0 and each later slot one more.
            tmp_year_up = 0
            ' Grades 2 to 6 zero the slots already behind the child and fill the current and later
            ' slots with the later-year figure; among the grade branches only grade 1 uses the
            ' first-year figure. Slot 2 needs school_age of at least 3, slot 3 at least 4, and
            ' slots 4 and 5 at least 6.
            If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade = 6 Then
                '初年度(+1年経験昇給)から計算開始、初年度のみ教養学校対象
                val0 = 0
                val_next_0 = 0
                val1 = 0
                val_next_1 = 0
                If ds_edu_mst.Item(0).school_age >= 3 Then
                    val2 = 0
                    val_next_2 = 0
                End If
                If ds_edu_mst.Item(0).school_age >= 4 Then
                    val3 = 0
                    val_next_3 = 0
                End If
                If ds_edu_mst.Item(0).school_age >= 6 Then
                    val4 = 0
                    val_next_4 = 0
                    tmp_year_up = tmp_year_up

                    val5 = tmp_next_year_val
                    val_next_5 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
            End If

            ' Grade 5 on a six-year course: slot 4 is the current year at exponent 0 and slot 5
            ' the next at exponent 1.
            If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade = 5 Then
                '初年度(+1年経験昇給)から計算開始、初年度のみ教養学校対象
                val0 = 0
                val_next_0 = 0
                val1 = 0
                val_next_1 = 0
                If ds_edu_mst.Item(0).school_age >= 3 Then
                    val2 = 0
                    val_next_2 = 0
                End If
                If ds_edu_mst.Item(0).school_age >= 4 Then
                    val3 = 0
                    val_next_3 = 0
                End If
                If ds_edu_mst.Item(0).school_age >= 6 Then
                    tmp_year_up = tmp_year_up
                    val4 = tmp_next_year_val
                    val_next_4 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val


                    tmp_year_up = tmp_year_up + 1

                    val5 = tmp_next_year_val
                    val_next_5 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
            End If

            ' Grade 4: slot 3 at exponent 0, then slots 4 and 5 at exponents 1 and 2 when the
            ' course runs six years.
            If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade = 4 Then
                '初年度(+1年経験昇給)から計算開始、初年度のみ教養学校対象
                val0 = 0
                val_next_0 = 0
                val1 = 0
                val_next_1 = 0

                If ds_edu_mst.Item(0).school_age >= 3 Then
                    val2 = 0
                    val_next_2 = 0
                End If

                If ds_edu_mst.Item(0).school_age >= 4 Then
                    tmp_year_up = tmp_year_up
                    val3 = tmp_next_year_val
                    val_next_3 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
                If ds_edu_mst.Item(0).school_age >= 6 Then
                    tmp_year_up = tmp_year_up + 1
                    val4 = tmp_next_year_val
                    val_next_4 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                    tmp_year_up = tmp_year_up + 1
                    val5 = tmp_next_year_val
                    val_next_5 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
            End If

            ' Example for grade 3 with school_age 4 and drc_edu 2: val2 and val3 both hold the
            ' later-year figure, val_next_2 equals it and val_next_3 is it times 1.02.
            If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade = 3 Then
                '初年度(+1年経験昇給)から計算開始、初年度のみ教養学校対象
                val0 = 0
                val_next_0 = 0
                val1 = 0
                val_next_1 = 0
                If ds_edu_mst.Item(0).school_age >= 3 Then
                    tmp_year_up = tmp_year_up
                    val2 = tmp_next_year_val
                    val_next_2 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
                If ds_edu_mst.Item(0).school_age >= 4 Then
                    tmp_year_up = tmp_year_up + 1
                    val3 = tmp_next_year_val
                    val_next_3 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
                If ds_edu_mst.Item(0).school_age >= 6 Then
                    tmp_year_up = tmp_year_up + 1
                    val4 = tmp_next_year_val
                    val_next_4 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val

                    tmp_year_up = tmp_year_up + 1

                    val5 = tmp_next_year_val
                    val_next_5 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
            End If

            ' Grade 2 fills slot 1 at exponent 0 and each further slot allowed by school_age at
            ' the next exponent.
            If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade = 2 Then
                '初年度(+1年経験昇給)から計算開始、初年度のみ教養学校対象
                val0 = 0
                val_next_0 = 0
                tmp_year_up = tmp_year_up
                val1 = tmp_next_year_val
                val_next_1 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                If ds_edu_mst.Item(0).school_age >= 3 Then
                    tmp_year_up = tmp_year_up + 1

                    val2 = tmp_next_year_val
                    val_next_2 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
                If ds_edu_mst.Item(0).school_age >= 4 Then
                    tmp_year_up = tmp_year_up + 1

                    val3 = tmp_next_year_val
                    val_next_3 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
                If ds_edu_mst.Item(0).school_age >= 6 Then
                    tmp_year_up = tmp_year_up + 1

                    val4 = tmp_next_year_val
                    val_next_4 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val

                    tmp_year_up = tmp_year_up + 1

                    val5 = tmp_next_year_val
                    val_next_5 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
            End If
            ' Grade 1 places the first-year figure in slot 0 at exponent 0 and the later-year
            ' figure in slots 1 onward at exponents 1, 2 and so on.
            If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_grade = 1 Then
                tmp_year_up = tmp_year_up
                val0 = tmp_first_year_val
                val_next_0 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_first_year_val
                tmp_year_up = tmp_year_up + 1

                val1 = tmp_next_year_val
                val_next_1 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                If ds_edu_mst.Item(0).school_age >= 3 Then
                    tmp_year_up = tmp_year_up + 1

                    val2 = tmp_next_year_val
                    val_next_2 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
                If ds_edu_mst.Item(0).school_age >= 4 Then
                    tmp_year_up = tmp_year_up + 1
                    val3 = tmp_next_year_val
                    val_next_3 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
                If ds_edu_mst.Item(0).school_age >= 6 Then
                    tmp_year_up = tmp_year_up + 1

                    val4 = tmp_next_year_val
                    val_next_4 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                    tmp_year_up = tmp_year_up + 1

                    val5 = tmp_next_year_val
                    val_next_5 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
            End If

            '初年度(+1年経験昇給)から計算開始、初年度のみ教養学校対象
            If ds_eme_chi_edu_tbl1_2.Item(0).sch_status_mno = "" Or ds_eme_chi_edu_tbl1_2.Item(0).sch_status_mno = "幼稚園" Or ds_eme_chi_edu_tbl1_2.Item(0).sch_status_mno = "小学校" Or ds_eme_chi_edu_tbl1_2.Item(0).sch_status_mno = "中学校" Or ds_eme_chi_edu_tbl1_2.Item(0).sch_status_mno = "高校" Then
                'child_sample_age
                Dim tmp_kodomo_val As Double
                ' For a status of blank, "幼稚園", "小学校", "中学校" or "高校", this block reassigns every
                ' slot the grade branches could set, starting from years-until-university as the
                ' exponent. The age count is base year minus birth year, plus 1 when the birthday
                ' falls on or before April 1; with no birthday it starts at 0.
                If ds_fam_stru.Item(0).Isfam_birthdayNull = False Then
                    Dim tmpfam_birthday As String()
                    tmpfam_birthday = Split(ds_fam_stru.Item(0).fam_birthday, "/")
                    tmp_kodomo_val = tmp_base_date(0) - tmpfam_birthday(0)
                    '誕生日を超えているか？
                    If (tmpfam_birthday(1) = 4 And tmpfam_birthday(2) = 1) Or tmpfam_birthday(1) < 4 Then
                        tmp_kodomo_val = tmp_kodomo_val + 1
                    End If
                End If

                ' And binds tighter than Or, so the test reads as April 1 or any month before
                ' April; a base date in that range subtracts 1.
                If tmp_base_date(1) = 4 And tmp_base_date(2) = 1 Or tmp_base_date(1) < 4 Then
                    tmp_kodomo_val = tmp_kodomo_val - 1
                End If

                Dim year_up As Integer
                ' year_up is the number of years until the count reaches 19. Example: a child born
                ' in May ten years before the base year, with a June base date, counts 10, so
                ' val_next_0 is the first-year figure times (1 + drc_edu / 100) ^ 9 and slot 1
                ' uses ^ 10.
                year_up = 19 - tmp_kodomo_val

                tmp_year_up = year_up
                '年齢が一致した出力する
                val0 = tmp_first_year_val
                val_next_0 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_first_year_val

                tmp_year_up = tmp_year_up + 1


                val1 = tmp_next_year_val
                val_next_1 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                If ds_edu_mst.Item(0).school_age >= 3 Then
                    tmp_year_up = tmp_year_up + 1
                    val2 = tmp_next_year_val
                    val_next_2 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val

                End If
                If ds_edu_mst.Item(0).school_age >= 4 Then
                    tmp_year_up = tmp_year_up + 1
                    val3 = tmp_next_year_val
                    val_next_3 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
                If ds_edu_mst.Item(0).school_age >= 6 Then
                    tmp_year_up = tmp_year_up + 1
                    val4 = tmp_next_year_val
                    val_next_4 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                    tmp_year_up = tmp_year_up + 1
                    val5 = tmp_next_year_val
                    val_next_5 = ((1 + drc_edu / 100) ^ tmp_year_up) * tmp_next_year_val
                End If
            End If

            ' Writes the six plain and six grown slots for this child's row, keyed by family,
            ' pattern, emergency_pat_no and child_edu_no; the totals read next rely on this write
            ' having happened.
            Eme_chi_edu_tblTableAdapter.uni_val_up(val0, val1, val2, val3, val4, val5, val_next_0, val_next_1, val_next_2, val_next_3, val_next_4, val_next_5, plan_sel_family_no.Text, sel_fami_pat_no.Text, ds_eme_chi_edu_tbl1_2.Item(0).emergency_pat_no, ds_eme_chi_edu_tbl1_2.Item(0).child_edu_no)

            'すべての年額を表示
            'ヘッダ部の年額読込み
            Dim ds_all As moneyDataSet.eme_chi_edu_tblDataTable
            ' Re-reads the header rows with the fixed arguments 2 and 1 to rebuild the overall
            ' totals after the update.
            ds_all = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 1)
            Dim all_val As Double
            '上昇後の教育総額計算
            Dim all_upval As Double
            If ds_all.Rows.Count > 0 Then
                ' Each pass replaces all_val and all_upval rather than adding to them, so with
                ' several rows the labels and saved totals reflect the last row; with no rows both
                ' stay 0.
                For i As Integer = 0 To ds_all.Rows.Count - 1
                    '最新の教育総額
                    all_val = ds_all.Item(i).kind_school_val _
                         + ds_all.Item(i).ele_school_val _
                         + ds_all.Item(i).mid_school_val _
                         + ds_all.Item(i).high_school_val _
                         + ds_all.Item(i).univ_school_val

                    ' Sums the 24 grown per-year values and rounds to a whole number with halves
                    ' going away from zero, so 1,234,567.5 becomes 1,234,568.
                    all_upval = Math.Round(ds_all.Item(i).kind1_upval + ds_all.Item(i).kind2_upval + ds_all.Item(i).kind3_upval + ds_all.Item(i).kind4_upval + ds_all.Item(i).kind5_upval + ds_all.Item(i).kind6_upval _
                    + ds_all.Item(i).ele1_upval + ds_all.Item(i).ele2_upval + ds_all.Item(i).ele3_upval + ds_all.Item(i).ele4_upval + ds_all.Item(i).ele5_upval + ds_all.Item(i).ele6_upval _
                    + ds_all.Item(i).mid1_upval + ds_all.Item(i).mid2_upval + ds_all.Item(i).mid3_upval _
                    + ds_all.Item(i).high1_upval + ds_all.Item(i).high2_upval + ds_all.Item(i).high3_upval _
                    + ds_all.Item(i).uni1_upval + ds_all.Item(i).uni2_upval + ds_all.Item(i).uni3_upval + ds_all.Item(i).uni4_upval + ds_all.Item(i).uni5_upval + ds_all.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Double totals are converted to text implicitly for display.
            maineme_chi_edu_all_val_label2.Text = all_val
            maineme_chi_edu_all_upval_label2.Text = all_upval

            ' Both totals are saved under the same keys as the slot update, so the stored header
            ' matches what the labels show.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, ds_eme_chi_edu_tbl1_2.Item(0).emergency_pat_no, ds_eme_chi_edu_tbl1_2.Item(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, ds_eme_chi_edu_tbl1_2.Item(0).emergency_pat_no, ds_eme_chi_edu_tbl1_2.Item(0).child_edu_no)


            ' The two selection controls are assigned to cals before maineme_chi_edu_all_cal is
            ' called with the form itself.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maineme_chi_edu_all_cal(Me)
        End If
    End Sub
#End Region
#End Region

#End Region
End Class
