' Works out university-year costs for a child's education plan and keeps every total that depends
' on them up to date whenever one of the first two university amount boxes loses focus after a
' valid edit. Each handler first saves the form's pending edits. It then reads the growth rate and
' the child's age, and stores an inflated amount for its year. Next it recomputes the six-box
' university subtotal and the plan's grand totals, refreshes this form's table and the matching
' grid on Form1 chosen by edu_type, and finally hands the family and pattern boxes to cals for its
' overall recalculation.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The boxes are declared WithEvents so that the Handles clauses below can attach to them.
    ''' Boxes 3 to 6 have no handler here but are still read through box_val for the university
    ''' subtotal.
    ''' </summary>
    Friend WithEvents uni4_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni1_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni5_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni2_val_text As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This label holds the university subtotal as text, which is turned back into a number with
    ''' CInt before it is written to the database.
    ''' </summary>
    Friend WithEvents uni_all_val As System.Windows.Forms.Label
    Friend WithEvents uni6_val_text As System.Windows.Forms.TextBox
    Friend WithEvents uni3_val_text As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Runs after uni1_val_text passes validation. All database work depends on family_no_text,
    ''' fami_pat_no_text and edu_type holding integers, since each is converted with CInt on every
    ''' use.
    ''' </summary>
    Private Sub uni1_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uni1_val_text.Validated
        ' EndEdit pushes the box's value into the bound row, and UpdateAll then saves it. Without
        ' this order, the GetData calls below would read the old stored amounts.
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        ' Only the first returned row, ch(0), is used for the child number and the preuni flags.
        ' If the query returns no rows, ch(0) throws.
        Dim ch As moneyDataSet.child_edu_tblDataTable = Me.Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim tims() As String = Split(fam(0).base_date, "/")
        Dim iby As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ' education_up_per is a percentage. For example, 2 gives a yearly factor of 1.02 in the
        ' growth formula below.
        Dim up_per_pri As Decimal = iby(0).education_up_per

        ' child_edu_fs_no links the education row to the family-structure row whose age sets the
        ' number of years of growth.
        Dim fsc As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_fs_no)
        Dim totals As Double = 0
        If ch(0).preuni1_val <> 0 Then totals += 1
        If ch(0).preuni2_val <> 0 Then totals += 1
        If ch(0).preuni3_val <> 0 Then totals += 1
        If ch(0).preuni4_val <> 0 Then totals += 1
        If ch(0).preuni5_val <> 0 Then totals += 1
        If ch(0).preuni6_val <> 0 Then totals += 1

        Dim base_val As Integer = box_val(uni1_val_text)
        Dim val As Integer
        ' Each non-zero preuni field adds one year, so preuni1 and preuni2 both set give
        ' totals 2. With age 10 and totals 0, pow is 23 + 0 - 10 - 6 = 7.
        Dim pow As Integer = 23 + totals - fsc(0).age - 6
        ' The Decimal rate is raised as a Double, and assigning the result to Integer rounds it.
        ' With rate 2, pow 7 and base 100000: 1.02^7 ≈ 1.148686, so val is 114869. A negative pow,
        ' from an older child, shrinks the amount instead, and a result beyond the Integer range
        ' throws OverflowException.
        val = (((1 + (up_per_pri / 100)) ^ pow) * base_val)
        ' Only the inflated value for year 1 is written here. The plain amount reaches the
        ' database through the UpdateAll call above.
        Me.Child_edu_tblTableAdapter.uni1_upval_up(val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_no)

        ' All six university boxes must hold numbers or be empty (counted as 0), including the
        ' ones not edited, or CInt throws.
        uni_all_val.Text = box_val(uni1_val_text) + box_val(uni2_val_text) + box_val(uni3_val_text) + box_val(uni4_val_text) + box_val(uni5_val_text) + box_val(uni6_val_text)
        ' The subtotal is stored against the same child_edu_no taken from ch(0).
        Me.Child_edu_tblTableAdapter.univ_school_val_up(CInt(uni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_no)

        Dim all_val As Integer
        Dim all_upval As Integer
        ' The rows are read again so that the sums below include the upval and subtotal that were
        ' just written.
        Dim chi_edu_all_val As moneyDataSet.child_edu_tblDataTable = Me.Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        ' If no rows come back, all_val and all_upval keep their default of 0, and 0 is then shown
        ' and stored.
        If chi_edu_all_val.Rows.Count > 0 Then
            For i = 0 To chi_edu_all_val.Rows.Count - 1
                ' This adds the 24 plain yearly amounts: six kind, six ele, three mid, three high
                ' and six uni.
                all_val = chi_edu_all_val(i).kind1_val + chi_edu_all_val(i).kind2_val + chi_edu_all_val(i).kind3_val _
                            + chi_edu_all_val(i).kind4_val + chi_edu_all_val(i).kind5_val + chi_edu_all_val(i).kind6_val _
                            + chi_edu_all_val(i).ele1_val + chi_edu_all_val(i).ele2_val + chi_edu_all_val(i).ele3_val _
                            + chi_edu_all_val(i).ele4_val + chi_edu_all_val(i).ele5_val + chi_edu_all_val(i).ele6_val _
                            + chi_edu_all_val(i).mid1_val + chi_edu_all_val(i).mid2_val + chi_edu_all_val(i).mid3_val _
                            + chi_edu_all_val(i).high1_val + chi_edu_all_val(i).high2_val + chi_edu_all_val(i).high3_val _
                            + chi_edu_all_val(i).uni1_val + chi_edu_all_val(i).uni2_val + chi_edu_all_val(i).uni3_val _
                            + chi_edu_all_val(i).uni4_val + chi_edu_all_val(i).uni5_val + chi_edu_all_val(i).uni6_val

                ' This adds the 24 matching inflated amounts, column for column with all_val.
                all_upval = chi_edu_all_val(i).kind1_upval + chi_edu_all_val(i).kind2_upval + chi_edu_all_val(i).kind3_upval _
                            + chi_edu_all_val(i).kind4_upval + chi_edu_all_val(i).kind5_upval + chi_edu_all_val(i).kind6_upval _
                            + chi_edu_all_val(i).ele1_upval + chi_edu_all_val(i).ele2_upval + chi_edu_all_val(i).ele3_upval _
                            + chi_edu_all_val(i).ele4_upval + chi_edu_all_val(i).ele5_upval + chi_edu_all_val(i).ele6_upval _
                            + chi_edu_all_val(i).mid1_upval + chi_edu_all_val(i).mid2_upval + chi_edu_all_val(i).mid3_upval _
                            + chi_edu_all_val(i).high1_upval + chi_edu_all_val(i).high2_upval + chi_edu_all_val(i).high3_upval _
                            + chi_edu_all_val(i).uni1_upval + chi_edu_all_val(i).uni2_upval + chi_edu_all_val(i).uni3_upval _
                            + chi_edu_all_val(i).uni4_upval + chi_edu_all_val(i).uni5_upval + chi_edu_all_val(i).uni6_upval

            Next
        End If
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval
        ' Both grand totals are written back before the Fill calls below, so the reloaded grids
        ' show them.
        Me.Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_no)
        Me.Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_no)

        ' Reloading the form's own table replaces the rows that the earlier UpdateAll saved, so
        ' the form shows what the adapter methods wrote.
        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        ' edu_type picks which of Form1's eight tables to reload. Text such as "3" refreshes
        ' child_edu_tbl3, and any value outside 1 to 8 refreshes none.
        If CDbl(edu_type.Text) = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If

        ' The TextBox controls themselves, not copies of their text, are handed to cals.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        ' chi_edu_all_cal runs last, after Form1's grid has been refilled with the new totals.
        cals.chi_edu_all_cal(Form1)


    End Sub

    ''' <summary>
    ''' This is the same sequence as the uni1 handler, but for the second university year: it uses
    ''' box 2, writes through uni2_upval_up, and subtracts 5 instead of 6 in the exponent.
    ''' </summary>
    Private Sub uni2_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uni2_val_text.Validated
        Me.ChildedutblBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.MoneyDataSet)
        Dim ch As moneyDataSet.child_edu_tblDataTable = Me.Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        Dim fam As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim tims() As String = Split(fam(0).base_date, "/")
        Dim iby As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        Dim up_per_pri As Decimal = iby(0).education_up_per

        Dim fsc As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_fs_no)
        Dim totals As Double = 0
        If ch(0).preuni1_val <> 0 Then totals += 1
        If ch(0).preuni2_val <> 0 Then totals += 1
        If ch(0).preuni3_val <> 0 Then totals += 1
        If ch(0).preuni4_val <> 0 Then totals += 1
        If ch(0).preuni5_val <> 0 Then totals += 1
        If ch(0).preuni6_val <> 0 Then totals += 1

        Dim base_val As Integer = box_val(uni2_val_text)
        Dim val As Integer
        ' Because this year comes one later than uni1, pow is one higher. With age 10 and totals
        ' 0, it is 23 + 0 - 10 - 5 = 8.
        Dim pow As Integer = 23 + totals - fsc(0).age - 5
        ' With rate 2, pow 8 and base 100000: 1.02^8 ≈ 1.171659, so val is 117166 after rounding
        ' to Integer.
        val = (((1 + (up_per_pri / 100)) ^ pow) * base_val)
        Me.Child_edu_tblTableAdapter.uni2_upval_up(val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_no)

        ' Every one of the six boxes, not just this one, must be empty (counted as 0) or parse as
        ' a number.
        uni_all_val.Text = box_val(uni1_val_text) + box_val(uni2_val_text) + box_val(uni3_val_text) + box_val(uni4_val_text) + box_val(uni5_val_text) + box_val(uni6_val_text)
        Me.Child_edu_tblTableAdapter.univ_school_val_up(CInt(uni_all_val.Text), CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_no)

        Dim all_val As Integer
        Dim all_upval As Integer
        ' The rows are read back after uni2's upval and the subtotal are saved, so the grand
        ' totals include them.
        Dim chi_edu_all_val As moneyDataSet.child_edu_tblDataTable = Me.Child_edu_tblTableAdapter.GetData(CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))
        If chi_edu_all_val.Rows.Count > 0 Then
            For i = 0 To chi_edu_all_val.Rows.Count - 1
                all_val = chi_edu_all_val(i).kind1_val + chi_edu_all_val(i).kind2_val + chi_edu_all_val(i).kind3_val _
                            + chi_edu_all_val(i).kind4_val + chi_edu_all_val(i).kind5_val + chi_edu_all_val(i).kind6_val _
                            + chi_edu_all_val(i).ele1_val + chi_edu_all_val(i).ele2_val + chi_edu_all_val(i).ele3_val _
                            + chi_edu_all_val(i).ele4_val + chi_edu_all_val(i).ele5_val + chi_edu_all_val(i).ele6_val _
                            + chi_edu_all_val(i).mid1_val + chi_edu_all_val(i).mid2_val + chi_edu_all_val(i).mid3_val _
                            + chi_edu_all_val(i).high1_val + chi_edu_all_val(i).high2_val + chi_edu_all_val(i).high3_val _
                            + chi_edu_all_val(i).uni1_val + chi_edu_all_val(i).uni2_val + chi_edu_all_val(i).uni3_val _
                            + chi_edu_all_val(i).uni4_val + chi_edu_all_val(i).uni5_val + chi_edu_all_val(i).uni6_val

                all_upval = chi_edu_all_val(i).kind1_upval + chi_edu_all_val(i).kind2_upval + chi_edu_all_val(i).kind3_upval _
                            + chi_edu_all_val(i).kind4_upval + chi_edu_all_val(i).kind5_upval + chi_edu_all_val(i).kind6_upval _
                            + chi_edu_all_val(i).ele1_upval + chi_edu_all_val(i).ele2_upval + chi_edu_all_val(i).ele3_upval _
                            + chi_edu_all_val(i).ele4_upval + chi_edu_all_val(i).ele5_upval + chi_edu_all_val(i).ele6_upval _
                            + chi_edu_all_val(i).mid1_upval + chi_edu_all_val(i).mid2_upval + chi_edu_all_val(i).mid3_upval _
                            + chi_edu_all_val(i).high1_upval + chi_edu_all_val(i).high2_upval + chi_edu_all_val(i).high3_upval _
                            + chi_edu_all_val(i).uni1_upval + chi_edu_all_val(i).uni2_upval + chi_edu_all_val(i).uni3_upval _
                            + chi_edu_all_val(i).uni4_upval + chi_edu_all_val(i).uni5_upval + chi_edu_all_val(i).uni6_upval

            Next
        End If
        chi_edu_all_val_text.Text = all_val
        chi_edu_all_upval_text.Text = all_upval

        ' The grand totals are stored on the ch(0) row, matching the first handler.
        Me.Child_edu_tblTableAdapter.all_val_up(all_val, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_no)
        Me.Child_edu_tblTableAdapter.upall_val_up(all_upval, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), ch(0).child_edu_no)

        Me.Child_edu_tblTableAdapter.Fill(Me.MoneyDataSet.child_edu_tbl, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text), CInt(edu_type.Text))

        ' This uses the same edu_type to Form1 table mapping as the uni1 handler. The two copies
        ' must be kept in step if a type is added.
        If CDbl(edu_type.Text) = 1 Then
            Form1.Child_edu_tbl1TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl1, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 2 Then
            Form1.Child_edu_tbl2TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl2, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 3 Then
            Form1.Child_edu_tbl3TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl3, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 4 Then
            Form1.Child_edu_tbl4TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl4, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 5 Then
            Form1.Child_edu_tbl5TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl5, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 6 Then
            Form1.Child_edu_tbl6TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl6, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 7 Then
            Form1.Child_edu_tbl7TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl7, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        ElseIf CDbl(edu_type.Text) = 8 Then
            Form1.Child_edu_tbl8TableAdapter.Fill(Form1.MoneyDataSet.child_edu_tbl8, CInt(family_no_text.Text), CInt(fami_pat_no_text.Text))
        End If
        ' The cals fields are set immediately before the call because chi_edu_all_cal is given
        ' only Form1 as an argument.
        cals.plan_sel_family_no = family_no_text
        cals.sel_fami_pat_no = fami_pat_no_text
        cals.chi_edu_all_cal(Form1)


    End Sub

    '金額の欄の値（空欄は 0）
    Private Function box_val(ByVal box As System.Windows.Forms.TextBox) As Integer
        ' Trim makes a box holding only spaces count as empty as well.
        If box.Text.Trim() = "" Then Return 0
        ' CInt rounds decimals to the nearest even integer, so "2.5" gives 2. Text that is not a
        ' number throws InvalidCastException.
        Return CInt(box.Text)
    End Function


End Class
