' Recomputes a child's per-year school costs when the elementary total of child record 8 or the
' middle-school total of child record 2 is edited and leaves its textbox. Each handler first
' commits the edit and saves the data set. It then reloads the child row, the plan's base date,
' the education growth rate and the child's birthday, and looks up the school master row by stage
' name plus the chosen school code. The entered total is split into a first-year amount and a
' later-year amount over the years still ahead, and each year is grown by the rate raised to the
' number of years until that year arrives. The per-year values and two grand totals are written
' back through the table adapter and shown in two labels, and the form is then passed to
' cals.chi_edu_all_cal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the sum of the five stage totals as entered, without growth, for child record 2; the
    ''' upval labels show the grown, rounded total.
    ''' </summary>
    Friend WithEvents chi_edu_all_val_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_mid_school_val2 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_all_val_label8 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_ele_school_val8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The binding sources are ended before UpdateAll so that the textbox value reaches the data
    ''' set row that gets saved.
    ''' </summary>
    Friend WithEvents Child_edu_tbl2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Child_edu_tbl2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tbl2TableAdapter
    Friend WithEvents Child_edu_tbl8BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Child_edu_tbl8TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.child_edu_tbl8TableAdapter
    Friend WithEvents chi_edu_all_upval_label2 As System.Windows.Forms.Label
    Friend WithEvents chi_edu_all_upval_label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs once the elementary textbox has passed validation. plan_sel_family_no and
    ''' sel_fami_pat_no must hold integer text, and the child, pattern, growth-rate and birthday
    ''' queries must each return a row. Row 0 is read without a check, so an empty result raises an
    ''' exception.
    ''' </summary>
    Private Sub chi_edu_ele_school_val8_Validated(sender As Object, e As EventArgs) Handles chi_edu_ele_school_val8.Validated   '小学校

        ' Without EndEdit the pending textbox value would stay in the control, UpdateAll would
        ' save the old total, and the GetData below would read it back.
        Me.Child_edu_tbl8BindingSource.EndEdit()
        'TableAdapterManagerのUpdateAllメソッドを呼び出してデータベースを更新します
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim child_edu_tbl8_DataTable As moneyDataSet.child_edu_tbl8DataTable
        ' Only the first row is used. It supplies the school code, current status and grade, and
        ' the keys child_edu_no and child_edu_fs_no.
        child_edu_tbl8_DataTable = Me.Child_edu_tbl8TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        Dim fam_pat_tblDataTable As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        ' Split into year, month and day strings. They are read by index only in the pre-school
        ' branch, so a date without two slashes fails only there.
        Dim Base_date() As String = Split(fam_pat_tblDataTable(0).base_date, "/")
        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        ' A percentage. For example, 2 means each year further ahead is multiplied by 1.02 once
        ' more.
        Dim education_up_per As Decimal = increase_budget_pay_tblDataTable(0).education_up_per

        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable
        ' child_edu_fs_no selects this child's family-structure row, which holds the birthday.
        fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl8_DataTable(0).child_edu_fs_no)

        '子供の教育設定の小学校が変更されたら、小学校の該当レコード検索
        Dim select_edu_mst_command As String
        ' The stage word is joined to the stored code with no separator to form the edu_mst key.
        select_edu_mst_command = "小学校" + child_edu_tbl8_DataTable(0).ele_school_mno
        Dim edu_mst_DataTable As moneyDataSet.edu_mstDataTable
        edu_mst_DataTable = Me.Edu_mstTableAdapter.GetData(select_edu_mst_command)
        Dim first_year_money_ju, next_year_money_ju, year_money_goukei As Double
        Dim ele6_val, ele5_val, ele4_val, ele3_val, ele2_val, ele1_val As Double
        Dim ele6_upval, ele5_upval, ele4_upval, ele3_upval, ele2_upval, ele1_upval As Double
        Dim ele_total As Double
        ' For empty or non-numeric text TryParse leaves ele_total at 0, so every year becomes 0
        ' instead of raising an error.
        Double.TryParse(chi_edu_ele_school_val8.Text, ele_total)
        ' With no master row nothing is recalculated or written beyond the UpdateAll above, and
        ' the labels keep their old text.
        If edu_mst_DataTable.Rows.Count > 0 Then
            If child_edu_tbl8_DataTable(0).sch_status_mno = "小学校" Then
                ' The child is already past first grade, so the rest of the total is spread evenly
                ' over school_age - grade + 1 years. For example, 600000 with school_age 6 in
                ' grade 4 gives 3 years of 200000. Ceiling rounds up, so 1000 over 3 years gives
                ' 334 each, which sums to 1002.
                If child_edu_tbl8_DataTable(0).sch_status_grade <> 1 Then
                    first_year_money_ju = Math.Ceiling(ele_total / Convert.ToDouble(edu_mst_DataTable(0).school_age - child_edu_tbl8_DataTable(0).sch_status_grade + 1))
                    next_year_money_ju = first_year_money_ju
                Else
                    ' The total is split in proportion to the master first-year and later-year
                    ' amounts. With first 100, next 50 and age 6, the sum is 350; a total of 700
                    ' then gives 200 for the first year and 100 for each later year, and 200 + 5 ×
                    ' 100 = 700.
                    year_money_goukei = Convert.ToDouble(edu_mst_DataTable(0).first_year_money + edu_mst_DataTable(0).next_year_money * (edu_mst_DataTable(0).school_age - 1))
                    first_year_money_ju = Math.Ceiling(ele_total * Convert.ToDouble(edu_mst_DataTable(0).first_year_money) / year_money_goukei)
                    next_year_money_ju = Math.Ceiling(ele_total * Convert.ToDouble(edu_mst_DataTable(0).next_year_money) / year_money_goukei)
                End If
            ElseIf child_edu_tbl8_DataTable(0).sch_status_mno = "大学" Or child_edu_tbl8_DataTable(0).sch_status_mno = "高校" Or child_edu_tbl8_DataTable(0).sch_status_mno = "中学校" Then
                ' The child has already left elementary school, so every year ends up 0 whichever
                ' grade block runs below.
                first_year_money_ju = 0
                next_year_money_ju = first_year_money_ju
            Else
                ' An empty, kindergarten or any other status text uses the same proportional split
                ' as grade 1.
                year_money_goukei = Convert.ToDouble(edu_mst_DataTable(0).first_year_money + edu_mst_DataTable(0).next_year_money * (edu_mst_DataTable(0).school_age - 1))
                first_year_money_ju = Math.Ceiling(ele_total * Convert.ToDouble(edu_mst_DataTable(0).first_year_money) / year_money_goukei)
                next_year_money_ju = Math.Ceiling(ele_total * Convert.ToDouble(edu_mst_DataTable(0).next_year_money) / year_money_goukei)
            End If

            ' ban_tmp is the growth exponent. The grade blocks start it at 0 for the current
            ' grade, so the current year is unadjusted and each following year grows one more
            ' step. For example, at grade 4 and 2%, year 4 is multiplied by 1, year 5 by 1.02 and
            ' year 6 by 1.0404.
            Dim ban_tmp As Double = 0
            ' These separate Ifs test the grade alone, not the status. Years before the current
            ' grade get 0 and later years get the later-year amount. A grade outside 1 to 6
            ' matches none of them and leaves all twelve values at 0 unless the pre-school block
            ' sets them.
            If child_edu_tbl8_DataTable(0).sch_status_grade = 6 Then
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
                ban_tmp = ban_tmp
                ele6_val = next_year_money_ju
                ele6_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            If child_edu_tbl8_DataTable(0).sch_status_grade = 5 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ele4_val = 0
                ele4_upval = 0
                ban_tmp = ban_tmp
                ele5_val = next_year_money_ju
                ele5_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele6_val = next_year_money_ju
                ele6_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            If child_edu_tbl8_DataTable(0).sch_status_grade = 4 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ele3_val = 0
                ele3_upval = 0
                ban_tmp = ban_tmp
                ele4_val = next_year_money_ju
                ele4_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele5_val = next_year_money_ju
                ele5_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele6_val = next_year_money_ju
                ele6_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            If child_edu_tbl8_DataTable(0).sch_status_grade = 3 Then
                ele1_val = 0
                ele1_upval = 0
                ele2_val = 0
                ele2_upval = 0
                ban_tmp = ban_tmp
                ele3_val = next_year_money_ju
                ele3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele4_val = next_year_money_ju
                ele4_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele5_val = next_year_money_ju
                ele5_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele6_val = next_year_money_ju
                ele6_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            If child_edu_tbl8_DataTable(0).sch_status_grade = 2 Then
                ele1_val = 0
                ele1_upval = 0
                ban_tmp = ban_tmp
                ele2_val = next_year_money_ju
                ele2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele3_val = next_year_money_ju
                ele3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele4_val = next_year_money_ju
                ele4_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele5_val = next_year_money_ju
                ele5_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele6_val = next_year_money_ju
                ele6_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' Only grade 1 puts first_year_money_ju into year 1. In the other blocks, for an
            ' elementary status, the first-year and later-year amounts are equal anyway.
            If child_edu_tbl8_DataTable(0).sch_status_grade = 1 Then
                ban_tmp = ban_tmp
                ele1_val = first_year_money_ju
                ele1_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * first_year_money_ju
                ban_tmp += 1
                ele2_val = next_year_money_ju
                ele2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele3_val = next_year_money_ju
                ele3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele4_val = next_year_money_ju
                ele4_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele5_val = next_year_money_ju
                ele5_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele6_val = next_year_money_ju
                ele6_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If

            ' This block runs after the grade blocks and overwrites all six years, so for an empty
            ' status, or any status before elementary school, the stored grade has no effect.
            If child_edu_tbl8_DataTable(0).sch_status_mno <> "小学校" And child_edu_tbl8_DataTable(0).sch_status_mno <> "大学" And child_edu_tbl8_DataTable(0).sch_status_mno <> "高校" And child_edu_tbl8_DataTable(0).sch_status_mno <> "中学校" Then
                ' gap_month holds a count of years: the base year minus the birth year, each
                ' shifted by the April cutoffs below. If the birthday is null it stays 0, and only
                ' the base-date shift applies, which gives an exponent of 7 or 8.
                Dim gap_month As Double
                If fam_stru_tblDataTable(0).Isfam_birthdayNull = False Then
                    Dim fam_birthday As String = fam_stru_tblDataTable(0).fam_birthday '1971/9/19
                    Dim fam_birth() As String = Split(fam_birthday, "/")

                    gap_month = CType(Base_date(0), Double) - CType(fam_birth(0), Double)
                    ' A birthday from January 1 to April 1 adds one year. For example, births on
                    ' 2015/3/10 and 2015/9/19 compared with the same base date differ by 1.
                    If (CType(fam_birth(1), Double) = 4 And CType(fam_birth(2), Double) = 1) Or CType(fam_birth(1), Double) < 4 Then
                        gap_month += 1
                    End If
                End If
                ' A base date on or before April 1 counts one year less.
                If (CType(Base_date(1), Double) = 4 And CType(Base_date(2), Double) = 1) Or CType(Base_date(1), Double) < 4 Then
                    gap_month -= 1
                End If
                ' Before elementary school the exponent is 7 minus gap_month, which is the number of
                ' years until first grade. With a base year five after the birth year, a September
                ' birthday and a May base date, gap_month is 5, so year 1 is grown by 2 years and
                ' year 6 by 7.
                Dim ele_school_grade As Double = 7 - gap_month
                ban_tmp = ele_school_grade
                ele1_val = first_year_money_ju
                ele1_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * first_year_money_ju
                ban_tmp += 1
                ele2_val = next_year_money_ju
                ele2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele3_val = next_year_money_ju
                ele3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele4_val = next_year_money_ju
                ele4_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele5_val = next_year_money_ju
                ele5_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                ele6_val = next_year_money_ju
                ele6_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' Writes six plain and six grown values, cast to Decimal, to the row keyed by family,
            ' pattern and child_edu_no. The write goes straight through the adapter after
            ' UpdateAll, and the totals below come from a fresh GetData.
            Me.Child_edu_tblTableAdapter.ele_val_up(CType(ele1_val, Decimal), CType(ele2_val, Decimal), CType(ele3_val, Decimal), CType(ele4_val, Decimal), CType(ele5_val, Decimal), CType(ele6_val, Decimal), CType(ele1_upval, Decimal), CType(ele2_upval, Decimal), CType(ele3_upval, Decimal), CType(ele4_upval, Decimal), CType(ele5_upval, Decimal), CType(ele6_upval, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl8_DataTable(0).child_edu_no)

            Dim child_edu_tbl_DataTable As moneyDataSet.child_edu_tblDataTable
            ' Re-reads the rows so that the sums include the years just written; 8 is passed as
            ' the third key.
            child_edu_tbl_DataTable = Me.Child_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), 8)
            Dim all_val_bfup As Double
            Dim all_val As Double
            If child_edu_tbl_DataTable.Rows.Count > 0 Then
                ' Each pass overwrites both sums, so with several rows only the last row's totals
                ' remain. With no rows both stay 0, and 0 is saved and shown.
                For ban_ch As Integer = 0 To child_edu_tbl_DataTable.Rows.Count - 1
                    ' Adds the five stage totals as entered, with no growth applied.
                    all_val_bfup = child_edu_tbl_DataTable(ban_ch).kind_school_val + child_edu_tbl_DataTable(ban_ch).ele_school_val + child_edu_tbl_DataTable(ban_ch).mid_school_val + child_edu_tbl_DataTable(ban_ch).high_school_val + child_edu_tbl_DataTable(ban_ch).univ_school_val
                    ' Adds all 24 grown per-year values and rounds to whole units with halves away
                    ' from zero, so 1234.5 becomes 1235.
                    all_val = Math.Round(child_edu_tbl_DataTable(ban_ch).kind1_upval + child_edu_tbl_DataTable(ban_ch).kind2_upval + child_edu_tbl_DataTable(ban_ch).kind3_upval + child_edu_tbl_DataTable(ban_ch).kind4_upval + child_edu_tbl_DataTable(ban_ch).kind5_upval + child_edu_tbl_DataTable(ban_ch).kind6_upval + child_edu_tbl_DataTable(ban_ch).ele1_upval + child_edu_tbl_DataTable(ban_ch).ele2_upval + child_edu_tbl_DataTable(ban_ch).ele3_upval + child_edu_tbl_DataTable(ban_ch).ele4_upval + child_edu_tbl_DataTable(ban_ch).ele5_upval + child_edu_tbl_DataTable(ban_ch).ele6_upval + child_edu_tbl_DataTable(ban_ch).mid1_upval + child_edu_tbl_DataTable(ban_ch).mid2_upval + child_edu_tbl_DataTable(ban_ch).mid3_upval + child_edu_tbl_DataTable(ban_ch).high1_upval + child_edu_tbl_DataTable(ban_ch).high2_upval + child_edu_tbl_DataTable(ban_ch).high3_upval + child_edu_tbl_DataTable(ban_ch).uni1_upval + child_edu_tbl_DataTable(ban_ch).uni2_upval + child_edu_tbl_DataTable(ban_ch).uni3_upval + child_edu_tbl_DataTable(ban_ch).uni4_upval + child_edu_tbl_DataTable(ban_ch).uni5_upval + child_edu_tbl_DataTable(ban_ch).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' Assigning a Double to Text relies on Visual Basic's implicit conversion to string.
            chi_edu_all_val_label8.Text = all_val_bfup
            chi_edu_all_upval_label8.Text = all_val
            ' Both totals are stored against the same child_edu_no before cals is called.
            Me.Child_edu_tblTableAdapter.all_val_up(CType(all_val_bfup, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl8_DataTable(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(CType(all_val, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl8_DataTable(0).child_edu_no)
            ' cals receives the two key textboxes each time, before chi_edu_all_cal is called with
            ' the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Runs once the middle-school textbox for child record 2 has passed validation. It has the
    ''' same preconditions as the elementary handler and follows the same steps, with three years
    ''' instead of six.
    ''' </summary>
    Private Sub chi_edu_mid_school_val2_Validated(sender As Object, e As EventArgs) Handles chi_edu_mid_school_val2.Validated  '中学校

        ' Commits the textbox value to the row before UpdateAll saves it and GetData reads it
        ' back.
        Me.Child_edu_tbl2BindingSource.EndEdit()
        'TableAdapterManagerのUpdateAllメソッドを呼び出してデータベースを更新します
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim child_edu_tbl2_DataTable As moneyDataSet.child_edu_tbl2DataTable
        ' Only row 0 is used. It supplies the middle-school code, status, grade and the two child
        ' keys.
        child_edu_tbl2_DataTable = CType(Me.Child_edu_tbl2TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer)), moneyDataSet.child_edu_tbl2DataTable)
        Dim fam_pat_tblDataTable As moneyDataSet.fam_pat_tblDataTable
        fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        Dim Base_date() As String = Split(fam_pat_tblDataTable(0).base_date, "/")
        Dim increase_budget_pay_tblDataTable As moneyDataSet.increase_budget_pay_tblDataTable
        increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer))
        Dim education_up_per As Decimal = increase_budget_pay_tblDataTable(0).education_up_per

        Dim fam_stru_tblDataTable As moneyDataSet.fam_stru_tblDataTable
        fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl2_DataTable(0).child_edu_fs_no)

        '子供の教育設定の中学校が変更されたら、中学校の該当レコード検索
        Dim select_edu_mst_command As String
        ' The edu_mst key is the stage word followed directly by the stored middle-school code.
        select_edu_mst_command = "中学校" + child_edu_tbl2_DataTable(0).mid_school_mno

        Dim edu_mst_DataTable As moneyDataSet.edu_mstDataTable
        edu_mst_DataTable = Me.Edu_mstTableAdapter.GetData(select_edu_mst_command)
        Dim first_year_money_ju, next_year_money_ju, year_money_goukei As Double
        Dim mid3_val, mid2_val, mid1_val, mid3_upval, mid2_upval, mid1_upval As Double
        Dim mid_total As Double
        ' Text that does not parse gives a total of 0, so all three years become 0.
        Double.TryParse(chi_edu_mid_school_val2.Text, mid_total)
        If edu_mst_DataTable.Rows.Count > 0 Then
            If child_edu_tbl2_DataTable(0).sch_status_mno = "中学校" Then
                If child_edu_tbl2_DataTable(0).sch_status_grade <> 1 Then
                    ' Already past first grade of middle school: an even split over the years
                    ' left, rounded up. For example, 300000 with school_age 3 in grade 2 gives 2
                    ' years of 150000.
                    first_year_money_ju = Math.Ceiling(mid_total / Convert.ToDouble(edu_mst_DataTable(0).school_age - child_edu_tbl2_DataTable(0).sch_status_grade + 1))
                    next_year_money_ju = first_year_money_ju
                Else
                    ' The split follows the master ratio. With first 200, next 100 and age 3, the
                    ' sum is 400; a total of 800 gives 400 for year 1 and 200 for each of years 2
                    ' and 3.
                    year_money_goukei = Convert.ToDouble(edu_mst_DataTable(0).first_year_money + edu_mst_DataTable(0).next_year_money * (edu_mst_DataTable(0).school_age - 1))
                    first_year_money_ju = Math.Ceiling(mid_total * Convert.ToDouble(edu_mst_DataTable(0).first_year_money) / year_money_goukei)
                    next_year_money_ju = Math.Ceiling(mid_total * Convert.ToDouble(edu_mst_DataTable(0).next_year_money) / year_money_goukei)
                End If
            ElseIf child_edu_tbl2_DataTable(0).sch_status_mno = "大学" Or child_edu_tbl2_DataTable(0).sch_status_mno = "高校" Then
                ' Beyond middle school nothing remains to be paid, so all three years become 0.
                first_year_money_ju = 0
                next_year_money_ju = first_year_money_ju
            Else
                ' Covers the pre-middle statuses and any other status text. Only empty,
                ' kindergarten and elementary statuses get the years-until-entry exponent below;
                ' any other text keeps the grade-based exponent.
                year_money_goukei = Convert.ToDouble(edu_mst_DataTable(0).first_year_money + edu_mst_DataTable(0).next_year_money * (edu_mst_DataTable(0).school_age - 1))
                first_year_money_ju = Math.Ceiling(mid_total * Convert.ToDouble(edu_mst_DataTable(0).first_year_money) / year_money_goukei)
                next_year_money_ju = Math.Ceiling(mid_total * Convert.ToDouble(edu_mst_DataTable(0).next_year_money) / year_money_goukei)
            End If
            ' The exponent starts at 0 for the current grade and rises by one for each later year;
            ' earlier years are set to 0.
            Dim ban_tmp As Double = 0
            If child_edu_tbl2_DataTable(0).sch_status_grade = 3 Then
                mid1_val = 0
                mid1_upval = 0
                mid2_val = 0
                mid2_upval = 0
                ban_tmp = ban_tmp
                mid3_val = next_year_money_ju
                mid3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            If child_edu_tbl2_DataTable(0).sch_status_grade = 2 Then
                mid1_val = 0
                mid1_upval = 0
                ban_tmp = ban_tmp
                mid2_val = next_year_money_ju
                mid2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                mid3_val = next_year_money_ju
                mid3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' Grade 1 is the only block that puts first_year_money_ju into year 1.
            If child_edu_tbl2_DataTable(0).sch_status_grade = 1 Then
                ban_tmp = ban_tmp
                mid1_val = first_year_money_ju
                mid1_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * first_year_money_ju
                ban_tmp += 1
                mid2_val = next_year_money_ju
                mid2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                mid3_val = next_year_money_ju
                mid3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' A child not yet in school, in kindergarten or still in elementary school gets the
            ' years-until-entry exponent. It overwrites whatever the grade blocks above wrote.
            If child_edu_tbl2_DataTable(0).sch_status_mno = "" Or child_edu_tbl2_DataTable(0).sch_status_mno = "幼稚園" Or child_edu_tbl2_DataTable(0).sch_status_mno = "小学校" Then
                ' This is the same year count as in the elementary handler. If the birthday is
                ' null it stays 0 before the base-date shift.
                Dim gap_month As Double
                If fam_stru_tblDataTable(0).Isfam_birthdayNull = False Then
                    Dim fam_birthday As String = fam_stru_tblDataTable(0).fam_birthday '1971/9/19
                    Dim fam_birth() As String = Split(fam_birthday, "/")

                    gap_month = CType(Base_date(0), Double) - CType(fam_birth(0), Double)
                    ' A birthday from January 1 to April 1 counts one extra year.
                    If (CType(fam_birth(1), Double) = 4 And CType(fam_birth(2), Double) = 1) Or CType(fam_birth(1), Double) < 4 Then
                        gap_month += 1
                    End If
                End If
                ' A base date on or before April 1 counts one year less.
                If (CType(Base_date(1), Double) = 4 And CType(Base_date(2), Double) = 1) Or CType(Base_date(1), Double) < 4 Then
                    gap_month -= 1
                End If

                ' 13 minus gap_month is the exponent for middle-school year 1. A base year ten
                ' after the birth year, a September birthday and a May base date give gap_month
                ' 10, so year 1 is grown 3 years and year 3 is grown 5; a January birthday gives 2
                ' and 4.
                Dim mid_school_grade As Double = 13 - gap_month
                ban_tmp = mid_school_grade
                mid1_val = first_year_money_ju
                mid1_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * first_year_money_ju
                ban_tmp += 1
                mid2_val = next_year_money_ju
                mid2_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
                ban_tmp += 1
                mid3_val = next_year_money_ju
                mid3_upval = Math.Pow(Convert.ToDouble(1 + education_up_per / 100), ban_tmp) * next_year_money_ju
            End If
            ' Writes three plain and three grown values, cast to Decimal, for this child_edu_no
            ' directly through the adapter.
            Me.Child_edu_tblTableAdapter.mid_val_up(CType(mid1_val, Decimal), CType(mid2_val, Decimal), CType(mid3_val, Decimal), CType(mid1_upval, Decimal), CType(mid2_upval, Decimal), CType(mid3_upval, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl2_DataTable(0).child_edu_no)

            Dim child_edu_tbl_DataTable As moneyDataSet.child_edu_tblDataTable
            ' Reads the rows back with 2 as the third key so that the totals include the new
            ' middle-school years.
            child_edu_tbl_DataTable = Me.Child_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), 2)
            Dim all_val_bfup As Double
            Dim all_val As Double
            If child_edu_tbl_DataTable.Rows.Count > 0 Then
                ' Both sums are replaced on each pass, so only the last row's totals survive; with
                ' no rows both remain 0.
                For ban_ch As Integer = 0 To child_edu_tbl_DataTable.Rows.Count - 1
                    all_val_bfup = child_edu_tbl_DataTable(ban_ch).kind_school_val + child_edu_tbl_DataTable(ban_ch).ele_school_val + child_edu_tbl_DataTable(ban_ch).mid_school_val + child_edu_tbl_DataTable(ban_ch).high_school_val + child_edu_tbl_DataTable(ban_ch).univ_school_val
                    all_val = Math.Round(child_edu_tbl_DataTable(ban_ch).kind1_upval + child_edu_tbl_DataTable(ban_ch).kind2_upval + child_edu_tbl_DataTable(ban_ch).kind3_upval + child_edu_tbl_DataTable(ban_ch).kind4_upval + child_edu_tbl_DataTable(ban_ch).kind5_upval + child_edu_tbl_DataTable(ban_ch).kind6_upval + child_edu_tbl_DataTable(ban_ch).ele1_upval + child_edu_tbl_DataTable(ban_ch).ele2_upval + child_edu_tbl_DataTable(ban_ch).ele3_upval + child_edu_tbl_DataTable(ban_ch).ele4_upval + child_edu_tbl_DataTable(ban_ch).ele5_upval + child_edu_tbl_DataTable(ban_ch).ele6_upval + child_edu_tbl_DataTable(ban_ch).mid1_upval + child_edu_tbl_DataTable(ban_ch).mid2_upval + child_edu_tbl_DataTable(ban_ch).mid3_upval + child_edu_tbl_DataTable(ban_ch).high1_upval + child_edu_tbl_DataTable(ban_ch).high2_upval + child_edu_tbl_DataTable(ban_ch).high3_upval + child_edu_tbl_DataTable(ban_ch).uni1_upval + child_edu_tbl_DataTable(ban_ch).uni2_upval + child_edu_tbl_DataTable(ban_ch).uni3_upval + child_edu_tbl_DataTable(ban_ch).uni4_upval + child_edu_tbl_DataTable(ban_ch).uni5_upval + child_edu_tbl_DataTable(ban_ch).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' The Double totals become label text through implicit string conversion.
            chi_edu_all_val_label2.Text = all_val_bfup
            chi_edu_all_upval_label2.Text = all_val

            ' Stores the unadjusted and the grown totals for this child before cals runs.
            Me.Child_edu_tblTableAdapter.all_val_up(CType(all_val_bfup, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl2_DataTable(0).child_edu_no)
            Me.Child_edu_tblTableAdapter.upall_val_up(CType(all_val, Decimal), CType(plan_sel_family_no.Text, Integer), CType(sel_fami_pat_no.Text, Integer), child_edu_tbl2_DataTable(0).child_edu_no)
            ' Passes the key textboxes to cals before chi_edu_all_cal is called with the form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If
    End Sub

End Class
