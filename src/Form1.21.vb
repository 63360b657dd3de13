' Recomputes and stores the university cost schedule for one child's education record after its
' college-cost text box is edited. The Validated handler first saves pending edits. It then
' rereads the child, family-pattern, increase-rate and family-member rows for the family and
' pattern numbers shown on the form, and looks up a school master row. It splits the entered total
' into first-year and later-year amounts and spreads them over university years 1 to 6 with
' compounded yearly increases. The results and the record's totals are written back through table
' adapter queries and shown in two labels, and then cals.chi_edu_all_cal is called with this form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry box for the total university cost of the education record handled here; its Validated
    ''' event drives the whole recalculation below.
    ''' </summary>
    Friend WithEvents chi_edu_college_school_val7 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs once the box passes validation, so it fires on leaving the control rather than on each
    ''' keystroke. Every lookup converts plan_sel_family_no and sel_fami_pat_no with CInt, so both
    ''' must hold integer text or the conversion throws.
    ''' </summary>
    Private Sub chi_edu_college_school_val7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_college_school_val7.Validated
        ' Committing the bound edit and saving the dataset must come before the GetData calls
        ' below, because those read from the database and would otherwise still see the old value.
        Me.Child_edu_tbl7BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_val As Double
        ' A non-numeric or empty entry leaves college_val at 0, which makes every yearly amount 0
        ' instead of raising an error.
        Double.TryParse(chi_edu_college_school_val7.Text, college_val)
        Dim f_chkCoNoDt As moneyDataSet.child_edu_tbl7DataTable
        ' Item(0) is read from this table and from each table below without a row check, so each
        ' query must return at least one row or the handler throws.
        f_chkCoNoDt = Me.Child_edu_tbl7TableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        Dim base_date_Dt As moneyDataSet.fam_pat_tblDataTable
        base_date_Dt = Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' The base date is expected as year/month/day text; parts 0, 1 and 2 are converted with
        ' CDbl later, but only for a child not yet at university.
        Dim basedate As String() = Split(base_date_Dt.Item(0).base_date, "/")
        Dim edu_rate_Dt As moneyDataSet.increase_budget_pay_tblDataTable
        edu_rate_Dt = Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text))
        ' Yearly increase as a percentage; 2 gives a growth factor of 1.02 per year in the upval
        ' amounts.
        Dim educationup_per As Decimal = edu_rate_Dt.Item(0).education_up_per
        Dim ageDt As moneyDataSet.fam_stru_tblDataTable
        ' Family-member row for the child this record refers to, used only for its birthday.
        ageDt = Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), f_chkCoNoDt.Item(0).child_edu_fs_no)
        Dim thisMoney As Double
        Dim nextMoney As Double
        Dim divmoney As Double
        Dim searchSchool As String
        ' Builds the school-master key from 大学 plus the college kind; only 私立 with a non-empty
        ' study field appends that field, and every other kind uses the kind alone.
        If f_chkCoNoDt.Item(0).collenge_mno = "国立" Then
            searchSchool = "大学" & f_chkCoNoDt.Item(0).collenge_mno
        ElseIf f_chkCoNoDt.Item(0).collenge_mno = "私立" And f_chkCoNoDt.Item(0).study_mno <> "" Then
            searchSchool = "大学" & f_chkCoNoDt.Item(0).collenge_mno & f_chkCoNoDt.Item(0).study_mno
        Else
            searchSchool = "大学" & f_chkCoNoDt.Item(0).collenge_mno
        End If
        Dim MstSDt As moneyDataSet.edu_mstDataTable
        ' The master row supplies school_age, the course length in years, and the per-year amounts
        ' used to share out the entered total.
        MstSDt = Me.Edu_mstTableAdapter.GetData(searchSchool)

        Dim uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val As Double
        Dim uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval As Double

        ' When no master row matches the key, nothing is recalculated or written; only the save at
        ' the top has taken effect.
        If MstSDt.Rows.Count > 0 Then
            ' 社会人 yields zero for both yearly amounts, so every year stored below becomes 0.
            If f_chkCoNoDt.Item(0).collenge_mno = "社会人" Then
                thisMoney = 0.0
                nextMoney = thisMoney
            Else
                ' Status and grade choose between an even split of what remains and a proportional
                ' split of the whole course.
                If f_chkCoNoDt.Item(0).sch_status_mno = "大学" Then
                    If f_chkCoNoDt.Item(0).sch_status_grade <> 1 Then
                        If MstSDt.Item(0).school_age >= f_chkCoNoDt.Item(0).sch_status_grade Then
                            ' Already at university past year 1: the entered total is treated as
                            ' the remaining cost, divided evenly over the years left and rounded
                            ' up. With school_age 4 and grade 3 it is split over 2 years, so
                            ' 2,000,000 gives 1,000,000 per year. If the grade exceeds school_age,
                            ' both amounts stay 0.
                            thisMoney = Math.Ceiling(college_val / (MstSDt.Item(0).school_age - f_chkCoNoDt.Item(0).sch_status_grade + 1))
                            nextMoney = thisMoney
                        End If
                    Else

                        ' With 仕送り the master's send_money is added to every year before sharing
                        ' out; otherwise only the first-year and later-year master amounts set the
                        ' shares.
                        If f_chkCoNoDt.Item(0).area_mno = "仕送り" Then
                            ' divmoney is the master's total over the whole course, so the entered
                            ' total is shared out in proportion to the master's per-year costs. If
                            ' divmoney is 0, the shares are not finite and the CDec conversions in
                            ' the update call throw.
                            divmoney = MstSDt.Item(0).first_year_money + MstSDt.Item(0).send_money + (MstSDt.Item(0).next_year_money + MstSDt.Item(0).send_money) * (MstSDt.Item(0).school_age - 1)
                            thisMoney = Math.Ceiling(college_val * (MstSDt.Item(0).first_year_money + MstSDt.Item(0).send_money) / divmoney)
                            nextMoney = Math.Ceiling(college_val * (MstSDt.Item(0).next_year_money + MstSDt.Item(0).send_money) / divmoney)
                        Else
                            ' Example: first_year_money 1,000,000, next_year_money 800,000 and
                            ' school_age 4 give divmoney 3,400,000; an entry of 1,700,000 then
                            ' yields thisMoney 500,000 and nextMoney 400,000, each rounded up.
                            divmoney = MstSDt.Item(0).first_year_money + MstSDt.Item(0).next_year_money * (MstSDt.Item(0).school_age - 1)
                            thisMoney = Math.Ceiling(college_val * (MstSDt.Item(0).first_year_money) / divmoney)
                            nextMoney = Math.Ceiling(college_val * (MstSDt.Item(0).next_year_money) / divmoney)
                        End If

                    End If
                Else
                    ' Not yet at university: the same proportional split as in year 1, so a change
                    ' to either pair of formulas must be mirrored in the other.
                    If f_chkCoNoDt.Item(0).area_mno = "仕送り" Then
                        divmoney = MstSDt.Item(0).first_year_money + MstSDt.Item(0).send_money + (MstSDt.Item(0).next_year_money + MstSDt.Item(0).send_money) * (MstSDt.Item(0).school_age - 1)
                        thisMoney = Math.Ceiling(college_val * (MstSDt.Item(0).first_year_money + MstSDt.Item(0).send_money) / divmoney)
                        nextMoney = Math.Ceiling(college_val * (MstSDt.Item(0).next_year_money + MstSDt.Item(0).send_money) / divmoney)
                    Else
                        divmoney = MstSDt.Item(0).first_year_money + MstSDt.Item(0).next_year_money * (MstSDt.Item(0).school_age - 1)
                        thisMoney = Math.Ceiling(college_val * (MstSDt.Item(0).first_year_money) / divmoney)
                        nextMoney = Math.Ceiling(college_val * (MstSDt.Item(0).next_year_money) / divmoney)
                    End If
                End If
            End If
            ' colNoUni is the exponent of the yearly growth factor, counted from the current year;
            ' each later university year adds 1.
            Dim strSchool As Double
            Dim colNoUni As Double
            colNoUni = 0
            ' Slots before the current grade are zeroed, and the current year gets exponent 0.
            ' Slots 3 and 4 are set only when school_age reaches 3 and 4. Slots 5 and 6 are set
            ' together only when school_age is at least 6, so a five-year course leaves slot 5 at
            ' its default of 0.
            If f_chkCoNoDt.Item(0).sch_status_grade = 6 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If MstSDt.Item(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    uni5_val = 0
                    uni5_upval = 0
                    colNoUni = colNoUni
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If

            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 5 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If MstSDt.Item(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    ' Here the exponent is 1, so with nextMoney 400,000 and education_up_per 2,
                    ' slot 6 holds 408,000 in uni6_upval while uni6_val stays 400,000.
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If


            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 4 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If MstSDt.Item(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If

            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 3 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If MstSDt.Item(0).school_age >= 3 Then
                    colNoUni = colNoUni
                    uni3_val = nextMoney
                    uni3_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni + 1
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If


            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 2 Then
                uni1_val = 0
                uni1_upval = 0
                colNoUni = colNoUni
                uni2_val = nextMoney
                uni2_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                If MstSDt.Item(0).school_age >= 3 Then
                    colNoUni = colNoUni + 1
                    uni3_val = nextMoney
                    uni3_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni + 1
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
            ElseIf f_chkCoNoDt.Item(0).sch_status_grade = 1 Then
                ' Grade 1 is the only grade that puts thisMoney, the first-year share, in slot 1;
                ' every other slot uses nextMoney.
                colNoUni = colNoUni
                uni1_val = thisMoney
                uni1_upval = (1 + educationup_per / 100) ^ colNoUni * thisMoney
                colNoUni = colNoUni + 1
                uni2_val = nextMoney
                uni2_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                If MstSDt.Item(0).school_age >= 3 Then
                    colNoUni = colNoUni + 1
                    uni3_val = nextMoney
                    uni3_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni + 1
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
            End If

            ' Before university, the grade block above is overridden. The same slots are refilled,
            ' with slot 1 taking thisMoney, but counting starts at the number of years until
            ' university entry instead of 0.
            If f_chkCoNoDt.Item(0).sch_status_mno = "" Or f_chkCoNoDt.Item(0).sch_status_mno = "幼稚園" Or _
            f_chkCoNoDt.Item(0).sch_status_mno = "小学校" Or _
            f_chkCoNoDt.Item(0).sch_status_mno = "中学校" Or _
            f_chkCoNoDt.Item(0).sch_status_mno = "高校" Then
                Dim diffCnt As Double
                ' With no birthday stored, diffCnt starts from 0 and only the base-date adjustment
                ' below applies.
                If Not ageDt.Item(0).Isfam_birthdayNull Then
                    Dim splstr As String()
                    splstr = Split(ageDt.Item(0).fam_birthday, "/")
                    ' The count starts as the base year minus the birth year.
                    diffCnt = CDbl(basedate(0)) - CDbl(splstr(0))
                    ' A birthday before April, or on April 1, adds 1 to the count.
                    If (CDbl(splstr(1)) = 4 And CDbl(splstr(2)) = 1) Or CDbl(splstr(1)) < 4 Then
                        diffCnt = diffCnt + 1
                    End If
                End If
                ' A base date before April, or on April 1, takes 1 off, so both dates are measured
                ' against the same April-to-March span.
                If (CDbl(basedate(1)) = 4 And CDbl(basedate(2)) = 1) Or CDbl(basedate(1)) < 4 Then
                    diffCnt = diffCnt - 1
                End If
                ' 19 minus that count is the number of years until the first university year, used
                ' as its exponent. Example: base year minus birth year is 10, and birth month 7
                ' with base month 5 needs no adjustment, so the first year gets 9 years of growth.
                strSchool = 19.0 - diffCnt
                colNoUni = strSchool
                uni1_val = thisMoney
                uni1_upval = (1 + educationup_per / 100) ^ colNoUni * thisMoney
                colNoUni = colNoUni + 1
                uni2_val = nextMoney
                uni2_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                If MstSDt.Item(0).school_age >= 3 Then
                    colNoUni = colNoUni + 1
                    uni3_val = nextMoney
                    uni3_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 4 Then
                    colNoUni = colNoUni + 1
                    uni4_val = nextMoney
                    uni4_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
                If MstSDt.Item(0).school_age >= 6 Then
                    colNoUni = colNoUni + 1
                    uni5_val = nextMoney
                    uni5_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                    colNoUni = colNoUni + 1
                    uni6_val = nextMoney
                    uni6_upval = (1 + educationup_per / 100) ^ colNoUni * nextMoney
                End If
            End If
            ' Writes the six plain and six increased yearly amounts to the row identified by
            ' family, pattern and child_edu_no.
            Me.Child_edu_tblTableAdapter.uni_val_up( _
            CDec(uni1_val), _
            CDec(uni2_val), _
            CDec(uni3_val), _
            CDec(uni4_val), _
            CDec(uni5_val), _
            CDec(uni6_val), _
            CDec(uni1_upval), _
            CDec(uni2_upval), _
            CDec(uni3_upval), _
            CDec(uni4_upval), _
            CDec(uni5_upval), _
            CDec(uni6_upval), _
            CInt(Me.plan_sel_family_no.Text), _
            CInt(Me.sel_fami_pat_no.Text), _
            f_chkCoNoDt.Item(0).child_edu_no)

            Dim edu_tblDt As moneyDataSet.child_edu_tblDataTable
            ' Rereads the stored rows for slot 7 after the update, so the totals include the
            ' values just written.
            edu_tblDt = Me.Child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 7)

            Dim comp_val As Double = 0
            Dim uptotal As Double
            If edu_tblDt.Rows.Count > 0 Then
                For i = 0 To CInt(edu_tblDt.Rows.Count - 1)
                    ' Each pass assigns rather than adds, so after the loop comp_val and uptotal
                    ' hold the sums of the last row returned; with no rows, both stay 0.
                    comp_val = edu_tblDt.Item(i).kind_school_val + edu_tblDt.Item(i).ele_school_val + edu_tblDt.Item(i).mid_school_val + edu_tblDt.Item(i).high_school_val + edu_tblDt.Item(i).univ_school_val
                    ' All 24 increased amounts, kindergarten through university, are summed and
                    ' rounded to a whole number with halves going away from zero; comp_val is left
                    ' unrounded.
                    uptotal = Math.Round(edu_tblDt.Item(i).kind1_upval + edu_tblDt.Item(i).kind2_upval + edu_tblDt.Item(i).kind3_upval + _
                                              edu_tblDt.Item(i).kind4_upval + edu_tblDt.Item(i).kind5_upval + edu_tblDt.Item(i).kind6_upval + _
                                              edu_tblDt.Item(i).ele1_upval + edu_tblDt.Item(i).ele2_upval + edu_tblDt.Item(i).ele3_upval + _
                                              edu_tblDt.Item(i).ele4_upval + edu_tblDt.Item(i).ele5_upval + edu_tblDt.Item(i).ele6_upval + _
                                              edu_tblDt.Item(i).mid1_upval + edu_tblDt.Item(i).mid2_upval + edu_tblDt.Item(i).mid3_upval + _
                                              edu_tblDt.Item(i).high1_upval + edu_tblDt.Item(i).high2_upval + edu_tblDt.Item(i).high3_upval + _
                                              edu_tblDt.Item(i).uni1_upval + edu_tblDt.Item(i).uni2_upval + edu_tblDt.Item(i).uni3_upval + _
                                              edu_tblDt.Item(i).uni4_upval + edu_tblDt.Item(i).uni5_upval + edu_tblDt.Item(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next i
            End If
            ' Both numbers reach the labels through implicit conversion to text in the current
            ' culture's format.
            Me.chi_edu_all_val_label7.Text = comp_val
            Me.chi_edu_all_upval_label7.Text = uptotal
            ' Stores the plain total first, then the increased total, against the same record key
            ' as the yearly update.
            Me.Child_edu_tblTableAdapter.all_val_up( _
            CDec(comp_val), _
            CInt(Me.plan_sel_family_no.Text), _
            CInt(Me.sel_fami_pat_no.Text), _
            f_chkCoNoDt.Item(0).child_edu_no)

            Me.Child_edu_tblTableAdapter.upall_val_up( _
            CDec(uptotal), _
            CInt(Me.plan_sel_family_no.Text), _
            CInt(Me.sel_fami_pat_no.Text), _
            f_chkCoNoDt.Item(0).child_edu_no)
            ' The two assignments come before chi_edu_all_cal(Me), so cals holds this form's
            ' family and pattern controls when that call runs.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)
        End If

    End Sub
End Class
