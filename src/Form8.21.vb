' Handles validation of the preuni3_val_text box on Form8. It saves pending edits, grows the
' entered amount by a yearly percentage read from increase_budget_pay_tbl, and writes the grown
' value, the six-box preuni total and two row-level grand totals back to eme_chi_edu_tbl through
' table-adapter queries. Every query is keyed by family_no_text and fami_pat_no_text, and the
' eme_chi_edu_tbl lookups also by edu_type and status_type. After the writes it refills this
' form's grid and hands the two key boxes to cals. For status_type 1 to 4 it then refills eight
' matching tables on the Form1 default instance and runs the matching cals calculation over Form1.
Imports Microsoft.Office.Interop
Imports System.Data.Common
Imports System.Data.SqlServerCe
Imports System.Data.Odbc

Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once the box has passed validation. Each lookup below reads row 0, so the keys must
    ''' find at least one row in eme_chi_edu_tbl, fam_pat_tbl, increase_budget_pay_tbl and the
    ''' child's fam_stru_tbl. An empty result throws and ends the handler before any of the later
    ''' writes.
    ''' </summary>
    Private Sub preuni3_val_text_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles preuni3_val_text.Validated
        ' Committing the bound edit and saving the dataset first means the queries below read the
        ' value just typed rather than the previously stored one.
        EmechiedutblBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(MoneyDataSet)
        Dim eme As MoneyDataSet.eme_chi_edu_tblDataTable
        Dim eme1 As MoneyDataSet.increase_budget_pay_tblDataTable
        Dim inc1 As MoneyDataSet.fam_pat_tblDataTable
        Dim inc3 As MoneyDataSet.fam_stru_tblDataTable
        Dim ye As Integer
        eme = Me.Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)
        inc1 = Me.Fam_pat_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text)
        Dim strurt As String = inc1.Item(0).base_date
        Dim base_nets As String()
        base_nets = Split(strurt, "/")
        eme1 = Me.Increase_budget_pay_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text)
        Dim mi1 As Decimal
        ' education_up_per is used as a percentage, so 5 means 5% a year. Only the first
        ' increase_budget_pay_tbl row is read.
        mi1 = eme1.Item(0).education_up_per
        ' The child's fam_stru_tbl row is found through child_edu_fs_no of the first
        ' eme_chi_edu_tbl row, and its age sets the number of compounding years.
        inc3 = Me.Fam_stru_tblTableAdapter.GetDataBy1(family_no_text.Text, fami_pat_no_text.Text, eme.Item(0).child_edu_fs_no)
        ' An empty box counts as 0, and a decimal entry is rounded.
        ye = box_val(preuni3_val_text.Text)
        Dim yu As Integer
        Dim y3 As Integer
        ' Together the two steps give 19 minus the child's age. Age 10 gives 9 years. Age 19 gives
        ' 0, so the amount passes through unchanged. An age above 19 gives a negative exponent
        ' that shrinks the amount.
        y3 = 23 - inc3(0).age
        y3 = y3 - 4
        ' This is compound growth. The ^ result is a Double and is rounded when assigned to the
        ' Integer yu. Example: ye 10000, mi1 5 and y3 9 give 10000 × 1.05^9 ≈ 15513.28, stored as
        ' 15513.
        yu = (1 + mi1 / 100) ^ y3 * ye
        ' Stores the grown figure on the eme_chi_edu_tbl row identified by the first row's
        ' emergency_pat_no and child_edu_no. The later writes target this same row.
        Me.Eme_chi_edu_tblTableAdapter.preuni3_upval_up(yu, family_no_text.Text, fami_pat_no_text.Text, eme.Item(0).emergency_pat_no, eme.Item(0).child_edu_no)
        ' A blank box counts as 0.
        preuni_all_val.Text = box_val(preuni1_val_text.Text) + box_val(preuni2_val_text.Text) + box_val(preuni3_val_text.Text) + box_val(preuni4_val_text.Text) + box_val(preuni5_val_text.Text) + box_val(preuni6_val_text.Text)
        ' Saves the six-box total just placed in preuni_all_val, passing the box's text, to the
        ' same row as the grown value.
        Me.Eme_chi_edu_tblTableAdapter.preuni_school_val_up(preuni_all_val.Text, family_no_text.Text, fami_pat_no_text.Text, eme.Item(0).emergency_pat_no, eme.Item(0).child_edu_no)
        Dim qw As Integer
        Dim qw1 As Integer
        Dim eme2 As MoneyDataSet.eme_chi_edu_tblDataTable
        ' Reads the rows again after the two updates, so the sums below use the stored state
        ' rather than the first query's result.
        eme2 = Me.Eme_chi_edu_tblTableAdapter.GetData(family_no_text.Text, fami_pat_no_text.Text, edu_type.Text, status_type.Text)

        If eme2.Rows.Count > 0 Then
            ' Each pass overwrites qw and qw1 instead of adding to them, so the totals written
            ' afterwards are those of the last row returned. With no rows, both stay 0. The sums
            ' cover the kind, ele, mid, high and uni fields, 24 in all, and no preuni field.
            For k = 0 To eme2.Rows.Count - 1
                qw = eme2(k).kind1_val + eme2(k).kind2_val + eme2(k).kind3_val + eme2(k).kind4_val + eme2(k).kind5_val + eme2(k).kind6_val + _
                eme2(k).ele1_val + eme2(k).ele2_val + eme2(k).ele3_val + eme2(k).ele4_val + eme2(k).ele5_val + eme2(k).ele6_val + _
                eme2(k).mid1_val + eme2(k).mid2_val + eme2(k).mid3_val + eme2(k).high1_val + eme2(k).high2_val + eme2(k).high3_val + _
                eme2(k).uni1_val + eme2(k).uni2_val + eme2(k).uni3_val + eme2(k).uni4_val + eme2(k).uni5_val + eme2(k).uni6_val

                ' qw1 sums the _upval counterparts of the same 24 fields. This is the kind of
                ' column that preuni3_upval_up fills with a grown figure above.
                qw1 = eme2(k).kind1_upval + eme2(k).kind2_upval + eme2(k).kind3_upval + eme2(k).kind4_upval + eme2(k).kind5_upval + eme2(k).kind6_upval + _
                          eme2(k).ele1_upval + eme2(k).ele2_upval + eme2(k).ele3_upval + eme2(k).ele4_upval + eme2(k).ele5_upval + eme2(k).ele6_upval + _
                          eme2(k).mid1_upval + eme2(k).mid2_upval + eme2(k).mid3_upval + eme2(k).high1_upval + eme2(k).high2_upval + eme2(k).high3_upval + _
                          eme2(k).uni1_upval + eme2(k).uni2_upval + eme2(k).uni3_upval + eme2(k).uni4_upval + eme2(k).uni5_upval + eme2(k).uni6_upval
            Next
        End If
        chi_edu_all_val_text.Text = qw
        chi_edu_all_upval_text.Text = qw1
        ' Both totals go to the row keyed by the first eme row's emergency_pat_no and
        ' child_edu_no, matching the earlier writes.
        Me.Eme_chi_edu_tblTableAdapter.all_val_up(qw, family_no_text.Text, fami_pat_no_text.Text, eme.Item(0).emergency_pat_no, eme.Item(0).child_edu_no)
        Me.Eme_chi_edu_tblTableAdapter.upall_val_up(qw1, family_no_text.Text, fami_pat_no_text.Text, eme.Item(0).emergency_pat_no, eme.Item(0).child_edu_no)

        ' Refilling the bound table lets the grid show the values written through the adapter
        ' queries, since those writes did not go through this dataset's rows.
        Me.Eme_chi_edu_tblTableAdapter.Fill(Me.MoneyDataSet.eme_chi_edu_tbl, Me.family_no_text.Text, Me.fami_pat_no_text.Text, Me.edu_type.Text, Me.status_type.Text)

        'ข้อมูลในกริบ
        Me.cals.plan_sel_family_no = Me.family_no_text

        ' cals receives the text box controls themselves, not their text, so it holds references
        ' to this form's controls.
        Me.cals.sel_fami_pat_no = Me.fami_pat_no_text

        ' status_type.Text is compared with a number, so the text is converted to a number. Text
        ' that is not a number throws. A value outside 1 to 4 skips every Form1 refresh and
        ' calculation. Each branch refills its eight tables in the same _1 to _8 order before
        ' calling its cals method.
        If Me.status_type.Text = 1 Then
            '************************************************************-''
            '   แหล่งที่ 1 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพปัจจุบัน      ''
            Form1.Eme_chi_edu_tbl1_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 2 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพคาดการณ์      ''
            Form1.Eme_chi_edu_tbl1_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 3 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณโดยระบบ  ''
            Form1.Eme_chi_edu_tbl1_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 4 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณโดยผู้ใช้     ''
            Form1.Eme_chi_edu_tbl1_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 5 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับความสำคัญ  ''
            Form1.Eme_chi_edu_tbl1_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 6 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับวันเกษียณ''
            Form1.Eme_chi_edu_tbl1_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 7 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับอัตราเบี้ย ''
            Form1.Eme_chi_edu_tbl1_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพสรุป             ''
            Form1.Eme_chi_edu_tbl1_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl1_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' The call comes after all eight tbl1 tables are refilled, so maineme_chi_edu_all_cal
            ' is handed Form1 with this family and pattern's current rows loaded.
            Me.cals.maineme_chi_edu_all_cal(Form1)
        ElseIf Me.status_type.Text = 2 Then

            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพปัจจุบัน      ''
            Form1.Eme_chi_edu_tbl2_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพคาดการณ์      ''
            Form1.Eme_chi_edu_tbl2_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณโดยระบบ  ''
            Form1.Eme_chi_edu_tbl2_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณโดยผู้ใช้     ''
            Form1.Eme_chi_edu_tbl2_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับความสำคัญ  ''
            Form1.Eme_chi_edu_tbl2_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับวันเกษียณ''
            Form1.Eme_chi_edu_tbl2_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับอัตราเบี้ย ''
            Form1.Eme_chi_edu_tbl2_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 8 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพสรุป             ''
            Form1.Eme_chi_edu_tbl2_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl2_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Status 2 pairs the tbl2 tables with subeme_chi_edu_all_cal, the sub counterpart of
            ' the status 1 call.
            Me.cals.subeme_chi_edu_all_cal(Form1)
        ElseIf Me.status_type.Text = 3 Then

            ' The tbl3 set is refilled in the same eight-step order as the earlier branches.
            Form1.Eme_chi_edu_tbl3_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 9 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพคาดการณ์      ''
            Form1.Eme_chi_edu_tbl3_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 9 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณโดยระบบ  ''
            Form1.Eme_chi_edu_tbl3_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 9 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณโดยผู้ใช้     ''
            Form1.Eme_chi_edu_tbl3_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 9 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับความสำคัญ  ''
            Form1.Eme_chi_edu_tbl3_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 9 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับวันเกษียณ''
            Form1.Eme_chi_edu_tbl3_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 9 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับอัตราเบี้ย ''
            Form1.Eme_chi_edu_tbl3_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 9 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพสรุป             ''
            Form1.Eme_chi_edu_tbl3_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl3_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Status 3 switches to maininc_chi_edu_all_cal, while the tables it refills keep the
            ' eme_chi_edu prefix.
            Me.cals.maininc_chi_edu_all_cal(Form1)

            '   แหล่งที่ 10 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพปัจจุบัน      ''
        ElseIf Me.status_type.Text = 4 Then

            ' The tbl4 set follows the same eight-step refill order before its calculation.
            Form1.Eme_chi_edu_tbl4_1TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_1, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 10 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพคาดการณ์      ''
            Form1.Eme_chi_edu_tbl4_2TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_2, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 10 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณโดยระบบ  ''
            Form1.Eme_chi_edu_tbl4_3TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_3, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 10 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณโดยผู้ใช้     ''
            Form1.Eme_chi_edu_tbl4_4TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_4, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 10 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับความสำคัญ  ''
            Form1.Eme_chi_edu_tbl4_5TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_5, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 10 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับวันเกษียณ''
            Form1.Eme_chi_edu_tbl4_6TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_6, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 10 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพค่าที่คำนวณปรับอัตราเบี้ย ''
            Form1.Eme_chi_edu_tbl4_7TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_7, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            '   แหล่งที่ 10 ค่าใช้จ่ายเมื่อเกิดเหตุฉุกเฉิน สภาพสรุป             ''
            Form1.Eme_chi_edu_tbl4_8TableAdapter.Fill(Form1.MoneyDataSet.eme_chi_edu_tbl4_8, Me.family_no_text.Text, Me.fami_pat_no_text.Text)
            ' Status 4 pairs with subinc_chi_edu_all_cal, following status 3 the same way status 2
            ' follows status 1.
            Me.cals.subinc_chi_edu_all_cal(Form1)
        End If
    End Sub


End Class
