Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Office.Interop.Excel
Imports System.Text.RegularExpressions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'datagridview検証処理
    Private Sub Validate2(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles profile_family_datalist.CellValidating
        ' The uniqueness checks compare against the stored rows for the selected family number and
        ' pattern number, which are read again on every validation. Unsaved edits in other grid
        ' rows are not seen by these checks.
        Dim tables As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
        ' age_text holds the proposed text of whichever column is being edited. Depending on the
        ' column it is a name, a relation label, a birth date or the column 3 value, not only an
        ' age. It is set once from FormattedValue and never reassigned.
        Dim age_text As String
        ' The handler is wired only to profile_family_datalist, so dgv and profile_family_datalist
        ' name the same grid. dgv.Item(column, e.RowIndex) reads the committed cell values of the
        ' row being edited, while the error text is set through the field.
        Dim dgv As DataGridView = CType(sender, System.Windows.Forms.DataGridView)

        ' FormattedValue holds the proposed text of the edited cell. The cell's Value is only
        ' replaced after validation passes.
        age_text = e.FormattedValue.ToString

        ' An empty cell skips every check and every update. Only column 0 has a follow-up, in the
        ' Else branch.
        If age_text <> "" Then
            ' Each column has its own rule: 0 is checked for duplicate names, 1 for duplicate
            ' relations and 2 for the date format, while 3 only triggers updates. Columns 0, 1 and
            ' 3 may refresh the tables of a child slot, and column 2 writes nothing.
            Select Case e.ColumnIndex
                ' For a name edit the duplicate check runs first. The child tables are refreshed
                ' with the new name only if no duplicate cancelled the edit.
                Case 0
                    ' Rows are matched by the id in cell 6, so the edited row's own stored row is
                    ' skipped whatever order the grid shows. The comparison is exact, and each
                    ' matching row shows its own message box.
                    For i As Integer = 0 To tables.Rows.Count - 1
                        ' OrElse matters here. When cell 6 is null the row has no id to compare,
                        ' so the <> test is skipped and every stored row is treated as a different
                        ' row. For example, typing a name that a stored row already uses into a
                        ' row whose cell 6 is empty is rejected.
                        If IsDBNull(dgv.Item(6, e.RowIndex).Value) OrElse dgv.Item(6, e.RowIndex).Value <> tables(i).id Then
                            ' Reading fam_name on a typed row whose column is null raises an
                            ' exception, so the null test guards it. Stored rows without a name
                            ' never count as duplicates.
                            If tables(i).Isfam_nameNull = False Then
                                If age_text = tables(i).fam_name Then
                                    ' The error text is set on the whole row, so the grid marks
                                    ' that row in addition to showing the message box.
                                    profile_family_datalist.Rows(e.RowIndex).ErrorText = "同じ名前がありますので変更してください。"
                                    MessageBox.Show("同じ名前がありますので変更してください。")
                                    ' Setting e.Cancel keeps the cell in edit mode, and the
                                    ' education updates below are then skipped for this row.
                                    e.Cancel = True
                                End If
                            End If
                        End If
                    Next

                    ' Cell 1 is read from its committed Value, so a relation typed into the same
                    ' row but not yet validated is not seen here. A null relation skips the update
                    ' with no message.
                    If Not e.Cancel AndAlso Not IsDBNull(dgv.Item(1, e.RowIndex).Value) Then
                        ' Only the relations 子供１ to 子供８ have education tables. The relation is
                        ' read from cell 1's committed Value. A birth date must also be present in
                        ' cell 2, or no update happens.
                        If dgv.Item(1, e.RowIndex).Value = "子供１" Or dgv.Item(1, e.RowIndex).Value = "子供２" Or dgv.Item(1, e.RowIndex).Value = "子供３" Or dgv.Item(1, e.RowIndex).Value = "子供４" Or dgv.Item(1, e.RowIndex).Value = "子供５" Or dgv.Item(1, e.RowIndex).Value = "子供６" Or dgv.Item(1, e.RowIndex).Value = "子供７" Or dgv.Item(1, e.RowIndex).Value = "子供８" Then
                            ' Without a stored birth date child_check is not called, so a child
                            ' row with a name but no date is accepted and no table is updated.
                            If Not IsDBNull(dgv.Item(2, e.RowIndex).Value) Then
                                ' str is declared inside each branch, so each column's update uses
                                ' the child_check result it computed itself.
                                Dim str() As String
                                ' Only the first two entries that child_check returns for the
                                ' stored birth date are passed on to sch_status_up.
                                str = child_check(dgv.Item(2, e.RowIndex).Value)

                                ' The new name is passed as age_text because, while CellValidating
                                ' runs, the cell's Value still holds the name from before this
                                ' edit. Each child slot n updates Child_edu_tbl n and the four
                                ' Eme_chi_edu_tbl k_n tables together. Adding or removing a slot
                                ' means changing all five calls here and in the matching blocks
                                ' under columns 1 and 3.
                                If dgv.Item(1, e.RowIndex).Value = "子供１" Then
                                    ' All five calls get the same arguments: the first two entries
                                    ' from child_check, the name, and the family and pattern
                                    ' numbers also used for GetData. Every update is therefore
                                    ' scoped to the same family and pattern as the uniqueness
                                    ' check.
                                    Child_edu_tbl1TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    ' The Eme_chi_edu_tbl adapters are named tbl k_n, with k from
                                    ' 1 to 4 and n the child slot, so slot 1 touches tbl1_1,
                                    ' tbl2_1, tbl3_1 and tbl4_1.
                                    Eme_chi_edu_tbl1_1TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_1TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_1TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_1TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                ' These are separate If statements that each re-read cell 1. A
                                ' relation equals at most one label, so at most one of the eight
                                ' blocks runs per validation.
                                If dgv.Item(1, e.RowIndex).Value = "子供２" Then
                                    Child_edu_tbl2TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_2TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_2TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_2TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_2TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If dgv.Item(1, e.RowIndex).Value = "子供３" Then
                                    Child_edu_tbl3TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_3TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_3TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_3TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_3TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If dgv.Item(1, e.RowIndex).Value = "子供４" Then
                                    Child_edu_tbl4TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_4TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_4TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_4TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_4TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If dgv.Item(1, e.RowIndex).Value = "子供５" Then
                                    Child_edu_tbl5TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_5TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_5TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_5TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_5TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If dgv.Item(1, e.RowIndex).Value = "子供６" Then
                                    Child_edu_tbl6TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_6TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_6TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_6TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_6TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If dgv.Item(1, e.RowIndex).Value = "子供７" Then
                                    Child_edu_tbl7TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_7TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_7TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_7TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_7TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                ' Slot 8 is the last one. A relation outside 子供１ to 子供８ never
                                ' reaches these blocks, because the outer test has already
                                ' filtered it out.
                                If dgv.Item(1, e.RowIndex).Value = "子供８" Then
                                    Child_edu_tbl8TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_8TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_8TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_8TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_8TableAdapter.sch_status_up(str(0), str(1), age_text, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                            End If
                        End If
                    End If

                ' For a relation edit, a duplicate check runs against all stored relations, then a
                ' second check for 本人 and 配偶者, and only after that the child slot update for the
                ' new label.
                Case 1
                    ' tables was loaded once at the top of the handler, so this loop, the next one
                    ' and the name check all see the same snapshot of stored rows.
                    For i As Integer = 0 To tables.Rows.Count - 1
                        ' This is the same id test as the name check. With an empty cell 6 every
                        ' stored row is compared. With an id, the row's own stored relation is
                        ' ignored, so re-entering the current relation is accepted.
                        If IsDBNull(dgv.Item(6, e.RowIndex).Value) OrElse dgv.Item(6, e.RowIndex).Value <> tables(i).id Then
                            ' Stored rows whose relation is null are skipped, which avoids reading
                            ' a null typed column and means an unset relation can never clash.
                            If tables(i).Isrelation_mnoNull = False Then
                                ' For example, if a stored row with another id holds 子供２, typing
                                ' 子供２ here shows the message and cancels, and every later step in
                                ' this handler sees e.Cancel set.
                                If age_text = tables(i).relation_mno Then
                                    ' This matches rows by the id in cell 6, like the name check,
                                    ' and the relation text must match exactly.
                                    profile_family_datalist.Rows(e.RowIndex).ErrorText = "同じ続柄は設定できません。"
                                    MessageBox.Show("同じ続柄は設定できません。")
                                    ' The loop continues after a match, so several stored rows
                                    ' with the same relation would each show a message. Once set,
                                    ' e.Cancel stays True for the rest of the handler.
                                    e.Cancel = True
                                End If
                            End If
                        End If
                    Next

                    ' This second pass applies only to 本人 and 配偶者. The edit is rejected, with no
                    ' message, when another stored row already holds that relation and its id
                    ' differs from the id in cell 6 of this row.
                    For i As Integer = 0 To tables.Rows.Count - 1
                        ' When cell 6 holds an id, a clash on 本人 or 配偶者 meets the same conditions
                        ' as in the first loop, so its message has already appeared before this
                        ' pass sets e.Cancel again.
                        If tables(i).Isrelation_mnoNull = False Then
                            ' Both sides must equal the same label, so 本人 is only compared with
                            ' stored 本人 rows and 配偶者 only with stored 配偶者 rows. Other labels never
                            ' match in this loop.
                            If age_text = "本人" And tables(i).relation_mno = "本人" And dgv.Item(6, e.RowIndex).Value <> tables(i).id Then

                                ' No ErrorText or message is set on this line, so only the earlier
                                ' loop tells the user why the edit is refused.
                                e.Cancel = True
                            End If
                            If age_text = "配偶者" And tables(i).relation_mno = "配偶者" And dgv.Item(6, e.RowIndex).Value <> tables(i).id Then

                                e.Cancel = True
                            End If
                        End If
                    Next

                    ' Relations other than the eight child labels, such as 本人 or 配偶者, finish here
                    ' after the checks above, with no table update.
                    If age_text = "子供１" Or age_text = "子供２" Or age_text = "子供３" Or age_text = "子供４" Or age_text = "子供５" Or age_text = "子供６" Or age_text = "子供７" Or age_text = "子供８" Then
                        ' The relation must not have been rejected above, and both the name in
                        ' cell 0 and the birth date in cell 2 must be filled for the education
                        ' update to run.
                        If Not e.Cancel AndAlso Not IsDBNull(dgv.Item(0, e.RowIndex).Value) Then
                            ' Because e.Cancel is tested first, a relation rejected as a duplicate
                            ' never updates the child tables. A refused 子供２ therefore cannot
                            ' overwrite the slot 2 data of another row.
                            If Not IsDBNull(dgv.Item(2, e.RowIndex).Value) Then
                                Dim str() As String
                                ' The birth date comes from cell 2's committed Value, so a date
                                ' still being edited in the same row is not used.
                                str = child_check(dgv.Item(2, e.RowIndex).Value)
                                ' The relation comes from age_text because cell 1's Value still
                                ' holds the previous relation, and the name comes from cell 0.
                                ' Only the tables of the new child slot are updated. The slot this
                                ' row held before is left as it is.
                                If age_text = "子供１" Then
                                    ' Cell 0's Value is passed as the name. It is the row's
                                    ' current name, because this edit is to column 1, not column
                                    ' 0.
                                    Child_edu_tbl1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)

                                    ' The four Eme_chi_edu_tbl k_1 adapters take the same
                                    ' arguments as Child_edu_tbl1, which keeps the five tables of
                                    ' slot 1 in step.
                                    Eme_chi_edu_tbl1_1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If

                                ' For example, changing a row from 子供１ to 子供２ runs only this
                                ' block. It passes the row's name from cell 0 and the child_check
                                ' result for its stored birth date to the five slot 2 tables.
                                If age_text = "子供２" Then
                                    Child_edu_tbl2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If age_text = "子供３" Then
                                    Child_edu_tbl3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If age_text = "子供４" Then
                                    Child_edu_tbl4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If age_text = "子供５" Then
                                    Child_edu_tbl5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If age_text = "子供６" Then
                                    Child_edu_tbl6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If age_text = "子供７" Then
                                    Child_edu_tbl7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If
                                If age_text = "子供８" Then
                                    Child_edu_tbl8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl1_8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl2_8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl3_8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    Eme_chi_edu_tbl4_8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                End If

                            End If
                        End If
                    End If

                ' Column 2 only validates the text. A passing birth date is not used to refresh
                ' the child tables, which read cell 2 only when column 0, 1 or 3 is edited.
                Case 2 '生年月日
                    ' The pattern accepts years 1900 to 2099, months 1 to 12 and days 1 to 31,
                    ' each with or without a leading zero, separated by slashes. For example,
                    ' 1974/2/3 and 1974/02/03 both match, while 1974-02-03 does not.
                    Dim r As New Regex("(19|20)[0-9][0-9]/(0?[1-9]|1[0-2])/(0?[1-9]|[1-2][0-9]|3[0-1])")
                    ' IsMatch is not anchored, so it succeeds when the pattern appears anywhere in
                    ' the text. For example, 1974/02/03abc passes this test and is left to
                    ' Date.TryParse below.
                    If r.IsMatch(age_text) = False Then
                        profile_family_datalist.Rows(e.RowIndex).ErrorText = "生年月日は、西暦で例：1974/02/03の形式で入れてください"
                        MessageBox.Show("生年月日は、西暦で例：1974/02/03の形式で入れてください")
                        ' Cancelling keeps the cell in edit mode until a matching date is entered
                        ' or the edit is undone.
                        e.Cancel = True
                    Else
                        ' The regex accepts impossible dates such as 2023/02/30 or 1974/04/31,
                        ' because it allows any day from 1 to 31 with any month.
                        Dim age_date As Date
                        ' Date.TryParse uses the current culture and the real calendar, so
                        ' 2023/02/30 fails here and gets the same message and cancel as a format
                        ' error. A date such as 1974/02/03 parses and is accepted.
                        If Not Date.TryParse(age_text, age_date) Then
                            ' The regex failure and the parse failure set identical text, so the
                            ' message does not say which of the two tests failed.
                            profile_family_datalist.Rows(e.RowIndex).ErrorText = "生年月日は、西暦で例：1974/02/03の形式で入れてください"
                            MessageBox.Show("生年月日は、西暦で例：1974/02/03の形式で入れてください")
                            ' Together with the cancel above, the user stays in the cell until the
                            ' text both matches the pattern and parses as a real date.
                            e.Cancel = True
                        End If
                    End If

                ' Column 3 behaves differently by relation. Child rows refresh their slot tables,
                ' a 本人 row updates the income table, and any other or null relation accepts the
                ' edit with no update.
                Case 3 '性別
                    ' Changing this column refreshes school status using the name from cell 0 and
                    ' the birth date from cell 2. The edited value itself is not passed to
                    ' sch_status_up.
                    If Not IsDBNull(dgv.Item(1, e.RowIndex).Value) Then
                        ' The relation comes from cell 1's committed Value. Because this edit is
                        ' to column 3, that Value is the row's current relation.
                        If dgv.Item(1, e.RowIndex).Value = "子供１" Or dgv.Item(1, e.RowIndex).Value = "子供２" Or dgv.Item(1, e.RowIndex).Value = "子供３" Or dgv.Item(1, e.RowIndex).Value = "子供４" Or dgv.Item(1, e.RowIndex).Value = "子供５" Or dgv.Item(1, e.RowIndex).Value = "子供６" Or dgv.Item(1, e.RowIndex).Value = "子供７" Or dgv.Item(1, e.RowIndex).Value = "子供８" Then
                            ' Name and birth date must both be present. If either is null, the
                            ' edit is accepted and no child table is touched.
                            If Not IsDBNull(dgv.Item(0, e.RowIndex).Value) Then
                                If Not IsDBNull(dgv.Item(2, e.RowIndex).Value) Then
                                    Dim str() As String
                                    ' child_check receives the stored birth date, not age_text, so
                                    ' the column 3 value has no effect on what child_check
                                    ' returns.
                                    str = child_check(dgv.Item(2, e.RowIndex).Value)

                                    ' This block makes the same slot 1 calls as under column 0,
                                    ' but it passes the committed name from cell 0, because the
                                    ' name itself is not being edited.
                                    If dgv.Item(1, e.RowIndex).Value = "子供１" Then
                                        Child_edu_tbl1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl1_1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl2_1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl3_1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl4_1TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    End If
                                    If dgv.Item(1, e.RowIndex).Value = "子供２" Then
                                        Child_edu_tbl2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl1_2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl2_2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl3_2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl4_2TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    End If
                                    If dgv.Item(1, e.RowIndex).Value = "子供３" Then
                                        Child_edu_tbl3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl1_3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl2_3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl3_3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl4_3TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    End If
                                    If dgv.Item(1, e.RowIndex).Value = "子供４" Then
                                        Child_edu_tbl4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl1_4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl2_4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl3_4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl4_4TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    End If
                                    If dgv.Item(1, e.RowIndex).Value = "子供５" Then
                                        Child_edu_tbl5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl1_5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl2_5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl3_5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl4_5TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    End If
                                    If dgv.Item(1, e.RowIndex).Value = "子供６" Then
                                        Child_edu_tbl6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl1_6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl2_6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl3_6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl4_6TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    End If
                                    If dgv.Item(1, e.RowIndex).Value = "子供７" Then
                                        Child_edu_tbl7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl1_7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl2_7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl3_7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl4_7TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    End If
                                    If dgv.Item(1, e.RowIndex).Value = "子供８" Then
                                        Child_edu_tbl8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl1_8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl2_8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl3_8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                        Eme_chi_edu_tbl4_8TableAdapter.sch_status_up(str(0), str(1), dgv.Item(0, e.RowIndex).Value, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                                    End If
                                End If
                            End If

                        ElseIf dgv.Item(1, e.RowIndex).Value = "本人" Then
                            ' For 本人, the income table receives age_text when it is a whole number,
                            ' because during CellValidating this cell's Value still holds the value
                            ' from before this edit.
                            Dim new_age As Integer
                            ' Only whole numbers reach all_income1_age_up. For example, 45 is
                            ' passed as 45, while 45歳 or 4.5 fail Integer.TryParse. In that case
                            ' nothing is updated, and because e.Cancel stays False the edit is
                            ' still accepted without a message.
                            If Integer.TryParse(age_text, new_age) Then All_income_tblTableAdapter.all_income1_age_up(new_age, plan_sel_family_no.Text, sel_fami_pat_no.Text)
                        End If

                    End If

                ' Column 4, like any column not listed in this Select, is accepted without a
                ' check.
                Case 4

            End Select

        Else
            '名前入れてなくて年齢のデータが入っていたもの(7で出ている)
            If e.ColumnIndex = 0 Then
                ' Only column 0 gets a follow-up for empty text. Clearing a relation, birth date
                ' or column 3 value lands in this Else branch and is accepted with no message and
                ' no update.
                If String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
                    '最後の行かどうかを調べる
                    If dgv.CurrentRow.IsNewRow = False Then
                        ' The message appears only for rows other than the new-row placeholder, so
                        ' leaving the blank new row does not prompt. The edit is not cancelled, so
                        ' the empty name is still accepted.
                        MessageBox.Show("名前を入れてください。")
                    End If
                End If
            End If
        End If

    End Sub

End Class
