' Recomputes and stores a child's high-school education cost whenever the high-school amount text
' box passes validation. It saves pending edits, then reads the child-education, family-pattern,
' increase-rate and family-member rows keyed by the selected plan and pattern numbers, and looks
' up the matching school master row. The typed amount is split into a first-year and a later-year
' figure, which are placed into three yearly slots by the child's current stage and grade, each
' grown by the education increase rate for the years until it is reached. Results go back through
' table-adapter queries, totals appear in the two labels, and the late-bound cals object is asked
' to recalculate.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public d As Object
    ''' <summary>
    ''' Late-bound; at the end of the handler it receives the form's two selection controls and is
    ''' asked to recalculate.
    ''' </summary>
    Public cals As Object

    Friend WithEvents chi_edu_all_val_label1 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_high_school_val1 As System.Windows.Forms.TextBox
    Friend WithEvents Child_edu_tbl1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tbl1TableAdapter
    Friend WithEvents Child_edu_tbl1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chi_edu_all_upval_label1 As System.Windows.Forms.Label

    Private Sub chi_edu_high_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_high_school_val1.Validated

        ' Ending the edit and saving all tables first lets the queries below read the amount just
        ' entered.
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim cep_tbl As moneyDataSet.child_edu_tbl1DataTable
        cep_tbl = Child_edu_tbl1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tbl = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim base_date_array() As String
        ' Split on "/" and used as year, month and day parts; the code expects a family-pattern
        ' row and three parts.
        base_date_array = Split(CType(fam_pat_tbl.Rows(0), moneyDataSet.fam_pat_tblRow).base_date, "/")

        Dim inc_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        inc_tbl = Increase_budget_pay_tblTableAdapter.GetData(Me.plan_sel_family_no.Text, Me.sel_fami_pat_no.Text)
        ' A percentage: 2 gives a yearly growth factor of 1.02.
        Dim edu_up_per As Decimal = CType(inc_tbl.Rows(0), moneyDataSet.increase_budget_pay_tblRow).education_up_per


        Dim fam_str_tbl As moneyDataSet.fam_stru_tblDataTable
        ' The family member row whose birthday sets the years until high school for a child not
        ' yet there.
        fam_str_tbl = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).child_edu_fs_no)

        Dim high_v1, high_v2, total As Double

        ' The master key is "高校" followed by the child's high-school code.
        Dim Hcol As String = "高校" + CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).high_school_mno


        Dim edu_mst_tbl1 As moneyDataSet.edu_mstDataTable = Edu_mstTableAdapter.GetData(Hcol)

        Dim first_high_val, first_high_val_up, next_high_val, next_high_val_up, high_val, high_val_up, up_year As Double

        Dim sch_val_tbl1 As moneyDataSet.child_edu_tblDataTable

        Dim x As Integer
        Dim limit_grade As Double
        Dim high_amount As Double
        ' Text that is not a number leaves the amount at 0, so every slot computes to zero.
        Double.TryParse(chi_edu_high_school_val1.Text, high_amount)
        ' With no master row, nothing is computed, saved or recalculated.
        If edu_mst_tbl1.Rows.Count > 0 Then

            If CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_mno = "高校" Then
                If CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_grade <> 1 Then
                    ' Past the first year, the amount is spread evenly over the remaining years
                    ' and rounded up: school_age 3, grade 2, amount 1000 gives 1000 / 2 = 500 for
                    ' both figures.
                    high_v1 = Math.Ceiling(high_amount / (edu_mst_tbl1(0).school_age - CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_grade + 1))
                    high_v2 = high_v1
                Else
                    ' The amount is split in proportion to the master's yearly money: first 200,
                    ' next 100, school_age 3 gives total 400, so 1000 yields 500 and 250, and 500
                    ' + 250 + 250 rebuilds it.
                    total = edu_mst_tbl1(0).first_year_money + (edu_mst_tbl1(0).next_year_money * (edu_mst_tbl1(0).school_age - 1))
                    high_v1 = Math.Ceiling(high_amount * edu_mst_tbl1(0).first_year_money / total)
                    high_v2 = Math.Ceiling(high_amount * edu_mst_tbl1(0).next_year_money / total)

                End If
            ElseIf CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_mno = "大学" Then
                ' With status "大学" both figures are zero, so every slot and grown value below is
                ' zero.
                high_v1 = 0
                high_v2 = high_v1

            Else
                ' Any other status uses the same proportional split as a first-year entrant.
                total = edu_mst_tbl1(0).first_year_money + (edu_mst_tbl1(0).next_year_money * (edu_mst_tbl1(0).school_age - 1))
                high_v1 = Math.Ceiling(high_amount * edu_mst_tbl1(0).first_year_money / total)
                high_v2 = Math.Ceiling(high_amount * edu_mst_tbl1(0).next_year_money / total)
            End If

            ' Counts years from now until a slot is paid; the current year is 0.
            up_year = 0
            ' These grade checks ignore the status; for a child in an earlier stage the block at
            ' the status test below overwrites all six values.
            If CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_grade = 3 Then

                first_high_val = 0
                first_high_val_up = 0
                next_high_val = 0
                next_high_val_up = 0

                up_year = up_year

                high_val = high_v2

                high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v2
            End If

            ' Grade 2: the second slot falls this year, the third next year; with 2% and 500 they
            ' grow to 500 and 510.
            If CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_grade = 2 Then

                first_high_val = 0
                first_high_val_up = 0

                up_year = up_year

                next_high_val = high_v2

                next_high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v2

                up_year = up_year + 1

                high_val = high_v2

                high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v2

            End If

            ' Grade 1: the three slots fall 0, 1 and 2 years out.
            If CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_grade = 1 Then
                up_year = up_year

                first_high_val = high_v1

                first_high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v1

                up_year = up_year + 1

                next_high_val = high_v2

                next_high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v2
                up_year = up_year + 1

                high_val = high_v2

                high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v2

            End If


            ' Before high school, up_year starts at the number of years until entry, then steps by
            ' one per slot.
            If CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_mno = "" Or CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_mno = "幼稚園" Or CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_mno = "小学校" Or CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).sch_status_mno = "中学校" Then

                Dim base_month As Double
                ' Without a birthday base_month stays 0, giving 16 years, or 17 when the base date
                ' is January 1 to April 1.
                If CType(fam_str_tbl.Rows(0), moneyDataSet.fam_stru_tblRow).Isfam_birthdayNull= False Then

                    Dim str_birthday As String = CType(fam_str_tbl.Rows(0), moneyDataSet.fam_stru_tblRow).fam_birthday
                    Dim s_array() As String
                    s_array = Split(str_birthday, "/")

                    ' Example: base 2020/05/10 and birthday 2010/03/15 give 10, the early birthday
                    ' adds 1 to make 11, May adds nothing, so limit_grade = 16 − 11 = 5.
                    base_month = (CDbl(base_date_array(0)) - CDbl(s_array(0)))

                    ' Birthdays from January 1 to April 1 count one year further along.
                    If (s_array(1) = 4 And s_array(2) = 1) Or (s_array(1) < 4) Then
                        base_month = base_month + 1
                    End If
                End If

                If (base_date_array(1) = 4 And base_date_array(2) = 1) Or (base_date_array(1) < 4) Then
                    base_month = base_month - 1 ' 4月1日に既に加算されている場合
                End If

                ' Years until the first high-school year; the second and third slots follow at
                ' one-year steps.
                limit_grade = 16 - base_month

                up_year = limit_grade

                first_high_val = high_v1

                first_high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v1

                up_year = up_year + 1

                next_high_val = high_v2

                next_high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v2
                up_year = up_year + 1

                high_val = high_v2

                high_val_up = (1 + (edu_up_per / 100)) ^ up_year * high_v2

            End If

            ' Stores the three plain and three grown slot values on the child-education row named
            ' by child_edu_no.
            Child_edu_tblTableAdapter.high_val_up(first_high_val, next_high_val, high_val, first_high_val_up, next_high_val_up, high_val_up, plan_sel_family_no.Text, sel_fami_pat_no.Text, CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).child_edu_no)

            Dim all_sum, all_sum_up As Double

            ' Each pass overwrites both sums, so the labels and saved totals come from the last
            ' row returned.
            sch_val_tbl1 = Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1)

            If sch_val_tbl1.Rows.Count > 0 Then

                For x = 0 To sch_val_tbl1.Rows.Count - 1

                    ' Sums the five stage values as stored.
                    all_sum = sch_val_tbl1(x).kind_school_val + sch_val_tbl1(x).ele_school_val + sch_val_tbl1(x).mid_school_val + sch_val_tbl1(x).high_school_val + sch_val_tbl1(x).univ_school_val
                    ' Adds all 24 grown yearly values and rounds to a whole number, halves away
                    ' from zero.
                    All_sum_up = Math.Round(sch_val_tbl1(x).kind1_upval + sch_val_tbl1(x).kind2_upval + sch_val_tbl1(x).kind3_upval + sch_val_tbl1(x).kind4_upval + sch_val_tbl1(x).kind5_upval + sch_val_tbl1(x).kind6_upval + sch_val_tbl1(x).ele1_upval + sch_val_tbl1(x).ele2_upval + sch_val_tbl1(x).ele3_upval + sch_val_tbl1(x).ele4_upval + sch_val_tbl1(x).ele5_upval + sch_val_tbl1(x).ele6_upval + sch_val_tbl1(x).mid1_upval + sch_val_tbl1(x).mid2_upval + sch_val_tbl1(x).mid3_upval + sch_val_tbl1(x).high1_upval + sch_val_tbl1(x).high2_upval + sch_val_tbl1(x).high3_upval + sch_val_tbl1(x).uni1_upval + sch_val_tbl1(x).uni2_upval + sch_val_tbl1(x).uni3_upval + sch_val_tbl1(x).uni4_upval + sch_val_tbl1(x).uni5_upval + sch_val_tbl1(x).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If

            ' With no rows returned, both labels show 0.
            Me.chi_edu_all_val_label1.Text = all_sum
            Me.chi_edu_all_upval_label1.Text = all_sum_up


            ' Both totals are saved on the same row as the slot values.
            Child_edu_tblTableAdapter.all_val_up(all_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).child_edu_no)
            Child_edu_tblTableAdapter.upall_val_up(All_sum_up, plan_sel_family_no.Text, sel_fami_pat_no.Text, CType(cep_tbl.Rows(0), moneyDataSet.child_edu_tbl1Row).child_edu_no)


            ' The controls themselves, not their text, are handed over before chi_edu_all_cal is
            ' called with this form.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

        End If
    End Sub

End Class
