' Handles the university-cost part of the child-education screen on Form1. When the college cost
' text box is validated, the typed total is saved and split into per-year amounts using the
' education master row for the child's school type. Each year is then grown by the plan's
' education inflation rate, and the twelve results are written back. After that the section totals
' are refreshed and the shared calculator cals recomputes the section. Every lookup is keyed by
' the family number and pattern number read from the plan_sel_family_no and sel_fami_pat_no
' controls, so both must hold integers. The seven reference buttons each open the same PDF and
' wait for its viewer to close.
Imports System
Imports System.IO.Path
Imports System.Diagnostics
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Windows.Forms
Imports System.Windows.Forms.Form

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the text box passes validation on losing focus. The order matters: EndEdit and
    ''' UpdateAll push pending edits to the database first, so the GetData calls that follow read
    ''' what the user just entered.
    ''' </summary>
    Private Sub maininc_chi_edu_college_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_college_school_val1.Validated
        eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim input_val As Double
        ' A non-numeric entry leaves input_val at 0, so every per-year amount becomes 0 instead of
        ' raising an error.
        Double.TryParse(maininc_chi_edu_college_school_val1.Text, input_val)
        ' The CType conversions throw if either selector text is empty or non-numeric. Each query
        ' result is read only at row 0, so an empty result throws at the (0) index.
        Dim eme_chi_edu_tbl3_1 As moneyDataSet.eme_chi_edu_tbl3_1DataTable = Me.Eme_chi_edu_tbl3_1TableAdapter.GetData(New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)), New System.Nullable(Of Integer)(CType(sel_fami_pat_no.Text, Integer)))
        Dim fam_pat As moneyDataSet.fam_pat_tblDataTable = Me.Fam_pat_tblTableAdapter.GetDataBy1(New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)), New System.Nullable(Of Integer)(CType(sel_fami_pat_no.Text, Integer)))
        ' base_date is taken as year/month/day text. Element 0 is the base year, and elements 1
        ' and 2 are the month and day used later for the April 1 cutoff.
        Dim strDividedDay() As String = Split(fam_pat(0).base_date, "/")
        Dim increase_budget_pay As moneyDataSet.increase_budget_pay_tblDataTable = Me.Increase_budget_pay_tblTableAdapter.GetData(New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)), New System.Nullable(Of Integer)(CType(sel_fami_pat_no.Text, Integer)))
        ' education_up_per is a percentage, so a value of 2 makes each later year cost 1.02 times
        ' the year before.
        Dim edu_up_rate As Decimal = increase_budget_pay(0).education_up_per
        ' Finds the family member that the education row points to through child_edu_fs_no. Only
        ' that member's birthday is used, and only for children not yet at university.
        Dim fam_fam As moneyDataSet.fam_stru_tblDataTable = Me.Fam_stru_tblTableAdapter.GetDataBy1(New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)), New System.Nullable(Of Integer)(CType(sel_fami_pat_no.Text, Integer)), eme_chi_edu_tbl3_1(0).child_edu_fs_no)
        Dim get_par_a1 As Double
        Dim get_par_a2 As Double
        Dim val As String
        ' Builds the edu_mst key from "大学" plus the college type. The study field is appended only
        ' for 私立 rows that have one; every other type, 国立 included, gets just the type.
        If eme_chi_edu_tbl3_1(0).collenge_mno = "国立" Then
            val = "大学" & eme_chi_edu_tbl3_1(0).collenge_mno
        ElseIf eme_chi_edu_tbl3_1(0).collenge_mno = "私立" And eme_chi_edu_tbl3_1(0).study_mno <> "" Then
            val = "大学" & eme_chi_edu_tbl3_1(0).collenge_mno & eme_chi_edu_tbl3_1(0).study_mno
        Else
            val = "大学" & eme_chi_edu_tbl3_1(0).collenge_mno
        End If
        ' The master row supplies school_age (years of study), first_year_money, next_year_money
        ' and send_money for the chosen school type.
        Dim mst_school As moneyDataSet.edu_mstDataTable = Me.Edu_mstTableAdapter.GetData(val)
        Dim upbe01 As Double
        Dim upbe02 As Double
        Dim upbe03 As Double
        Dim upbe04 As Double
        Dim upbe05 As Double
        Dim upbe06 As Double
        Dim upbe07 As Double
        Dim upbe08 As Double
        Dim upbe09 As Double
        Dim upbe10 As Double
        Dim upbe11 As Double
        Dim upbe12 As Double
        ' up_cou is the number of study years still ahead, counting the current one.
        Dim up_cou As Decimal
        Dim sum_val As Double
        Dim bas_val As Double
        Dim get_per As Double
        Dim t_val As Double
        Dim t_upval As Double
        Dim eme_del_tbl2 As moneyDataSet.eme_chi_edu_tblDataTable
        Dim up_date As Integer
        ' With no master row for the key, nothing is recalculated or saved beyond the UpdateAll
        ' above.
        If mst_school.Rows.Count > 0 Then
            ' get_par_a1 is the first-year amount and get_par_a2 the amount for each later year.
            ' For 社会人 both are zero.
            If eme_chi_edu_tbl3_1(0).collenge_mno = "社会人" Then
                get_par_a1 = 0
                get_par_a2 = 0
            Else
                If eme_chi_edu_tbl3_1(0).sch_status_mno = "大学" Then
                    ' A student already past first year splits the input evenly over the years
                    ' left, rounding each share up. Example: school_age 4 and grade 3 give up_cou
                    ' 2, so 1,000,001 becomes 500,001 per year. If grade exceeds school_age, both
                    ' amounts stay 0.
                    If eme_chi_edu_tbl3_1(0).sch_status_grade <> 1 Then
                        If mst_school(0).school_age >= eme_chi_edu_tbl3_1(0).sch_status_grade Then
                            up_cou = mst_school(0).school_age - eme_chi_edu_tbl3_1(0).sch_status_grade + 1
                            get_par_a1 = Math.Ceiling(input_val / CDbl(up_cou))
                            get_par_a2 = get_par_a1
                        End If
                    Else
                        ' First-year student: the input is split in proportion to the master's
                        ' first-year and later-year costs, with send_money added to every year
                        ' when area_mno is 仕送り. Example with no send_money: first 800, next 500,
                        ' school_age 4, input 4600 give bas_val 800 + 500*3 = 2300, a1 = 1600, a2
                        ' = 1000. Because of Ceiling, the parts can add up to slightly more than
                        ' the input.
                        If eme_chi_edu_tbl3_1(0).area_mno = "仕送り" Then
                            bas_val = CDbl(mst_school(0).first_year_money + mst_school(0).send_money + (mst_school(0).next_year_money + mst_school(0).send_money) * (mst_school(0).school_age - 1))
                            get_par_a1 = Math.Ceiling(input_val * CDbl(mst_school(0).first_year_money + mst_school(0).send_money) / bas_val)
                            get_par_a2 = Math.Ceiling(input_val * CDbl(mst_school(0).next_year_money + mst_school(0).send_money) / bas_val)
                        Else
                            bas_val = CDbl(mst_school(0).first_year_money + mst_school(0).next_year_money * (mst_school(0).school_age - 1))
                            get_par_a1 = Math.Ceiling(input_val * CDbl(mst_school(0).first_year_money) / bas_val)
                            get_par_a2 = Math.Ceiling(input_val * CDbl(mst_school(0).next_year_money) / bas_val)
                        End If
                    End If
                Else
                    ' Applies the same proportional split to every status other than 大学, including
                    ' a blank status.
                    If eme_chi_edu_tbl3_1(0).area_mno = "仕送り" Then
                        bas_val = CDbl(mst_school(0).first_year_money + mst_school(0).send_money + (mst_school(0).next_year_money + mst_school(0).send_money) * (mst_school(0).school_age - 1))
                        get_par_a1 = Math.Ceiling(input_val * CDbl(mst_school(0).first_year_money + mst_school(0).send_money) / bas_val)
                        get_par_a2 = Math.Ceiling(input_val * CDbl(mst_school(0).next_year_money + mst_school(0).send_money) / bas_val)
                    Else
                        bas_val = CDbl(mst_school(0).first_year_money + mst_school(0).next_year_money * (mst_school(0).school_age - 1))
                        get_par_a1 = Math.Ceiling(input_val * CDbl(mst_school(0).first_year_money) / bas_val)
                        get_par_a2 = Math.Ceiling(input_val * CDbl(mst_school(0).next_year_money) / bas_val)
                    End If
                End If
            End If
            ' Slots pair up by year: 01/05, 02/06, 03/07, 04/08, 09/11 and 10/12 are years one to
            ' six. The first slot of each pair holds the plain amount and the second holds it
            ' grown by (1 + rate/100)^sum_val. sum_val counts years from now, so the current year
            ' has exponent 0. Earlier years are zeroed, and years three, four and five/six are
            ' filled only when school_age is at least 3, 4 and 6.
            sum_val = 0
            ' Sixth-year student: only year six remains, at exponent 0, so slots 10 and 12 are
            ' equal.
            If eme_chi_edu_tbl3_1(0).sch_status_grade = 6 Then
                upbe01 = 0
                upbe05 = 0
                upbe02 = 0
                upbe06 = 0
                If mst_school(0).school_age >= 3 Then
                    upbe03 = 0
                    upbe07 = 0
                End If
                If mst_school(0).school_age >= 4 Then
                    upbe04 = 0
                    upbe08 = 0
                End If
                If mst_school(0).school_age >= 6 Then
                    upbe09 = 0
                    upbe11 = 0
                    sum_val = sum_val
                    upbe10 = get_par_a2
                    upbe12 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
            End If
            ' Fifth-year student: years five and six remain, at exponents 0 and 1.
            If eme_chi_edu_tbl3_1(0).sch_status_grade = 5 Then
                upbe01 = 0
                upbe05 = 0
                upbe02 = 0
                upbe06 = 0
                If mst_school(0).school_age >= 3 Then
                    upbe03 = 0
                    upbe07 = 0
                End If
                If mst_school(0).school_age >= 4 Then
                    upbe04 = 0
                    upbe08 = 0
                End If
                If mst_school(0).school_age >= 6 Then
                    sum_val = sum_val
                    upbe09 = get_par_a2
                    upbe11 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                    sum_val += 1
                    upbe10 = get_par_a2
                    upbe12 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
            End If
            ' Fourth-year student: year four gets exponent 0 and years five and six get 1 and 2. A
            ' four-year school fills only slots 04 and 08.
            If eme_chi_edu_tbl3_1(0).sch_status_grade = 4 Then
                upbe01 = 0
                upbe05 = 0
                upbe02 = 0
                upbe06 = 0
                If mst_school(0).school_age >= 3 Then
                    upbe03 = 0
                    upbe07 = 0
                End If
                If mst_school(0).school_age >= 4 Then
                    sum_val = sum_val
                    upbe04 = get_par_a2
                    upbe08 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 6 Then
                    sum_val += 1
                    upbe09 = get_par_a2
                    upbe11 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                    sum_val += 1
                    upbe10 = get_par_a2
                    upbe12 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
            End If
            ' Third-year student: years three to six get exponents 0 to 3, limited by school_age.
            If eme_chi_edu_tbl3_1(0).sch_status_grade = 3 Then
                upbe01 = 0
                upbe05 = 0
                upbe02 = 0
                upbe06 = 0
                If mst_school(0).school_age >= 3 Then
                    sum_val = sum_val
                    upbe03 = get_par_a2
                    upbe07 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 4 Then
                    sum_val += 1
                    upbe04 = get_par_a2
                    upbe08 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 6 Then
                    sum_val += 1
                    upbe09 = get_par_a2
                    upbe11 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                    sum_val += 1
                    upbe10 = get_par_a2
                    upbe12 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
            End If
            ' Second-year student: year two is unconditional at exponent 0, and the later years
            ' follow as school_age allows.
            If eme_chi_edu_tbl3_1(0).sch_status_grade = 2 Then
                upbe01 = 0
                upbe05 = 0
                sum_val = sum_val
                upbe02 = get_par_a2
                upbe06 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                If mst_school(0).school_age >= 3 Then
                    sum_val += 1
                    upbe03 = get_par_a2
                    upbe07 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 4 Then
                    sum_val += 1
                    upbe04 = get_par_a2
                    upbe08 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 6 Then
                    sum_val += 1
                    upbe09 = get_par_a2
                    upbe11 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                    sum_val += 1
                    upbe10 = get_par_a2
                    upbe12 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
            End If
            ' Among the grade branches, only a first-year student uses get_par_a1, and only for
            ' slots 01/05. Every later year uses get_par_a2.
            If eme_chi_edu_tbl3_1(0).sch_status_grade = 1 Then
                sum_val = sum_val
                upbe01 = get_par_a1
                upbe05 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a1
                sum_val += 1
                upbe02 = get_par_a2
                upbe06 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                If mst_school(0).school_age >= 3 Then
                    sum_val += 1
                    upbe03 = get_par_a2
                    upbe07 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 4 Then
                    sum_val += 1
                    upbe04 = get_par_a2
                    upbe08 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 6 Then
                    sum_val += 1
                    upbe09 = get_par_a2
                    upbe11 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                    sum_val += 1
                    upbe10 = get_par_a2
                    upbe12 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
            End If
            '何も入っていない
            If eme_chi_edu_tbl3_1(0).sch_status_mno = "" Or eme_chi_edu_tbl3_1(0).sch_status_mno = "幼稚園" Or eme_chi_edu_tbl3_1(0).sch_status_mno = "小学校" Or eme_chi_edu_tbl3_1(0).sch_status_mno = "中学校" Or eme_chi_edu_tbl3_1(0).sch_status_mno = "高校" Then
                ' Covers children not yet at university and overrides what any grade branch above
                ' set. The schedule starts at year one, but the exponent starts at the number of
                ' years until entry. get_per is the child's school-year age: base year minus birth
                ' year, plus one if born from January 1 to April 1. A null birthday leaves it at
                ' 0.
                If fam_fam(0).Isfam_birthdayNull = False Then
                    Dim strDividedDay1() As String = Split(fam_fam(0).fam_birthday, "/")
                    get_per = CDbl(strDividedDay(0)) - CDbl(strDividedDay1(0))
                    If CDbl(strDividedDay1(1)) = 4 And CDbl(strDividedDay1(2)) = 1 Or CDbl(strDividedDay1(1)) < 4 Then
                        get_per += 1
                    End If
                End If
                ' And binds tighter than Or, so the test is (April 1) Or (before April). A base
                ' date on or before April 1 therefore falls in the previous school year and
                ' subtracts one.
                If CDbl(strDividedDay(1)) = 4 And CDbl(strDividedDay(2)) = 1 Or CDbl(strDividedDay(1)) < 4 Then
                    get_per -= 1
                End If
                ' 19 minus the school-year age gives the starting exponent. Example: a base date
                ' after April and a birthday after April 1, ten years apart, give get_per 10 with
                ' no adjustments. up_date is then 9, so year one is grown by (1+rate/100)^9 and
                ' year two by the tenth power.
                up_date = CInt(19 - get_per)
                sum_val = up_date
                upbe01 = get_par_a1
                upbe05 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a1
                sum_val += 1
                upbe02 = get_par_a2
                upbe06 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                If mst_school(0).school_age >= 3 Then
                    sum_val += 1
                    upbe03 = get_par_a2
                    upbe07 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 4 Then
                    sum_val += 1
                    upbe04 = get_par_a2
                    upbe08 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
                If mst_school(0).school_age >= 6 Then
                    sum_val += 1
                    upbe09 = get_par_a2
                    upbe11 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                    sum_val += 1
                    upbe10 = get_par_a2
                    upbe12 = (1 + edu_up_rate / 100) ^ sum_val * get_par_a2
                End If
            End If
            ' uni_val_up takes the six plain amounts first, in slot order 01, 02, 03, 04, 09, 10.
            ' The six grown amounts follow as 05, 06, 07, 08, 11, 12, and then the four key
            ' values. Slots not assigned on this run are written as their initial 0.
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(CDec(upbe01), CDec(upbe02), CDec(upbe03), CDec(upbe04), CDec(upbe09), CDec(upbe10), CDec(upbe05), CDec(upbe06), CDec(upbe07), CDec(upbe08), CDec(upbe11), CDec(upbe12), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(eme_chi_edu_tbl3_1(0).emergency_pat_no), CInt(eme_chi_edu_tbl3_1(0).child_edu_no))
            ' Rereads the education rows for this family and pattern, with the fixed arguments 1
            ' and 3, after the write so the totals include the values just saved.
            eme_del_tbl2 = Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), 1, 3)
            If eme_del_tbl2.Rows.Count > 0 Then
                ' Each pass overwrites t_val and t_upval, so the figures shown and saved are those
                ' of the last row returned. With no rows, both stay 0.
                For i As Integer = 0 To eme_del_tbl2.Rows.Count - 1
                    t_val = eme_del_tbl2(i).kind_school_val + eme_del_tbl2(i).ele_school_val + eme_del_tbl2(i).mid_school_val + eme_del_tbl2(i).high_school_val + eme_del_tbl2(i).univ_school_val
                    ' The grown total is rounded to a whole number with halves away from zero, so
                    ' 12.5 becomes 13. The plain total t_val is not rounded.
                    t_upval = CDbl(Math.Round(eme_del_tbl2(i).kind1_upval + eme_del_tbl2(i).kind2_upval + eme_del_tbl2(i).kind3_upval + eme_del_tbl2(i).kind4_upval + eme_del_tbl2(i).kind5_upval + eme_del_tbl2(i).kind6_upval + eme_del_tbl2(i).ele1_upval + eme_del_tbl2(i).ele2_upval + eme_del_tbl2(i).ele3_upval + eme_del_tbl2(i).ele4_upval + eme_del_tbl2(i).ele5_upval + eme_del_tbl2(i).ele6_upval + eme_del_tbl2(i).mid1_upval + eme_del_tbl2(i).mid2_upval + eme_del_tbl2(i).mid3_upval + eme_del_tbl2(i).high1_upval + eme_del_tbl2(i).high2_upval + eme_del_tbl2(i).high3_upval + eme_del_tbl2(i).uni1_upval + eme_del_tbl2(i).uni2_upval + eme_del_tbl2(i).uni3_upval + eme_del_tbl2(i).uni4_upval + eme_del_tbl2(i).uni5_upval + eme_del_tbl2(i).uni6_upval, 0, MidpointRounding.AwayFromZero))
                Next i
            End If
            maininc_chi_edu_all_val_label1.Text = t_val
            maininc_chi_edu_all_upval_label1.Text = t_upval
            ' Stores both totals on the row named by the emergency pattern and child education
            ' numbers of the row read at the start.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(CDec(t_val), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(eme_chi_edu_tbl3_1(0).emergency_pat_no), CInt(eme_chi_edu_tbl3_1(0).child_edu_no))
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(CDec(t_upval), CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), CInt(eme_chi_edu_tbl3_1(0).emergency_pat_no), CInt(eme_chi_edu_tbl3_1(0).child_edu_no))
            ' cals reads the selected family and pattern through these control references, so they
            ' are assigned before maininc_chi_edu_all_cal recomputes the section for this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Opens the reference PDF in apPath's report folder. The FileName is a document, not an
    ''' executable, so the program associated with .pdf is launched.
    ''' </summary>
    Private Sub maininc_chi_edu_school_test_val_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_school_test_val_btn2.Click
        Dim p As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process
        Dim al As New ArrayList
        Dim strf As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With p
                .FileName = strf
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            proc.StartInfo = p
            ' False means no new process was started, which can also happen when an already
            ' running viewer takes the file. The wait loop keeps this form responding meanwhile.
            If proc.Start() = True Then
                ' WaitForExit(100) returns True once the viewer exits, which ends the loop. Until
                ' then, each pass handles pending window messages.
                Do Until proc.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", _
                    "エラー", MessageBoxButtons.OK)
            End If
        Catch Win32Ex As System.Exception
            MessageBox.Show(Win32Ex.Message, _
                "エラー", MessageBoxButtons.OK)
        Finally
            ' Runs on every path and releases this Process object's resources without closing the
            ' viewer.
            proc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same behaviour as the btn2 handler: opens the same PDF and waits for its viewer. A change to
    ''' the path or the wait has to be repeated in all seven handlers.
    ''' </summary>
    Private Sub maininc_chi_edu_school_test_val_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_school_test_val_btn3.Click
        Dim p As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process
        Dim al As New ArrayList
        Dim strf As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With p
                .FileName = strf
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            proc.StartInfo = p
            ' A Start result of False leads to the launch-failure message, and the wait is
            ' skipped.
            If proc.Start() = True Then
                Do Until proc.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", _
                    "エラー", MessageBoxButtons.OK)
            End If
        Catch Win32Ex As System.Exception
            MessageBox.Show(Win32Ex.Message, _
                "エラー", MessageBoxButtons.OK)
        Finally
            proc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same as btn2: same PDF, same wait loop and error messages.
    ''' </summary>
    Private Sub maininc_chi_edu_school_test_val_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_school_test_val_btn4.Click
        Dim p As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process
        Dim al As New ArrayList
        Dim strf As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With p
                .FileName = strf
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            proc.StartInfo = p
            If proc.Start() = True Then
                Do Until proc.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", _
                    "エラー", MessageBoxButtons.OK)
            End If
        Catch Win32Ex As System.Exception
            MessageBox.Show(Win32Ex.Message, _
                "エラー", MessageBoxButtons.OK)
        Finally
            proc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same as btn2: opens the shared reference PDF and waits for its viewer to exit.
    ''' </summary>
    Private Sub maininc_chi_edu_school_test_val_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_school_test_val_btn5.Click
        Dim p As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process
        Dim al As New ArrayList
        Dim strf As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With p
                .FileName = strf
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            proc.StartInfo = p
            If proc.Start() = True Then
                Do Until proc.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", _
                    "エラー", MessageBoxButtons.OK)
            End If
        Catch Win32Ex As System.Exception
            MessageBox.Show(Win32Ex.Message, _
                "エラー", MessageBoxButtons.OK)
        Finally
            proc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same as btn2, including disposal of the Process object in Finally.
    ''' </summary>
    Private Sub maininc_chi_edu_school_test_val_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_school_test_val_btn6.Click
        Dim p As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process
        Dim al As New ArrayList
        Dim strf As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With p
                .FileName = strf
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            proc.StartInfo = p
            If proc.Start() = True Then
                Do Until proc.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", _
                    "エラー", MessageBoxButtons.OK)
            End If
        Catch Win32Ex As System.Exception
            MessageBox.Show(Win32Ex.Message, _
                "エラー", MessageBoxButtons.OK)
        Finally
            proc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same as btn2: the PDF path is built from apPath, so it depends on that value when clicked.
    ''' </summary>
    Private Sub maininc_chi_edu_school_test_val_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_school_test_val_btn7.Click
        Dim p As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process
        Dim al As New ArrayList
        Dim strf As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With p
                .FileName = strf
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            proc.StartInfo = p
            If proc.Start() = True Then
                Do Until proc.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", _
                    "エラー", MessageBoxButtons.OK)
            End If
        Catch Win32Ex As System.Exception
            MessageBox.Show(Win32Ex.Message, _
                "エラー", MessageBoxButtons.OK)
        Finally
            proc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same as btn2, the last of the seven handlers that share this body.
    ''' </summary>
    Private Sub maininc_chi_edu_school_test_val_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maininc_chi_edu_school_test_val_btn8.Click
        Dim p As New System.Diagnostics.ProcessStartInfo
        Dim proc As New System.Diagnostics.Process
        Dim al As New ArrayList
        Dim strf As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With p
                .FileName = strf
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            proc.StartInfo = p
            If proc.Start() = True Then
                Do Until proc.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", _
                    "エラー", MessageBoxButtons.OK)
            End If
        Catch Win32Ex As System.Exception
            MessageBox.Show(Win32Ex.Message, _
                "エラー", MessageBoxButtons.OK)
        Finally
            proc.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on the Validated handler can attach to this text
    ''' box.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_college_school_val1 As System.Windows.Forms.TextBox
End Class
