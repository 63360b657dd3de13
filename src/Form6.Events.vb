Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    '開いた家族・パターン・子供の教育費を読込
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load creates the helper objects used later: chi_edu_all_up calls cals, so none of the
        ' Validated handlers can work before Load has run.
        Adjust(Me)
        obj = New Common
        cals = New cals
        Call obj.FormCk(child_edu_panel)
        ' Loads only the rows for the family, pattern and education type held in the three text
        ' boxes; CInt throws if any box is empty or not a number.
        Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
    End Sub

    '保育・幼稚園1年目
    Private Sub kind1_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind1_val_text.Validated
        ' Ending the edit and saving the whole dataset first puts the typed value into the
        ' database, so the GetData calls below read it; in the other order the upval and totals
        ' would be built from the old value.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        ' GetData returns a new table apart from the bound dataset; every Item(0) below assumes at
        ' least one row exists for this family, pattern and type, and throws if there is none.
        Dim child_edu_tbl As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        ' The rise rate is a percentage taken from the first row, so 2 means 2% a year.
        Dim edu_up_per As Decimal = increase_budget_pay_tbl.Item(0).education_up_per
        ' Finds the child's family-structure row through child_edu_fs_no; its age sets how many
        ' years of rise apply.
        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_fs_no)

        Dim base_kind1_val As Integer = box_val(kind1_val_text)
        ' Years of rise are 6 - age - 6: for age 0 this is 0 and the cost stays as entered, while
        ' for age 2 it is -2, which makes the power below shrink the value.
        Dim up_years As Integer = 6 - fam_stru_tbl.Item(0).age - 6
        ' Compound rise, base × (1 + rate/100)^years; the Double result is stored in an Integer,
        ' so it is rounded to the nearest whole number, with halves going to even.
        Dim kind1_upval As Integer = (1 + edu_up_per / 100) ^ up_years * base_kind1_val
        Child_edu_tblTableAdapter.kind1_upval_up(kind1_upval, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        ' Rebuilds the kindergarten subtotal from all six year boxes, not only the edited one, so
        ' the total is correct whichever box changed last.
        kind_all_val.Text = box_val(kind1_val_text) + box_val(kind2_val_text) + box_val(kind3_val_text) + box_val(kind4_val_text) + box_val(kind5_val_text) + box_val(kind6_val_text)
        Child_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        ' This must come after the upval and subtotal writes so that the grand totals include
        ' them.
        chi_edu_all_up(child_edu_tbl.Item(0).child_edu_no)
    End Sub

    '保育・幼稚園2年目
    Private Sub kind2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles kind2_val_text.Validated
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim child_edu_tbl As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text)
        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim edu_up_per As Decimal = increase_budget_pay_tbl.Item(0).education_up_per
        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_fs_no)

        Dim base_kind2_val As Integer = box_val(kind2_val_text)
        ' This is the same as year 1 but one year later, 6 - age - 5: age 0 gives 1 year, so
        ' 300000 at 2% becomes 306000.
        Dim up_years As Integer = 6 - fam_stru_tbl.Item(0).age - 5
        Dim kind2_upval As Integer = (1 + edu_up_per / 100) ^ up_years * base_kind2_val
        Child_edu_tblTableAdapter.kind2_upval_up(kind2_upval, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        kind_all_val.Text = box_val(kind1_val_text) + box_val(kind2_val_text) + box_val(kind3_val_text) + box_val(kind4_val_text) + box_val(kind5_val_text) + box_val(kind6_val_text)
        Child_edu_tblTableAdapter.kind_school_val_up(kind_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, child_edu_tbl.Item(0).child_edu_no)

        chi_edu_all_up(child_edu_tbl.Item(0).child_edu_no)
    End Sub

    '大学5年目
    Private Sub uni5_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uni5_val_text.Validated
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        ' This handler converts the keys with CInt explicitly; the kindergarten handlers pass the
        ' text and leave the conversion implicit.
        Dim child_edu_tbl As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim edu_up_per As Decimal = increase_budget_pay_tbl.Item(0).education_up_per
        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl.Item(0).child_edu_fs_no)
        '入学年に何人いるか計算用
        Dim preuni_years As Double = 0
        ' preuni_years counts how many of the six preuni columns of the first row are non-zero,
        ' from 0 to 6; each counted year moves the university years one year later.
        If child_edu_tbl.Item(0).preuni1_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni2_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni3_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni4_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni5_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni6_val <> 0 Then preuni_years += 1

        Dim uni5_val As Integer = box_val(uni5_val_text)
        ' Years until the fifth university year are 23 + preuni_years - age - 2; with no preuni
        ' years and age 3 this gives 23 - 3 - 2 = 18.
        Dim uni5_year As Integer = CInt((23 + preuni_years) - fam_stru_tbl.Item(0).age - 2)
        ' The Decimal rate is converted to Double for Math.Pow; for example 1,000,000 at 2% over
        ' 18 years is 1.02^18 ≈ 1.4282, which is stored as 1,428,246.
        Dim uni5_upval As Integer = Math.Pow(1 + (edu_up_per / 100), uni5_year) * uni5_val
        Child_edu_tblTableAdapter.uni5_upval_up(uni5_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl.Item(0).child_edu_no)

        uni_all_val.Text = box_val(uni1_val_text) + box_val(uni2_val_text) + box_val(uni3_val_text) + box_val(uni4_val_text) + box_val(uni5_val_text) + box_val(uni6_val_text)
        ' CInt reads back the subtotal text just written on the line above.
        Child_edu_tblTableAdapter.univ_school_val_up(CInt(uni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl.Item(0).child_edu_no)

        chi_edu_all_up(child_edu_tbl.Item(0).child_edu_no)
    End Sub

    '大学6年目
    Private Sub uni6_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uni6_val_text.Validated
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)

        Dim child_edu_tbl As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim edu_up_per As Decimal = increase_budget_pay_tbl.Item(0).education_up_per
        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl.Item(0).child_edu_fs_no)
        '入学年に何人いるか計算用
        Dim preuni_years As Double = 0
        If child_edu_tbl.Item(0).preuni1_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni2_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni3_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni4_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni5_val <> 0 Then preuni_years += 1
        If child_edu_tbl.Item(0).preuni6_val <> 0 Then preuni_years += 1

        Dim uni6_val As Integer = box_val(uni6_val_text)
        ' This is one year after the fifth year (- 1 instead of - 2), so age 3 with no preuni
        ' years gives 19 years.
        Dim uni6_year As Integer = CInt((23 + preuni_years) - fam_stru_tbl.Item(0).age - 1)
        Dim uni6_upval As Integer = Math.Pow(1 + (edu_up_per / 100), uni6_year) * uni6_val
        Child_edu_tblTableAdapter.uni6_upval_up(uni6_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl.Item(0).child_edu_no)

        uni_all_val.Text = box_val(uni1_val_text) + box_val(uni2_val_text) + box_val(uni3_val_text) + box_val(uni4_val_text) + box_val(uni5_val_text) + box_val(uni6_val_text)
        Child_edu_tblTableAdapter.univ_school_val_up(CInt(uni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_tbl.Item(0).child_edu_no)

        chi_edu_all_up(child_edu_tbl.Item(0).child_edu_no)
    End Sub

    '総計金額再計算・DB更新・画面（本画面とForm1）反映
    Private Sub chi_edu_all_up(ByVal child_edu_no As Integer)
        Dim all_val As Integer
        Dim all_upval As Integer
        ' Re-reads every row for this family, pattern and type after the caller's updates, so the
        ' sums see the new upval and subtotal.
        Dim cal_all_tb As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' Each pass overwrites all_val and all_upval, so the values saved are those of the last
        ' row; with an empty table both stay 0 and 0 is written.
        For i = 0 To cal_all_tb.Rows.Count - 1
            ' Adds the 24 per-year entered costs: six kindergarten, six elementary, three middle,
            ' three high and six university.
            all_val = cal_all_tb(i).kind1_val + cal_all_tb(i).kind2_val + cal_all_tb(i).kind3_val + cal_all_tb(i).kind4_val + cal_all_tb(i).kind5_val + cal_all_tb(i).kind6_val + cal_all_tb(i).ele1_val + cal_all_tb(i).ele2_val + cal_all_tb(i).ele3_val + cal_all_tb(i).ele4_val + cal_all_tb(i).ele5_val + cal_all_tb(i).ele6_val + cal_all_tb(i).mid1_val + cal_all_tb(i).mid2_val + cal_all_tb(i).mid3_val + cal_all_tb(i).high1_val + cal_all_tb(i).high2_val + cal_all_tb(i).high3_val + cal_all_tb(i).uni1_val + cal_all_tb(i).uni2_val + cal_all_tb(i).uni3_val + cal_all_tb(i).uni4_val + cal_all_tb(i).uni5_val + cal_all_tb(i).uni6_val
            all_upval = cal_all_tb(i).kind1_upval + cal_all_tb(i).kind2_upval + cal_all_tb(i).kind3_upval + cal_all_tb(i).kind4_upval + cal_all_tb(i).kind5_upval + cal_all_tb(i).kind6_upval + cal_all_tb(i).ele1_upval + cal_all_tb(i).ele2_upval + cal_all_tb(i).ele3_upval + cal_all_tb(i).ele4_upval + cal_all_tb(i).ele5_upval + cal_all_tb(i).ele6_upval + cal_all_tb(i).mid1_upval + cal_all_tb(i).mid2_upval + cal_all_tb(i).mid3_upval + cal_all_tb(i).high1_upval + cal_all_tb(i).high2_upval + cal_all_tb(i).high3_upval + cal_all_tb(i).uni1_upval + cal_all_tb(i).uni2_upval + cal_all_tb(i).uni3_upval + cal_all_tb(i).uni4_upval + cal_all_tb(i).uni5_upval + cal_all_tb(i).uni6_upval
        Next
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval
        ' Both totals go to the row named by child_edu_no, the same row the calling handler
        ' updated.
        Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_no)
        Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), child_edu_no)

        ' The updates above are direct queries that bypass MoneyDataSet, so the refill is what
        ' makes this form's bound controls show the new values.
        Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' The text of edu_type is compared with a number, and the match chooses which of Form1's
        ' eight child tables to refresh; a value outside 1 to 8 refreshes none of them.
        If edu_type.Text = 1 Then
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

        '計算
        cals.plan_sel_family_no = family_no_text
        ' cals is handed the family and pattern text box controls themselves, not their text.
        cals.sel_fami_pat_no = fami_pat_no_text
        ' The recalculation runs last, after this form and Form1 have been refilled, and it is
        ' given Form1.
        cals.chi_edu_all_cal(Form1)
    End Sub

End Class
