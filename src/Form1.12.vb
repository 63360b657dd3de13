' Recalculates a child's high-school cost each time one of two amount boxes passes validation, for
' the second and the third child entry. Each handler saves pending edits and reloads the child's
' row, the family pattern's base date, the education growth rate, the family member row and the
' school master row. It then splits the typed total into a first-year amount and a later-year
' amount, and grows each year by the rate. The six yearly figures are written back, totals are
' shown in two labels and saved, and the form is passed to cals.chi_edu_all_cal. The two handlers
' differ only in their binding source, adapter, labels and query argument.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both boxes are bound to their handlers through Handles clauses, so renaming or replacing a
    ''' box means changing that clause too.
    ''' </summary>
    Friend WithEvents chi_edu_high_school_val2 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_high_school_val3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Ends and saves edits first, so the GetData calls below read the value just typed. Every (0)
    ''' index expects each query to return at least one row. Nothing is recalculated when no school
    ''' master row matches.
    ''' </summary>
    Private Sub chi_edu_high_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_val2.Validated
        Child_edu_tbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim temp1_dt As MoneyDataSet.child_edu_tbl2DataTable = Child_edu_tbl2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim temp2_dt As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Splits base_date on slashes into year, month and day parts, which the age step below
        ' compares as numbers through implicit conversion.
        Dim base_date_ar() As String = Split(temp2_dt(0).base_date, "/")
        Dim temp6_dt As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim upper_per As Decimal = temp6_dt(0).education_up_per
        Dim temp3_dt As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, temp1_dt(0).child_edu_fs_no)
        Dim sum, out_val1, out_val2, temp_val As Double
        ' Looks up the master row by the literal prefix joined with high_school_mno, so the result
        ' must match an edu_mst name exactly.
        Dim high_school_name As String = "高校" & temp1_dt(0).high_school_mno
        Dim temp4_dt As MoneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(high_school_name)
        Dim out_val1y1, out_val1y2, out_val1y3, out_val2y1, out_val2y2, out_val2y3, all_val, all_upval As Double
        Dim a, cnt As Double
        Dim temp5_dt As MoneyDataSet.child_edu_tblDataTable
        Dim high_total As Double
        ' Text that does not parse leaves high_total at 0, so every yearly amount written below
        ' becomes 0.
        Double.TryParse(chi_edu_high_school_val2.Text, high_total)
        If temp4_dt.Rows.Count > 0 Then
            If temp1_dt(0).sch_status_mno = "高校" Then
                If temp1_dt(0).sch_status_grade <> 1 Then
                    ' The child is past year one, so the input is spread evenly over the years
                    ' left, school_age - grade + 1. Example: 900,000 in grade 2 of a 3-year school
                    ' gives 450,000 for each of the two years.
                    out_val1 = Math.Ceiling(high_total / Convert.ToDouble(temp4_dt(0).school_age - temp1_dt(0).sch_status_grade + 1))
                    out_val2 = out_val1
                Else
                    ' In year one, the total is split in the master's ratio of first-year to
                    ' later-year cost. Example: first 300,000, next 200,000 and school_age 3 give
                    ' a sum of 700,000. A total of 1,400,000 then yields 600,000 for year one and
                    ' 400,000 for each later year.
                    sum = temp4_dt(0).first_year_money + temp4_dt(0).next_year_money * (temp4_dt(0).school_age - 1)
                    out_val1 = Math.Ceiling(high_total * temp4_dt(0).first_year_money / sum)
                    out_val2 = Math.Ceiling(high_total * temp4_dt(0).next_year_money / sum)
                End If
            ElseIf temp1_dt(0).sch_status_mno = "大学" Then
                ' A child at university gets zero for every high-school year.
                out_val1 = 0
                out_val2 = out_val1
            Else
                sum = temp4_dt(0).first_year_money + temp4_dt(0).next_year_money * (temp4_dt(0).school_age - 1)
                out_val1 = Math.Ceiling(high_total * temp4_dt(0).first_year_money / sum)
                out_val2 = Math.Ceiling(high_total * temp4_dt(0).next_year_money / sum)
            End If

            ' temp_val is the exponent of the yearly growth factor 1 + upper_per/100, counted from
            ' the base date.
            temp_val = 0

            ' Only the years still ahead are filled. Grade 3 zeroes years one and two and prices
            ' year three at exponent 0.
            If temp1_dt(0).sch_status_grade = 3 Then
                out_val1y1 = 0 : out_val2y1 = 0 : out_val1y2 = 0 : out_val2y2 = 0
                temp_val = temp_val : out_val1y3 = out_val2 : out_val2y3 = (1 + (upper_per / 100)) ^ temp_val * out_val2
            End If

            If temp1_dt(0).sch_status_grade = 2 Then
                out_val1y1 = 0 : out_val2y1 = 0
                temp_val = temp_val : out_val1y2 = out_val2 : out_val2y2 = (1 + (upper_per / 100)) ^ temp_val * out_val2
                temp_val = temp_val + 1
                out_val1y3 = out_val2 : out_val2y3 = (1 + (upper_per / 100)) ^ temp_val * out_val2
            End If

            ' Grade 1 prices all three years. With upper_per 2 and the split above, year one stays
            ' 600,000, year two is 1.02 × 400,000 = 408,000 and year three is 1.0404 × 400,000 =
            ' 416,160.
            If temp1_dt(0).sch_status_grade = 1 Then
                temp_val = temp_val
                out_val1y1 = out_val1 : out_val2y1 = (1 + (upper_per / 100)) ^ temp_val * out_val1
                temp_val = temp_val + 1
                out_val1y2 = out_val2 : out_val2y2 = (1 + (upper_per / 100)) ^ temp_val * out_val2
                temp_val = temp_val + 1
                out_val1y3 = out_val2 : out_val2y3 = (1 + (upper_per / 100)) ^ temp_val * out_val2
            End If
            ' Runs after the grade blocks, so for a child in neither 高校 nor 大学 it overwrites all
            ' six figures. a is an age in years at the base date, and cnt = 16 - a becomes the
            ' exponent for year one.
            If temp1_dt(0).sch_status_mno <> "高校" And temp1_dt(0).sch_status_mno <> "大学" Then
                If temp3_dt(0).Isfam_birthdayNull = False Then
                    Dim fam_birthday_ar() As String = Split(temp3_dt(0).fam_birthday, "/")
                    a = base_date_ar(0) - fam_birthday_ar(0)
                    ' And binds tighter than Or, so this reads (month 4 and day 1) or month below
                    ' 4. Such birthdays add one year to a. If fam_birthday is null, a starts from
                    ' 0.
                    If fam_birthday_ar(1) = 4 And fam_birthday_ar(2) = 1 Or fam_birthday_ar(1) < 4 Then
                        a = a + 1
                    End If
                End If
                ' A base date of month 4 day 1 or earlier takes one year off. Example: base year
                ' minus birth year is 10, the birthday is in month 6 and the base date is in month
                ' 5. Then a = 10, cnt = 6, and year one is grown for six years.
                If base_date_ar(1) = 4 And base_date_ar(2) = 1 Or base_date_ar(1) < 4 Then
                    a = a - 1
                End If
                cnt = 16 - a
                temp_val = cnt : out_val1y1 = out_val1 : out_val2y1 = (1 + (upper_per / 100)) ^ temp_val * out_val1
                temp_val = temp_val + 1 : out_val1y2 = out_val2 : out_val2y2 = (1 + (upper_per / 100)) ^ temp_val * out_val2
                temp_val = temp_val + 1 : out_val1y3 = out_val2 : out_val2y3 = (1 + (upper_per / 100)) ^ temp_val * out_val2
            End If
            ' Writes the three unadjusted amounts first, then the three grown ones, to the row
            ' keyed by child_edu_no.
            Child_edu_tblTableAdapter.high_val_up(out_val1y1, out_val1y2, out_val1y3, out_val2y1, out_val2y2, out_val2y3, plan_sel_family_no.Text, sel_fami_pat_no.Text, temp1_dt(0).child_edu_no)
            ' Rows are reread with 2 as the third argument, the same number this handler's box and
            ' labels carry.
            temp5_dt = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2)

            If temp5_dt.Rows.Count > 0 Then
                ' Each pass overwrites all_val and all_upval, so the labels and saves use the
                ' totals of the last row returned. With no rows, both stay 0. all_upval is rounded
                ' to a whole number, with halves going away from zero.
                For j = 0 To temp5_dt.Rows.Count - 1
                    all_val = temp5_dt(j).kind_school_val + temp5_dt(j).ele_school_val + temp5_dt(j).mid_school_val + temp5_dt(j).high_school_val + temp5_dt(j).univ_school_val
                    all_upval = Math.Round(temp5_dt(j).kind1_upval + temp5_dt(j).kind2_upval + temp5_dt(j).kind3_upval + temp5_dt(j).kind4_upval + temp5_dt(j).kind5_upval + temp5_dt(j).kind6_upval + temp5_dt(j).ele1_upval + temp5_dt(j).ele2_upval + temp5_dt(j).ele3_upval + temp5_dt(j).ele4_upval + temp5_dt(j).ele5_upval + temp5_dt(j).ele6_upval + temp5_dt(j).mid1_upval + temp5_dt(j).mid2_upval + temp5_dt(j).mid3_upval + temp5_dt(j).high1_upval + temp5_dt(j).high2_upval + temp5_dt(j).high3_upval + temp5_dt(j).uni1_upval + temp5_dt(j).uni2_upval + temp5_dt(j).uni3_upval + temp5_dt(j).uni4_upval + temp5_dt(j).uni5_upval + temp5_dt(j).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            chi_edu_all_val_label2.Text = all_val
            chi_edu_all_upval_label2.Text = CStr(all_upval)
            ' Both totals are saved before cals is given the selector boxes and chi_edu_all_cal is
            ' called with the form.
            Child_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, temp1_dt(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, temp1_dt(0).child_edu_no)

            ' Passes the text box controls themselves, not their Text values.
            cals.plan_sel_family_no = plan_sel_family_no 'カルク用
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

        End If

    End Sub
    ''' <summary>
    ''' Same calculation as the handler above, for the third box, using Child_edu_tbl3 and the
    ''' label3 pair.
    ''' </summary>
    Private Sub chi_edu_high_school_val3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_val3.Validated
        Child_edu_tbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(MoneyDataSet)
        Dim temp1_dt As MoneyDataSet.child_edu_tbl3DataTable = Child_edu_tbl3TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim temp2_dt As MoneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim base_date_ar() As String = Split(temp2_dt(0).base_date, "/")
        Dim temp6_dt As MoneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim upper_per As Decimal = temp6_dt(0).education_up_per
        Dim temp3_dt As MoneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, temp1_dt(0).child_edu_fs_no)
        Dim sum, out_val1, out_val2, temp_val As Double
        Dim high_school_name As String = "高校" & temp1_dt(0).high_school_mno
        Dim temp4_dt As MoneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(high_school_name)
        Dim out_val1y1, out_val1y2, out_val1y3, out_val2y1, out_val2y2, out_val2y3, all_val, all_upval As Double
        Dim a, cnt As Double
        Dim temp5_dt As MoneyDataSet.child_edu_tblDataTable
        Dim high_total As Double
        ' As in the second handler, unparseable text yields zero amounts throughout.
        Double.TryParse(chi_edu_high_school_val3.Text, high_total)
        If temp4_dt.Rows.Count > 0 Then
            If temp1_dt(0).sch_status_mno = "高校" Then
                If temp1_dt(0).sch_status_grade <> 1 Then
                    ' The remaining years are school_age - grade + 1, so grade 3 of a three-year
                    ' school puts the whole total into one year.
                    out_val1 = Math.Ceiling(high_total / Convert.ToDouble(temp4_dt(0).school_age - temp1_dt(0).sch_status_grade + 1))
                    out_val2 = out_val1
                Else
                    sum = temp4_dt(0).first_year_money + temp4_dt(0).next_year_money * (temp4_dt(0).school_age - 1)
                    out_val1 = Math.Ceiling(high_total * temp4_dt(0).first_year_money / sum)
                    out_val2 = Math.Ceiling(high_total * temp4_dt(0).next_year_money / sum)
                End If
            ElseIf temp1_dt(0).sch_status_mno = "大学" Then
                out_val1 = 0
                out_val2 = out_val1
            Else
                sum = temp4_dt(0).first_year_money + temp4_dt(0).next_year_money * (temp4_dt(0).school_age - 1)
                out_val1 = Math.Ceiling(high_total * temp4_dt(0).first_year_money / sum)
                out_val2 = Math.Ceiling(high_total * temp4_dt(0).next_year_money / sum)
            End If

            temp_val = 0

            ' For a child in high school or at university, a grade outside 1 to 3 leaves all six
            ' yearly figures at 0.
            If temp1_dt(0).sch_status_grade = 3 Then
                out_val1y1 = 0 : out_val2y1 = 0 : out_val1y2 = 0 : out_val2y2 = 0
                temp_val = temp_val : out_val1y3 = out_val2 : out_val2y3 = (1 + (upper_per / 100)) ^ temp_val * out_val2
            End If

            If temp1_dt(0).sch_status_grade = 2 Then
                out_val1y1 = 0 : out_val2y1 = 0
                temp_val = temp_val : out_val1y2 = out_val2 : out_val2y2 = (1 + (upper_per / 100)) ^ temp_val * out_val2
                temp_val = temp_val + 1
                out_val1y3 = out_val2 : out_val2y3 = (1 + (upper_per / 100)) ^ temp_val * out_val2
            End If

            If temp1_dt(0).sch_status_grade = 1 Then
                temp_val = temp_val
                out_val1y1 = out_val1 : out_val2y1 = (1 + (upper_per / 100)) ^ temp_val * out_val1
                temp_val = temp_val + 1
                out_val1y2 = out_val2 : out_val2y2 = (1 + (upper_per / 100)) ^ temp_val * out_val2
                temp_val = temp_val + 1
                out_val1y3 = out_val2 : out_val2y3 = (1 + (upper_per / 100)) ^ temp_val * out_val2
            End If
            ' Age step as above. Example: birthday and base date both after month 4 and the years
            ' 12 apart give a = 12, so cnt = 4.
            If temp1_dt(0).sch_status_mno <> "高校" And temp1_dt(0).sch_status_mno <> "大学" Then
                If temp3_dt(0).Isfam_birthdayNull = False Then
                    Dim fam_birthday_ar() As String = Split(temp3_dt(0).fam_birthday, "/")
                    a = base_date_ar(0) - fam_birthday_ar(0)
                    If fam_birthday_ar(1) = 4 And fam_birthday_ar(2) = 1 Or fam_birthday_ar(1) < 4 Then
                        a = a + 1
                    End If
                End If
                If base_date_ar(1) = 4 And base_date_ar(2) = 1 Or base_date_ar(1) < 4 Then
                    a = a - 1
                End If
                cnt = 16 - a
                temp_val = cnt : out_val1y1 = out_val1 : out_val2y1 = (1 + (upper_per / 100)) ^ temp_val * out_val1
                temp_val = temp_val + 1 : out_val1y2 = out_val2 : out_val2y2 = (1 + (upper_per / 100)) ^ temp_val * out_val2
                temp_val = temp_val + 1 : out_val1y3 = out_val2 : out_val2y3 = (1 + (upper_per / 100)) ^ temp_val * out_val2
            End If
            Child_edu_tblTableAdapter.high_val_up(out_val1y1, out_val1y2, out_val1y3, out_val2y1, out_val2y2, out_val2y3, plan_sel_family_no.Text, sel_fami_pat_no.Text, temp1_dt(0).child_edu_no)
            ' Uses 3 as the third argument, matching this handler's box.
            temp5_dt = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 3)

            If temp5_dt.Rows.Count > 0 Then
                For j = 0 To temp5_dt.Rows.Count - 1
                    ' As above, only the last row's totals survive the loop.
                    all_val = temp5_dt(j).kind_school_val + temp5_dt(j).ele_school_val + temp5_dt(j).mid_school_val + temp5_dt(j).high_school_val + temp5_dt(j).univ_school_val
                    all_upval = Math.Round(temp5_dt(j).kind1_upval + temp5_dt(j).kind2_upval + temp5_dt(j).kind3_upval + temp5_dt(j).kind4_upval + temp5_dt(j).kind5_upval + temp5_dt(j).kind6_upval + temp5_dt(j).ele1_upval + temp5_dt(j).ele2_upval + temp5_dt(j).ele3_upval + temp5_dt(j).ele4_upval + temp5_dt(j).ele5_upval + temp5_dt(j).ele6_upval + temp5_dt(j).mid1_upval + temp5_dt(j).mid2_upval + temp5_dt(j).mid3_upval + temp5_dt(j).high1_upval + temp5_dt(j).high2_upval + temp5_dt(j).high3_upval + temp5_dt(j).uni1_upval + temp5_dt(j).uni2_upval + temp5_dt(j).uni3_upval + temp5_dt(j).uni4_upval + temp5_dt(j).uni5_upval + temp5_dt(j).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If

            ' all_val reaches the label through implicit conversion to text, while the next line
            ' converts explicitly.
            chi_edu_all_val_label3.Text = all_val
            chi_edu_all_upval_label3.Text = CStr(all_upval)
            Child_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, temp1_dt(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, temp1_dt(0).child_edu_no)

            cals.plan_sel_family_no = plan_sel_family_no 'カルク用
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

        End If
    End Sub
End Class
