' Recalculates and saves one child's university cost schedule when the entered college total is
' validated, and opens a reference PDF or a detail dialog from buttons. Validation commits the
' bound edit, then reads the child education row, the family pattern's base date, the education
' increase rate and one family member, and looks up an edu_mst row by a code built from the school
' type. It splits the entered total into a first-year amount and a later-year amount and fills
' twelve slots as plain and rate-grown pairs, which uni_val_up stores. It then re-sums the stored
' rows into two totals that are shown in labels and saved, and hands the form to
' cals.chi_edu_all_cal. The seven test_val button handlers run the same code.
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder prefix for the reference PDF; each handler appends "\report\" and the file name, so a
    ''' trailing separator here would give a doubled backslash.
    ''' </summary>
    Protected apPath As String

    Friend WithEvents chi_edu_college_school_val1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs after the textbox passes validation, so it runs each time focus leaves the box, not on
    ''' every keystroke.
    ''' </summary>
    Private Sub chi_edu_college_school_val1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles chi_edu_college_school_val1.Validated

        ' EndEdit and UpdateAll come first so the database already holds the pending edits when
        ' the rows below are read back; without them the lookups would see the previously stored
        ' school type and status.
        Me.Child_edu_tbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)

        Dim ch_e_dt As moneyDataSet.child_edu_tbl1DataTable
        Dim fa_pa_dt As moneyDataSet.fam_pat_tblDataTable
        Dim fa_pa_str As String()
        Dim in_bu_dt As moneyDataSet.increase_budget_pay_tblDataTable
        Dim ch_e_up_pa As Decimal
        Dim fa_st_dt As moneyDataSet.fam_stru_tblDataTable
        Dim first_year_val As Double
        Dim second_year_val As Double
        Dim uni_sum As Double
        Dim colleg_cd As String
        Dim ui_dt As moneyDataSet.edu_mstDataTable
        Dim kind1_upval As Double
        Dim kind2_upval As Double
        Dim kind3_upval As Double
        Dim kind4_upval As Double
        Dim kind5_upval As Double
        Dim kind6_upval As Double
        Dim ele1_upval As Double
        Dim ele2_upval As Double
        Dim ele3_upval As Double
        Dim ele4_upval As Double
        Dim ele5_upval As Double
        Dim ele6_upval As Double
        Dim en_dt As moneyDataSet.child_edu_tblDataTable
        Dim val_sum As Double
        Dim uv_sum As Double
        Dim year_of As Double
        Dim i As Integer
        Dim college_total As Double
        ' A blank or non-numeric entry leaves college_total at 0, so every computed amount comes
        ' out 0 instead of raising an error.
        Double.TryParse(Me.chi_edu_college_school_val1.Text, college_total)

        ' Every query keys on the family number and pattern number text. Only row 0 of each result
        ' is used, so each must return at least one row, since indexing (0) on an empty typed
        ' table throws.
        ch_e_dt = Me.Child_edu_tbl1TableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        fa_pa_dt = Me.fam_pat_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' base_date must be "year/month/day"; parts 0 to 2 feed the age calculation further down.
        fa_pa_str = Split(fa_pa_dt(0).base_date, "/")
        in_bu_dt = Me.Increase_budget_pay_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' education_up_per is a percentage. A value of 2 gives a yearly growth factor of 1.02 in
        ' every grown slot.
        ch_e_up_pa = CDec(in_bu_dt(0).education_up_per)
        ' The family member row is chosen by the child's child_edu_fs_no; its birthday sets the
        ' starting exponent for children not yet at university.
        fa_st_dt = Me.fam_stru_tblTableAdapter.GetDataBy1(plan_sel_family_no.Text, sel_fami_pat_no.Text, ch_e_dt(0).child_edu_fs_no)

        ' Builds the master key. "国立" gives "大学国立", and "私立" with a study_mno appends that too.
        ' Any other value, including "私立" with an empty study_mno, gives "大学" plus the value
        ' alone.
        If ch_e_dt(0).collenge_mno = "国立" Then
            colleg_cd = "大学" & ch_e_dt(0).collenge_mno
        ElseIf ch_e_dt(0).collenge_mno = "私立" And ch_e_dt(0).study_mno <> "" Then
            colleg_cd = "大学" & ch_e_dt(0).collenge_mno & ch_e_dt(0).study_mno
        Else
            colleg_cd = "大学" & ch_e_dt(0).collenge_mno
        End If

        ui_dt = Me.Edu_mstTableAdapter.GetData(colleg_cd)
        ' With no master row, nothing is recalculated or saved and the labels keep their old
        ' values.
        If ui_dt.Rows.Count > 0 Then
            ' For "社会人" both yearly amounts are 0, so every slot below is written as 0.
            If ch_e_dt(0).collenge_mno = "社会人" Then
                first_year_val = 0
                second_year_val = first_year_val
            Else
                ' Only a child already at university past grade 1 uses the even split. Grade 1 and
                ' every other status split the total in proportion to the master's yearly costs.
                If ch_e_dt(0).sch_status_mno = "大学" Then
                    If ch_e_dt(0).sch_status_grade <> 1 Then
                        If ui_dt(0).school_age >= ch_e_dt(0).sch_status_grade Then
                            ' This branch applies once the child is past the first university
                            ' year. The entered total is spread evenly over the remaining years
                            ' and rounded up. Example: 2,000,000 with school_age 4 and grade 3
                            ' leaves 2 years of 1,000,000. If grade exceeds school_age, both
                            ' values stay 0.
                            first_year_val = Math.Ceiling(college_total / Convert.ToDouble(ui_dt(0).school_age - ch_e_dt(0).sch_status_grade + 1))
                            second_year_val = first_year_val
                        End If
                    Else
                        'sendmeny add
                        If ch_e_dt(0).area_mno = "仕送り" Then
                            ' With "仕送り", send_money is added to every year, in each share and in
                            ' the total alike, so it changes the proportions rather than adding to
                            ' the entered total.
                            uni_sum = Convert.ToDouble(ui_dt(0).first_year_money + ui_dt(0).send_money + (ui_dt(0).next_year_money + ui_dt(0).send_money) * (ui_dt(0).school_age - 1))
                            first_year_val = Math.Ceiling(college_total * Convert.ToDouble(ui_dt(0).first_year_money + ui_dt(0).send_money) / uni_sum)
                            second_year_val = Math.Ceiling(college_total * Convert.ToDouble(ui_dt(0).next_year_money + ui_dt(0).send_money) / uni_sum)
                        Else
                            ' Example: first_year_money 800,000, next_year_money 600,000 and
                            ' school_age 4 give uni_sum 2,600,000. An entered total of 1,300,000
                            ' then splits into 400,000 for the first year and 300,000 for each
                            ' later year.
                            uni_sum = Convert.ToDouble(ui_dt(0).first_year_money + ui_dt(0).next_year_money * (ui_dt(0).school_age - 1))
                            ' Math.Ceiling rounds each share up, so first plus the later years can
                            ' exceed the entered total by a few units.
                            first_year_val = Math.Ceiling(college_total * Convert.ToDouble(ui_dt(0).first_year_money) / uni_sum)
                            second_year_val = Math.Ceiling(college_total * Convert.ToDouble(ui_dt(0).next_year_money) / uni_sum)
                        End If
                    End If
                Else
                    ' Statuses other than "大学" take the same proportional split as grade 1.
                    If ch_e_dt(0).area_mno = "仕送り" Then
                        uni_sum = Convert.ToDouble(ui_dt(0).first_year_money + ui_dt(0).send_money + (ui_dt(0).next_year_money + ui_dt(0).send_money) * (ui_dt(0).school_age - 1))
                        first_year_val = Math.Ceiling(college_total * Convert.ToDouble(ui_dt(0).first_year_money + ui_dt(0).send_money) / uni_sum)
                        second_year_val = Math.Ceiling(college_total * Convert.ToDouble(ui_dt(0).next_year_money + ui_dt(0).send_money) / uni_sum)

                    Else
                        uni_sum = Convert.ToDouble(ui_dt(0).first_year_money + ui_dt(0).next_year_money * (ui_dt(0).school_age - 1))
                        first_year_val = Math.Ceiling(college_total * Convert.ToDouble(ui_dt(0).first_year_money) / uni_sum)
                        second_year_val = Math.Ceiling(college_total * Convert.ToDouble(ui_dt(0).next_year_money) / uni_sum)
                    End If
                End If
            End If

            ' year_of is the exponent for each pair. The plain slot gets the yearly amount and its
            ' partner gets amount × (1 + rate/100)^year_of.
            year_of = 0

            ' The grade blocks zero the pairs for years already passed and fill the rest outward
            ' with exponents 0, 1, 2 and so on. The pairs in year order are kind1/kind6,
            ' kind2/kind5, kind3/kind4, ele3/ele4, ele1/ele2 and ele6/ele5. Pairs 3 and 4 need
            ' school_age of at least 3 and 4, and pairs 5 and 6 both need at least 6, so a
            ' school_age of 5 fills four pairs. A grade outside 1 to 6 leaves every slot at 0.
            If ch_e_dt(0).sch_status_grade = 6 Then
                kind1_upval = 0
                kind6_upval = 0
                kind2_upval = 0
                kind5_upval = 0
                If ui_dt(0).school_age >= 3 Then
                    kind3_upval = 0
                    kind4_upval = 0
                End If
                If ui_dt(0).school_age >= 4 Then
                    ele3_upval = 0
                    ele4_upval = 0
                End If
                If ui_dt(0).school_age >= 6 Then
                    ele1_upval = 0
                    ele2_upval = 0
                    year_of = year_of
                    ele6_upval = second_year_val
                    ele5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
            End If

            ' Grade 5 fills the fifth pair with exponent 0 and the sixth with exponent 1. With
            ' school_age under 6, nothing is filled.
            If ch_e_dt(0).sch_status_grade = 5 Then
                kind1_upval = 0
                kind6_upval = 0
                kind2_upval = 0
                kind5_upval = 0
                If ui_dt(0).school_age >= 3 Then
                    kind3_upval = 0
                    kind4_upval = 0
                End If
                If ui_dt(0).school_age >= 4 Then
                    ele3_upval = 0
                    ele4_upval = 0
                End If
                If ui_dt(0).school_age >= 6 Then

                    year_of = year_of
                    ele1_upval = second_year_val
                    ele2_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                    year_of = year_of + 1
                    ele6_upval = second_year_val
                    ele5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
            End If

            ' Example for grade 4 with school_age 6, rate 2 and a later-year amount of 500,000:
            ' ele4 is 500,000, ele2 is 510,000 and ele5 is 520,200, while the plain slots all stay
            ' 500,000.
            If ch_e_dt(0).sch_status_grade = 4 Then
                kind1_upval = 0
                kind6_upval = 0
                kind2_upval = 0
                kind5_upval = 0
                If ui_dt(0).school_age >= 3 Then
                    kind3_upval = 0
                    kind4_upval = 0
                End If
                If ui_dt(0).school_age >= 4 Then
                    year_of = year_of
                    ele3_upval = second_year_val
                    ele4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 6 Then
                    year_of = year_of + 1
                    ele1_upval = second_year_val
                    ele2_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                    year_of = year_of + 1
                    ele6_upval = second_year_val
                    ele5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If

            End If

            ' Grade 3 begins at the third pair. With rate 2 and 500,000 the grown values run
            ' 500,000, 510,000, 520,200 and 530,604.
            If ch_e_dt(0).sch_status_grade = 3 Then
                kind1_upval = 0
                kind6_upval = 0
                kind2_upval = 0
                kind5_upval = 0
                If ui_dt(0).school_age >= 3 Then
                    year_of = year_of
                    kind3_upval = second_year_val
                    kind4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 4 Then
                    year_of = year_of + 1
                    ele3_upval = second_year_val
                    ele4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 6 Then
                    year_of = year_of + 1
                    ele1_upval = second_year_val
                    ele2_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                    year_of = year_of + 1
                    ele6_upval = second_year_val
                    ele5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
            End If

            ' Grade 2 begins at the second pair, so kind1 and kind6 stay 0 and every filled pair
            ' uses the later-year amount.
            If ch_e_dt(0).sch_status_grade = 2 Then
                kind1_upval = 0
                kind6_upval = 0
                year_of = year_of
                kind2_upval = second_year_val
                kind5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                If ui_dt(0).school_age >= 3 Then
                    year_of = year_of + 1
                    kind3_upval = second_year_val
                    kind4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 4 Then
                    year_of = year_of + 1
                    ele3_upval = second_year_val
                    ele4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 6 Then
                    year_of = year_of + 1
                    ele1_upval = second_year_val
                    ele2_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                    year_of = year_of + 1
                    ele6_upval = second_year_val
                    ele5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
            End If

            ' Grade 1 is the only grade block that uses first_year_val, and only for the first
            ' pair.
            If ch_e_dt(0).sch_status_grade = 1 Then
                year_of = year_of
                kind1_upval = first_year_val
                kind6_upval = (1 + ch_e_up_pa / 100) ^ year_of * first_year_val
                year_of = year_of + 1
                kind2_upval = second_year_val
                kind5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                If ui_dt(0).school_age >= 3 Then
                    year_of = year_of + 1
                    kind3_upval = second_year_val
                    kind4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 4 Then
                    year_of = year_of + 1
                    ele3_upval = second_year_val
                    ele4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 6 Then
                    year_of = year_of + 1
                    ele1_upval = second_year_val
                    ele2_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                    year_of = year_of + 1
                    ele6_upval = second_year_val
                    ele5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
            End If

            ' For a child not yet at university (empty status, 幼稚園, 小学校, 中学校 or 高校), this
            ' block runs after the grade blocks. It reassigns every slot they could set, under the
            ' same school_age tests, so for these statuses only this block decides what is saved.
            If ch_e_dt(0).sch_status_mno = "" Or ch_e_dt(0).sch_status_mno = "幼稚園" Or ch_e_dt(0).sch_status_mno = "小学校" Or ch_e_dt(0).sch_status_mno = "中学校" Or ch_e_dt(0).sch_status_mno = "高校" Then
                ' fam_bthd ends up as the member's school-year age at the base date. It stays 0,
                ' or becomes -1, when no birthday is stored.
                Dim fam_bthd As Double
                Dim enter_year_of As Double
                If fa_st_dt(0).Isfam_birthdayNull = False Then
                    Dim b_d As String = fa_st_dt(0).fam_birthday
                    Dim b_d_s() As String = Split(b_d, "/")
                    ' The base year minus the birth year is raised by 1 for a birth from January 1
                    ' to April 1, since such a child is one school year ahead.
                    fam_bthd = CDbl(fa_pa_str(0)) - CDbl(b_d_s(0))
                    If (CDbl(b_d_s(1)) = 4 And CDbl(b_d_s(2)) = 1) Or CDbl(b_d_s(1)) < 4 Then
                        fam_bthd = fam_bthd + 1
                    End If
                End If

                ' If the base date itself falls on or before April 1, the age drops by 1 because
                ' that school year has not yet turned over.
                If (CDbl(fa_pa_str(1)) = 4 And CDbl(fa_pa_str(2)) = 1) Or CDbl(fa_pa_str(1)) < 4 Then
                    fam_bthd = fam_bthd - 1
                End If
                ' Example: a birth five years before the base year, in June, with a base date in
                ' May, gives age 5 and an offset of 14, so kind6 becomes first_year_val × (1 +
                ' rate/100)^14.
                enter_year_of = CDbl(19 - fam_bthd)

                ' The exponent starts at that offset instead of 0, and each later pair adds 1, so
                ' every grown value covers the years until that pair's turn.
                year_of = enter_year_of

                kind1_upval = first_year_val
                kind6_upval = (1 + ch_e_up_pa / 100) ^ year_of * first_year_val
                year_of = year_of + 1
                kind2_upval = second_year_val
                kind5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                If ui_dt(0).school_age >= 3 Then
                    year_of = year_of + 1
                    kind3_upval = second_year_val
                    kind4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 4 Then
                    year_of = year_of + 1
                    ele3_upval = second_year_val
                    ele4_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If
                If ui_dt(0).school_age >= 6 Then
                    year_of = year_of + 1
                    ele1_upval = second_year_val
                    ele2_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                    year_of = year_of + 1
                    ele6_upval = second_year_val
                    ele5_upval = (1 + ch_e_up_pa / 100) ^ year_of * second_year_val
                End If

            End If

            ' The argument order is not the year order. The six plain slots come first (kind1,
            ' kind2, kind3, ele3, ele1, ele6), then their grown partners in the same order (kind6,
            ' kind5, kind4, ele4, ele2, ele5), then the keys. Any change here must keep that
            ' pairing.
            Me.child_edu_tblTableAdapter.uni_val_up(CDec(kind1_upval), CDec(kind2_upval), CDec(kind3_upval), CDec(ele3_upval), CDec(ele1_upval), CDec(ele6_upval), CDec(kind6_upval), CDec(kind5_upval), CDec(kind4_upval), CDec(ele4_upval), CDec(ele2_upval), CDec(ele5_upval), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), ch_e_dt(0).child_edu_no)

            ' Re-reads the stored rows so the totals include the slots just written and the mid,
            ' high and uni columns that this handler does not compute.
            en_dt = Me.child_edu_tblTableAdapter.GetData(CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), 1)
            If en_dt.Rows.Count > 0 Then
                For i = 0 To en_dt.Rows.Count - 1
                    ' val_sum adds the five stage amounts as stored.
                    val_sum = en_dt(i).kind_school_val + en_dt(i).ele_school_val + en_dt(i).mid_school_val + en_dt(i).high_school_val + en_dt(i).univ_school_val
                    ' uv_sum adds all 24 grown-schedule columns and rounds to a whole unit with
                    ' midpoint away from zero, so 1,234.5 becomes 1,235.
                    uv_sum = Math.Round(en_dt(i).kind1_upval + en_dt(i).kind2_upval + en_dt(i).kind3_upval + en_dt(i).kind4_upval + en_dt(i).kind5_upval + en_dt(i).kind6_upval + en_dt(i).ele1_upval + en_dt(i).ele2_upval + en_dt(i).ele3_upval + en_dt(i).ele4_upval + en_dt(i).ele5_upval + en_dt(i).ele6_upval + en_dt(i).mid1_upval + en_dt(i).mid2_upval + en_dt(i).mid3_upval + en_dt(i).high1_upval + en_dt(i).high2_upval + en_dt(i).high3_upval + en_dt(i).uni1_upval + en_dt(i).uni2_upval + en_dt(i).uni3_upval + en_dt(i).uni4_upval + en_dt(i).uni5_upval + en_dt(i).uni6_upval, 0, MidpointRounding.AwayFromZero)
                Next
            End If
            ' If the re-read returns no rows, both labels show 0 and 0 is saved.
            chi_edu_all_val_label1.Text = val_sum
            chi_edu_all_upval_label1.Text = uv_sum

            ' Both totals are written to the current child's row, found by child_edu_no, through
            ' two separate update queries.
            Me.child_edu_tblTableAdapter.all_val_up(CDec(val_sum), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), ch_e_dt(0).child_edu_no)
            Me.child_edu_tblTableAdapter.upall_val_up(CDec(uv_sum), CInt(Me.plan_sel_family_no.Text), CInt(Me.sel_fami_pat_no.Text), ch_e_dt(0).child_edu_no)

            ' cals is given this form's two key textboxes before chi_edu_all_cal(Me) runs, so
            ' these assignments must stay ahead of the call.
            cals.plan_sel_family_no = Me.plan_sel_family_no
            cals.sel_fami_pat_no = Me.sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

        End If

    End Sub

    ''' <summary>
    ''' This opens the reference PDF through the shell's file association. The wait loop runs
    ''' DoEvents, so this form keeps responding until the viewer process ends. Start returns False
    ''' when no new process is started. A missing file raises Win32Exception, which the Catch here
    ''' shows as well.
    ''' </summary>
    Private Sub chi_edu_school_test_val_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_school_test_val_btn2.Click
        Dim processpsinfo As New ProcessStartInfo()
        Dim process As New Process()
        Dim proocesuri As New ArrayList()
        ' Every handler builds the same path; if apPath is unset, the path starts at "\report" on
        ' the current drive.
        Dim FilePath As String = apPath & "\report\教育費参考資料.pdf"
        Try

            With processpsinfo
                .FileName = FilePath
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            process.StartInfo = processpsinfo

            If process.Start() Then
                ' WaitForExit(100) returns True once the viewer exits, so this polls every 100 ms.
                ' Because DoEvents processes input, another click can start a second viewer and a
                ' nested wait loop inside this one.
                Do Until process.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        Finally
            ' Dispose frees only the Process object's handle; an open viewer keeps running.
            process.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same reference PDF and waits the same way as the btn2 handler, including the
    ''' nested wait possible through DoEvents.
    ''' </summary>
    Private Sub chi_edu_school_test_val_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_school_test_val_btn3.Click
        Dim processpsinfo As New ProcessStartInfo()
        Dim process As New Process()
        Dim proocesuri As New ArrayList()
        Dim FilePath As String = apPath & "\report\教育費参考資料.pdf"
        Try

            With processpsinfo
                .FileName = FilePath
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            process.StartInfo = processpsinfo

            ' When Start returns False, the Japanese message box is shown and the method returns
            ' without waiting.
            If process.Start() Then
                Do Until process.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        Finally
            process.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same behaviour as the btn2 handler: same file, same 100 ms polling loop and same error
    ''' messages.
    ''' </summary>
    Private Sub chi_edu_school_test_val_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_school_test_val_btn4.Click
        Dim processpsinfo As New ProcessStartInfo()
        Dim process As New Process()
        Dim proocesuri As New ArrayList()
        Dim FilePath As String = apPath & "\report\教育費参考資料.pdf"
        Try

            With processpsinfo
                .FileName = FilePath
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            process.StartInfo = processpsinfo

            If process.Start() Then
                Do Until process.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        Finally
            process.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same code as the other test_val handlers; a change to the PDF path or the wait must be made
    ''' in all seven.
    ''' </summary>
    Private Sub chi_edu_school_test_val_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_school_test_val_btn5.Click
        Dim processpsinfo As New ProcessStartInfo()
        Dim process As New Process()
        Dim proocesuri As New ArrayList()
        Dim FilePath As String = apPath & "\report\教育費参考資料.pdf"
        Try

            With processpsinfo
                .FileName = FilePath
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            process.StartInfo = processpsinfo

            If process.Start() Then
                Do Until process.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        Finally
            process.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the shared reference PDF and keeps this form responsive until the viewer process ends.
    ''' </summary>
    Private Sub chi_edu_school_test_val_btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_school_test_val_btn6.Click
        Dim processpsinfo As New ProcessStartInfo()
        Dim process As New Process()
        Dim proocesuri As New ArrayList()
        Dim FilePath As String = apPath & "\report\教育費参考資料.pdf"
        Try

            With processpsinfo
                .FileName = FilePath
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            process.StartInfo = processpsinfo

            If process.Start() Then
                Do Until process.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        Finally
            process.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' An exception from Start, such as a missing file, goes to the Catch, which shows ex.Message;
    ''' Finally still disposes the Process.
    ''' </summary>
    Private Sub chi_edu_school_test_val_btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_school_test_val_btn7.Click
        Dim processpsinfo As New ProcessStartInfo()
        Dim process As New Process()
        Dim proocesuri As New ArrayList()
        Dim FilePath As String = apPath & "\report\教育費参考資料.pdf"
        Try

            With processpsinfo
                .FileName = FilePath
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            process.StartInfo = processpsinfo

            If process.Start() Then
                Do Until process.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        Finally
            process.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Last of the seven identical test_val handlers; it uses the same path built from apPath.
    ''' </summary>
    Private Sub chi_edu_school_test_val_btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_school_test_val_btn8.Click
        Dim processpsinfo As New ProcessStartInfo()
        Dim process As New Process()
        Dim proocesuri As New ArrayList()
        Dim FilePath As String = apPath & "\report\教育費参考資料.pdf"
        Try

            With processpsinfo
                .FileName = FilePath
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With

            process.StartInfo = processpsinfo

            If process.Start() Then
                Do Until process.WaitForExit(100)
                    System.Windows.Forms.Application.DoEvents()
                Loop
            Else
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        Finally
            process.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current family and pattern numbers into Form6 and sets edu_type to 2, which
    ''' becomes the text "2", before ShowDialog. The fields must be set first because ShowDialog
    ''' blocks until the dialog closes.
    ''' </summary>
    Private Sub chi_edu_college_val_det_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chi_edu_college_val_det_btn2.Click
        Form6.family_no_text.Text = plan_sel_family_no.Text
        Form6.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form6.edu_type.Text = 2
        Form6.ShowDialog()

    End Sub

End Class
