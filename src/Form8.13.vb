' Recalculates a child-education cost record after the first middle-school amount is edited. It
' commits the edit to the database, compounds that amount by an education increase percentage over
' (12 - age) years, and stores both the compounded amount and the three-year middle-school sum. It
' then re-reads the records, totals every stage's base and compounded amounts, writes those totals
' back, and refreshes the bound table. Finally, depending on status_type, it reloads eight
' matching tables on Form1 and calls the matching cals routine.
Imports System.Data.SqlServerCe
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three middle-school text boxes feed the total shown in mid_all_val, which is recomputed
    ''' and saved each time mid1_val_text is validated.
    ''' </summary>
    Friend WithEvents mid_all_val As System.Windows.Forms.Label
    Friend WithEvents mid2_val_text As System.Windows.Forms.TextBox
    Friend WithEvents mid3_val_text As System.Windows.Forms.TextBox
    Friend WithEvents mid1_val_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the control passes validation, so it fires when focus leaves mid1_val_text rather
    ''' than on every keystroke.
    ''' </summary>
    Private Sub mid1_val_text_Validated(sender As Object, e As EventArgs) Handles mid1_val_text.Validated

        ' EndEdit pushes the pending bound edit into MoneyDataSet and UpdateAll writes it to the
        ' database; both must come before the GetData calls below, or those queries would read the
        ' old value.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)


        'データを更新する
        Dim eme_chi_edu_dt As moneyDataSet.eme_chi_edu_tblDataTable
        ' This row is keyed by family, pattern, education type and status type. Each use of (0)
        ' below needs at least one returned row, and an empty result raises an exception.
        eme_chi_edu_dt = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))


        Dim fa_dt As moneyDataSet.fam_pat_tblDataTable
        ' Each CInt on a text box throws if the text is empty or not numeric, which aborts the
        ' whole handler before anything further is written.
        fa_dt = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

        Dim base_data() As String = Split(fa_dt(0).base_date, "/")


        Dim inc_bud_pay_dt As moneyDataSet.increase_budget_pay_tblDataTable
        inc_bud_pay_dt = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

        Dim edu_up_pay As Decimal
        ' Increase percentage from the first budget row, used below as a yearly growth rate.
        edu_up_pay = inc_bud_pay_dt(0).education_up_per


        Dim base_val As Integer

        Dim fa_st_dt As moneyDataSet.fam_stru_tblDataTable
        ' Looks up the family-structure row for the child linked through child_edu_fs_no, which
        ' supplies the child's current age.
        fa_st_dt = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_dt(0).child_edu_fs_no)

        base_val = box_val(mid1_val_text.Text)

        Dim rate_val As Integer
        ' Number of compounding years, 12 minus age. At age 12 it is 0, so the amount is
        ' unchanged. Above 12 the exponent is negative and the amount shrinks.
        Dim day_year As Integer = (15 - fa_st_dt(0).age) - 3
        ' Example: edu_up_pay 2, age 5 (7 years), base 100000 gives 1.02^7 × 100000 ≈ 114868.57.
        ' CInt rounds this to 114869 and throws if the product leaves Integer range.
        rate_val = CInt((1 + edu_up_pay / 100) ^ day_year * base_val)


        ' Saves the compounded first-year value to the row identified by family, pattern,
        ' emergency_pat_no and child_edu_no.
        Me.Eme_chi_edu_tblTableAdapter.mid1_upval_up(rate_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_dt(0).emergency_pat_no, eme_chi_edu_dt(0).child_edu_no)

        ' The three box_val results are added, and the sum is then stored as text in the label.
        ' The next call parses it back with CInt.
        mid_all_val.Text = box_val(Me.mid1_val_text.Text) + box_val(Me.mid2_val_text.Text) + box_val(Me.mid3_val_text.Text)

        ' Stores the middle-school total on the same row that mid1_upval_up updated.
        Me.Eme_chi_edu_tblTableAdapter.mid_school_val_up(CInt(mid_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_dt(0).emergency_pat_no, eme_chi_edu_dt(0).child_edu_no)


        Dim kind1_val As Integer
        Dim kind1_upval As Integer


        '再度データを更新する
        Dim eme_chi_edu_dt2 As moneyDataSet.eme_chi_edu_tblDataTable
        ' Re-read after the two updates so that the sums below include the values just written,
        ' not the ones fetched at the start.
        eme_chi_edu_dt2 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))


        ' With no rows, both totals keep their default 0, and those zeros are still written back
        ' below.
        If eme_chi_edu_dt2.Rows.Count > 0 Then
            Dim i As Integer

            For i = 0 To eme_chi_edu_dt2.Rows.Count - 1


                ' Each pass overwrites rather than accumulates, so after the loop both variables
                ' hold only the last row's sums across all 24 stage columns.
                kind1_val = eme_chi_edu_dt2(i).kind1_val + eme_chi_edu_dt2(i).kind2_val + eme_chi_edu_dt2(i).kind3_val + eme_chi_edu_dt2(i).kind4_val + eme_chi_edu_dt2(i).kind5_val + eme_chi_edu_dt2(i).kind6_val + eme_chi_edu_dt2(i).ele1_val + eme_chi_edu_dt2(i).ele2_val + eme_chi_edu_dt2(i).ele3_val + eme_chi_edu_dt2(i).ele4_val + eme_chi_edu_dt2(i).ele5_val + eme_chi_edu_dt2(i).ele6_val + eme_chi_edu_dt2(i).mid1_val + eme_chi_edu_dt2(i).mid2_val + eme_chi_edu_dt2(i).mid3_val + eme_chi_edu_dt2(i).high1_val + eme_chi_edu_dt2(i).high2_val + eme_chi_edu_dt2(i).high3_val + eme_chi_edu_dt2(i).uni1_val + eme_chi_edu_dt2(i).uni2_val + eme_chi_edu_dt2(i).uni3_val + eme_chi_edu_dt2(i).uni4_val + eme_chi_edu_dt2(i).uni5_val + eme_chi_edu_dt2(i).uni6_val
                ' Same 24 stages as the line above, using the compounded (upval) columns instead
                ' of the base values.
                kind1_upval = eme_chi_edu_dt2(i).kind1_upval + eme_chi_edu_dt2(i).kind2_upval + eme_chi_edu_dt2(i).kind3_upval + eme_chi_edu_dt2(i).kind4_upval + eme_chi_edu_dt2(i).kind5_upval + eme_chi_edu_dt2(i).kind6_upval + eme_chi_edu_dt2(i).ele1_upval + eme_chi_edu_dt2(i).ele2_upval + eme_chi_edu_dt2(i).ele3_upval + eme_chi_edu_dt2(i).ele4_upval + eme_chi_edu_dt2(i).ele5_upval + eme_chi_edu_dt2(i).ele6_upval + eme_chi_edu_dt2(i).mid1_upval + eme_chi_edu_dt2(i).mid2_upval + eme_chi_edu_dt2(i).mid3_upval + eme_chi_edu_dt2(i).high1_upval + eme_chi_edu_dt2(i).high2_upval + eme_chi_edu_dt2(i).high3_upval + eme_chi_edu_dt2(i).uni1_upval + eme_chi_edu_dt2(i).uni2_upval + eme_chi_edu_dt2(i).uni3_upval + eme_chi_edu_dt2(i).uni4_upval + eme_chi_edu_dt2(i).uni5_upval + eme_chi_edu_dt2(i).uni6_upval

            Next i
        End If


        ' Implicit conversion from Integer to the text boxes' Text.
        chi_edu_all_val_text.Text = kind1_val
        chi_edu_all_upval_text.Text = kind1_upval

        ' Writes the base-value total and then the compounded total, targeting the row from the
        ' first query, not a row from eme_chi_edu_dt2.
        Me.Eme_chi_edu_tblTableAdapter.all_val_up(kind1_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_dt(0).emergency_pat_no, eme_chi_edu_dt(0).child_edu_no)

        Me.Eme_chi_edu_tblTableAdapter.upall_val_up(kind1_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), eme_chi_edu_dt(0).emergency_pat_no, eme_chi_edu_dt(0).child_edu_no)

        ' Refilling the bound table makes the form show the values just written through the
        ' adapter's update queries.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text), CInt(status_type.Text))

        ' Assigns the objects family_no_text and fami_pat_no_text themselves rather than their
        ' Text, so cals reads whatever they hold when it runs.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        'データレコードのstatus_typeによって計算を分岐する。


        If (CDbl(status_type.Text)) = 1 Then


            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

            ' Called only after all eight tables for status 1 are filled, so the routine works
            ' from the freshly saved totals.
            Call cals.maineme_chi_edu_all_cal(Form1)


        ElseIf (CDbl(status_type.Text)) = 2 Then


            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Status 2 follows the same order: all eight tables are refilled before the
            ' calculation runs.
            Call cals.subeme_chi_edu_all_cal(Form1)


        ElseIf (CDbl(status_type.Text)) = 3 Then

            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Status 3 runs maininc_chi_edu_all_cal after its eight refreshed tables.
            Call cals.maininc_chi_edu_all_cal(Form1)


        ElseIf (CDbl(status_type.Text)) = 4 Then

            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
            ' Status 4 runs subinc_chi_edu_all_cal after its eight refreshed tables.
            Call cals.subinc_chi_edu_all_cal(Form1)


        End If

    End Sub

End Class
