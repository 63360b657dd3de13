' Handles events on part of the main form that keep a household money plan's child-education data
' and related data in step with the database. Most handlers follow one pattern: validate the
' focused control, end the binding source's pending edit, then save every changed table of
' MoneyDataSet through TableAdapterManager. Detail buttons copy the selected family and pattern
' numbers into Form8 and show it modally, and one button opens a reference PDF and waits until its
' viewer closes. When the elementary-school total is validated, that total is spread over six
' school years, each year is raised by the plan's education rise rate, and the results are written
' back. The child's totals are then recomputed, shown, stored and handed to cals.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Security.AccessControl
Imports System.Data.SqlServerCe

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binding source that the four arrd handlers commit before each save, so edits in those
    ''' controls reach the data set.
    ''' </summary>
    Friend WithEvents Arrdfoundtbl3BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Shows the plain education total after each recompute by the elementary handler.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_val_label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Elementary-school total entered by the user; its Validated event runs the redistribution
    ''' below, and text that is not a number counts as 0.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_ele_school_val1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Binding source for the child-education row, committed by the education Leave handlers and by
    ''' the elementary Validated handler before each save.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Reloads the child-education row for the selected family and pattern; the elementary handler
    ''' reads only its first row.
    ''' </summary>
    Friend WithEvents Eme_chi_edu_tbl4_1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_chi_edu_tbl4_1TableAdapter
    ''' <summary>
    ''' Shows the rise-adjusted total, rounded to a whole unit with halves away from zero.
    ''' </summary>
    Friend WithEvents subinc_chi_edu_all_upval_label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Saves the arrd data when this control has validated, then recalculates the arrd list.
    ''' </summary>
    Private Sub subinc_arrd_found_c1_aft_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_c1_aft.Validated
        ' Validate pushes the focused control's value into its bound column, and EndEdit then
        ' commits the pending row edit so that UpdateAll sees the row as changed. If either step
        ' is skipped, the last edit can be left unsaved.
        Me.Validate()
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        ' Runs only after the edit is committed and the data set is saved.
        arrd_list_calcs2()


    End Sub

    ''' <summary>
    ''' Same commit-and-save sequence without recalculation, run each time focus leaves this
    ''' control, even when nothing changed.
    ''' </summary>
    Private Sub subinc_arrd_found_c1_all_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_c1_all.Leave

        Me.Validate()
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' Same commit-and-save sequence, run when focus leaves the combo box.
    ''' </summary>
    Private Sub subinc_arrd_found_c2_combo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_c2_combo.Leave

        Me.Validate()
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

    End Sub

    ''' <summary>
    ''' Validated counterpart of the combo handler above; it saves but does not recalculate.
    ''' </summary>
    Private Sub subinc_arrd_found_c2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_arrd_found_c2.Validated
        Me.Validate()
        Me.Arrdfoundtbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)


    End Sub

    ''' <summary>
    ''' Opens the education-cost reference PDF under apPath with its associated program and blocks
    ''' this handler until that program exits.
    ''' </summary>
    Private Sub subinc_chi_edu_school_test_val_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_school_test_val_btn1.Click

        Dim psi As New ProcessStartInfo
        Dim p As New Process

        Dim msgs As New ArrayList

        ' The file must exist at this path under apPath; otherwise Start raises an exception,
        ' which the Catch below shows.
        Dim pdfFile = apPath + "\report\教育費参考資料.pdf"

        Try
            '「プロセスを新規作成する」場合は、
            'プロパティのStartInfoにProcessStartInfoオブジェクトを設定する
            With psi
                '起動するファイルのパスを指定する
                .FileName = pdfFile
                .CreateNoWindow = False
                'ウィンドウスタイルは通常
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            p.StartInfo = psi

            ' The loop waits for the viewer to close while DoEvents keeps this screen responding.
            ' Start returns False when no new process was started.
            If p.Start Then
                'プロセスの終了を待つ場合
                Do Until p.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop

            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If

        Catch exp As System.Exception
            ' Any failure, such as a missing file or no associated viewer, is shown as a message
            ' and does not escape the click handler.
            MessageBox.Show(exp.Message, "エラー", MessageBoxButtons.OK)
        End Try


    End Sub

    ''' <summary>
    ''' Opens Form8 for the selected family and pattern; ShowDialog blocks until the user closes it.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_val_det_btn1.Click

        ' Form8's fields are set before ShowDialog, so they are already in place when the dialog
        ' opens.
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text


        ' The integers become the strings "1" and "4" when assigned to Text. Every detail button
        ' in this file passes this same pair, and the elementary handler queries rows with the
        ' same 1 and 4.
        Form8.edu_type.Text = 1
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same Form8 setup as the button handler above: the same family and pattern fields and the
    ''' same 1 and 4.
    ''' </summary>
    Private Sub subinc_chi_edu_ele_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text


        Form8.edu_type.Text = 1
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    Private Sub subinc_chi_edu_mid_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text


        Form8.edu_type.Text = 1
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    Private Sub subinc_chi_edu_high_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text


        Form8.edu_type.Text = 1
        Form8.status_type.Text = 4
        Form8.ShowDialog()

    End Sub

    Private Sub subinc_chi_edu_college_val_det_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_val_det_btn1.Click
        Form8.family_no_text.Text = plan_sel_family_no.Text
        Form8.fami_pat_no_text.Text = sel_fami_pat_no.Text


        Form8.edu_type.Text = 1
        Form8.status_type.Text = 4
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Commits the child-education row and saves the data set, in the same way as the Leave
    ''' handlers below.
    ''' </summary>
    Private Sub subinc_chi_edu_status_combo1_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Each of these Leave handlers commits the child-education row and saves the data set; none
    ''' recomputes the per-year values, which only the elementary total's Validated handler does.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_ele_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_mid_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_mid_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_high_school_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_high_school_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_college_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_college_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_study_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_study_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub subinc_chi_edu_area_mno1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_area_mno1.Leave
        Me.Validate()
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Empty, so validating this total causes no save and no recalculation.
    ''' </summary>
    Private Sub subinc_chi_edu_kind_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_kind_school_val1.Validated

    End Sub

    ''' <summary>
    ''' Rebuilds the six elementary-year costs for the selected child from the entered total, then
    ''' stores and shows the child's education totals.
    ''' </summary>
    Private Sub subinc_chi_edu_ele_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles subinc_chi_edu_ele_school_val1.Validated
        ' No Me.Validate here, because Validated fires after this control's value has already
        ' passed validation and been written to its binding.
        Me.Eme_chi_edu_tbl4_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim ele_total As Double
        ' TryParse leaves ele_total at 0 for empty or non-numeric text, so every year then becomes
        ' 0.
        Double.TryParse(subinc_chi_edu_ele_school_val1.Text, ele_total)
        ' Each lookup in this handler reads row 0, so the selected family and pattern must have a
        ' row in each of these tables.
        Dim cap_data = Me.Eme_chi_edu_tbl4_1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        Dim patdtb = Me.Fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date is read as year/month/day text split on "/"; the parts are converted
        ' implicitly when used in arithmetic and comparisons.
        Dim buaf_date As String = patdtb(0).base_date
        Dim splbuafdate = Split(buaf_date, "/")
        Dim inetab = Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage: 2 means a factor of 1.02 per year.
        Dim rise_rate As Decimal = inetab(0).education_up_per

        ' The child's own family-structure row, found through child_edu_fs_no, supplies the
        ' birthday used when the child is not yet at school.
        Dim famstdtb = Fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, cap_data(0).child_edu_fs_no)
        ' The master key is "小学校" joined with the chosen school type; when no master row matches,
        ' the whole recalculation is skipped.
        Dim eskiname = "小学校" + cap_data(0).ele_school_mno
        Dim eskidtb = Me.Edu_mstTableAdapter.GetData(eskiname)

        If eskidtb.Rows.Count > 0 Then
            Dim first_val, next_val As Double
            If cap_data(0).sch_status_mno = "小学校" Then
                ' Partway through elementary school, the total is spread evenly over the remaining
                ' years, counting the current one.
                If cap_data(0).sch_status_grade <> 1 Then
                    ' With school_age 6 and grade 4 there are 3 years left, so a total of 300000
                    ' becomes 100000 per year; Ceiling rounds each share up, so the shares can add
                    ' up to more than the total.
                    Dim first_ele_val = eskidtb(0).school_age - cap_data(0).sch_status_grade + 1
                    first_val = Math.Ceiling(ele_total / first_ele_val)
                    next_val = first_val
                Else
                    ' From grade 1, the total is split by the master's yearly weights. With
                    ' first_year_money 150000, next_year_money 100000 and school_age 6, ratio_val
                    ' is 650000, so a total of 1300000 gives 300000 for year one and 200000 for
                    ' each later year.
                    Dim ratio_val As Double = eskidtb(0).first_year_money + eskidtb(0).next_year_money * (eskidtb(0).school_age - 1)
                    first_val = Math.Ceiling(ele_total * eskidtb(0).first_year_money / ratio_val)
                    next_val = Math.Ceiling(ele_total * eskidtb(0).next_year_money / ratio_val)
                End If
            Else
                ' Once the child is past elementary school nothing remains to spend, so every year
                ' becomes 0.
                If cap_data(0).sch_status_mno = "大学" Or cap_data(0).sch_status_mno = "高校" Or cap_data(0).sch_status_mno = "中学校" Then
                    first_val = 0
                    next_val = first_val
                Else
                    ' Any other status, such as not yet enrolled, uses the same weighted split as
                    ' grade 1.
                    Dim ratio_val As Double = eskidtb(0).first_year_money + eskidtb(0).next_year_money * (eskidtb(0).school_age - 1)
                    first_val = Math.Ceiling(ele_total * eskidtb(0).first_year_money / ratio_val)
                    next_val = Math.Ceiling(ele_total * eskidtb(0).next_year_money / ratio_val)
                End If
            End If

            ' kyao counts years from the base date; each year's adjusted value is its plain value
            ' times (1 + rise_rate/100) raised to that count.
            Dim kyao As Double = 0
            ' These locals start at 0, so a grade outside 1 to 6 leaves all twelve values at 0
            ' unless the not-yet-enrolled block sets them.
            Dim tele_val1, tele_val2, tele_val3, tele_val4, tele_val5, tele_val6, up_tele_val1, up_tele_val2, up_tele_val3, up_tele_val4, up_tele_val5, up_tele_val6 As Double
            ' In each grade block, earlier years stay 0 and the current grade gets exponent 0.
            ' With grade 5, next_val 100000 and a rate of 2, year 5 is 100000 both plain and
            ' adjusted, and year 6 is 100000 plain and 102000 adjusted.
            If cap_data(0).sch_status_grade = 6 Then

                tele_val1 = 0
                up_tele_val1 = 0

                tele_val2 = 0
                up_tele_val2 = 0

                tele_val3 = 0
                up_tele_val3 = 0

                tele_val4 = 0
                up_tele_val4 = 0

                tele_val5 = 0
                up_tele_val5 = 0

                kyao = kyao
                tele_val6 = next_val
                up_tele_val6 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val

            End If
            If cap_data(0).sch_status_grade = 5 Then
                tele_val1 = 0
                up_tele_val1 = 0

                tele_val2 = 0
                up_tele_val2 = 0

                tele_val3 = 0
                up_tele_val3 = 0

                tele_val4 = 0
                up_tele_val4 = 0

                kyao = kyao
                tele_val5 = next_val
                up_tele_val5 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val6 = next_val
                up_tele_val6 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val

            End If
            If cap_data(0).sch_status_grade = 4 Then
                tele_val1 = 0
                up_tele_val1 = 0

                tele_val2 = 0
                up_tele_val2 = 0

                tele_val3 = 0
                up_tele_val3 = 0

                kyao = kyao
                tele_val4 = next_val
                up_tele_val4 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val5 = next_val
                up_tele_val5 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val6 = next_val
                up_tele_val6 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val

            End If
            If cap_data(0).sch_status_grade = 3 Then
                tele_val1 = 0
                up_tele_val1 = 0

                tele_val2 = 0
                up_tele_val2 = 0

                kyao = kyao
                tele_val3 = next_val
                up_tele_val3 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val4 = next_val
                up_tele_val4 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val5 = next_val
                up_tele_val5 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val6 = next_val
                up_tele_val6 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val

            End If
            If cap_data(0).sch_status_grade = 2 Then
                tele_val1 = 0
                up_tele_val1 = 0

                kyao = kyao
                tele_val2 = next_val
                up_tele_val2 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val3 = next_val
                up_tele_val3 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val4 = next_val
                up_tele_val4 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val5 = next_val
                up_tele_val5 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val6 = next_val
                up_tele_val6 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val

            End If
            ' Only grade 1 uses first_val, and only for its own year; every later year uses
            ' next_val.
            If cap_data(0).sch_status_grade = 1 Then
                kyao = kyao
                tele_val1 = first_val
                up_tele_val1 = System.Math.Pow((1 + rise_rate / 100), kyao) * first_val
                kyao = kyao + 1

                tele_val2 = next_val
                up_tele_val2 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val3 = next_val
                up_tele_val3 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val4 = next_val
                up_tele_val4 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val5 = next_val
                up_tele_val5 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val6 = next_val
                up_tele_val6 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val

            End If
            ' Not yet in elementary school. The values set above are replaced, with year one
            ' starting ind1 years after the base date.
            If cap_data(0).sch_status_mno = "" Or cap_data(0).sch_status_mno = "幼稚園" Then

                ' nyear1 is the child's age in school years at the base date; it stays 0 when no
                ' birthday is recorded.
                Dim nyear1 As Double

                If Not famstdtb(0).Isfam_birthdayNull Then
                    Dim fam_birth_date As String = famstdtb(0).fam_birthday
                    Dim splfambirdate = Split(fam_birth_date, "/")
                    nyear1 = splbuafdate(0) - splfambirdate(0)
                    ' A child born from January up to April 1 belongs to the school year above, so
                    ' one is added. When the base year is 4 after the birth year, a birth month of
                    ' 6 gives 4 and a birth month of 2 gives 5.
                    If (splfambirdate(1) = 4 And splfambirdate(2) = 1) Or splfambirdate(1) < 4 Then
                        nyear1 = nyear1 + 1
                    End If
                End If

                ' A base date from January up to April 1 still falls in the previous school year,
                ' so one is taken off.
                If (splbuafdate(1) = 4 And splbuafdate(2) = 1) Or splbuafdate(1) < 4 Then
                    nyear1 = nyear1 - 1
                End If

                ' ind1 is the number of years until year one. A school-year age of 4 gives 3, so
                ' year one's adjusted value is first_val times the yearly factor cubed. Without a
                ' birthday, nyear1 is 0 or -1, giving 7 or 8.
                Dim ind1 As Integer = 7 - nyear1
                kyao = ind1
                tele_val1 = first_val
                up_tele_val1 = System.Math.Pow((1 + rise_rate / 100), kyao) * first_val
                kyao = kyao + 1

                tele_val2 = next_val
                up_tele_val2 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val3 = next_val
                up_tele_val3 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val4 = next_val
                up_tele_val4 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val5 = next_val
                up_tele_val5 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val
                kyao = kyao + 1

                tele_val6 = next_val
                up_tele_val6 = System.Math.Pow((1 + rise_rate / 100), kyao) * next_val

            End If

            ' Writes the six plain and six adjusted values into the row keyed by family, pattern,
            ' emergency_pat_no and child_edu_no.
            Me.Eme_chi_edu_tblTableAdapter.ele_val_up(tele_val1, tele_val2, tele_val3, tele_val4, tele_val5, tele_val6, up_tele_val1, up_tele_val2, up_tele_val3, up_tele_val4, up_tele_val5, up_tele_val6, plan_sel_family_no.Text, sel_fami_pat_no.Text, cap_data(0).emergency_pat_no, cap_data(0).child_edu_no)


            ' Rereads the education rows after the write, so the new year values are included in
            ' the totals.
            Dim dtab = Me.Eme_chi_edu_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text, 1, 4)
            Dim ii As Integer
            Dim t_val, up_t_val As Double
            ' With no rows, both totals stay 0, and 0 is shown and stored.
            If dtab.Rows.Count > 0 Then
                For ii = 0 To dtab.Rows.Count - 1

                    ' The plain total adds the five stage totals, while the adjusted total adds
                    ' all twenty-four per-year adjusted fields.
                    t_val = dtab(ii).kind_school_val + dtab(ii).ele_school_val + dtab(ii).mid_school_val + dtab(ii).high_school_val + dtab(ii).univ_school_val
                    ' Only the adjusted total is rounded, to whole units with halves away from
                    ' zero, so 12345.5 becomes 12346.
                    up_t_val = Math.Round(dtab(ii).kind1_upval + dtab(ii).kind2_upval + dtab(ii).kind3_upval + dtab(ii).kind4_upval + dtab(ii).kind5_upval + dtab(ii).kind6_upval + dtab(ii).ele1_upval + dtab(ii).ele2_upval + dtab(ii).ele3_upval + dtab(ii).ele4_upval + dtab(ii).ele5_upval + dtab(ii).ele6_upval + dtab(ii).mid1_upval + dtab(ii).mid2_upval + dtab(ii).mid3_upval + dtab(ii).high1_upval + dtab(ii).high2_upval + dtab(ii).high3_upval + dtab(ii).uni1_upval + dtab(ii).uni2_upval + dtab(ii).uni3_upval + dtab(ii).uni4_upval + dtab(ii).uni5_upval + dtab(ii).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next


            End If

            subinc_chi_edu_all_val_label1.Text = t_val
            subinc_chi_edu_all_upval_label1.Text = up_t_val

            ' Both totals are stored on the same child row that received the year values.
            Me.Eme_chi_edu_tblTableAdapter.all_val_up(t_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, cap_data(0).emergency_pat_no, cap_data(0).child_edu_no)
            Me.Eme_chi_edu_tblTableAdapter.upall_val_up(up_t_val, plan_sel_family_no.Text, sel_fami_pat_no.Text, cap_data(0).emergency_pat_no, cap_data(0).child_edu_no)

            ' Both selection controls are set on cals before subinc_chi_edu_all_cal is called.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no

            ' Called last, after both totals have been stored and shown.
            cals.subinc_chi_edu_all_cal(Me)
        End If

    End Sub
End Class
