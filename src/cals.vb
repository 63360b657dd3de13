''' <summary>
''' Sums amounts from the controls of the Form1 passed in as Mee, shows each total in a display
''' control on that form, and stores it through the form's table adapters, keyed by the plan family
''' number and pattern number held in the two public text boxes. The insurance, income and education
''' methods add up fixed sets of form controls and skip blank ones, while all_inc_cals and
''' all_pay_cals re-read rows from the database and total those instead. Every method converts both
''' key text boxes with CInt for its database calls, so they must be assigned and hold whole numbers
''' before any method runs. chi_edu_all_cal is the only method that writes through
''' Future_pay_tblTableAdapter, which all_pay_cals reads back with the same keys, so the order of
''' those two calls can change the payment total.
''' </summary>
Public Class cals
    ''' <summary>
    ''' First key for every adapter call here. Empty or non-numeric text makes CInt throw. In every
    ''' method except all_inc_cals and all_pay_cals, that happens only after the form's display
    ''' controls have already been updated.
    ''' </summary>
    Public plan_sel_family_no As TextBox
    ''' <summary>
    ''' Second key, always passed right after plan_sel_family_no; the same conversion rule applies.
    ''' </summary>
    Public sel_fami_pat_no As TextBox

    ''' <summary>
    ''' Keeps two separate totals: the yearall fields feed the _yen total and the allyear fields
    ''' feed the _year total. Example: damage_ins_yearall "1200" with life_ins_yearall blank puts
    ''' 1200 in ins_yearall.
    ''' </summary>
    Public Sub ins_cals(ByVal Mee As Form1)
        '保険料計算　兄弟票用

        Dim family_all_ins_total_yen As Integer
        ' Both locals start at zero, so a form with every field blank shows and stores 0 and 0
        ' rather than keeping older values.
        Dim family_all_ins_total_year As Integer

        '総合保険計算
        If Not Mee.damage_ins_yearall.Text = "" Then
            family_all_ins_total_yen = family_all_ins_total_yen + Mee.damage_ins_yearall.Text
        Else
            family_all_ins_total_yen = family_all_ins_total_yen + 0
        End If

        ' The allyear fields go only into the _year total, never into the _yen one.
        If Not Mee.damage_ins_allyear.Text = "" Then
            family_all_ins_total_year = family_all_ins_total_year + Mee.damage_ins_allyear.Text
        Else
            family_all_ins_total_year = family_all_ins_total_year + 0
        End If

        If Not Mee.life_ins_yearall.Text = "" Then
            family_all_ins_total_yen = family_all_ins_total_yen + Mee.life_ins_yearall.Text
        Else
            family_all_ins_total_yen = family_all_ins_total_yen + 0
        End If

        If Not Mee.life_ins_allyear.Text = "" Then
            family_all_ins_total_year = family_all_ins_total_year + Mee.life_ins_allyear.Text
        Else
            family_all_ins_total_year = family_all_ins_total_year + 0
        End If

        ' Assigning the Integer totals to Text turns them into plain decimal strings. These lines
        ' run before the database update, so a key that fails to convert leaves the form showing
        ' totals that were never saved.
        Mee.ins_yearall.Text = family_all_ins_total_yen
        Mee.ins_allyear.Text = family_all_ins_total_year

        ' Argument order is the _year total, then the _yen total, then the two keys. This is the
        ' reverse of the display order above, and inc_cals, eme_ins_cals and eme_inc_cals use the
        ' same order for their adapter calls.
        Mee.Fam_pat_tbl_f1TableAdapter.ins_all_up(family_all_ins_total_year, family_all_ins_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
    End Sub

    ''' <summary>
    ''' Totals seven field pairs: all_income, oth_income, re_interd, ano_income, tmp_income, soc_ins
    ''' and tax. The allyear member of each pair feeds the _year total and the yearall member feeds
    ''' the _yen total.
    ''' </summary>
    Public Sub inc_cals(ByVal Mee As Form1)
        '収入 合計 計算
        Dim family_all_inc_total_yen As Integer
        Dim family_all_inc_total_year As Integer

        ' Example: all_income_allyear "300" and oth_income_allyear "50", with every other allyear
        ' field blank, give 350 in income_tab_allyear.
        If Not Mee.all_income_allyear.Text = "" Then
            family_all_inc_total_year = family_all_inc_total_year + Mee.all_income_allyear.Text
        Else
            family_all_inc_total_year = family_all_inc_total_year + 0
        End If

        If Not Mee.all_income_yearall.Text = "" Then
            family_all_inc_total_yen = family_all_inc_total_yen + Mee.all_income_yearall.Text
        Else
            family_all_inc_total_yen = family_all_inc_total_yen + 0
        End If

        If Not Mee.oth_income_allyear.Text = "" Then
            family_all_inc_total_year = family_all_inc_total_year + Mee.oth_income_allyear.Text
        Else
            family_all_inc_total_year = family_all_inc_total_year + 0
        End If

        If Not Mee.oth_income_yearall.Text = "" Then
            family_all_inc_total_yen = family_all_inc_total_yen + Mee.oth_income_yearall.Text
        Else
            family_all_inc_total_yen = family_all_inc_total_yen + 0
        End If

        If Not Mee.re_interd_allyear.Text = "" Then
            family_all_inc_total_year = family_all_inc_total_year + Mee.re_interd_allyear.Text
        Else
            family_all_inc_total_year = family_all_inc_total_year + 0
        End If

        If Not Mee.re_interd_yearall.Text = "" Then
            family_all_inc_total_yen = family_all_inc_total_yen + Mee.re_interd_yearall.Text
        Else
            family_all_inc_total_yen = family_all_inc_total_yen + 0
        End If

        If Not Mee.ano_income_allyear.Text = "" Then
            family_all_inc_total_year = family_all_inc_total_year + Mee.ano_income_allyear.Text
        Else
            family_all_inc_total_year = family_all_inc_total_year + 0
        End If

        If Not Mee.ano_income_yearall.Text = "" Then
            family_all_inc_total_yen = family_all_inc_total_yen + Mee.ano_income_yearall.Text
        Else
            family_all_inc_total_yen = family_all_inc_total_yen + 0
        End If

        If Not Mee.tmp_income_allyear.Text = "" Then
            family_all_inc_total_year = family_all_inc_total_year + Mee.tmp_income_allyear.Text
        Else
            family_all_inc_total_year = family_all_inc_total_year + 0
        End If

        If Not Mee.tmp_income_yearall.Text = "" Then
            family_all_inc_total_yen = family_all_inc_total_yen + Mee.tmp_income_yearall.Text
        Else
            family_all_inc_total_yen = family_all_inc_total_yen + 0
        End If

        ' soc_ins and tax are added with a plus sign like the income fields, so they raise the
        ' total unless they are entered as negative numbers.
        If Not Mee.soc_ins_allyear.Text = "" Then
            family_all_inc_total_year = family_all_inc_total_year + Mee.soc_ins_allyear.Text
        Else
            family_all_inc_total_year = family_all_inc_total_year + 0
        End If

        If Not Mee.soc_ins_yearall.Text = "" Then
            family_all_inc_total_yen = family_all_inc_total_yen + Mee.soc_ins_yearall.Text
        Else
            family_all_inc_total_yen = family_all_inc_total_yen + 0
        End If

        If Not Mee.tax_allyear.Text = "" Then
            family_all_inc_total_year = family_all_inc_total_year + Mee.tax_allyear.Text
        Else
            family_all_inc_total_year = family_all_inc_total_year + 0
        End If

        If Not Mee.tax_yearall.Text = "" Then
            family_all_inc_total_yen = family_all_inc_total_yen + Mee.tax_yearall.Text
        Else
            family_all_inc_total_yen = family_all_inc_total_yen + 0
        End If


        ' The display is updated before disp_inc_all_up runs, so a bad key leaves the new totals
        ' visible but not stored.
        Mee.income_tab_yearall.Text = family_all_inc_total_yen
        Mee.income_tab_allyear.Text = family_all_inc_total_year

        '発症時も同様に
        Mee.Fam_pat_tbl_f1TableAdapter.disp_inc_all_up(family_all_inc_total_year, family_all_inc_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

    End Sub

    ''' <summary>
    ''' Unlike the form-based methods, reads every future_inc_tbl row for the current plan family
    ''' and pattern and adds future_inc_val from the rows whose future_inc_no is below 9. Rows
    ''' numbered above 8 are left for all_pay_cals. If no rows come back, the total is 0.
    ''' </summary>
    Public Sub all_inc_cals(ByVal Mee As Form1)
        '将来収入合計
        '将来収入計算

        Dim inc_total As Integer
        Dim inc_reader_dt As moneyDataSet.future_inc_tblDataTable 'DB用データテーブル
        ' The keys are converted before anything else here, so key text that fails to convert
        ' stops the method before either display control changes.
        inc_reader_dt = Mee.Future_inc_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        '収入の計算

        For cnt1 = 0 To inc_reader_dt.Rows.Count - 1
            ' For whole-number item numbers, this test and the > 8 test in all_pay_cals split the
            ' rows with no overlap. Example: rows numbered 2, 8 and 9 worth 100, 40 and 70 give
            ' 140 here and 70 in all_pay_cals.
            If inc_reader_dt(cnt1).future_inc_no < 9 Then
                inc_total = inc_total + inc_reader_dt(cnt1).future_inc_val
            End If
        Next

        ' The same total goes to two controls and is then stored through all_income_up.
        Mee.lifeplan_income_text.Text = inc_total
        Mee.future_income_all.Text = inc_total
        Mee.Fam_pat_tbl_f1TableAdapter.all_income_up(inc_total, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

    End Sub

    ''' <summary>
    ''' Builds the payment total from three reads for the same plan and pattern: future_inc_tbl rows
    ''' numbered above 8, every future_pay_tbl row, and both insurance columns of each
    ''' fam_pat_tbl_f1 row. Example: one future_inc row numbered 9 worth 70, future_pay rows worth
    ''' 200 and 30, and one fam_pat row with li_ins_all 12 and da_ins_all 8 give 320.
    ''' </summary>
    Public Sub all_pay_cals(ByVal Mee As Form1)
        '将来支出合計
        '将来収入計算

        Dim pay_total As Integer
        Dim pay_reader_dt As moneyDataSet.future_inc_tblDataTable 'DB用データテーブル
        ' This is the same query all_inc_cals runs, so the future_inc rows are split between
        ' income and payment by item number, not by table.
        pay_reader_dt = Mee.Future_inc_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        '支出の計算
        For cnt1 = 0 To pay_reader_dt.Rows.Count - 1
            ' Rows numbered 8 and below are already counted as income by all_inc_cals, so
            ' excluding them here keeps each row in only one of the two totals.
            If pay_reader_dt(cnt1).future_inc_no > 8 Then
                pay_total = pay_total + pay_reader_dt(cnt1).future_inc_val
            End If
        Next

        '将来支出計算
        Dim pay_reader_da_dt As moneyDataSet.future_pay_tblDataTable 'DB用データテーブル
        ' Every row of this table is added without a filter. chi_edu_all_cal writes its education
        ' total through this table's adapter, so the result depends on whether that method ran
        ' first.
        pay_reader_da_dt = Mee.Future_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        'payとtolをadd
        '支出の計算
        For cnt1 = 0 To pay_reader_da_dt.Rows.Count - 1
            pay_total = pay_total + pay_reader_da_dt(cnt1).future_pay_val
        Next

        '保険の計算
        Dim pat_reader_da_dt As moneyDataSet.fam_pat_tbl_f1DataTable 'DB用データテーブル
        'main値用
        pat_reader_da_dt = Mee.Fam_pat_tbl_f1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        ' If the query returns more than one row, each row's insurance amounts are added. A null
        ' in li_ins_all or da_ins_all makes the typed row accessor throw.
        For ins_cnt = 0 To pat_reader_da_dt.Rows.Count - 1
            pay_total = pay_total + pat_reader_da_dt(ins_cnt).li_ins_all
            pay_total = pay_total + pat_reader_da_dt(ins_cnt).da_ins_all
        Next

        ' Shown in both payment controls before all_pay_up stores it, so a failed store leaves the
        ' new figure on screen.
        Mee.lifeplan_pay_text.Text = pay_total
        Mee.future_payment_all.Text = pay_total

        Mee.Fam_pat_tbl_f1TableAdapter.all_pay_up(pay_total, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

    End Sub

    ''' <summary>
    ''' Follows the same scheme as ins_cals but on the eme_-prefixed damage and life fields. It
    ''' shows the results in eme_ins_yearall and eme_ins_allyearall and stores them through
    ''' eme_ins_all_up, so these totals never mix with those of ins_cals.
    ''' </summary>
    Public Sub eme_ins_cals(ByVal Mee As Form1)
        '戦時保険料計算　兄弟票用

        Dim emergemcy_all_ins_total_yen As Integer
        ' Totals start at 0. Blank fields add nothing, and non-numeric ones throw before either
        ' display control is updated.
        Dim emergemcy_all_ins_total_year As Integer

        '総合保険計算
        If Not Mee.eme_damage_ins_yearall.Text = "" Then
            emergemcy_all_ins_total_yen = emergemcy_all_ins_total_yen + Mee.eme_damage_ins_yearall.Text
        Else
            emergemcy_all_ins_total_yen = emergemcy_all_ins_total_yen + 0
        End If

        If Not Mee.eme_damage_ins_allyear.Text = "" Then
            emergemcy_all_ins_total_year = emergemcy_all_ins_total_year + Mee.eme_damage_ins_allyear.Text
        Else
            emergemcy_all_ins_total_year = emergemcy_all_ins_total_year + 0
        End If

        If Not Mee.eme_life_ins_yearall.Text = "" Then
            emergemcy_all_ins_total_yen = emergemcy_all_ins_total_yen + Mee.eme_life_ins_yearall.Text
        Else
            emergemcy_all_ins_total_yen = emergemcy_all_ins_total_yen + 0
        End If

        If Not Mee.eme_life_ins_allyear.Text = "" Then
            emergemcy_all_ins_total_year = emergemcy_all_ins_total_year + Mee.eme_life_ins_allyear.Text
        Else
            emergemcy_all_ins_total_year = emergemcy_all_ins_total_year + 0
        End If

        Mee.eme_ins_yearall.Text = emergemcy_all_ins_total_yen
        Mee.eme_ins_allyearall.Text = emergemcy_all_ins_total_year

        ' As in ins_cals, the _year total is passed before the _yen total.
        Mee.Fam_pat_tbl_f1TableAdapter.eme_ins_all_up(emergemcy_all_ins_total_year, emergemcy_all_ins_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
    End Sub

    ''' <summary>
    ''' Covers only five of the seven pairs that inc_cals sums: re_interd, ano_income, tmp_income,
    ''' soc_ins and tax. There is no all_income or oth_income pair here, so equal entries on both
    ''' sets of fields can still give different totals.
    ''' </summary>
    Public Sub eme_inc_cals(ByVal Mee As Form1)
        '収入 合計 計算
        Dim eme_family_all_inc_total_yen As Integer
        Dim eme_family_all_inc_total_year As Integer

        ' Example: eme_re_interd_allyear "100" and eme_tax_allyear "20", with the other allyear
        ' fields blank, give 120 in eme_income_tab_allyear.
        If Not Mee.eme_re_interd_allyear.Text = "" Then
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + Mee.eme_re_interd_allyear.Text
        Else
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + 0
        End If

        If Not Mee.eme_re_interd_yearall.Text = "" Then
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + Mee.eme_re_interd_yearall.Text
        Else
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + 0
        End If

        If Not Mee.eme_ano_income_allyear.Text = "" Then
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + Mee.eme_ano_income_allyear.Text
        Else
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + 0
        End If

        If Not Mee.eme_ano_income_yearall.Text = "" Then
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + Mee.eme_ano_income_yearall.Text
        Else
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + 0
        End If

        If Not Mee.eme_tmp_income_allyear.Text = "" Then
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + Mee.eme_tmp_income_allyear.Text
        Else
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + 0
        End If

        If Not Mee.eme_tmp_income_yearall.Text = "" Then
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + Mee.eme_tmp_income_yearall.Text
        Else
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + 0
        End If

        If Not Mee.eme_soc_ins_allyear.Text = "" Then
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + Mee.eme_soc_ins_allyear.Text
        Else
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + 0
        End If

        If Not Mee.eme_soc_ins_yearall.Text = "" Then
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + Mee.eme_soc_ins_yearall.Text
        Else
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + 0
        End If

        If Not Mee.eme_tax_allyear.Text = "" Then
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + Mee.eme_tax_allyear.Text
        Else
            eme_family_all_inc_total_year = eme_family_all_inc_total_year + 0
        End If

        If Not Mee.eme_tax_yearall.Text = "" Then
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + Mee.eme_tax_yearall.Text
        Else
            eme_family_all_inc_total_yen = eme_family_all_inc_total_yen + 0
        End If


        ' The display is written first, then eme_disp_all_up stores the same pair.
        Mee.eme_income_tab_yearall.Text = eme_family_all_inc_total_yen
        Mee.eme_income_tab_allyear.Text = eme_family_all_inc_total_year

        Mee.Fam_pat_tbl_f1TableAdapter.eme_disp_all_up(eme_family_all_inc_total_year, eme_family_all_inc_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

    End Sub

    ''' <summary>
    ''' Adds the eight chi_edu_all_upval labels into one total with no year/yen split, counting
    ''' blank labels as zero. Example: labels 1 and 2 at "500" and "300", the rest blank, give 800.
    ''' The total is shown in child_edu_all_text and saved twice: through education_all_up on the
    ''' fam_pat adapter and through future_pay_val_up with 3 as its last argument.
    ''' </summary>
    Public Sub chi_edu_all_cal(ByVal Mee As Form1)
        '１２月２５日　教育費変動
        '現在値の計算
        Dim family_all_chi_edu_total_yen As Integer

        '教育費の計算
        If Mee.chi_edu_all_upval_label1.Text <> "" Then
            ' Label text is converted on addition, so a non-numeric label throws before
            ' child_edu_all_text or either table is touched.
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.chi_edu_all_upval_label1.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.chi_edu_all_upval_label2.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.chi_edu_all_upval_label2.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.chi_edu_all_upval_label3.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.chi_edu_all_upval_label3.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.chi_edu_all_upval_label4.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.chi_edu_all_upval_label4.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.chi_edu_all_upval_label5.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.chi_edu_all_upval_label5.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.chi_edu_all_upval_label6.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.chi_edu_all_upval_label6.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.chi_edu_all_upval_label7.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.chi_edu_all_upval_label7.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.chi_edu_all_upval_label8.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.chi_edu_all_upval_label8.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        ' The display is set before both database writes. If the key conversion fails in the first
        ' write, neither table is updated.
        Mee.child_edu_all_text.Text = family_all_chi_edu_total_yen

        'FPテーブルアップデート
        Mee.Fam_pat_tbl_f1TableAdapter.education_all_up(family_all_chi_edu_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        '将来支出にも加算
        Mee.Future_pay_tblTableAdapter.future_pay_val_up(family_all_chi_edu_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 3)

    End Sub

    ''' <summary>
    ''' Same eight-label sum as chi_edu_all_cal, over the maineme_ labels, shown in
    ''' maineme_child_edu_all_text. It is stored only through Emergency_pat_tblTableAdapter and
    ''' makes no future_pay_val_up call.
    ''' </summary>
    Public Sub maineme_chi_edu_all_cal(ByVal Mee As Form1)
        '１２月２５日　教育費変動
        '現在値の計算
        Dim family_all_chi_edu_total_yen As Integer

        '教育費の計算
        If Mee.maineme_chi_edu_all_upval_label1.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maineme_chi_edu_all_upval_label1.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maineme_chi_edu_all_upval_label2.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maineme_chi_edu_all_upval_label2.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maineme_chi_edu_all_upval_label3.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maineme_chi_edu_all_upval_label3.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maineme_chi_edu_all_upval_label4.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maineme_chi_edu_all_upval_label4.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maineme_chi_edu_all_upval_label5.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maineme_chi_edu_all_upval_label5.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maineme_chi_edu_all_upval_label6.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maineme_chi_edu_all_upval_label6.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maineme_chi_edu_all_upval_label7.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maineme_chi_edu_all_upval_label7.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maineme_chi_edu_all_upval_label8.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maineme_chi_edu_all_upval_label8.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        ' The display is set before the adapter call, so a key that fails to convert leaves this
        ' total shown but not stored.
        Mee.maineme_child_edu_all_text.Text = family_all_chi_edu_total_yen

        'FPテーブルアップデート
        Mee.Emergency_pat_tblTableAdapter.education_all_up(family_all_chi_edu_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))


    End Sub

    ''' <summary>
    ''' Same sum over the subeme_ labels, shown in subeme_child_edu_all_text and stored through
    ''' Emergency_pat_tbl1TableAdapter. It does not touch Future_pay_tbl.
    ''' </summary>
    Public Sub subeme_chi_edu_all_cal(ByVal Mee As Form1)
        '１２月２５日　教育費変動
        '現在値の計算
        Dim family_all_chi_edu_total_yen As Integer

        '教育費の計算
        If Mee.subeme_chi_edu_all_upval_label1.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subeme_chi_edu_all_upval_label1.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subeme_chi_edu_all_upval_label2.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subeme_chi_edu_all_upval_label2.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subeme_chi_edu_all_upval_label3.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subeme_chi_edu_all_upval_label3.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subeme_chi_edu_all_upval_label4.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subeme_chi_edu_all_upval_label4.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subeme_chi_edu_all_upval_label5.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subeme_chi_edu_all_upval_label5.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subeme_chi_edu_all_upval_label6.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subeme_chi_edu_all_upval_label6.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subeme_chi_edu_all_upval_label7.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subeme_chi_edu_all_upval_label7.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subeme_chi_edu_all_upval_label8.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subeme_chi_edu_all_upval_label8.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        ' A bad key throws only after this display update has happened.
        Mee.subeme_child_edu_all_text.Text = family_all_chi_edu_total_yen

        'FPテーブルアップデート
        Mee.Emergency_pat_tbl1TableAdapter.education_all_up(family_all_chi_edu_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

    End Sub

    ''' <summary>
    ''' Same sum over the maininc_ labels, shown in maininc_child_edu_all_text and stored through
    ''' Emergency_pat_tbl2TableAdapter. It does not touch Future_pay_tbl.
    ''' </summary>
    Public Sub maininc_chi_edu_all_cal(ByVal Mee As Form1)
        '１２月２５日　教育費変動
        '現在値の計算
        Dim family_all_chi_edu_total_yen As Integer

        '教育費の計算
        If Mee.maininc_chi_edu_all_upval_label1.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maininc_chi_edu_all_upval_label1.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maininc_chi_edu_all_upval_label2.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maininc_chi_edu_all_upval_label2.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maininc_chi_edu_all_upval_label3.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maininc_chi_edu_all_upval_label3.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maininc_chi_edu_all_upval_label4.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maininc_chi_edu_all_upval_label4.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maininc_chi_edu_all_upval_label5.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maininc_chi_edu_all_upval_label5.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maininc_chi_edu_all_upval_label6.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maininc_chi_edu_all_upval_label6.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maininc_chi_edu_all_upval_label7.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maininc_chi_edu_all_upval_label7.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.maininc_chi_edu_all_upval_label8.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.maininc_chi_edu_all_upval_label8.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        ' The display comes before the store, as in the other education methods.
        Mee.maininc_child_edu_all_text.Text = family_all_chi_edu_total_yen

        'FPテーブルアップデート
        Mee.Emergency_pat_tbl2TableAdapter.education_all_up(family_all_chi_edu_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))


    End Sub

    ''' <summary>
    ''' Same sum over the subinc_ labels, shown in subinc_child_edu_all_text and stored through
    ''' Emergency_pat_tbl3TableAdapter. It does not touch Future_pay_tbl.
    ''' </summary>
    Public Sub subinc_chi_edu_all_cal(ByVal Mee As Form1)
        '１２月２５日　教育費変動
        '現在値の計算
        Dim family_all_chi_edu_total_yen As Integer

        '教育費の計算
        If Mee.subinc_chi_edu_all_upval_label1.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subinc_chi_edu_all_upval_label1.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subinc_chi_edu_all_upval_label2.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subinc_chi_edu_all_upval_label2.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subinc_chi_edu_all_upval_label3.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subinc_chi_edu_all_upval_label3.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subinc_chi_edu_all_upval_label4.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subinc_chi_edu_all_upval_label4.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subinc_chi_edu_all_upval_label5.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subinc_chi_edu_all_upval_label5.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subinc_chi_edu_all_upval_label6.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subinc_chi_edu_all_upval_label6.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subinc_chi_edu_all_upval_label7.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subinc_chi_edu_all_upval_label7.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        If Mee.subinc_chi_edu_all_upval_label8.Text <> "" Then
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + Mee.subinc_chi_edu_all_upval_label8.Text
        Else
            family_all_chi_edu_total_yen = family_all_chi_edu_total_yen + 0
        End If

        ' As in the other variants, the form shows the total even if the following store fails on
        ' a bad key.
        Mee.subinc_child_edu_all_text.Text = family_all_chi_edu_total_yen

        'FPテーブルアップデート
        Mee.Emergency_pat_tbl3TableAdapter.education_all_up(family_all_chi_edu_total_yen, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

    End Sub


End Class
