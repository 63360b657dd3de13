' Recomputes one child's elementary-school costs per year after the elementary budget text box on
' this form passes validation, then refreshes the child's education totals. The handler saves the
' bound edit, then reloads the child's education row, the plan's base date, the education
' inflation rate, the child's family-structure row and the matching school master row, all keyed
' by the family and pattern numbers shown on the form. It splits the typed budget into six yearly
' amounts, inflates each one by the years until it is paid, and writes both sets back. It then
' sums the stored figures into two labels and stored totals. Finally it hands the selected family
' and pattern controls to cals and calls chi_edu_all_cal, so the form-wide figures follow the new
' values.
Imports MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters
Imports Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the unrounded sum of the stage values (kindergarten through university) that the
    ''' Validated handler reads back.
    ''' </summary>
    Friend WithEvents chi_edu_all_val_label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Validated event drives the recalculation below, and its text is parsed as the total
    ''' elementary budget.
    ''' </summary>
    Friend WithEvents chi_edu_ele_school_val6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its pending edit is committed before saving, so the typed budget reaches the dataset before
    ''' the database is updated.
    ''' </summary>
    Friend WithEvents Child_edu_tbl6BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Its GetData by family and pattern supplies the child row that gives the school status,
    ''' grade, master number, structure number and child number used throughout.
    ''' </summary>
    Friend WithEvents Child_edu_tbl6TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tbl6TableAdapter
    ''' <summary>
    ''' Shows the total of all inflated yearly costs, rounded to whole units.
    ''' </summary>
    Friend WithEvents chi_edu_all_upval_label6 As System.Windows.Forms.Label

    Private Sub chi_edu_ele_school_val6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_ele_school_val6.Validated
        ' EndEdit moves the typed value into the bound row, and UpdateAll writes the dataset to
        ' the database; without these steps the GetData calls below would read the previous
        ' values.
        Me.Child_edu_tbl6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        ' Each lookup below uses only its first row, so each must return at least one row for the
        ' handler to proceed.
        Dim Child_edu_tbl6Table As moneyDataSet.child_edu_tbl6DataTable = Child_edu_tbl6TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim Fam_pat_tblTable As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' Split on "/" into year, month and day; indexes 0 to 2 are used later to work out the
        ' school-year age.
        Dim base_date1 As String() = Split(Fam_pat_tblTable(0).base_date, "/")
        Dim Increase_budget_pay_tblTable As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' A yearly percentage; for example, 2 makes each later year cost 1.02 times the one
        ' before.
        Dim price_up_per As Decimal = Increase_budget_pay_tblTable(0).education_up_per
        ' The family-structure row is chosen by the child's child_edu_fs_no, and its birthday is
        ' used only when the child is not yet at school.
        Dim Fam_stru_tblTable As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, Child_edu_tbl6Table(0).child_edu_fs_no)
        Dim ele_val_year, ele_val_year1, ele_val_year2 As Double
        ' The master key is 小学校 joined with the child's elementary master number; its row supplies
        ' school_age, first_year_money and next_year_money.
        Dim searchStr1 As String = "小学校" + Child_edu_tbl6Table(0).ele_school_mno
        Dim Edu_mstTable As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(searchStr1)


        Dim ele1_fs As Double, ele2_fs As Double, ele3_fs As Double, ele4_fs As Double, ele5_fs As Double, ele6_fs As Double, ele6_val As Double, ele5_val As Double, ele4_val As Double, ele3_val As Double, ele2_val As Double, ele1_val As Double
        Dim ele_total As Double
        ' A non-numeric entry leaves ele_total at 0, so every share and every stored value becomes
        ' 0.
        Double.TryParse(chi_edu_ele_school_val6.Text, ele_total)
        ' With no master row, nothing is computed, saved or displayed.
        If Edu_mstTable.Rows.Count > 0 Then
            If Child_edu_tbl6Table(0).sch_status_mno = "小学校" Then
                If Child_edu_tbl6Table(0).sch_status_grade <> 1 Then
                    ' A pupil already past grade 1 gets the budget spread evenly over the
                    ' remaining years. For example, a 6-year school, grade 3 and 400000 give 4
                    ' years of 100000 each. Ceiling rounds each share up.
                    ele_val_year = Math.Ceiling(ele_total / (Edu_mstTable(0).school_age - Child_edu_tbl6Table(0).sch_status_grade + 1))
                    ele_val_year1 = ele_val_year
                Else
                    ' In grade 1 the budget is split in proportion to the master fees. For
                    ' example, a first year of 120000, later years of 100000 and six years give a
                    ' weight of 620000, so a budget of 310000 yields 60000 for year one and 50000
                    ' for each later year.
                    ele_val_year2 = Edu_mstTable(0).first_year_money + Edu_mstTable(0).next_year_money * (Edu_mstTable(0).school_age - 1)
                    ele_val_year = Math.Ceiling(ele_total * Edu_mstTable(0).first_year_money / ele_val_year2)
                    ele_val_year1 = Math.Ceiling(ele_total * Edu_mstTable(0).next_year_money / ele_val_year2)
                End If
            Else
                ' Children past elementary school get zero shares, and no grade block below
                ' matches them, so all twelve values stay at their default of 0.
                If Child_edu_tbl6Table(0).sch_status_mno = "大学" Or Child_edu_tbl6Table(0).sch_status_mno = "高校" Or Child_edu_tbl6Table(0).sch_status_mno = "中学校" Then
                    ele_val_year = 0
                    ele_val_year1 = ele_val_year
                Else
                    ' Children not yet at school use the same proportional split as grade 1.
                    ele_val_year2 = Edu_mstTable(0).first_year_money + Edu_mstTable(0).next_year_money * (Edu_mstTable(0).school_age - 1)
                    ele_val_year = Math.Ceiling(ele_total * Edu_mstTable(0).first_year_money / ele_val_year2)
                    ele_val_year1 = Math.Ceiling(ele_total * Edu_mstTable(0).next_year_money / ele_val_year2)
                End If

            End If


            ' i counts the years from the base year until a school year is paid and serves as the
            ' inflation exponent.
            Dim i As Double = 0
            ' Each grade block zeroes the years already past and fills the remaining ones, with
            ' the current grade paid now at exponent 0; in grade 6 only the last year remains.
            If Child_edu_tbl6Table(0).sch_status_mno = "小学校" And Child_edu_tbl6Table(0).sch_status_grade = 6 Then
                ele1_fs = 0
                ele1_val = 0
                ele2_fs = 0
                ele2_val = 0
                ele3_fs = 0
                ele3_val = 0
                ele4_fs = 0
                ele4_val = 0
                ele5_fs = 0
                ele5_val = 0
                i = i
                ele6_fs = ele_val_year1
                ele6_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
            End If
            If Child_edu_tbl6Table(0).sch_status_mno = "小学校" And Child_edu_tbl6Table(0).sch_status_grade = 5 Then
                ele1_fs = 0
                ele1_val = 0
                ele2_fs = 0
                ele2_val = 0
                ele3_fs = 0
                ele3_val = 0
                ele4_fs = 0
                ele4_val = 0
                i = i
                ele5_fs = ele_val_year1
                ele5_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele6_fs = ele_val_year1
                ele6_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
            End If
            If Child_edu_tbl6Table(0).sch_status_mno = "小学校" And Child_edu_tbl6Table(0).sch_status_grade = 4 Then
                ele1_fs = 0
                ele1_val = 0
                ele2_fs = 0
                ele2_val = 0
                ele3_fs = 0
                ele3_val = 0
                i = i
                ele4_fs = ele_val_year1
                ele4_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele5_fs = ele_val_year1
                ele5_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele6_fs = ele_val_year1
                ele6_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1

            End If
            If Child_edu_tbl6Table(0).sch_status_mno = "小学校" And Child_edu_tbl6Table(0).sch_status_grade = 3 Then
                ele1_fs = 0
                ele1_val = 0
                ele2_fs = 0
                ele2_val = 0
                i = i
                ele3_fs = ele_val_year1
                ele3_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele4_fs = ele_val_year1
                ele4_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele5_fs = ele_val_year1
                ele5_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele6_fs = ele_val_year1
                ele6_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
            End If
            If Child_edu_tbl6Table(0).sch_status_mno = "小学校" And Child_edu_tbl6Table(0).sch_status_grade = 2 Then
                ele1_fs = 0
                ele1_val = 0
                i = i
                ele2_fs = ele_val_year1
                ele2_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele3_fs = ele_val_year1
                ele3_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele4_fs = ele_val_year1
                ele4_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele5_fs = ele_val_year1
                ele5_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele6_fs = ele_val_year1
                ele6_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
            End If

            ' Grade 1 is the only elementary case that uses the first-year share. With 2 percent
            ' and later shares of 50000, grade 2 becomes 51000 and grade 3 becomes 52020.
            If Child_edu_tbl6Table(0).sch_status_mno = "小学校" And Child_edu_tbl6Table(0).sch_status_grade = 1 Then
                i = i
                ele1_fs = ele_val_year
                ele1_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year
                i += 1
                ele2_fs = ele_val_year1
                ele2_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele3_fs = ele_val_year1
                ele3_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele4_fs = ele_val_year1
                ele4_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele5_fs = ele_val_year1
                ele5_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele6_fs = ele_val_year1
                ele6_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
            End If
            ' For a child not yet in elementary school, years to grade 1 come from the school-year age. A
            ' birthday up to and including April 1 counts one year older, and a base date up to
            ' and including April 1 still belongs to the previous school year. An age of 4 gives
            ' exponent 3 for grade 1. With no birthday, the age starts at 0.
            If Child_edu_tbl6Table(0).sch_status_mno <> "小学校" And Child_edu_tbl6Table(0).sch_status_mno <> "中学校" And Child_edu_tbl6Table(0).sch_status_mno <> "高校" And Child_edu_tbl6Table(0).sch_status_mno <> "大学" Then
                Dim fam_age, fam_age1 As Double
                Dim fam_born As String
                Dim fam_birth() As String
                If Not Fam_stru_tblTable(0).Isfam_birthdayNull Then
                    fam_born = Fam_stru_tblTable(0).fam_birthday
                    fam_birth = Split(fam_born, "/")
                    fam_age = base_date1(0) - fam_birth(0)
                    If fam_birth(1) = 4 And fam_birth(2) = 1 Or fam_birth(1) < 4 Then
                        fam_age += 1
                    End If
                End If
                If base_date1(1) = 4 And base_date1(2) = 1 Or base_date1(1) < 4 Then
                    fam_age -= 1
                End If
                fam_age1 = 7 - fam_age
                i = fam_age1
                ele1_fs = ele_val_year
                ele1_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year
                ' Each later grade adds one year to the exponent counted from grade 1.
                i += 1
                ele2_fs = ele_val_year1
                ele2_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele3_fs = ele_val_year1
                ele3_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele4_fs = ele_val_year1
                ele4_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele5_fs = ele_val_year1
                ele5_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
                i += 1
                ele6_fs = ele_val_year1
                ele6_val = Math.Pow(1 + price_up_per / 100, i) * ele_val_year1
            End If


            ' Writes the twelve figures, the six plain shares first and the six inflated values
            ' after, to the child_edu_tbl row that has this child's number.
            Child_edu_tblTableAdapter.ele_val_up(ele1_fs, ele2_fs, ele3_fs, ele4_fs, ele5_fs, ele6_fs, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, Child_edu_tbl6Table(0).child_edu_no)
            ' Rereads child_edu_tbl for the family and pattern, with 6 as the third argument,
            ' after the write, so the sums include the values just stored.
            Dim Child_edu_tbl6f6Table As moneyDataSet.child_edu_tblDataTable = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 6)
            Dim all_val As Double, all_upval As Double

            If Child_edu_tbl6f6Table.Rows.Count > 0 Then

                ' Each row's sums replace the previous ones, so after the loop the totals hold the
                ' last row's figures; with no rows, both stay 0.
                For row2 As Integer = 0 To Child_edu_tbl6f6Table.Rows.Count - 1

                    ' The plain stage values are added without rounding.
                    all_val = Child_edu_tbl6f6Table(row2).kind_school_val + Child_edu_tbl6f6Table(row2).ele_school_val + Child_edu_tbl6f6Table(row2).mid_school_val + Child_edu_tbl6f6Table(row2).high_school_val + Child_edu_tbl6f6Table(row2).univ_school_val
                    ' The inflated yearly values of every stage are summed and rounded to whole
                    ' units, with halves going away from zero; for example, 1234.5 gives 1235,
                    ' where the default banker's rounding would give 1234.
                    all_upval = Math.Round(Child_edu_tbl6f6Table(row2).kind1_upval + Child_edu_tbl6f6Table(row2).kind2_upval + Child_edu_tbl6f6Table(row2).kind3_upval + Child_edu_tbl6f6Table(row2).kind4_upval + Child_edu_tbl6f6Table(row2).kind5_upval + Child_edu_tbl6f6Table(row2).kind6_upval + Child_edu_tbl6f6Table(row2).ele1_upval + Child_edu_tbl6f6Table(row2).ele2_upval + Child_edu_tbl6f6Table(row2).ele3_upval + Child_edu_tbl6f6Table(row2).ele4_upval + Child_edu_tbl6f6Table(row2).ele5_upval + Child_edu_tbl6f6Table(row2).ele6_upval + Child_edu_tbl6f6Table(row2).mid1_upval + Child_edu_tbl6f6Table(row2).mid2_upval + Child_edu_tbl6f6Table(row2).mid3_upval + Child_edu_tbl6f6Table(row2).high1_upval + Child_edu_tbl6f6Table(row2).high2_upval + Child_edu_tbl6f6Table(row2).high3_upval + Child_edu_tbl6f6Table(row2).uni1_upval + Child_edu_tbl6f6Table(row2).uni2_upval + Child_edu_tbl6f6Table(row2).uni3_upval + Child_edu_tbl6f6Table(row2).uni4_upval + Child_edu_tbl6f6Table(row2).uni5_upval + Child_edu_tbl6f6Table(row2).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The numeric totals are converted to text implicitly for the labels.
            Me.chi_edu_all_val_label6.Text = all_val
            Me.chi_edu_all_upval_label6.Text = all_upval
            ' Both totals are stored on the same child row that ele_val_up wrote.
            Child_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, Child_edu_tbl6Table(0).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, Child_edu_tbl6Table(0).child_edu_no)

            ' cals receives this form's family and pattern controls before chi_edu_all_cal runs,
            ' so it works on the same selection, and the form itself is passed as the argument.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub


End Class
