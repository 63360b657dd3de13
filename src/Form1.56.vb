' Handles validation of an elementary-school cost text box on Form1. The handler saves pending
' edits, splits the entered total into six yearly grade amounts using an education master row, and
' raises each amount by the education increase rate compounded per year ahead. It writes those
' figures back, reloads the child education rows to total every stage, shows the totals in two
' labels, and passes the family and pattern boxes to cals before calling its
' subeme_chi_edu_all_cal. Saving must come first, because every later read queries the database
' rather than the in-memory rows.
Imports System.Data

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents subeme_chi_edu_all_val_label4 As System.Windows.Forms.Label
    Friend WithEvents subeme_chi_edu_ele_school_val4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Reads the single child-education row that this handler splits into yearly amounts, keyed by
    ''' the selected family number and pattern number.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl2_4TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl2_4TableAdapter
    Friend WithEvents subeme_chi_edu_all_upval_label4 As System.Windows.Forms.Label

    Private Sub subeme_chi_edu_ele_school_val4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subeme_chi_edu_ele_school_val4.Validated

        ' EndEdit commits the text box value into the bound row, and UpdateAll then saves it.
        ' Without both steps, the GetData calls below would read the old stored amount.
        Me.Eme_chi_edu_tbl2_4BindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_school_val As Double
        ' If parsing fails, ele_school_val stays 0, so every yearly and inflated amount written
        ' below becomes 0.
        Double.TryParse(subeme_chi_edu_ele_school_val4.Text, ele_school_val)

        Dim Eme_chi_edu_table2_4 As moneyDataSet.eme_chi_edu_tbl2_4DataTable = Eme_chi_edu_tbl2_4TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        Dim Fam_pat_table As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim base_date_ As String = Fam_pat_table(0).base_date
        ' Expects a year/month/day string with the year first; these parts are read only in the
        ' not-yet-in-school branch.
        Dim base_date() As String = Split(base_date_, "/")

        Dim Increase_budget_pay_table As moneyDataSet.increase_budget_pay_tblDataTable = Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))

        ' A percentage, so a value of 2 makes each year's factor 1.02.
        Dim education_up_per As Decimal = Increase_budget_pay_table(0).education_up_per

        '教育関連設定

        Dim fam_stru_table As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_table2_4(0).child_edu_fs_no)

        ' Locals default to 0, so any year that no branch below assigns is written as 0.
        Dim ele_first_val, ele_next_val, ele2_val_sum, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval As Double

        ' The master key joins the text 小学校 with the row's ele_school_mno; its first_year_money,
        ' next_year_money and school_age drive the split.
        Dim Edu_mst_table As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData("小学校" & Eme_chi_edu_table2_4(0).ele_school_mno)

        ' With no master row, nothing is written, the labels keep their text and cals is not
        ' called.
        If Edu_mst_table.Rows.Count > 0 Then

            If Eme_chi_edu_table2_4(0).sch_status_mno = "小学校" Then

                If Eme_chi_edu_table2_4(0).sch_status_grade <> 1 Then
                    ' The remaining total is shared evenly over the remaining years and rounded
                    ' up. For example, 300000 with school_age 6 at grade 4 gives 300000 / 3 =
                    ' 100000 for each year.
                    ele_first_val = Math.Ceiling(ele_school_val / (Edu_mst_table(0).school_age - Eme_chi_edu_table2_4(0).sch_status_grade + 1))
                    ele_next_val = ele_first_val
                Else
                    ' A fresh start weights the total by the master's first-year and later-year
                    ' costs. With 150000 and 100000 over 6 years, the sum is 650000, so a total of
                    ' 1300000 gives 300000 for the first year and 200000 for each later year.
                    ele2_val_sum = Edu_mst_table(0).first_year_money + (Edu_mst_table(0).next_year_money * (Edu_mst_table(0).school_age - 1))
                    ele_first_val = Math.Ceiling(ele_school_val * Edu_mst_table(0).first_year_money / ele2_val_sum)
                    ele_next_val = Math.Ceiling(ele_school_val * Edu_mst_table(0).next_year_money / ele2_val_sum)
                End If

            ElseIf Eme_chi_edu_table2_4(0).sch_status_mno = "大学" Or Eme_chi_edu_table2_4(0).sch_status_mno = "高校" Or Eme_chi_edu_table2_4(0).sch_status_mno = "中学校" Then
                ' A child already past this stage gets no elementary cost.
                ele_first_val = 0
                ele_next_val = ele_first_val
            Else
                ' Covers an empty status, 幼稚園 and any other status not named above, using the same
                ' weighted split as a first-grade start.
                ele2_val_sum = Edu_mst_table(0).first_year_money + (Edu_mst_table(0).next_year_money * (Edu_mst_table(0).school_age - 1))
                ele_first_val = Math.Ceiling(ele_school_val * Edu_mst_table(0).first_year_money / ele2_val_sum)
                ele_next_val = Math.Ceiling(ele_school_val * Edu_mst_table(0).next_year_money / ele2_val_sum)
            End If

            ' Counts years from now for compounding, so the current grade's year has exponent 0
            ' and is not inflated.
            Dim year_addup As Double = 0

            ' The grade blocks exclude each other. Each one zeroes the grades already passed and
            ' fills the current grade through grade 6 with the later-year amount.
            If Eme_chi_edu_table2_4(0).sch_status_grade = 6 Then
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

                year_addup = year_addup

                ele6_val = ele_next_val
                ele6_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val
            End If


            ' With a rate of 2 and 100000 per year, grade 5 gets an inflated value of 100000 and
            ' grade 6 gets 102000.
            If Eme_chi_edu_table2_4(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0

                year_addup = year_addup

                ele5_val = ele_next_val
                ele5_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele6_val = ele_next_val
                ele6_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val
            End If

            If Eme_chi_edu_table2_4(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0

                year_addup = year_addup

                ele4_val = ele_next_val
                ele4_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele5_val = ele_next_val
                ele5_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele6_val = ele_next_val
                ele6_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val
            End If

            If Eme_chi_edu_table2_4(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0

                year_addup = year_addup

                ele3_val = ele_next_val
                ele3_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele4_val = ele_next_val
                ele4_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele5_val = ele_next_val
                ele5_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele6_val = ele_next_val
                ele6_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val
            End If

            If Eme_chi_edu_table2_4(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0

                year_addup = year_addup

                ele2_val = ele_next_val
                ele2_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele3_val = ele_next_val
                ele3_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele4_val = ele_next_val
                ele4_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele5_val = ele_next_val
                ele5_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele6_val = ele_next_val
                ele6_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val
            End If

            ' Only a first-grade start uses the first-year amount, for grade 1; the other grades
            ' use the later-year amount.
            If Eme_chi_edu_table2_4(0).sch_status_grade = 1 Then

                year_addup = year_addup

                ele1_val = ele_first_val
                ele1_upval = (1 + education_up_per / 100) ^ year_addup * ele_first_val

                year_addup = year_addup + 1

                ele2_val = ele_next_val
                ele2_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele3_val = ele_next_val
                ele3_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele4_val = ele_next_val
                ele4_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele5_val = ele_next_val
                ele5_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele6_val = ele_next_val
                ele6_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val
            End If


            ' An empty or 幼稚園 status means the child is not yet in school, so the first grade is pushed into
            ' the future by the child's school age at the base date.
            If Eme_chi_edu_table2_4(0).sch_status_mno = "" Or Eme_chi_edu_table2_4(0).sch_status_mno = "幼稚園" Then
                ' This block runs after the grade blocks, so it overwrites all twelve values
                ' whatever the grade field holds.
                Dim add1_up As Integer

                Dim year_add_up As Double

                ' Takes the child's age as the base year minus the birth year, plus 1 when the
                ' birthday falls before April or on April 1. This groups children by school year.
                ' With no birthday, the age starts at 0.
                If fam_stru_table(0).Isfam_birthdayNull = False Then

                    Dim fam_birthday_ As String = fam_stru_table(0).fam_birthday

                    Dim fam_birthday() As String = Split(fam_birthday_, "/")

                    year_add_up = CDbl(base_date(0)) - CDbl(fam_birthday(0))

                    If (CDbl(fam_birthday(1)) = 4 And CDbl(fam_birthday(2)) = 1) Or CDbl(fam_birthday(1)) < 4 Then
                        year_add_up += 1
                    End If
                End If

                ' A base date on or before April 1 still belongs to the previous school year, so
                ' the age drops by one.
                If (CDbl(base_date(1)) = 4 And CDbl(base_date(2)) = 1) Or CDbl(base_date(1)) < 4 Then
                    year_add_up -= 1
                End If

                ' Years until grade 1 begins. For example, a birth year 5 before the base year, a
                ' May birthday and a June base date give an age of 5, so grade 1 is compounded 2
                ' years out and grade 6 is compounded 7 years out.
                add1_up = 7 - year_add_up

                year_addup = add1_up

                ele1_val = ele_first_val
                ele1_upval = (1 + education_up_per / 100) ^ year_addup * ele_first_val

                year_addup = year_addup + 1

                ele2_val = ele_next_val
                ele2_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele3_val = ele_next_val
                ele3_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele4_val = ele_next_val
                ele4_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele5_val = ele_next_val
                ele5_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val

                year_addup = year_addup + 1

                ele6_val = ele_next_val
                ele6_upval = (1 + education_up_per / 100) ^ year_addup * ele_next_val
            End If

            ' Stores the six plain and six inflated amounts on the child row, found by family,
            ' pattern, emergency_pat_no and child_edu_no, before the reload below reads them back.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_table2_4(0).emergency_pat_no, Eme_chi_edu_table2_4(0).child_edu_no)

            Dim Eme_chi_edu_tbl2_4 As moneyDataSet.eme_chi_edu_tblDataTable

            ' Reloads the stored rows so the totals include the amounts just written along with
            ' the other stages' figures.
            Eme_chi_edu_tbl2_4 = Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 4, 2)

            Dim Eme_chi_edu_all_val, Eme_chi_edu_all_upval As Double

            Dim j As Integer

            If Eme_chi_edu_tbl2_4.Rows.Count > 0 Then

                ' Each pass replaces the totals instead of adding to them, so the labels and
                ' writes below carry the final row's figures. With no rows, both totals stay 0.
                For j = 0 To Eme_chi_edu_tbl2_4.Rows.Count - 1

                    Eme_chi_edu_all_val = Eme_chi_edu_tbl2_4(j).kind_school_val + Eme_chi_edu_tbl2_4(j).ele_school_val + Eme_chi_edu_tbl2_4(j).mid_school_val + Eme_chi_edu_tbl2_4(j).high_school_val + Eme_chi_edu_tbl2_4(j).univ_school_val

                    ' The inflated total is rounded to a whole unit, with halves rounded away from
                    ' zero. The plain total is left unrounded.
                    Eme_chi_edu_all_upval = Math.Round(Eme_chi_edu_tbl2_4(j).kind1_upval + Eme_chi_edu_tbl2_4(j).kind2_upval + Eme_chi_edu_tbl2_4(j).kind3_upval + Eme_chi_edu_tbl2_4(j).kind4_upval + Eme_chi_edu_tbl2_4(j).kind5_upval + Eme_chi_edu_tbl2_4(j).kind6_upval + Eme_chi_edu_tbl2_4(j).ele1_upval + Eme_chi_edu_tbl2_4(j).ele2_upval + Eme_chi_edu_tbl2_4(j).ele3_upval + Eme_chi_edu_tbl2_4(j).ele4_upval + Eme_chi_edu_tbl2_4(j).ele5_upval + Eme_chi_edu_tbl2_4(j).ele6_upval + Eme_chi_edu_tbl2_4(j).mid1_upval + Eme_chi_edu_tbl2_4(j).mid2_upval + Eme_chi_edu_tbl2_4(j).mid3_upval + Eme_chi_edu_tbl2_4(j).high1_upval + Eme_chi_edu_tbl2_4(j).high2_upval + Eme_chi_edu_tbl2_4(j).high3_upval + Eme_chi_edu_tbl2_4(j).uni1_upval + Eme_chi_edu_tbl2_4(j).uni2_upval + Eme_chi_edu_tbl2_4(j).uni3_upval + Eme_chi_edu_tbl2_4(j).uni4_upval + Eme_chi_edu_tbl2_4(j).uni5_upval + Eme_chi_edu_tbl2_4(j).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next

            End If

            ' The Double values are converted to text for the labels.
            subeme_chi_edu_all_val_label4.Text = Eme_chi_edu_all_val
            subeme_chi_edu_all_upval_label4.Text = Eme_chi_edu_all_upval

            ' Saves both totals on the same child row that received the yearly amounts.
            Eme_chi_edu_tblTableAdapter.all_val_up(Eme_chi_edu_all_val, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_table2_4(0).emergency_pat_no, Eme_chi_edu_table2_4(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(Eme_chi_edu_all_upval, CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), Eme_chi_edu_table2_4(0).emergency_pat_no, Eme_chi_edu_table2_4(0).child_edu_no)

            ' Hands over the two selection boxes themselves, not their values, before the
            ' follow-up calculation receives the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subeme_chi_edu_all_cal(Me)

        End If

    End Sub

End Class
