' Keeps the child-education entries in the form's DataSet in step with the database, and
' recomputes one child's elementary-school cost schedule. Each Leave handler runs the same
' sequence: validate the form, end the edit on the binding source for its table group, then write
' every pending change through TableAdapterManager.UpdateAll. The Validated handler for
' subinc_chi_edu_ele_school_val2 saves the same way. It then reads the child row, the family
' pattern, the growth rate, the family member and the edu_mst master row, and splits the entered
' total into a first-year amount and a later-year amount. It places those amounts into six yearly
' slots as flat and as compounded values, writes them back, re-reads the stored rows to total
' them, shows and saves both totals, and hands the form to cals. Every query except the edu_mst
' lookup is keyed by the text of plan_sel_family_no and sel_fami_pat_no, so those must hold the
' current selection.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Displays kind_sum once the elementary recomputation has finished, which is the stage-value
    ''' sum computed from the rows read back from eme_chi_edu_tbl.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_val_label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text is parsed as the elementary total to be split across the school years, after its
    ''' binding source commits the edit.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_ele_school_val2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Committed by the ele_school_val2 handler before anything is saved or recomputed.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The recomputation calls it as eme_chi_edu_tbl4_2TableAdapter; Visual Basic names are
    ''' case-insensitive, so that call uses this field.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl4_2TableAdapter
    ''' <summary>
    ''' Committed by the mno3 Leave handlers before each save.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl4_5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl4_7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_chi_edu_tbl4_8BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Displays upval_sum, the rounded total of all compounded yearly values read back after the
    ''' recomputation.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_upval_label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Validate runs first so the leaving control pushes its value into the bound row. EndEdit then
    ''' commits that row edit into MoneyDataSet, and only after that can UpdateAll see it as a
    ''' change. Calling UpdateAll before EndEdit would leave the edit in progress unsaved.
    ''' </summary>
    Private Sub subinc_chi_edu_mid_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        ' UpdateAll writes the pending changes of every table in MoneyDataSet, not only tbl4_3, so
        ' any other uncommitted-to-database change on the form is saved here as well.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_high_school_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_college_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_study_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_study_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_area_mno3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_area_mno3.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mno4 fields follow the same save sequence, committing through
    ''' Eme_chi_edu_tbl4_4BindingSource.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_ele_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_mid_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_high_school_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_college_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_study_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_study_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_area_mno4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_area_mno4.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mno5 fields commit through Eme_chi_edu_tbl4_5BindingSource before the full save.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_ele_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_mid_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_high_school_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_college_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_study_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_study_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_area_mno5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_area_mno5.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mno6 fields commit through Eme_chi_edu_tbl4_6BindingSource before the full save.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_ele_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_mid_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_high_school_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_college_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_study_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_study_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_area_mno6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_area_mno6.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_6BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mno7 fields commit through Eme_chi_edu_tbl4_7BindingSource before the full save.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_ele_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_mid_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_high_school_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_college_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_study_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_study_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_area_mno7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_area_mno7.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The mno8 fields commit through Eme_chi_edu_tbl4_8BindingSource before the full save.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_ele_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_mid_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_high_school_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_college_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_study_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_study_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Like every Leave handler, this saves on each loss of focus, even when nothing changed;
    ''' UpdateAll then has no modified rows to write.
    ''' </summary>
    Private Sub subinc_chi_edu_area_mno8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_area_mno8.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_8BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_kind_school_val2_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_val2.Validated

    End Sub

    Private Sub subinc_chi_edu_kind_school_val3_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_val3.Validated

    End Sub

    Private Sub subinc_chi_edu_kind_school_val4_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_val4.Validated

    End Sub

    Private Sub subinc_chi_edu_kind_school_val5_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_val5.Validated

    End Sub

    Private Sub subinc_chi_edu_kind_school_val6_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_val6.Validated

    End Sub

    Private Sub subinc_chi_edu_kind_school_val7_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_val7.Validated

    End Sub

    Private Sub subinc_chi_edu_kind_school_val8_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_val8.Validated

    End Sub


    ''' <summary>
    ''' Runs once the elementary total box has passed validation. The order is fixed: commit and
    ''' save, read back from the database, compute, write the yearly values, total them, and only
    ''' then start the cash-flow step. This order lets each later query see what the earlier step
    ''' stored.
    ''' </summary>
    Private Sub subinc_chi_edu_ele_school_val2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_val2.Validated
        ''< < < < < <パターン>>>>>>>

        Me.Eme_chi_edu_tbl4_2BindingSource.EndEdit()
        ' Saving before the GetData calls below matters. Those calls query the database, so the
        ' rows read next reflect the edit just committed rather than the stored state before it.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' A blank or non-numeric entry makes TryParse fail and leaves ele_total at 0. Every
        ' derived amount is then Ceiling(0) = 0, so the schedule is zeroed rather than rejected.
        Double.TryParse(subinc_chi_edu_ele_school_val2.Text, ele_total)

        Dim child_edu_tbl As moneyDataSet.eme_chi_edu_tbl4_2DataTable
        ' Only row 0 is used from here on. An empty result would make every child_edu_tbl(0)
        ' access throw, so a row must exist for the selected family and pattern.
        child_edu_tbl = eme_chi_edu_tbl4_2TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim pat_tbl As moneyDataSet.fam_pat_tblDataTable
        pat_tbl = fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim base_date() As String
        ' The pattern's base_date is split on slashes. Index 0 is used as the year, and indexes 1
        ' and 2 as month and day, in the pre-school branch further down.
        base_date = Split(pat_tbl(0).base_date, "/", -1)

        '計算前に増額率を取得 2013/03/12
        Dim increse_tbl As moneyDataSet.increase_budget_pay_tblDataTable
        increse_tbl = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim increse_per As Decimal
        ' education_up_per is a percentage: 2 gives a yearly growth factor of 1 + 2/100 = 1.02 in
        ' every Math.Pow call below.
        increse_per = increse_tbl(0).education_up_per

        Dim f_tbl As moneyDataSet.fam_stru_tblDataTable
        ' Finds the child's family-structure row through child_edu_fs_no; only its fam_birthday is
        ' used, in the pre-school branch.
        f_tbl = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl(0).child_edu_fs_no)

        '各進学区分での見出し年額を入力 2013/01/23
        Dim ele_school_val1 As Double
        Dim ele_school_val2 As Double

        Dim ele_school As String

        ' The literal prefix joined with the child's ele_school_mno forms the edu_mst key, so each
        ' elementary option has its own master row.
        ele_school = "小学校" & child_edu_tbl(0).ele_school_mno


        Dim edu_mst As moneyDataSet.edu_mstDataTable
        edu_mst = edu_mstTableAdapter.GetData(ele_school)
        ' Without a master row nothing below runs. The entry is already saved, but the yearly
        ' values, totals, labels and cash flow are left as they were.
        If edu_mst.Rows.Count > 0 Then

            ' Three cases choose the amounts: a child in elementary school, a child already in a
            ' later stage, and every other status, including none or kindergarten.
            If (child_edu_tbl(0).sch_status_mno = "小学校") Then
                If Not (child_edu_tbl(0).sch_status_grade = 1) Then

                    ' A child already in elementary school above grade 1 spreads the entered
                    ' amount evenly over the remaining years, rounded up. Example: school_age 6,
                    ' grade 4 and an entry of 100000 give 3 years at 33334 each.
                    ele_school_val1 = System.Math.Ceiling(ele_total / CDbl((edu_mst(0).school_age - child_edu_tbl(0).sch_status_grade + 1)))
                    ' Grades 2 to 6 read only ele_school_val2, so copying the per-year share there
                    ' is what makes it take effect.
                    ele_school_val2 = ele_school_val1
                Else

                    Dim all As Double
                    ' all weighs the first year against the later years. Example: first_year_money
                    ' 150000, next_year_money 100000 and school_age 6 give all = 150000 + 100000 ×
                    ' 5 = 650000.
                    all = (edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))

                    ' Each year's share follows the master's proportions. With the numbers above,
                    ' an entry of 325000 gives 75000 for the first year and 50000 for each later
                    ' year, which add back to 325000. Ceiling rounds fractions up, so the years
                    ' can add to slightly more than the entry.
                    ele_school_val1 = System.Math.Ceiling(ele_total * edu_mst(0).first_year_money / all)
                    'MONEY BALANCE PLANNING v5.0.0 新資料7/13 
                    ele_school_val2 = System.Math.Ceiling(ele_total * edu_mst(0).next_year_money / all)

                End If

            Else

                ' A child already in middle school, high school or university gets no elementary
                ' cost, so both amounts are 0.
                If (child_edu_tbl(0).sch_status_mno = "大学" Or child_edu_tbl(0).sch_status_mno = "高校" Or child_edu_tbl(0).sch_status_mno = "中学校") Then


                    ele_school_val1 = 0
                    ele_school_val2 = ele_school_val1

                Else


                    Dim all As Double
                    all = (edu_mst(0).first_year_money + edu_mst(0).next_year_money * (edu_mst(0).school_age - 1))

                    ' This is the same proportional split as for a grade-1 pupil, applied to
                    ' children not yet at school or with any other status.
                    ele_school_val1 = System.Math.Ceiling(ele_total * edu_mst(0).first_year_money / all)
                    'MONEY BALANCE PLANNING v5.0.0 新資料7/13 
                    ele_school_val2 = System.Math.Ceiling(ele_total * edu_mst(0).next_year_money / all)
                End If
            End If


            ' seq2 is the exponent of the growth factor: 0 for the first year filled, rising by
            ' one for each later year.
            Dim seq2 As Double

            ' money9 holds the flat yearly amounts for elementary years 1 to 6, and money10 holds
            ' the same amounts compounded by the growth rate. A slot not assigned below keeps 0,
            ' the default of a Double local, so an elementary grade outside 1 to 6 stores zeros.
            Dim money9_1 As Double
            Dim money9_2 As Double
            Dim money9_3 As Double
            Dim money9_4 As Double
            Dim money9_5 As Double
            Dim money9_6 As Double

            Dim money10_1 As Double
            Dim money10_2 As Double
            Dim money10_3 As Double
            Dim money10_4 As Double
            Dim money10_5 As Double
            Dim money10_6 As Double

            seq2 = 0

            ' Each grade block zeroes the years already finished and fills from the current grade
            ' through grade 6, starting at exponent 0. Example with increse_per 2, grade 4 and
            ' 50000: the compounded values are 50000, 51000 and 52020 for years 4 to 6, while the
            ' flat values all stay 50000.
            If (child_edu_tbl(0).sch_status_grade = 6) Then
                money9_1 = 0
                money10_1 = 0
                money9_2 = 0
                money10_2 = 0
                money9_3 = 0
                money10_3 = 0
                money9_4 = 0
                money10_4 = 0
                money9_5 = 0
                money10_5 = 0

                seq2 = seq2
                money9_6 = ele_school_val2
                money10_6 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2
            End If

            ' Grade 5 fills years 5 and 6 with exponents 0 and 1.
            If (child_edu_tbl(0).sch_status_grade = 5) Then

                money9_1 = 0
                money10_1 = 0
                money9_2 = 0
                money10_2 = 0
                money9_3 = 0
                money10_3 = 0
                money9_4 = 0
                money10_4 = 0

                seq2 = seq2
                money9_5 = ele_school_val2
                money10_5 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_6 = ele_school_val2
                money10_6 = System.Math.Pow((1 + (increse_per / 100)), seq2) * ele_school_val2

            End If

            If (child_edu_tbl(0).sch_status_grade = 4) Then
                money9_1 = 0
                money10_1 = 0
                money9_2 = 0
                money10_2 = 0
                money9_3 = 0
                money10_3 = 0

                seq2 = seq2
                money9_4 = ele_school_val2
                money10_4 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_5 = ele_school_val2
                money10_5 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_6 = ele_school_val2
                money10_6 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2


            End If
            If (child_edu_tbl(0).sch_status_grade = 3) Then
                money9_1 = 0
                money10_1 = 0
                money9_2 = 0
                money10_2 = 0

                seq2 = seq2
                money9_3 = ele_school_val2
                money10_3 = System.Math.Pow((1 + (increse_per / 100)), seq2) * ele_school_val2

                seq2 += 1
                money9_4 = ele_school_val2
                money10_4 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_5 = ele_school_val2
                money10_5 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_6 = ele_school_val2
                money10_6 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

            End If


            ' Grade 2 fills years 2 to 6 with exponents 0 to 4.
            If (child_edu_tbl(0).sch_status_grade = 2) Then

                money9_1 = 0
                money10_1 = 0

                seq2 = seq2
                money9_2 = ele_school_val2
                money10_2 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_3 = ele_school_val2
                money10_3 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_4 = ele_school_val2
                money10_4 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_5 = ele_school_val2
                money10_5 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_6 = ele_school_val2
                money10_6 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2


            End If

            ' Grade 1 is the only grade block that reads ele_school_val1, the first-year amount;
            ' years 2 to 6 take the later-year amount.
            If (child_edu_tbl(0).sch_status_grade = 1) Then

                seq2 = seq2
                money9_1 = ele_school_val1 '小学校1年生
                money10_1 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val1

                seq2 += 1
                money9_2 = ele_school_val2
                money10_2 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_3 = ele_school_val2
                money10_3 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_4 = ele_school_val2
                money10_4 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_5 = ele_school_val2
                money10_5 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2

                seq2 += 1
                money9_6 = ele_school_val2
                money10_6 = System.Math.Pow(((1 + (increse_per / 100))), seq2) * ele_school_val2


            End If

            ' For a child not yet at elementary school the exponent starts at the years left
            ' until grade 1 instead of 0. This block runs after the grade blocks and overwrites
            ' all twelve values.
            If (child_edu_tbl(0).sch_status_mno = "") Or (child_edu_tbl(0).sch_status_mno = "幼稚園") Then

                ' calc_year counts the child's school years at the base date. It stays 0 when no
                ' birthday is stored.
                Dim calc_year As Double

                If Not f_tbl(0).Isfam_birthdayNull = True Then

                    Dim fam_base As String
                    fam_base = f_tbl(0).fam_birthday


                    Dim f_year() As String
                    f_year = Split(fam_base, "/", -1)

                    '加算対象年を計算

                    calc_year = base_date(0) - f_year(0)
                    ' A birthday from January to March, or on April 1, adds one year, which puts
                    ' those children a school year ahead of others born in the same calendar year.
                    ' The split parts are strings and are converted to numbers for the subtraction
                    ' and the comparisons.
                    If (f_year(1) = 4 And f_year(2) = 1) Or (f_year(1) < 4) Then

                        calc_year += 1
                    End If
                End If
                '初期年を計算
                If (base_date(1) = 4 And base_date(2) = 1) Or (base_date(1) < 4) Then
                    ' A base date before April 2 likewise moves the count back one year, and this
                    ' step runs even when no birthday is stored.
                    calc_year -= 1
                End If


                Dim base_seq As Integer
                ' base_seq is the number of years until grade 1. Example: a base year 4 past the
                ' birth year, birth month 6 and base month 5 leave calc_year 4. That gives
                ' base_seq 3, so at a 2 percent rate year 1 is compounded by 1.02 cubed, about
                ' 1.0612.
                base_seq = 7 - calc_year
                '基本項目＊＊＊＊＊＊＊＊

                seq2 = base_seq
                money9_1 = ele_school_val1
                money10_1 = System.Math.Pow((1 + (increse_per / 100)), seq2) * ele_school_val1

                seq2 += 1
                money9_2 = ele_school_val2
                money10_2 = System.Math.Pow((1 + (increse_per / 100)), seq2) * ele_school_val2

                seq2 += 1
                money9_3 = ele_school_val2
                money10_3 = System.Math.Pow((1 + (increse_per / 100)), seq2) * ele_school_val2

                seq2 += 1
                money9_4 = ele_school_val2
                money10_4 = System.Math.Pow((1 + (increse_per / 100)), seq2) * ele_school_val2

                seq2 += 1
                money9_5 = ele_school_val2
                money10_5 = System.Math.Pow((1 + (increse_per / 100)), seq2) * ele_school_val2

                seq2 += 1
                money9_6 = ele_school_val2
                money10_6 = System.Math.Pow((1 + (increse_per / 100)), seq2) * ele_school_val2


            End If


            ' Stores all twelve values on the eme_chi_edu_tbl row identified by family, pattern,
            ' emergency_pat_no and child_edu_no. The write goes through the adapter query itself,
            ' not through MoneyDataSet.
            Me.Eme_chi_edu_tblTableAdapter.ele_val_up(money9_1, money9_2, money9_3, money9_4, money9_5, money9_6, money10_1, money10_2, money10_3, money10_4, money10_5, money10_6, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl(0).emergency_pat_no, child_edu_tbl(0).child_edu_no)

            Dim money_tbl As moneyDataSet.eme_chi_edu_tblDataTable
            ' Reads the stored rows back so the totals include the other stages' values kept on
            ' those rows. The arguments 2 and 4 are passed as they stand.
            money_tbl = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 2, 4)

            Dim upval_sum As Double
            Dim kind_sum As Double
            ' With no rows the loop is skipped and both totals stay 0; the labels and the two
            ' saves then receive 0.
            If (money_tbl.Rows.Count > 0) Then

                For i As Integer = 0 To money_tbl.Rows.Count - 1

                    ' kind_sum adds the row's five stage values: kindergarten, elementary, middle,
                    ' high and university.
                    kind_sum = money_tbl(i).kind_school_val + money_tbl(i).ele_school_val + money_tbl(i).mid_school_val + money_tbl(i).high_school_val + money_tbl(i).univ_school_val

                    ' upval_sum adds 24 compounded yearly values: six kindergarten, six
                    ' elementary, three middle, three high and six university. It then rounds to a
                    ' whole amount with halves away from zero, so 1234.5 becomes 1235 rather than
                    ' 1234.
                    upval_sum = Math.Round(money_tbl(i).kind1_upval + money_tbl(i).kind2_upval + money_tbl(i).kind3_upval + money_tbl(i).kind4_upval + money_tbl(i).kind5_upval + money_tbl(i).kind6_upval + _
                                           money_tbl(i).ele1_upval + money_tbl(i).ele2_upval + money_tbl(i).ele3_upval + money_tbl(i).ele4_upval + money_tbl(i).ele5_upval + money_tbl(i).ele6_upval + _
                                           money_tbl(i).mid1_upval + money_tbl(i).mid2_upval + money_tbl(i).mid3_upval + _
                                           money_tbl(i).high1_upval + money_tbl(i).high2_upval + money_tbl(i).high3_upval + _
                                           money_tbl(i).uni1_upval + money_tbl(i).uni2_upval + money_tbl(i).uni3_upval + money_tbl(i).uni4_upval + money_tbl(i).uni5_upval + money_tbl(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next

            End If
            ' Text receives each Double converted to its string form, before either total is
            ' saved.
            subinc_chi_edu_all_val_label2.Text = kind_sum
            subinc_chi_edu_all_upval_label2.Text = upval_sum
            '一旦計算結果を保存★月単価
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(kind_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl(0).emergency_pat_no, child_edu_tbl(0).child_edu_no)
            '保存★★増額項目の計算結果をすべて合算した額
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(upval_sum, plan_sel_family_no.Text, sel_fami_pat_no.Text, child_edu_tbl(0).emergency_pat_no, child_edu_tbl(0).child_edu_no)
            'キャッシュフロー計算
            cals.plan_sel_family_no = plan_sel_family_no
            ' cals receives the two selection text boxes themselves, not their text. They are set
            ' just before subinc_chi_edu_all_cal is given the whole form, after both totals have
            ' been stored.
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
