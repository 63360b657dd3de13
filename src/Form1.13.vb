' Recomputes a child's high-school education costs when one of two amount boxes finishes
' validation. The entered total is split into three yearly amounts, each is grown by the plan's
' education increase rate, and the results are written back through table adapters. Both handlers
' run the same steps in order: commit and save pending edits; read the child, plan, rate, family
' and school master rows; compute the three years and store them with high_val_up; reread
' child_edu_tbl to total current and increased costs; show and store those totals; then call
' cals.chi_edu_all_cal. Every query and update is keyed by the plan_sel_family_no and
' sel_fami_pat_no text boxes. The two handlers differ only in their box, binding source, adapter,
' label pair and slot number (4 or 5).
Imports System
Imports System.Data.SqlClient
Imports System.Math
Imports System.Runtime.InteropServices
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of these boxes holds the whole high-school amount for one child slot, and its Validated
    ''' handler below splits that amount into yearly figures.
    ''' </summary>
    Friend WithEvents chi_edu_high_school_val4 As System.Windows.Forms.TextBox
    Friend WithEvents chi_edu_high_school_val5 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Text that fails Double.TryParse leaves high_amount at 0, so every yearly amount computed
    ''' below comes out as 0.
    ''' </summary>
    Private Sub chi_edu_high_school_val4_Validated(sender As Object, e As EventArgs) Handles chi_edu_high_school_val4.Validated
        ' EndEdit and UpdateAll come first so the edit is committed and saved before the adapters
        ' below query the same tables.
        Child_edu_tbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_amount As Double
        Double.TryParse(chi_edu_high_school_val4.Text, high_amount)

        Dim aa As Decimal
        Dim bb As Double
        Dim bc As Decimal
        'Validated

        Dim cc As Double
        Dim dd As Double
        Dim ee As Double
        Dim ff As Double
        Dim gg As Double
        Dim hh As Double
        Dim ii As Integer
        Dim nen As Double



        Dim icry As moneyDataSet.child_edu_tbl4DataTable
        ' The text of both selection boxes must convert to an integer. Each table read here must
        ' also return at least one row, because only row 0 is used and indexing an empty table
        ' throws.
        icry = Child_edu_tbl4TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))


        Dim fam_pats As moneyDataSet.fam_pat_tblDataTable
        fam_pats = Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))
        Dim b_date As String = fam_pats(0).base_date

        ' The base date is split on "/" and read as year, month and day (elements 0, 1 and 2) in
        ' the school-entry calculation further down.
        Dim bd_splits As String() = Split(b_date, "/")

        Dim fam_pats_dt As moneyDataSet.increase_budget_pay_tblDataTable
        fam_pats_dt = Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))

        Dim per As Decimal
        ' education_up_per is a percentage, so 2 means each later year is multiplied by 1.02 once
        ' more.
        per = fam_pats_dt(0).education_up_per
        Dim fam_child As moneyDataSet.fam_stru_tblDataTable
        fam_child = Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), icry(0).child_edu_fs_no)

        Dim edu_unv As moneyDataSet.edu_mstDataTable
        ' The master row is looked up by "高校" joined with the child's high_school_mno; when no row
        ' matches, nothing below runs and no totals are written.
        edu_unv = Edu_mstTableAdapter.GetData("高校" & icry(0).high_school_mno)

        If edu_unv.Rows.Count > 0 Then

            'Use Ceiling To Round Up Decimal
            Dim ee1 As Double
            Dim aa0 As Double
            Dim aa1 As Double
            Dim aa2 As Double
            Dim jk1 As Double
            Dim jk2 As Double
            Dim jk3 As Double
            ' aa1 becomes the first-year amount and aa2 the amount for each later year, both
            ' rounded up to whole units by Ceiling.
            If (icry(0).sch_status_mno = "高校") Then
                ' Already in high school past first grade, the total is spread evenly over the
                ' remaining school_age - grade + 1 years; with school_age 3 and grade 2, a total
                ' of 100000 gives 50000 for each of the two years.
                If (icry(0).sch_status_grade <> 1) Then
                    '1-2
                    aa1 = Ceiling(high_amount _
               / (CDbl(edu_unv(0).school_age - icry(0).sch_status_grade + 1)))
                    aa2 = aa1
                Else
                    Dim numd As Double
                    ' The total is split in proportion to the master's first-year and later-year
                    ' money: with first 300, next 200 and school_age 3, numd is 700, so 700000
                    ' yields aa1 300000 and aa2 200000.
                    numd = CDbl(edu_unv(0).first_year_money +
                        edu_unv(0).next_year_money * (edu_unv(0).school_age - 1))

                    '1-1
                    aa1 = Ceiling(high_amount _
               * CDbl(edu_unv(0).first_year_money) / (numd))
                    aa2 = Ceiling(high_amount _
              * CDbl(edu_unv(0).next_year_money) / (numd))

                End If
            ElseIf (icry(0).sch_status_mno = "大学") Then
                ' A child already at university gets no high-school amounts, so the rows written
                ' below carry zeros.
                aa1 = 0
                aa2 = aa1

            Else
                ' Any other status, including the pre-high-school ones, uses the same proportional
                ' split as a first-year student.
                Dim numd As Double
                numd = CDbl(edu_unv(0).first_year_money +
                    edu_unv(0).next_year_money * (edu_unv(0).school_age - 1))

                '1-1
                aa1 = Ceiling(high_amount _
           * CDbl(edu_unv(0).first_year_money) / (numd))
                aa2 = Ceiling(high_amount _
          * CDbl(edu_unv(0).next_year_money) / (numd))
            End If
            ' j counts the years of growth: each jk or hh value is the base amount times (1 +
            ' per/100)^j, so with per 2 and j 2 an amount of 200000 becomes 208080.
            Dim j As Double
            Dim j1 As Integer
            j = 0
            ' In third grade only the last year remains, so years one and two are 0 and year three
            ' is taken without growth.
            If (icry(0).sch_status_grade = 3) Then
                cc = 0
                jk1 = 0
                ee = 0
                hh = 0
                j = j
                bb = aa2
                jk3 = (1 + per / 100) ^ j * aa2

            End If

            ' In second grade, years two and three get growth exponents 0 and 1.
            If (icry(0).sch_status_grade = 2) Then
                cc = 0
                jk1 = 0
                j = j

                ee = aa2
                hh = (1 + per / 100) ^ j * aa2

                j = j + 1

                bb = aa2
                jk3 = (1 + per / 100) ^ j * aa2

            End If

            ' In first grade the three years get exponents 0, 1 and 2; cc/jk1 hold year one, ee/hh
            ' year two and bb/jk3 year three.
            If (icry(0).sch_status_grade = 1) Then

                j = j

                'an year
                cc = aa1
                jk1 = (1 + per / 100) ^ j * aa1
                'Next year
                j = j + 1
                ee = aa2
                hh = (1 + per / 100) ^ j * aa2


                'Next year
                j = j + 1
                bb = aa2
                jk3 = (1 + per / 100) ^ j * aa2

            End If
            Dim sch_up As Double
            ' For a child not yet in high school, the three years are recomputed here, overwriting
            ' whatever the grade blocks above set. Growth starts at the number of years until
            ' high-school entry.
            If (icry(0).sch_status_mno = "" Or icry(0).sch_status_mno = "幼稚園" Or icry(0).sch_status_mno = "小学校" Or icry(0).sch_status_mno = "中学校") Then

                If (fam_child(0).Isfam_birthdayNull = False) Then
                    Dim fam_birthday As String

                    fam_birthday = fam_child(0).fam_birthday


                    Dim fambd_splits As String()
                    fambd_splits = Split(fam_birthday, "/")
                    ' sch_up starts at 0 and becomes the base year minus the birth year; with no
                    ' birthday stored it stays 0.
                    sch_up = bd_splits(0) - fambd_splits(0)
                    ' The split parts are strings compared as numbers through implicit conversion;
                    ' a birthday before April or on April 1 adds one year.
                    If ((fambd_splits(1) = 4 And fambd_splits(2) = 1) Or fambd_splits(1) < 4) Then
                        sch_up = sch_up + 1

                        'up
                    End If
                End If

                ' sch_up drops by 1 when the base date itself is before April or on April 1, so
                ' the count follows the school year rather than the calendar year.
                If ((bd_splits(1) = 4 And bd_splits(2) = 1) Or bd_splits(1) < 4) Then
                    sch_up = sch_up - 1
                    'down

                End If

                Dim ssv As Double

                ' ssv = 16 - sch_up is the exponent for the first high-school year. With the birth
                ' year 10 years before the base year, a February birthday and a May base date,
                ' sch_up is 11 and ssv is 5, then 6 and 7 for the next two years.
                ssv = 16 - sch_up
                'bigin_yearをアップした後
                j = ssv

                'an year

                cc = aa1
                jk1 = (1 + per / 100) ^ j * aa1

                'Next year
                j = j + 1
                ee = aa2
                hh = (1 + per / 100) ^ j * aa2

                'Next year
                j = j + 1
                bb = aa2
                jk3 = (1 + per / 100) ^ j * aa2


            End If

            'case certain sch_status
            'Now val control not add
            Child_edu_tblTableAdapter.high_val_up(CType(cc, Decimal?), CType(ee, Decimal?), CType(bb, Decimal?),
            CType(jk1, Decimal?), CType(hh, Decimal?), CType(jk3, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(icry(0).child_edu_no, Integer?))

            ' high_val_up has just stored the three base and three increased amounts for this
            ' child. child_edu_tbl is then reread with the selection keys and 4, so the totals
            ' include them.
            Dim ic As moneyDataSet.child_edu_tblDataTable
            ic = Child_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), 4)

            ' beout is the sum of the five school-stage values. upbeout is the sum of all 24
            ' increased yearly values, rounded to a whole number with midpoints away from zero
            ' (2.5 becomes 3). Both stay 0 when no row comes back.
            Dim beout As Double
            Dim upbeout As Double


            If (ic.Rows.Count > 0) Then

                ' Each pass replaces both sums rather than adding to them, so with several rows
                ' the figures kept are those of the last row.
                For ii = 0 To ic.Rows.Count - 1

                    '今の教育費合計
                    beout = CDbl(ic(ii).kind_school_val + ic(ii).ele_school_val + ic(ii).mid_school_val + ic(ii).high_school_val + ic(ii).univ_school_val)

                    '今の教育費UP合計
                    upbeout = Round((ic(ii).kind1_upval + ic(ii).kind2_upval + ic(ii).kind3_upval + ic(ii).kind4_upval + ic(ii).kind5_upval + ic(ii).kind6_upval _
                                      + ic(ii).ele1_upval + ic(ii).ele2_upval + ic(ii).ele3_upval + ic(ii).ele4_upval + ic(ii).ele5_upval + ic(ii).ele6_upval _
                                      + ic(ii).mid1_upval + ic(ii).mid2_upval + ic(ii).mid3_upval _
                                      + ic(ii).high1_upval + ic(ii).high2_upval + ic(ii).high3_upval _
                                      + ic(ii).uni1_upval + ic(ii).uni2_upval + ic(ii).uni3_upval + ic(ii).uni4_upval + ic(ii).uni5_upval + ic(ii).uni6_upval _
                                      ), 0, MidpointRounding.AwayFromZero)


                Next
            End If

            ' The totals are shown in this child's label pair, then stored on the row identified
            ' by icry(0).child_edu_no.
            chi_edu_all_val_label4.Text = CStr(beout)
            chi_edu_all_upval_label4.Text = CStr(upbeout)

            Child_edu_tblTableAdapter.all_val_up(CType(beout, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(icry(0).child_edu_no, Integer?))
            Child_edu_tblTableAdapter.upall_val_up(CType(upbeout, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(icry(0).child_edu_no, Integer?))

            ' cals receives the same selection controls before chi_edu_all_cal is handed this
            ' form, so that step works with the keys used here.
            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

            'calc table transafer to main form

        End If


    End Sub
    ''' <summary>
    ''' Runs the same steps as the child 4 handler, but reads child_edu_tbl5, fills the label pair
    ''' for 5 and rereads child_edu_tbl with slot 5. Any change to the yearly split or growth rules
    ''' has to be made in both handlers.
    ''' </summary>
    Private Sub chi_edu_high_school_val5_Validated(sender As Object, e As EventArgs) Handles chi_edu_high_school_val5.Validated
        ' Saving first matters here too, because the tbl5 row read below must already carry the
        ' edit.
        Child_edu_tbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
        Dim high_amount As Double
        Double.TryParse(chi_edu_high_school_val5.Text, high_amount)

        Dim aa As Decimal
        Dim bb As Double
        Dim bc As Decimal
        'Validated

        Dim cc As Double
        Dim dd As Double
        Dim ee As Double
        Dim ff As Double
        Dim gg As Double
        Dim hh As Double
        Dim ii As Integer
        Dim nen As Double



        Dim icry As moneyDataSet.child_edu_tbl5DataTable
        icry = Child_edu_tbl5TableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))


        Dim fam_pats As moneyDataSet.fam_pat_tblDataTable
        fam_pats = Fam_pat_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))
        Dim b_date As String = fam_pats(0).base_date

        Dim bd_splits As String() = Split(b_date, "/")

        Dim fam_pats_dt As moneyDataSet.increase_budget_pay_tblDataTable
        fam_pats_dt = Increase_budget_pay_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?))

        Dim per As Decimal
        per = fam_pats_dt(0).education_up_per
        Dim fam_child As moneyDataSet.fam_stru_tblDataTable
        fam_child = Fam_stru_tblTableAdapter.GetDataBy1(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), icry(0).child_edu_fs_no)

        Dim edu_unv As moneyDataSet.edu_mstDataTable
        edu_unv = Edu_mstTableAdapter.GetData("高校" & icry(0).high_school_mno)

        If edu_unv.Rows.Count > 0 Then

            'Use Ceiling To Round Up Decimal
            Dim ee1 As Double
            Dim aa0 As Double
            Dim aa1 As Double
            Dim aa2 As Double
            Dim jk1 As Double
            Dim jk2 As Double
            Dim jk3 As Double
            If (icry(0).sch_status_mno = "高校") Then
                If (icry(0).sch_status_grade <> 1) Then
                    '1-2
                    aa1 = Ceiling(high_amount _
               / (CDbl(edu_unv(0).school_age - icry(0).sch_status_grade + 1)))
                    aa2 = aa1
                Else
                    Dim numd As Double
                    numd = CDbl(edu_unv(0).first_year_money +
                        edu_unv(0).next_year_money * (edu_unv(0).school_age - 1))

                    '1-1
                    aa1 = Ceiling(high_amount _
               * CDbl(edu_unv(0).first_year_money) / (numd))
                    aa2 = Ceiling(high_amount _
              * CDbl(edu_unv(0).next_year_money) / (numd))

                End If
            ElseIf (icry(0).sch_status_mno = "大学") Then
                aa1 = 0
                aa2 = aa1

            Else
                Dim numd As Double
                numd = CDbl(edu_unv(0).first_year_money +
                    edu_unv(0).next_year_money * (edu_unv(0).school_age - 1))

                '1-1
                aa1 = Ceiling(high_amount _
           * CDbl(edu_unv(0).first_year_money) / (numd))
                aa2 = Ceiling(high_amount _
          * CDbl(edu_unv(0).next_year_money) / (numd))
            End If
            Dim j As Double
            Dim j1 As Integer
            j = 0
            If (icry(0).sch_status_grade = 3) Then
                cc = 0
                jk1 = 0
                ee = 0
                hh = 0
                j = j
                bb = aa2
                jk3 = (1 + per / 100) ^ j * aa2

            End If

            If (icry(0).sch_status_grade = 2) Then
                cc = 0
                jk1 = 0
                j = j

                ee = aa2
                hh = (1 + per / 100) ^ j * aa2

                j = j + 1

                bb = aa2
                jk3 = (1 + per / 100) ^ j * aa2

            End If

            If (icry(0).sch_status_grade = 1) Then

                j = j

                'an year
                cc = aa1
                jk1 = (1 + per / 100) ^ j * aa1
                'Next year
                j = j + 1
                ee = aa2
                hh = (1 + per / 100) ^ j * aa2


                'Next year
                j = j + 1
                bb = aa2
                jk3 = (1 + per / 100) ^ j * aa2

            End If
            Dim sch_up As Double
            ' The pre-high-school recompute here also replaces the grade-based values, using the
            ' same base-date and birthday arithmetic as the child 4 handler.
            If (icry(0).sch_status_mno = "" Or icry(0).sch_status_mno = "幼稚園" Or icry(0).sch_status_mno = "小学校" Or icry(0).sch_status_mno = "中学校") Then

                If (fam_child(0).Isfam_birthdayNull = False) Then
                    Dim fam_birthday As String

                    fam_birthday = fam_child(0).fam_birthday


                    Dim fambd_splits As String()
                    fambd_splits = Split(fam_birthday, "/")
                    sch_up = bd_splits(0) - fambd_splits(0)
                    If ((fambd_splits(1) = 4 And fambd_splits(2) = 1) Or fambd_splits(1) < 4) Then
                        sch_up = sch_up + 1

                        'up
                    End If
                End If

                If ((bd_splits(1) = 4 And bd_splits(2) = 1) Or bd_splits(1) < 4) Then
                    sch_up = sch_up - 1
                    'down

                End If

                Dim ssv As Double

                ssv = 16 - sch_up
                'bigin_yearをアップした後
                j = ssv

                'an year

                cc = aa1
                jk1 = (1 + per / 100) ^ j * aa1

                'Next year
                j = j + 1
                ee = aa2
                hh = (1 + per / 100) ^ j * aa2

                'Next year
                j = j + 1
                bb = aa2
                jk3 = (1 + per / 100) ^ j * aa2


            End If

            'case certain sch_status
            'Now val control not add
            Child_edu_tblTableAdapter.high_val_up(CType(cc, Decimal?), CType(ee, Decimal?), CType(bb, Decimal?),
            CType(jk1, Decimal?), CType(hh, Decimal?), CType(jk3, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(icry(0).child_edu_no, Integer?))

            Dim ic As moneyDataSet.child_edu_tblDataTable
            ' The slot number 5 must match this handler's child, or the totals shown and stored
            ' would come from the other child's row.
            ic = Child_edu_tblTableAdapter.GetData(CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), 5)

            Dim beout As Double
            Dim upbeout As Double


            If (ic.Rows.Count > 0) Then

                For ii = 0 To ic.Rows.Count - 1

                    '今の教育費合計
                    beout = CDbl(ic(ii).kind_school_val + ic(ii).ele_school_val + ic(ii).mid_school_val + ic(ii).high_school_val + ic(ii).univ_school_val)

                    '今の教育費UP合計
                    upbeout = Round((ic(ii).kind1_upval + ic(ii).kind2_upval + ic(ii).kind3_upval + ic(ii).kind4_upval + ic(ii).kind5_upval + ic(ii).kind6_upval _
                                      + ic(ii).ele1_upval + ic(ii).ele2_upval + ic(ii).ele3_upval + ic(ii).ele4_upval + ic(ii).ele5_upval + ic(ii).ele6_upval _
                                      + ic(ii).mid1_upval + ic(ii).mid2_upval + ic(ii).mid3_upval _
                                      + ic(ii).high1_upval + ic(ii).high2_upval + ic(ii).high3_upval _
                                      + ic(ii).uni1_upval + ic(ii).uni2_upval + ic(ii).uni3_upval + ic(ii).uni4_upval + ic(ii).uni5_upval + ic(ii).uni6_upval _
                                      ), 0, MidpointRounding.AwayFromZero)

                Next
            End If

            chi_edu_all_val_label5.Text = CStr(beout)
            chi_edu_all_upval_label5.Text = CStr(upbeout)

            Child_edu_tblTableAdapter.all_val_up(CType(beout, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(icry(0).child_edu_no, Integer?))
            Child_edu_tblTableAdapter.upall_val_up(CType(upbeout, Decimal?), CType(plan_sel_family_no.Text, Integer?), CType(sel_fami_pat_no.Text, Integer?), CType(icry(0).child_edu_no, Integer?))

            cals.plan_sel_family_no = plan_sel_family_no
            cals.sel_fami_pat_no = sel_fami_pat_no
            cals.chi_edu_all_cal(Me)

            'calc table transafer to main form

        End If

    End Sub
End Class
