' Builds a year-by-year cash-flow sheet in Excel for the family and pattern chosen on the form,
' reading every figure through the Form1 table adapters. Each year is an offset from the start age
' St_age, shown in column 6 plus that offset, and the fixed rows split into income (15–23),
' expenses (25–36), housing aid and schedules (42–48) and balances and deposits (24, 37–40,
' 50–59). Income and expense rows add into the per-offset arrays id_in and id_out.
' Survivor-pension matrices, house costs and four deposit buckets are built step by step in local
' arrays. Later blocks read arrays that earlier blocks filled, so the order of the blocks matters.
Option Strict Off
Imports MONEY_BALANCE_PLANNING.moneyDataSet
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters

Partial Public Class SyvolioExcel
    ''' <summary>
    ''' Writes every cell through xlSheet. Most arrays are declared with upper bound 99, so each
    ''' year offset (year minus St_age, or year minus the "本人" age for transfer entries) must fall
    ''' in 0..99 or the array write throws. The family and pattern numbers come from the text of
    ''' plan_sel_family_no and sel_fami_pat_no, which CInt converts, so both must hold numeric text.
    ''' </summary>
    Public Sub CFsubS1(ByVal Mee As Form1, ByVal xlSheet As Excel.Worksheet)

        Dim Fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        ' Item(0) is read straight away below, so the selected pattern must return at least one
        ' row.
        Fam_pat_tbl = Mee.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        ' St_age is the text before the first "/" in base_date. Option Strict Off allows the
        ' implicit String-to-Double conversion on the next line, and text that is not numeric
        ' throws there.
        Dim base_date_mon As String() = Split(Fam_pat_tbl.Item(0).base_date, "/")

        Dim St_age As Double = base_date_mon(0)

        ' Fin_age is the last age used by the year loops and the upper bound passed to every sum
        ' query below. Fin_age minus St_age has to stay below the array bounds.
        Dim Fin_age As Double = Mee.family_age_status_r("配偶者", 100)
        Dim YY As Double = Fin_age - St_age

        ' Row 5 always gets 60 consecutive ages in columns 6 to 65, whatever Fin_age is. For
        ' example, St_age 40 writes 40 through 99.
        For i = 0 To 59

            xlSheet.Cells(5, i + 6) = St_age + i

        Next

        Dim fam_st_name As String = ""
        Dim Fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable

        Dim Hummei_tani_cage As Integer = 1
        Dim pat_cage As Integer

        ' The family structure rows fill rows 7 to 12 and supply the "本人" and "配偶者" ages and the
        ' "配偶者" name used by the rest of the method.
        Fam_stru_tbl = Mee.Fam_stru_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        If Fam_stru_tbl.Rows.Count > 0 Then
            Dim j As Integer
            Dim k As Integer

            ' At most six members are read. A "配偶者" or "本人" row after the sixth is never seen, so
            ' its name and age keep their defaults.
            If Fam_stru_tbl.Rows.Count > 6 Then
                j = 6
            Else
                j = Fam_stru_tbl.Rows.Count
            End If

            k = j - 1

            For i = 0 To k Step 1
                ' A member's name goes to column 1. The name of the "配偶者" row is also kept in
                ' fam_st_name, whose emptiness later decides whether survivor pensions are
                ' computed and added to rows 17, 18 and 24.
                If Fam_stru_tbl.Item(i).Isfam_nameNull = False Then
                    xlSheet.Cells(i + 7, 1) = Fam_stru_tbl.Item(i).fam_name
                    If Fam_stru_tbl.Item(i).Isrelation_mnoNull = False Then
                        If Fam_stru_tbl.Item(i).relation_mno = "配偶者" Then
                            fam_st_name = Fam_stru_tbl.Item(i).fam_name
                        End If
                    End If
                End If

                ' The age goes to column 6. A row with no name and age 0 is blanked again, so
                ' empty placeholder rows do not show a zero.
                If Fam_stru_tbl.Item(i).IsageNull = False Then
                    xlSheet.Cells(i + 7, 6) = Fam_stru_tbl.Item(i).age

                    If Fam_stru_tbl.Item(i).Isfam_nameNull = True And Fam_stru_tbl.Item(i).age = 0 Then
                        xlSheet.Cells(i + 7, 6) = ""
                    End If

                    ' The "本人" age and the "配偶者" age are kept for the offsets and loop bounds
                    ' below. If several rows share a relation, the later one wins.
                    If Fam_stru_tbl.Item(i).Isrelation_mnoNull = False Then
                        If Fam_stru_tbl.Item(i).relation_mno = "本人" Then
                            Hummei_tani_cage = Fam_stru_tbl.Item(i).age
                        ElseIf Fam_stru_tbl.Item(i).relation_mno = "配偶者" Then
                            pat_cage = Fam_stru_tbl.Item(i).age
                        End If
                    End If
                End If
            Next
        End If

        obj.ds(Fam_stru_tbl, Fam_pat_tbl, 0, "fam_name 様", "pat_name パターン（本人が万が一プラン）", xlSheet, 1, 2)

        Dim Hummei_tani_sageyy As Integer
        Dim Hummei_tani_sage As Integer
        Dim pat_sage As Integer
        Dim yyL As Integer
        Dim yy2 As Integer
        Dim yyL2 As Integer

        ' Hummei_tani_sageyy is the "本人" age and offsets the from_to years below. Hummei_tani_sage
        ' is the "配偶者" age when a named "配偶者" row exists, otherwise the "本人" age, and it sets the
        ' end of the year loops. With no matching row the "本人" age stays 1 and the "配偶者"
        ' age 0.
        Hummei_tani_sageyy = Hummei_tani_cage

        If fam_st_name = "" Then
            Hummei_tani_sage = Hummei_tani_cage
        Else
            Hummei_tani_sage = pat_cage
        End If

        ' pat_sage is the fixed top age for several loops that run over offsets 0 to pat_sage
        ' minus an age. With Hummei_tani_sage 38, for example, those loops cover offsets 0..62.
        pat_sage = 100

        ' These arrays are indexed by year offset. id_in collects every income amount that is
        ' shown on the sheet. rei_in, rei_flg, rei_up_in and rei_sum handle the transfer entries
        ' labeled "利子・配当・不動産", and eme_rei_in holds that income's yearly query values.
        Dim id_in(99) As Double
        Dim rei_in(99) As Double
        Dim eme_rei_in(99) As Double
        Dim rei_flg(99) As Double
        Dim rei_up_in(99) As Double
        Dim rei_sum(99) As Double

        Dim All_incom_tbl As moneyDataSet.all_income_tblDataTable = Mee.All_income_tblTableAdapter.GetDataBy11(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "本人給与・事業収入(1)")
        ' Column 5 holds each row's growth rate as a fraction, so a stored 2 becomes 0.02.
        If All_incom_tbl.Rows.Count > 0 Then
            xlSheet.Cells(15, 5) = All_incom_tbl.Item(0).growth_rate / 100
        End If

        ' Row 15 is set to 0 for every year the query returns, and these values are not added to
        ' id_in. The self's salary therefore shows as zero here and does not enter the displayed
        ' income totals.
        Dim All_incomyea_tbl As moneyDataSet.all_incomeyear_tblDataTable = Mee.All_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        ' An empty result gives -1, so the loop body never runs.
        Dim incomyear_rows As Integer = All_incomyea_tbl.Rows.Count - 1
        Dim ixt As Integer
        For ixt = 0 To incomyear_rows
            ' The year values are on the same age scale as St_age. Year 45 with St_age 40 lands in
            ' column 11.
            yyL = CInt(All_incomyea_tbl.Item(ixt).year - St_age + 6)
            xlSheet.Cells(15, yyL) = 0
        Next

        Dim All_incom1_tbl As moneyDataSet.all_income_tblDataTable = Mee.All_income_tblTableAdapter.GetDataBy11(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "配偶者給与・事業収入(1)")
        If All_incom1_tbl.Rows.Count > 0 Then
            xlSheet.Cells(16, 5) = All_incom1_tbl.Item(0).growth_rate / 100
        End If

        ' The "配偶者" salary goes to row 16 and is added to id_in at the offset yy2. yyL is the
        ' column for the same offset.
        Dim All_incomyea1_tbl As moneyDataSet.all_incomeyear_tblDataTable = Mee.All_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        Dim incomyear_rows1 As Integer = All_incomyea1_tbl.Rows.Count - 1
        Dim ixt1 As Integer
        For ixt1 = 0 To incomyear_rows1
            yyL = CInt(All_incomyea1_tbl.Item(ixt1).year - St_age + 6)
            yy2 = CInt(All_incomyea1_tbl.Item(ixt1).year - St_age)

            xlSheet.Cells(16, yyL) = All_incomyea1_tbl.Item(ixt1).values
            id_in(yy2) = id_in(yy2) + CDbl(All_incomyea1_tbl.Item(ixt1).values)
        Next

        Dim Increase_budget_in_tbl As moneyDataSet.increase_budget_in_tblDataTable
        Increase_budget_in_tbl = Mee.Increase_budget_in_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        ' The marix arrays are indexed by year offset. marixL and marixN hold own pension amounts
        ' by type, and marixM, marixO and marixP hold survivor amounts. marixQ collects the
        ' survivor total that row 40 adds as income.
        Dim marixL(99) As Double
        Dim marixM(99) As Double
        Dim marixN(99) As Double
        Dim marixO(99) As Double
        Dim marixP(99) As Double
        Dim marixQ(99) As Double

        ' fam_st_name is passed as a filter, and each row overwrites (does not add to) marixL at
        ' its offset. If a year appears twice, the later row replaces the earlier one.
        Dim Oth_incomeyear_tbl As moneyDataSet.oth_incomeyear_tblDataTable = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "基礎年金", CInt(St_age), CInt(Fin_age), fam_st_name)
        If Increase_budget_in_tbl.Rows.Count > 0 Then
            xlSheet.Cells(17, 5) = Increase_budget_in_tbl.Item(0).oth_inc_up_per1 / 100
        End If

        Dim ixx As Integer
        For ixx = 0 To Oth_incomeyear_tbl.Rows.Count - 1
            yy2 = CInt(Oth_incomeyear_tbl.Item(ixx).year - St_age)
            marixL(yy2) = Oth_incomeyear_tbl.Item(ixx).values
        Next

        ' The "厚生年金" amounts fill marixN in the same way, with later rows overwriting earlier
        ' ones.
        Dim Oth_incomey1_tbl As moneyDataSet.oth_incomeyear_tblDataTable = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "厚生年金", CInt(St_age), CInt(Fin_age), fam_st_name)
        Dim ixx1 As Integer

        For ixx1 = 0 To Oth_incomey1_tbl.Rows.Count - 1
            yy2 = CInt(Oth_incomey1_tbl.Item(ixx1).year - St_age)
            marixN(yy2) = Oth_incomey1_tbl.Item(ixx1).values
        Next

        ' The survivor-pension yearly amounts are divided by 10000 before they are compared with
        ' the own pension amounts. A stored 1,200,000 becomes 120. Basic pension and child amounts
        ' are summed into marixM.
        Dim Surpen_fai_tbl As moneyDataSet.surpen_faiyear_tblDataTable = Mee.Surpen_faiyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age), 1)

        For ixx = 0 To Surpen_fai_tbl.Rows.Count - 1
            yy2 = CInt(Surpen_fai_tbl.Item(ixx).year - St_age)
            marixM(yy2) = (Surpen_fai_tbl.Item(ixx).surv_base_pension + Surpen_fai_tbl.Item(ixx).surv_base_child) / 10000
            marixO(yy2) = (Surpen_fai_tbl.Item(ixx).surv_emp_pension) / 10000
            marixP(yy2) = (Surpen_fai_tbl.Item(ixx).surv_add_pension) / 10000
        Next

        ' The survivor rows 17 and 18 are filled only when a named "配偶者" row was found. Otherwise
        ' both rows keep whatever the sheet already holds, and marixQ stays zero.
        If fam_st_name <> "" Then

            Dim iwx As Integer
            ' The start expression is always 0, so the loop runs over offsets 0 to 100 minus
            ' Hummei_tani_sage, which are columns 6 onward.
            For iwx = Hummei_tani_sageyy - Hummei_tani_sageyy To pat_sage - Hummei_tani_sage
                yyL = iwx + 6
                Dim base_val As Double
                Dim emp_pen_val As Double

                ' Own basic pension and survivor basic pension are exclusive: only the larger one
                ' is kept, in its own slot. A tie goes to the survivor side. For example, L=78 and
                ' M=100 give base_val 0 and emp_pen_val 100.
                If marixL(iwx) > marixM(iwx) Then
                    base_val = marixL(iwx)
                    emp_pen_val = 0
                Else
                    base_val = 0
                    emp_pen_val = marixM(iwx)
                End If

                Dim emp_pen_valB As Double
                Dim emp_pen_valC As Double

                ' The same choice between own employee pension (N) and survivor employee pension
                ' (O). A tie again keeps the survivor amount in emp_pen_valB.
                If marixN(iwx) > marixO(iwx) Then
                    emp_pen_valC = marixN(iwx)
                    emp_pen_valB = 0
                Else
                    emp_pen_valC = 0
                    emp_pen_valB = marixO(iwx)
                End If

                Dim base_valB As Double
                ' Row 17 shows the own pensions that won, and this amount counts as ordinary
                ' income in id_in.
                base_valB = base_val + emp_pen_valC
                xlSheet.Cells(17, yyL) = base_valB
                id_in(iwx) = id_in(iwx) + base_valB
                Dim base_valC As Double
                ' Row 18 shows the survivor pensions that won plus marixP, which is always added.
                ' This amount goes to marixQ instead of id_in, so it reaches only the net row 40.
                ' For example, M=100, O=0 (with N larger) and P=15 give 115.
                base_valC = (emp_pen_val + emp_pen_valB) + marixP(iwx)
                marixQ(iwx) = marixQ(iwx) + base_valC
                xlSheet.Cells(18, yyL) = base_valC
            Next

        End If

        ' These matrices are indexed by start offset x and year offset y. marixS counts the
        ' children eligible in year y when the schedule starts at x. marixU and marixV are the
        ' survivor basic and employee amounts for (x, y), and marixT is the chosen total.
        ' marixR(x) is the total from x to the end, later added to rows 24 and 38 and to row 50's
        ' shortfall.
        Dim marixR(99) As Double
        Dim marixS(100, 100) As Double
        Dim marixT(100, 100) As Double
        Dim marixU(100, 100) As Double
        Dim marixV(100, 100) As Double
        Dim marixW(99) As Double
        Dim marixX(99) As Double
        Dim marixY(99) As Double
        Dim marixZ(99) As Double

        Dim Dam_nom As moneyDataSet.disurv_mstDataTable
        ' Only the first row of the master table is read below, so it must contain at least one
        ' row.
        Dam_nom = Mee.Disurv_mstTableAdapter.GetData()

        Dim Surpen_fai_tbl0 As moneyDataSet.surpen_faiyear_tblDataTable = Mee.Surpen_faiyear_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim Surpen_fai_tbl1 As moneyDataSet.surpen_fai_tblDataTable = Mee.Surpen_fai_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim Surpen_fai_tbl2 As moneyDataSet.surpen_fai_tbl1DataTable = Mee.Surpen_fai_tbl1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim hum_tani_age As Double
        Dim hum_tani_nennkinn_seikyu As Double
        Dim sankoi As Double
        Dim tairyoi As Double
        Dim sizun_age As Double
        Dim sizunA As Double
        Dim sizunA_f As Double
        Dim sizunB_f As Double
        Dim sizunC_f As Double
        Dim sizunD_f As Double
        Dim sizunE_f As Double
        Dim sizunF_f As Double
        Dim sizunG_f As Double
        Dim sizunH_f As Double

        ' hum_tani_age and hum_tani_nennkinn_seikyu equal St_age and Fin_age, computed the same
        ' way. sankoi, sizun_age and sizunA are age limits tested against age_y in the survivor
        ' loop below.
        hum_tani_age = base_date_mon(0)
        hum_tani_nennkinn_seikyu = Mee.family_age_status_r("配偶者", 100)
        sankoi = Mee.family_age_status_r("配偶者", 30)
        tairyoi = Mee.family_age_status_r("配偶者", 34)
        sizun_age = Mee.family_age_status_r("配偶者", 40)
        sizunA = Mee.family_age_status_r("配偶者", 64)

        ' Each child N gets a pair of values from family_age_status_r("子供N", 0) and ("子供N", 18).
        ' The pair bounds that child's age range on the same age scale. A child whose values are
        ' both zero adds nothing to marixS, because its range loop then starts at hum_tani_age and
        ' ends at 0 (as long as hum_tani_age is above 0).
        sizunA_f = Mee.family_age_status_r("子供１", 0)
        sizunB_f = Mee.family_age_status_r("子供１", 18)
        sizunC_f = Mee.family_age_status_r("子供２", 0)
        sizunD_f = Mee.family_age_status_r("子供２", 18)
        sizunE_f = Mee.family_age_status_r("子供３", 0)
        sizunF_f = Mee.family_age_status_r("子供３", 18)
        sizunG_f = Mee.family_age_status_r("子供４", 0)
        sizunH_f = Mee.family_age_status_r("子供４", 18)

        Dim sizunA_f2 As Double
        Dim sizunB_f2 As Double
        Dim sizunC_f2 As Double
        Dim sizunD_f2 As Double
        Dim sizunE_f2 As Double
        Dim sizunF_f2 As Double
        Dim sizunG_f2 As Double
        Dim sizunH_f2 As Double

        sizunA_f2 = Mee.family_age_status_r("子供５", 0)
        sizunB_f2 = Mee.family_age_status_r("子供５", 18)
        sizunC_f2 = Mee.family_age_status_r("子供６", 0)
        sizunD_f2 = Mee.family_age_status_r("子供６", 18)
        sizunE_f2 = Mee.family_age_status_r("子供７", 0)
        sizunF_f2 = Mee.family_age_status_r("子供７", 18)
        sizunG_f2 = Mee.family_age_status_r("子供８", 0)
        sizunH_f2 = Mee.family_age_status_r("子供８", 18)

        Dim Kyu_nenkin_shigen As Double
        Dim Kyu_nenkin_shigen2 As Double

        Dim ikk_santi As Double
        Dim ikk_santi2 As Double

        ' Row 0 of this table is read without a row check and supplies two average earnings and
        ' two period values for the survivor employee formula. Any null becomes 0. With both
        ' earnings 0, marixY and marixZ stay zero.
        If Surpen_fai_tbl1(0).Ismon_ave_earnNull = False Then
            Kyu_nenkin_shigen = Surpen_fai_tbl1(0).mon_ave_earn
        Else
            Kyu_nenkin_shigen = 0
        End If

        If Surpen_fai_tbl1(0).Ismon_ave_earn2Null = False Then
            Kyu_nenkin_shigen2 = Surpen_fai_tbl1(0).mon_ave_earn2
        Else
            Kyu_nenkin_shigen2 = 0
        End If

        If Surpen_fai_tbl1(0).Isins_pension_ageNull = False Then
            ikk_santi = Surpen_fai_tbl1(0).ins_pension_age
        Else
            ikk_santi = 0
        End If

        If Surpen_fai_tbl1(0).Isins_pension_age2Null = False Then
            ikk_santi2 = Surpen_fai_tbl1(0).ins_pension_age2
        Else
            ikk_santi2 = 0
        End If

        Dim syusyu_shigen As Double
        Dim kyuuno_shigen As Double
        Dim syusyu_shigen2 As Double
        Dim kyuuno_shigen2 As Double
        Dim syusyu_shigen3 As Double
        Dim kyuuno_shigen3 As Double
        Dim syusyu_shigen4 As Double
        Dim kyuuno_shigen4 As Double

        ' Each child's range starts at the later of the start age and the child's first age, so
        ' counting never begins before offset 0. For example, start age 40 and first age 38 give
        ' 40. A tie keeps the child's own value.
        If hum_tani_age > sizunA_f Then
            syusyu_shigen = hum_tani_age
        Else
            syusyu_shigen = sizunA_f
        End If

        If hum_tani_age > sizunC_f Then
            kyuuno_shigen = hum_tani_age
        Else
            kyuuno_shigen = sizunC_f
        End If

        If hum_tani_age > sizunE_f Then
            syusyu_shigen2 = hum_tani_age
        Else
            syusyu_shigen2 = sizunE_f
        End If

        If hum_tani_age > sizunG_f Then
            kyuuno_shigen2 = hum_tani_age
        Else
            kyuuno_shigen2 = sizunG_f
        End If

        If hum_tani_age > sizunA_f2 Then
            syusyu_shigen3 = hum_tani_age
        Else
            syusyu_shigen3 = sizunA_f2
        End If

        If hum_tani_age > sizunC_f2 Then
            kyuuno_shigen3 = hum_tani_age
        Else
            kyuuno_shigen3 = sizunC_f2
        End If

        If hum_tani_age > sizunE_f2 Then
            syusyu_shigen4 = hum_tani_age
        Else
            syusyu_shigen4 = sizunE_f2
        End If

        If hum_tani_age > sizunG_f2 Then
            kyuuno_shigen4 = hum_tani_age
        Else
            kyuuno_shigen4 = sizunG_f2
        End If

        Dim child_flg(99) As Double

        ' For every possible start offset idx_k, the eight loops below add 1 to marixS(idx_k, y)
        ' for each child whose clamped range covers year y.
        For age_k As Double = hum_tani_age To hum_tani_nennkinn_seikyu
            Dim idx_k As Double = age_k - hum_tani_age

            If Not sizunA_f = 0 And Not sizunB_f = 0 And age_k >= sizunA_f Then
                child_flg(idx_k) = 1
            ElseIf Not sizunC_f = 0 And Not sizunD_f = 0 And age_k >= sizunC_f Then
                child_flg(idx_k) = 1
            ElseIf Not sizunE_f = 0 And Not sizunF_f = 0 And age_k >= sizunE_f Then
                child_flg(idx_k) = 1
            ElseIf Not sizunG_f = 0 And Not sizunH_f = 0 And age_k >= sizunG_f Then
                child_flg(idx_k) = 1
            ElseIf Not sizunA_f2 = 0 And Not sizunB_f2 = 0 And age_k >= sizunA_f2 Then
                child_flg(idx_k) = 1
            ElseIf Not sizunC_f2 = 0 And Not sizunD_f2 = 0 And age_k >= sizunC_f2 Then
                child_flg(idx_k) = 1
            ElseIf Not sizunE_f2 = 0 And Not sizunF_f2 = 0 And age_k >= sizunE_f2 Then
                child_flg(idx_k) = 1
            ElseIf Not sizunG_f2 = 0 And Not sizunH_f2 = 0 And age_k >= sizunG_f2 Then
                child_flg(idx_k) = 1
            End If

            ' flg1 switches on once idx_c reaches idx_k and then stays on, so only years at or
            ' after the start offset are counted. For example, start age 40 with range 42..50
            ' marks (0,2)..(0,10) when idx_k=0, marks (5,5)..(5,10) when idx_k=5, and marks
            ' nothing when idx_k is past 10.
            Dim flg1 As Integer = 0
            For age_c As Double = syusyu_shigen To sizunB_f
                Dim idx_c As Double = age_c - hum_tani_age
                If idx_k = idx_c Then flg1 = 1
                If flg1 = 1 Then
                    marixS(idx_k, idx_c) = marixS(idx_k, idx_c) + 1
                End If
            Next

            ' Child 2 is counted the same way, adding to the same cells, so overlapping children
            ' raise the count to 2 or more.
            Dim flg2 As Integer = 0
            For age_c As Double = kyuuno_shigen To sizunD_f
                Dim idx_c As Double = age_c - hum_tani_age
                If idx_k = idx_c Then flg2 = 1
                If flg2 = 1 Then
                    marixS(idx_k, idx_c) = marixS(idx_k, idx_c) + 1
                End If
            Next

            Dim flg3 As Integer = 0
            For age_c As Double = syusyu_shigen2 To sizunF_f
                Dim idx_c As Double = age_c - hum_tani_age
                If idx_k = idx_c Then flg3 = 1
                If flg3 = 1 Then
                    marixS(idx_k, idx_c) = marixS(idx_k, idx_c) + 1
                End If
            Next

            Dim flg4 As Integer = 0
            For age_c As Double = kyuuno_shigen2 To sizunH_f
                Dim idx_c As Double = age_c - hum_tani_age
                If idx_k = idx_c Then flg4 = 1
                If flg4 = 1 Then
                    marixS(idx_k, idx_c) = marixS(idx_k, idx_c) + 1
                End If
            Next

            Dim flg5 As Integer = 0
            For age_c As Double = syusyu_shigen3 To sizunB_f2
                Dim idx_c As Double = age_c - hum_tani_age
                If idx_k = idx_c Then flg5 = 1
                If flg5 = 1 Then
                    marixS(idx_k, idx_c) = marixS(idx_k, idx_c) + 1
                End If
            Next

            Dim flg6 As Integer = 0
            For age_c As Double = kyuuno_shigen3 To sizunD_f2
                Dim idx_c As Double = age_c - hum_tani_age
                If idx_k = idx_c Then flg6 = 1
                If flg6 = 1 Then
                    marixS(idx_k, idx_c) = marixS(idx_k, idx_c) + 1
                End If
            Next

            Dim flg7 As Integer = 0
            For age_c As Double = syusyu_shigen4 To sizunF_f2
                Dim idx_c As Double = age_c - hum_tani_age
                If idx_k = idx_c Then flg7 = 1
                If flg7 = 1 Then
                    marixS(idx_k, idx_c) = marixS(idx_k, idx_c) + 1
                End If
            Next

            Dim flg8 As Integer = 0
            For age_c As Double = kyuuno_shigen4 To sizunH_f2
                Dim idx_c As Double = age_c - hum_tani_age
                If idx_k = idx_c Then flg8 = 1
                If flg8 = 1 Then
                    marixS(idx_k, idx_c) = marixS(idx_k, idx_c) + 1
                End If
            Next
        Next

        ' For each start offset idx_x, the inner loop builds the survivor amounts for every later
        ' year and sums them into marixR(idx_x). surv_sum, emp_sum and young_flg are new arrays on
        ' each pass, so no sums carry over between start offsets.
        For age_x As Double = hum_tani_age To hum_tani_nennkinn_seikyu
            Dim idx_x As Double = age_x - hum_tani_age
            Dim surv_sum(99) As Double
            Dim emp_sum(99) As Double
            Dim young_flg(99) As Double
            young_flg(idx_x) = 0
            Dim st_flg As Integer = 0
            ' st_flg switches on at idx_y = idx_x, so only years from the start offset onward add
            ' to the sums.
            For age_y As Double = hum_tani_age To hum_tani_nennkinn_seikyu
                Dim idx_y As Double = age_y - hum_tani_age
                If idx_x = idx_y Then st_flg = 1
                If st_flg = 1 Then
                    Dim emp_val1 As Double
                    Dim emp_val2 As Double
                    Dim base_sel As Double
                    Dim emp_sel As Double

                    ' When taxable is "はい", both the survivor basic and child amounts are zero.
                    ' Otherwise they follow the child count c = marixS(x,y): c=1 gives chi1, c=2
                    ' gives 2×chi1, and c>2 gives 2×chi1 + (c−2)×chi2. For example, c=4 gives
                    ' 2×chi1 + 2×chi2. With c=0 there is no basic amount either.
                    If Surpen_fai_tbl2(0).taxable = "はい" Then
                        marixW(idx_y) = 0
                        marixX(idx_y) = 0
                    Else
                        If marixS(idx_x, idx_y) = 1 Then
                            marixW(idx_y) = Dam_nom(0).surv_base_val
                            marixX(idx_y) = Dam_nom(0).surv_chi1_val
                        ElseIf marixS(idx_x, idx_y) = 2 Then
                            marixW(idx_y) = Dam_nom(0).surv_base_val
                            marixX(idx_y) = Dam_nom(0).surv_chi1_val * 2
                        ElseIf marixS(idx_x, idx_y) > 2 Then
                            marixW(idx_y) = Dam_nom(0).surv_base_val
                            marixX(idx_y) = Dam_nom(0).surv_chi1_val * 2 + (marixS(idx_x, idx_y) - 2) * Dam_nom(0).surv_chi2_val
                        Else
                            marixW(idx_y) = 0
                            marixX(idx_y) = 0
                        End If
                    End If

                    ' VB evaluates And before Or, so marixY is zero when both earnings are zero,
                    ' or when taxable is "はい".
                    If Kyu_nenkin_shigen = 0 And Kyu_nenkin_shigen2 = 0 Or Surpen_fai_tbl2(0).taxable = "はい" Then
                        marixY(idx_y) = 0
                    Else
                        ' young_flg marks the start offset when some counted year is below the
                        ' sankoi age and has no eligible child. It then switches marixR to the
                        ' lump-style formula used after this loop.
                        If age_y < sankoi And marixS(idx_x, idx_y) = 0 Then young_flg(idx_x) = 1
                        If marixS(idx_x, idx_y) = 0 Then
                            ' Each earnings value is multiplied by its rate over 1000 and by its
                            ' period, the two products are added, and the sum is scaled by 3/4 and
                            ' by 10000. For example, earnings 30, rate 5, period 300 and no second
                            ' earnings give 45, then 33.75, then 337500. emp_val2 uses the other
                            ' rates and multiplies by two more factors, and the larger of the two
                            ' results is kept (a tie keeps emp_val1).
                            emp_val1 = (Kyu_nenkin_shigen * CDbl(Dam_nom(0).surv_emp1_val) / 1000 * ikk_santi + Kyu_nenkin_shigen2 * CDbl(Dam_nom(0).surv_emp2_val) / 1000 * ikk_santi2) * 3 / 4 * 10000
                            emp_val2 = (Kyu_nenkin_shigen * CDbl(Dam_nom(0).surv_emp3_val) / 1000 * ikk_santi + Kyu_nenkin_shigen2 * CDbl(Dam_nom(0).surv_emp4_val) / 1000 * ikk_santi2) * CDbl(Dam_nom(0).surv_emp5_val) * CDbl(Dam_nom(0).surv_emp6_val) * 3 / 4 * 10000
                            If emp_val1 < emp_val2 Then
                                marixY(idx_y) = emp_val2
                            Else
                                marixY(idx_y) = emp_val1
                            End If
                        Else
                            If age_y < sankoi And marixS(idx_x, idx_y) = 0 Then young_flg(idx_x) = 1
                            emp_val1 = (Kyu_nenkin_shigen * CDbl(Dam_nom(0).surv_emp1_val) / 1000 * ikk_santi + Kyu_nenkin_shigen2 * CDbl(Dam_nom(0).surv_emp2_val) / 1000 * ikk_santi2) * 3 / 4 * 10000
                            emp_val2 = (Kyu_nenkin_shigen * CDbl(Dam_nom(0).surv_emp3_val) / 1000 * ikk_santi + Kyu_nenkin_shigen2 * CDbl(Dam_nom(0).surv_emp4_val) / 1000 * ikk_santi2) * CDbl(Dam_nom(0).surv_emp5_val) * CDbl(Dam_nom(0).surv_emp6_val) * 3 / 4 * 10000
                            If emp_val1 < emp_val2 Then
                                marixY(idx_y) = emp_val2
                            Else
                                marixY(idx_y) = emp_val1
                            End If
                        End If
                    End If

                    ' The extra elderly amount applies only in years with no eligible child, with
                    ' age_y above sizun_age and at most sizunA, and only when some earnings are
                    ' non-zero and taxable is not "はい".
                    If Surpen_fai_tbl2(0).taxable = "はい" Then
                        marixZ(idx_y) = 0
                    Else
                        If Kyu_nenkin_shigen = 0 And Kyu_nenkin_shigen2 = 0 Then
                            marixZ(idx_y) = 0
                        ElseIf age_y > sizun_age And age_y <= sizunA And marixS(idx_x, idx_y) = 0 Then
                            marixZ(idx_y) = Dam_nom(0).surv_elderly
                        Else
                            marixZ(idx_y) = 0
                        End If
                    End If

                    ' Dividing by 10000 puts the survivor amounts on the same scale as marixL and
                    ' marixN, so they can be compared with them next.
                    marixU(idx_x, idx_y) = (marixW(idx_y) + marixX(idx_y)) / 10000
                    marixV(idx_x, idx_y) = marixY(idx_y) / 10000

                    ' A survivor amount is kept only when it is at least the matching own pension
                    ' for that year. If the own pension is larger, the survivor part counts as 0.
                    ' A tie keeps the survivor amount.
                    If marixL(idx_y) > marixU(idx_x, idx_y) Then
                        base_sel = 0
                    Else
                        base_sel = marixU(idx_x, idx_y)
                    End If

                    If marixN(idx_y) > marixV(idx_x, idx_y) Then
                        emp_sel = 0
                    Else
                        emp_sel = marixV(idx_x, idx_y)
                    End If

                    ' marixT is the survivor total chosen for (x, y). surv_sum adds it up over all
                    ' years from x, and emp_sum adds up the own employee pension over the same
                    ' years.
                    marixT(idx_x, idx_y) = base_sel + emp_sel + marixZ(idx_y) / 10000
                    surv_sum(idx_x) = surv_sum(idx_x) + marixT(idx_x, idx_y)
                    emp_sum(idx_x) = emp_sum(idx_x) + marixN(idx_y)
                End If
            Next

            ' With young_flg set, marixR(x) is five times the survivor employee amount at the
            ' start year plus the sum of own employee pensions. For example, V(x,x)=50 and
            ' emp_sum=300 give 550. Otherwise it is the plain sum of the chosen survivor totals.
            If young_flg(idx_x) = 1 Then
                marixR(idx_x) = marixV(idx_x, idx_x) * 5
                marixR(idx_x) = marixR(idx_x) + emp_sum(idx_x)
            Else
                marixR(idx_x) = surv_sum(idx_x)
            End If
        Next

        ' Corporate pension (row 19) and private pension (row 20) are copied per year and added to
        ' id_in at the matching offset.
        Dim Oth_incomey2_tbl As moneyDataSet.oth_incomeyear_tblDataTable = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "企業年金", CInt(St_age), CInt(Fin_age), fam_st_name)
        If Increase_budget_in_tbl.Rows.Count > 0 Then
            xlSheet.Cells(19, 5) = Increase_budget_in_tbl.Item(0).oth_inc_up_per2 / 100
        End If
        For ix As Integer = 0 To Oth_incomey2_tbl.Rows.Count - 1
            yyL = CInt(Oth_incomey2_tbl(ix).year - St_age + 6)
            yy2 = CInt(Oth_incomey2_tbl(ix).year - St_age)
            xlSheet.Cells(19, yyL) = Oth_incomey2_tbl(ix).values
            id_in(yy2) = id_in(yy2) + CDbl(Oth_incomey2_tbl(ix).values)
        Next

        Dim Oth_incomey3_tbl As moneyDataSet.oth_incomeyear_tblDataTable = Mee.Oth_incomeyear_tblTableAdapter.sum_val2(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "私的年金", CInt(St_age), CInt(Fin_age), fam_st_name)
        If Increase_budget_in_tbl.Rows.Count > 0 Then
            xlSheet.Cells(20, 5) = Increase_budget_in_tbl.Item(0).oth_inc_up_per3 / 100
        End If
        For ix As Integer = 0 To Oth_incomey3_tbl.Rows.Count - 1
            yyL = CInt(Oth_incomey3_tbl(ix).year - St_age + 6)
            yy2 = CInt(Oth_incomey3_tbl(ix).year - St_age)
            xlSheet.Cells(20, yyL) = Oth_incomey3_tbl(ix).values
            id_in(yy2) = id_in(yy2) + CDbl(Oth_incomey3_tbl(ix).values)
        Next

        ' The deposit growth rates in this table are read without a row check in the deposit loops
        ' below, so it must have a row whenever those loops run.
        Dim Increase_budget_dep_tbl As moneyDataSet.increase_budget_dep_tblDataTable = Mee.Increase_budget_dep_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' Entries with flg 1 apply to a single year. Other entries repeat every year from their
        ' start year up to age 100. Offsets here are taken from the "本人" age (Hummei_tani_sageyy),
        ' not from St_age. rei_flg(k)=k marks the years that received an entry.
        Dim From_to_rei_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "利子・配当・不動産")
        For ix As Integer = 0 To From_to_rei_tbl.Rows.Count - 1
            If From_to_rei_tbl(ix).flg = 1 Then
                yyL = From_to_rei_tbl(ix).year - Hummei_tani_sageyy
                rei_flg(yyL) = yyL
                rei_in(yyL) = rei_in(yyL) + From_to_rei_tbl(ix).val
            Else
                Dim yr_st As Integer = From_to_rei_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    rei_flg(k) = k
                    rei_in(k) = rei_in(k) + From_to_rei_tbl(ix).val
                Next
            End If
        Next

        ' Marked years take rei_in as it is, and other years apply the income growth rate, which
        ' needs row 0 of the income increase table. Unset entries are 0, so offset 0 always passes
        ' the marker test.
        For ix As Integer = Hummei_tani_sageyy - Hummei_tani_sageyy To pat_sage - Hummei_tani_sageyy
            If rei_flg(ix) = ix Then
                rei_up_in(ix) = rei_in(ix)
            Else
                rei_up_in(ix) = rei_in(ix) * CDbl(1 + Increase_budget_in_tbl(0).re_interd_up_per / 100)
            End If
            rei_sum(ix) = rei_sum(ix) + rei_up_in(ix)
        Next

        ' Each returned year overwrites eme_rei_in at its offset. yy2 gets the same value as yyL
        ' and is not used here.
        Dim Eme_re_interdyear_tbl As moneyDataSet.eme_re_interdyear_tblDataTable = Mee.Eme_re_interdyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age), 1)
        If Increase_budget_in_tbl.Rows.Count > 0 Then
            xlSheet.Cells(21, 5) = Increase_budget_in_tbl.Item(0).re_interd_up_per / 100
        End If
        For ix As Integer = 0 To Eme_re_interdyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_re_interdyear_tbl(ix).year - St_age)
            yy2 = CInt(Eme_re_interdyear_tbl(ix).year - St_age)
            eme_rei_in(yyL) = CDbl(Eme_re_interdyear_tbl(ix).values)
        Next

        ' Row 21 combines the queried values with the transfer-based amounts, and the same sum is
        ' added to id_in for offsets 0 to 100 minus Hummei_tani_sage.
        For ix As Integer = Hummei_tani_sageyy - Hummei_tani_sageyy To pat_sage - Hummei_tani_sage
            yyL = ix + 6
            xlSheet.Cells(21, yyL) = eme_rei_in(ix) + rei_sum(ix)
            id_in(ix) = id_in(ix) + eme_rei_in(ix) + rei_sum(ix)
        Next

        ' This query takes its ages as strings, and the year column is converted back with CDbl
        ' before the offset is computed.
        Dim Eme_tmp_incomeyear_tbl As moneyDataSet.eme_tmp_incomeyear_tblDataTable = Mee.Eme_tmp_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CStr(St_age), CStr(Fin_age), 1)
        If Increase_budget_in_tbl.Rows.Count > 0 Then
            xlSheet.Cells(22, 5) = Increase_budget_in_tbl.Item(0).tmp_inc_up_per / 100
        End If
        For ix As Integer = 0 To Eme_tmp_incomeyear_tbl.Rows.Count - 1
            yyL = CInt(CDbl(Eme_tmp_incomeyear_tbl(ix).year) - St_age + 6)
            yy2 = CInt(CDbl(Eme_tmp_incomeyear_tbl(ix).year) - St_age)
            xlSheet.Cells(22, yyL) = Eme_tmp_incomeyear_tbl(ix).values
            id_in(yy2) = id_in(yy2) + CDbl(Eme_tmp_incomeyear_tbl(ix).values)
        Next

        Dim Eme_ano_incomeyear_tbl As moneyDataSet.eme_ano_incomeyear_tblDataTable = Mee.Eme_ano_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age), 1)
        If Increase_budget_in_tbl.Rows.Count > 0 Then
            xlSheet.Cells(23, 5) = Increase_budget_in_tbl.Item(0).ano_inc_up_per / 100
        End If
        For ix As Integer = 0 To Eme_ano_incomeyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_ano_incomeyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_ano_incomeyear_tbl(ix).year - St_age)
            xlSheet.Cells(23, yyL) = Eme_ano_incomeyear_tbl(ix).values
            id_in(yy2) = id_in(yy2) + CDbl(Eme_ano_incomeyear_tbl(ix).values)
        Next

        ' id_out collects every expense amount shown in rows 25 to 36, per year offset, in the
        ' same way that id_in collects income.
        Dim id_out(99) As Double

        Dim Soc_ins_tbl As moneyDataSet.soc_ins_tblDataTable = Mee.Soc_ins_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        If Soc_ins_tbl.Rows.Count > 0 Then
            If Not Soc_ins_tbl(0).Isgrowth_rateNull Then
                xlSheet.Cells(25, 5) = Soc_ins_tbl(0).growth_rate / 100
            End If
        End If
        Dim Eme_soc_insyear_tbl As moneyDataSet.eme_soc_insyear_tblDataTable = Mee.Eme_soc_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age), 1)
        For ix As Integer = 0 To Eme_soc_insyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_soc_insyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_soc_insyear_tbl(ix).year - St_age)
            xlSheet.Cells(25, yyL) = Eme_soc_insyear_tbl(ix).value
            id_out(yy2) = id_out(yy2) + CDbl(Eme_soc_insyear_tbl(ix).value)
        Next

        Dim Tax_tbl As moneyDataSet.tax_tblDataTable = Mee.Tax_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        If Tax_tbl.Rows.Count > 0 Then
            If Not Tax_tbl(0).Isgrowth_rateNull Then
                xlSheet.Cells(26, 5) = Tax_tbl(0).growth_rate / 100
            End If
        End If
        Dim Eme_taxyear_tbl As moneyDataSet.eme_taxyear_tblDataTable = Mee.Eme_taxyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age), 1)
        For ix As Integer = 0 To Eme_taxyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_taxyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_taxyear_tbl(ix).year - St_age)
            xlSheet.Cells(26, yyL) = Eme_taxyear_tbl(ix).value
            id_out(yy2) = id_out(yy2) + CDbl(Eme_taxyear_tbl(ix).value)
        Next

        Dim Increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Mee.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        If Increase_budget_pay_tbl.Rows.Count > 0 Then
            xlSheet.Cells(27, 5) = Increase_budget_pay_tbl(0).payment_up_per / 100
        End If
        ' pay_out remembers each year's payment so that the second-life block below can add to the
        ' same row 27 cell instead of replacing it.
        Dim Paymentyear_tbl As moneyDataSet.paymentyear_tblDataTable = Mee.Paymentyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        Dim pay_out(99) As Double
        For ix As Integer = 0 To Paymentyear_tbl.Rows.Count - 1
            yyL = CInt(Paymentyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Paymentyear_tbl(ix).year - St_age)
            xlSheet.Cells(27, yyL) = Paymentyear_tbl(ix).values
            pay_out(yy2) = CDbl(Paymentyear_tbl(ix).values)
            id_out(yy2) = id_out(yy2) + CDbl(Paymentyear_tbl(ix).values)
        Next

        Dim Eme_second_lifeyear_tbl As moneyDataSet.eme_second_lifeyear_tblDataTable = Mee.Eme_second_lifeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Eme_second_lifeyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_second_lifeyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_second_lifeyear_tbl(ix).year - St_age)
            ' When a payment already exists for the year, the cell shows the sum. For example,
            ' payment 200 and second-life 50 give 250. Only the second-life value is added to
            ' id_out here, because the payment was added above.
            If pay_out(yy2) = 0 Then
                xlSheet.Cells(27, yyL) = Eme_second_lifeyear_tbl(ix).values
            Else
                xlSheet.Cells(27, yyL) = CDbl(Eme_second_lifeyear_tbl(ix).values) + pay_out(yy2)
            End If
            id_out(yy2) = id_out(yy2) + CDbl(Eme_second_lifeyear_tbl(ix).values)
        Next

        If Increase_budget_pay_tbl.Rows.Count > 0 Then
            xlSheet.Cells(28, 5) = Increase_budget_pay_tbl(0).housing_up_per / 100
        End If
        ' The house yearly rows are fetched here and only used in the house block further below,
        ' which writes row 28.
        Dim Eme_house_yr As moneyDataSet.eme_houseyear_tblDataTable = Mee.Eme_houseyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))

        If Increase_budget_pay_tbl.Rows.Count > 0 Then
            xlSheet.Cells(29, 5) = Increase_budget_pay_tbl(0).education_up_per / 100
        End If
        Dim Eme_child_eduyear_tbl As moneyDataSet.eme_child_eduyear_tblDataTable = Mee.Eme_child_eduyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Eme_child_eduyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_child_eduyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_child_eduyear_tbl(ix).year - St_age)
            xlSheet.Cells(29, yyL) = Eme_child_eduyear_tbl(ix).values
            id_out(yy2) = id_out(yy2) + CDbl(Eme_child_eduyear_tbl(ix).values)
        Next

        ' Row 30 has no growth rate in the increase table, so a fixed text value is written
        ' instead.
        xlSheet.Cells(30, 5) = "0.0%"
        Dim Eme_child_maryear_tbl As moneyDataSet.eme_child_maryear_tblDataTable = Mee.Eme_child_maryear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Eme_child_maryear_tbl.Rows.Count - 1
            yyL = CInt(Eme_child_maryear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_child_maryear_tbl(ix).year - St_age)
            xlSheet.Cells(30, yyL) = Eme_child_maryear_tbl(ix).values
            id_out(yy2) = id_out(yy2) + CDbl(Eme_child_maryear_tbl(ix).values)
        Next

        If Increase_budget_pay_tbl.Rows.Count > 0 Then
            xlSheet.Cells(31, 5) = Increase_budget_pay_tbl(0).durable_goods_ip_per / 100
        End If
        Dim Eme_durable_goodsyear_tbl As moneyDataSet.eme_durable_goodsyear_tblDataTable = Mee.Eme_durable_goodsyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Eme_durable_goodsyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_durable_goodsyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_durable_goodsyear_tbl(ix).year - St_age)
            xlSheet.Cells(31, yyL) = Eme_durable_goodsyear_tbl(ix).values
            id_out(yy2) = id_out(yy2) + CDbl(Eme_durable_goodsyear_tbl(ix).values)
        Next

        If Increase_budget_pay_tbl.Rows.Count > 0 Then
            xlSheet.Cells(32, 5) = Increase_budget_pay_tbl(0).leisure_up_per / 100
        End If
        Dim Eme_leisureyear_tbl As moneyDataSet.eme_leisureyear_tblDataTable = Mee.Eme_leisureyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Eme_leisureyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_leisureyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_leisureyear_tbl(ix).year - St_age)
            xlSheet.Cells(32, yyL) = Eme_leisureyear_tbl(ix).values
            id_out(yy2) = id_out(yy2) + CDbl(Eme_leisureyear_tbl(ix).values)
        Next

        Dim Eme_loanyear_tbl As moneyDataSet.eme_loanyear_tblDataTable = Mee.Eme_loanyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Eme_loanyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_loanyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_loanyear_tbl(ix).year - St_age)
            xlSheet.Cells(33, yyL) = Eme_loanyear_tbl(ix).values
            id_out(yy2) = id_out(yy2) + CDbl(Eme_loanyear_tbl(ix).values)
        Next

        Dim Eme_life_insyear_tbl As moneyDataSet.eme_life_insyear_tblDataTable = Mee.Eme_life_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Eme_life_insyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_life_insyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_life_insyear_tbl(ix).year - St_age)
            xlSheet.Cells(34, yyL) = Eme_life_insyear_tbl(ix).values
            id_out(yy2) = id_out(yy2) + CDbl(Eme_life_insyear_tbl(ix).values)
        Next

        Dim Eme_damage_insyear_tbl As moneyDataSet.eme_damage_insyear_tblDataTable = Mee.Eme_damage_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Eme_damage_insyear_tbl.Rows.Count - 1
            yyL = CInt(Eme_damage_insyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Eme_damage_insyear_tbl(ix).year - St_age)
            xlSheet.Cells(35, yyL) = Eme_damage_insyear_tbl(ix).values
            id_out(yy2) = id_out(yy2) + CDbl(Eme_damage_insyear_tbl(ix).values)
        Next

        ' arrd_out keeps each year's row 36 amount, so that out_rest can remove the later years'
        ' amounts.
        Dim arrd_out(99) As Double
        If Increase_budget_pay_tbl.Rows.Count > 0 Then
            xlSheet.Cells(36, 5) = Increase_budget_pay_tbl(0).detha_arrd_up_per / 100
        End If
        Dim Arrd_found_dyear_tbl As moneyDataSet.arrd_found_dyear_tblDataTable = Mee.Arrd_found_dyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Arrd_found_dyear_tbl.Rows.Count - 1
            yyL = CInt(Arrd_found_dyear_tbl(ix).year - St_age + 6)
            yy2 = CInt(Arrd_found_dyear_tbl(ix).year - St_age)
            xlSheet.Cells(36, yyL) = Arrd_found_dyear_tbl(ix).values
            id_out(yy2) = id_out(yy2) + CDbl(Arrd_found_dyear_tbl(ix).values)
            arrd_out(yy2) = CDbl(Arrd_found_dyear_tbl(ix).values)
        Next

        ' Row 42 values are only displayed and are not added to id_in or id_out.
        Dim Bus_bene_dyear_tbl As moneyDataSet.bus_bene_dyear_tblDataTable = Mee.Bus_bene_dyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Bus_bene_dyear_tbl.Rows.Count - 1
            yyL = CInt(Bus_bene_dyear_tbl(ix).year - St_age + 6)
            Dim bene_val As Double = CDbl(Bus_bene_dyear_tbl(ix).values)
            xlSheet.Cells(42, yyL) = bene_val
        Next

        ' Only the first three houses returned have rows: aid amounts go to rows 43–45 and
        ' scheduled values to rows 46–48, and any further house is skipped. Aid fills columns 6
        ' through 6 plus sche_year, and scheduled values fill one column fewer. For example,
        ' sche_year 3 puts aid in four columns and scheduled values in three.
        Dim Eme_house_tbl As moneyDataSet.eme_house_tblDataTable = Mee.Eme_house_tblTableAdapter.top3_sel(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1)
        For qr As Integer = 0 To Eme_house_tbl.Rows.Count - 1
            If Not Eme_house_tbl(qr).Ishouse_noNull Then
                If Not Eme_house_tbl(qr).Issche_yearNull Then
                    For qv As Integer = 0 To Eme_house_tbl(qr).sche_year
                        yyL = qv + 6
                        If Not Eme_house_tbl(qr).Isaid_valNull Then
                            If qr = 0 Then
                                xlSheet.Cells(43, yyL) = Eme_house_tbl(qr).aid_val
                            ElseIf qr = 1 Then
                                xlSheet.Cells(44, yyL) = Eme_house_tbl(qr).aid_val
                            ElseIf qr = 2 Then
                                xlSheet.Cells(45, yyL) = Eme_house_tbl(qr).aid_val
                            End If
                        End If
                    Next
                    For rb As Integer = 0 To Eme_house_tbl(qr).sche_year - 1
                        yyL = rb + 6
                        If Not Eme_house_tbl(qr).Issche_valNull Then
                            If qr = 0 Then
                                xlSheet.Cells(46, yyL) = Eme_house_tbl(qr).sche_val
                            ElseIf qr = 1 Then
                                xlSheet.Cells(47, yyL) = Eme_house_tbl(qr).sche_val
                            ElseIf qr = 2 Then
                                xlSheet.Cells(48, yyL) = Eme_house_tbl(qr).sche_val
                            End If
                        End If
                    Next
                End If
            End If
        Next

        Dim house_loan(99, 99) As Double
        Dim house_oth(99, 99) As Double
        Dim house_sche(99) As Double
        Dim house_out(99) As Double
        Dim house_ix As Integer = 0
        ' house_loan and house_oth collect each house's yearly loan and other costs. A non-zero
        ' down_payment is added to the loan part and property_tax to the other part. A null or
        ' zero down_payment adds neither. house_ix is set to rh at each matching year row and
        ' bounds the later loops.
        For rh As Integer = 0 To Eme_house_tbl.Rows.Count - 1
            For rj As Integer = 0 To Eme_house_yr.Rows.Count - 1
                If Eme_house_tbl(rh).house_no = Eme_house_yr(rj).house_no Then
                    house_ix = rh
                    yy2 = CInt(Eme_house_yr(rj).year - St_age)
                    If Not Eme_house_yr(rj).Isdown_paymentNull Then
                        If Eme_house_yr(rj).down_payment = 0 Then
                            house_loan(house_ix, yy2) = house_loan(house_ix, yy2) + CDbl(Eme_house_yr(rj).loan_val)
                            house_oth(house_ix, yy2) = house_oth(house_ix, yy2) + CDbl(Eme_house_yr(rj).house_oth)
                        Else
                            house_loan(house_ix, yy2) = house_loan(house_ix, yy2) + CDbl(Eme_house_yr(rj).loan_val) + Eme_house_yr(rj).down_payment
                            If Not Eme_house_yr(rj).Isproperty_taxNull Then
                                house_oth(house_ix, yy2) = house_oth(house_ix, yy2) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).property_tax
                            Else
                                house_oth(house_ix, yy2) = house_oth(house_ix, yy2) + CDbl(Eme_house_yr(rj).house_oth)
                            End If
                        End If
                    Else
                        house_loan(house_ix, yy2) = house_loan(house_ix, yy2) + CDbl(Eme_house_yr(rj).loan_val)
                        house_oth(house_ix, yy2) = house_oth(house_ix, yy2) + CDbl(Eme_house_yr(rj).house_oth)
                    End If

                    ' house_sche holds each house's schedule length as an offset. It splits the
                    ' years into "before" and "from the schedule on" in the house_out cases below
                    ' and again in out_rest.
                    If Not Eme_house_tbl(rh).Issche_yearNull Then
                        house_sche(house_ix) = Eme_house_tbl(rh).sche_year
                    End If

                    yyL = CInt(Eme_house_yr(rj).year - St_age + 6)

                    ' house_out adds every house's cost per offset. With a non-zero down payment,
                    ' property_tax is added at offset 0 and at offsets from house_sche on, but not
                    ' in between. With a zero or null down payment, nothing is added at offset 0,
                    ' property_tax is subtracted before house_sche, and nothing changes after it.
                    ' For example, with a zero down payment, loan 100, other costs 20 and tax 5,
                    ' offset 0 gives 120 and offset 1 (before the schedule) gives 115.
                    If Not Eme_house_yr(rj).Isdown_paymentNull Then
                        If Eme_house_yr(rj).down_payment = 0 Then
                            If yy2 = 0 Then
                                house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment
                            ElseIf yy2 < house_sche(house_ix) Then
                                If Not Eme_house_yr(rj).Isproperty_taxNull Then
                                    house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment - Eme_house_yr(rj).property_tax
                                Else
                                    house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment
                                End If
                            Else
                                house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment
                            End If
                        Else
                            If yy2 = 0 Then
                                If Not Eme_house_yr(rj).Isproperty_taxNull Then
                                    house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment + Eme_house_yr(rj).property_tax
                                Else
                                    house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment
                                End If
                            ElseIf yy2 < house_sche(house_ix) Then
                                house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment
                            Else
                                If Not Eme_house_yr(rj).Isproperty_taxNull Then
                                    house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment + Eme_house_yr(rj).property_tax
                                Else
                                    house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) + Eme_house_yr(rj).down_payment
                                End If
                            End If
                        End If
                        ' Row 28 is rewritten each time a house adds to the same year, so the
                        ' final value shows the total for all houses.
                        xlSheet.Cells(28, yyL) = house_out(yy2)
                    Else
                        If yy2 = 0 Then
                            house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth)
                        ElseIf yy2 < house_sche(house_ix) Then
                            If Not Eme_house_yr(rj).Isproperty_taxNull Then
                                house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth) - Eme_house_yr(rj).property_tax
                            Else
                                house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth)
                            End If
                        Else
                            house_out(yy2) = house_out(yy2) + CDbl(Eme_house_yr(rj).loan_val) + CDbl(Eme_house_yr(rj).house_oth)
                        End If
                        xlSheet.Cells(28, yyL) = house_out(yy2)
                    End If
                    ' After both loops, house_ix holds the index of the last house with any year
                    ' row, or 0 when none matched. It bounds the loops over houses below.
                    house_ix = rh
                End If
            Next
        Next

        Dim house_loan_sum(99, 99) As Double
        Dim house_oth_sum(99, 99) As Double
        ' yyL counts down from the last offset to 0, so each entry becomes the sum of itself and
        ' everything after it. For example, values 10, 20, 30 at offsets 0..2 give sums 60, 50,
        ' 30. The read at yyL+1 needs Fin_age minus St_age to be at most 98.
        For sc As Integer = 0 To house_ix
            For age_h As Double = St_age To Fin_age
                yyL = CInt(Fin_age - age_h)
                yy2 = CInt(age_h - St_age)
                house_oth_sum(sc, yyL) = house_oth_sum(sc, yyL + 1) + house_oth(sc, yyL)
                house_loan_sum(sc, yyL) = house_loan_sum(sc, yyL + 1) + house_loan(sc, yyL)
            Next
        Next

        ' dep1 to dep4 are four deposit buckets matched by the labels "①" to "④". The _to arrays
        ' hold amounts paid in and the _from arrays amounts taken out, stored as negatives. _bal
        ' and _tot are the yearly balance before and after the transfers.
        Dim dep1_to(99) As Double
        Dim dep1_from(99) As Double
        Dim dep1_bal(99) As Double
        Dim dep1_tot(99) As Double
        Dim dep2_to(99) As Double
        Dim dep2_from(99) As Double
        Dim dep2_bal(99) As Double
        Dim dep2_tot(99) As Double
        Dim dep2_to_sum(99) As Double
        Dim dep2_to_flg(99) As Double
        Dim dep2_to_up(99) As Double
        Dim dep2_from_sum(99) As Double
        Dim dep2_from_flg(99) As Double
        Dim dep2_from_val(99) As Double
        Dim dep3_to(99) As Double
        Dim dep3_from(99) As Double
        Dim dep3_bal(99) As Double
        Dim dep3_tot(99) As Double
        Dim dep3_to_sum(99) As Double
        Dim dep3_to_flg(99) As Double
        Dim dep3_to_val(99) As Double
        Dim dep3_from_sum(99) As Double
        Dim dep3_from_flg(99) As Double
        Dim dep3_from_val(99) As Double
        Dim dep4_to(99) As Double
        Dim dep4_from(99) As Double
        Dim dep3_int(99) As Double
        Dim dep3_int_tot(99) As Double
        Dim dep3_int_sum(99) As Double
        Dim dep4_to_flg(99) As Double
        Dim dep3_int_val(99) As Double
        Dim dep4_from_sum(99) As Double
        Dim dep4_from_flg(99) As Double
        Dim dep4_from_val(99) As Double

        ' Deposits into bucket "①" follow the same single-year or repeat-to-100 rule as the
        ' interest entries, with offsets taken from the "本人" age.
        Dim From_to1_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "①")
        For ix As Integer = 0 To From_to1_tbl.Rows.Count - 1
            If From_to1_tbl(ix).flg = 1 Then
                yyL = From_to1_tbl(ix).year - Hummei_tani_sageyy
                dep1_to(yyL) = dep1_to(yyL) + From_to1_tbl(ix).val
            Else
                Dim yr_st As Integer = From_to1_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    dep1_to(k) = dep1_to(k) + From_to1_tbl(ix).val
                Next
            End If
        Next

        ' Withdrawals are subtracted, so dep1_from holds negative amounts and adding it to a
        ' balance reduces that balance.
        Dim From_fr1_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "①")
        For ix As Integer = 0 To From_fr1_tbl.Rows.Count - 1
            If From_fr1_tbl(ix).flg = 1 Then
                yyL = From_fr1_tbl(ix).year - Hummei_tani_sageyy
                dep1_from(yyL) = dep1_from(yyL) - From_fr1_tbl(ix).val
            Else
                Dim yr_st As Integer = From_fr1_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    dep1_from(k) = dep1_from(k) - From_fr1_tbl(ix).val
                Next
            End If
        Next

        ' The _flg arrays mark the offsets that received an entry, using the same k-equals-offset
        ' convention as rei_flg.
        Dim From_to2_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "②")
        For ix As Integer = 0 To From_to2_tbl.Rows.Count - 1
            If From_to2_tbl(ix).flg = 1 Then
                yyL = From_to2_tbl(ix).year - Hummei_tani_sageyy
                dep2_to_flg(yyL) = yyL
                dep2_to(yyL) = dep2_to(yyL) + From_to2_tbl(ix).val
            Else
                Dim yr_st As Integer = From_to2_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    dep2_to(k) = dep2_to(k) + From_to2_tbl(ix).val
                    dep2_to_flg(k) = k
                Next
            End If
        Next

        Dim From_fr2_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "②")
        For ix As Integer = 0 To From_fr2_tbl.Rows.Count - 1
            If From_fr2_tbl(ix).flg = 1 Then
                yyL = From_fr2_tbl(ix).year - Hummei_tani_sageyy
                dep2_from_flg(yyL) = yyL
                dep2_from(yyL) = dep2_from(yyL) - From_fr2_tbl(ix).val
            Else
                Dim yr_st As Integer = From_fr2_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    dep2_from_flg(k) = k
                    dep2_from(k) = dep2_from(k) - From_fr2_tbl(ix).val
                Next
            End If
        Next

        Dim From_to3_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "③")
        For ix As Integer = 0 To From_to3_tbl.Rows.Count - 1
            If From_to3_tbl(ix).flg = 1 Then
                yyL = From_to3_tbl(ix).year - Hummei_tani_sageyy
                dep3_to_flg(yyL) = yyL
                dep3_to(yyL) = dep3_to(yyL) + From_to3_tbl(ix).val
            Else
                Dim yr_st As Integer = From_to3_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    dep3_to_flg(k) = k
                    dep3_to(k) = dep3_to(k) + From_to3_tbl(ix).val
                Next
            End If
        Next

        Dim From_fr3_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "③")
        For ix As Integer = 0 To From_fr3_tbl.Rows.Count - 1
            If From_fr3_tbl(ix).flg = 1 Then
                yyL = From_fr3_tbl(ix).year - Hummei_tani_sageyy
                dep3_from_flg(yyL) = yyL
                dep3_from(yyL) = dep3_from(yyL) - From_fr3_tbl(ix).val
            Else
                Dim yr_st As Integer = From_fr3_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    dep3_from_flg(k) = k
                    dep3_from(k) = dep3_from(k) - From_fr3_tbl(ix).val
                Next
            End If
        Next

        Dim From_to4_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByTo(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "④")
        For ix As Integer = 0 To From_to4_tbl.Rows.Count - 1
            If From_to4_tbl(ix).flg = 1 Then
                yyL = From_to4_tbl(ix).year - Hummei_tani_sageyy
                dep4_to_flg(yyL) = yyL
                dep4_to(yyL) = dep4_to(yyL) + From_to4_tbl(ix).val
            Else
                Dim yr_st As Integer = From_to4_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    dep4_to_flg(k) = k
                    dep4_to(k) = dep4_to(k) + From_to4_tbl(ix).val
                Next
            End If
        Next

        Dim From_fr4_tbl As moneyDataSet.from_to_tblDataTable = Mee.From_to_tblTableAdapter.GetDataByFrom(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "④")
        For ix As Integer = 0 To From_fr4_tbl.Rows.Count - 1
            If From_fr4_tbl(ix).flg = 1 Then
                yyL = From_fr4_tbl(ix).year - Hummei_tani_sageyy
                dep4_from_flg(yyL) = yyL
                dep4_from(yyL) = dep4_from(yyL) - From_fr4_tbl(ix).val
            Else
                Dim yr_st As Integer = From_fr4_tbl(ix).year - Hummei_tani_sageyy
                Dim yr_en As Integer = 100 - Hummei_tani_sageyy
                For k As Integer = yr_st To yr_en
                    dep4_from_flg(k) = k
                    dep4_from(k) = dep4_from(k) - From_fr4_tbl(ix).val
                Next
            End If
        Next

        ' in_sum and out_sum total the plain (non-emergency) income and expense tables per offset.
        ' Their difference, bal_year, drives bucket "①". The displayed rows use id_in and id_out
        ' instead.
        Dim in_sum(99) As Double
        Dim out_sum(99) As Double

        Dim All_incomeyear_tbl2 As moneyDataSet.all_incomeyear_tblDataTable = Mee.All_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To All_incomeyear_tbl2.Rows.Count - 1
            yy2 = CInt(All_incomeyear_tbl2(ix).year - St_age)
            in_sum(yy2) = in_sum(yy2) + CDbl(All_incomeyear_tbl2(ix).values)
        Next

        Dim All_incomeyear_tbl3 As moneyDataSet.all_incomeyear_tblDataTable = Mee.All_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To All_incomeyear_tbl3.Rows.Count - 1
            yy2 = CInt(All_incomeyear_tbl3(ix).year - St_age)
            in_sum(yy2) = in_sum(yy2) + CDbl(All_incomeyear_tbl3(ix).values)
        Next

        Dim Oth_incomeyear_tbl4 As moneyDataSet.oth_incomeyear_tblDataTable = Mee.Oth_incomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Oth_incomeyear_tbl4.Rows.Count - 1
            yy2 = CInt(Oth_incomeyear_tbl4(ix).year - St_age)
            in_sum(yy2) = in_sum(yy2) + CDbl(Oth_incomeyear_tbl4(ix).values)
        Next

        Dim Oth_incomeyear_tbl5 As moneyDataSet.oth_incomeyear_tblDataTable = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "企業年金", CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Oth_incomeyear_tbl5.Rows.Count - 1
            yy2 = CInt(Oth_incomeyear_tbl5(ix).year - St_age)
            in_sum(yy2) = in_sum(yy2) + CDbl(Oth_incomeyear_tbl5(ix).values)
        Next

        Dim Oth_incomeyear_tbl6 As moneyDataSet.oth_incomeyear_tblDataTable = Mee.Oth_incomeyear_tblTableAdapter.sum_val1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), "私的年金", CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Oth_incomeyear_tbl6.Rows.Count - 1
            yy2 = CInt(Oth_incomeyear_tbl6(ix).year - St_age)
            in_sum(yy2) = in_sum(yy2) + CDbl(Oth_incomeyear_tbl6(ix).values)
        Next

        Dim Re_interdyear_tbl As moneyDataSet.re_interdyear_tblDataTable = Mee.Re_interdyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Re_interdyear_tbl.Rows.Count - 1
            yy2 = CInt(Re_interdyear_tbl(ix).year - St_age)
            in_sum(yy2) = in_sum(yy2) + CDbl(Re_interdyear_tbl(ix).values)
        Next

        ' The transfer-based interest amounts, already grown in rei_sum, are added to in_sum over
        ' the same offsets used for row 21.
        For ix As Integer = Hummei_tani_sageyy - Hummei_tani_sageyy To pat_sage - Hummei_tani_sage
            in_sum(ix) = in_sum(ix) + rei_sum(ix)
        Next

        Dim Tmp_imcomeyear_tbl As moneyDataSet.tmp_imcomeyear_tblDataTable = Mee.Tmp_imcomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Tmp_imcomeyear_tbl.Rows.Count - 1
            yy2 = CInt(Tmp_imcomeyear_tbl(ix).year - St_age)
            in_sum(yy2) = in_sum(yy2) + CDbl(Tmp_imcomeyear_tbl(ix).values)
        Next

        Dim Ano_imcomeyear_tbl As moneyDataSet.ano_imcomeyear_tblDataTable = Mee.Ano_imcomeyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Ano_imcomeyear_tbl.Rows.Count - 1
            yy2 = CInt(Ano_imcomeyear_tbl(ix).year - St_age)
            in_sum(yy2) = in_sum(yy2) + CDbl(Ano_imcomeyear_tbl(ix).values)
        Next

        Dim Soc_insyear_tbl As moneyDataSet.soc_insyear_tblDataTable = Mee.Soc_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Soc_insyear_tbl.Rows.Count - 1
            yy2 = CInt(Soc_insyear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Soc_insyear_tbl(ix).value)
        Next

        Dim Taxyear_tbl As moneyDataSet.taxyear_tblDataTable = Mee.Taxyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Taxyear_tbl.Rows.Count - 1
            ' The tax year table's year column is named "yaer", and it is used here the same way
            ' as year in the others.
            yy2 = CInt(Taxyear_tbl(ix).yaer - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Taxyear_tbl(ix).value)
        Next

        Dim Paymentyear_tbl2 As moneyDataSet.paymentyear_tblDataTable = Mee.Paymentyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Paymentyear_tbl2.Rows.Count - 1
            yy2 = CInt(Paymentyear_tbl2(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Paymentyear_tbl2(ix).values)
        Next

        Dim Second_lifyear_tbl As moneyDataSet.second_lifyear_tblDataTable = Mee.Second_lifyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Second_lifyear_tbl.Rows.Count - 1
            yy2 = CInt(Second_lifyear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Second_lifyear_tbl(ix).values)
        Next

        ' Housing costs enter out_sum (the down payment only when not null), and each house's aid
        ' enters in_sum for the same year.
        Dim Houseyear_tbl As moneyDataSet.houseyear_tblDataTable = Mee.Houseyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Houseyear_tbl.Rows.Count - 1
            yy2 = CInt(Houseyear_tbl(ix).year - St_age)
            If Not Houseyear_tbl(ix).Isdown_paymentNull Then
                out_sum(yy2) = out_sum(yy2) + CDbl(Houseyear_tbl(ix).loan_val) + CDbl(Houseyear_tbl(ix).house_oth) + Houseyear_tbl(ix).down_payment
            Else
                out_sum(yy2) = out_sum(yy2) + CDbl(Houseyear_tbl(ix).loan_val) + CDbl(Houseyear_tbl(ix).house_oth)
            End If
            in_sum(yy2) = in_sum(yy2) + Houseyear_tbl(ix).aid_val
        Next

        Dim Child_eduyear_tbl As moneyDataSet.child_eduyear_tblDataTable = Mee.Child_eduyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Child_eduyear_tbl.Rows.Count - 1
            yy2 = CInt(Child_eduyear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Child_eduyear_tbl(ix).values)
        Next

        Dim Child_maryear_tbl As moneyDataSet.child_maryear_tblDataTable = Mee.Child_maryear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Child_maryear_tbl.Rows.Count - 1
            yy2 = CInt(Child_maryear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Child_maryear_tbl(ix).values)
        Next

        Dim Durable_goodsyear_tbl As moneyDataSet.durable_goodsyear_tblDataTable = Mee.Durable_goodsyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Durable_goodsyear_tbl.Rows.Count - 1
            yy2 = CInt(Durable_goodsyear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Durable_goodsyear_tbl(ix).values)
        Next

        Dim Leisureyear_tbl As moneyDataSet.leisureyear_tblDataTable = Mee.Leisureyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Leisureyear_tbl.Rows.Count - 1
            yy2 = CInt(Leisureyear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Leisureyear_tbl(ix).values)
        Next

        Dim Loanyear_tbl As moneyDataSet.loanyear_tblDataTable = Mee.Loanyear_tblTableAdapter.GetDataBy(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Loanyear_tbl.Rows.Count - 1
            yy2 = CInt(Loanyear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Loanyear_tbl(ix).values)
        Next

        Dim Life_insyear_tbl As moneyDataSet.life_insyear_tblDataTable = Mee.Life_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Life_insyear_tbl.Rows.Count - 1
            yy2 = CInt(Life_insyear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Life_insyear_tbl(ix).values)
        Next

        Dim Damage_insyear_tbl As moneyDataSet.damage_insyear_tblDataTable = Mee.Damage_insyear_tblTableAdapter.sum_val(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(St_age), CInt(Fin_age))
        For ix As Integer = 0 To Damage_insyear_tbl.Rows.Count - 1
            yy2 = CInt(Damage_insyear_tbl(ix).year - St_age)
            out_sum(yy2) = out_sum(yy2) + CDbl(Damage_insyear_tbl(ix).values)
        Next

        Dim in_rest(99) As Double
        Dim out_rest(99) As Double
        ' in_rest and out_rest are totals from each offset to the end, computed backwards like the
        ' house sums. out_rest subtracts the next offset's row 36 amount, so later years' row 36
        ' amounts drop out while the current year's stays. For example, id_out 100 and 100 with
        ' arrd_out(1)=40 give out_rest(0)=160.
        For age_r As Double = St_age To Fin_age
            yyL = CInt(Fin_age - age_r)
            yy2 = CInt(age_r - St_age)
            in_rest(yyL) = in_rest(yyL + 1) + id_in(yyL)
            out_rest(yyL) = out_rest(yyL + 1) + id_out(yyL) - arrd_out(yyL + 1)
        Next

        ' yy2 runs forward here. A house's remaining loan total is added only once its schedule
        ' offset has been reached. Its remaining other costs are always added, minus property_tax
        ' once for offsets between 0 and the schedule offset.
        For age_r As Double = St_age To Fin_age
            yyL = CInt(Fin_age - age_r)
            yy2 = CInt(age_r - St_age)
            For wr As Integer = 0 To house_ix
                If house_sche(wr) > yy2 Then
                Else
                    out_rest(yy2) = out_rest(yy2) + house_loan_sum(wr, yy2)
                End If
                If yy2 = 0 Then
                    out_rest(yy2) = out_rest(yy2) + house_oth_sum(wr, yy2)
                Else
                    If house_sche(wr) > yy2 Then
                        If Not Eme_house_tbl(wr).Isproperty_taxNull Then
                            out_rest(yy2) = out_rest(yy2) + house_oth_sum(wr, yy2) - Eme_house_tbl(wr).property_tax
                        Else
                            out_rest(yy2) = out_rest(yy2) + house_oth_sum(wr, yy2)
                        End If
                    Else
                        out_rest(yy2) = out_rest(yy2) + house_oth_sum(wr, yy2)
                    End If
                End If
            Next
            ' In each house's house_sche year, property_tax is taken off once more.
            If Eme_house_tbl.Rows.Count > 0 Then
                For wy As Integer = 0 To house_ix
                    If house_sche(wy) = yy2 Then
                        If Not Eme_house_tbl(wy).Isproperty_taxNull Then
                            out_rest(yy2) = out_rest(yy2) - Eme_house_tbl(wy).property_tax
                        End If
                    End If
                Next
            End If
        Next

        ' bal_year is the plain yearly surplus or deficit that is added into bucket "①" one year
        ' later.
        Dim bal_year(99) As Double
        For age_b As Double = St_age To Fin_age
            yyL = CInt(age_b - St_age + 6)
            yy2 = CInt(age_b - St_age)
            Dim bal_val As Double = in_sum(yy2) - out_sum(yy2)
            bal_year(yy2) = bal_val
        Next

        If Increase_budget_dep_tbl.Rows.Count > 0 Then
            xlSheet.Cells(50, 5) = Increase_budget_dep_tbl(0).eme_deposi_up_per1 / 100
        End If
        If Increase_budget_dep_tbl.Rows.Count > 0 Then
            xlSheet.Cells(52, 5) = Increase_budget_dep_tbl(0).deposi_up_per1 / 100
        End If

        ' sum_val returns a nullable Integer. When it is Nothing, the comparison gives Nothing,
        ' which If treats as False, so the bucket starts at 0.
        Dim fin_asset1 As Integer? = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "①")
        If fin_asset1 > 0 Then
            dep1_bal(0) = fin_asset1
            dep1_tot(0) = fin_asset1 + dep1_to(0) + dep1_from(0)
            xlSheet.Cells(52, 6) = dep1_bal(0) + dep1_to(0) + dep1_from(0)
        Else
            dep1_bal(0) = 0
            dep1_tot(0) = 0 + dep1_to(0) + dep1_from(0)
            xlSheet.Cells(52, 6) = dep1_bal(0) + dep1_to(0) + dep1_from(0)
        End If

        ' Each year, bucket "①" grows the previous total by its rate, adds the previous year's
        ' bal_year, and then applies this year's transfers. For example, total 1000 at rate 2 with
        ' bal_year -50, deposit 100 and withdrawal -30 gives a balance of 970 and a total of 1040.
        For age_d As Double = St_age + 1 To Fin_age
            yyL = CInt(age_d - St_age)
            yy2 = yyL - 1
            yyL2 = yyL + 6
            Dim dep_up As Double = dep1_tot(yy2) * CDbl(1 + Increase_budget_dep_tbl(0).deposi_up_per1 / 100)
            dep1_bal(yyL) = dep_up + bal_year(yy2)
            dep1_tot(yyL) = dep1_bal(yyL) + dep1_to(yyL) + dep1_from(yyL)
            xlSheet.Cells(52, yyL2) = dep1_bal(yyL) + dep1_to(yyL) + dep1_from(yyL)
        Next

        If Increase_budget_dep_tbl.Rows.Count > 0 Then
            xlSheet.Cells(53, 5) = Increase_budget_dep_tbl(0).deposi_up_per2 / 100
        End If

        Dim Fin_assetyear2_tbl As moneyDataSet.fin_assetyear_tblDataTable = Mee.Fin_assetyear_tblTableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), 2, CInt(St_age), CInt(Fin_age), 1)

        For ix As Integer = Hummei_tani_sageyy - Hummei_tani_sageyy To pat_sage - Hummei_tani_sage
            If dep2_to_flg(ix) = ix Then
                For k As Integer = ix To pat_sage - Hummei_tani_sage
                    If k = ix Then
                        dep2_to_up(k) = dep2_to(ix)
                    Else
                        dep2_to_up(k) = dep2_to_up(k - 1) * CDbl(1 + Increase_budget_dep_tbl(0).deposi_up_per2 / 100)
                    End If
                    dep2_to_sum(k) = dep2_to_sum(k) + dep2_to_up(k)
                Next
            End If
        Next

        For ix As Integer = Hummei_tani_sageyy - Hummei_tani_sageyy To pat_sage - Hummei_tani_sageyy
            If dep2_from_flg(ix) = ix Then
                For k As Integer = ix To pat_sage - Hummei_tani_sageyy
                    dep2_from_val(k) = dep2_from(ix)
                    dep2_from_sum(k) = dep2_from_sum(k) + dep2_from_val(k)
                Next
            End If
        Next

        ' Bucket "②" starts the same way as "①", but its yearly step below does not add bal_year.
        Dim fin_asset2 As Integer? = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "②")
        If fin_asset2 > 0 Then
            dep2_bal(0) = fin_asset2
            dep2_tot(0) = fin_asset2 + dep2_to(0) + dep2_from(0)
            xlSheet.Cells(53, 6) = dep2_bal(0) + dep2_to(0) + dep2_from(0)
        Else
            dep2_bal(0) = 0
            dep2_tot(0) = 0 + dep2_to(0) + dep2_from(0)
            xlSheet.Cells(53, 6) = dep2_bal(0) + dep2_to(0) + dep2_from(0)
        End If

        ' The previous total grows by the rate and this year's transfers are added. The cell is
        ' rounded half away from zero. For example, 1000 at rate 3 with a deposit of 50 gives
        ' 1080.
        For age_d As Double = St_age + 1 To Fin_age
            yyL = CInt(age_d - St_age)
            yy2 = yyL - 1
            yyL2 = yyL + 6
            Dim dep_up As Double = dep2_tot(yy2) * CDbl(1 + Increase_budget_dep_tbl(0).deposi_up_per2 / 100)
            dep2_bal(yyL) = dep_up + dep2_to(yyL) + dep2_from(yyL)
            dep2_tot(yyL) = dep2_bal(yyL)
            xlSheet.Cells(53, yyL2) = Math.Round(dep2_bal(yyL), 0, MidpointRounding.AwayFromZero)
        Next

        If Increase_budget_dep_tbl.Rows.Count > 0 Then
            xlSheet.Cells(54, 5) = Increase_budget_dep_tbl(0).deposi_up_per3 / 100
        End If

        Dim Fin_assetyear3_tbl As moneyDataSet.fin_assetyear_tblDataTable = Mee.Fin_assetyear_tblTableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), 3, CInt(St_age), CInt(Fin_age), 1)

        For ix As Integer = Hummei_tani_sageyy - Hummei_tani_sageyy To pat_sage - Hummei_tani_sage
            If dep3_to_flg(ix) = ix Then
                For k As Integer = ix To pat_sage - Hummei_tani_sage
                    If k = ix Then
                        dep3_to_val(k) = dep3_to(ix)
                        dep3_int_val(k) = 0
                    Else
                        dep3_to_val(k) = dep3_to(ix)
                        dep3_int_val(k) = dep3_to(ix) * CDbl(Increase_budget_dep_tbl(0).deposi_up_per3 / 100)
                    End If
                    dep3_to_sum(k) = dep3_to_sum(k) + dep3_to_val(k)
                    dep3_int_sum(k) = dep3_int_sum(k) + dep3_int_val(k)
                Next
            End If
        Next

        For ix As Integer = Hummei_tani_sageyy - Hummei_tani_sageyy To pat_sage - Hummei_tani_sageyy
            If dep3_from_flg(ix) = ix Then
                For k As Integer = ix To pat_sage - Hummei_tani_sageyy
                    dep3_from_val(k) = dep3_from(ix)
                    dep3_from_sum(k) = dep3_from_sum(k) + dep3_from_val(k)
                Next
            End If
            If dep4_from_flg(ix) = ix Then
                For k As Integer = ix To pat_sage - Hummei_tani_sageyy
                    dep4_from_val(k) = dep4_from(ix)
                    dep4_from_sum(k) = dep4_from_val(k)
                Next
            End If
        Next

        ' Bucket "③" starts like the others. Its interest is tracked separately and reaches row 55
        ' through dep4_total.
        Dim fin_asset3 As Integer? = Mee.Fin_asset_tbl1TableAdapter.sum_val(CInt(Mee.plan_sel_family_no.Text), CInt(Mee.sel_fami_pat_no.Text), "③")
        If fin_asset3 > 0 Then
            dep3_bal(0) = fin_asset3
            dep3_tot(0) = fin_asset3 + dep3_to(0) + dep3_from(0)
            dep3_int(0) = 0
            dep3_int_tot(0) = 0
            xlSheet.Cells(54, 6) = dep3_bal(0) + dep3_to(0) + dep3_from(0)
            xlSheet.Cells(55, 6) = 0
        Else
            dep3_bal(0) = 0
            dep3_tot(0) = 0 + dep3_to(0) + dep3_from(0)
            dep3_int(0) = 0
            dep3_int_tot(0) = 0
            xlSheet.Cells(54, 6) = dep3_bal(0) + dep3_to(0) + dep3_from(0)
            xlSheet.Cells(55, 6) = 0
        End If

        ' dep4_total starts with the year-0 "④" transfers. Writing it overwrites the 0 just placed
        ' in row 55, column 6.
        Dim dep4_total As Double
        Dim dep4_kei(99) As Double
        dep4_total = dep4_to(0) + dep4_from(0)
        dep4_kei(0) = dep4_total
        xlSheet.Cells(55, 6) = Math.Round(dep4_kei(0), 0, MidpointRounding.AwayFromZero)
        ' The dep3 balance does not grow. Instead, the interest on the previous total goes to row
        ' 55 as a running total, together with the "④" transfers. Example: a total of 2000 at rate
        ' 1 adds 20 to row 55, while row 54 stays at 2000 plus transfers. Row 55 holds only the
        ' "④" transfers in year 0.
        For age_d As Double = St_age + 1 To Fin_age
            yyL = CInt(age_d - St_age)
            yy2 = yyL - 1
            yyL2 = yyL + 6
            Dim dep_prev As Double = dep3_tot(yy2)
            Dim dep_int As Double = dep3_tot(yy2) * CDbl(Increase_budget_dep_tbl(0).deposi_up_per3 / 100)
            dep3_bal(yyL) = dep_prev + dep3_to(yyL) + dep3_from(yyL)
            dep3_int(yyL) = dep_int
            dep3_tot(yyL) = dep3_bal(yyL)
            dep3_int_tot(yyL) = dep3_int(yyL)
            xlSheet.Cells(54, yyL2) = Math.Round(dep3_bal(yyL), 0, MidpointRounding.AwayFromZero)
            dep4_total = dep4_total + dep_int + dep4_to(yyL) + dep4_from(yyL)
            dep4_kei(yyL) = dep4_total
            xlSheet.Cells(55, yyL2) = Math.Round(dep4_kei(yyL), 0, MidpointRounding.AwayFromZero)
        Next

        ' Each year column gets the summary rows. Row 40 is this year's net: income plus survivor
        ' amounts, minus expenses and house costs. Row 38 is the remaining income total minus the
        ' remaining expense total, and row 24 is the remaining income. When a "配偶者" name exists,
        ' both also include marixR. Row 58 adds all four bucket totals to row 38, and row 59 is
        ' the remaining expenses as a negative number.
        For age_s As Double = St_age To Fin_age
            yyL = CInt(age_s - St_age + 6)
            yy2 = CInt(age_s - St_age)
            Dim net_val As Double = id_in(yy2) + marixQ(yy2) - id_out(yy2) - house_out(yy2)
            Dim rest_val As Double = in_rest(yy2) - out_rest(yy2)
            If fam_st_name <> "" Then
                xlSheet.Cells(24, yyL) = in_rest(yy2) + marixR(yy2)
                rest_val += marixR(yy2)
            Else
                xlSheet.Cells(24, yyL) = in_rest(yy2)
            End If
            xlSheet.Cells(37, yyL) = out_rest(yy2)
            xlSheet.Cells(38, yyL) = rest_val
            xlSheet.Cells(40, yyL) = net_val
            xlSheet.Cells(58, yyL) = rest_val + dep1_tot(yy2) + dep2_tot(yy2) + dep3_tot(yy2) + dep4_kei(yy2)
            xlSheet.Cells(59, yyL) = out_rest(yy2) * -1
        Next

        ' Row 50 shows, for each offset, the remaining shortfall spread over the years left to age
        ' 101 and divided by the emergency rate. age_z is the "配偶者" age (0 when none) plus the
        ' offset. For example, -1200 at age_z 41 and rate 2 gives 1200/60/0.02 = 1000. A zero rate
        ' shows "*", and no shortfall or an age above 100 shows "-".
        For zw As Integer = Hummei_tani_sage - Hummei_tani_sage To 100 - Hummei_tani_sage
            yyL = zw + 6
            Dim need_val As Double = in_rest(zw) - out_rest(zw)
            If fam_st_name <> "" Then need_val += marixR(zw)
            Dim age_z As Integer = pat_cage + zw
            If age_z <= 100 And need_val < 0 Then
                If need_val = 0 Then
                    xlSheet.Cells(50, yyL) = 0
                Else
                    If Increase_budget_dep_tbl(0).eme_deposi_up_per1 = 0 Then
                        xlSheet.Cells(50, yyL) = "*"
                    Else
                        xlSheet.Cells(50, yyL) = need_val * -1 / (101 - age_z) / CDbl(Increase_budget_dep_tbl(0).eme_deposi_up_per1 / 100)
                    End If
                End If
            Else
                xlSheet.Cells(50, yyL) = "-"
            End If
        Next

    End Sub
End Class
