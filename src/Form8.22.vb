' Runs when preuni4_val_text is validated: saves pending grid edits, grows the entered amount by
' the education increase rate compounded over a period from the child's age, and writes that value
' and the six-box preuni sum to eme_chi_edu_tbl. It then re-reads the table to recompute the raw
' and grown grand totals, shows and stores them, and refills this form's grid. Depending on
' status_type, it finally refills one of four sets of eight Form1 tables and has cals recompute
' Form1's totals. Steps share state through the database, each reading what earlier adapter calls
' wrote.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every lookup below indexes row 0 of its result, so each query must return at least one row
    ''' for the current family_no, fami_pat_no, edu_type and status_type. Otherwise the handler
    ''' throws before the grown value is written.
    ''' </summary>
    Private Sub preuni4_val_text_Validated(sender As System.Object, e As System.EventArgs) Handles preuni4_val_text.Validated
        Dim chiedutmp As moneyDataSet.eme_chi_edu_tblDataTable
        Dim preunipat As moneyDataSet.fam_pat_tblDataTable
        Dim preuniincreasetmp As moneyDataSet.increase_budget_pay_tblDataTable
        Dim preuniincrease As Decimal
        Dim month As Integer
        Dim chifsupptmp As moneyDataSet.fam_stru_tblDataTable
        Dim preunibase() As String
        Dim preuni4_val As Integer
        ' Holds the grown amount. The Double from Math.Pow times the input is implicitly converted
        ' to Integer, which rounds to the nearest whole number (halves to even) rather than
        ' truncating.
        Dim preuni4_upval As Integer
        Dim preuniincread As Decimal
        Dim uniunitmp As moneyDataSet.eme_chi_edu_tblDataTable
        Dim uniedmon_all As Integer
        Dim uniedmonup_all As Integer

        'データセットへの反映を保存する
        EmechiedutblBindingSource.EndEdit()

        ' Commits the binding source's edit and pushes every dataset change to the database first.
        ' The queries below read straight from the database through GetData and would otherwise
        ' see the old values.
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        'データテーブルに緊急時教育費テーブルからデータを読み込む
        chiedutmp = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        'データテーブルにパターンテーブルからデータを読み込む
        preunipat = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)

        preunibase = Split(preunipat(0).base_date, "/")

        preuniincreasetmp = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        ' Only the first row's education_up_per is used, as a percent that is divided by 100
        ' below. Worked example: education_up_per 2 gives 0.02. With a child age of 17 the
        ' exponent is 23 - 17 - 3 = 3, so an entered 100000 becomes 100000 × 1.02^3 = 106120.8,
        ' stored as 106121. The Decimal rate is converted to Double for Math.Pow.
        preuniincrease = preuniincreasetmp(0).education_up_per

        ' The family-structure row is picked by child_edu_fs_no of the first education row, and
        ' its age sets the compounding exponent. At age 20 the exponent is 0 and the amount is
        ' unchanged; above 20 it turns negative and the amount shrinks.
        chifsupptmp = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, chiedutmp(0).child_edu_fs_no)

        ' An empty box counts as 0.
        preuni4_val = box_val(preuni4_val_text.Text)

        '(23から生年月日の年と子の年より生年月日3か月を引く)
        month = 23 - chifsupptmp(0).age - 3


        '教育費（幼稚園）の1人分から増加率をかけた教育費の計算
        preuniincread = preuniincrease / 100

        '教育費（幼稚園）の1人分の計算(入力された数をdoubleで計算した後にintに変換する)
        preuni4_upval = Math.Pow((1 + preuniincread), month) * preuni4_val

        'データグリッドへ更新
        Eme_chi_edu_tblTableAdapter.preuni4_upval_up(preuni4_upval, family_no_text.Text, fami_pat_no_text.Text, chiedutmp(0).emergency_pat_no, chiedutmp(0).child_edu_no)

        '幼稚園の合計
        preuni_all_val.Text = box_val(preuni1_val_text.Text) + box_val(preuni2_val_text.Text) + box_val(preuni3_val_text.Text) + box_val(preuni4_val_text.Text) + box_val(preuni5_val_text.Text) + box_val(preuni6_val_text.Text)

        'データグリッドへ更新
        Eme_chi_edu_tblTableAdapter.preuni_school_val_up(preuni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, chiedutmp(0).emergency_pat_no, chiedutmp(0).child_edu_no)

        'データグリッドから教育費（幼稚園～大学）の合計
        uniedmon_all = 0
        ' Both totals start at 0, so if the re-query returns no rows, zeros are shown and stored.
        uniedmonup_all = 0
        ' Re-reads the table after the two updates above so the totals include the newly written
        ' grown value and preuni sum.
        uniunitmp = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim bindex As Integer
        If (uniunitmp.Rows.Count > 0) Then
            ' Each pass assigns rather than adds, so after the loop both totals hold the sums of
            ' the last row returned, not of all rows together.
            For bindex = 0 To uniunitmp.Rows.Count - 1
                ' Raw total: the 24 *_val fields across kind (6), ele (6), mid (3), high (3) and
                ' uni (6).
                uniedmon_all = uniunitmp(bindex).kind1_val + uniunitmp(bindex).kind2_val + uniunitmp(bindex).kind3_val + uniunitmp(bindex).kind4_val + uniunitmp(bindex).kind5_val + uniunitmp(bindex).kind6_val + _
                               uniunitmp(bindex).ele1_val + uniunitmp(bindex).ele2_val + uniunitmp(bindex).ele3_val + uniunitmp(bindex).ele4_val + uniunitmp(bindex).ele5_val + uniunitmp(bindex).ele6_val + _
                               uniunitmp(bindex).mid1_val + uniunitmp(bindex).mid2_val + uniunitmp(bindex).mid3_val + _
                               uniunitmp(bindex).high1_val + uniunitmp(bindex).high2_val + uniunitmp(bindex).high3_val + _
                               uniunitmp(bindex).uni1_val + uniunitmp(bindex).uni2_val + uniunitmp(bindex).uni3_val + uniunitmp(bindex).uni4_val + uniunitmp(bindex).uni5_val + uniunitmp(bindex).uni6_val

                ' Grown total: the matching 24 *_upval fields, in the same order.
                uniedmonup_all = uniunitmp(bindex).kind1_upval + uniunitmp(bindex).kind2_upval + uniunitmp(bindex).kind3_upval + uniunitmp(bindex).kind4_upval + uniunitmp(bindex).kind5_upval + uniunitmp(bindex).kind6_upval + _
                               uniunitmp(bindex).ele1_upval + uniunitmp(bindex).ele2_upval + uniunitmp(bindex).ele3_upval + uniunitmp(bindex).ele4_upval + uniunitmp(bindex).ele5_upval + uniunitmp(bindex).ele6_upval + _
                               uniunitmp(bindex).mid1_upval + uniunitmp(bindex).mid2_upval + uniunitmp(bindex).mid3_upval + _
                               uniunitmp(bindex).high1_upval + uniunitmp(bindex).high2_upval + uniunitmp(bindex).high3_upval + _
                               uniunitmp(bindex).uni1_upval + uniunitmp(bindex).uni2_upval + uniunitmp(bindex).uni3_upval + uniunitmp(bindex).uni4_upval + uniunitmp(bindex).uni5_upval + uniunitmp(bindex).uni6_upval

            Next
        End If
        chi_edu_all_val_text.Text = uniedmon_all
        chi_edu_all_upval_text.Text = uniedmonup_all


        'データグリッドへ更新
        Eme_chi_edu_tblTableAdapter.all_val_up(uniedmon_all, family_no_text.Text, fami_pat_no_text.Text, chiedutmp(0).emergency_pat_no, chiedutmp(0).child_edu_no)
        ' Both totals go to the record keyed by the first row's emergency_pat_no and child_edu_no,
        ' the same record that received the grown value. Fill then reloads this form's grid,
        ' because these adapter queries wrote to the database without touching the bound dataset.
        Eme_chi_edu_tblTableAdapter.upall_val_up(uniedmonup_all, family_no_text.Text, fami_pat_no_text.Text, chiedutmp(0).emergency_pat_no, chiedutmp(0).child_edu_no)

        'データグリッドのデータを更新
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' cals receives the textbox controls themselves, not their text, so its routines read
        ' whatever these boxes hold when they run.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        ' status_type selects which group of eight Form1 tables to refill and which cals total
        ' routine to run. The text is compared to a number by implicit conversion, and any value
        ' other than 1 to 4 leaves Form1 untouched.
        If status_type.Text = 1 Then
            'データグリッドのデータを更新
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)
            ' Runs only after all eight refills, so the recomputation works from the freshly
            ' loaded Form1 tables.
            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 2 Then
            'データグリッドのデータを更新
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.subeme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 3 Then
            'データグリッドのデータを更新
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.maininc_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 4 Then
            'データグリッドのデータを更新
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, family_no_text.Text, fami_pat_no_text.Text)
            cals.subinc_chi_edu_all_cal(Form1)
        End If
    End Sub
End Class
