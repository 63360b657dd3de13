' Handles validation of the second kindergarten cost box. It first saves the bound edit to the
' database and reads the child education row. It then projects the entered cost by the education
' inflation rate for the child's age, and writes the projected value, the kindergarten subtotal
' and the overall totals back through table adapter queries. Next it reloads this form's own
' table. For status type 1 to 4 it refills one group of eight tables on Form1 and runs the
' matching cals calculation. The first row of each lookup supplies the keys for every update, so
' the save, re-query, update and refill must run in this order.
Imports System.Data
Imports System.Math
Imports System.Data.SqlClient
Imports System.Data.Sql

Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the edited second kindergarten year cost, projects it forward by the education
    ''' inflation rate, rewrites the school and overall education totals, and refreshes the matching
    ''' plan tables on Form1. An empty kind text box counts as 0. Each lookup must return at least
    ''' one row, or an index exception is thrown part-way through.
    ''' </summary>
    Private Sub kind2_val_text_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kind2_val_text.Validated

        ' Holds the entered second-year cost as a whole number; it stays 0 when the box is empty.
        Dim val1_t As Integer = 0

        ' Pushes the pending text box edit into MoneyDataSet; without this, UpdateAll below would
        ' not see the new kind2 value.
        EmechiedutblBindingSource.EndEdit()

        ' Writes the dataset changes to the database before any query reads them back, so the
        ' later GetData calls return the saved kind values.
        TableAdapterManager1.UpdateAll(MoneyDataSet)


        Dim Eme_chi_edu_tblData As moneyDataSet.eme_chi_edu_tblDataTable
        ' Row 0 of this result supplies child_edu_fs_no and the emergency_pat_no / child_edu_no
        ' key used by every update below; an empty result throws here.
        Eme_chi_edu_tblData = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        ' Looks up the family pattern row by family number and pattern number.
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date As String
        Dim date_array() As String

        base_date = fam_pat_tbl(0).base_date
        date_array = Split(base_date, "/")

        Dim Increase_budget_pay_tblData As moneyDataSet.increase_budget_pay_tblDataTable

        ' Row 0 supplies the inflation percentage for this family pattern.
        Increase_budget_pay_tblData = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)

        Dim up_per As Decimal
        ' A whole percentage, so 2 means 2 percent a year.
        up_per = Increase_budget_pay_tblData(0).education_up_per

        Dim Fam_stru_tblData As moneyDataSet.fam_stru_tblDataTable

        ' Finds the child's family structure row, whose age drives the projection exponent.
        Fam_stru_tblData = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tblData(0).child_edu_fs_no)

        Dim edu_age As Integer
        Dim val_up As Integer

        ' An empty box counts as 0.
        val1_t = box_val(kind2_val_text.Text)

        ' Works out to 1 minus the child's age, so age 0 gives 1 year, age 1 gives 0 and age 3
        ' gives -2 (a factor below 1).
        edu_age = 6 - Fam_stru_tblData(0).age - 5
        ' Pow returns a Double that is rounded into the Integer on assignment. Example: rate 2,
        ' exponent 1, cost 500000 gives 1.02 * 500000 = 510000. A result outside the Integer range
        ' throws.
        val_up = Pow(1 + (up_per / 100), edu_age) * val1_t

        ' Stores the projected value directly in the database under the key taken from row 0; this
        ' bypasses MoneyDataSet, which is why the table is refilled later.
        Eme_chi_edu_tblTableAdapter.kind2_upval_up(val_up, family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tblData(0).emergency_pat_no, Eme_chi_edu_tblData(0).child_edu_no)

        ' An empty box counts as 0. This sum becomes the stored kindergarten total.
        kind_all_val.Text = box_val(kind1_val_text.Text) + box_val(kind2_val_text.Text) + box_val(kind3_val_text.Text) + box_val(kind4_val_text.Text) + box_val(kind5_val_text.Text) + box_val(kind6_val_text.Text)

        ' Passes the subtotal as the text just written to kind_all_val, relying on implicit
        ' conversion to the query's parameter type.
        Eme_chi_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tblData(0).emergency_pat_no, Eme_chi_edu_tblData(0).child_edu_no)


        Dim Eme_chi_edu_tblData_for As moneyDataSet.eme_chi_edu_tblDataTable

        Dim all_val As Integer
        Dim all_upval As Integer
        all_val = 0
        all_upval = 0
        ' Queries again after the updates above, so the sums read the new kind2 projection and the
        ' new kindergarten subtotal.
        Eme_chi_edu_tblData_for = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        If Eme_chi_edu_tblData_for.Rows.Count > 0 Then
            ' Each pass overwrites all_val and all_upval rather than adding to them, so the values
            ' kept come from the last row returned. With no rows both stay 0.
            For i As Integer = 0 To Eme_chi_edu_tblData_for.Rows.Count - 1

                ' Adds the 24 entered cost columns: six kindergarten, six elementary, three
                ' middle, three high and six university.
                all_val = Eme_chi_edu_tblData_for(i).kind1_val + Eme_chi_edu_tblData_for(i).kind2_val + Eme_chi_edu_tblData_for(i).kind3_val + Eme_chi_edu_tblData_for(i).kind4_val + _
                   Eme_chi_edu_tblData_for(i).kind5_val + Eme_chi_edu_tblData_for(i).kind6_val + _
                   Eme_chi_edu_tblData_for(i).ele1_val + Eme_chi_edu_tblData_for(i).ele2_val + Eme_chi_edu_tblData_for(i).ele3_val + _
                   Eme_chi_edu_tblData_for(i).ele4_val + Eme_chi_edu_tblData_for(i).ele5_val + Eme_chi_edu_tblData_for(i).ele6_val + _
                   Eme_chi_edu_tblData_for(i).mid1_val + Eme_chi_edu_tblData_for(i).mid2_val + Eme_chi_edu_tblData_for(i).mid3_val + _
                   Eme_chi_edu_tblData_for(i).high1_val + Eme_chi_edu_tblData_for(i).high2_val + Eme_chi_edu_tblData_for(i).high3_val + _
                   Eme_chi_edu_tblData_for(i).uni1_val + Eme_chi_edu_tblData_for(i).uni2_val + Eme_chi_edu_tblData_for(i).uni3_val + _
                   Eme_chi_edu_tblData_for(i).uni4_val + Eme_chi_edu_tblData_for(i).uni5_val + Eme_chi_edu_tblData_for(i).uni6_val
                ' Adds the matching 24 projected columns in the same order.
                all_upval = Eme_chi_edu_tblData_for(i).kind1_upval + Eme_chi_edu_tblData_for(i).kind2_upval + Eme_chi_edu_tblData_for(i).kind3_upval + Eme_chi_edu_tblData_for(i).kind4_upval + _
                 Eme_chi_edu_tblData_for(i).kind5_upval + Eme_chi_edu_tblData_for(i).kind6_upval + _
                 Eme_chi_edu_tblData_for(i).ele1_upval + Eme_chi_edu_tblData_for(i).ele2_upval + Eme_chi_edu_tblData_for(i).ele3_upval + _
                 Eme_chi_edu_tblData_for(i).ele4_upval + Eme_chi_edu_tblData_for(i).ele5_upval + Eme_chi_edu_tblData_for(i).ele6_upval + _
                 Eme_chi_edu_tblData_for(i).mid1_upval + Eme_chi_edu_tblData_for(i).mid2_upval + Eme_chi_edu_tblData_for(i).mid3_upval + _
                 Eme_chi_edu_tblData_for(i).high1_upval + Eme_chi_edu_tblData_for(i).high2_upval + Eme_chi_edu_tblData_for(i).high3_upval + _
                 Eme_chi_edu_tblData_for(i).uni1_upval + Eme_chi_edu_tblData_for(i).uni2_upval + Eme_chi_edu_tblData_for(i).uni3_upval + _
                 Eme_chi_edu_tblData_for(i).uni4_upval + Eme_chi_edu_tblData_for(i).uni5_upval + Eme_chi_edu_tblData_for(i).uni6_upval

            Next

        End If

        ' Integer totals become the text box text through implicit conversion.
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval


        ' Both totals are saved under the row 0 key from the first query, not under the looped
        ' rows.
        Eme_chi_edu_tblTableAdapter.all_val_up(all_val, family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tblData(0).emergency_pat_no, Eme_chi_edu_tblData(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(all_upval, family_no_text.Text, fami_pat_no_text.Text, Eme_chi_edu_tblData(0).emergency_pat_no, Eme_chi_edu_tblData(0).child_edu_no)

        ' Reloads this form's bound table so its controls show what the direct update queries
        ' wrote.
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, _
        edu_type.Text, status_type.Text)

        ' Assigns the text box controls themselves, not their text, before the cals calls below
        ' read them.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' Compares the text with a number, so the text is converted to a number first; non-numeric
        ' text throws, and values other than 1 to 4 skip every Form1 refresh.
        If status_type.Text = 1 Then
            ' Status 1 refills the eight tbl1 tables on the Form1 default instance, then runs
            ' maineme_chi_edu_all_cal on it.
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
            ' Status 2 refills the tbl2 group and runs subeme_chi_edu_all_cal.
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
            ' Status 3 refills the tbl3 group and runs maininc_chi_edu_all_cal.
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
            ' Status 4 refills the tbl4 group and runs subinc_chi_edu_all_cal; each group is
            ' filled in full before its calculation runs.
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
