' Recalculates and saves a child's elementary-school education cost plan for the selected family
' and pattern, and saves form edits to the data set when related controls lose focus. Most
' handlers push the pending edit into the bound row with Validate and EndEdit, then write every
' changed table with UpdateAll. The elementary-amount handler saves first, then reloads the stored
' rows, spreads the entered total over the six school years with yearly growth, and writes the
' per-year amounts and totals back through table adapters. It then hands the family and pattern
' selectors to cals for a follow-up calculation. Other buttons open a reference PDF or show Form8
' in detail mode.
Imports VB = Microsoft.VisualBasic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binding source for the arrd found table; the four arrd handlers below call EndEdit on it so
    ''' the current edit reaches the data set before it is saved.
    ''' </summary>
    Friend WithEvents Arrdfoundtbl2BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Shows the sum of the five school-stage amounts that the elementary recalculation computes.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_val_label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Entered elementary total; its Validated event runs the full recalculation.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_ele_school_val1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Binding source for the child education row, committed by the mno Leave handlers and the
    ''' elementary recalculation.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl3_1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Reloads that child education row by family number and pattern number when the recalculation
    ''' needs stored values.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl3_1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl3_1TableAdapter
    ''' <summary>
    ''' Shows the rounded sum of all growth-adjusted yearly amounts from the recalculation.
    ''' </summary>
    Friend WithEvents maininc_chi_edu_all_upval_label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' The order matters: Validate and EndEdit move the edit into the row before UpdateAll writes
    ''' it, and arrd_list_calcs then works on saved data.
    ''' </summary>
    Private Sub maininc_arrd_found_c1_aft_Validated(sender As System.Object, e As System.EventArgs) Handles maininc_arrd_found_c1_aft.Validated
        Me.Validate()
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        arrd_list_calcs()

    End Sub

    ''' <summary>
    ''' Same commit and save on leaving the control, without running arrd_list_calcs.
    ''' </summary>
    Private Sub maininc_arrd_found_c1_all_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_arrd_found_c1_all.Leave
        Me.Validate()
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_arrd_found_c2_combo_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_arrd_found_c2_combo.Leave
        Me.Validate()
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_arrd_found_c2_Validated(sender As System.Object, e As System.EventArgs) Handles maininc_arrd_found_c2.Validated
        Me.Validate()
        Me.Arrdfoundtbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Opens the reference PDF through its file association. The wait loop keeps this form
    ''' responding until that process ends.
    ''' </summary>
    Private Sub maininc_chi_edu_school_test_val_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_school_test_val_btn1.Click

        Dim i As New ProcessStartInfo

        '	Process クラスのインスタンス生成。
        Dim p As New Process

        Dim tasklist As New ArrayList  '配列を定義

        ' Path is apPath plus a fixed relative file; if the file cannot be opened, Start throws
        ' and the Catch below shows the message.
        Dim backFileName As String = apPath + "\report\教育費参考資料.pdf"

        Try
            '	普通はこんな感じ。
            With i
                .FileName = backFileName            '	プログラム名。
                .CreateNoWindow = False        '	ウィンドウを起動するか？
                'Trueにすれば起動しない
                .WindowStyle = ProcessWindowStyle.Normal        '	起動時のウィンドウスタイル。
            End With
            '	起動時情報を設定。
            p.StartInfo = i
            '	プロセスを起動する(true)か、判断する
            If p.Start() = True Then
                '	プロセス終了まで待機。
                Do Until p.WaitForExit(100)
                    ' WaitForExit(100) returns False while the viewer runs, so this pumps messages
                    ' every 100 ms; the click handler itself does not return until the viewer
                    ' closes, and other events, including this button, can run in the meantime.
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)

        End Try


    End Sub

    ''' <summary>
    ''' Each detail button passes the selected family and pattern with the fixed codes 1 and 3, the
    ''' same pair the elementary recalculation uses to query eme_chi_edu_tbl; ShowDialog blocks
    ''' until Form8 closes, and the numbers are converted to the text "1" and "3".
    ''' </summary>
    Private Sub maininc_chi_edu_kind_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_kind_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same setup as the handler above.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_ele_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_mid_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_mid_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_high_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_high_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    Private Sub maininc_chi_edu_college_val_det_btn1_Click(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_college_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 3
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub maininc_chi_edu_status_combo1_Leave(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' Saves the selected master code at once; the elementary code is later joined to "小学校" to look
    ''' up the edu_mst row.
    ''' </summary>
    Private Sub maininc_chi_edu_kind_school_mno1_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_kind_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_ele_school_mno1_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_ele_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_mid_school_mno1_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_mid_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
    Private Sub maininc_chi_edu_high_school_mno1_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_high_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub
    Private Sub maininc_chi_edu_college_mno1_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_college_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_study_mno1_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_study_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_area_mno1_Leave(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_area_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub maininc_chi_edu_kind_school_val1_Validated(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_kind_school_val1.Validated
    End Sub

    ''' <summary>
    ''' Splits the entered elementary total into amounts for six yearly slots, then applies compound
    ''' yearly growth to each slot by how many years away it is. Slot add5 is first grade and add0
    ''' is sixth grade. The results, and the totals over all stages, are saved and shown.
    ''' </summary>
    Private Sub maininc_chi_edu_ele_school_val1_Validated(sender As System.Object, e As System.EventArgs) Handles maininc_chi_edu_ele_school_val1.Validated

        Dim ele_kikan_val1 As Double
        Dim ele_kikan_val2 As Double

        Dim ele_kikan_add0 As Double
        Dim ele_kikan_add1 As Double
        Dim ele_kikan_add2 As Double
        Dim ele_kikan_add3 As Double
        Dim ele_kikan_add4 As Double
        Dim ele_kikan_add5 As Double

        Dim before_kikan_add0 As Double
        Dim before_kikan_add1 As Double
        Dim before_kikan_add2 As Double
        Dim before_kikan_add3 As Double
        Dim before_kikan_add4 As Double
        Dim before_kikan_add5 As Double

        Dim i As Integer
        Dim year_count As Double
        Dim all_val As Double
        Dim upall_val As Double
        Dim input_val As Double
        ' A non-numeric entry leaves input_val at 0, so every slot becomes 0.
        Double.TryParse(maininc_chi_edu_ele_school_val1.Text, input_val)

        Me.Eme_chi_edu_tbl3_1BindingSource.EndEdit()
        ' Saving first makes the reload below see the new amount and the current master codes.
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim dt10 As moneyDataSet.eme_chi_edu_tbl3_1DataTable
        dt10 = Eme_chi_edu_tbl3_1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)


        Dim dt5 As moneyDataSet.fam_pat_tblDataTable
        dt5 = Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        ' The base date is split on "/" and its parts are used as year, month and day; it must
        ' have three parts, and dt5 needs at least one row, as do dt61, dt4 and dt10.
        Dim umus5() As String = VB.Split(dt5(0).base_date, "/")

        Dim dt61 As moneyDataSet.increase_budget_pay_tblDataTable
        dt61 = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)

        Dim edu_up_per_val1 As Decimal
        ' Percent per year, so 2 means each later year is scaled by 1.02 once more.
        edu_up_per_val1 = dt61(0).education_up_per

        Dim dt4 As moneyDataSet.fam_stru_tblDataTable
        dt4 = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, dt10(0).child_edu_fs_no)

        Dim ele_val As String = "小学校" + dt10(0).ele_school_mno

        Dim dt6 As moneyDataSet.edu_mstDataTable
        dt6 = Edu_mstTableAdapter.GetData(ele_val)


        ' With no matching master row, nothing is computed, saved or shown.
        If dt6.Rows.Count > 0 Then

            If dt10(0).sch_status_mno = "小学校" Then
                If (dt10(0).sch_status_grade <> 1) Then
                    ' Already in elementary school past first grade: the total is spread evenly
                    ' over the remaining years, current year included, rounded up. With 600, a
                    ' school age of 6 and grade 4, that is 600 / 3 = 200 for each year.
                    ele_kikan_val1 = Math.Ceiling((input_val / (dt6(0).school_age - dt10(0).sch_status_grade + 1)))
                    ele_kikan_val2 = ele_kikan_val1

                Else
                    ' Weighted split: with first_year_money 150, next_year_money 100 and a school
                    ' age of 6, year_count is 650, ele_kikan_val1 is ceil(600*150/650) = 139 and
                    ' ele_kikan_val2 is ceil(600*100/650) = 93.
                    year_count = dt6(0).first_year_money + dt6(0).next_year_money * (dt6(0).school_age - 1)
                    ele_kikan_val1 = Math.Ceiling((input_val * dt6(0).first_year_money) / year_count)
                    ele_kikan_val2 = Math.Ceiling((input_val * dt6(0).next_year_money) / year_count)
                End If
            ElseIf dt10(0).sch_status_mno = "大学" Or dt10(0).sch_status_mno = "高校" Or dt10(0).sch_status_mno = "中学校" Then
                ' Past elementary school, so all elementary slots become 0.
                ele_kikan_val1 = 0
                ele_kikan_val2 = ele_kikan_val1
            Else
                ' Any other status, including empty and 幼稚園, uses the same weighted split as first
                ' grade.
                year_count = dt6(0).first_year_money + dt6(0).next_year_money * (dt6(0).school_age - 1)
                ele_kikan_val1 = Math.Ceiling((input_val * dt6(0).first_year_money) / year_count)
                ele_kikan_val2 = Math.Ceiling((input_val * dt6(0).next_year_money) / year_count)
            End If

            ' i is the number of years from the base year; the current grade gets exponent 0.
            i = 0


            '*******************************************************************         
            If dt10(0).sch_status_grade = 6 Then
                ele_kikan_add5 = 0
                before_kikan_add5 = 0
                ele_kikan_add4 = 0
                before_kikan_add4 = 0
                ele_kikan_add3 = 0
                before_kikan_add3 = 0
                ele_kikan_add2 = 0
                before_kikan_add2 = 0
                ele_kikan_add1 = 0
                before_kikan_add1 = 0
                i = i

                ele_kikan_add0 = ele_kikan_val2
                before_kikan_add0 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
            End If
            If dt10(0).sch_status_grade = 5 Then
                ele_kikan_add5 = 0
                before_kikan_add5 = 0
                ele_kikan_add4 = 0
                before_kikan_add4 = 0
                ele_kikan_add3 = 0
                before_kikan_add3 = 0
                ele_kikan_add2 = 0
                before_kikan_add2 = 0
                i = i
                ' With a rate of 2 and ele_kikan_val2 of 200, grade 5 gives before_kikan_add1 =
                ' 200 and before_kikan_add0 = 1.02 * 200 = 204.
                ele_kikan_add1 = ele_kikan_val2
                before_kikan_add1 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add0 = ele_kikan_val2
                before_kikan_add0 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2


            End If
            If dt10(0).sch_status_grade = 4 Then
                ele_kikan_add5 = 0
                before_kikan_add5 = 0
                ele_kikan_add4 = 0
                before_kikan_add4 = 0
                ele_kikan_add3 = 0
                before_kikan_add3 = 0
                i = i
                ele_kikan_add2 = ele_kikan_val2
                before_kikan_add2 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add1 = ele_kikan_val2
                before_kikan_add1 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add0 = ele_kikan_val2
                before_kikan_add0 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
            End If
            If dt10(0).sch_status_grade = 3 Then
                ele_kikan_add5 = 0
                before_kikan_add5 = 0
                ele_kikan_add4 = 0
                before_kikan_add4 = 0
                i = i
                ele_kikan_add3 = ele_kikan_val2
                before_kikan_add3 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add2 = ele_kikan_val2
                before_kikan_add2 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add1 = ele_kikan_val2
                before_kikan_add1 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add0 = ele_kikan_val2
                before_kikan_add0 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2

            End If
            If dt10(0).sch_status_grade = 2 Then
                ele_kikan_add5 = 0
                before_kikan_add5 = 0
                i = i
                ele_kikan_add4 = ele_kikan_val2
                before_kikan_add4 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add3 = ele_kikan_val2
                before_kikan_add3 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add2 = ele_kikan_val2
                before_kikan_add2 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add1 = ele_kikan_val2
                before_kikan_add1 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add0 = ele_kikan_val2
                before_kikan_add0 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
            End If
            If dt10(0).sch_status_grade = 1 Then
                i = i
                ' Only first grade puts the first-year amount ele_kikan_val1 into add5; the later
                ' grades use ele_kikan_val2 throughout.
                ele_kikan_add5 = ele_kikan_val1
                before_kikan_add5 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val1
                i = i + 1
                ele_kikan_add4 = ele_kikan_val2
                before_kikan_add4 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add3 = ele_kikan_val2
                before_kikan_add3 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add2 = ele_kikan_val2
                before_kikan_add2 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add1 = ele_kikan_val2
                before_kikan_add1 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add0 = ele_kikan_val2
                before_kikan_add0 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
            End If

            ' For a child not yet at elementary school, this block overwrites whatever a grade
            ' block set. Growth then starts at the number of years until entry instead of 0.
            If dt10(0).sch_status_mno = "" Or dt10(0).sch_status_mno = "幼稚園" Then
                Dim year_no As Double
                ' year_no is the base year minus the birth year, plus one when the birthday falls
                ' on or before April 1 (month below 4, or month 4 and day 1). The strings are
                ' converted to numbers for the arithmetic and the comparisons, and And binds
                ' tighter than Or. With no birthday, year_no starts at 0.
                If (dt4(0).Isfam_birthdayNull = False) Then

                    Dim fam_birthday As String = dt4(0).fam_birthday
                    Dim umus2() As String = VB.Split(fam_birthday, "/")
                    year_no = umus5(0) - umus2(0)
                    If (umus2(1) = 4 And umus2(2) = 1 Or (umus2(1) < 4)) Then
                        year_no = year_no + 1
                    End If
                End If

                ' One year is taken off when the base date itself falls on or before April 1.
                If (umus5(1) = 4 And umus5(2) = 1 Or (umus5(1) < 4)) Then
                    year_no = year_no - 1
                End If


                ''*****************************************************
                Dim kikan_no As Integer
                ' Years until first grade: a year_no of 4 gives kikan_no 3, so the first-year slot
                ' grows by (1 + rate/100)^3 and each later slot by one more power.
                kikan_no = 7 - year_no
                i = kikan_no
                ele_kikan_add5 = ele_kikan_val1
                before_kikan_add5 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val1
                i = i + 1
                ele_kikan_add4 = ele_kikan_val2
                before_kikan_add4 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add3 = ele_kikan_val2
                before_kikan_add3 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add2 = ele_kikan_val2
                before_kikan_add2 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add1 = ele_kikan_val2
                before_kikan_add1 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2
                i = i + 1
                ele_kikan_add0 = ele_kikan_val2
                before_kikan_add0 = (1 + (edu_up_per_val1 / 100)) ^ i * ele_kikan_val2

            End If

            ' Writes the six base amounts and the six growth-adjusted amounts to the
            ' eme_chi_edu_tbl row matched by family, pattern, emergency_pat_no and child_edu_no.
            Eme_chi_edu_tblTableAdapter.ele_val_up(ele_kikan_add5, ele_kikan_add4, ele_kikan_add3, ele_kikan_add2, ele_kikan_add1, ele_kikan_add0, before_kikan_add5, before_kikan_add4, before_kikan_add3, before_kikan_add2, before_kikan_add1, before_kikan_add0, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt10(0).emergency_pat_no, dt10(0).child_edu_no)

            Dim d3 As moneyDataSet.eme_chi_edu_tblDataTable

            ' Reads back every row for this family and pattern with the fixed codes 1 and 3, so
            ' the totals include the value just saved.
            d3 = Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, 3)

            Dim d4 As Integer

            If d3.Rows.Count > 0 Then
                ' Each pass replaces both totals, so what follows uses the sums of the last row
                ' returned; with no rows both stay 0.
                For d4 = 0 To d3.Rows.Count - 1
                    all_val = d3(d4).kind_school_val + d3(d4).ele_school_val + d3(d4).mid_school_val + d3(d4).high_school_val + d3(d4).univ_school_val
                    ' The 24 growth-adjusted yearly values are summed and rounded to a whole
                    ' number, halves away from zero, so 1234.5 becomes 1235.
                    upall_val = Math.Round(d3(d4).kind1_upval + d3(d4).kind2_upval + d3(d4).kind3_upval + d3(d4).kind4_upval + d3(d4).kind5_upval + d3(d4).kind6_upval + d3(d4).ele1_upval + d3(d4).ele2_upval + d3(d4).ele3_upval + d3(d4).ele4_upval + d3(d4).ele5_upval + d3(d4).ele6_upval + d3(d4).mid1_upval + d3(d4).mid2_upval + d3(d4).mid3_upval + d3(d4).high1_upval + d3(d4).high2_upval + d3(d4).high3_upval + d3(d4).uni1_upval + d3(d4).uni2_upval + d3(d4).uni3_upval + d3(d4).uni4_upval + d3(d4).uni5_upval + d3(d4).uni6_upval, 0, MidpointRounding.AwayFromZero)

                Next
            End If

            ' The Double totals are converted implicitly to label text.
            maininc_chi_edu_all_val_label1.Text = all_val
            maininc_chi_edu_all_upval_label1.Text = upall_val

            ' Both totals are stored on the same child row that received the yearly amounts.
            Eme_chi_edu_tblTableAdapter.all_val_up(all_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt10(0).emergency_pat_no, dt10(0).child_edu_no)
            Eme_chi_edu_tblTableAdapter.upall_val_up(upall_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, dt10(0).emergency_pat_no, dt10(0).child_edu_no)

            ' cals is given the current selector controls before maininc_chi_edu_all_cal runs with
            ' this form.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.maininc_chi_edu_all_cal(Me)
        End If
    End Sub

End Class
