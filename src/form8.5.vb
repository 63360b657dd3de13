' Recalculates the stored education figures when the kind5 amount box passes validation. It saves
' pending edits, reads the education growth percentage and the child's age, and raises the typed
' amount by that growth. It writes that raised amount and the six-box total back through table
' adapter queries. It then re-reads the rows, totals the plain and raised amounts, and stores and
' shows both totals. Last, it reloads the bound table and, for status_type 1 to 4, reloads that
' status's eight tables on Form1 and runs the matching cals routine. The save and the per-field
' updates must come before the re-read so the totals include the new value.
Option Explicit On

Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System
Imports System.Data.SqlServerCe
Imports System.Data
Imports PowerPacks = Microsoft.VisualBasic.PowerPacks
Imports Microsoft.VisualBasic
Imports System.Data.Common.DbDataAdapter
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Math
Imports System.Runtime.InteropServices.Marshal
Imports System.Object
Imports System.Double
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub kind5_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind5_val_text.Validated

        ' EndEdit pushes the pending edit into MoneyDataSet and UpdateAll writes changed tables to
        ' the database. This has to happen first, because the query at 55 reads kind5_val from the
        ' database and would otherwise total the old amount.
        Me.EmechiedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim eme_edu_dataTable As MoneyDataSet.eme_chi_edu_tblDataTable
        ' Only row 0 is used, for emergency_pat_no, child_edu_no and child_edu_fs_no. An empty
        ' result makes the (0) index throw, so a matching row must exist; the lookups at 30, 34
        ' and 38 carry the same precondition.
        eme_edu_dataTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        Dim coupleDataTable As MoneyDataSet.fam_pat_tblDataTable
        coupleDataTable = Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim base_date() As String = Split(coupleDataTable(0).base_date, "/")

        Dim incrDataTable As MoneyDataSet.increase_budget_pay_tblDataTable
        incrDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' education_up_per is read as a percentage: 2 means the amount grows by 2% for each year
        ' compounded below.
        Dim eduPer As Decimal = incrDataTable(0).education_up_per

        Dim famsDataTable As MoneyDataSet.fam_stru_tblDataTable
        ' Looks up the family-structure row of the child linked from the education row, which
        ' supplies the age used for the year count.
        famsDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme_edu_dataTable(0).child_edu_fs_no)
        ' An empty box counts as 0.
        Dim dubs As Integer = box_val(kind5_val_text.Text)
        Dim yers As Integer
        ' Works out to 4 minus age. Age 1 gives 3 years of growth and age 4 gives 0, so the amount
        ' is kept as typed. Age 5 gives -1, so the power below shrinks the amount instead.
        Dim dys As Integer = 6 - famsDataTable(0).age - 2
        ' Example: dubs 100000, eduPer 2, age 2 gives dys 2, so 100000 * 1.02 ^ 2 = 104040. The
        ' Double result is rounded to Integer on assignment, halves going to the even number, and
        ' a result beyond Integer range throws OverflowException.
        yers = (dubs * ((1 + eduPer / 100) ^ dys))
        ' Saves the raised amount on the row keyed by family number, pattern number,
        ' emergency_pat_no and child_edu_no. These keys come from the first query and still apply,
        ' since only value columns are changed.
        Eme_chi_edu_tblTableAdapter.kind5_upval_up(yers, family_no_text.Text, fami_pat_no_text.Text, eme_edu_dataTable(0).emergency_pat_no, eme_edu_dataTable(0).child_edu_no)

        ' An empty box among the six counts as 0. The Integer sum
        ' is shown as text, and that text is what gets saved as the preschool total.
        kind_all_val.Text = box_val(kind1_val_text.Text) + box_val(kind2_val_text.Text) + box_val(kind3_val_text.Text) + box_val(kind4_val_text.Text) + box_val(kind5_val_text.Text) + box_val(kind6_val_text.Text)
        ' Stored on the same keyed row as the raised amount at 44.
        Eme_chi_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, eme_edu_dataTable(0).emergency_pat_no, eme_edu_dataTable(0).child_edu_no)


        Dim o_val As Integer
        Dim u_val As Integer
        Dim eme_edu_allTable As MoneyDataSet.eme_chi_edu_tblDataTable
        ' Re-reads after the two updates so the loop sees the new kind5 raised value and the saved
        ' kind5 amount.
        eme_edu_allTable = Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        ' With no rows the loop is skipped, and both totals keep their default of 0.
        If eme_edu_allTable.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To eme_edu_allTable.Rows.Count - 1
                ' Each pass sets o_val to the sum of row i's 24 plain amount columns: six kind,
                ' six ele, three mid, three high and six uni.
                o_val = eme_edu_allTable(i).kind1_val + eme_edu_allTable(i).kind2_val + eme_edu_allTable(i).kind3_val + eme_edu_allTable(i).kind4_val + eme_edu_allTable(i).kind5_val + eme_edu_allTable(i).kind6_val + eme_edu_allTable(i).ele1_val + eme_edu_allTable(i).ele2_val + eme_edu_allTable(i).ele3_val + eme_edu_allTable(i).ele4_val + eme_edu_allTable(i).ele5_val + eme_edu_allTable(i).ele6_val + eme_edu_allTable(i).mid1_val + eme_edu_allTable(i).mid2_val + eme_edu_allTable(i).mid3_val + eme_edu_allTable(i).high1_val + eme_edu_allTable(i).high2_val + eme_edu_allTable(i).high3_val + eme_edu_allTable(i).uni1_val + eme_edu_allTable(i).uni2_val + eme_edu_allTable(i).uni3_val + eme_edu_allTable(i).uni4_val + eme_edu_allTable(i).uni5_val + eme_edu_allTable(i).uni6_val
                ' The same 24 positions, taken from the raised (upval) columns.
                u_val = eme_edu_allTable(i).kind1_upval + eme_edu_allTable(i).kind2_upval + eme_edu_allTable(i).kind3_upval + eme_edu_allTable(i).kind4_upval + eme_edu_allTable(i).kind5_upval + eme_edu_allTable(i).kind6_upval + eme_edu_allTable(i).ele1_upval + eme_edu_allTable(i).ele2_upval + eme_edu_allTable(i).ele3_upval + eme_edu_allTable(i).ele4_upval + eme_edu_allTable(i).ele5_upval + eme_edu_allTable(i).ele6_upval + eme_edu_allTable(i).mid1_upval + eme_edu_allTable(i).mid2_upval + eme_edu_allTable(i).mid3_upval + eme_edu_allTable(i).high1_upval + eme_edu_allTable(i).high2_upval + eme_edu_allTable(i).high3_upval + eme_edu_allTable(i).uni1_upval + eme_edu_allTable(i).uni2_upval + eme_edu_allTable(i).uni3_upval + eme_edu_allTable(i).uni4_upval + eme_edu_allTable(i).uni5_upval + eme_edu_allTable(i).uni6_upval
            Next
        End If
        ' The Integer totals are shown through implicit conversion to text.
        chi_edu_all_val_text.Text = o_val
        chi_edu_all_upval_text.Text = u_val

        ' Both totals go to the same keyed row used at 44 and 49.
        Eme_chi_edu_tblTableAdapter.all_val_up(o_val, family_no_text.Text, fami_pat_no_text.Text, eme_edu_dataTable(0).emergency_pat_no, eme_edu_dataTable(0).child_edu_no)
        Eme_chi_edu_tblTableAdapter.upall_val_up(u_val, family_no_text.Text, fami_pat_no_text.Text, eme_edu_dataTable(0).emergency_pat_no, eme_edu_dataTable(0).child_edu_no)
        ' Reloads the form's bound table with the same four filters, so the grid shows the
        ' database values including the new totals.
        Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        ' cals gets the text box controls themselves, not copies of their text. Both must be set
        ' before the cals routine is called below.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text

        ' The String-to-number comparison converts the text. Non-numeric text throws
        ' InvalidCastException, and any number other than 1 to 4 skips the Form1 refresh entirely.
        If status_type.Text = 1 Then
            ' Reloads Form1's eight status-1 tables for this family and pattern, then passes Form1
            ' to cals.maineme_chi_edu_all_cal.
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
            ' Same pattern for status 2: eight tables, then cals.subeme_chi_edu_all_cal.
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
            ' Same pattern for status 3, ending with cals.maininc_chi_edu_all_cal.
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
            ' Same pattern for status 4, ending with cals.subinc_chi_edu_all_cal.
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
