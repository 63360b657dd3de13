' Recalculates and saves a child's pre-university amounts when the first or second of six amount
' boxes passes validation. Each handler saves pending edits, reads the plan's education growth
' rate and the child's age, compounds its box's amount, and stores that. It then stores the
' six-box sum and overall education totals, keyed to the first child-education row. It finishes by
' refilling this form's table and the matching list on Form1, then running the shared calculation
' in cals. The two handlers differ only in the exponent offset and the column they update.
Imports VB = Microsoft.VisualBasic
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These six boxes are summed into the preuni_all_val label by both handlers; Validated
    ''' handlers for the first two boxes follow.
    ''' </summary>
    Friend WithEvents preuni4_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni5_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni2_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni_all_val As System.Windows.Forms.Label
    Friend WithEvents preuni6_val_text As System.Windows.Forms.TextBox
    Friend WithEvents preuni3_val_text As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Every CInt of family_no_text, fami_pat_no_text or edu_type text throws InvalidCastException
    ''' on non-numeric text. Each (0) index throws when its query returns no row, so those rows must
    ''' exist before the box is edited.
    ''' </summary>
    Private Sub preuni1_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles preuni1_val_text.Validated
        ' Commit the bound edit and save the dataset first; the GetData queries below read the
        ' database, so without this they would not see the value just typed.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(MoneyDataSet)

        ' Only row 0 is used: its child_edu_fs_no locates the child's record and its child_edu_no
        ' keys every update below.
        Dim Child_edu_sel_Table As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        'テーブル「fam_pat_tbl」から情報取得
        Dim Fam_pat_tbl_sel_Table As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

        'テーブル「fam_pat_tbl」の基準日を「/」で分割
        Dim haituu_Split() As String
        haituu_Split = VB.Split(Fam_pat_tbl_sel_Table(0).base_date, "/")

        'テーブル「increase_budget_pay_tbl」から情報取得
        Dim Increase_budget_pay_tbl_sel_Table As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim education_up_per_val As Decimal
        ' A percentage per step of compounding, so 2 means a factor of 1.02.
        education_up_per_val = Increase_budget_pay_tbl_sel_Table(0).education_up_per

        Dim Fam_stru_tbl_sel_Table As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_fs_no)

        Dim preuni_val As Integer
        preuni_val = box_val(preuni1_val_text)

        Dim nen_kei As Integer
        Dim cnt As Integer
        ' Exponent for compounding: 23 minus the child's age minus 6, so age 10 gives 7; an age
        ' above 17 makes it negative, which shrinks the amount instead of growing it.
        cnt = 23 - Fam_stru_tbl_sel_Table(0).age - 6

        ' The Decimal base is raised with ^ as Double, and the product is converted to Integer on
        ' assignment, rounding to nearest with ties to even; a result past Integer range throws
        ' OverflowException. Example: rate 2, cnt 7, amount 100000 gives 1.02^7 ≈ 1.148686, so
        ' 114868.57 is stored as 114869.
        nen_kei = ((1 + (education_up_per_val / 100)) ^ cnt) * preuni_val

        ' Writes the compounded value straight to the database into the first box's column of the
        ' row keyed by child_edu_no.
        Child_edu_tblTableAdapter.preuni1_upval_up(nen_kei, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_no)

        ' An empty box among the six counts as 0.
        preuni_all_val.Text = box_val(preuni1_val_text) + box_val(preuni2_val_text) + box_val(preuni3_val_text) + box_val(preuni4_val_text) + box_val(preuni5_val_text) + box_val(preuni6_val_text)

        ' The label text is parsed back with CInt and saved as the row's pre-university total.
        Child_edu_tblTableAdapter.preuni_school_val_up(CInt(preuni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_no)


        Dim allval As Integer
        Dim allupval As Integer
        ' Re-read after the adapter updates above so the sums use the newly written columns.
        Dim Child_edu_sel_Table_all As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        If Child_edu_sel_Table_all.Rows.Count > 0 Then
            ' Each pass overwrites allval and allupval rather than adding to them, so the saved
            ' values come from the last row returned; with no rows both stay 0. The preuni columns
            ' are not part of either sum.
            For id As Integer = 0 To Child_edu_sel_Table_all.Rows.Count - 1
                ' Sum of the 24 kind, ele, mid, high and uni amount columns; CInt throws
                ' OverflowException past Integer range.
                allval = CInt(Child_edu_sel_Table_all(id).kind1_val + Child_edu_sel_Table_all(id).kind2_val + Child_edu_sel_Table_all(id).kind3_val + Child_edu_sel_Table_all(id).kind4_val + Child_edu_sel_Table_all(id).kind5_val + Child_edu_sel_Table_all(id).kind6_val + Child_edu_sel_Table_all(id).ele1_val + Child_edu_sel_Table_all(id).ele2_val + Child_edu_sel_Table_all(id).ele3_val + Child_edu_sel_Table_all(id).ele4_val + Child_edu_sel_Table_all(id).ele5_val + Child_edu_sel_Table_all(id).ele6_val + Child_edu_sel_Table_all(id).mid1_val + Child_edu_sel_Table_all(id).mid2_val + Child_edu_sel_Table_all(id).mid3_val + Child_edu_sel_Table_all(id).high1_val + Child_edu_sel_Table_all(id).high2_val + Child_edu_sel_Table_all(id).high3_val + Child_edu_sel_Table_all(id).uni1_val + Child_edu_sel_Table_all(id).uni2_val + Child_edu_sel_Table_all(id).uni3_val + Child_edu_sel_Table_all(id).uni4_val + Child_edu_sel_Table_all(id).uni5_val + Child_edu_sel_Table_all(id).uni6_val)

                ' The same 24 columns in their compounded upval form.
                allupval = CInt(Child_edu_sel_Table_all(id).kind1_upval + Child_edu_sel_Table_all(id).kind2_upval + Child_edu_sel_Table_all(id).kind3_upval + Child_edu_sel_Table_all(id).kind4_upval + Child_edu_sel_Table_all(id).kind5_upval + Child_edu_sel_Table_all(id).kind6_upval + Child_edu_sel_Table_all(id).ele1_upval + Child_edu_sel_Table_all(id).ele2_upval + Child_edu_sel_Table_all(id).ele3_upval + Child_edu_sel_Table_all(id).ele4_upval + Child_edu_sel_Table_all(id).ele5_upval + Child_edu_sel_Table_all(id).ele6_upval + Child_edu_sel_Table_all(id).mid1_upval + Child_edu_sel_Table_all(id).mid2_upval + Child_edu_sel_Table_all(id).mid3_upval + Child_edu_sel_Table_all(id).high1_upval + Child_edu_sel_Table_all(id).high2_upval + Child_edu_sel_Table_all(id).high3_upval + Child_edu_sel_Table_all(id).uni1_upval + Child_edu_sel_Table_all(id).uni2_upval + Child_edu_sel_Table_all(id).uni3_upval + Child_edu_sel_Table_all(id).uni4_upval + Child_edu_sel_Table_all(id).uni5_upval + Child_edu_sel_Table_all(id).uni6_upval)
            Next
        End If
        Me.chi_edu_all_val_text.Text = allval
        Me.chi_edu_all_upval_text.Text = allupval
        ' Both totals are written to the row of the first child-education entry, whichever row
        ' produced them.
        Child_edu_tblTableAdapter.all_val_up(allval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(allupval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_no)


        ' Refill the bound table so the form shows the values the adapter queries wrote, since
        ' those queries bypass the dataset.
        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        '教育一覧を更新
        If edu_type.Text = 1 Then
            ' edu_type.Text is compared numerically with 1 through 8 in this chain to pick which
            ' of Form1's eight list tables to refill; any other value refreshes none.
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If

        ' The text boxes themselves, not copies of their text, are given to cals before
        ' chi_edu_all_cal is called with Form1, so the assignments must come first.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub


    ''' <summary>
    ''' Same sequence as the first handler, for preuni2_val_text, with exponent offset 5 and the
    ''' second box's column.
    ''' </summary>
    Private Sub preuni2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles preuni2_val_text.Validated
        ' Saving before the queries again ensures the reads below include the edit.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(MoneyDataSet)

        Dim Child_edu_sel_Table As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        'テーブル「fam_pat_tbl」から情報取得
        Dim Fam_pat_tbl_sel_Table As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))

        'テーブル「fam_pat_tbl」の基準日を「/」で分割
        Dim haituu_Split() As String
        haituu_Split = VB.Split(Fam_pat_tbl_sel_Table(0).base_date, "/")

        'テーブル「increase_budget_pay_tbl」から情報取得
        Dim Increase_budget_pay_tbl_sel_Table As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim education_up_per_val As Decimal
        education_up_per_val = Increase_budget_pay_tbl_sel_Table(0).education_up_per

        Dim Fam_stru_tbl_sel_Table As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_fs_no)

        Dim preuni_val As Integer
        preuni_val = box_val(preuni2_val_text)

        Dim nen_kei As Integer
        Dim cnt As Integer
        ' Offset 5 gives one more year of growth than the first box: age 10 gives 8, and an age
        ' above 18 makes it negative.
        cnt = 23 - Fam_stru_tbl_sel_Table(0).age - 5

        ' Rounded to Integer as in the first handler. Example: rate 2, cnt 8, amount 100000 gives
        ' 1.02^8 ≈ 1.171659, so 117165.94 is stored as 117166.
        nen_kei = ((1 + (education_up_per_val / 100)) ^ cnt) * preuni_val

        ' Stores into the second box's column, leaving the first box's compounded value as it was.
        Child_edu_tblTableAdapter.preuni2_upval_up(nen_kei, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_no)

        ' Recomputed from all six boxes so the total reflects this edit alongside the others.
        preuni_all_val.Text = box_val(preuni1_val_text) + box_val(preuni2_val_text) + box_val(preuni3_val_text) + box_val(preuni4_val_text) + box_val(preuni5_val_text) + box_val(preuni6_val_text)

        Child_edu_tblTableAdapter.preuni_school_val_up(CInt(preuni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_no)

        Dim allval As Integer
        Dim allupval As Integer
        Dim Child_edu_sel_Table_all As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        If Child_edu_sel_Table_all.Rows.Count > 0 Then
            ' As before, only the last row's sums survive the loop.
            For id As Integer = 0 To Child_edu_sel_Table_all.Rows.Count - 1
                allval = CInt(Child_edu_sel_Table_all(id).kind1_val + Child_edu_sel_Table_all(id).kind2_val + Child_edu_sel_Table_all(id).kind3_val + Child_edu_sel_Table_all(id).kind4_val + Child_edu_sel_Table_all(id).kind5_val + Child_edu_sel_Table_all(id).kind6_val + Child_edu_sel_Table_all(id).ele1_val + Child_edu_sel_Table_all(id).ele2_val + Child_edu_sel_Table_all(id).ele3_val + Child_edu_sel_Table_all(id).ele4_val + Child_edu_sel_Table_all(id).ele5_val + Child_edu_sel_Table_all(id).ele6_val + Child_edu_sel_Table_all(id).mid1_val + Child_edu_sel_Table_all(id).mid2_val + Child_edu_sel_Table_all(id).mid3_val + Child_edu_sel_Table_all(id).high1_val + Child_edu_sel_Table_all(id).high2_val + Child_edu_sel_Table_all(id).high3_val + Child_edu_sel_Table_all(id).uni1_val + Child_edu_sel_Table_all(id).uni2_val + Child_edu_sel_Table_all(id).uni3_val + Child_edu_sel_Table_all(id).uni4_val + Child_edu_sel_Table_all(id).uni5_val + Child_edu_sel_Table_all(id).uni6_val)

                allupval = CInt(Child_edu_sel_Table_all(id).kind1_upval + Child_edu_sel_Table_all(id).kind2_upval + Child_edu_sel_Table_all(id).kind3_upval + Child_edu_sel_Table_all(id).kind4_upval + Child_edu_sel_Table_all(id).kind5_upval + Child_edu_sel_Table_all(id).kind6_upval + Child_edu_sel_Table_all(id).ele1_upval + Child_edu_sel_Table_all(id).ele2_upval + Child_edu_sel_Table_all(id).ele3_upval + Child_edu_sel_Table_all(id).ele4_upval + Child_edu_sel_Table_all(id).ele5_upval + Child_edu_sel_Table_all(id).ele6_upval + Child_edu_sel_Table_all(id).mid1_upval + Child_edu_sel_Table_all(id).mid2_upval + Child_edu_sel_Table_all(id).mid3_upval + Child_edu_sel_Table_all(id).high1_upval + Child_edu_sel_Table_all(id).high2_upval + Child_edu_sel_Table_all(id).high3_upval + Child_edu_sel_Table_all(id).uni1_upval + Child_edu_sel_Table_all(id).uni2_upval + Child_edu_sel_Table_all(id).uni3_upval + Child_edu_sel_Table_all(id).uni4_upval + Child_edu_sel_Table_all(id).uni5_upval + Child_edu_sel_Table_all(id).uni6_upval)
            Next
        End If
        Me.chi_edu_all_val_text.Text = allval
        Me.chi_edu_all_upval_text.Text = allupval
        Child_edu_tblTableAdapter.all_val_up(allval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(allupval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), Child_edu_sel_Table(0).child_edu_no)


        ' Refill so the bound table shows the columns just written through the adapter.
        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        '教育一覧を更新
        If edu_type.Text = 1 Then
            ' Same numeric match on edu_type as in the first handler; only values 1 to 8 refresh a
            ' Form1 list.
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf edu_type.Text = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If

        ' Assigned before chi_edu_all_cal runs, as in the first handler.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)
    End Sub
End Class
