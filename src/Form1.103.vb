' Spreads a child's total university cost over the years of study, and opens an education cost
' reference PDF. When the college cost box is validated, the pending edit is saved. The handler
' then loads the child's plan row, the plan's base date, the education growth rate and the
' matching school master row. It splits the total into a first-year amount and a later-year
' amount, and gives each study year from uni1 to uni6 a plain value and an inflated value. These
' twelve values are written back; the overall totals are reread, shown and stored, and the shared
' calculation object recomputes from them. The seven button handlers each launch the same PDF and
' wait for its viewer to exit.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System
Imports System.Diagnostics
Imports System.Drawing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the total university cost to be spread; its Validated event drives the whole
    ''' recalculation below.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_college_school_val1 As System.Windows.Forms.TextBox

#Region "教育費"
    ''' <summary>
    ''' Runs when the box loses focus with accepted input. Every query is keyed by the integers in
    ''' plan_sel_family_no and sel_fami_pat_no, so CInt throws if either holds non-numeric text.
    ''' </summary>
    Private Sub subinc_chi_edu_college_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_school_val1.Validated
        Dim dayear As Double
        Dim otheryear As Double
        Dim almoney As Double
        Dim sno As Integer
        Dim all_total_val As Double
        Dim all_total_upval As Double

        ' Commits the bound row and saves all dataset changes first, so the GetData calls below
        ' read the current school type, grade and area rather than previously stored ones.
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim college_total As Double
        ' TryParse leaves college_total at 0 for blank or non-numeric text, so every yearly value
        ' then becomes 0 instead of raising an error.
        Double.TryParse(subinc_chi_edu_college_school_val1.Text, college_total)

        ' Each typed table indexed with (0) below must return at least one row; an empty result
        ' throws before anything is written.
        Dim eme_chi_edu_table As moneyDataSet.eme_chi_edu_tbl4_1DataTable = _
            Me.Eme_chi_edu_tbl4_1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim fam_pat_table As moneyDataSet.fam_pat_tblDataTable = _
            Me.Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' base_date is split on "/" into year, month and day strings; the pre-university branch
        ' compares and subtracts these parts as numbers.
        Dim basedate() As String = Split(fam_pat_table(0).base_date, "/")
        Dim incincrease_budget_pay_table As moneyDataSet.increase_budget_pay_tblDataTable = _
      Me.Increase_budget_pay_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        ' Yearly growth of education cost in percent; for example, 2 gives a factor of 1.02 per
        ' year.
        Dim edu_up_per As Decimal = incincrease_budget_pay_table(0).education_up_per

        ' Finds the child's own family-structure row through child_edu_fs_no; only its birthday is
        ' used below.
        Dim fam_table As moneyDataSet.fam_stru_tblDataTable = _
            Me.Fam_stru_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text), eme_chi_edu_table(0).child_edu_fs_no)

        ' The master key is "大学" followed by the college type. A private college with a non-empty
        ' study field also gets that field appended, so each field can match its own master row.
        Dim key_str As String
        If eme_chi_edu_table(0).collenge_mno = "国立" Then
            key_str = "大学" & eme_chi_edu_table(0).collenge_mno
        ElseIf eme_chi_edu_table(0).collenge_mno = "私立" And eme_chi_edu_table(0).study_mno <> "" Then
            key_str = "大学" & eme_chi_edu_table(0).collenge_mno & eme_chi_edu_table(0).study_mno
        Else
            key_str = "大学" & eme_chi_edu_table(0).collenge_mno
        End If

        ' The master row supplies school_age (years of study), first_year_money, next_year_money
        ' and send_money, all used in the split.
        Dim edu_table As moneyDataSet.edu_mstDataTable = _
            Me.Edu_mstTableAdapter.GetData(key_str)

        Dim uni1_val As Double
        Dim uni2_val As Double
        Dim uni3_val As Double
        Dim uni4_val As Double
        Dim uni5_val As Double
        Dim uni6_val As Double
        Dim uni1_upval As Double
        Dim uni2_upval As Double
        Dim uni3_upval As Double
        Dim uni4_upval As Double
        Dim uni5_upval As Double
        Dim uni6_upval As Double

        ' If no master row matches the key, the handler writes nothing, and the labels keep their
        ' previous text.
        If edu_table.Rows.Count > 0 Then
            ' For 社会人 both yearly amounts are 0, so every plain value and every inflated value
            ' below becomes 0.
            If eme_chi_edu_table(0).collenge_mno = "社会人" Then
                dayear = 0
                otheryear = dayear
            Else


                If eme_chi_edu_table(0).sch_status_mno = "大学" Then
                    ' Past the first year, the total is divided evenly over the remaining years.
                    ' For example, total 2,000,000, school_age 4 and grade 2 give 3 years, so
                    ' Ceiling(666,666.67) = 666,667 for each year. If grade exceeds school_age,
                    ' both amounts stay 0.
                    If eme_chi_edu_table(0).sch_status_grade <> 1 Then
                        If edu_table(0).school_age >= eme_chi_edu_table(0).sch_status_grade Then
                            dayear = Math.Ceiling(college_total / (edu_table(0).school_age - eme_chi_edu_table(0).sch_status_grade + 1))
                            otheryear = dayear
                        End If
                    Else
                        ' For a first-year student, the total is shared in proportion to the
                        ' master's yearly costs. With 仕送り, send_money is added to every year. For
                        ' example, first 1,000,000, next 800,000, send 600,000 and school_age 4
                        ' give almoney = 1,600,000 + 1,400,000 × 3 = 5,800,000.
                        If eme_chi_edu_table(0).area_mno = "仕送り" Then
                            almoney = edu_table(0).first_year_money + edu_table(0).send_money + (edu_table(0).next_year_money + edu_table(0).send_money) * (edu_table(0).school_age - 1)
                            dayear = Math.Ceiling(college_total * (edu_table(0).first_year_money + edu_table(0).send_money) / almoney)
                            otheryear = Math.Ceiling(college_total * (edu_table(0).next_year_money + edu_table(0).send_money) / almoney)
                        Else
                            ' Without the allowance, first 1,000,000, next 800,000 and school_age
                            ' 4 give almoney 3,400,000. A total of 3,400,000 then yields dayear
                            ' 1,000,000 and otheryear 800,000. Ceiling rounds each year up, so the
                            ' yearly amounts can add up to slightly more than the total.
                            almoney = edu_table(0).first_year_money + edu_table(0).next_year_money * (edu_table(0).school_age - 1)
                            dayear = Math.Ceiling(college_total * CDbl(edu_table(0).first_year_money) / almoney)
                            otheryear = Math.Ceiling(college_total * CDbl(edu_table(0).next_year_money) / almoney)
                        End If
                    End If
                Else
                    ' A child not yet at university gets the same proportional split as a
                    ' first-year student, with the same optional allowance.
                    If eme_chi_edu_table(0).area_mno = "仕送り" Then
                        almoney = edu_table(0).first_year_money + edu_table(0).send_money + (edu_table(0).next_year_money + edu_table(0).send_money) * (edu_table(0).school_age - 1)
                        dayear = Math.Ceiling(college_total * (edu_table(0).first_year_money + edu_table(0).send_money) / almoney)
                        otheryear = Math.Ceiling(college_total * (edu_table(0).next_year_money + edu_table(0).send_money) / almoney)
                    Else
                        almoney = edu_table(0).first_year_money + edu_table(0).next_year_money * (edu_table(0).school_age - 1)
                        dayear = Math.Ceiling(college_total * edu_table(0).first_year_money / almoney)
                        otheryear = Math.Ceiling(college_total * edu_table(0).next_year_money / almoney)
                    End If
                End If
            End If

            ' sno counts years from the first year being filled. Each inflated value is the yearly
            ' amount times (1 + edu_up_per / 100) ^ sno, which the ^ operator evaluates as Double.
            sno = 0

            ' Each grade block zeroes the years already finished and fills the current and later
            ' years, starting sno at 0 for the current grade. uni3, uni4 and the uni5 to uni6 pair
            ' are filled only once school_age reaches 3, 4 and 6 respectively.
            If eme_chi_edu_table(0).sch_status_grade = 6 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_table(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If edu_table(0).school_age >= 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If edu_table(0).school_age >= 6 Then
                    uni5_val = 0
                    uni5_upval = 0
                    sno = sno
                    uni6_val = otheryear
                    ' With sno 0 there is no growth, so uni6_upval equals otheryear.
                    uni6_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
            End If

            If eme_chi_edu_table(0).sch_status_grade = 5 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_table(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If edu_table(0).school_age >= 4 Then
                    uni4_val = 0
                    uni4_upval = 0
                End If
                If edu_table(0).school_age >= 6 Then
                    sno = sno
                    uni5_val = otheryear
                    ' The current year takes sno 0 and the following year sno 1, so only the later
                    ' year is inflated.
                    uni5_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                    sno = sno + 1
                    uni6_val = otheryear
                    uni6_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
            End If

            ' For example, grade 4, school_age 6, otheryear 1,000,000 and edu_up_per 2 give
            ' uni4_upval 1,000,000, uni5_upval 1,020,000 and uni6_upval 1,040,400.
            If eme_chi_edu_table(0).sch_status_grade = 4 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_table(0).school_age >= 3 Then
                    uni3_val = 0
                    uni3_upval = 0
                End If
                If edu_table(0).school_age >= 4 Then
                    sno = sno
                    uni4_val = otheryear
                    uni4_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 6 Then
                    sno = sno + 1
                    uni5_val = otheryear
                    uni5_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                    sno = sno + 1
                    uni6_val = otheryear
                    uni6_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
            End If

            If eme_chi_edu_table(0).sch_status_grade = 3 Then
                uni1_val = 0
                uni1_upval = 0
                uni2_val = 0
                uni2_upval = 0
                If edu_table(0).school_age >= 3 Then
                    sno = sno
                    uni3_val = otheryear
                    uni3_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 4 Then
                    sno = sno + 1
                    uni4_val = otheryear
                    uni4_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 6 Then
                    sno = sno + 1
                    uni5_val = otheryear
                    uni5_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                    sno = sno + 1
                    uni6_val = otheryear
                    uni6_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
            End If

            ' From grade 2 on, uni1 is zeroed, and every filled year uses otheryear.
            If eme_chi_edu_table(0).sch_status_grade = 2 Then
                uni1_val = 0
                uni1_upval = 0
                sno = sno
                uni2_val = otheryear
                uni2_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                If edu_table(0).school_age >= 3 Then
                    sno = sno + 1
                    uni3_val = otheryear
                    uni3_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 4 Then
                    sno = sno + 1
                    uni4_val = otheryear
                    uni4_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 6 Then
                    sno = sno + 1
                    uni5_val = otheryear
                    uni5_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                    sno = sno + 1
                    uni6_val = otheryear
                    uni6_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
            End If

            ' Only the grade 1 block uses dayear, for uni1. A grade of 0 or above 6 matches no
            ' block, leaving all twelve values 0 unless the next block applies.
            If eme_chi_edu_table(0).sch_status_grade = 1 Then
                sno = sno
                uni1_val = dayear
                uni1_upval = (1 + edu_up_per / 100) ^ sno * dayear
                sno = sno + 1
                uni2_val = otheryear
                uni2_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                If edu_table(0).school_age >= 3 Then
                    sno = sno + 1
                    uni3_val = otheryear
                    uni3_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 4 Then
                    sno = sno + 1
                    uni4_val = otheryear
                    uni4_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 6 Then
                    sno = sno + 1
                    uni5_val = otheryear
                    uni5_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                    sno = sno + 1
                    uni6_val = otheryear
                    uni6_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
            End If

            ' This block runs after the grade blocks, so for a child not yet at university its
            ' values replace any set above. Here sno starts at the number of years until
            ' university entry rather than at 0.
            If eme_chi_edu_table(0).sch_status_mno = "" Or eme_chi_edu_table(0).sch_status_mno = "幼稚園" Or eme_chi_edu_table(0).sch_status_mno = "小学校" Or eme_chi_edu_table(0).sch_status_mno = "中学校" Or eme_chi_edu_table(0).sch_status_mno = "高校" Then
                Dim intyear As Double
                Dim fam_birthday_str() As String
                Dim age As Integer
                ' With no birthday, intyear starts at 0 and may drop to -1 below, so sno begins at
                ' 19 or 20.
                If Not fam_table(0).Isfam_birthdayNull Then
                    Dim fam_birthday As String = fam_table(0).fam_birthday
                    fam_birthday_str = Split(fam_birthday, "/")
                    ' The year strings are converted to numbers for the subtraction.
                    intyear = basedate(0) - fam_birthday_str(0)
                    ' And binds tighter than Or: a birthday on April 1, or in any month before
                    ' April, adds one to intyear.
                    If fam_birthday_str(1) = 4 And fam_birthday_str(2) = 1 Or fam_birthday_str(1) < 4 Then
                        intyear = intyear + 1
                    End If
                End If
                ' The same April 1 test on the base date subtracts one, so both dates are measured
                ' against the same April boundary.
                If basedate(1) = 4 And basedate(2) = 1 Or basedate(1) < 4 Then
                    intyear = intyear - 1
                End If

                ' age is the offset of the first university year. For example, a year difference
                ' of 10, birth month 6 and base month 5 give intyear 10 and sno 9, so at 2%
                ' uni1_upval = dayear × 1.02^9.
                age = 19 - intyear
                sno = age
                uni1_val = dayear
                uni1_upval = (1 + edu_up_per / 100) ^ sno * dayear
                sno = sno + 1
                uni2_val = otheryear
                uni2_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                If edu_table(0).school_age >= 3 Then
                    sno = sno + 1
                    uni3_val = otheryear
                    uni3_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 4 Then
                    sno = sno + 1
                    uni4_val = otheryear
                    uni4_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
                If edu_table(0).school_age >= 6 Then
                    sno = sno + 1
                    uni5_val = otheryear
                    uni5_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                    sno = sno + 1
                    uni6_val = otheryear
                    uni6_upval = (1 + edu_up_per / 100) ^ sno * otheryear
                End If
            End If

            ' Writes the six plain and six inflated yearly values into the child's row, identified
            ' by family, pattern, emergency pattern and child number.
            Me.Eme_chi_edu_tblTableAdapter.uni_val_up(uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val _
                                            , uni1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval _
                                            , CInt(plan_sel_family_no.Text()), _
                                            CInt(sel_fami_pat_no.Text), eme_chi_edu_table(0).emergency_pat_no, eme_chi_edu_table(0).child_edu_no)

            ' Rereads rows for this family and pattern with the fixed arguments 1 and 4. Because
            ' this comes after the write above, the sums include the new university values.
            Dim eme_chi_edu_upvalue_table As moneyDataSet.eme_chi_edu_tblDataTable = _
                    Me.Eme_chi_edu_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text()), CInt(sel_fami_pat_no.Text), 1, 4)

            If eme_chi_edu_upvalue_table.Rows.Count > 0 Then
                ' Each pass assigns the totals instead of adding to them, so the values kept come
                ' from the last row returned.
                For nyear As Integer = 0 To eme_chi_edu_upvalue_table.Rows.Count - 1
                    all_total_val = eme_chi_edu_upvalue_table(nyear).kind_school_val + eme_chi_edu_upvalue_table(nyear).ele_school_val + eme_chi_edu_upvalue_table(nyear).mid_school_val + eme_chi_edu_upvalue_table(nyear).high_school_val + eme_chi_edu_upvalue_table(nyear).univ_school_val
                    ' The plain total adds the five per-stage values. The inflated total adds all
                    ' 24 yearly inflated columns, from kindergarten to university, and rounds to a
                    ' whole number with .5 going away from zero.
                    all_total_upval = Math.Round(eme_chi_edu_upvalue_table(nyear).kind1_upval + eme_chi_edu_upvalue_table(nyear).kind2_upval + eme_chi_edu_upvalue_table(nyear).kind3_upval + eme_chi_edu_upvalue_table(nyear).kind4_upval + eme_chi_edu_upvalue_table(nyear).kind5_upval + eme_chi_edu_upvalue_table(nyear).kind6_upval _
                        + eme_chi_edu_upvalue_table(nyear).ele1_upval + eme_chi_edu_upvalue_table(nyear).ele2_upval + eme_chi_edu_upvalue_table(nyear).ele3_upval + eme_chi_edu_upvalue_table(nyear).ele4_upval + eme_chi_edu_upvalue_table(nyear).ele5_upval + eme_chi_edu_upvalue_table(nyear).ele6_upval _
                        + eme_chi_edu_upvalue_table(nyear).mid1_upval + eme_chi_edu_upvalue_table(nyear).mid2_upval + eme_chi_edu_upvalue_table(nyear).mid3_upval _
                        + eme_chi_edu_upvalue_table(nyear).high1_upval + eme_chi_edu_upvalue_table(nyear).high2_upval + eme_chi_edu_upvalue_table(nyear).high3_upval _
                        + eme_chi_edu_upvalue_table(nyear).uni1_upval + eme_chi_edu_upvalue_table(nyear).uni2_upval + eme_chi_edu_upvalue_table(nyear).uni3_upval + eme_chi_edu_upvalue_table(nyear).uni4_upval + eme_chi_edu_upvalue_table(nyear).uni5_upval + eme_chi_edu_upvalue_table(nyear).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If

            ' If the reread returns no rows, both totals are 0 and the labels show 0.
            subinc_chi_edu_all_val_label1.Text = all_total_val
            subinc_chi_edu_all_upval_label1.Text = all_total_upval

            ' The plain and inflated totals are stored by two separate updates on the same child
            ' row.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(all_total_val, CInt(plan_sel_family_no.Text()), CInt(sel_fami_pat_no.Text), eme_chi_edu_table(0).emergency_pat_no, eme_chi_edu_table(0).child_edu_no)

            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(all_total_upval, CInt(plan_sel_family_no.Text()), CInt(sel_fami_pat_no.Text), eme_chi_edu_table(0).emergency_pat_no, eme_chi_edu_table(0).child_edu_no)
            ' The calculation object receives the selector controls themselves, so it reads the
            ' same family and pattern numbers used here; assign them before calling
            ' subinc_chi_edu_all_cal.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.subinc_chi_edu_all_cal(Me)
        End If
    End Sub

    ''' <summary>
    ''' Opens the education cost reference PDF in the application folder's report directory, and
    ''' waits until the viewer exits.
    ''' </summary>
    Private Sub subinc_chi_edu_school_test_val_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_school_test_val_btn2.Click
        Dim psi As New ProcessStartInfo()
        Dim myProcess As New Process()

        Dim argList As New ArrayList()

        ' The path is apPath with the report subfolder and file name appended.
        Dim args As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With psi
                .FileName = args
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            ' UseShellExecute is left at its default of true, so the PDF opens in the viewer
            ' associated with .pdf. The wait loop runs DoEvents, so the form keeps responding
            ' until that viewer closes.
            myProcess.StartInfo = psi
            '起動します
            If myProcess.Start() Then
                'プロセスの終了を待機します
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                ' Start returns False when no new process was started, and this message is shown
                ' in that case.
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e2 As Exception
            ' A missing file or no .pdf association raises Win32Exception, caught here as well.
            MessageBox.Show(e2.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same action as the handler above; every reference button opens the same file.
    ''' </summary>
    Private Sub subinc_chi_edu_school_test_val_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_school_test_val_btn3.Click


        Dim psi As New ProcessStartInfo()
        Dim myProcess As New Process()

        Dim argList As New ArrayList()

        ' Same file path as the other reference buttons.
        Dim args As String = apPath & "\report\教育費参考資料.pdf"

        Try
            With psi
                .FileName = args
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = psi
            '起動します
            If myProcess.Start() Then
                'プロセスの終了を待機します
                Do Until myProcess.WaitForExit(100)
                    ' During this wait DoEvents also processes clicks, so pressing another
                    ' reference button starts a second viewer and a nested wait inside this one.
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e2 As Exception
            ' Any failure to launch, such as a missing file, is shown as its exception message.
            MessageBox.Show(e2.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Same reference PDF again, launched and awaited in the same way.
    ''' </summary>
    Private Sub subinc_chi_edu_school_test_val_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_school_test_val_btn4.Click


        Dim psi As New ProcessStartInfo()
        Dim myProcess As New Process()

        Dim argList As New ArrayList()

        Dim args As String = apPath & "\report\教育費参考資料.pdf"

        Try
            With psi
                .FileName = args
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = psi
            '起動します
            If myProcess.Start() Then
                'プロセスの終了を待機します
                Do Until myProcess.WaitForExit(100)
                    ' The handler does not return until the viewer process exits.
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e2 As Exception
            MessageBox.Show(e2.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Another entry point to the same reference PDF.
    ''' </summary>
    Private Sub subinc_chi_edu_school_test_val_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_school_test_val_btn5.Click

        Dim psi As New ProcessStartInfo()
        Dim myProcess As New Process()

        Dim argList As New ArrayList()

        Dim args As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With psi
                .FileName = args
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = psi
            '起動します
            If myProcess.Start() Then
                'プロセスの終了を待機します
                Do Until myProcess.WaitForExit(100)
                    ' Polls every 100 ms so window messages keep being handled while the viewer is
                    ' open.
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e2 As Exception
            MessageBox.Show(e2.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the same PDF, with the same wait and error messages.
    ''' </summary>
    Private Sub subinc_chi_edu_school_test_val_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_school_test_val_btn6.Click

        Dim psi As New ProcessStartInfo()
        Dim myProcess As New Process()

        Dim argList As New ArrayList()

        Dim args As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With psi
                .FileName = args
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = psi
            '起動します
            If myProcess.Start() Then
                'プロセスの終了を待機します
                Do Until myProcess.WaitForExit(100)
                    ' The wait ends only when the launched viewer process exits.
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e2 As Exception
            MessageBox.Show(e2.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Same reference PDF launch as the other buttons.
    ''' </summary>
    Private Sub subinc_chi_edu_school_test_val_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_school_test_val_btn7.Click

        Dim psi As New ProcessStartInfo()
        Dim myProcess As New Process()

        Dim argList As New ArrayList()

        Dim args As String = apPath & "\report\教育費参考資料.pdf"
        Try
            With psi
                .FileName = args
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = psi
            '起動します
            If myProcess.Start() Then
                'プロセスの終了を待機します
                Do Until myProcess.WaitForExit(100)
                    ' Control returns here between the 100 ms polls, letting other events run.
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e2 As Exception
            MessageBox.Show(e2.Message, "エラー", MessageBoxButtons.OK)
        End Try


    End Sub

    ''' <summary>
    ''' Last of the reference buttons; it opens the same PDF with the same wait.
    ''' </summary>
    Private Sub subinc_chi_edu_school_test_val_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_school_test_val_btn8.Click

        Dim psi As New ProcessStartInfo()
        Dim myProcess As New Process()

        Dim argList As New ArrayList()

        Dim args As String = apPath & "\report\教育費参考資料.pdf"

        Try
            With psi
                .FileName = args
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            myProcess.StartInfo = psi
            '起動します
            If myProcess.Start() Then
                'プロセスの終了を待機します
                Do Until myProcess.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                ' Shown only when Start reports that no new process was started.
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch e2 As Exception
            MessageBox.Show(e2.Message, "エラー", MessageBoxButtons.OK)
        End Try


    End Sub
#End Region

End Class
