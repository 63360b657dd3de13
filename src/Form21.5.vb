' Records a cash move between two of the account rows of the yearly grid dg_f, then rebuilds the
' whole grid from the database so the new move shows at once. The click handler inserts the move
' into from_to_tbl first. It then reads each yearly income and expense table for the family and
' pattern in family_no_text and fami_pat_no_text. It writes one column per year, counted from the
' base year, and one row per category: income in rows 0–8, expenses in rows 9–20, the yearly
' surplus in row 21 and account balances in rows 22–26. Moves from from_to_tbl are placed by age
' offset from main_age, and yearly tables by year offset from base_year, into the same columns.
' Finally it stores the interest total back through Form1 and calls cals.all_inc_cals.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Goes ahead only when the current grid row is an account row and the from account, to account
    ''' and amount are all filled in. Each grid row is then filled by its own query-and-loop block,
    ''' and their order matters. The insert comes before the from_to_tbl reads, the income and
    ''' expense totals come before the surplus row, and the surplus row comes before account ①,
    ''' whose balance takes in the previous year's surplus.
    ''' </summary>
    Private Sub cont_move_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cont_move_btn.Click

        ' CurrentCellAddress.Y is the row index of the current cell, so only rows 22 through 26
        ' allow a move. With the current cell anywhere else, the handler returns without a
        ' message.
        If (dg_f.CurrentCellAddress.Y >= 22 And dg_f.CurrentCellAddress.Y < 27) Then


            ' All three inputs are required: a selection in both combo boxes and a non-empty
            ' amount text. Any one missing shows the message and stops before anything is stored.
            If (cash_from_combo.SelectedItem = Nothing Or cash_to_combo.SelectedItem = Nothing Or cash_val_text.Text = "") Then

                MsgBox("移動に必要な項目が選択されていません。選択してください。")

                Exit Sub

            End If

        Else

            Exit Sub

        End If



        Dim sel_from_to_data As moneyDataSet.from_to_tblDataTable
        Dim sel_from_to_data_cou As Integer

        ' The moves already stored for this family and pattern are read only to count them.
        sel_from_to_data = Me.From_to_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        If (sel_from_to_data.Rows.Count > 0) Then

            ' The new move's sequence number is one past the existing count, so with 3 rows stored
            ' it gets 4. The zero-row branch gives 1, the same as count + 1.
            sel_from_to_data_cou = sel_from_to_data.Rows.Count + 1

        Else

            sel_from_to_data_cou = 1

        End If


        ' The move is stored with flag 2. Every loop below treats a flag other than 1 as
        ' repeating, so this move applies at the age passed from main_age_label.Text and at each
        ' later age through 100. It is saved before the rebuild, so the from_to_tbl reads below
        ' include it.
        Me.From_to_tblTableAdapter.Insert(family_no_text.Text, fami_pat_no_text.Text, sel_from_to_data_cou, cash_from_combo.SelectedItem, cash_to_combo.SelectedItem, cash_val_text.Text, 2, main_age_label.Text)


        ' The first pattern row supplies base_date. At least one row must exist, because index 0
        ' is read directly.
        Dim f_pat_type As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)

        Dim v() As String

        ' Only the text before the first "/" is used, as base_year. Each yearly table below maps
        ' its year to grid column year - base_year, so the base year lands in column 0.
        v = Split(f_pat_type(0).base_date, "/")

        Dim base_year As Double
        Dim last_year As Double


        base_year = v(0)
        ' last_year bounds every yearly query and the total, surplus and balance loops; those
        ' loops write columns 0 through last_year - base_year.
        last_year = Form1.family_age_status_r("本人", 100)

        Dim main_age As Integer = 1

        Dim sel_fam_stru_data As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        ' With no structure row, or a row but no age, main_age is 1. All age
        ' offsets below are measured from this value.
        If (sel_fam_stru_data.Rows.Count > 0) Then

            If (sel_fam_stru_data(0).IsageNull = False) Then

                main_age = sel_fam_stru_data(0).age

            Else

                main_age = 1

            End If

        End If

        ' main_age_from is the age placed in column 0. A from_to_tbl row with age a goes to index
        ' a - main_age_from, and repeating moves run up to index 100 - main_age_from. With
        ' main_age 40, age 45 maps to index 5 and the last index is 60.
        Dim main_age_from As Integer = main_age
        Dim main_age_to As Integer = 100
        ' Each working array has 100 elements (0 to 99); the age loops reach index 100 -
        ' main_age_from, which stays inside them while main_age is at least 1. cash_from collects
        ' total income per column for row 8 and for the surplus in row 21.
        Dim cash_from(99) As Double
        Dim oth_all_val1(99) As Double
        Dim oth_all_val2(99) As Double
        Dim int_year(99) As Double
        Dim comp_int(99) As Double
        Dim oth_all_val3(99) As Double


        Dim all_income_data As moneyDataSet.all_income_tblDataTable
        ' The growth label reads only the first matching row; with none, allinc_up_label1 keeps
        ' whatever text it had. A growth_rate of 1.5 is shown as "1.50%".
        all_income_data = All_income_tblTableAdapter.GetDataBy11(family_no_text.Text, fami_pat_no_text.Text, "本人給与・事業収入(1)")
        If (all_income_data.Rows.Count > 0) Then

            allinc_up_label1.Text = Format(all_income_data(0).growth_rate, "0.00") & "%"

        End If

        Dim get_all_in_calc As moneyDataSet.all_incomeyear_tblDataTable
        ' Row 0 gets one summed value per year. AwayFromZero rounds halves away from zero, so
        ' 1234.5 shows as 1235 rather than the banker's-rounding 1234. The grid shows rounded
        ' values, but cash_from keeps the unrounded sums, so row 8 can differ by rounding from the
        ' sum of the rows shown above it.
        get_all_in_calc = Me.All_incomeyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim y_sub_m As Integer

        Dim i As Integer
        For i = 0 To get_all_in_calc.Rows.Count - 1

            y_sub_m = get_all_in_calc(i).year - base_year

            ' dg_f.Item takes the column first and the row second: the year offset picks the
            ' column and the fixed number picks the category row.
            dg_f.Item(y_sub_m, 0).Value = Math.Round(get_all_in_calc(i).values, 0, MidpointRounding.AwayFromZero)

            cash_from(y_sub_m) = cash_from(y_sub_m) + get_all_in_calc(i).values


        Next

        Dim all_income_data1 As moneyDataSet.all_income_tblDataTable
        all_income_data1 = All_income_tblTableAdapter.GetDataBy11(family_no_text.Text, fami_pat_no_text.Text, "配偶者給与・事業収入(1)")


        If (all_income_data1.Rows.Count > 0) Then

            allinc_up_label2.Text = Format(all_income_data1(0).growth_rate, "0.00") & "%"

        End If


        Dim get_all_in_calc1 As moneyDataSet.all_incomeyear_tblDataTable
        ' Same pattern as row 0, using the spouse query: values go into row 1 and are also added
        ' to cash_from.
        get_all_in_calc1 = Me.All_incomeyear_tblTableAdapter.sum_val1(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)


        Dim y_sub_m1 As Integer

        Dim i1 As Integer
        For i1 = 0 To get_all_in_calc1.Rows.Count - 1

            y_sub_m1 = get_all_in_calc1(i1).year - base_year


            dg_f.Item(y_sub_m1, 1).Value = Math.Round(get_all_in_calc1(i1).values, 0, MidpointRounding.AwayFromZero)

            cash_from(y_sub_m1) = cash_from(y_sub_m1) + get_all_in_calc1(i1).values


        Next


        ' The first row of increase_budget_in_tbl supplies the growth rates shown in the income
        ' labels. It is read by index 0 directly, so one row must exist.
        Dim up_per_data_p As moneyDataSet.increase_budget_in_tblDataTable = Increase_budget_in_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        Dim get_oth_in_calc As moneyDataSet.oth_incomeyear_tblDataTable
        ' Row 2 takes the summed other income per year. The two sum_val1 calls below filter by the
        ' given kind for row 3 ("私的年金") and row 4 ("企業年金").
        get_oth_in_calc = Me.Oth_incomeyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        pubinc_up_label.Text = Format(up_per_data_p(0).oth_inc_up_per1, "0.00") & "%"

        Dim y_sub_m2 As Integer

        Dim i2 As Integer

        For i2 = 0 To get_oth_in_calc.Rows.Count - 1

            y_sub_m2 = get_oth_in_calc(i2).year - base_year

            dg_f.Item(y_sub_m2, 2).Value = Math.Round(get_oth_in_calc(i2).values, 0, MidpointRounding.AwayFromZero)

            cash_from(y_sub_m2) = cash_from(y_sub_m2) + get_oth_in_calc(i2).values


        Next

        Dim get_oth_in_calc1 As moneyDataSet.oth_incomeyear_tblDataTable
        get_oth_in_calc1 = Me.Oth_incomeyear_tblTableAdapter.sum_val1(family_no_text.Text, fami_pat_no_text.Text, "私的年金", base_year, last_year)


        Dim y_sub_m3 As Integer

        Dim i3 As Integer

        ' Row 3's label shows oth_inc_up_per3, while row 4's label below shows oth_inc_up_per2.
        priinc_up_label.Text = Format(up_per_data_p(0).oth_inc_up_per3, "0.00") & "%"

        For i3 = 0 To get_oth_in_calc1.Rows.Count - 1

            y_sub_m3 = get_oth_in_calc1(i3).year - base_year

            dg_f.Item(y_sub_m3, 3).Value = Math.Round(get_oth_in_calc1(i3).values, 0, MidpointRounding.AwayFromZero)
            cash_from(y_sub_m3) = cash_from(y_sub_m3) + get_oth_in_calc1(i3).values


        Next

        Dim get_oth_in_calc2 As moneyDataSet.oth_incomeyear_tblDataTable
        get_oth_in_calc2 = Me.Oth_incomeyear_tblTableAdapter.sum_val1(family_no_text.Text, fami_pat_no_text.Text, "企業年金", base_year, last_year)

        cominc_up_label.Text = Format(up_per_data_p(0).oth_inc_up_per2, "0.00") & "%"

        Dim y_sub_m4 As Integer

        Dim i4 As Integer
        For i4 = 0 To get_oth_in_calc2.Rows.Count - 1

            y_sub_m4 = get_oth_in_calc2(i4).year - base_year

            dg_f.Item(y_sub_m4, 4).Value = Math.Round(get_oth_in_calc2(i4).values, 0, MidpointRounding.AwayFromZero)

            cash_from(y_sub_m4) = cash_from(y_sub_m4) + get_oth_in_calc2(i4).values


        Next

        Dim up_per_data_d As moneyDataSet.increase_budget_dep_tblDataTable = Increase_budget_dep_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        ' Moves whose destination is "利子・配当・不動産" feed row 5. Flag 1 adds the amount at its own age
        ' offset only; any other flag adds it at each offset from that age through 100 - main_age.
        ' With main_age 40, a repeating 10,000 at age 60 adds 10,000 to indexes 20 through 60.
        Dim get_int_m As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "利子・配当・不動産")

        Dim year_over_int As Integer

        Dim y_sub_int As Integer

        Dim i_int As Integer

        Dim comp_int_val As Double


        For i_int = 0 To get_int_m.Rows.Count - 1

            If (get_int_m.Item(i_int).flg = 1) Then

                y_sub_int = get_int_m.Item(i_int).year - main_age_from

                ' int_year records the index itself at every index that received a move; the loop
                ' below compares against this.
                int_year(y_sub_int) = y_sub_int

                oth_all_val1(y_sub_int) = oth_all_val1(y_sub_int) + get_int_m.Item(i_int).val

            Else

                year_over_int = get_int_m.Item(i_int).year - main_age_from
                Dim year_over_age As Integer = 100 - main_age_from
                Dim j_int As Integer = year_over_int
                Dim p_int As Integer = year_over_age
                Dim k_int As Integer

                For k_int = j_int To p_int

                    int_year(k_int) = k_int

                    oth_all_val1(k_int) = oth_all_val1(k_int) + get_int_m.Item(i_int).val

                Next

            End If


        Next


        Dim n_int As Integer

        ' comp_int holds row 5's moved amount per age offset. comp_int_val totals it over all
        ' offsets, which gives 41 × 10,000 = 410,000 for the example above, and is written back to
        ' Form1 at the end. Offset 0 always passes the int_year test because the array starts
        ' filled with zeros.
        For n_int = main_age_from - main_age_from To main_age_to - main_age_from

            If (int_year(n_int) = n_int) Then

                comp_int(n_int) = oth_all_val1(n_int)

            Else

                comp_int(n_int) = oth_all_val1(n_int) * System.Convert.ToDouble(1 + up_per_data_p(0).re_interd_up_per / 100)

            End If

            oth_all_val3(n_int) = oth_all_val3(n_int) + comp_int(n_int)

            comp_int_val = comp_int_val + comp_int(n_int)

        Next


        Dim get_re_in_calc1 As moneyDataSet.re_interdyear_tblDataTable
        ' re_interdyear_tbl gives the other part of row 5, per year.
        get_re_in_calc1 = Me.Re_interdyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)


        reint_up_label.Text = Format(up_per_data_p(0).re_interd_up_per, "0.00") & "%"

        Dim y_sub_m_int As Integer
        Dim i_int1 As Integer
        For i_int1 = 0 To get_re_in_calc1.Rows.Count - 1

            y_sub_m_int = get_re_in_calc1(i_int1).year - base_year

            ' This is an assignment, not an addition, so if two rows share a year the later one
            ' replaces the earlier.
            oth_all_val2(y_sub_m_int) = System.Convert.ToDouble(get_re_in_calc1(i_int1).values)

        Next


        Dim oth_all_val As Double

        ' Row 5 is the table value plus the moved amounts per column. This loop runs over age
        ' offsets up to 100 - main_age rather than up to last_year.
        For n_int = main_age_from - main_age_from To main_age_to - main_age_from

            oth_all_val = oth_all_val2(n_int) + oth_all_val3(n_int)

            dg_f.Item(n_int, 5).Value = Math.Round(oth_all_val, 0, MidpointRounding.AwayFromZero)

            cash_from(n_int) = cash_from(n_int) + oth_all_val


        Next


        Dim get_tmp_in_calc As moneyDataSet.tmp_imcomeyear_tblDataTable
        ' Row 6 takes the summed tmp income per year, also added to cash_from.
        get_tmp_in_calc = Me.Tmp_imcomeyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        tmpinc_up_label.Text = Format(up_per_data_p(0).tmp_inc_up_per, "0.00") & "%"

        Dim y_sub_m5 As Integer

        Dim i5 As Integer
        For i5 = 0 To get_tmp_in_calc.Rows.Count - 1
            y_sub_m5 = get_tmp_in_calc(i5).year - base_year
            dg_f.Item(y_sub_m5, 6).Value = Math.Round(get_tmp_in_calc(i5).values, 0, MidpointRounding.AwayFromZero)
            cash_from(y_sub_m5) = cash_from(y_sub_m5) + get_tmp_in_calc(i5).values


        Next

        Dim ano_tot_val(99) As Double
        Dim ano_from_cash_m(99) As Double


        Dim get_ano_in_calc As moneyDataSet.ano_imcomeyear_tblDataTable
        ' Row 7 combines these values with the housing aid amounts (aid_val) read below.
        ' ano_tot_val and ano_from_cash_m keep the two apart until row 7 is written, while both
        ' also go straight into cash_from.
        get_ano_in_calc = Me.Ano_imcomeyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        If (up_per_data_p.Rows.Count > 0) Then


            anoinc_up_label.Text = Format(up_per_data_p(0).ano_inc_up_per, "0.00") & "%"

        End If

        Dim y_sub_m_ano As Integer

        Dim i_ano As Integer
        For i_ano = 0 To get_ano_in_calc.Rows.Count - 1

            y_sub_m_ano = get_ano_in_calc(i_ano).year - base_year
            ano_tot_val(y_sub_m_ano) = ano_tot_val(y_sub_m_ano) + get_ano_in_calc(i_ano).values
            cash_from(y_sub_m_ano) = cash_from(y_sub_m_ano) + get_ano_in_calc(i_ano).values


        Next


        Dim get_house_d_calc As moneyDataSet.houseyear_tblDataTable
        ' The same housing rows are read again further down for expense row 12.
        get_house_d_calc = Houseyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim y_house As Integer
        Dim y_sub As Integer
        Dim i_house As Integer
        For i_house = 0 To get_house_d_calc.Rows.Count - 1

            y_house = get_house_d_calc(i_house).year - base_year + 6
            y_sub = get_house_d_calc(i_house).year - base_year
            ano_from_cash_m(y_sub) = ano_from_cash_m(y_sub) + get_house_d_calc(i_house).aid_val
            cash_from(y_sub) = cash_from(y_sub) + get_house_d_calc(i_house).aid_val

        Next

        Dim tot_cash_m As Double
        Dim year_i As Double

        ' year_i is a Double; assigning year_i - base_year to the Integer y_sub_m converts it to a
        ' column index.
        For year_i = base_year To last_year

            y_sub_m = year_i - base_year

            tot_cash_m = ano_tot_val(y_sub_m) + ano_from_cash_m(y_sub_m)

            dg_f.Item(y_sub_m, 7).Value = Math.Round(tot_cash_m, 0, MidpointRounding.AwayFromZero)


        Next

        ' 収入合計始まり

        For year_i = base_year To last_year

            y_sub_m = year_i - base_year

            ' Row 8 is total income per column, built from the unrounded values of rows 0–7.
            dg_f.Item(y_sub_m, 8).Value = Math.Round(cash_from(y_sub_m), 0, MidpointRounding.AwayFromZero)

        Next

        ' 収入合計終わり


        ' 支出のリストー

        Dim tot_cash_m_ca(99) As Double

        ' The social insurance label shows "0.00%" when there is no row or when its growth_rate is
        ' null.
        Dim soc_ins_data As moneyDataSet.soc_ins_tblDataTable = Soc_ins_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        If (soc_ins_data.Rows.Count > 0) Then

            If (soc_ins_data(0).Isgrowth_rateNull = False) Then

                socins_up_label.Text = Format(soc_ins_data(0).growth_rate, "0.00") & "%"

            Else

                socins_up_label.Text = "0.00%"

            End If

        Else

            socins_up_label.Text = "0.00%"

        End If

        Dim get_soc_ins_calc As moneyDataSet.soc_insyear_tblDataTable
        ' Row 9 holds social insurance per year. tot_cash_m_ca collects every expense row for the
        ' total in row 20 and the surplus in row 21.
        get_soc_ins_calc = Me.Soc_insyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_soc As Integer
        For i_soc = 0 To get_soc_ins_calc.Rows.Count - 1

            y_sub_m = get_soc_ins_calc(i_soc).year - base_year

            dg_f.Item(y_sub_m, 9).Value = Math.Round(get_soc_ins_calc(i_soc).value, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_soc_ins_calc(i_soc).value

        Next

        Dim tax_data As moneyDataSet.tax_tblDataTable = Tax_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        If (tax_data.Rows.Count > 0) Then

            If (tax_data(0).Isgrowth_rateNull = False) Then

                tax_up_label.Text = Format(tax_data(0).growth_rate, "0.00") & "%"

            Else

                tax_up_label.Text = "0.00%"

            End If

        Else

            tax_up_label.Text = "0.00%"

        End If

        Dim get_tax_calc As moneyDataSet.taxyear_tblDataTable
        ' Row 10 holds tax per year; taxyear rows carry the year in the field yaer.
        get_tax_calc = Me.Taxyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_tax As Integer
        For i_tax = 0 To get_tax_calc.Rows.Count - 1

            y_sub_m = get_tax_calc(i_tax).yaer - base_year

            dg_f.Item(y_sub_m, 10).Value = Math.Round(get_tax_calc(i_tax).value, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_tax_calc(i_tax).value

        Next

        ' The first row of increase_budget_pay_tbl supplies the payment, housing, education,
        ' durable and leisure labels, so one row must exist.
        Dim up_per_data_pay As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        payment_up_label.Text = Format(up_per_data_pay(0).payment_up_per, "0.00") & "%"

        Dim get_pay_calc As moneyDataSet.paymentyear_tblDataTable
        get_pay_calc = Me.Paymentyear_tblTableAdapter.GetDataBy(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim tot_cash_m_pay_m(99) As Double

        Dim i_pay As Integer
        For i_pay = 0 To get_pay_calc.Rows.Count - 1

            y_sub_m = get_pay_calc(i_pay).year - base_year

            dg_f.Item(y_sub_m, 11).Value = Math.Round(get_pay_calc(i_pay).values, 0, MidpointRounding.AwayFromZero)

            ' Payments are also kept per column, by assignment, so the second-life amounts below
            ' can be merged into the same grid row.
            tot_cash_m_pay_m(y_sub_m) = get_pay_calc(i_pay).values

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_pay_calc(i_pay).values

        Next

        Dim get_sec_calc As moneyDataSet.second_lifyear_tblDataTable
        get_sec_calc = Me.Second_lifyear_tblTableAdapter.GetDataBy(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_sec As Integer
        Dim pay_sec_val As Double
        For i_sec = 0 To get_sec_calc.Rows.Count - 1

            y_sub_m = get_sec_calc(i_sec).year - base_year

            ' In a year with no payment (0), row 11 shows the second-life value alone; otherwise
            ' it shows the sum, so 300,000 + 50,000 shows 350,000. Either way the second-life
            ' value is added to the expense total, just as the payment was.
            If (tot_cash_m_pay_m(y_sub_m) = 0) Then

                dg_f.Item(y_sub_m, 11).Value = Math.Round(get_sec_calc(i_sec).values, 0, MidpointRounding.AwayFromZero)

            Else

                pay_sec_val = get_sec_calc(i_sec).values + tot_cash_m_pay_m(y_sub_m)

                dg_f.Item(y_sub_m, 11).Value = Math.Round(pay_sec_val, 0, MidpointRounding.AwayFromZero)

            End If

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_sec_calc(i_sec).values

        Next

        housing_up_label.Text = Format(up_per_data_pay(0).housing_up_per, "0.00") & "%"

        Dim i_house1 As Integer
        Dim house_val As Integer
        ' Row 12 is loan_val + house_oth, plus down_payment when it is not null. CInt rounds
        ' halves to the even integer (2.5 gives 2, 3.5 gives 4), so house_val is already whole and
        ' the Math.Round that follows changes nothing.
        For i_house1 = 0 To get_house_d_calc.Rows.Count - 1

            y_sub_m = get_house_d_calc(i_house1).year - base_year

            If (get_house_d_calc(i_house1).Isdown_paymentNull = False) Then

                house_val = CInt(get_house_d_calc(i_house1).loan_val + get_house_d_calc(i_house1).house_oth + get_house_d_calc(i_house1).down_payment)

            Else

                house_val = CInt(get_house_d_calc(i_house1).loan_val + get_house_d_calc(i_house1).house_oth)

            End If

            dg_f.Item(y_sub_m, 12).Value = Math.Round(house_val, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + house_val

        Next

        chiedu_up_label.Text = Format(up_per_data_pay(0).education_up_per, "0.00") & "%"

        Dim get_edu_calc As moneyDataSet.child_eduyear_tblDataTable
        get_edu_calc = Me.Child_eduyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_edu As Integer
        ' Rows 13 through 19 repeat one pattern: the category's yearly sum is shown and added to
        ' tot_cash_m_ca. The marriage, loan, life and damage insurance labels are always "0.00%".
        For i_edu = 0 To get_edu_calc.Rows.Count - 1

            y_sub_m = get_edu_calc(i_edu).year - base_year

            dg_f.Item(y_sub_m, 13).Value = Math.Round(get_edu_calc(i_edu).values, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_edu_calc(i_edu).values

        Next

        chimari_up_label.Text = "0.00%"

        Dim get_mar_calc As moneyDataSet.child_maryear_tblDataTable
        get_mar_calc = Me.Child_maryear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_mar As Integer
        For i_mar = 0 To get_mar_calc.Rows.Count - 1

            y_sub_m = get_mar_calc(i_mar).year - base_year

            dg_f.Item(y_sub_m, 14).Value = Math.Round(get_mar_calc(i_mar).values, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_mar_calc(i_mar).values

        Next

        durable_up_label.Text = Format(up_per_data_pay(0).durable_goods_ip_per, "0.00") & "%"

        Dim get_dur_calc As moneyDataSet.durable_goodsyear_tblDataTable
        get_dur_calc = Me.Durable_goodsyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_dur As Integer
        For i_dur = 0 To get_dur_calc.Rows.Count - 1

            y_sub_m = get_dur_calc(i_dur).year - base_year

            dg_f.Item(y_sub_m, 15).Value = Math.Round(get_dur_calc(i_dur).values, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_dur_calc(i_dur).values

        Next

        leisure_up_label.Text = Format(up_per_data_pay(0).leisure_up_per, "0.00") & "%"

        Dim get_lei_calc As moneyDataSet.leisureyear_tblDataTable
        get_lei_calc = Me.Leisureyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_lei As Integer
        For i_lei = 0 To get_lei_calc.Rows.Count - 1

            y_sub_m = get_lei_calc(i_lei).year - base_year

            dg_f.Item(y_sub_m, 16).Value = Math.Round(get_lei_calc(i_lei).values, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_lei_calc(i_lei).values

        Next

        loan_up_label.Text = "0.00%"

        Dim get_loan_calc As moneyDataSet.loanyear_tblDataTable
        get_loan_calc = Me.Loanyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_loan As Integer
        For i_loan = 0 To get_loan_calc.Rows.Count - 1

            y_sub_m = get_loan_calc(i_loan).year - base_year

            dg_f.Item(y_sub_m, 17).Value = Math.Round(get_loan_calc(i_loan).values, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_loan_calc(i_loan).values

        Next

        life_ins_up_label.Text = "0.00%"

        Dim get_life_calc As moneyDataSet.life_insyear_tblDataTable
        get_life_calc = Me.Life_insyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_life As Integer
        For i_life = 0 To get_life_calc.Rows.Count - 1

            y_sub_m = get_life_calc(i_life).year - base_year

            dg_f.Item(y_sub_m, 18).Value = Math.Round(get_life_calc(i_life).values, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_life_calc(i_life).values

        Next

        damage_ins_up_label.Text = "0.00%"

        Dim get_dam_calc As moneyDataSet.damage_insyear_tblDataTable
        get_dam_calc = Me.Damage_insyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, base_year, last_year)

        Dim i_dam As Integer
        For i_dam = 0 To get_dam_calc.Rows.Count - 1

            y_sub_m = get_dam_calc(i_dam).year - base_year

            dg_f.Item(y_sub_m, 19).Value = Math.Round(get_dam_calc(i_dam).values, 0, MidpointRounding.AwayFromZero)

            tot_cash_m_ca(y_sub_m) = tot_cash_m_ca(y_sub_m) + get_dam_calc(i_dam).values

        Next

        For year_i = base_year To last_year

            ' Row 20 is total expenses per column, built from the unrounded sums.
            y_sub_m = year_i - base_year

            dg_f.Item(y_sub_m, 20).Value = Math.Round(tot_cash_m_ca(y_sub_m), 0, MidpointRounding.AwayFromZero)

        Next


        Dim exp_cash_from(99) As Double
        Dim or_main_exp_cash(99) As Double
        Dim or_main_exp_cash_val(99) As Double
        Dim or_main_exp_cash_m(99) As Double
        Dim exp_cash_to(99) As Double
        Dim cash_to_val(99) As Double
        Dim or_main_exp_cash_val1(99) As Double
        Dim or_main_exp_cash2(99) As Double
        Dim or_main_exp_cash_m1(99) As Double
        Dim cash_to_val1(99) As Double
        Dim from_cash_m1(99) As Double
        Dim or_main_exp_cash1(99) As Double
        Dim exp_cash_to1(99) As Double
        Dim from_cash_m_c1(99) As Double
        Dim or_main_exp_cash_val2(99) As Double
        Dim exp_cash_from1(99) As Double
        Dim or_main_exp_cash_val2_0(99) As Double
        Dim or_main_exp_cash3(99) As Double
        Dim or_main_exp_cash_m2(99) As Double
        Dim cash_to_val2(99) As Double
        Dim cash_in_val(99) As Double
        Dim or_main_exp_cash5(99) As Double
        Dim exp_cash_from2(99) As Double
        Dim cash_in(99) As Double
        Dim or_main_exp_cash_val2_1(99) As Double
        Dim exp_cash_to2(99) As Double
        Dim or_main_exp_cash4(99) As Double
        Dim or_main_exp_cash6(99) As Double
        Dim or_main_exp_cash_m3(99) As Double
        Dim cash_to_val3(99) As Double
        Dim cash_str6(99) As Double
        Dim or_main_exp_cash_val2_3(99) As Double
        Dim cash_str5(99) As Double
        Dim cash_sys(99) As Double
        Dim or_main_exp_cash_val2_2(99) As Double
        Dim tot_cash_m_main(99) As Double

        ' Moves into account ① add into or_main_exp_cash by the same flag rule as row 5: flag 1
        ' affects one age offset, any other flag affects each offset from that age through 100.
        Dim get_ca_m As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "①")

        Dim or_year_m As Integer

        Dim or_y_sub_m As Integer

        Dim i_m As Integer
        For i_m = 0 To get_ca_m.Rows.Count - 1

            If (get_ca_m.Item(i_m).flg = 1) Then

                or_y_sub_m = get_ca_m.Item(i_m).year - main_age_from
                or_main_exp_cash(or_y_sub_m) = or_main_exp_cash(or_y_sub_m) + get_ca_m.Item(i_m).val

            Else

                or_year_m = get_ca_m.Item(i_m).year - main_age_from
                Dim or_year_age As Integer = 100 - main_age_from
                Dim or_i_m As Integer = or_year_m
                Dim or_p_m As Integer = or_year_age
                Dim or_k As Integer
                For or_k = or_i_m To or_p_m

                    or_main_exp_cash(or_k) = or_main_exp_cash(or_k) + get_ca_m.Item(i_m).val

                Next


            End If

        Next


        ' Moves out of ① are subtracted into or_main_exp_cash_val, which so holds zero or negative
        ' amounts. The balance below adds both arrays.
        Dim get_ca_mminus As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByFrom(family_no_text.Text, fami_pat_no_text.Text, "①")


        Dim or_m_sub As Integer

        Dim or_period As Integer

        Dim i_minus As Integer
        For i_minus = 0 To get_ca_mminus.Rows.Count - 1

            If (get_ca_mminus.Item(i_minus).flg = 1) Then

                or_m_sub = get_ca_mminus.Item(i_minus).year - main_age_from
                or_main_exp_cash_val(or_m_sub) = or_main_exp_cash_val(or_m_sub) - get_ca_mminus.Item(i_minus).val

            Else

                or_period = get_ca_mminus.Item(i_minus).year - main_age_from
                Dim or_year_age As Integer = 100 - main_age_from
                Dim or_i_m As Integer = or_period
                Dim or_p_m As Integer = or_year_age
                Dim or_k As Integer
                For or_k = or_i_m To or_p_m
                    or_main_exp_cash_val(or_k) = or_main_exp_cash_val(or_k) - get_ca_mminus.Item(i_minus).val

                Next


            End If

        Next


        ' Moves into account ② accumulate their amounts in or_main_exp_cash_val1, by the same flag
        ' rule.
        Dim get_ca_mp As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "②")

        Dim or_period1 As Integer

        Dim or_m_sub1 As Integer


        Dim i_p As Integer
        For i_p = 0 To get_ca_mp.Rows.Count - 1

            If (get_ca_mp.Item(i_p).flg = 1) Then

                or_m_sub1 = get_ca_mp.Item(i_p).year - main_age_from
                or_main_exp_cash1(or_m_sub1) = or_m_sub1
                or_main_exp_cash_val1(or_m_sub1) = or_main_exp_cash_val1(or_m_sub1) + get_ca_mp.Item(i_p).val

            Else

                or_period1 = get_ca_mp.Item(i_p).year - main_age_from
                Dim or_year_age As Integer = 100 - main_age_from
                Dim or_i_m1 As Integer = or_period1
                Dim or_p_m1 As Integer = or_year_age
                Dim or_k1 As Integer
                For or_k1 = or_i_m1 To or_p_m1

                    or_main_exp_cash_val1(or_k1) = or_main_exp_cash_val1(or_k1) + get_ca_mp.Item(i_p).val
                    or_main_exp_cash1(or_k1) = or_k1

                Next

            End If


        Next


        ' Moves out of ② are subtracted into or_main_exp_cash2.
        Dim get_ca_mpminus As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByFrom(family_no_text.Text, fami_pat_no_text.Text, "②")

        Dim or_period4 As Integer

        Dim or_m_sub4 As Integer

        Dim i_pminus As Integer
        For i_pminus = 0 To get_ca_mpminus.Rows.Count - 1

            If (get_ca_mpminus.Item(i_pminus).flg = 1) Then

                or_m_sub4 = get_ca_mpminus.Item(i_pminus).year - main_age_from
                or_main_exp_cash_val2(or_m_sub4) = or_m_sub4
                or_main_exp_cash2(or_m_sub4) = or_main_exp_cash2(or_m_sub4) - get_ca_mpminus.Item(i_pminus).val
            Else

                or_period4 = get_ca_mpminus.Item(i_pminus).year - main_age_from
                Dim or_year_age As Integer = 100 - main_age_from
                Dim or_i_m4 As Integer = or_period4
                Dim or_p_m4 As Integer = or_year_age
                Dim or_k4 As Integer
                For or_k4 = or_i_m4 To or_p_m4
                    or_main_exp_cash_val2(or_k4) = or_k4
                    or_main_exp_cash2(or_k4) = or_main_exp_cash2(or_k4) - get_ca_mpminus.Item(i_pminus).val

                Next

            End If


        Next


        ' Moves into account ③ accumulate in or_main_exp_cash_val2_0.
        Dim get_ca_mm As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "③")


        Dim or_period_ca_mm As Integer
        Dim or_m_sub_ca_mm As Integer

        Dim i_ca_mm As Integer
        For i_ca_mm = 0 To get_ca_mm.Rows.Count - 1

            If (get_ca_mm.Item(i_ca_mm).flg = 1) Then

                or_m_sub_ca_mm = get_ca_mm.Item(i_ca_mm).year - main_age_from
                or_main_exp_cash5(or_m_sub_ca_mm) = or_m_sub_ca_mm
                or_main_exp_cash_val2_0(or_m_sub_ca_mm) = or_main_exp_cash_val2_0(or_m_sub_ca_mm) + get_ca_mm.Item(i_ca_mm).val
            Else

                or_period_ca_mm = get_ca_mm.Item(i_ca_mm).year - main_age_from
                Dim or_year_age As Integer = 100 - main_age_from
                Dim or_i_m_ca_mm As Integer = or_period_ca_mm
                Dim or_p_m_ca_mm As Integer = or_year_age
                Dim or_k_ca_mm As Integer
                For or_k_ca_mm = or_i_m_ca_mm To or_p_m_ca_mm

                    or_main_exp_cash5(or_k_ca_mm) = or_k_ca_mm
                    or_main_exp_cash_val2_0(or_k_ca_mm) = or_main_exp_cash_val2_0(or_k_ca_mm) + get_ca_mm.Item(i_ca_mm).val

                Next

            End If

        Next

        ' Moves out of ③ are subtracted into or_main_exp_cash3.
        Dim get_ca_mmminus As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByFrom(family_no_text.Text, fami_pat_no_text.Text, "③")

        Dim or_m_sub_ca_mmminus As Integer
        Dim or_period_ca_mmminus As Integer

        Dim i_ca_mmminus As Integer
        For i_ca_mmminus = 0 To get_ca_mmminus.Rows.Count - 1

            If (get_ca_mmminus.Item(i_ca_mmminus).flg = 1) Then

                or_m_sub_ca_mmminus = get_ca_mmminus.Item(i_ca_mmminus).year - main_age_from
                or_main_exp_cash_val2_1(or_m_sub_ca_mmminus) = or_m_sub_ca_mmminus
                or_main_exp_cash3(or_m_sub_ca_mmminus) = or_main_exp_cash3(or_m_sub_ca_mmminus) - get_ca_mmminus.Item(i_ca_mmminus).val

            Else

                or_period_ca_mmminus = get_ca_mmminus.Item(i_ca_mmminus).year - main_age_from
                Dim or_year_age As Integer = 100 - main_age_from
                Dim or_i_m_ca_mmminus As Integer = or_period_ca_mmminus
                Dim or_p_m_ca_mmminus As Integer = or_year_age
                Dim or_k_m_ca_mmminus As Integer

                For or_k_m_ca_mmminus = or_i_m_ca_mmminus To or_p_m_ca_mmminus

                    or_main_exp_cash_val2_1(or_k_m_ca_mmminus) = or_k_m_ca_mmminus
                    or_main_exp_cash3(or_k_m_ca_mmminus) = or_main_exp_cash3(or_k_m_ca_mmminus) - get_ca_mmminus.Item(i_ca_mmminus).val

                Next


            End If

        Next


        ' Moves into account ④ accumulate in or_main_exp_cash4.
        Dim get_ca_mm4 As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByTo(family_no_text.Text, fami_pat_no_text.Text, "④")

        Dim or_period4_ca_mm4 As Integer
        Dim or_m_sub4_ca_mm4 As Integer

        Dim i_ca_mm4 As Integer
        For i_ca_mm4 = 0 To get_ca_mm4.Rows.Count - 1

            If (get_ca_mm4.Item(i_ca_mm4).flg = 1) Then

                or_m_sub4_ca_mm4 = get_ca_mm4.Item(i_ca_mm4).year - main_age_from
                or_main_exp_cash_val2_3(or_m_sub4_ca_mm4) = or_m_sub4_ca_mm4
                or_main_exp_cash4(or_m_sub4_ca_mm4) = or_main_exp_cash4(or_m_sub4_ca_mm4) + get_ca_mm4.Item(i_ca_mm4).val

            Else


                or_period4_ca_mm4 = get_ca_mm4.Item(i_ca_mm4).year - main_age_from
                Dim or_year_age As Integer = 100 - main_age_from
                Dim or_i_m4_ca_mm4 As Integer = or_period4_ca_mm4
                Dim or_p_m4_ca_mm4 As Integer = or_year_age
                Dim or_k4_ca_mm4 As Integer

                For or_k4_ca_mm4 = or_i_m4_ca_mm4 To or_p_m4_ca_mm4

                    or_main_exp_cash_val2_3(or_k4_ca_mm4) = or_k4_ca_mm4
                    or_main_exp_cash4(or_k4_ca_mm4) = or_main_exp_cash4(or_k4_ca_mm4) + get_ca_mm4.Item(i_ca_mm4).val

                Next

            End If

        Next

        ' Moves out of ④ are subtracted into or_main_exp_cash6.
        Dim get_ca_mm4minus As moneyDataSet.from_to_tblDataTable = From_to_tblTableAdapter.GetDataByFrom(family_no_text.Text, fami_pat_no_text.Text, "④")


        Dim or_m_sub4_ca_mm4minus As Integer
        Dim or_m_sub4_ca_mm4minus_t As Integer

        Dim i_ca_mm4minus As Integer
        For i_ca_mm4minus = 0 To get_ca_mm4minus.Rows.Count - 1

            If (get_ca_mm4minus.Item(i_ca_mm4minus).flg = 1) Then

                or_m_sub4_ca_mm4minus = get_ca_mm4minus.Item(i_ca_mm4minus).year - main_age_from
                or_main_exp_cash_val2_2(or_m_sub4_ca_mm4minus) = or_m_sub4_ca_mm4minus
                or_main_exp_cash6(or_m_sub4_ca_mm4minus) = or_main_exp_cash6(or_m_sub4_ca_mm4minus) - get_ca_mm4minus.Item(i_ca_mm4minus).val

            Else

                or_m_sub4_ca_mm4minus_t = get_ca_mm4minus.Item(i_ca_mm4minus).year - main_age_from
                Dim or_year_age As Integer = 100 - main_age_from
                Dim or_i_m4_ca_mm4minus As Integer = or_m_sub4_ca_mm4minus_t
                Dim or_p_m4_ca_mm4minus As Integer = or_year_age
                Dim or_k4_ca_mm4minus As Integer

                For or_k4_ca_mm4minus = or_i_m4_ca_mm4minus To or_p_m4_ca_mm4minus

                    or_main_exp_cash_val2_2(or_k4_ca_mm4minus) = or_k4_ca_mm4minus
                    or_main_exp_cash6(or_k4_ca_mm4minus) = or_main_exp_cash6(or_k4_ca_mm4minus) - get_ca_mm4minus.Item(i_ca_mm4minus).val

                Next


            End If

        Next


        ' deposi_up_per1 is the yearly growth rate applied to account ①'s balance below.
        finass_up_label1.Text = Format(up_per_data_d(0).deposi_up_per1, "0.00") & "%"

        Dim re_over_all(99) As Double
        Dim re_over_val As Double

        For year_i = base_year To last_year

            y_sub_m = year_i - base_year

            ' The surplus is income minus expenses: 5,000,000 − 4,200,000 = 800,000, and it is
            ' negative when expenses are higher. re_over_all keeps it for account ①.
            re_over_val = cash_from(y_sub_m) - tot_cash_m_ca(y_sub_m)

            re_over_all(y_sub_m) = re_over_val

            dg_f.Item(y_sub_m, 21).Value = Math.Round(re_over_val, 0, MidpointRounding.AwayFromZero)

        Next


        Dim get_cash_flow As Integer?

        ' The result is Integer?. When it is Nothing, the comparison yields Nothing, which If
        ' treats as False, so a missing or non-positive starting total starts the account at 0.
        get_cash_flow = Fin_asset_tbl1TableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, "①")


        If (get_cash_flow > 0) Then

            ' Column 0 is start + moves in + moves out at offset 0. The surplus of column 0 does
            ' not enter here; it enters column 1.
            or_main_exp_cash_m(0) = get_cash_flow
            cash_to_val(0) = get_cash_flow + or_main_exp_cash(0) + or_main_exp_cash_val(0)
            dg_f.Item(0, 22).Value = (or_main_exp_cash_m(0) + or_main_exp_cash(0) + or_main_exp_cash_val(0))

        Else

            or_main_exp_cash_m(0) = 0

            cash_to_val(0) = 0 + or_main_exp_cash(0) + or_main_exp_cash_val(0)
            dg_f.Item(0, 22).Value = (or_main_exp_cash_m(0) + or_main_exp_cash(0) + or_main_exp_cash_val(0))

        End If


        Dim cash_round_l As Double


        ' Each later column grows the previous balance by deposi_up_per1, then adds the previous
        ' year's surplus and this year's moves. For example, 1,000,000 at 1% with a previous
        ' surplus of 200,000 and no moves gives 1,010,000 + 200,000 = 1,210,000. cash_to_val
        ' carries the unrounded balance forward; only the shown value is rounded.
        For year_i = base_year + 1 To last_year

            y_sub_m = year_i - base_year
            y_sub = y_sub_m - 1

            cash_round_l = cash_to_val(y_sub) * System.Convert.ToDouble(1 + up_per_data_d(0).deposi_up_per1 / 100)
            or_main_exp_cash_m(y_sub_m) = cash_round_l + re_over_all(y_sub)

            cash_to_val(y_sub_m) = or_main_exp_cash_m(y_sub_m) + or_main_exp_cash(y_sub_m) + or_main_exp_cash_val(y_sub_m)

            dg_f.Item(y_sub_m, 22).Value = (Math.Round(cash_to_val(y_sub_m), 0, MidpointRounding.AwayFromZero))

        Next


        finass_up_label2.Text = Format(up_per_data_d(0).deposi_up_per2, "0.00") & "%"

        Dim get_fin_asset2 As moneyDataSet.fin_assetyear_tblDataTable

        get_fin_asset2 = Fin_assetyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, 2, base_year, last_year, 1)

        Dim or_i As Integer
        Dim or_j As Integer

        For or_i = main_age_from - main_age_from To main_age_to - main_age_from

            If (or_main_exp_cash1(or_i) = or_i) Then

                For or_j = or_i To main_age_to - main_age_from

                    If (or_j = or_i) Then

                        exp_cash_to1(or_j) = or_main_exp_cash_val1(or_i)

                    Else

                        exp_cash_to1(or_j) = exp_cash_to1(or_j - 1) * System.Convert.ToDouble(1 + up_per_data_d(0).deposi_up_per2 / 100)

                    End If

                    from_cash_m1(or_j) = from_cash_m1(or_j) + exp_cash_to1(or_j)

                Next

            End If

        Next

        For or_i = main_age_from - main_age_from To main_age_to - main_age_from

            If (or_main_exp_cash_val2(or_i) = or_i) Then

                For or_j = or_i To main_age_to - main_age_from

                    exp_cash_from1(or_j) = or_main_exp_cash2(or_i)
                    from_cash_m_c1(or_j) = from_cash_m_c1(or_j) + exp_cash_from1(or_j)

                Next

            End If

        Next


        Dim get_cash_flow1 As Integer?

        ' Account ②'s starting total follows the same Nothing and non-positive rule as account ①.
        get_cash_flow1 = Fin_asset_tbl1TableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, "②")


        If (get_cash_flow1 > 0) Then

            or_main_exp_cash_m1(0) = get_cash_flow1
            cash_to_val1(0) = get_cash_flow1 + or_main_exp_cash_val1(0) + or_main_exp_cash2(0)
            dg_f.Item(0, 23).Value = (or_main_exp_cash_m1(0) + or_main_exp_cash_val1(0) + or_main_exp_cash2(0))

        Else

            or_main_exp_cash_m1(0) = 0

            cash_to_val1(0) = 0 + or_main_exp_cash_val1(0) + or_main_exp_cash2(0)
            dg_f.Item(0, 23).Value = (or_main_exp_cash_m1(0) + or_main_exp_cash_val1(0) + or_main_exp_cash2(0))

        End If


        Dim cash_y1_round As Double

        ' Account ② grows by deposi_up_per2 and adds this year's moves, but takes no surplus. For
        ' example, 500,000 at 2% plus 10,000 moved in gives 520,000.
        For year_i = base_year + 1 To last_year

            y_sub_m = year_i - base_year
            y_sub = y_sub_m - 1

            cash_y1_round = cash_to_val1(y_sub) * System.Convert.ToDouble(1 + up_per_data_d(0).deposi_up_per2 / 100)
            or_main_exp_cash_m1(y_sub_m) = cash_y1_round + or_main_exp_cash_val1(y_sub_m) + or_main_exp_cash2(y_sub_m)
            cash_to_val1(y_sub_m) = or_main_exp_cash_m1(y_sub_m)

            dg_f.Item(y_sub_m, 23).Value = Math.Round(or_main_exp_cash_m1(y_sub_m), 0, MidpointRounding.AwayFromZero)

        Next


        ' deposi_up_per3 is used only to compute the yearly return on account ③ shown in row 25.
        finass_up_label3.Text = Format(up_per_data_d(0).deposi_up_per3, "0.00") & "%"

        Dim get_fin_asset3 As moneyDataSet.fin_assetyear_tblDataTable

        get_fin_asset3 = Fin_assetyear_tblTableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, 3, base_year, last_year, 1)


        ' The labels for rows 25 and 26 show "/" instead of a rate.
        finass_up_label4.Text = "/"
        finass_up_label5.Text = "/"

        For or_i = main_age_from - main_age_from To main_age_to - main_age_from

            If (or_main_exp_cash5(or_i) = or_i) Then

                For or_j = or_i To main_age_to - main_age_from
                    If (or_j = or_i) Then

                        exp_cash_from2(or_j) = or_main_exp_cash_val2_0(or_i)
                        cash_str5(or_j) = 0
                    Else
                        exp_cash_from2(or_j) = or_main_exp_cash_val2_0(or_i)
                        cash_str5(or_j) = or_main_exp_cash_val2_0(or_i) * System.Convert.ToDouble(up_per_data_d(0).deposi_up_per3 / 100)

                    End If
                    cash_in_val(or_j) = cash_in_val(or_j) + exp_cash_from2(or_j)
                    cash_str6(or_j) = cash_str6(or_j) + cash_str5(or_j)
                Next
            End If
        Next

        For or_i = main_age_from - main_age_from To main_age_to - main_age_from

            If (or_main_exp_cash_val2_1(or_i) = or_i) Then

                For or_j = or_i To main_age_to - main_age_from

                    exp_cash_to2(or_j) = or_main_exp_cash3(or_i)
                    cash_in(or_j) = cash_in(or_j) + exp_cash_to2(or_j)

                Next

            End If


            If (or_main_exp_cash_val2_2(or_i) = or_i) Then

                For or_j = or_i To main_age_to - main_age_from

                    tot_cash_m_main(or_j) = or_main_exp_cash6(or_i)
                    cash_sys(or_j) = tot_cash_m_main(or_j)

                Next

            End If

        Next


        Dim get_cash_flow2 As Integer?

        ' Account ③'s starting total follows the same Nothing and non-positive rule.
        get_cash_flow2 = Fin_asset_tbl1TableAdapter.sum_val(family_no_text.Text, fami_pat_no_text.Text, "③")


        If (get_cash_flow2 > 0) Then

            or_main_exp_cash_m2(0) = get_cash_flow2
            cash_to_val2(0) = get_cash_flow2 + or_main_exp_cash_val2_0(0) + or_main_exp_cash3(0)
            or_main_exp_cash_m3(0) = 0
            ' Account ③'s return starts from zero in the first year, so rows 25 and 26 show only
            ' the first-year moves for account ④ there.
            cash_to_val3(0) = 0
            dg_f.Item(0, 24).Value = (or_main_exp_cash_m2(0) + or_main_exp_cash_val2_0(0) + or_main_exp_cash3(0))
            dg_f.Item(0, 25).Value = (or_main_exp_cash_m3(0) + or_main_exp_cash4(0) + or_main_exp_cash6(0))
            dg_f.Item(0, 26).Value = (or_main_exp_cash4(0) + or_main_exp_cash6(0))

        Else

            or_main_exp_cash_m2(0) = 0
            cash_to_val2(0) = 0 + or_main_exp_cash_val2_0(0) + or_main_exp_cash3(0)
            or_main_exp_cash_m3(0) = 0
            cash_to_val3(0) = 0
            dg_f.Item(0, 24).Value = (or_main_exp_cash_m2(0) + or_main_exp_cash_val2_0(0) + or_main_exp_cash3(0))
            dg_f.Item(0, 25).Value = (or_main_exp_cash_m3(0) + or_main_exp_cash4(0) + or_main_exp_cash6(0))
            dg_f.Item(0, 26).Value = (or_main_exp_cash4(0) + or_main_exp_cash6(0))

        End If


        Dim exp_cash_from_com As Double
        Dim exp_cash_from_065 As Double
        ' total_exp_ind starts from the value shown in column 0 of row 26.
        Dim total_exp_ind As Double = or_main_exp_cash4(0) + or_main_exp_cash6(0)

        For year_i = base_year + 1 To last_year

            y_sub_m = year_i - base_year
            y_sub = y_sub_m - 1

            ' Account ③'s balance is not grown: each year it is the previous balance plus this
            ' year's moves. Its return, previous × deposi_up_per3 / 100, goes instead to row 25;
            ' 2,000,000 at 1.5% gives 30,000. The return does not feed back into account ③.
            exp_cash_from_com = cash_to_val2(y_sub)
            exp_cash_from_065 = cash_to_val2(y_sub) * System.Convert.ToDouble(up_per_data_d(0).deposi_up_per3 / 100)

            or_main_exp_cash_m2(y_sub_m) = exp_cash_from_com + or_main_exp_cash_val2_0(y_sub_m) + or_main_exp_cash3(y_sub_m)
            or_main_exp_cash_m3(y_sub_m) = exp_cash_from_065

            cash_to_val2(y_sub_m) = or_main_exp_cash_m2(y_sub_m)
            cash_to_val3(y_sub_m) = or_main_exp_cash_m3(y_sub_m)

            dg_f.Item(y_sub_m, 24).Value = (Math.Round(or_main_exp_cash_m2(y_sub_m), 0, MidpointRounding.AwayFromZero))
            dg_f.Item(y_sub_m, 25).Value = (Math.Round(or_main_exp_cash_m3(y_sub_m), 0, MidpointRounding.AwayFromZero))

            ' Row 26 is a running total from the first year's ④ moves on: each later year adds its
            ' return on account ③ plus that year's moves into and out of account ④. Returns of
            ' 100,000 for three years with no moves show 100,000, 200,000, 300,000.
            total_exp_ind = total_exp_ind + exp_cash_from_065 + or_main_exp_cash4(y_sub_m) + or_main_exp_cash6(y_sub_m)
            dg_f.Item(y_sub_m, 26).Value = (Math.Round((total_exp_ind), 0, MidpointRounding.AwayFromZero))

        Next

        ' The back button becomes available only after the grid has been fully rebuilt.
        back_btn.Enabled = True


        ' comp_int_val, the total of all moves into row 5, is stored through Form1's adapter after
        ' CInt, which rounds halves to even, and is shown in Form1.cash_move_r_all.
        Form1.Fam_pat_tbl_f1TableAdapter.cash_move_r_all_up(CInt(comp_int_val), family_no_text.Text, fami_pat_no_text.Text)
        Form1.cash_move_r_all.Text = comp_int_val

        Dim re_all_val_pat_rate As moneyDataSet.fam_pat_tbl_f1DataTable
        re_all_val_pat_rate = Fam_pat_tbl_f1TableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim cash_expital_all As Double
        ' A stored re_int_all is added to the move total; null or 0 leaves comp_int_val alone. For
        ' example, 410,000 + 50,000 gives 460,000, which is stored rounded away from zero.
        If Not re_all_val_pat_rate(0).Isre_int_allNull Then

            If re_all_val_pat_rate(0).re_int_all = 0 Then
                cash_expital_all = comp_int_val
            Else
                cash_expital_all = comp_int_val + re_all_val_pat_rate(0).re_int_all
            End If
        Else
            cash_expital_all = comp_int_val
        End If


        '他の収入に値を入れる
        Form1.Future_inc_tblTableAdapter.future_inc_val_up(CInt(Math.Round(cash_expital_all, 0, MidpointRounding.AwayFromZero)), family_no_text.Text, fami_pat_no_text.Text, 6)

        ' cals gets the same family and pattern text boxes, and all_inc_cals runs last, after both
        ' stored updates above.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.all_inc_cals(Form1)

    End Sub


End Class
