' Recomputes the elementary-school costs for one child whenever chi_edu_ele_school_val7 passes
' validation. The handler commits the typed total, reads the child row, the plan's base date, the
' yearly education increase rate, the child's family-structure row and the matching elementary
' master row. It then splits the total into six yearly amounts and escalates each one by compound
' growth for the years until it is paid. The twelve values are saved, the child's grand totals are
' rebuilt from the stored row, shown in the two labels and saved, and cals.chi_edu_all_cal then
' runs with the form.
Imports System.Text.Encoding

Imports System.IO.Stream

Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Math
Imports Microsoft.VisualBasic.FileIO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the child's unescalated grand total, taken from the sum of the five stage totals.
    ''' </summary>
    Friend WithEvents chi_edu_all_val_label7 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_school_val7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its pending edit is committed before the dataset is saved, so the total typed in the text
    ''' box reaches the database.
    ''' </summary>
    Friend WithEvents Child_edu_tbl7BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Supplies the child row. Only its first row is used, for keys, school status, grade and the
    ''' elementary master code.
    ''' </summary>
    Friend WithEvents Child_edu_tbl7TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tbl7TableAdapter
    ''' <summary>
    ''' Shows the escalated grand total, rounded to a whole number.
    ''' </summary>
    Friend WithEvents chi_edu_all_upval_label7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both plan_sel_family_no and sel_fami_pat_no must hold integer text, because CInt throws
    ''' otherwise. Every table read through Item(0) must also return a row.
    ''' </summary>
    Private Sub chi_edu_ele_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_val7.Validated

        ' EndEdit must come before UpdateAll; otherwise the typed value stays in the binding
        ' source and is not written.
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim oDt_child_edu_tbl As moneyDataSet.child_edu_tbl7DataTable
        oDt_child_edu_tbl = Me.Child_edu_tbl7TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))

        Dim oDt_fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        oDt_fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_date() As String
        ' The base date is expected as year/month/day. Its parts are read only in the
        ' not-yet-in-school branch, and CDbl throws if a part is not numeric.
        base_date = Split(oDt_fam_pat_tbl.Item(0).base_date, "/")

        Dim oDt_increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        oDt_increase_budget_pay_tbl = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim up_per As Decimal
        ' The rate is a percentage, so 2 means 2% a year. It compounds in every escalated value
        ' below.
        up_per = oDt_increase_budget_pay_tbl.Item(0).education_up_per

        Dim oDt_fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable
        ' child_edu_fs_no links the child to its family-structure row, which provides the
        ' birthday.
        oDt_fam_stru_tbl = Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), oDt_child_edu_tbl.Item(0).child_edu_fs_no)

        Dim ele_school_val11, ele_school_val12 As Double
        Dim sum As Double

        Dim wst_school As String
        ' The master key is the elementary prefix joined to the child's elementary code. If no
        ' master row matches, the whole calculation is skipped and only the earlier save has taken
        ' effect.
        wst_school = "小学校" + oDt_child_edu_tbl.Item(0).ele_school_mno
        Dim oDt_edu_mst As moneyDataSet.edu_mstDataTable
        oDt_edu_mst = Edu_mstTableAdapter.GetData(wst_school)
        Dim ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val As Double
        Dim ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval As Double
        Dim ele_total As Double
        ' Empty or unparsable text leaves ele_total at 0, so every yearly amount comes out 0.
        Double.TryParse(chi_edu_ele_school_val7.Text, ele_total)
        If oDt_edu_mst.Rows.Count > 0 Then
            ' A child already in elementary grade 2 or above gets the total spread evenly over the
            ' remaining years, current year included. For example, a total of 400000 with a
            ' school_age of 6 and grade 3 gives 4 years of 100000 each. Math.Ceiling rounds each
            ' amount up.
            If oDt_child_edu_tbl.Item(0).sch_status_mno = "小学校" And oDt_child_edu_tbl.Item(0).sch_status_grade <> 1 Then
                ele_school_val11 = Math.Ceiling(ele_total / (oDt_edu_mst.Item(0).school_age - oDt_child_edu_tbl.Item(0).sch_status_grade + 1))
                ele_school_val12 = ele_school_val11
            Else
                ' In first grade the total is split in proportion to the master's first-year and
                ' later-year costs.
                If oDt_child_edu_tbl.Item(0).sch_status_grade = 1 And oDt_child_edu_tbl.Item(0).sch_status_mno = "小学校" Then
                    ' With first_year_money 120000, next_year_money 100000 and school_age 6, sum
                    ' is 620000. A total of 620000 then gives 120000 for the first year and 100000
                    ' for each later year.
                    sum = oDt_edu_mst.Item(0).first_year_money + (oDt_edu_mst.Item(0).next_year_money * (oDt_edu_mst.Item(0).school_age - 1))
                    ele_school_val11 = Math.Ceiling(ele_total * oDt_edu_mst.Item(0).first_year_money / sum)
                    ele_school_val12 = Math.Ceiling(ele_total * oDt_edu_mst.Item(0).next_year_money / sum)
                ElseIf oDt_child_edu_tbl.Item(0).sch_status_mno = "大学" Or oDt_child_edu_tbl.Item(0).sch_status_mno = "高校" Or oDt_child_edu_tbl.Item(0).sch_status_mno = "中学校" Then
                    ele_school_val11 = 0
                    ele_school_val12 = ele_school_val11
                Else
                    sum = oDt_edu_mst.Item(0).first_year_money + (oDt_edu_mst.Item(0).next_year_money * (oDt_edu_mst.Item(0).school_age - 1))
                    ele_school_val11 = Math.Ceiling(ele_total * oDt_edu_mst.Item(0).first_year_money / sum)
                    ele_school_val12 = Math.Ceiling(ele_total * oDt_edu_mst.Item(0).next_year_money / sum)
                End If
            End If
            ' ck is the number of years from now until a yearly amount is paid. Its escalated
            ' value is (1 + up_per/100)^ck times the amount, so at 2% with ck = 2 an amount of
            ' 100000 becomes 104040.
            Dim ck As Double = 0
            ' The grade blocks are separate Ifs that test only the grade. Grade g zeroes the years
            ' before g and fills years g to 6 with ck counting up from 0. With a later-school
            ' status they still run, but every amount is 0.
            If oDt_child_edu_tbl.Item(0).sch_status_grade = 6 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                ele5_val = 0
                ele5_upval = 0
                ck = ck
                ele6_val = ele_school_val12
                ele6_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
            End If
            If oDt_child_edu_tbl.Item(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                ck = ck
                ele5_val = ele_school_val12
                ele5_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele6_val = ele_school_val12
                ele6_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
            End If
            If oDt_child_edu_tbl.Item(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ck = ck
                ele4_val = ele_school_val12
                ele4_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele5_val = ele_school_val12
                ele5_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele6_val = ele_school_val12
                ele6_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12

            End If
            If oDt_child_edu_tbl.Item(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ck = ck
                ele3_val = ele_school_val12
                ele3_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele4_val = ele_school_val12
                ele4_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele5_val = ele_school_val12
                ele5_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele6_val = ele_school_val12
                ele6_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12

            End If
            If oDt_child_edu_tbl.Item(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0
                ck = ck
                ele2_val = ele_school_val12
                ele2_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele3_val = ele_school_val12
                ele3_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele4_val = ele_school_val12
                ele4_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele5_val = ele_school_val12
                ele5_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele6_val = ele_school_val12
                ele6_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12

            End If
            ' Only grade 1 uses the first-year amount, for year 1.
            If oDt_child_edu_tbl.Item(0).sch_status_grade = 1 Then
                ck = ck
                ele1_val = ele_school_val11
                ele1_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val11
                ck = ck + 1
                ele2_val = ele_school_val12
                ele2_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele3_val = ele_school_val12
                ele3_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele4_val = ele_school_val12
                ele4_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele5_val = ele_school_val12
                ele5_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele6_val = ele_school_val12
                ele6_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12

            End If
            ' An empty or pre-school status is treated as not yet in school. The first year is escalated by the
            ' number of years until first grade, and each later year by one more. This block runs
            ' after the grade blocks, so its values replace theirs.
            If oDt_child_edu_tbl.Item(0).sch_status_mno <> "小学校" And oDt_child_edu_tbl.Item(0).sch_status_mno <> "大学" And oDt_child_edu_tbl.Item(0).sch_status_mno <> "高校" And oDt_child_edu_tbl.Item(0).sch_status_mno <> "中学校" Then
                ' This is the child's age counted in school years on the base date. If the
                ' birthday is null it stays 0, so the wait computed below becomes 7 or 8 years.
                Dim myNenrei As Double
                If oDt_fam_stru_tbl.Item(0).Isfam_birthdayNull = False Then

                    Dim mybirthday() As String
                    ' The birthday is expected as year/month/day, the same format as the base
                    ' date.
                    mybirthday = Split(oDt_fam_stru_tbl.Item(0).fam_birthday, "/")
                    myNenrei = CDbl(base_date(0)) - CDbl(mybirthday(0))
                    ' A birthday from January through April 1 counts as one school year older,
                    ' which places the cutoff at April 2.
                    If (CDbl(mybirthday(1)) = 4 And CDbl(mybirthday(2)) = 1) Or CDbl(mybirthday(1)) < 4 Then
                        myNenrei = myNenrei + 1
                    End If
                End If
                ' If the base date is on or before April 1, the new school year has not started
                ' yet, so one year is taken off.
                If (CDbl(base_date(1)) = 4 And CDbl(base_date(2)) = 1) Or (CDbl(base_date(1)) < 4) Then
                    myNenrei = myNenrei - 1
                End If
                Dim jyukonen As Double
                ' jyukonen is the number of years until first grade. An age of 5 gives 2, so year
                ' 1 is escalated twice and year 6 seven times. An age above 7 makes ck negative,
                ' which gives factors below 1.
                jyukonen = 7 - myNenrei
                ck = jyukonen
                ele1_val = ele_school_val11
                ele1_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val11
                ck = ck + 1
                ele2_val = ele_school_val12
                ele2_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele3_val = ele_school_val12
                ele3_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele4_val = ele_school_val12
                ele4_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele5_val = ele_school_val12
                ele5_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
                ck = ck + 1
                ele6_val = ele_school_val12
                ele6_upval = ((1 + (up_per / 100)) ^ (ck)) * ele_school_val12
            End If
            ' If the grade is outside 1 to 6 and the status is elementary or later, all twelve values keep
            ' their default of 0, and those zeros are saved.
            Me.Child_edu_tblTableAdapter.ele_val_up(ele1_val, _
                                       ele2_val, _
                                       ele3_val, _
                                       ele4_val, _
                                       ele5_val, _
                                       ele6_val, _
                                       ele1_upval, _
                                       ele2_upval, _
                                       ele3_upval, _
                                       ele4_upval, _
                                       ele5_upval, _
                                       ele6_upval, _
                                       CInt(Me.plan_sel_family_no.Text), _
                                       CInt(Me.sel_fami_pat_no.Text), _
                                       oDt_child_edu_tbl.Item(0).child_edu_no)
            Dim oDt_child_edu_tblnow As moneyDataSet.child_edu_tblDataTable
            ' The rows are read back after the save, so the totals include the values just
            ' written. The argument 7 selects this child's rows.
            oDt_child_edu_tblnow = Me.Child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 7)
            Dim chi_edu_all_val As Double
            Dim chi_edu_all_upval As Double

            If oDt_child_edu_tblnow.Rows.Count > 0 Then
                ' Each pass reassigns the totals rather than adding to them, so the values kept
                ' are the sums of the last row returned. With no rows both stay 0.
                For i = 0 To oDt_child_edu_tblnow.Rows.Count - 1
                    ' The five stage totals are added without rounding.
                    chi_edu_all_val = oDt_child_edu_tblnow.Item(i).kind_school_val + oDt_child_edu_tblnow.Item(i).ele_school_val + oDt_child_edu_tblnow.Item(i).mid_school_val + _
                                       oDt_child_edu_tblnow.Item(i).high_school_val + oDt_child_edu_tblnow.Item(i).univ_school_val
                    ' All twenty-four escalated yearly values are added, then rounded to a whole
                    ' number with midpoint rounding away from zero, so 12.5 becomes 13.
                    chi_edu_all_upval = Math.Round(oDt_child_edu_tblnow.Item(i).kind1_upval + oDt_child_edu_tblnow.Item(i).kind2_upval + oDt_child_edu_tblnow.Item(i).kind3_upval + _
                                       oDt_child_edu_tblnow.Item(i).kind4_upval + oDt_child_edu_tblnow.Item(i).kind5_upval + oDt_child_edu_tblnow.Item(i).kind6_upval + _
                                       oDt_child_edu_tblnow.Item(i).ele1_upval + oDt_child_edu_tblnow.Item(i).ele2_upval + oDt_child_edu_tblnow.Item(i).ele3_upval + _
                                       oDt_child_edu_tblnow.Item(i).ele4_upval + oDt_child_edu_tblnow.Item(i).ele5_upval + oDt_child_edu_tblnow.Item(i).ele6_upval + _
                                       oDt_child_edu_tblnow.Item(i).mid1_upval + oDt_child_edu_tblnow.Item(i).mid2_upval + oDt_child_edu_tblnow.Item(i).mid3_upval + _
                                       oDt_child_edu_tblnow.Item(i).high1_upval + oDt_child_edu_tblnow.Item(i).high2_upval + oDt_child_edu_tblnow.Item(i).high3_upval + _
                                       oDt_child_edu_tblnow.Item(i).uni1_upval + oDt_child_edu_tblnow.Item(i).uni2_upval + oDt_child_edu_tblnow.Item(i).uni3_upval + _
                                       oDt_child_edu_tblnow.Item(i).uni4_upval + oDt_child_edu_tblnow.Item(i).uni5_upval + oDt_child_edu_tblnow.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next i

            End If
            ' CStr formats the totals with the current culture.
            Me.chi_edu_all_val_label7.Text = CStr(chi_edu_all_val)
            Me.chi_edu_all_upval_label7.Text = CStr(chi_edu_all_upval)
            ' Both totals are written back to the same child row that ele_val_up updated.
            Me.Child_edu_tblTableAdapter.all_val_up(chi_edu_all_val, _
                                      CInt(Me.plan_sel_family_no.Text), _
                                      CInt(Me.sel_fami_pat_no.Text), oDt_child_edu_tbl.Item(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(chi_edu_all_upval, _
                                      CInt(Me.plan_sel_family_no.Text), _
                                      CInt(Me.sel_fami_pat_no.Text), oDt_child_edu_tbl.Item(0).child_edu_no)
            ' cals receives the selection text boxes themselves, not copies of their text.
            ' chi_edu_all_cal runs last, after both totals have been saved.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub

End Class
