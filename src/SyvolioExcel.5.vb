' Builds one worksheet of a year-by-year household cash-flow projection for the selected family
' and pattern. The single method reads many typed tables through the form's table adapters and
' writes values into fixed worksheet rows. On most rows column 5 holds a growth rate as a
' fraction, and year offset k (year minus now_year) goes to column k + 6. Yearly income gathers in
' fit_inc_ti0 and yearly outgo in fit_inc_ti1t, mostly from adapters called with a 3 argument. A
' second pass over the tables without the eme_ prefix builds all_income_t4 and all_income_t5,
' which drive the ① asset balance. Suffix sums, running totals taken from the last year back to
' each year, turn yearly figures into remaining-period totals, while asset pools ① to ④ roll
' forward year by year; all arrays are local, so each must be filled before the sums and balances
' that read it.
Imports Microsoft.VisualBasic

Imports Excel = Microsoft.Office.Interop.Excel
Imports System
Imports Microsoft.Office.Interop
Imports System.Windows.Forms

Partial Public Class SyvolioExcel

    ''' <summary>
    ''' Mee supplies every table adapter and family_age_status_r, and xlSheet receives every written
    ''' value. Each query is keyed by the family number and pattern number, converted with CInt from
    ''' text, so empty or non-numeric text makes CInt throw at the first query, before any cell is
    ''' written.
    ''' </summary>
    Public Sub CFsubD1(ByVal Mee As Form1, ByVal xlSheet As Excel.Worksheet)


        ' Item(0) is read with no row check, so the family/pattern pair must have a fam_pat_tbl
        ' row. base_date is split on "/", and only the first part is used; it becomes now_year,
        ' the base year that maps to offset 0 and column 6.
        Dim fam_pat_tbProcess As moneyDataSet.fam_pat_tblDataTable = (Mee.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))
        Dim S_base_date As String() = Split(fam_pat_tbProcess(0).base_date, "/")
        Dim now_year As Double = CDbl(S_base_date(0))
        ' end_year bounds every year loop and every ranged query below. N = end_year − now_year is
        ' the last offset those loops reach. The arrays have 100 slots and the suffix sums read
        ' index N + 1, so N has to stay at 98 or less.
        Dim end_year As Double = CDbl(Mee.family_age_status_r("本人", 100))
        Dim st_ageget As Double = end_year - now_year
        Dim head_age As Integer = 1
        ' yy_fit_sp_t and b_age03 are scratch variables reused by nearly every loop. b_age03 is
        ' usually the array offset (year − now_year), and yy_fit_sp_t usually the worksheet column
        ' (offset + 6). Some loops instead use yy_fit_sp_t as a reversed array index or as an
        ' age-based offset, so read each loop's own assignment.
        Dim yy_fit_sp_t As Integer
        Dim b_age03 As Integer

        ' Row 5 labels only 60 year columns (6 to 65). The data loops below write up to column N +
        ' 6 or 106 − head_age, whichever range they use.
        For isp11_t As Integer = 0 To 59
            xlSheet.Cells(5, isp11_t + 6) = now_year + isp11_t
        Next

        Dim husband As String = ""
        Dim wife As String = ""
        ' The family rows supply the names for rows 7–12 and the two names used as person filters
        ' in the pension queries. When no 本人 or 配偶者 row has a name, husband or wife stays "" and
        ' is still passed to sum_val2 as the filter.
        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = (Mee.Fam_stru_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))

        If fam_stru_tbl.Rows.Count > 0 Then
            Dim i_fam_stru_21 As Integer

            ' Only the first six family rows are shown, because rows 7 to 12 are the available
            ' slots; any further rows are ignored here.
            If fam_stru_tbl.Rows.Count > 6 Then
                i_fam_stru_21 = 6
            Else
                i_fam_stru_21 = fam_stru_tbl.Rows.Count
            End If

            For f1_1 As Integer = 0 To i_fam_stru_21 - 1
                If Not fam_stru_tbl.Item(f1_1).Isfam_nameNull Then
                    xlSheet.Cells(f1_1 + 7, 1) = fam_stru_tbl.Item(f1_1).fam_name

                    If Not fam_stru_tbl.Item(f1_1).Isrelation_mnoNull Then
                        If fam_stru_tbl.Item(f1_1).relation_mno = "本人" Then
                            husband = fam_stru_tbl.Item(f1_1).fam_name
                        ElseIf fam_stru_tbl.Item(f1_1).relation_mno = "配偶者" Then
                            wife = fam_stru_tbl.Item(f1_1).fam_name
                        End If
                    End If
                End If
                If Not fam_stru_tbl.Item(f1_1).IsageNull Then
                    xlSheet.Cells(f1_1 + 7, 6) = fam_stru_tbl.Item(f1_1).age
                    ' A row with no name and age 0 has the age it just wrote blanked again, so
                    ' such a row shows neither a name nor a 0.
                    If fam_stru_tbl.Item(f1_1).Isfam_nameNull And fam_stru_tbl.Item(f1_1).age = 0 Then
                        xlSheet.Cells(f1_1 + 7, 6) = ""
                    End If
                    If Not fam_stru_tbl.Item(f1_1).Isrelation_mnoNull Then
                        If fam_stru_tbl.Item(f1_1).relation_mno = "本人" Then
                            ' head_age stays 1 when no head row has an age.
                            head_age = fam_stru_tbl.Item(f1_1).age
                        End If
                    End If
                End If
            Next
        End If
        obj.ds(fam_stru_tbl, fam_pat_tbProcess, 0, "fam_name 様", "pat_name パターン（本人が就労不能プラン）", xlSheet, 1, 2)
        ' Loops written as base_age − base_age To l_t − base_age run over offsets 0 to 100 −
        ' head_age. For a head aged 40 that is 0 to 60, so offset k corresponds to the head's age
        ' 40 + k, up to 100.
        Dim base_age As Integer = head_age
        Dim l_t As Integer = 100

        ' fit_inc_ti0 collects each offset's income: spouse salary, both spouses' public pensions,
        ' 企業年金, 私的年金, the interest rows and the two other income tables. New Double arrays start
        ' at 0, so an offset no table touches contributes 0 to every sum built from them.
        Dim fit_inc_ti0 As Double() = New Double(99) {}
        Dim data1_inc_t22 As Double() = New Double(99) {}
        Dim re_interd_y01_t As Double() = New Double(99) {}
        Dim data1_inc_t21 As Double() = New Double(99) {}
        Dim fit_inc_1data_t As Double() = New Double(99) {}
        Dim fit_inc_flg00_t As Double() = New Double(99) {}
        Dim all_income_t As moneyDataSet.all_income_tblDataTable = (Mee.All_income_tblTableAdapter.GetDataBy11(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "本人給与・事業収入(1)"))

        If all_income_t.Rows.Count > 0 Then
            ' The /100 turns a stored percentage such as 2 into 0.02 for the rate cell. The cell
            ' is skipped when the income row is missing, and the same pattern repeats for every
            ' rate cell below.
            xlSheet.Cells(15, 5) = all_income_t.Item(0).growth_rate / 100
        End If
        Dim all_income_year_t As moneyDataSet.all_incomeyear_tblDataTable = (Mee.All_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        ' For every year the head-salary query returns, row 15 is set to 0, and nothing is added
        ' to fit_inc_ti0. The head's salary therefore stays out of this projection, while its
        ' growth rate is still shown in column 5.
        For isp13_t As Integer = 0 To all_income_year_t.Rows.Count - 1
            yy_fit_sp_t = all_income_year_t.Item(isp13_t).year - now_year + 6
            xlSheet.Cells(15, yy_fit_sp_t) = 0
        Next
        Dim all_income_t11 As moneyDataSet.all_income_tblDataTable = (Mee.All_income_tblTableAdapter.GetDataBy11(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "配偶者給与・事業収入(1)"))


        If all_income_t11.Rows.Count > 0 Then
            xlSheet.Cells(16, 5) = all_income_t11.Item(0).growth_rate / 100
        End If
        Dim all_income_year_t11 As moneyDataSet.all_incomeyear_tblDataTable = (Mee.All_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        ' The spouse's salary is both written to row 16 and added with +=, so two rows for the
        ' same year add up in fit_inc_ti0. The cell, though, shows only the last row written.
        For isp13_t As Integer = 0 To all_income_year_t11.Rows.Count - 1
            yy_fit_sp_t = all_income_year_t11.Item(isp13_t).year - now_year + 6
            b_age03 = all_income_year_t11.Item(isp13_t).year - now_year
            xlSheet.Cells(16, yy_fit_sp_t) = all_income_year_t11.Item(isp13_t).values
            fit_inc_ti0(b_age03) = fit_inc_ti0(b_age03) + all_income_year_t11.Item(isp13_t).values
        Next
        Dim increase_budget_in_t As moneyDataSet.increase_budget_in_tblDataTable = (Mee.Increase_budget_in_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))

        Dim fit_inc_ti1h1 As Double() = New Double(99) {}
        Dim fit_inc_ti1w1 As Double() = New Double(99) {}
        Dim fit_inc_ti1h0 As Double() = New Double(99) {}
        Dim fit_inc_ti1h3 As Double() = New Double(99) {}
        Dim fit_inc_ti1w3 As Double() = New Double(99) {}
        Dim fit_inc_ti1w0 As Double() = New Double(99) {}
        Dim fit_inc_ti1a0 As Double() = New Double(99) {}
        ' The four sum_val2 queries split public pensions by kind (基礎年金 or 厚生年金) and by person
        ' (husband or wife name). Each loop assigns rather than adds, so a second row for the same
        ' year replaces the first.
        Dim oth_income_year_t1 As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "基礎年金", CInt(now_year), CInt(end_year), husband))

        If increase_budget_in_t.Rows.Count > 0 Then
            xlSheet.Cells(17, 5) = increase_budget_in_t.Item(0).oth_inc_up_per1 / 100
        End If

        For isp13_t As Integer = 0 To oth_income_year_t1.Rows.Count - 1
            b_age03 = oth_income_year_t1.Item(isp13_t).year - now_year
            fit_inc_ti1h1(b_age03) = oth_income_year_t1.Item(isp13_t).values
        Next

        Dim oth_income_year_t3 As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "厚生年金", CInt(now_year), CInt(end_year), husband))

        For isp13_t As Integer = 0 To oth_income_year_t3.Rows.Count - 1
            b_age03 = oth_income_year_t3.Item(isp13_t).year - now_year
            fit_inc_ti1h3(b_age03) = oth_income_year_t3.Item(isp13_t).values
        Next
        Dim oth_income_year_t4 As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "基礎年金", CInt(now_year), CInt(end_year), wife))

        For isp13_t As Integer = 0 To oth_income_year_t4.Rows.Count - 1
            b_age03 = oth_income_year_t4.Item(isp13_t).year - now_year
            fit_inc_ti1w1(b_age03) = oth_income_year_t4.Item(isp13_t).values
        Next
        Dim oth_income_year_t5 As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "厚生年金", CInt(now_year), CInt(end_year), wife))

        For isp13_t As Integer = 0 To oth_income_year_t5.Rows.Count - 1
            b_age03 = oth_income_year_t5.Item(isp13_t).year - now_year
            fit_inc_ti1w3(b_age03) = oth_income_year_t5.Item(isp13_t).values
        Next
        ' Three amounts per year come from the same surpen rows, each divided by 10000 before use.
        ' For example, dis_base_pension 800000 with dis_base_child 200000 gives fit_inc_ti1h0 =
        ' 100. These amounts reach the sheet only through row 18.
        Dim Surpen_fai_year_t As moneyDataSet.surpen_faiyear_tblDataTable = (Mee.Surpen_faiyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year), 1))

        For isp13_t As Integer = 0 To Surpen_fai_year_t.Rows.Count - 1
            b_age03 = Surpen_fai_year_t.Item(isp13_t).year - now_year
            fit_inc_ti1h0(b_age03) = (Surpen_fai_year_t.Item(isp13_t).dis_base_pension + Surpen_fai_year_t.Item(isp13_t).dis_base_child) / 10000
            fit_inc_ti1w0(b_age03) = Surpen_fai_year_t.Item(isp13_t).dis_emp_pension / 10000
            fit_inc_ti1a0(b_age03) = Surpen_fai_year_t.Item(isp13_t).dis_add_pension / 10000
        Next

        Dim fit_inc_ti20 As Double() = New Double(99) {}

        ' For each offset, test_zh is the head's two pensions and test_zw both spouses' four
        ' pensions. For example, h1 = 78, h3 = 120, w1 = 78 and w3 = 0 give test_zh = 198 and
        ' test_zw = 276.
        For i_pz_t As Integer = base_age - base_age To l_t - base_age
            yy_fit_sp_t = i_pz_t + 6
            Dim test_zh As Double = fit_inc_ti1h1(i_pz_t) + fit_inc_ti1h3(i_pz_t)
            Dim test_zw As Double = fit_inc_ti1h1(i_pz_t) + fit_inc_ti1w1(i_pz_t) + fit_inc_ti1h3(i_pz_t) + fit_inc_ti1w3(i_pz_t)
            Dim test_zowf As Double = fit_inc_ti1h0(i_pz_t) + fit_inc_ti1w0(i_pz_t) + fit_inc_ti1a0(i_pz_t)
            Dim test_zokane As Double

            ' The three dis_ amounts appear on row 18 only in years where the head has no pension
            ' (test_zh = 0). With h1 = h3 = 0 and amounts 100, 50 and 20, row 18 shows 170; once
            ' the head's pension starts, row 18 shows 0.
            If test_zh > 0 Then
                test_zokane = 0
            Else
                test_zokane = test_zowf
            End If

            xlSheet.Cells(17, yy_fit_sp_t) = test_zw

            ' fit_inc_ti20 keeps only the head's pensions for the suffix sum below. fit_inc_ti0
            ' gets both spouses' pensions, and test_zokane is added to no total.
            fit_inc_ti20(i_pz_t) = fit_inc_ti20(i_pz_t) + test_zh
            fit_inc_ti0(i_pz_t) = fit_inc_ti0(i_pz_t) + test_zw
            xlSheet.Cells(18, yy_fit_sp_t) = test_zokane
        Next
        Dim fit_inc_s1_t As Double() = New Double(99) {}

        ' Walking the years forward while the index runs N down to 0 builds a suffix sum:
        ' fit_inc_s1_t(i) is the sum of fit_inc_ti20 from i to N. For ti20 = 0, 0, 198, 198 with N
        ' = 3, s1 becomes 396, 396, 396, 198. Index N + 1 is read once and is still 0.
        For isp27_t As Double = now_year To end_year
            yy_fit_sp_t = end_year - isp27_t
            fit_inc_s1_t(yy_fit_sp_t) = fit_inc_s1_t(yy_fit_sp_t + 1) + fit_inc_ti20(yy_fit_sp_t)
        Next
        Dim fit_inc_s2_t1 As Double() = New Double(99) {}
        ' The 2-D arrays are indexed (row offset r, column offset c), and only cells with c ≥ r
        ' are filled. The 101 × 101 size covers offsets 0 to 100.
        Dim fit_inc_ti3w5 As Double(,) = New Double(100, 100) {}
        Dim fit_inc_ti3h5 As Double(,) = New Double(100, 100) {}
        Dim fit_inc_ti3h5g1 As Double(,) = New Double(100, 100) {}
        Dim fit_inc_ti3w5g2 As Double(,) = New Double(100, 100) {}
        Dim ti_a55g4 As Double() = New Double(99) {}
        Dim ti_a55g3 As Double() = New Double(99) {}
        Dim ti_a55g5 As Double() = New Double(99) {}
        Dim ti_a55g6 As Double() = New Double(99) {}
        ' Only Item(0) of the disurv master is read, and every dis_ rate and amount in the block
        ' below comes from that one row, so the table must hold one.
        Dim fit_inc_t07h_t As moneyDataSet.disurv_mstDataTable = (Mee.Disurv_mstTableAdapter.GetData)
        Dim Surpen_fai_year_t1 As moneyDataSet.surpen_faiyear_tblDataTable = (Mee.Surpen_faiyear_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))
        Dim Surpen_fai_year_t2 As moneyDataSet.surpen_fai_tblDataTable = (Mee.Surpen_fai_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))
        Dim Surpen_fai_year_t3 As moneyDataSet.surpen_fai_tbl1DataTable = (Mee.Surpen_fai_tbl1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))
        ' These are year values compared with year loop variables. ti8ageb equals now_year and
        ' ti8start equals end_year, ti8enda is the head's year passed as 64, ti8agew the spouse's
        ' year, and each child has a start year (0) and an end year (18) from family_age_status_r.
        Dim fit_inc_ti8ageb As Double = CDbl(S_base_date(0))
        Dim fit_inc_ti8start As Double = CDbl(Mee.family_age_status_r("本人", 100))
        Dim fit_inc_ti8enda As Double = CDbl(Mee.family_age_status_r("本人", 64))
        Dim fit_inc_ti8agew As Double = CDbl(Mee.family_age_status_r("配偶者", 100))
        Dim fit_inc_ti8ageo1 As Double = CDbl(Mee.family_age_status_r("子供１", 0))
        Dim fit_inc_ti8enda1 As Double = CDbl(Mee.family_age_status_r("子供１", 18))
        Dim fit_inc_ti8ageo2 As Double = CDbl(Mee.family_age_status_r("子供２", 0))
        Dim fit_inc_ti8enda2 As Double = CDbl(Mee.family_age_status_r("子供２", 18))
        Dim fit_inc_ti8ageo3 As Double = CDbl(Mee.family_age_status_r("子供３", 0))
        Dim fit_inc_ti8enda3 As Double = CDbl(Mee.family_age_status_r("子供３", 18))
        Dim fit_inc_ti8ageo4 As Double = CDbl(Mee.family_age_status_r("子供４", 0))
        Dim fit_inc_ti8enda4 As Double = CDbl(Mee.family_age_status_r("子供４", 18))
        Dim fit_inc_ti8ageo5 As Double = CDbl(Mee.family_age_status_r("子供５", 0))
        Dim fit_inc_ti8enda5 As Double = CDbl(Mee.family_age_status_r("子供５", 18))
        Dim fit_inc_ti8ageo6 As Double = CDbl(Mee.family_age_status_r("子供６", 0))
        Dim fit_inc_ti8enda6 As Double = CDbl(Mee.family_age_status_r("子供６", 18))
        Dim fit_inc_ti8ageo7 As Double = CDbl(Mee.family_age_status_r("子供７", 0))
        Dim fit_inc_ti8enda7 As Double = CDbl(Mee.family_age_status_r("子供７", 18))
        Dim fit_inc_ti8ageo8 As Double = CDbl(Mee.family_age_status_r("子供８", 0))
        Dim fit_inc_ti8enda8 As Double = CDbl(Mee.family_age_status_r("子供８", 18))
        Dim test_h02 As Double
        Dim test_w02 As Double
        Dim ti_h05 As Double
        Dim ti_w05 As Double

        ' Item(0) must exist in surpen_fai_tbl. Each of the four fields falls back to 0 when null,
        ' and these four values are the only inputs besides master rates to the ti_a55g5 formula.
        If Not Surpen_fai_year_t2.Item(0).Ismon_ave_earnNull Then
            test_h02 = Surpen_fai_year_t2.Item(0).mon_ave_earn
        Else
            test_h02 = 0
        End If

        If Not Surpen_fai_year_t2.Item(0).Ismon_ave_earn2Null Then
            test_w02 = Surpen_fai_year_t2.Item(0).mon_ave_earn2
        Else
            test_w02 = 0
        End If

        If Not Surpen_fai_year_t2.Item(0).Isins_pension_ageNull Then
            ti_h05 = Surpen_fai_year_t2.Item(0).ins_pension_age
        Else
            ti_h05 = 0
        End If

        If Not Surpen_fai_year_t2.Item(0).Isins_pension_age2Null Then
            ti_w05 = Surpen_fai_year_t2.Item(0).ins_pension_age2
        Else
            ti_w05 = 0
        End If

        ' A child whose start year is before the base year is moved up to the base year, so the
        ' child's window never yields a negative offset. A start two years early becomes offset 0.
        If fit_inc_ti8ageb > fit_inc_ti8ageo1 Then
            fit_inc_ti8ageo1 = fit_inc_ti8ageb
        End If

        If fit_inc_ti8ageb > fit_inc_ti8ageo2 Then
            fit_inc_ti8ageo2 = fit_inc_ti8ageb
        End If

        If fit_inc_ti8ageb > fit_inc_ti8ageo3 Then
            fit_inc_ti8ageo3 = fit_inc_ti8ageb
        End If

        If fit_inc_ti8ageb > fit_inc_ti8ageo4 Then
            fit_inc_ti8ageo4 = fit_inc_ti8ageb
        End If

        If fit_inc_ti8ageb > fit_inc_ti8ageo5 Then
            fit_inc_ti8ageo5 = fit_inc_ti8ageb
        End If

        If fit_inc_ti8ageb > fit_inc_ti8ageo6 Then
            fit_inc_ti8ageo6 = fit_inc_ti8ageb
        End If

        If fit_inc_ti8ageb > fit_inc_ti8ageo7 Then
            fit_inc_ti8ageo7 = fit_inc_ti8ageb
        End If

        If fit_inc_ti8ageb > fit_inc_ti8ageo8 Then
            fit_inc_ti8ageo8 = fit_inc_ti8ageb
        End If

        ' For each row offset r and each child k, test_flg turns on when the child's window
        ' reaches column r and stays on. Every column c ≥ r inside the window then gets +1, so
        ' ti3w5(r, c) counts the children whose window covers both r and c. A window of offsets 2
        ' to 5 adds 1 to (3,3), (3,4) and (3,5), and nothing to row 7.
        For i_fit_1 As Double = fit_inc_ti8ageb To fit_inc_ti8start
            Dim i2_fit11 As Double = i_fit_1 - fit_inc_ti8ageb
            Dim test_flg2 As Integer = 0

            ' A child whose end year is before its start year, for example after the start is
            ' raised to the base year, makes this loop run zero times and adds nothing.
            For i_fit_11 As Double = fit_inc_ti8ageo1 To fit_inc_ti8enda1
                Dim i2_fit12 As Double = i_fit_11 - fit_inc_ti8ageb

                If i2_fit11 = i2_fit12 Then
                    test_flg2 = 1
                End If

                If test_flg2 = 1 Then
                    fit_inc_ti3w5(i2_fit11, i2_fit12) = fit_inc_ti3w5(i2_fit11, i2_fit12) + 1
                End If
            Next

            Dim test_flg3 As Integer = 0

            For i_fit_11 As Double = fit_inc_ti8ageo2 To fit_inc_ti8enda2
                Dim i2_fit12 As Double = i_fit_11 - fit_inc_ti8ageb

                If i2_fit11 = i2_fit12 Then
                    test_flg3 = 1
                End If

                If test_flg3 = 1 Then
                    fit_inc_ti3w5(i2_fit11, i2_fit12) = fit_inc_ti3w5(i2_fit11, i2_fit12) + 1
                End If
            Next

            Dim test_flg4 As Integer = 0

            For i_fit_11 As Double = fit_inc_ti8ageo3 To fit_inc_ti8enda3
                Dim i2_fit12 As Double = i_fit_11 - fit_inc_ti8ageb

                If i2_fit11 = i2_fit12 Then
                    test_flg4 = 1
                End If

                If test_flg4 = 1 Then
                    fit_inc_ti3w5(i2_fit11, i2_fit12) = fit_inc_ti3w5(i2_fit11, i2_fit12) + 1
                End If
            Next

            Dim test_flg5 As Integer = 0

            For i_fit_11 As Double = fit_inc_ti8ageo4 To fit_inc_ti8enda4
                Dim i2_fit12 As Double = i_fit_11 - fit_inc_ti8ageb

                If i2_fit11 = i2_fit12 Then
                    test_flg5 = 1
                End If

                If test_flg5 = 1 Then
                    fit_inc_ti3w5(i2_fit11, i2_fit12) = fit_inc_ti3w5(i2_fit11, i2_fit12) + 1
                End If
            Next

            Dim test_flg6 As Integer = 0

            For i_fit_11 As Double = fit_inc_ti8ageo5 To fit_inc_ti8enda5
                Dim i2_fit12 As Double = i_fit_11 - fit_inc_ti8ageb

                If i2_fit11 = i2_fit12 Then
                    test_flg6 = 1

                End If

                If test_flg6 = 1 Then
                    fit_inc_ti3w5(i2_fit11, i2_fit12) = fit_inc_ti3w5(i2_fit11, i2_fit12) + 1
                End If

            Next

            Dim test_flg61 As Integer = 0

            For i_fit_11 As Double = fit_inc_ti8ageo6 To fit_inc_ti8enda6
                Dim i2_fit12 As Double = i_fit_11 - fit_inc_ti8ageb

                If i2_fit11 = i2_fit12 Then
                    test_flg61 = 1
                End If

                If test_flg61 = 1 Then
                    fit_inc_ti3w5(i2_fit11, i2_fit12) = fit_inc_ti3w5(i2_fit11, i2_fit12) + 1
                End If
            Next

            Dim test_flg62 As Integer = 0

            For i_fit_11 As Double = fit_inc_ti8ageo7 To fit_inc_ti8enda7
                Dim i2_fit12 As Double = i_fit_11 - fit_inc_ti8ageb

                If i2_fit11 = i2_fit12 Then
                    test_flg62 = 1
                End If

                If test_flg62 = 1 Then
                    fit_inc_ti3w5(i2_fit11, i2_fit12) = fit_inc_ti3w5(i2_fit11, i2_fit12) + 1
                End If
            Next

            Dim test_flg63 As Integer = 0

            For i_fit_11 As Double = fit_inc_ti8ageo8 To fit_inc_ti8enda8
                Dim i2_fit12 As Double = i_fit_11 - fit_inc_ti8ageb

                If i2_fit11 = i2_fit12 Then
                    test_flg63 = 1
                End If

                If test_flg63 = 1 Then
                    fit_inc_ti3w5(i2_fit11, i2_fit12) = fit_inc_ti3w5(i2_fit11, i2_fit12) + 1
                End If
            Next
        Next

        ' Each row offset r builds fit_inc_s2_t1(r) from ti3h5(r, c) over columns c = r to N.
        ' fit_inc_ti21t is created fresh each row, while the ti_a55g arrays are shared and
        ' overwritten, holding only the current row's values.
        For i_fit_2 As Double = fit_inc_ti8ageb To fit_inc_ti8start
            Dim i2_fit21 As Double = i_fit_2 - fit_inc_ti8ageb
            Dim fit_inc_ti21t As Double() = New Double(99) {}
            Dim ti_ret_fit_t1 As Integer = 0

            ' Rows whose year is past ti8enda (the head's year for 64) skip the inner work and get
            ' fit_inc_s2_t1 = 0.
            If i_fit_2 <= fit_inc_ti8enda Then
                For i_fit_21 As Double = fit_inc_ti8ageb To fit_inc_ti8start
                    Dim i2_fit22 As Double = i_fit_21 - fit_inc_ti8ageb

                    If i2_fit21 = i2_fit22 Then
                        ti_ret_fit_t1 = 1
                    End If

                    If ti_ret_fit_t1 = 1 Then

                        ' The child amount depends on the count n = ti3w5(r, c): n = 1 gives chi1,
                        ' n = 2 gives 2·chi1, and n > 2 gives 2·chi1 + (n − 2)·chi2. With chi1 =
                        ' 200, chi2 = 70 and n = 3 the result is 470; n = 0 gives 0.
                        If fit_inc_ti3w5(i2_fit21, i2_fit22) = 1 Then
                            ti_a55g3(i2_fit22) = fit_inc_t07h_t.Item(0).dis_chi1_val
                        ElseIf fit_inc_ti3w5(i2_fit21, i2_fit22) = 2 Then
                            ti_a55g3(i2_fit22) = fit_inc_t07h_t.Item(0).dis_chi1_val * 2
                        ElseIf fit_inc_ti3w5(i2_fit21, i2_fit22) > 2 Then
                            ti_a55g3(i2_fit22) = fit_inc_t07h_t.Item(0).dis_chi1_val * 2 + (fit_inc_ti3w5(i2_fit21, i2_fit22) - 2) * fit_inc_t07h_t.Item(0).dis_chi2_val
                        Else
                            ti_a55g3(i2_fit22) = 0
                        End If

                        ' The base amount is the product of two master values and is the same for
                        ' every row and column.
                        ti_a55g4(i2_fit22) = fit_inc_t07h_t.Item(0).dis_base_val * fit_inc_t07h_t.Item(0).dis_base2_val

                        ' When both monthly averages are 0 this part is 0. Otherwise two
                        ' candidates are formed from earnings × rate/1000 × months for each
                        ' spouse, and the larger times dis_emp7_val × 10000 is used; it does not
                        ' vary with c.
                        If test_h02 = 0 And test_w02 = 0 Then
                            ti_a55g5(i2_fit22) = 0
                        Else
                            Dim test_1_fit As Double = test_h02 * fit_inc_t07h_t.Item(0).dis_emp1_val / 1000 * ti_h05 + test_w02 * fit_inc_t07h_t.Item(0).dis_emp2_val / 1000 * ti_w05
                            Dim test_2_fit As Double = (test_h02 * fit_inc_t07h_t.Item(0).dis_emp3_val / 1000 * ti_h05 + test_w02 * fit_inc_t07h_t.Item(0).dis_emp4_val / 1000 * ti_w05) * fit_inc_t07h_t.Item(0).dis_emp5_val * fit_inc_t07h_t.Item(0).dis_emp6_val

                            ' On a tie the else branch takes test_1_fit, which equals test_2_fit
                            ' then, so the result is the same.
                            If test_1_fit < test_2_fit Then
                                ti_a55g5(i2_fit22) = test_2_fit * fit_inc_t07h_t.Item(0).dis_emp7_val * 10000
                            Else
                                ti_a55g5(i2_fit22) = test_1_fit * fit_inc_t07h_t.Item(0).dis_emp7_val * 10000
                            End If
                        End If

                        If test_h02 = 0 And test_w02 = 0 Then
                            ti_a55g6(i2_fit22) = 0
                        Else

                            ' The addition is 0 when there is no earnings data, when the column
                            ' year is past the spouse's year, or when that year is 0. Otherwise it
                            ' is the flat dis_add_val.
                            If i_fit_21 > fit_inc_ti8agew Or fit_inc_ti8agew = 0 Then
                                ti_a55g6(i2_fit22) = 0
                            Else
                                ti_a55g6(i2_fit22) = fit_inc_t07h_t.Item(0).dis_add_val
                            End If
                        End If


                        ' Every part is divided by 10000 before it is summed, so ti3h5(r, c) is
                        ' the column's total. fit_inc_ti21t(r) accumulates it across the row.
                        fit_inc_ti3h5g1(i2_fit21, i2_fit22) = (ti_a55g4(i2_fit22) + ti_a55g3(i2_fit22)) / 10000
                        fit_inc_ti3w5g2(i2_fit21, i2_fit22) = ti_a55g5(i2_fit22) / 10000
                        Dim test_allinc1_fit As Double = fit_inc_ti3h5g1(i2_fit21, i2_fit22) + fit_inc_ti3w5g2(i2_fit21, i2_fit22) + ti_a55g6(i2_fit22) / 10000
                        fit_inc_ti3h5(i2_fit21, i2_fit22) = test_allinc1_fit
                        fit_inc_ti21t(i2_fit21) = fit_inc_ti21t(i2_fit21) + fit_inc_ti3h5(i2_fit21, i2_fit22)
                    End If
                Next

                ' s2(r) is the row sum minus 1.5 times the diagonal cell. For four columns of 100
                ' each, 400 − 150 = 250.
                fit_inc_s2_t1(i2_fit21) = fit_inc_ti21t(i2_fit21) - fit_inc_ti3h5(i2_fit21, i2_fit21) * 1.5
            Else
                fit_inc_s2_t1(i2_fit21) = 0
            End If
        Next
        ' 企業年金 is taken for the wife only and goes to row 19 and fit_inc_ti0. 私的年金 next is queried
        ' with no person filter.
        Dim oth_income_year0_t2 As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "企業年金", CInt(now_year), CInt(end_year), wife))

        If increase_budget_in_t.Rows.Count > 0 Then
            xlSheet.Cells(19, 5) = increase_budget_in_t.Item(0).oth_inc_up_per2 / 100
        End If

        For isp13_t As Integer = 0 To oth_income_year0_t2.Rows.Count - 1
            yy_fit_sp_t = oth_income_year0_t2.Item(isp13_t).year - now_year + 6
            b_age03 = oth_income_year0_t2.Item(isp13_t).year - now_year
            xlSheet.Cells(19, yy_fit_sp_t) = oth_income_year0_t2.Item(isp13_t).values
            fit_inc_ti0(b_age03) = fit_inc_ti0(b_age03) + oth_income_year0_t2.Item(isp13_t).values
        Next

        Dim oth_income_year1_t2 As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "私的年金", CInt(now_year), CInt(end_year)))

        If increase_budget_in_t.Rows.Count > 0 Then
            xlSheet.Cells(20, 5) = increase_budget_in_t.Item(0).oth_inc_up_per3 / 100
        End If

        For isp13_t As Integer = 0 To oth_income_year1_t2.Rows.Count - 1
            yy_fit_sp_t = oth_income_year1_t2.Item(isp13_t).year - now_year + 6
            b_age03 = oth_income_year1_t2.Item(isp13_t).year - now_year
            xlSheet.Cells(20, yy_fit_sp_t) = oth_income_year1_t2.Item(isp13_t).values
            fit_inc_ti0(b_age03) = fit_inc_ti0(b_age03) + oth_income_year1_t2.Item(isp13_t).values
        Next
        Dim increase_budget_dps_t As moneyDataSet.increase_budget_dep_tblDataTable = (Mee.Increase_budget_dep_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))
        ' from_to_tbl offsets are year − base_age, not year − now_year, so the year field is
        ' placed on the head's age: with head_age 40, year 45 lands at offset 5. flg = 1 adds one
        ' offset, and any other flg adds the value to every offset from there to 100 − base_age.
        Dim fit_inc_tid9h1 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "利子・配当・不動産"))

        For isp35_t As Integer = 0 To fit_inc_tid9h1.Rows.Count - 1
            If fit_inc_tid9h1.Item(isp35_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid9h1.Item(isp35_t).year - base_age

                ' data1_inc_t21 marks an offset by storing the offset itself, and data1_inc_t22
                ' sums the values. Because the arrays start at 0, offset 0 always counts as
                ' marked.
                data1_inc_t21(yy_fit_sp_t) = yy_fit_sp_t
                data1_inc_t22(yy_fit_sp_t) = data1_inc_t22(yy_fit_sp_t) + fit_inc_tid9h1.Item(isp35_t).val
            Else
                Dim a36start As Integer = fit_inc_tid9h1.Item(isp35_t).year - base_age
                Dim a36end As Integer = 100 - base_age

                For isp37_t As Integer = a36start To a36end
                    data1_inc_t21(isp37_t) = isp37_t
                    data1_inc_t22(isp37_t) = data1_inc_t22(isp37_t) + fit_inc_tid9h1.Item(isp35_t).val
                Next
            End If
        Next

        ' A marked offset keeps its summed value. An unmarked one is scaled by 1 +
        ' re_interd_up_per/100, and since nothing was added there its value stays 0. The result
        ' collects in fit_inc_flg00_t, which is reused by row 21 and by all_income_t4.
        For isp41_t As Integer = base_age - base_age To l_t - base_age
            If data1_inc_t21(isp41_t) = isp41_t Then
                fit_inc_1data_t(isp41_t) = data1_inc_t22(isp41_t)
            Else
                fit_inc_1data_t(isp41_t) = data1_inc_t22(isp41_t) * (1 + increase_budget_in_t.Item(0).re_interd_up_per / 100)
            End If

            fit_inc_flg00_t(isp41_t) = fit_inc_flg00_t(isp41_t) + fit_inc_1data_t(isp41_t)
        Next

        Dim re_interd_y_t As moneyDataSet.eme_re_interdyear_tblDataTable = (Mee.Eme_re_interdyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year), 3))

        If increase_budget_in_t.Rows.Count > 0 Then
            xlSheet.Cells(21, 5) = increase_budget_in_t.Item(0).re_interd_up_per / 100
        End If

        ' The interest rows are assigned per offset, so a later row for the same year replaces an
        ' earlier one. Row 21 then shows these amounts plus fit_inc_flg00_t, and both are added to
        ' fit_inc_ti0.
        For isp43_t As Integer = 0 To re_interd_y_t.Rows.Count - 1
            yy_fit_sp_t = re_interd_y_t.Item(isp43_t).year - now_year
            b_age03 = re_interd_y_t.Item(isp43_t).year - now_year
            re_interd_y01_t(yy_fit_sp_t) = re_interd_y_t.Item(isp43_t).values
        Next

        For bfh_inc_t As Integer = base_age - base_age To l_t - base_age
            yy_fit_sp_t = bfh_inc_t + 6
            xlSheet.Cells(21, yy_fit_sp_t) = re_interd_y01_t(bfh_inc_t) + fit_inc_flg00_t(bfh_inc_t)
            fit_inc_ti0(bfh_inc_t) = fit_inc_ti0(bfh_inc_t) + re_interd_y01_t(bfh_inc_t) + fit_inc_flg00_t(bfh_inc_t)
        Next

        ' This adapter takes the year bounds as strings and returns year as a string, so each year
        ' is converted with CDbl before the offset is taken.
        Dim tmp_income_y_t1 As moneyDataSet.eme_tmp_incomeyear_tblDataTable = (Mee.Eme_tmp_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CStr(now_year), CStr(end_year), 3))

        If increase_budget_in_t.Rows.Count > 0 Then
            xlSheet.Cells(22, 5) = increase_budget_in_t.Item(0).tmp_inc_up_per / 100
        End If

        For isp43_t As Integer = 0 To tmp_income_y_t1.Rows.Count - 1
            yy_fit_sp_t = CDbl(tmp_income_y_t1.Item(isp43_t).year) - now_year + 6
            b_age03 = CDbl(tmp_income_y_t1.Item(isp43_t).year) - now_year
            xlSheet.Cells(22, yy_fit_sp_t) = tmp_income_y_t1.Item(isp43_t).values
            fit_inc_ti0(b_age03) = fit_inc_ti0(b_age03) + tmp_income_y_t1.Item(isp43_t).values
        Next

        Dim ano_income_y_t1 As moneyDataSet.eme_ano_incomeyear_tblDataTable = (Mee.Eme_ano_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year), 3))

        If increase_budget_in_t.Rows.Count > 0 Then
            xlSheet.Cells(23, 5) = increase_budget_in_t.Item(0).ano_inc_up_per / 100
        End If

        For isp43_t As Integer = 0 To ano_income_y_t1.Rows.Count - 1
            yy_fit_sp_t = ano_income_y_t1.Item(isp43_t).year - now_year + 6
            b_age03 = ano_income_y_t1.Item(isp43_t).year - now_year
            xlSheet.Cells(23, yy_fit_sp_t) = ano_income_y_t1.Item(isp43_t).values
            fit_inc_ti0(b_age03) = fit_inc_ti0(b_age03) + ano_income_y_t1.Item(isp43_t).values
        Next

        Dim fit_inc_ti1t As Double() = New Double(99) {}
        ' From here on each outgo table is written to its row and added to fit_inc_ti1t, the
        ' per-offset outgo that rows 38, 41 and 60 are built from.
        Dim soc_ins_y_t As moneyDataSet.soc_ins_tblDataTable = (Mee.Soc_ins_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))


        If soc_ins_y_t.Rows.Count > 0 Then

            If Not soc_ins_y_t.Item(0).Isgrowth_rateNull Then
                xlSheet.Cells(25, 5) = soc_ins_y_t.Item(0).growth_rate / 100
            End If
        End If
        Dim soc_ins_y_t1 As moneyDataSet.eme_soc_insyear_tblDataTable = (Mee.Eme_soc_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year), 3))

        For isp98_t As Integer = 0 To soc_ins_y_t1.Rows.Count - 1
            yy_fit_sp_t = soc_ins_y_t1.Item(isp98_t).year - now_year + 6
            b_age03 = soc_ins_y_t1.Item(isp98_t).year - now_year
            xlSheet.Cells(25, yy_fit_sp_t) = soc_ins_y_t1.Item(isp98_t).value
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + soc_ins_y_t1.Item(isp98_t).value
        Next
        Dim fit_inc_ti1h As moneyDataSet.tax_tblDataTable = (Mee.Tax_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))

        If fit_inc_ti1h.Rows.Count > 0 Then

            If Not fit_inc_ti1h.Item(0).Isgrowth_rateNull Then
                xlSheet.Cells(26, 5) = fit_inc_ti1h.Item(0).growth_rate / 100
            End If
        End If
        Dim tax_y_t2 As moneyDataSet.eme_taxyear_tblDataTable = (Mee.Eme_taxyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year), 3))

        For isp52_t As Integer = 0 To tax_y_t2.Rows.Count - 1
            yy_fit_sp_t = tax_y_t2.Item(isp52_t).year - now_year + 6
            b_age03 = tax_y_t2.Item(isp52_t).year - now_year
            xlSheet.Cells(26, yy_fit_sp_t) = tax_y_t2.Item(isp52_t).value
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + tax_y_t2.Item(isp52_t).value
        Next

        Dim increase_budget_pa_t2 As moneyDataSet.increase_budget_pay_tblDataTable = (Mee.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text)))

        If increase_budget_pa_t2.Rows.Count > 0 Then
            xlSheet.Cells(27, 5) = increase_budget_pa_t2.Item(0).payment_up_per / 100
        End If
        Dim payment_y_t1 As moneyDataSet.paymentyear_tblDataTable = (Mee.Paymentyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))
        Dim payment_y_t2 As Double() = New Double(99) {}

        ' payment_y_t2 keeps each year's payment so that the next loop can show payment and
        ' second-life costs together on row 27.
        For isp61_t As Integer = 0 To payment_y_t1.Rows.Count - 1
            yy_fit_sp_t = payment_y_t1.Item(isp61_t).year - now_year + 6
            b_age03 = payment_y_t1.Item(isp61_t).year - now_year
            xlSheet.Cells(27, yy_fit_sp_t) = payment_y_t1.Item(isp61_t).values
            payment_y_t2(b_age03) = payment_y_t1.Item(isp61_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + payment_y_t1.Item(isp61_t).values
        Next
        Dim eme_second_life_y_t01 As moneyDataSet.eme_second_lifeyear_tblDataTable = (Mee.Eme_second_lifeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp61_t As Integer = 0 To eme_second_life_y_t01.Rows.Count - 1
            yy_fit_sp_t = eme_second_life_y_t01.Item(isp61_t).year - now_year + 6
            b_age03 = eme_second_life_y_t01.Item(isp61_t).year - now_year


            ' Row 27 shows the sum when a payment exists for that year. For example, payment 120
            ' and second-life 30 show 150, while fit_inc_ti1t receives each amount once.
            If payment_y_t2(b_age03) = 0 Then
                xlSheet.Cells(27, yy_fit_sp_t) = eme_second_life_y_t01.Item(isp61_t).values
            Else
                xlSheet.Cells(27, yy_fit_sp_t) = CDbl(eme_second_life_y_t01.Item(isp61_t).values) + payment_y_t2(b_age03)
            End If
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + eme_second_life_y_t01.Item(isp61_t).values
        Next
        Dim weo4_t As Double() = New Double(99) {}
        Dim arrd_found_c_t As Double() = New Double(99) {}


        If increase_budget_pa_t2.Rows.Count > 0 Then
            xlSheet.Cells(28, 5) = increase_budget_pa_t2.Item(0).disp_up_per / 100
        End If
        Dim arrd_found_c1_y_t1 As moneyDataSet.arrd_found_c1year_tblDataTable = (Mee.Arrd_found_c1year_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))
        Dim arrd_found_c2_y_t1 As moneyDataSet.arrd_found_c2year_tblDataTable = (Mee.Arrd_found_c2year_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        ' Row 28 works the same way for the two arrd_found tables: c1 is kept in arrd_found_c_t
        ' and added to the c2 value on the sheet. weo4_t keeps c2 alone for the suffix adjustment
        ' of expend_y_y8_t81.
        For isp61_t As Integer = 0 To arrd_found_c1_y_t1.Rows.Count - 1
            yy_fit_sp_t = arrd_found_c1_y_t1.Item(isp61_t).year - now_year + 6
            b_age03 = arrd_found_c1_y_t1.Item(isp61_t).year - now_year
            arrd_found_c_t(b_age03) = arrd_found_c1_y_t1.Item(isp61_t).values
            xlSheet.Cells(28, yy_fit_sp_t) = arrd_found_c1_y_t1.Item(isp61_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + arrd_found_c1_y_t1.Item(isp61_t).values
        Next

        For isp61_t As Integer = 0 To arrd_found_c2_y_t1.Rows.Count - 1
            yy_fit_sp_t = arrd_found_c2_y_t1.Item(isp61_t).year - now_year + 6
            b_age03 = arrd_found_c2_y_t1.Item(isp61_t).year - now_year

            If arrd_found_c_t(b_age03) = 0 Then
                xlSheet.Cells(28, yy_fit_sp_t) = arrd_found_c2_y_t1.Item(isp61_t).values
            Else
                xlSheet.Cells(28, yy_fit_sp_t) = CDbl(arrd_found_c2_y_t1.Item(isp61_t).values) + arrd_found_c_t(b_age03)
            End If
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + arrd_found_c2_y_t1.Item(isp61_t).values
            weo4_t(b_age03) = arrd_found_c2_y_t1.Item(isp61_t).values
        Next
        If increase_budget_pa_t2.Rows.Count > 0 Then
            xlSheet.Cells(29, 5) = increase_budget_pa_t2.Item(0).housing_up_per / 100
        End If
        ' The yearly house table fetched here is not written by a loop of its own. It is matched
        ' to the top-three house list further down, where row 29 is filled.
        Dim eme_house_y_t As moneyDataSet.eme_houseyear_tblDataTable = (Mee.Eme_houseyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))
        If increase_budget_pa_t2.Rows.Count > 0 Then
            xlSheet.Cells(30, 5) = increase_budget_pa_t2.Item(0).education_up_per / 100
        End If
        Dim eme_child_edu_y_t As moneyDataSet.eme_child_eduyear_tblDataTable = (Mee.Eme_child_eduyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To eme_child_edu_y_t.Rows.Count - 1
            yy_fit_sp_t = eme_child_edu_y_t.Item(isp98_t).year - now_year + 6
            b_age03 = eme_child_edu_y_t.Item(isp98_t).year - now_year
            xlSheet.Cells(30, yy_fit_sp_t) = eme_child_edu_y_t.Item(isp98_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + eme_child_edu_y_t.Item(isp98_t).values
        Next

        ' Row 31 gets a literal rate text instead of a computed fraction.
        xlSheet.Cells(31, 5) = "0.0%"
        Dim eme_child_mar_y_t As moneyDataSet.eme_child_maryear_tblDataTable = (Mee.Eme_child_maryear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To eme_child_mar_y_t.Rows.Count - 1
            yy_fit_sp_t = eme_child_mar_y_t.Item(isp98_t).year - now_year + 6
            b_age03 = eme_child_mar_y_t.Item(isp98_t).year - now_year
            xlSheet.Cells(31, yy_fit_sp_t) = eme_child_mar_y_t.Item(isp98_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + eme_child_mar_y_t.Item(isp98_t).values
        Next
        If increase_budget_pa_t2.Rows.Count > 0 Then
            xlSheet.Cells(32, 5) = increase_budget_pa_t2.Item(0).durable_goods_ip_per / 100
        End If
        Dim eme_durable_goods_y_t As moneyDataSet.eme_durable_goodsyear_tblDataTable = (Mee.Eme_durable_goodsyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To eme_durable_goods_y_t.Rows.Count - 1
            yy_fit_sp_t = eme_durable_goods_y_t.Item(isp98_t).year - now_year + 6
            b_age03 = eme_durable_goods_y_t.Item(isp98_t).year - now_year
            xlSheet.Cells(32, yy_fit_sp_t) = eme_durable_goods_y_t.Item(isp98_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + eme_durable_goods_y_t.Item(isp98_t).values
        Next
        If increase_budget_pa_t2.Rows.Count > 0 Then
            xlSheet.Cells(33, 5) = increase_budget_pa_t2.Item(0).leisure_up_per / 100
        End If
        Dim eme_leisure_y_t As moneyDataSet.eme_leisureyear_tblDataTable = (Mee.Eme_leisureyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To eme_leisure_y_t.Rows.Count - 1
            yy_fit_sp_t = eme_leisure_y_t.Item(isp98_t).year - now_year + 6
            b_age03 = eme_leisure_y_t.Item(isp98_t).year - now_year
            xlSheet.Cells(33, yy_fit_sp_t) = eme_leisure_y_t.Item(isp98_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + eme_leisure_y_t.Item(isp98_t).values
        Next
        ' Loans, life insurance and damage insurance (rows 34–36) have no rate cell and are only
        ' written and added to fit_inc_ti1t.
        Dim eme_loan_y_t As moneyDataSet.eme_loanyear_tblDataTable = (Mee.Eme_loanyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To eme_loan_y_t.Rows.Count - 1
            yy_fit_sp_t = eme_loan_y_t.Item(isp98_t).year - now_year + 6
            b_age03 = eme_loan_y_t.Item(isp98_t).year - now_year
            xlSheet.Cells(34, yy_fit_sp_t) = eme_loan_y_t.Item(isp98_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + eme_loan_y_t.Item(isp98_t).values
        Next
        Dim eme_life_ins_y_t As moneyDataSet.eme_life_insyear_tblDataTable = (Mee.Eme_life_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To eme_life_ins_y_t.Rows.Count - 1
            yy_fit_sp_t = eme_life_ins_y_t.Item(isp98_t).year - now_year + 6
            b_age03 = eme_life_ins_y_t.Item(isp98_t).year - now_year
            xlSheet.Cells(35, yy_fit_sp_t) = eme_life_ins_y_t.Item(isp98_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + eme_life_ins_y_t.Item(isp98_t).values
        Next
        Dim eme_damage_ins_y_t As moneyDataSet.eme_damage_insyear_tblDataTable = (Mee.Eme_damage_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To eme_damage_ins_y_t.Rows.Count - 1
            yy_fit_sp_t = eme_damage_ins_y_t.Item(isp98_t).year - now_year + 6
            b_age03 = eme_damage_ins_y_t.Item(isp98_t).year - now_year
            xlSheet.Cells(36, yy_fit_sp_t) = eme_damage_ins_y_t.Item(isp98_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + eme_damage_ins_y_t.Item(isp98_t).values
        Next
        Dim ti_asjoy4 As Double() = New Double(99) {}
        If increase_budget_pa_t2.Rows.Count > 0 Then
            xlSheet.Cells(37, 5) = increase_budget_pa_t2.Item(0).detha_arrd_up_per / 100
        End If
        ' ti_asjoy4 keeps each year's arrd_found_d value, which the expense suffix sum later
        ' removes from earlier offsets.
        Dim arrd_found_dy_t1 As moneyDataSet.arrd_found_dyear_tblDataTable = (Mee.Arrd_found_dyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To arrd_found_dy_t1.Rows.Count - 1
            yy_fit_sp_t = arrd_found_dy_t1.Item(isp98_t).year - now_year + 6
            b_age03 = arrd_found_dy_t1.Item(isp98_t).year - now_year
            xlSheet.Cells(37, yy_fit_sp_t) = arrd_found_dy_t1.Item(isp98_t).values
            fit_inc_ti1t(b_age03) = fit_inc_ti1t(b_age03) + arrd_found_dy_t1.Item(isp98_t).values
            ti_asjoy4(b_age03) = arrd_found_dy_t1.Item(isp98_t).values
        Next
        ' Row 43 is written only; these values go into no income or outgo total.
        Dim bus_bene_cy_t As moneyDataSet.bus_bene_cyear_tblDataTable = (Mee.Bus_bene_cyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To bus_bene_cy_t.Rows.Count - 1
            yy_fit_sp_t = bus_bene_cy_t.Item(isp98_t).year - now_year + 6
            Dim bus_bene_val As Double = CDbl(bus_bene_cy_t.Item(isp98_t).values)
            xlSheet.Cells(43, yy_fit_sp_t) = bus_bene_val
        Next

        ' Only house slots 0, 1 and 2 are written. aid_val fills offsets 0 to sche_year inclusive
        ' (rows 44–46), and sche_val fills offsets 0 to sche_year − 1 (rows 47–49). With sche_year
        ' 3, aid_val goes to columns 6–9 and sche_val to columns 6–8, and a sche_year of 0 writes
        ' no sche_val.
        Dim eme_house_y6 As moneyDataSet.eme_house_tblDataTable = (Mee.Eme_house_tblTableAdapter.top3_sel(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3))

        For isp98_t As Integer = 0 To eme_house_y6.Rows.Count - 1

            If Not eme_house_y6.Item(isp98_t).Ishouse_noNull Then

                If Not eme_house_y6.Item(isp98_t).Issche_yearNull Then
                    Dim isp98_t2 As Integer = eme_house_y6.Item(isp98_t).sche_year

                    For isp98_t1 As Integer = 0 To isp98_t2
                        yy_fit_sp_t = isp98_t1 + 6

                        If Not eme_house_y6.Item(isp98_t).Isaid_valNull Then
                            If isp98_t = 0 Then
                                xlSheet.Cells(44, yy_fit_sp_t) = eme_house_y6.Item(isp98_t).aid_val
                            ElseIf isp98_t = 1 Then
                                xlSheet.Cells(45, yy_fit_sp_t) = eme_house_y6.Item(isp98_t).aid_val
                            ElseIf isp98_t = 2 Then
                                xlSheet.Cells(46, yy_fit_sp_t) = eme_house_y6.Item(isp98_t).aid_val
                            End If
                        End If
                    Next

                    Dim isp98_t2_1 As Integer = eme_house_y6.Item(isp98_t).sche_year - 1

                    For isp98_t1 As Integer = 0 To isp98_t2_1
                        yy_fit_sp_t = isp98_t1 + 6

                        If Not eme_house_y6.Item(isp98_t).Issche_valNull Then
                            If isp98_t = 0 Then
                                xlSheet.Cells(47, yy_fit_sp_t) = eme_house_y6.Item(isp98_t).sche_val
                            ElseIf isp98_t = 1 Then
                                xlSheet.Cells(48, yy_fit_sp_t) = eme_house_y6.Item(isp98_t).sche_val
                            ElseIf isp98_t = 2 Then
                                xlSheet.Cells(49, yy_fit_sp_t) = eme_house_y6.Item(isp98_t).sche_val
                            End If
                        End If
                    Next

                End If
            End If
        Next

        ' ti_lm_0 and ti_lm_as_00jl are per house slot and offset, ti_lm_as_00_5 holds each slot's
        ' sche_year, and ti_lm_as_00_6 is the per-offset housing outgo shared by all slots.
        Dim ti_lm_0 As Double(,) = New Double(99, 99) {}
        Dim ti_lm_as_00jl As Double(,) = New Double(99, 99) {}
        Dim ti_lm_as_00_5 As Double() = New Double(99) {}
        Dim ti_lm_as_00_6 As Double() = New Double(99) {}

        Dim ti_lm_3 As Integer = 0

        ' Yearly house rows are matched to the top-three list by house_no. ti_lm_3 ends as the
        ' last slot index that matched a row, or 0 when nothing matched, and later loops run over
        ' slots 0 to ti_lm_3.
        For ti_lm_33 As Integer = 0 To eme_house_y6.Rows.Count - 1

            For ti_lm_1 As Integer = 0 To eme_house_y_t.Rows.Count - 1

                If eme_house_y6.Item(ti_lm_33).house_no = eme_house_y_t.Item(ti_lm_1).house_no Then
                    b_age03 = eme_house_y_t.Item(ti_lm_1).year - now_year
                    ti_lm_3 = ti_lm_33

                    ' ti_lm_0 takes loan_val, plus down_payment when it is non-null and non-zero.
                    ' ti_lm_as_00jl takes house_oth, and adds property_tax only when such a down
                    ' payment exists and the tax is non-null.
                    If Not eme_house_y_t.Item(ti_lm_1).Isdown_paymentNull Then

                        If eme_house_y_t.Item(ti_lm_1).down_payment = 0 Then
                            ti_lm_0(ti_lm_3, b_age03) = ti_lm_0(ti_lm_3, b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val
                            ti_lm_as_00jl(ti_lm_3, b_age03) = ti_lm_as_00jl(ti_lm_3, b_age03) + eme_house_y_t.Item(ti_lm_1).house_oth
                        Else
                            ti_lm_0(ti_lm_3, b_age03) = ti_lm_0(ti_lm_3, b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).down_payment

                            If Not eme_house_y_t.Item(ti_lm_1).Isproperty_taxNull Then
                                ti_lm_as_00jl(ti_lm_3, b_age03) = ti_lm_as_00jl(ti_lm_3, b_age03) + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).property_tax
                            Else
                                ti_lm_as_00jl(ti_lm_3, b_age03) = ti_lm_as_00jl(ti_lm_3, b_age03) + eme_house_y_t.Item(ti_lm_1).house_oth
                            End If
                        End If
                    Else
                        ti_lm_0(ti_lm_3, b_age03) = ti_lm_0(ti_lm_3, b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val
                        ti_lm_as_00jl(ti_lm_3, b_age03) = ti_lm_as_00jl(ti_lm_3, b_age03) + eme_house_y_t.Item(ti_lm_1).house_oth
                    End If

                    If Not eme_house_y6.Item(ti_lm_33).Issche_yearNull Then
                        ti_lm_as_00_5(ti_lm_3) = eme_house_y6.Item(ti_lm_33).sche_year
                    End If

                    yy_fit_sp_t = eme_house_y_t.Item(ti_lm_1).year - now_year + 6

                    ' For offsets before sche_year, ti_lm_as_00_6 removes property_tax when the
                    ' down payment is 0 or null. With a non-zero down payment, property_tax is
                    ' instead added at offset 0 and from sche_year on.
                    If Not eme_house_y_t.Item(ti_lm_1).Isdown_paymentNull Then

                        If eme_house_y_t.Item(ti_lm_1).down_payment = 0 Then

                            ' Offset 0 never subtracts property_tax. With a 0 down payment the
                            ' down_payment term adds nothing, so offset 0 gets loan_val +
                            ' house_oth.
                            If b_age03 = 0 Then
                                ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment
                            ElseIf b_age03 < ti_lm_as_00_5(ti_lm_3) Then

                                If Not eme_house_y_t.Item(ti_lm_1).Isproperty_taxNull Then
                                    ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment - eme_house_y_t.Item(ti_lm_1).property_tax
                                Else
                                    ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment
                                End If
                            Else
                                ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment
                            End If

                        Else

                            If b_age03 = 0 Then

                                If Not eme_house_y_t.Item(ti_lm_1).Isproperty_taxNull Then
                                    ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment + eme_house_y_t.Item(ti_lm_1).property_tax
                                Else
                                    ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment
                                End If
                            ElseIf b_age03 < ti_lm_as_00_5(ti_lm_3) Then
                                ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment
                            Else

                                If Not eme_house_y_t.Item(ti_lm_1).Isproperty_taxNull Then
                                    ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment + eme_house_y_t.Item(ti_lm_1).property_tax
                                Else
                                    ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth + eme_house_y_t.Item(ti_lm_1).down_payment
                                End If
                            End If
                        End If

                        xlSheet.Cells(29, yy_fit_sp_t) = ti_lm_as_00_6(b_age03)
                    Else

                        If b_age03 = 0 Then
                            ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth
                        ElseIf b_age03 < ti_lm_as_00_5(ti_lm_3) Then

                            If Not eme_house_y_t.Item(ti_lm_1).Isproperty_taxNull Then
                                ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth - eme_house_y_t.Item(ti_lm_1).property_tax
                            Else
                                ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth
                            End If
                        Else
                            ti_lm_as_00_6(b_age03) = ti_lm_as_00_6(b_age03) + eme_house_y_t.Item(ti_lm_1).loan_val + eme_house_y_t.Item(ti_lm_1).house_oth
                        End If

                        xlSheet.Cells(29, yy_fit_sp_t) = ti_lm_as_00_6(b_age03)
                    End If

                    ti_lm_3 = ti_lm_33
                End If
            Next
        Next

        Dim fit_inc_tj_t0 As Double(,) = New Double(99, 99) {}
        Dim fit_inc_txj_t0 As Double(,) = New Double(99, 99) {}

        ' Per slot, these are suffix sums over offsets: fit_inc_tj_t0 of ti_lm_0 and
        ' fit_inc_txj_t0 of ti_lm_as_00jl. For ti_lm_0 = 50, 50, 0 with N = 2, tj becomes 100, 50,
        ' 0.
        For ti_lm_33 As Integer = 0 To ti_lm_3

            For ti_ltt_t0 As Double = now_year To end_year
                yy_fit_sp_t = end_year - ti_ltt_t0
                b_age03 = ti_ltt_t0 - now_year

                fit_inc_txj_t0(ti_lm_33, yy_fit_sp_t) = fit_inc_txj_t0(ti_lm_33, yy_fit_sp_t + 1) + ti_lm_as_00jl(ti_lm_33, yy_fit_sp_t)
                fit_inc_tj_t0(ti_lm_33, yy_fit_sp_t) = fit_inc_tj_t0(ti_lm_33, yy_fit_sp_t + 1) + ti_lm_0(ti_lm_33, yy_fit_sp_t)
            Next
        Next

        Dim fin_asset_y0_t As Double() = New Double(99) {}
        Dim fin_asset_y0_t1 As Double() = New Double(99) {}
        Dim fin_asset_y01_t1 As Double() = New Double(99) {}
        Dim fin_asset_y01_t As Double() = New Double(99) {}
        Dim fin_asset_data01_t As Double() = New Double(99) {}
        Dim fin_asset_data02_t As Double() = New Double(99) {}
        Dim fin_asset_y1_t As Double() = New Double(99) {}
        Dim fin_asset_y11_t As Double() = New Double(99) {}
        Dim fin_asset_y2_t As Double() = New Double(99) {}
        Dim fin_asset_y2_t1 As Double() = New Double(99) {}
        Dim fin_asset_y3_t As Double() = New Double(99) {}
        Dim fin_asset_y1_t1 As Double() = New Double(99) {}
        Dim fin_asset_y3_t1 As Double() = New Double(99) {}
        Dim fin_asset_y5_t As Double() = New Double(99) {}
        Dim fin_asset_y11_t1 As Double() = New Double(99) {}
        Dim fin_asset_y5_t1 As Double() = New Double(99) {}
        Dim fin_asset_y4_t As Double() = New Double(99) {}
        Dim fin_asset_y7_t As Double() = New Double(99) {}
        Dim fin_asset_y6_t As Double() = New Double(99) {}
        Dim fin_asset_y6_t1 As Double() = New Double(99) {}
        Dim fin_asset_y8_t As Double() = New Double(99) {}
        Dim fin_asset_y4_t1 As Double() = New Double(99) {}
        Dim fin_asset_y8_t1 As Double() = New Double(99) {}
        Dim fin_asset_y9_t As Double() = New Double(99) {}
        Dim fin_asset_y7_t1 As Double() = New Double(99) {}
        Dim fin_asset_y9_t1 As Double() = New Double(99) {}
        Dim fin_asset_data03_t As Double() = New Double(99) {}
        Dim fin_asset_data04_t As Double() = New Double(99) {}
        Dim fin_asset_data05_t As Double() = New Double(99) {}
        Dim fin_asset_data06_t As Double() = New Double(99) {}
        Dim fin_asset_y12_t As Double() = New Double(99) {}
        Dim fin_asset_y12_t1 As Double() = New Double(99) {}
        Dim fin_asset_y13_t As Double() = New Double(99) {}
        Dim fin_asset_y13_t1 As Double() = New Double(99) {}
        Dim fin_asset_y14_t1 As Double() = New Double(99) {}
        Dim fin_asset_y14_t As Double() = New Double(99) {}


        ' Pool ① transfers use the same age-based offsets and flg rule as the interest rows. Rows
        ' with ① as destination add to fin_asset_y0_t1, and rows with ① as source are subtracted
        ' into fin_asset_y01_t1.
        Dim fit_inc_tid10h1 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "①"))

        For isp34_t As Integer = 0 To fit_inc_tid10h1.Rows.Count - 1
            If fit_inc_tid10h1.Item(isp34_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid10h1.Item(isp34_t).year - base_age
                fin_asset_y0_t1(yy_fit_sp_t) = fin_asset_y0_t1(yy_fit_sp_t) + fit_inc_tid10h1.Item(isp34_t).val
            Else
                Dim a33start As Integer = fit_inc_tid10h1.Item(isp34_t).year - base_age
                Dim a33end As Integer = 100 - base_age

                For isp36_t As Integer = a33start To a33end
                    fin_asset_y0_t1(isp36_t) = fin_asset_y0_t1(isp36_t) + fit_inc_tid10h1.Item(isp34_t).val
                Next
            End If
        Next
        Dim fit_inc_tid10h2 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "①"))

        For isp34_t As Integer = 0 To fit_inc_tid10h2.Rows.Count - 1
            If fit_inc_tid10h2.Item(isp34_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid10h2.Item(isp34_t).year - base_age
                fin_asset_y01_t1(yy_fit_sp_t) = fin_asset_y01_t1(yy_fit_sp_t) - fit_inc_tid10h2.Item(isp34_t).val
            Else
                Dim a33start As Integer = fit_inc_tid10h2.Item(isp34_t).year - base_age
                Dim a33end As Integer = 100 - base_age

                For isp36_t As Integer = a33start To a33end
                    fin_asset_y01_t1(isp36_t) = fin_asset_y01_t1(isp36_t) - fit_inc_tid10h2.Item(isp34_t).val
                Next
            End If
        Next
        ' Pools ② and ③ work the same way, and each also records offset markers (the *_t1 arrays
        ' storing their own index) for the compounding loops further down.
        Dim fit_inc_tid10h3 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "②"))

        For isp34_t As Integer = 0 To fit_inc_tid10h3.Rows.Count - 1
            If fit_inc_tid10h3.Item(isp34_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid10h3.Item(isp34_t).year - base_age
                fin_asset_y1_t1(yy_fit_sp_t) = yy_fit_sp_t
                fin_asset_y1_t(yy_fit_sp_t) = fin_asset_y1_t(yy_fit_sp_t) + fit_inc_tid10h3.Item(isp34_t).val
            Else
                Dim a33start As Integer = fit_inc_tid10h3.Item(isp34_t).year - base_age
                Dim a33end As Integer = 100 - base_age

                For isp36_t As Integer = a33start To a33end
                    fin_asset_y1_t(isp36_t) = fin_asset_y1_t(isp36_t) + fit_inc_tid10h3.Item(isp34_t).val
                    fin_asset_y1_t1(isp36_t) = isp36_t
                Next
            End If
        Next
        Dim fit_inc_tid10h4 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "②"))

        For isp34_t As Integer = 0 To fit_inc_tid10h4.Rows.Count - 1
            If fit_inc_tid10h4.Item(isp34_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid10h4.Item(isp34_t).year - base_age
                fin_asset_y11_t(yy_fit_sp_t) = fin_asset_y11_t(yy_fit_sp_t) - fit_inc_tid10h4.Item(isp34_t).val
                fin_asset_y11_t1(yy_fit_sp_t) = yy_fit_sp_t
            Else
                Dim a33start As Integer = fit_inc_tid10h4.Item(isp34_t).year - base_age
                Dim a33end As Integer = 100 - base_age

                For isp36_t As Integer = a33start To a33end
                    fin_asset_y11_t(isp36_t) = fin_asset_y11_t(isp36_t) - fit_inc_tid10h4.Item(isp34_t).val
                    fin_asset_y11_t1(isp36_t) = isp36_t
                Next
            End If
        Next
        Dim fit_inc_tid10h5 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "③"))

        For isp34_t As Integer = 0 To fit_inc_tid10h5.Rows.Count - 1
            If fit_inc_tid10h5.Item(isp34_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid10h5.Item(isp34_t).year - base_age
                fin_asset_y4_t1(yy_fit_sp_t) = yy_fit_sp_t
                fin_asset_y4_t(yy_fit_sp_t) = fin_asset_y4_t(yy_fit_sp_t) + fit_inc_tid10h5.Item(isp34_t).val
            Else
                Dim a33start As Integer = fit_inc_tid10h5.Item(isp34_t).year - base_age
                Dim a33end As Integer = 100 - base_age

                For isp36_t As Integer = a33start To a33end
                    fin_asset_y4_t1(isp36_t) = isp36_t
                    fin_asset_y4_t(isp36_t) = fin_asset_y4_t(isp36_t) + fit_inc_tid10h5.Item(isp34_t).val
                Next
            End If
        Next
        Dim fit_inc_tid10h6 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "③"))

        For isp34_t As Integer = 0 To fit_inc_tid10h6.Rows.Count - 1
            If fit_inc_tid10h6.Item(isp34_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid10h6.Item(isp34_t).year - base_age
                fin_asset_y7_t(yy_fit_sp_t) = fin_asset_y7_t(yy_fit_sp_t) - fit_inc_tid10h6.Item(isp34_t).val
                fin_asset_y7_t1(yy_fit_sp_t) = yy_fit_sp_t
            Else
                Dim a33start As Integer = fit_inc_tid10h6.Item(isp34_t).year - base_age
                Dim a33end As Integer = 100 - base_age

                For isp36_t As Integer = a33start To a33end
                    fin_asset_y7_t(isp36_t) = fin_asset_y7_t(isp36_t) - fit_inc_tid10h6.Item(isp34_t).val
                    fin_asset_y7_t1(isp36_t) = isp36_t
                Next
            End If
        Next
        ' Pool ④ inflows go to fin_asset_data03_t and outflows, negated, to fin_asset_data04_t.
        ' Both feed the cumulative row 56.
        Dim fit_inc_tid10h7 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "④"))

        For isp34_t As Integer = 0 To fit_inc_tid10h7.Rows.Count - 1
            If fit_inc_tid10h7.Item(isp34_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid10h7.Item(isp34_t).year - base_age
                fin_asset_y12_t1(yy_fit_sp_t) = yy_fit_sp_t
                fin_asset_data03_t(yy_fit_sp_t) = fin_asset_data03_t(yy_fit_sp_t) + fit_inc_tid10h7.Item(isp34_t).val
            Else
                Dim a33start As Integer = fit_inc_tid10h7.Item(isp34_t).year - base_age
                Dim a33end As Integer = 100 - base_age

                For isp36_t As Integer = a33start To a33end
                    fin_asset_y12_t1(isp36_t) = isp36_t
                    fin_asset_data03_t(isp36_t) = fin_asset_data03_t(isp36_t) + fit_inc_tid10h7.Item(isp34_t).val
                Next
            End If
        Next
        Dim fit_inc_tid10h8 As moneyDataSet.from_to_tblDataTable = (Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "④"))

        For isp34_t As Integer = 0 To fit_inc_tid10h8.Rows.Count - 1
            If fit_inc_tid10h8.Item(isp34_t).flg = 1 Then
                yy_fit_sp_t = fit_inc_tid10h8.Item(isp34_t).year - base_age
                fin_asset_y14_t1(yy_fit_sp_t) = yy_fit_sp_t
                fin_asset_data04_t(yy_fit_sp_t) = fin_asset_data04_t(yy_fit_sp_t) - fit_inc_tid10h8.Item(isp34_t).val
            Else
                Dim a33start As Integer = fit_inc_tid10h8.Item(isp34_t).year - base_age
                Dim a33end As Integer = 100 - base_age

                For isp36_t As Integer = a33start To a33end
                    fin_asset_y14_t1(isp36_t) = isp36_t
                    fin_asset_data04_t(isp36_t) = fin_asset_data04_t(isp36_t) - fit_inc_tid10h8.Item(isp34_t).val
                Next
            End If
        Next

        ' all_income_t4 and all_income_t5 repeat the income and outgo totals using the adapters
        ' without the eme_ prefix or the 3 argument. Their difference per year drives the ①
        ' balance on row 53.
        Dim all_income_t4 As Double() = New Double(99) {}
        Dim all_income_t5 As Double() = New Double(99) {}
        Dim all_income_year_t4 As moneyDataSet.all_incomeyear_tblDataTable = (Mee.All_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp13_t As Integer = 0 To all_income_year_t4.Rows.Count - 1
            b_age03 = all_income_year_t4.Item(isp13_t).year - now_year
            all_income_t4(b_age03) = all_income_t4(b_age03) + all_income_year_t4.Item(isp13_t).values
        Next
        Dim all_income_year_t41 As moneyDataSet.all_incomeyear_tblDataTable = (Mee.All_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp13_t As Integer = 0 To all_income_year_t41.Rows.Count - 1
            b_age03 = all_income_year_t41.Item(isp13_t).year - now_year
            all_income_t4(b_age03) = all_income_t4(b_age03) + all_income_year_t41.Item(isp13_t).values
        Next
        Dim t_oth_income As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp13_t As Integer = 0 To t_oth_income.Rows.Count - 1
            b_age03 = t_oth_income.Item(isp13_t).year - now_year
            all_income_t4(b_age03) = all_income_t4(b_age03) + t_oth_income.Item(isp13_t).values
        Next
        Dim oth_income_year_t31 As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "企業年金", CInt(now_year), CInt(end_year)))

        For isp13_t As Integer = 0 To oth_income_year_t31.Rows.Count - 1
            b_age03 = oth_income_year_t31.Item(isp13_t).year - now_year
            all_income_t4(b_age03) = all_income_t4(b_age03) + oth_income_year_t31.Item(isp13_t).values
        Next
        Dim oth_income_year_t32 As moneyDataSet.oth_incomeyear_tblDataTable = (Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "私的年金", CInt(now_year), CInt(end_year)))

        For isp13_t As Integer = 0 To oth_income_year_t32.Rows.Count - 1
            b_age03 = oth_income_year_t32.Item(isp13_t).year - now_year
            all_income_t4(b_age03) = all_income_t4(b_age03) + oth_income_year_t32.Item(isp13_t).values
        Next
        Dim re_interd_y3 As moneyDataSet.re_interdyear_tblDataTable = (Mee.Re_interdyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp43_t As Integer = 0 To re_interd_y3.Rows.Count - 1
            b_age03 = re_interd_y3.Item(isp43_t).year - now_year
            all_income_t4(b_age03) = all_income_t4(b_age03) + re_interd_y3.Item(isp43_t).values
        Next

        ' The from_to interest amounts (fit_inc_flg00_t) are added here too, so ① receives them in
        ' both passes' data.
        For bf3_inc As Integer = base_age - base_age To l_t - base_age
            all_income_t4(bf3_inc) = all_income_t4(bf3_inc) + fit_inc_flg00_t(bf3_inc)
        Next

        Dim tmp_income_y_t11 As moneyDataSet.tmp_imcomeyear_tblDataTable = (Mee.Tmp_imcomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp43_t As Integer = 0 To tmp_income_y_t11.Rows.Count - 1
            b_age03 = tmp_income_y_t11.Item(isp43_t).year - now_year
            all_income_t4(b_age03) = all_income_t4(b_age03) + tmp_income_y_t11.Item(isp43_t).values
        Next
        Dim ano_income_y_t11 As moneyDataSet.ano_imcomeyear_tblDataTable = (Mee.Ano_imcomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp43_t As Integer = 0 To ano_income_y_t11.Rows.Count - 1
            b_age03 = ano_income_y_t11.Item(isp43_t).year - now_year
            all_income_t4(b_age03) = all_income_t4(b_age03) + ano_income_y_t11.Item(isp43_t).values
        Next
        Dim soc_ins_y_t5 As moneyDataSet.soc_insyear_tblDataTable = (Mee.Soc_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp98_t As Integer = 0 To soc_ins_y_t5.Rows.Count - 1
            b_age03 = soc_ins_y_t5.Item(isp98_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + soc_ins_y_t5.Item(isp98_t).value
        Next
        Dim fit_inc_t6_y5 As moneyDataSet.taxyear_tblDataTable = (Mee.Taxyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp52_t As Integer = 0 To fit_inc_t6_y5.Rows.Count - 1
            ' This table's year column is named yaer; it is used like year elsewhere.
            b_age03 = fit_inc_t6_y5.Item(isp52_t).yaer - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + fit_inc_t6_y5.Item(isp52_t).value
        Next
        Dim payment_y_5 As moneyDataSet.paymentyear_tblDataTable = (Mee.Paymentyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp61_t As Integer = 0 To payment_y_5.Rows.Count - 1
            b_age03 = payment_y_5.Item(isp61_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + payment_y_5.Item(isp61_t).values
        Next

        Dim eme_second_life_y_t51 As moneyDataSet.second_lifyear_tblDataTable = (Mee.Second_lifyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp61_t As Integer = 0 To eme_second_life_y_t51.Rows.Count - 1
            b_age03 = eme_second_life_y_t51.Item(isp61_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + eme_second_life_y_t51.Item(isp61_t).values
        Next
        Dim house_y_t5 As moneyDataSet.houseyear_tblDataTable = (Mee.Houseyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp101_t As Integer = 0 To house_y_t5.Rows.Count - 1
            b_age03 = house_y_t5.Item(isp101_t).year - now_year

            ' Each house row adds loan_val + house_oth, plus down_payment when non-null, to outgo,
            ' and aid_val to income.
            If Not house_y_t5.Item(isp101_t).Isdown_paymentNull Then
                all_income_t5(b_age03) = all_income_t5(b_age03) + house_y_t5.Item(isp101_t).loan_val + house_y_t5.Item(isp101_t).house_oth + house_y_t5.Item(isp101_t).down_payment
            Else
                all_income_t5(b_age03) = all_income_t5(b_age03) + house_y_t5.Item(isp101_t).loan_val + house_y_t5.Item(isp101_t).house_oth
            End If

            all_income_t4(b_age03) = all_income_t4(b_age03) + house_y_t5.Item(isp101_t).aid_val
        Next
        Dim child_edu_y_t5 As moneyDataSet.child_eduyear_tblDataTable = (Mee.Child_eduyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp101_t As Integer = 0 To child_edu_y_t5.Rows.Count - 1
            b_age03 = child_edu_y_t5.Item(isp101_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + child_edu_y_t5.Item(isp101_t).values
        Next
        Dim child_mar_y_t5 As moneyDataSet.child_maryear_tblDataTable = (Mee.Child_maryear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp101_t As Integer = 0 To child_mar_y_t5.Rows.Count - 1
            b_age03 = child_mar_y_t5.Item(isp101_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + child_mar_y_t5.Item(isp101_t).values
        Next
        Dim durable_goods_y_t5 As moneyDataSet.durable_goodsyear_tblDataTable = (Mee.Durable_goodsyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp101_t As Integer = 0 To durable_goods_y_t5.Rows.Count - 1
            b_age03 = durable_goods_y_t5.Item(isp101_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + durable_goods_y_t5.Item(isp101_t).values
        Next
        Dim leisure_y_t5 As moneyDataSet.leisureyear_tblDataTable = (Mee.Leisureyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp101_t As Integer = 0 To leisure_y_t5.Rows.Count - 1
            b_age03 = leisure_y_t5.Item(isp101_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + leisure_y_t5.Item(isp101_t).values
        Next
        Dim loan_y_t5 As moneyDataSet.loanyear_tblDataTable = (Mee.Loanyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp101_t As Integer = 0 To loan_y_t5.Rows.Count - 1
            b_age03 = loan_y_t5.Item(isp101_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + loan_y_t5.Item(isp101_t).values
        Next
        Dim life_ins_y_t5 As moneyDataSet.life_insyear_tblDataTable = (Mee.Life_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp101_t As Integer = 0 To life_ins_y_t5.Rows.Count - 1
            b_age03 = life_ins_y_t5.Item(isp101_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + life_ins_y_t5.Item(isp101_t).values
        Next
        Dim damage_ins_y_t5 As moneyDataSet.damage_insyear_tblDataTable = (Mee.Damage_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(now_year), CInt(end_year)))

        For isp101_t As Integer = 0 To damage_ins_y_t5.Rows.Count - 1
            b_age03 = damage_ins_y_t5.Item(isp101_t).year - now_year
            all_income_t5(b_age03) = all_income_t5(b_age03) + damage_ins_y_t5.Item(isp101_t).values
        Next
        Dim all_income_ty As Double() = New Double(99) {}
        Dim expend_y_y8_t81 As Double() = New Double(99) {}

        ' These suffix sums run backward from N. The income sum adds fit_inc_ti0(i). The outgo sum
        ' adds fit_inc_ti1t(i) but subtracts ti_asjoy4 and weo4_t at i + 1, so each of those
        ' amounts counts at its own offset and not at earlier ones. With ti1t = 100, 100 and
        ' asjoy4 = 0, 40 the result is 160, 100.
        For i08_t88 As Double = now_year To end_year
            yy_fit_sp_t = end_year - i08_t88
            b_age03 = i08_t88 - now_year
            all_income_ty(yy_fit_sp_t) = all_income_ty(yy_fit_sp_t + 1) + fit_inc_ti0(yy_fit_sp_t)
            expend_y_y8_t81(yy_fit_sp_t) = expend_y_y8_t81(yy_fit_sp_t + 1) + fit_inc_ti1t(yy_fit_sp_t) - ti_asjoy4(yy_fit_sp_t + 1) - weo4_t(yy_fit_sp_t + 1)

        Next

        For i17_17 As Double = now_year To end_year
            b_age03 = i17_17 - now_year

            ' Through the head's year for 64, the suffix sum of the head's pensions is removed and
            ' s2 added; after that only s2 is added, which is 0 there.
            If fit_inc_ti8enda >= i17_17 Then
                all_income_ty(b_age03) = all_income_ty(b_age03) + fit_inc_s2_t1(b_age03) - fit_inc_s1_t(b_age03)
            Else
                all_income_ty(b_age03) = all_income_ty(b_age03) + fit_inc_s2_t1(b_age03)
            End If

        Next

        ' Housing suffix sums are added into the outgo sums here, after the yearly suffix pass, so
        ' they sit on top of those totals.
        For i17_18 As Double = now_year To end_year
            yy_fit_sp_t = end_year - i17_18
            b_age03 = i17_18 - now_year

            For i_wh As Integer = 0 To ti_lm_3
                ' A slot's loan suffix sum (tj) counts only from its sche_year on: with sche_year
                ' 5, offsets 0–4 leave it out and offset 5 onward include tj(slot, offset).
                If ti_lm_as_00_5(i_wh) > b_age03 Then
                Else
                    expend_y_y8_t81(b_age03) = expend_y_y8_t81(b_age03) + fit_inc_tj_t0(i_wh, b_age03)
                End If

                If b_age03 = 0 Then
                    expend_y_y8_t81(b_age03) = expend_y_y8_t81(b_age03) + fit_inc_txj_t0(i_wh, b_age03)
                Else
                    ' Before sche_year, at offsets other than 0, the slot's property_tax is taken
                    ' off its house_oth suffix sum; offset 0 and offsets from sche_year on add
                    ' that sum unchanged.
                    If ti_lm_as_00_5(i_wh) > b_age03 Then
                        If Not eme_house_y6.Item(i_wh).Isproperty_taxNull Then
                            expend_y_y8_t81(b_age03) = expend_y_y8_t81(b_age03) + fit_inc_txj_t0(i_wh, b_age03) - eme_house_y6.Item(i_wh).property_tax
                        Else
                            expend_y_y8_t81(b_age03) = expend_y_y8_t81(b_age03) + fit_inc_txj_t0(i_wh, b_age03)
                        End If
                    Else
                        expend_y_y8_t81(b_age03) = expend_y_y8_t81(b_age03) + fit_inc_txj_t0(i_wh, b_age03)
                    End If
                End If
            Next

            ' In the year equal to a slot's sche_year, that house's property tax is deducted.
            If eme_house_y6.Rows.Count > 0 Then
                For i_wo As Integer = 0 To ti_lm_3
                    If ti_lm_as_00_5(i_wo) = b_age03 Then
                        If Not eme_house_y6.Item(i_wo).Isproperty_taxNull Then
                            expend_y_y8_t81(b_age03) = expend_y_y8_t81(b_age03) - eme_house_y6.Item(i_wo).property_tax
                        End If
                    End If
                Next
            End If
        Next

        Dim expend_y_y8_t8 As Double() = New Double(99) {}

        ' expend_y_y8_t8 is the yearly net flow of the plain tables (income minus outgo), used
        ' only in the ① roll forward.
        For i08_t89 As Double = now_year To end_year
            yy_fit_sp_t = i08_t89 - now_year + 6
            b_age03 = i08_t89 - now_year
            Dim temp_cal As Double = all_income_t4(b_age03) - all_income_t5(b_age03)
            expend_y_y8_t8(b_age03) = temp_cal
        Next

        If increase_budget_dps_t.Rows.Count > 0 Then
            xlSheet.Cells(51, 5) = increase_budget_dps_t.Item(0).dis_deposi_up_per1 / 100
        End If
        If increase_budget_dps_t.Rows.Count > 0 Then
            xlSheet.Cells(53, 5) = increase_budget_dps_t.Item(0).deposi_up_per1 / 100
        End If
        ' sum_val returns a nullable Integer. A null compares as not > 0, so a null, zero or
        ' negative sum all give ① a starting amount of 0 before that year's transfers are added.
        Dim fin_asset_sum1 As Integer? = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "①")

        If fin_asset_sum1 > 0 Then
            fin_asset_y01_t(0) = fin_asset_sum1.Value
            fin_asset_data01_t(0) = (fin_asset_sum1 + fin_asset_y0_t1(0) + fin_asset_y01_t1(0)).Value
            xlSheet.Cells(53, 6) = fin_asset_y01_t(0) + fin_asset_y0_t1(0) + fin_asset_y01_t1(0)
        Else
            fin_asset_y01_t(0) = 0
            fin_asset_data01_t(0) = 0 + fin_asset_y0_t1(0) + fin_asset_y01_t1(0)
            xlSheet.Cells(53, 6) = fin_asset_y01_t(0) + fin_asset_y0_t1(0) + fin_asset_y01_t1(0)
        End If

        Dim col_t As Integer

        ' Each year grows the previous ① total by deposi_up_per1, adds the previous year's net
        ' flow, then adds this year's transfers. With 1000 at 1%, a net flow of 50 and transfers
        ' +20 and −10, the result is 1060 and then 1070.
        For i_xh As Double = now_year + 1 To end_year
            yy_fit_sp_t = i_xh - now_year
            b_age03 = yy_fit_sp_t - 1
            col_t = yy_fit_sp_t + 6
            ' increase_budget_dps_t.Item(0) is read without the row check used for the rate cells,
            ' so the table must hold a row here.
            Dim grow_val As Double = fin_asset_data01_t(b_age03) * (1 + increase_budget_dps_t.Item(0).deposi_up_per1 / 100)
            fin_asset_y01_t(yy_fit_sp_t) = grow_val + expend_y_y8_t8(b_age03)
            fin_asset_data01_t(yy_fit_sp_t) = fin_asset_y01_t(yy_fit_sp_t) + fin_asset_y0_t1(yy_fit_sp_t) + fin_asset_y01_t1(yy_fit_sp_t)
            xlSheet.Cells(53, col_t) = fin_asset_y01_t(yy_fit_sp_t) + fin_asset_y0_t1(yy_fit_sp_t) + fin_asset_y01_t1(yy_fit_sp_t)
        Next

        If increase_budget_dps_t.Rows.Count > 0 Then
            xlSheet.Cells(54, 5) = increase_budget_dps_t.Item(0).deposi_up_per2 / 100
        End If
        Dim fin_asset_year_t2 As moneyDataSet.fin_assetyear_tblDataTable = (Mee.Fin_assetyear_tblTableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), 2, CInt(now_year), CInt(end_year), 1))

        ' fin_asset_y3_t compounds each marked ② inflow forward from its offset at deposi_up_per2.
        ' An inflow of 100 at offset 2 with 2% adds 100, 102 and 104.04 to offsets 2, 3 and 4.
        ' Offset 0 is always treated as marked.
        For i_xm As Integer = base_age - base_age To l_t - base_age
            If fin_asset_y1_t1(i_xm) = i_xm Then
                For i_xq As Integer = i_xm To l_t - base_age
                    If i_xq = i_xm Then
                        fin_asset_y3_t1(i_xq) = fin_asset_y1_t(i_xm)
                    Else
                        fin_asset_y3_t1(i_xq) = fin_asset_y3_t1(i_xq - 1) * (1 + increase_budget_dps_t.Item(0).deposi_up_per2 / 100)
                    End If
                    fin_asset_y3_t(i_xq) = fin_asset_y3_t(i_xq) + fin_asset_y3_t1(i_xq)
                Next
            End If
        Next

        ' fin_asset_y5_t carries each marked ② outflow unchanged into every later offset.
        For i_xu As Integer = base_age - base_age To l_t - base_age
            If fin_asset_y11_t1(i_xu) = i_xu Then
                For i_xy As Integer = i_xu To l_t - base_age
                    fin_asset_y5_t1(i_xy) = fin_asset_y11_t(i_xu)
                    fin_asset_y5_t(i_xy) = fin_asset_y5_t(i_xy) + fin_asset_y5_t1(i_xy)
                Next
            End If
        Next

        Dim fin_asset_sum2 As Integer? = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "②")

        If fin_asset_sum2 > 0 Then
            fin_asset_y2_t(0) = fin_asset_sum2.Value
            fin_asset_y2_t1(0) = (fin_asset_sum2 + fin_asset_y1_t(0) + fin_asset_y11_t(0)).Value
            xlSheet.Cells(54, 6) = fin_asset_y2_t(0) + fin_asset_y1_t(0) + fin_asset_y11_t(0)
        Else
            fin_asset_y2_t(0) = 0
            fin_asset_y2_t1(0) = 0 + fin_asset_y1_t(0) + fin_asset_y11_t(0)
            xlSheet.Cells(54, 6) = fin_asset_y2_t(0) + fin_asset_y1_t(0) + fin_asset_y11_t(0)
        End If

        ' ② compounds at deposi_up_per2 and adds the year's transfers: 500 at 3% becomes 515, and
        ' an outflow of −15 brings it to 500. Row 54 is rounded away from zero after offset 0, so
        ' 500.5 shows 501, while column 6 is unrounded.
        For i_yc As Double = now_year + 1 To end_year
            yy_fit_sp_t = i_yc - now_year
            b_age03 = yy_fit_sp_t - 1
            col_t = yy_fit_sp_t + 6
            Dim grow_val2 As Double = fin_asset_y2_t1(b_age03) * (1 + increase_budget_dps_t.Item(0).deposi_up_per2 / 100)
            fin_asset_y2_t(yy_fit_sp_t) = grow_val2 + fin_asset_y1_t(yy_fit_sp_t) + fin_asset_y11_t(yy_fit_sp_t)
            fin_asset_y2_t1(yy_fit_sp_t) = fin_asset_y2_t(yy_fit_sp_t)
            xlSheet.Cells(54, col_t) = Math.Round(fin_asset_y2_t(yy_fit_sp_t), 0, MidpointRounding.AwayFromZero)
        Next

        If increase_budget_dps_t.Rows.Count > 0 Then
            xlSheet.Cells(55, 5) = increase_budget_dps_t.Item(0).deposi_up_per3 / 100
        End If
        Dim fin_asset_year_t3 As moneyDataSet.fin_assetyear_tblDataTable = (Mee.Fin_assetyear_tblTableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), 3, CInt(now_year), CInt(end_year), 1))

        ' fin_asset_y12_t sums simple yearly gains on each marked ③ inflow: none at its own
        ' offset, then inflow × rate at each later one. An inflow of 200 at 1.5% adds 3 per later
        ' year.
        For i_yh As Integer = base_age - base_age To l_t - base_age
            If fin_asset_y4_t1(i_yh) = i_yh Then
                For i_yl As Integer = i_yh To l_t - base_age
                    If i_yl = i_yh Then
                        fin_asset_y8_t1(i_yl) = fin_asset_y4_t(i_yh)
                        fin_asset_y13_t(i_yl) = 0
                    Else
                        fin_asset_y8_t1(i_yl) = fin_asset_y4_t(i_yh)
                        fin_asset_y13_t(i_yl) = fin_asset_y4_t(i_yh) * (increase_budget_dps_t.Item(0).deposi_up_per3 / 100)
                    End If
                    fin_asset_y8_t(i_yl) = fin_asset_y8_t(i_yl) + fin_asset_y8_t1(i_yl)
                    fin_asset_y12_t(i_yl) = fin_asset_y12_t(i_yl) + fin_asset_y13_t(i_yl)
                Next
            End If
        Next

        ' fin_asset_y9_t carries ③ outflows forward. fin_asset_y14_t and fin_asset_y13_t1 hold the
        ' ④ outflow of the latest marked offset at each index, assigned rather than summed.
        For i_yp As Integer = base_age - base_age To l_t - base_age
            If fin_asset_y7_t1(i_yp) = i_yp Then
                For i_yt As Integer = i_yp To l_t - base_age
                    fin_asset_y9_t1(i_yt) = fin_asset_y7_t(i_yp)
                    fin_asset_y9_t(i_yt) = fin_asset_y9_t(i_yt) + fin_asset_y9_t1(i_yt)
                Next
            End If
            If fin_asset_y14_t1(i_yp) = i_yp Then
                For i_yx As Integer = i_yp To l_t - base_age
                    fin_asset_y14_t(i_yx) = fin_asset_data04_t(i_yp)
                    fin_asset_y13_t1(i_yx) = fin_asset_y14_t(i_yx)
                Next
            End If
        Next

        Dim fin_asset_sum3 As Integer? = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "③")

        If fin_asset_sum3 > 0 Then
            fin_asset_y6_t(0) = fin_asset_sum3.Value
            ' The row-56 running total has no gain in year 0 whatever the starting balance is.
            fin_asset_y6_t1(0) = (fin_asset_sum3 + fin_asset_y4_t(0) + fin_asset_y7_t(0)).Value
            fin_asset_data05_t(0) = 0
            fin_asset_data06_t(0) = 0
            xlSheet.Cells(55, 6) = fin_asset_y6_t(0) + fin_asset_y4_t(0) + fin_asset_y7_t(0)
            xlSheet.Cells(56, 6) = 0
        Else
            fin_asset_y6_t(0) = 0
            fin_asset_y6_t1(0) = 0 + fin_asset_y4_t(0) + fin_asset_y7_t(0)
            fin_asset_data05_t(0) = 0
            fin_asset_data06_t(0) = 0
            xlSheet.Cells(55, 6) = fin_asset_y6_t(0) + fin_asset_y4_t(0) + fin_asset_y7_t(0)
            xlSheet.Cells(56, 6) = 0
        End If

        Dim fin_asset_total_t As Double() = New Double(99) {}
        Dim fin_asset_total As Double
        ' Row 56 column 6 is rewritten here with offset 0's ④ inflow and outflow, replacing the 0
        ' just written.
        fin_asset_total = fin_asset_data03_t(0) + fin_asset_data04_t(0)
        fin_asset_total_t(0) = fin_asset_total
        xlSheet.Cells(56, 6) = Math.Round(fin_asset_total_t(0), 0, MidpointRounding.AwayFromZero)

        ' The ③ balance rolls forward without its gain: 1000 with transfers +100 and −50 becomes
        ' 1050 on row 55. The 2% gain of 20 goes only to the row-56 total, and the next year's
        ' gain is 21 on the 1050.
        For i_zb As Double = now_year + 1 To end_year
            yy_fit_sp_t = i_zb - now_year
            b_age03 = yy_fit_sp_t - 1
            col_t = yy_fit_sp_t + 6
            Dim prev_val As Double = fin_asset_y6_t1(b_age03)
            Dim gain_val As Double = fin_asset_y6_t1(b_age03) * (increase_budget_dps_t.Item(0).deposi_up_per3 / 100)
            fin_asset_y6_t(yy_fit_sp_t) = prev_val + fin_asset_y4_t(yy_fit_sp_t) + fin_asset_y7_t(yy_fit_sp_t)
            fin_asset_data05_t(yy_fit_sp_t) = gain_val
            fin_asset_y6_t1(yy_fit_sp_t) = fin_asset_y6_t(yy_fit_sp_t)
            fin_asset_data06_t(yy_fit_sp_t) = fin_asset_data05_t(yy_fit_sp_t)
            xlSheet.Cells(55, col_t) = Math.Round(fin_asset_y6_t(yy_fit_sp_t), 0, MidpointRounding.AwayFromZero)
            ' fin_asset_total is never reset, so row 56 is cumulative: all gains so far plus every
            ' ④ inflow and outflow, those of offset 0 included.
            fin_asset_total = fin_asset_total + gain_val + fin_asset_data03_t(yy_fit_sp_t) + fin_asset_data04_t(yy_fit_sp_t)
            fin_asset_total_t(yy_fit_sp_t) = fin_asset_total
            xlSheet.Cells(56, col_t) = Math.Round(fin_asset_total_t(yy_fit_sp_t), 0, MidpointRounding.AwayFromZero)
        Next

        ' Rows 24, 38, 39 and 60 use the suffix-summed totals, while row 41 uses the single year's
        ' figures.
        For i_zg As Double = now_year To end_year
            yy_fit_sp_t = i_zg - now_year + 6
            b_age03 = i_zg - now_year
            ' balance_in is this year's income minus this year's outgo and housing outgo, e.g. 500
            ' − 420 − 60 = 20 on row 41.
            Dim balance_in As Double = fit_inc_ti0(b_age03) - fit_inc_ti1t(b_age03) - ti_lm_as_00_6(b_age03)
            Dim balance_all As Double = all_income_ty(b_age03) - expend_y_y8_t81(b_age03)
            ' Row 24 shows all_income_ty, which by now is a total from this year to the end, not
            ' one year's income.
            xlSheet.Cells(24, yy_fit_sp_t) = all_income_ty(b_age03)
            xlSheet.Cells(38, yy_fit_sp_t) = expend_y_y8_t81(b_age03)
            xlSheet.Cells(39, yy_fit_sp_t) = balance_all
            xlSheet.Cells(41, yy_fit_sp_t) = balance_in
            ' Row 59 adds the ③ balance, the row-56 running total, and the ② and ① balances to the
            ' remaining balance. The row-56 part holds only the ④ transfers at offset 0.
            xlSheet.Cells(59, yy_fit_sp_t) = balance_all + (fin_asset_y6_t1(b_age03) + fin_asset_total_t(b_age03) + fin_asset_y2_t1(b_age03) + fin_asset_data01_t(b_age03))
            xlSheet.Cells(60, yy_fit_sp_t) = expend_y_y8_t81(b_age03) * -1
        Next

        ' Row 51 covers offsets 0 to 100 − head_age, and age_t8 is the head's age at that offset.
        ' A negative remaining total is spread over the years left to age 100 and divided by the
        ' rate. A shortfall of −3000 at age 70 and 1% gives 3000 / 31 / 0.01 ≈ 9677.4.
        For i21_t8 As Integer = head_age - head_age To 100 - head_age
            yy_fit_sp_t = i21_t8 + 6
            Dim temp_cal2 As Double = all_income_ty(i21_t8) - expend_y_y8_t81(i21_t8)
            Dim age_t8 As Integer = head_age + i21_t8
            ' Since age_t8 never exceeds 100 here, 101 − age_t8 is at least 1, so the division by
            ' the remaining years never divides by 0.
            If age_t8 <= 100 And temp_cal2 < 0 Then
                If temp_cal2 = 0 Then
                    xlSheet.Cells(51, yy_fit_sp_t) = 0
                Else
                    ' A rate of 0 would make the division fail, so "*" is written instead of a
                    ' number.
                    If increase_budget_dps_t.Item(0).dis_deposi_up_per1 = 0 Then
                        xlSheet.Cells(51, yy_fit_sp_t) = "*"
                    Else
                        xlSheet.Cells(51, yy_fit_sp_t) = temp_cal2 * -1 / (101 - age_t8) / (increase_budget_dps_t.Item(0).dis_deposi_up_per1 / 100)
                    End If
                End If
            Else
                ' "-" marks offsets whose remaining total is zero or positive.
                xlSheet.Cells(51, yy_fit_sp_t) = "-"
            End If
        Next

    End Sub


End Class
