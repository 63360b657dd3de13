' Recomputes and saves a child's education-plan amounts after the second middle-school amount box
' loses focus. The handler commits the form's pending edits, then reads the plan row, a growth
' rate and the child's age. It grows the entered amount by that rate and writes back the grown
' value, the middle-school sum and the row totals through table-adapter queries. It then refills
' this form's table and gives cals this form's family and patient boxes. For status 1 to 4 it
' reloads the matching eight tables on Form1 and runs the matching cals routine on Form1.
Imports Microsoft.Office.Interop
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub mid2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles mid2_val_text.Validated
        ' Pushes the bound edit into MoneyDataSet and saves it before any query runs, so the
        ' GetData reads below see the value just typed rather than the stored one.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim ds6 As moneyDataSet.eme_chi_edu_tblDataTable
        ' Plan rows for this family, patient, education type and status. Only row 0 is used, for
        ' its keys and the child's member number, so an empty result throws on Item(0).
        ds6 = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim dt4 As moneyDataSet.fam_pat_tblDataTable
        dt4 = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date() As String
        base_date = Split(dt4.Item(0).base_date, "/")
        Dim ds4 As moneyDataSet.increase_budget_pay_tblDataTable
        ds4 = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim pat_edu_inc As Decimal

        ' Yearly growth as a percent, so 2 means 2%. It comes from the first increase-budget row
        ' for the family and patient.
        pat_edu_inc = ds4.Item(0).education_up_per
        Dim ds2 As moneyDataSet.fam_stru_tblDataTable
        ' Finds the child's family-structure row through the plan row's child_edu_fs_no, to get
        ' the age used as the growth period.
        ds2 = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, ds6.Item(0).child_edu_fs_no)
        Dim target_inc_mid_val As Integer
        ' An empty box counts as 0.
        target_inc_mid_val = box_val(mid2_val_text.Text)
        Dim definc_val As Integer
        ' Compounds the amount over (13 minus age) years. Example: rate 2, age 10 and amount
        ' 100000 give 1.02^3 × 100000 = 106120.8, which the Integer stores as 106121. An age above
        ' 13 makes the exponent negative, so the result is smaller than the amount.
        definc_val = Math.Pow(((1 + pat_edu_inc / 100)), (15 - ds2.Item(0).age - 2)) * target_inc_mid_val

        ' Saves the grown value as the row's mid2 upval, keyed by the first plan row's
        ' emergency_pat_no and child_edu_no.
        Eme_chi_edu_tblTableAdapter.mid2_upval_up(definc_val, family_no_text.Text, fami_pat_no_text.Text, ds6.Item(0).emergency_pat_no, ds6.Item(0).child_edu_no)
        ' Adds the three middle-school boxes as numbers, with each empty box adding 0, and shows
        ' the sum as text. That text is then saved as the row's middle-school value.
        mid_all_val.Text = box_val(mid1_val_text.Text) + box_val(mid2_val_text.Text) + box_val(mid3_val_text.Text)
        Eme_chi_edu_tblTableAdapter.mid_school_val_up(mid_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, ds6.Item(0).emergency_pat_no, ds6.Item(0).child_edu_no)

        Dim ds7 As moneyDataSet.eme_chi_edu_tblDataTable
        ' Reads the rows again after the updates above, so the totals include the values just
        ' written.
        ds7 = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        Dim all_val As Integer
            Dim upall_val As Integer
            ' With no rows, both totals keep their starting value of 0.
            If ds7.Rows.Count > 0 Then
                Dim asd As Integer
                For asd = 0 To ds7.Rows.Count - 1
                ' Adds the row's 24 stored yearly amounts, from kindergarten through university,
                ' before growth. The next line adds the 24 matching grown upval columns.
                all_val = ds7.Item(asd).kind1_val + ds7.Item(asd).kind2_val + ds7.Item(asd).kind3_val + ds7.Item(asd).kind4_val + ds7.Item(asd).kind5_val + ds7.Item(asd).kind6_val + ds7.Item(asd).ele1_val + ds7.Item(asd).ele2_val + ds7.Item(asd).ele3_val + ds7.Item(asd).ele4_val + ds7.Item(asd).ele5_val + ds7.Item(asd).ele6_val + ds7.Item(asd).mid1_val + ds7.Item(asd).mid2_val + ds7.Item(asd).mid3_val + ds7.Item(asd).high1_val + ds7.Item(asd).high2_val + ds7.Item(asd).high3_val + ds7.Item(asd).uni1_val + ds7.Item(asd).uni2_val + ds7.Item(asd).uni3_val + ds7.Item(asd).uni4_val + ds7.Item(asd).uni5_val + ds7.Item(asd).uni6_val
                upall_val = ds7.Item(asd).kind1_upval + ds7.Item(asd).kind2_upval + ds7.Item(asd).kind3_upval + ds7.Item(asd).kind4_upval + ds7.Item(asd).kind5_upval + ds7.Item(asd).kind6_upval + ds7.Item(asd).ele1_upval + ds7.Item(asd).ele2_upval + ds7.Item(asd).ele3_upval + ds7.Item(asd).ele4_upval + ds7.Item(asd).ele5_upval + ds7.Item(asd).ele6_upval + ds7.Item(asd).mid1_upval + ds7.Item(asd).mid2_upval + ds7.Item(asd).mid3_upval + ds7.Item(asd).high1_upval + ds7.Item(asd).high2_upval + ds7.Item(asd).high3_upval + ds7.Item(asd).uni1_upval + ds7.Item(asd).uni2_upval + ds7.Item(asd).uni3_upval + ds7.Item(asd).uni4_upval + ds7.Item(asd).uni5_upval + ds7.Item(asd).uni6_upval
            Next
            End If


            chi_edu_all_val_text.Text = all_val
            chi_edu_all_upval_text.Text = upall_val

        ' Writes both totals to the plan row identified by the first read, not by the re-read
        ' rows.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, ds6.Item(0).emergency_pat_no, ds6.Item(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, family_no_text.Text, fami_pat_no_text.Text, ds6.Item(0).emergency_pat_no, ds6.Item(0).child_edu_no)

        ' Refills this form's table so its bound controls show the saved values.
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' Hands cals the text box objects, not their text, ahead of the Form1 routines below.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text


        ' The status text is converted to a number for each test. Text other than 1 to 4 refreshes
        ' nothing on Form1, and non-numeric text raises a cast error.
        If status_type.Text = 1 Then
            ' Reloads Form1's eight status-1 tables for this family and patient before the cals
            ' routine reads them. The other branches follow the same order with their own table
            ' set.
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, family_no_text.Text, fami_pat_no_text.Text)
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, family_no_text.Text, fami_pat_no_text.Text)

            cals.maineme_chi_edu_all_cal(Form1)
        ElseIf status_type.Text = 2 Then
            ' Status 2 reloads the tbl2 tables and then runs subeme_chi_edu_all_cal.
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
            ' Status 3 reloads the tbl3 tables and then runs maininc_chi_edu_all_cal.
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
            ' Status 4 reloads the tbl4 tables and then runs subinc_chi_edu_all_cal.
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
