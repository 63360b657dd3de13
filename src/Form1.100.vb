' The form's handlers recompute a child's university costs and a list of support entries, then
' write the results back through table adapters. The validation handler first commits pending
' edits. It then reads the plan's base date, the child's education row, the matching education
' master row and the increase percentage. It splits the college total into a first-year amount and
' a later-year amount and spreads them over six yearly slots, each raised by a compounded rate. It
' then saves the slots, re-sums every school stage, shows and stores the totals, and passes the
' form to cals. The grid handlers limit entries to six rows, fill keys for new rows, recompute
' each entry's aid year and the aid total, and set the input mode per column.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the college total box loses focus after validation. EndEdit and UpdateAll come
    ''' first so that the queries below read the committed values. Every query below is read at row
    ''' 0 without a count check, so each must return at least one row.
    ''' </summary>
    Private Sub maininc_chi_edu_college_school_val8_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_school_val8.Validated
        Me.Eme_chi_edu_tbl3_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' A non-numeric or empty entry leaves college_total at 0, so every yearly amount computed
        ' below also becomes 0.
        Double.TryParse(maininc_chi_edu_college_school_val8.Text, college_total)
        Dim eme_chi_edu_tbl3_8data = Eme_chi_edu_tbl3_8TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim fam_pat_tbldata = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim split_base_date() As String
        ' base_date is expected as year/month/day. Index 0 gives the base year for the age count,
        ' and indexes 1 and 2 give the month and day checked against the school-year boundary.
        split_base_date = Split(fam_pat_tbldata(0).base_date, "/")

        Dim increase_budget_pay_tbldata = Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' A percentage. Each yearly slot is multiplied by (1 + education_up_per / 100) raised to
        ' that slot's year offset, so an offset of 0 leaves the amount unchanged.
        Dim education_up_per As Decimal = increase_budget_pay_tbldata(0).education_up_per
        Dim fam_stru_tbl2data = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3_8data(0).child_edu_fs_no)
        Dim sel_row1 As String
        Dim season As Double
        Dim season2 As Double
        ' Builds the lookup key for the education master from "大学" plus the school type. The study
        ' type is appended only for "私立" with a non-empty study value; every other case uses just
        ' the school type, so "国立" gives "大学国立".
        If eme_chi_edu_tbl3_8data(0).collenge_mno = "国立" Then
            sel_row1 = "大学" & eme_chi_edu_tbl3_8data.Item(0).collenge_mno
        ElseIf eme_chi_edu_tbl3_8data(0).collenge_mno = "私立" And eme_chi_edu_tbl3_8data(0).study_mno <> "" Then
            sel_row1 = "大学" & eme_chi_edu_tbl3_8data.Item(0).collenge_mno & eme_chi_edu_tbl3_8data.Item(0).study_mno
        Else
            sel_row1 = "大学" & eme_chi_edu_tbl3_8data.Item(0).collenge_mno
        End If

        ' When no master row matches the key, the whole calculate-and-save block is skipped, and
        ' the labels and stored totals keep their previous values.
        Dim edu_mstdata = Edu_mstTableAdapter.GetData(sel_row1)
        Dim plandan1_val_year8_1_8 As Double
        Dim plandan1_val_year8_2_8 As Double
        Dim plandan1_val_year8_3_8 As Double
        Dim plandan1_val_year8_4_8 As Double
        Dim plandan1_val_year8_5_8 As Double
        Dim plandan1_val_year8_6_8 As Double
        Dim plandan1_updeteval_year8_1_8 As Double
        Dim plandan1_updeteval_year8_2_8 As Double
        Dim plandan1_updeteval_year8_3_8 As Double
        Dim plandan1_updeteval_year8_4_8 As Double
        Dim plandan1_updeteval_year8_5_8 As Double
        Dim plandan1_updeteval_year8_6_8 As Double
        Dim limit_nano As Double '2020/04/24add
        If edu_mstdata.Rows.Count > 0 Then
            ' For "社会人" both amounts are 0, so every slot written below is 0 whatever the grade.
            If eme_chi_edu_tbl3_8data(0).collenge_mno = "社会人" Then
                season = 0
                season2 = season
            Else
                ' Only a university student past grade 1 uses the equal split. A grade-1 student
                ' and every other school status use the proportional split, which weights the
                ' first year differently from the later years.
                If eme_chi_edu_tbl3_8data(0).sch_status_mno = "大学" Then
                    If eme_chi_edu_tbl3_8data(0).sch_status_grade <> 1 Then '2020/04/27mod
                        If edu_mstdata(0).school_age >= eme_chi_edu_tbl3_8data(0).sch_status_grade Then
                            ' The grade 2 and later years left, counting the current one,
                            ' share the total equally. Example: school_age 4, grade 2 and
                            ' 3,000,000 give 3 years of 1,000,000. If the grade exceeds
                            ' school_age, both amounts stay 0.
                            season = Math.Ceiling(college_total / ((edu_mstdata(0).school_age - eme_chi_edu_tbl3_8data(0).sch_status_grade) + 1))   '2020/02/05add 1増
                            season2 = season
                        End If
                    Else '2020/02/26add
                        If eme_chi_edu_tbl3_8data(0).area_mno = "仕送り" Then
                            ' The weights include send_money in every year. Example:
                            ' first_year_money 800, next_year_money 600, send_money 100 and
                            ' school_age 4 give limit_nano = 900 + 700 × 3 = 3000. A total of 3000
                            ' then gives season 900 and season2 700. Because each amount is
                            ' rounded up, the scheduled sum can exceed the total by a few units.
                            limit_nano = edu_mstdata(0).first_year_money + edu_mstdata(0).send_money + (edu_mstdata(0).next_year_money + edu_mstdata(0).send_money) * (edu_mstdata(0).school_age - 1)
                            season = Math.Ceiling(college_total * (edu_mstdata(0).first_year_money + edu_mstdata(0).send_money) / limit_nano)
                            season2 = Math.Ceiling(college_total * (edu_mstdata(0).next_year_money + edu_mstdata(0).send_money) / limit_nano)
                        Else
                            ' This is the same proportional split without send_money. Example:
                            ' first 800, next 600 and school_age 4 give limit_nano 2600. A total
                            ' of 1300 then gives season 400 and season2 300.
                            limit_nano = edu_mstdata(0).first_year_money + (edu_mstdata(0).next_year_money * (edu_mstdata(0).school_age - 1))
                            season = Math.Ceiling(college_total * edu_mstdata(0).first_year_money / limit_nano)
                            season2 = Math.Ceiling(college_total * edu_mstdata(0).next_year_money / limit_nano)
                        End If
                    End If
                Else
                    ' Non-university statuses, including empty and pre-university ones, use the
                    ' same proportional split as a first-year student. The overriding branch below
                    ' then schedules those amounts.
                    If eme_chi_edu_tbl3_8data(0).area_mno = "仕送り" Then
                        limit_nano = edu_mstdata(0).first_year_money + edu_mstdata(0).send_money + (edu_mstdata(0).next_year_money + edu_mstdata(0).send_money) * (edu_mstdata(0).school_age - 1)
                        season = Math.Ceiling(college_total * (edu_mstdata(0).first_year_money + edu_mstdata(0).send_money) / limit_nano)
                        season2 = Math.Ceiling(college_total * (edu_mstdata(0).next_year_money + edu_mstdata(0).send_money) / limit_nano)
                    Else
                        limit_nano = edu_mstdata(0).first_year_money + (edu_mstdata(0).next_year_money * (edu_mstdata(0).school_age - 1))
                        season = Math.Ceiling(college_total * edu_mstdata(0).first_year_money / limit_nano)
                        season2 = Math.Ceiling(college_total * edu_mstdata(0).next_year_money / limit_nano)
                    End If
                End If
            End If
            ' Year offset used as the exponent. It starts at 0 for the first slot that receives
            ' money and rises by 1 for each later slot that is filled.
            Dim up_sel As Double = 0
            ' Each grade branch leaves the slots before the current grade at 0 and fills the
            ' current slot onward with season2, starting at offset 0. Slots 3 and 4 need
            ' school_age of at least 3 and 4. Slots 5 and 6 are filled only when school_age is at
            ' least 6. Any slot no branch touches keeps its declared 0.
            If eme_chi_edu_tbl3_8data(0).sch_status_grade = 6 Then
                plandan1_val_year8_1_8 = 0
                plandan1_updeteval_year8_1_8 = 0
                plandan1_val_year8_2_8 = 0
                plandan1_updeteval_year8_2_8 = 0
                If edu_mstdata(0).school_age >= 3 Then
                    plandan1_val_year8_3_8 = 0
                    plandan1_updeteval_year8_3_8 = 0
                End If
                If edu_mstdata(0).school_age >= 4 Then
                    plandan1_val_year8_4_8 = 0
                    plandan1_updeteval_year8_4_8 = 0
                End If
                ' For grade 6 only slot 6 receives money, at offset 0, and only when the master's
                ' school_age is 6 or more.
                If edu_mstdata(0).school_age >= 6 Then
                    plandan1_val_year8_5_8 = 0
                    plandan1_updeteval_year8_5_8 = 0
                    up_sel = up_sel
                    plandan1_val_year8_6_8 = season2
                    plandan1_updeteval_year8_6_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
            End If
            If eme_chi_edu_tbl3_8data(0).sch_status_grade = 5 Then
                plandan1_val_year8_1_8 = 0
                plandan1_updeteval_year8_1_8 = 0
                plandan1_val_year8_2_8 = 0
                plandan1_updeteval_year8_2_8 = 0
                If edu_mstdata(0).school_age >= 3 Then
                    plandan1_val_year8_3_8 = 0
                    plandan1_updeteval_year8_3_8 = 0
                End If
                If edu_mstdata(0).school_age >= 4 Then
                    plandan1_val_year8_4_8 = 0
                    plandan1_updeteval_year8_4_8 = 0
                End If
                ' For grade 5, slots 5 and 6 get season2 at offsets 0 and 1. With a school_age
                ' below 6, every slot stays 0.
                If edu_mstdata(0).school_age >= 6 Then '2020/04/18mod
                    up_sel = up_sel
                    plandan1_val_year8_5_8 = season2
                    plandan1_updeteval_year8_5_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                    up_sel = up_sel + 1
                    plandan1_val_year8_6_8 = season2
                    plandan1_updeteval_year8_6_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
            End If
            If eme_chi_edu_tbl3_8data(0).sch_status_grade = 4 Then
                plandan1_val_year8_1_8 = 0
                plandan1_updeteval_year8_1_8 = 0
                plandan1_val_year8_2_8 = 0
                plandan1_updeteval_year8_2_8 = 0
                If edu_mstdata(0).school_age >= 3 Then
                    plandan1_val_year8_3_8 = 0
                    plandan1_updeteval_year8_3_8 = 0
                End If
                ' Example: with grade 4, school_age 4, season2 1,000,000 and education_up_per 2,
                ' slot 4 becomes 1,000,000 and slots 5 and 6 stay 0.
                If edu_mstdata(0).school_age >= 4 Then
                    up_sel = up_sel
                    plandan1_val_year8_4_8 = season2
                    plandan1_updeteval_year8_4_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 6 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_5_8 = season2
                    plandan1_updeteval_year8_5_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                    up_sel = up_sel + 1
                    plandan1_val_year8_6_8 = season2
                    plandan1_updeteval_year8_6_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
            End If
            If eme_chi_edu_tbl3_8data(0).sch_status_grade = 3 Then
                plandan1_val_year8_1_8 = 0
                plandan1_updeteval_year8_1_8 = 0
                plandan1_val_year8_2_8 = 0
                plandan1_updeteval_year8_2_8 = 0
                ' Example: with grade 3, school_age 4, season2 1,000,000 and rate 2, slot 3 is
                ' 1,000,000 and slot 4 is 1,020,000. Only a school_age of 6 fills slots 5 and 6,
                ' at 1,040,400 and 1,061,208.
                If edu_mstdata(0).school_age >= 3 Then
                    up_sel = up_sel
                    plandan1_val_year8_3_8 = season2
                    plandan1_updeteval_year8_3_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 4 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_4_8 = season2
                    plandan1_updeteval_year8_4_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 6 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_5_8 = season2
                    plandan1_updeteval_year8_5_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                    up_sel = up_sel + 1
                    plandan1_val_year8_6_8 = season2
                    plandan1_updeteval_year8_6_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
            End If
            If eme_chi_edu_tbl3_8data(0).sch_status_grade = 2 Then
                plandan1_val_year8_1_8 = 0
                plandan1_updeteval_year8_1_8 = 0
                ' For grade 2, slot 2 always receives season2 at offset 0, and later slots follow
                ' as school_age allows.
                up_sel = up_sel
                plandan1_val_year8_2_8 = season2
                plandan1_updeteval_year8_2_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                If edu_mstdata(0).school_age >= 3 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_3_8 = season2
                    plandan1_updeteval_year8_3_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 4 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_4_8 = season2
                    plandan1_updeteval_year8_4_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 6 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_5_8 = season2
                    plandan1_updeteval_year8_5_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                    up_sel = up_sel + 1
                    plandan1_val_year8_6_8 = season2
                    plandan1_updeteval_year8_6_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
            End If
            ' Grade 1 is the only grade branch that uses season: slot 1 takes the first-year
            ' amount at offset 0 and later slots take season2.
            If eme_chi_edu_tbl3_8data(0).sch_status_grade = 1 Then '2020/04/22
                up_sel = up_sel
                plandan1_val_year8_1_8 = season
                plandan1_updeteval_year8_1_8 = (1 + (education_up_per / 100)) ^ up_sel * season
                up_sel = up_sel + 1
                plandan1_val_year8_2_8 = season2
                plandan1_updeteval_year8_2_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                If edu_mstdata(0).school_age >= 3 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_3_8 = season2
                    plandan1_updeteval_year8_3_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 4 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_4_8 = season2
                    plandan1_updeteval_year8_4_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 6 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_5_8 = season2
                    plandan1_updeteval_year8_5_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                    up_sel = up_sel + 1
                    plandan1_val_year8_6_8 = season2
                    plandan1_updeteval_year8_6_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
            End If
            ' This branch runs after the grade branches and overwrites every slot they set. A
            ' child with no school status or still in kindergarten, elementary, middle or high
            ' school therefore always gets the pre-university schedule, so keep it last.
            If eme_chi_edu_tbl3_8data(0).sch_status_mno = "" Or eme_chi_edu_tbl3_8data(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_8data(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl3_8data(0).sch_status_mno = "中学校" Or eme_chi_edu_tbl3_8data(0).sch_status_mno = "高校" Then '2020/04/27mod
                ' Holds the whole-year difference between the base year and the birth year,
                ' adjusted so that a year runs from 2 April to 1 April. When the birthday is null
                ' it starts at 0 and only the base-date adjustment applies.
                Dim month_no As Double
                If Not fam_stru_tbl2data(0).Isfam_birthdayNull Then
                    Dim baby_birth_day As String '赤ちゃんの生年月日
                    baby_birth_day = fam_stru_tbl2data(0).fam_birthday
                    Dim split_baby_birth_day() As String
                    split_baby_birth_day = Split(baby_birth_day, "/")
                    month_no = CDbl(split_base_date(0)) - CDbl(split_baby_birth_day(0))
                    ' A birthday from January to March, or exactly on 1 April, adds one. Because
                    ' And binds tighter than Or, this reads as (month 4 and day 1) or month below
                    ' 4.
                    If CDbl(split_baby_birth_day(1)) = 4 And CDbl(split_baby_birth_day(2)) = 1 Or CDbl(split_baby_birth_day(1)) < 4 Then
                        month_no = month_no + 1 '2020/05/27add
                    End If
                End If
                ' A base date from January to 1 April takes one away, so both dates are measured
                ' against the same April boundary. Example: a May birthday, a June base date and
                ' years 14 apart give month_no 14 with no adjustment.
                If CDbl(split_base_date(1)) = 4 And CDbl(split_base_date(2)) = 1 Or CDbl(split_base_date(1)) < 4 Then
                    month_no = month_no - 1
                End If

                Dim chg_year_sel_no As Integer
                ' The exponent for slot 1 is 19 minus month_no. With month_no 14, slot 1 is
                ' compounded five times and each later slot once more. If the birthday is null,
                ' the exponent becomes 19 or 20.
                chg_year_sel_no = 19 - month_no '2020/05/11add 1の算出

                ' Unlike the grade branches, the offset here starts at chg_year_sel_no rather than
                ' 0, so every slot carries the growth of the years before slot 1.
                up_sel = chg_year_sel_no
                plandan1_val_year8_1_8 = season
                plandan1_updeteval_year8_1_8 = (1 + (education_up_per / 100)) ^ up_sel * season
                up_sel = up_sel + 1
                plandan1_val_year8_2_8 = season2
                plandan1_updeteval_year8_2_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                If edu_mstdata(0).school_age >= 3 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_3_8 = season2
                    plandan1_updeteval_year8_3_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 4 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_4_8 = season2
                    plandan1_updeteval_year8_4_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
                If edu_mstdata(0).school_age >= 6 Then
                    up_sel = up_sel + 1
                    plandan1_val_year8_5_8 = season2
                    plandan1_updeteval_year8_5_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                    up_sel = up_sel + 1
                    plandan1_val_year8_6_8 = season2
                    plandan1_updeteval_year8_6_8 = (1 + (education_up_per / 100)) ^ up_sel * season2
                End If
            End If

            ' Saves the six plain and six increased amounts as Decimals, keyed by family, pattern,
            ' emergency_pat_no and child_edu_no. This must happen before the read below, or the
            ' sums would miss the new values.
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(CDec(plandan1_val_year8_1_8), CDec(plandan1_val_year8_2_8), CDec(plandan1_val_year8_3_8), CDec(plandan1_val_year8_4_8), CDec(plandan1_val_year8_5_8), CDec(plandan1_val_year8_6_8), CDec(plandan1_updeteval_year8_1_8), CDec(plandan1_updeteval_year8_2_8), CDec(plandan1_updeteval_year8_3_8), CDec(plandan1_updeteval_year8_4_8), CDec(plandan1_updeteval_year8_5_8), CDec(plandan1_updeteval_year8_6_8), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3_8data(0).emergency_pat_no, eme_chi_edu_tbl3_8data(0).child_edu_no) '2020/04/27mod

            ' Reads the stored rows with the current keys and the fixed arguments 8 and 3, then
            ' sums every school stage from them.
            Dim data_view = Eme_chi_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 8, 3) '将来作成ずみのデータ
            Dim all_count As Double '年額
            Dim all_updeteval_count As Double '子供の教育費合計1,学校以外の生活費合計
            If data_view.Rows.Count > 0 Then
                ' Each pass assigns rather than adds, so when several rows return, only the last
                ' row's sums are kept.
                For i As Integer = 0 To data_view.Rows.Count - 1
                    all_count = data_view(i).kind_school_val + data_view(i).ele_school_val + data_view(i).mid_school_val + data_view(i).high_school_val + data_view(i).univ_school_val
                    ' Only the increased total is rounded, to whole units with halves away from
                    ' zero. The plain total keeps any fraction.
                    all_updeteval_count = Math.Round(CDec(data_view(i).kind1_upval) + CDec(data_view(i).kind2_upval) + CDec(data_view(i).kind3_upval) + CDec(data_view(i).kind4_upval) + CDec(data_view(i).kind5_upval) + CDec(data_view(i).kind6_upval) + CDec(data_view(i).ele1_upval) + CDec(data_view(i).ele2_upval) + CDec(data_view(i).ele3_upval) + CDec(data_view(i).ele4_upval) + CDec(data_view(i).ele5_upval) + CDec(data_view(i).ele6_upval) + CDec(data_view(i).mid1_upval) + CDec(data_view(i).mid2_upval) + CDec(data_view(i).mid3_upval) + CDec(data_view(i).high1_upval) + CDec(data_view(i).high2_upval) + CDec(data_view(i).high3_upval) + CDec(data_view(i).uni1_upval) + CDec(data_view(i).uni2_upval) + CDec(data_view(i).uni3_upval) + CDec(data_view(i).uni4_upval) + CDec(data_view(i).uni5_upval) + CDec(data_view(i).uni6_upval), 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' When no rows came back, both totals are still 0, and 0 is shown and saved.
            Me.maininc_chi_edu_all_val_label8.Text = all_count
            Me.maininc_chi_edu_all_upval_label8.Text = all_updeteval_count
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(all_count), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3_8data(0).emergency_pat_no, eme_chi_edu_tbl3_8data(0).child_edu_no) '2020/04/27mod
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(all_updeteval_count), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), eme_chi_edu_tbl3_8data(0).emergency_pat_no, eme_chi_edu_tbl3_8data(0).child_edu_no) '2020/04/27mod

            ' cals gets the form's two key boxes before maininc_chi_edu_all_cal runs, so those
            ' must be set first.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

    Private Sub maininc_child_mar_datalist_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles maininc_child_mar_datalist.CellBeginEdit
        ' Refuses editing on row index 6 or later once the grid shows seven or more rows, counting
        ' the new-row line. The message says at most six entries can be registered.
        If maininc_child_mar_datalist.RowCount >= 7 And e.RowIndex >= 6 Then
            MessageBox.Show("本人就労不能の場合のお子様への援助情報は6件までしか登録できません。")
            e.Cancel = True
        End If
    End Sub

    Private Sub maininc_child_mar_datalist_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_child_mar_datalist.CellEndEdit
        ' Commits the edit and refills the grid's table before reading cell values, so the
        ' calculations below use the saved data.
        Me.Emechimartbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        '2019/02/06参照先を変更
        Me.Eme_chi_mar_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl2, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim tmp_gridview As DataGridView = DirectCast(sender, DataGridView)
        Dim hopeaidage As Integer
        ' The aid year is recomputed only when the member or aid-age column changes, and only when
        ' both cells 0 and 1 hold values.
        If (tmp_gridview.Columns(e.ColumnIndex).Name = "mainincchildmar_fsno_colum" Or tmp_gridview.Columns(e.ColumnIndex).Name = "mainincchildmar_hopeaidage_colum") Then
            If Not IsDBNull(tmp_gridview.Item(0, e.RowIndex).Value) And Not IsDBNull(tmp_gridview.Item(1, e.RowIndex).Value) Then '2019/02/04turika2020/05/06
                ' Passes the member from cell 0, a fixed 0 and the age from cell 1 to
                ' family_age_status. Its result, converted to Integer, is saved with
                ' hope_aid_year_up, keyed by the plan, the fixed 3 and the value in cell 8.
                hopeaidage = CInt(family_age_status(CStr(tmp_gridview.Item(0, e.RowIndex).Value), 0, CDbl(tmp_gridview.Item(1, e.RowIndex).Value)))
                Me.Eme_chi_mar_tblTableAdapter.hope_aid_year_up(hopeaidage, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 3, tmp_gridview.Item(8, e.RowIndex).Value) '2020/06/19mod
                ' Refills the table again so the grid shows the aid year just written.
                Me.Eme_chi_mar_tbl2TableAdapter.Fill(Me.MoneyDataSet.eme_chi_mar_tbl2, CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
            End If
        End If
        ' The total is recomputed when the member, aid-age or aid-amount column changes, which
        ' also covers the aid year updated just above.
        If (tmp_gridview.Columns(e.ColumnIndex).Name = "mainincchildmar_fsno_colum" Or tmp_gridview.Columns(e.ColumnIndex).Name = "mainincchildmar_hopeaidage_colum" Or tmp_gridview.Columns(e.ColumnIndex).Name = "mainincchildmar_hopeaidval_colum") Then '2020/06/09add
            Dim fam_pat_tbldata = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
            Dim year As Double
            Dim split_base_date() As String '基準日付年月日分割
            split_base_date = Split(fam_pat_tbldata(0).base_date, "/")
            Dim vw_eme_chi_mar_tbl2d = Eme_chi_mar_tbl2TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
            Dim up_all_vl As Double
            If vw_eme_chi_mar_tbl2d.Rows.Count > 0 Then
                For i As Integer = 0 To vw_eme_chi_mar_tbl2d.Rows.Count - 1
                    ' Entries missing a member, an aid age or an aid amount are left out of the
                    ' total.
                    If Not vw_eme_chi_mar_tbl2d(i).Ischild_mar_fs_noNull And Not vw_eme_chi_mar_tbl2d(i).Ishope_aid_ageNull And Not vw_eme_chi_mar_tbl2d(i).Ishope_aid_valNull Then
                        year = CDbl(family_age_status(vw_eme_chi_mar_tbl2d(i).child_mar_fs_no, 0, vw_eme_chi_mar_tbl2d(i).hope_aid_age))
                        ' Only entries whose computed year is on or after the base year count.
                        ' Example: with base year Y, entries for years Y - 1 and Y + 3 with
                        ' amounts 500 and 800 give a total of 800.
                        If year >= CDbl(split_base_date(0)) Then
                            up_all_vl = up_all_vl + vw_eme_chi_mar_tbl2d(i).hope_aid_val
                        End If
                    End If
                Next
            End If
            ' The label and the stored help_all_up value receive the same rounded figure, with
            ' halves away from zero.
            Me.maininc_child_mar_all.Text = Math.Round(up_all_vl, 0, MidpointRounding.AwayFromZero)
            Me.Emergency_pat_tbl2TableAdapter.help_all_up(Math.Round(up_all_vl, 0, MidpointRounding.AwayFromZero), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        End If
    End Sub

    ''' <summary>
    ''' New rows get the current plan keys and the fixed pattern 3, the same 3 passed to
    ''' hope_aid_year_up, so the new rows fall within the filtered data.
    ''' </summary>
    Private Sub maininc_child_mar_datalist_DefaultValuesNeeded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles maininc_child_mar_datalist.DefaultValuesNeeded
        e.Row.Cells("mainincchildmar_family_no_colum").Value = Me.plan_sel_family_no.Text
        e.Row.Cells("mainincchildmar_fami_pat_no_colum").Value = Me.sel_fami_pat_no.Text
        e.Row.Cells("mainincchildmar_emergency_pat_no_colum").Value = 3
    End Sub

    Private Sub maininc_child_mar_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles maininc_child_mar_datalist.CellEnter
        ' The grid and columns 1 to 3 go to obj.RSet on every cell entry. Column 0 then takes
        ' hiragana input, and columns 1 to 3 turn the IME off; any other column leaves the mode as
        ' it was.
        Dim ime_cols() As Integer = {1, 2, 3}
        obj.RSet(Me.maininc_child_mar_datalist, ime_cols)
        Select Case e.ColumnIndex
            Case 0
                Me.maininc_child_mar_datalist.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Case 1
                Me.maininc_child_mar_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 2
                Me.maininc_child_mar_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
            Case 3
                Me.maininc_child_mar_datalist.ImeMode = System.Windows.Forms.ImeMode.Disable
        End Select
    End Sub

End Class
