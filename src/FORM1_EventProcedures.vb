' Saves form edits to the database as the user leaves the child-education fields, and recomputes
' one child's elementary school costs when that child's elementary total is validated. Each Leave
' handler runs the same three steps: validate the focused control, commit the pending edit in its
' binding source, then write every changed table of the shared dataset through the table adapter
' manager. The elementary-total handler saves first, then reads the child row, base date, growth
' rate, family member row and school master for the selected family and pattern. It spreads the
' total over six grades, stores the plain and grown yearly amounts, refreshes the total labels and
' hands the form to cals for the overall recalculation. The kindergarten Validated handlers have
' empty bodies.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause of the elementary-total handler can bind to it;
    ''' its Text is parsed as the total that handler spreads over the grades.
    ''' </summary>
    Friend WithEvents chi_edu_ele_school_val2 As System.Windows.Forms.TextBox

    Private Sub chi_edu_study_mno7_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_study_mno7.Leave

        ' Validate fires the focused control's validation events first; EndEdit then pushes the
        ' bound value into the dataset row, and only after that does UpdateAll see it as a change.
        ' Calling UpdateAll before EndEdit would save the row without the value just typed.
        Me.Validate()
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub chi_edu_area_mno7_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_area_mno7.Leave

        Me.Validate()
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' From here the handlers commit through the table 8 binding source, but UpdateAll still writes
    ''' every changed table in the dataset, not only table 8.
    ''' </summary>
    Private Sub chi_edu_kind_school_mno8_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_kind_school_mno8.Leave

        Me.Validate()
        Me.Child_edu_tbl8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub chi_edu_ele_school_mno8_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_ele_school_mno8.Leave

        Me.Validate()
        Me.Child_edu_tbl8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub chi_edu_mid_school_mno8_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_mid_school_mno8.Leave

        Me.Validate()
        Me.Child_edu_tbl8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub chi_edu_high_school_mno8_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_high_school_mno8.Leave

        Me.Validate()
        Me.Child_edu_tbl8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub chi_edu_college_mno8_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_college_mno8.Leave

        Me.Validate()
        Me.Child_edu_tbl8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub chi_edu_study_mno8_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_study_mno8.Leave

        Me.Validate()
        Me.Child_edu_tbl8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub chi_edu_area_mno8_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_area_mno8.Leave

        Me.Validate()
        Me.Child_edu_tbl8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' These kindergarten handlers do nothing, so validating those boxes starts no recalculation in
    ''' this class.
    ''' </summary>
    Private Sub chi_edu_kind_school_val2_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_kind_school_val2.Validated

    End Sub

    Private Sub chi_edu_kind_school_val3_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_kind_school_val3.Validated

    End Sub

    Private Sub chi_edu_kind_school_val4_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_kind_school_val4.Validated

    End Sub

    Private Sub chi_edu_kind_school_val5_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_kind_school_val5.Validated

    End Sub

    Private Sub chi_edu_kind_school_val6_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_kind_school_val6.Validated

    End Sub

    Private Sub chi_edu_kind_school_val7_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_kind_school_val7.Validated

    End Sub

    Private Sub chi_edu_kind_school_val8_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_kind_school_val8.Validated

    End Sub

    Private Sub chi_edu_ele_school_val2_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_ele_school_val2.Validated


        ' Saving before the reads below makes the rows read back match what the form currently
        ' holds.
        Me.Child_edu_tbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim child_edu_tbl2 As moneyDataSet.child_edu_tbl2DataTable

        ' Only row (0) is used here and for fam_pat_tbl, increase_budget_pay_tbl and fam_stru_tbl;
        ' each query must return a row, because indexing an empty table throws.
        child_edu_tbl2 = Me.Child_edu_tbl2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim fam_pat_tbl As moneyDataSet.fam_pat_tblDataTable

        fam_pat_tbl = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim BaseDateWork As String()

        ' The base date must be year/month/day split by slashes; its parts stay strings and are
        ' compared and subtracted as numbers through implicit conversion below.
        BaseDateWork = Split(fam_pat_tbl(0).base_date, "/")

        Dim increase_budget_pay_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tbl = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' g is a yearly growth percentage: 2 means each later year costs 2 percent more.
        Dim g As Decimal = increase_budget_pay_tbl(0).education_up_per

        Dim fam_stru_tbl As moneyDataSet.fam_stru_tblDataTable

        ' The family member row is selected by the child's child_edu_fs_no and supplies the
        ' birthday used for pre-school children.
        fam_stru_tbl = Me.Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl2(0).child_edu_fs_no)

        ' The master key is the literal joined with the child's ele_school_mno, so the amounts
        ' depend on that choice.
        Dim schtype As String = "小学校" + child_edu_tbl2(0).ele_school_mno

        Dim edu_mst As moneyDataSet.edu_mstDataTable

        edu_mst = Me.Edu_mstTableAdapter.GetData(schtype)

        Dim ele_val, ele_val_1 As Double
        Dim round_ele As Double
        Dim ele_total As Double
        Double.TryParse(Me.chi_edu_ele_school_val2.Text, ele_total)
        ' With no master row, nothing after the save runs: the stored yearly values, the labels
        ' and cals stay untouched.
        If edu_mst.Rows.Count > 0 Then
            If child_edu_tbl2(0).sch_status_mno = "小学校" Then
                If child_edu_tbl2(0).sch_status_grade <> 1 Then
                    ' The child is already past first grade, so the entered total is spread evenly
                    ' over the remaining years. With school_age 6 and grade 3, 1000 is spread over
                    ' 4 years and gives 250 a year. Ceiling rounds up, so the yearly sum can
                    ' exceed the total. A text box that holds no number counts as zero.
                    ele_val = Math.Ceiling(ele_total / (edu_mst(0).school_age - child_edu_tbl2(0).sch_status_grade + 1))
                    ele_val_1 = ele_val
                Else
                    ' The total is split in proportion to the master's first-year and later-year
                    ' amounts. With 100 and 50 and school_age 6, round_ele is 350; a total of 700
                    ' gives 200 for the first year and 100 for each later year, and 200 + 5 × 100
                    ' = 700.
                    round_ele = CDbl(edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))
                    ele_val = Math.Ceiling(ele_total * edu_mst(0).first_year_money / round_ele)
                    ele_val_1 = Math.Ceiling(ele_total * edu_mst(0).next_year_money / round_ele)
                End If

            ElseIf child_edu_tbl2(0).sch_status_mno = "大学" Or child_edu_tbl2(0).sch_status_mno = "高校" Or child_edu_tbl2(0).sch_status_mno = "中学校" Then
                ' A child already past elementary school gets zero; the grade blocks below then
                ' copy these zeros.
                ele_val = 0
                ele_val_1 = ele_val
            Else
                ' Any other status, such as empty or pre-school, takes the same proportional split
                ' as grade 1, since all six years still lie ahead.
                round_ele = CDbl(edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))
                ele_val = Math.Ceiling(ele_total * edu_mst(0).first_year_money / round_ele)
                ele_val_1 = Math.Ceiling(ele_total * edu_mst(0).next_year_money / round_ele)
            End If

            ' m counts years from the base date, and each grown value is (1 + g / 100) ^ m times
            ' the plain one. With g = 2 and a yearly 100, m = 0, 1, 2 give 100, 102 and 104.04.
            Dim m As Double = 0
            Dim ele1_val As Double
            Dim ele2_val As Double
            Dim ele3_val As Double
            Dim ele4_val As Double
            Dim ele5_val As Double
            Dim ele6_val As Double
            Dim ele1_upval As Double
            Dim ele2_upval As Double
            Dim ele3_upval As Double
            Dim ele4_upval As Double
            Dim ele5_upval As Double
            Dim ele6_upval As Double

            ' For grades 2 to 6, years before the current grade are zero and the current grade is
            ' at m = 0. The separate first-year amount ele_val is used only for grade 1 and for an
            ' empty or pre-school status. If the grade is outside 1 to 6 and the status is neither,
            ' all twelve values stay at their default of zero.
            If child_edu_tbl2(0).sch_status_grade = 6 Then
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

                m = m + 0
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            If child_edu_tbl2(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0

                m = m + 0
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            If child_edu_tbl2(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0

                m = m + 0

                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            If child_edu_tbl2(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0

                m = m + 0

                ele3_val = ele_val_1
                ele3_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            If child_edu_tbl2(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0

                m = m + 0
                ele2_val = ele_val_1
                ele2_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele3_val = ele_val_1
                ele3_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            ' Only grade 1 starts with the separate first-year amount at m = 0, then uses the
            ' later-year amount for grades 2 to 6.
            If child_edu_tbl2(0).sch_status_grade = 1 Then
                m = m + 0
                ele1_val = ele_val
                ele1_upval = (1 + g / 100) ^ m * ele_val
                m = m + 1
                ele2_val = ele_val_1
                ele2_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele3_val = ele_val_1
                ele3_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If

            ' An empty or pre-school status means the child is not yet in school. The number of
            ' years until first grade comes from the age in school years, with April 1 as the cut-off.
            If child_edu_tbl2(0).sch_status_mno = "" Or child_edu_tbl2(0).sch_status_mno = "幼稚園" Then
                ' If the birthday is null, nenmei stays zero, so only the base-date correction
                ' applies and m starts at 7 or 8.
                Dim nenmei As Double
                If fam_stru_tbl(0).Isfam_birthdayNull() = False Then

                    Dim fam_birthdayWork As String()

                    Dim fam_birthdaya As String

                    fam_birthdaya = fam_stru_tbl(0).fam_birthday

                    fam_birthdayWork = Split(fam_birthdaya, "/")

                    ' The age in school years starts as base year minus birth year. Born in month
                    ' 5 and with a base date in month 6 five years later, nenmei is 5.
                    nenmei = BaseDateWork(0) - fam_birthdayWork(0)

                    ' A birthday on or before April 1 places the child one school year ahead, so
                    ' one is added.
                    If (fam_birthdayWork(1) = 4 And fam_birthdayWork(2) = 1) Or fam_birthdayWork(1) < 4 Then
                        nenmei = nenmei + 1
                    End If

                End If
                ' A base date on or before April 1 still belongs to the previous school year, so
                ' one is taken off.
                If (BaseDateWork(1) = 4 And BaseDateWork(2) = 1) Or BaseDateWork(1) < 4 Then
                    nenmei = nenmei - 1
                End If
                ' Grade 1 is reached at school age 7 here, so nenmei 5 gives me_round 2: first
                ' grade is grown by two years and sixth grade by seven.
                Dim me_round As Double = 7 - nenmei

                ' This block runs after the grade blocks and overwrites all twelve values, so for
                ' these statuses a stored grade has no effect.
                m = me_round
                ele1_val = ele_val
                ele1_upval = (1 + g / 100) ^ m * ele_val
                m = m + 1
                ele2_val = ele_val_1
                ele2_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele3_val = ele_val_1
                ele3_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele4_val = ele_val_1
                ele4_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele5_val = ele_val_1
                ele5_upval = (1 + g / 100) ^ m * ele_val_1
                m = m + 1
                ele6_val = ele_val_1
                ele6_upval = (1 + g / 100) ^ m * ele_val_1
            End If
            ' Writes the six plain and six grown values to the child row given by child_edu_no
            ' within the selected family and pattern.
            Me.Child_edu_tblTableAdapter.ele_val_up(ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl2(0).child_edu_no)

            Dim child_edu_tbl As moneyDataSet.child_edu_tblDataTable

            ' The read comes after the write above, so the sums below include the values just
            ' stored.
            child_edu_tbl = Me.Child_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2)
            Dim all_val As Double
            Dim all_upval As Double

            If child_edu_tbl.Rows.Count > 0 Then
                Dim k As Integer
                ' Each pass assigns rather than adds, so after the loop both variables hold the
                ' figures of the last row read; with no rows both stay zero.
                For k = 0 To child_edu_tbl.Rows.Count - 1
                    all_val = child_edu_tbl(k).kind_school_val + child_edu_tbl(k).ele_school_val + child_edu_tbl(k).mid_school_val + child_edu_tbl(k).high_school_val + child_edu_tbl(k).univ_school_val
                    ' Only the grown sum is rounded, to a whole unit with halves away from zero
                    ' (2.5 becomes 3); the plain sum is kept unrounded.
                    all_upval = Math.Round(child_edu_tbl(k).kind1_upval + child_edu_tbl(k).kind2_upval + child_edu_tbl(k).kind3_upval + child_edu_tbl(k).kind4_upval + child_edu_tbl(k).kind5_upval + child_edu_tbl(k).kind6_upval + child_edu_tbl(k).ele1_upval + child_edu_tbl(k).ele2_upval + child_edu_tbl(k).ele3_upval + child_edu_tbl(k).ele4_upval + child_edu_tbl(k).ele5_upval + child_edu_tbl(k).ele6_upval + child_edu_tbl(k).mid1_upval + child_edu_tbl(k).mid2_upval + child_edu_tbl(k).mid3_upval + child_edu_tbl(k).high1_upval + child_edu_tbl(k).high2_upval + child_edu_tbl(k).high3_upval + child_edu_tbl(k).uni1_upval + child_edu_tbl(k).uni2_upval + child_edu_tbl(k).uni3_upval + child_edu_tbl(k).uni4_upval + child_edu_tbl(k).uni5_upval + child_edu_tbl(k).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' The Double values are converted to text implicitly for the labels.
            chi_edu_all_val_label2.Text = all_val
            chi_edu_all_upval_label2.Text = all_upval

            ' Both totals are stored on the same child row that received the yearly values.
            Me.Child_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl2(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(all_upval, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl2(0).child_edu_no)
            ' cals receives the form's selection controls before chi_edu_all_cal runs, so the
            ' recalculation works on the same family and pattern.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If

    End Sub

End Class
