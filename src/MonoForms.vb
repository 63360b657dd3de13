''' <summary>
''' Mono の Windows フォームで、.NET と振る舞いが違う所を合わせる。各フォームの Load から Adjust を呼ぶ。
''' ・DataGridView は、一覧が空の時に行が入ると、最初の行の代わりに追加用の行を選んで新しい行を作り、読み込んだ
'''   行を表示しない。空になった一覧に最初の行が入るまでは追加用の行を隠す（行が入らずに読込が終わったら戻す）。
''' ・DataGridView の追加用の行に入っても DefaultValuesNeeded が起きず、行を二つ足して先の空の行を確定してしまう。また
'''   CellEndEdit の後も編集を終える処理が続くので、CellEndEdit で一覧を読み直すと落ちる。新しい行を確定するともう一度
'''   行を足して空の行を残し、読み直した一覧の最後の行を表示しない。新しい行を Esc で取り消しても、何も入れずに離れても
'''   残り、その後追加用の行を離れると別の行を取り消して落ちる。
'''   追加用の行へ移ると編集を終えた行の変更を取り消し、フォームの CellEndEdit より先に新しい行を作る。
'''   値を入れた新しい行から追加用の行に入っても行を確定せず、追加用の行を離れる所でその行を取り消して落ちる。
''' ・ContainerControl.Validate は何もしないので、.NET と同じく、フォーカスを離れる入力欄の値をデータに書き込む
'''   Validate を用意する（フォームの Validate から呼ぶ）。
''' ・ShowDialog で開いた画面を Visible = False で隠しても ShowDialog が終わらず、呼び出し元が使えないままになる。
''' ・ShowDialog の画面から Application.Exit で終えると、全ての画面が閉じても呼び出し元のメッセージループが終わらない。
''' ・入力欄の値をデータに書いても、同じ列に結び付いたほかの入力欄は古い値のままなので、.NET と同じく書いた値を映す。
''' ・ShowDialog が使えなくしたほかのフォームは FormClosed でしか戻らないので、.NET と同じく Dispose で閉じた時も戻す。
''' ・結び付いた一覧が空になっても、入力欄は前の行の値を表示したままになる。
''' ・BindingSource.EndEdit が、コードが入力欄に入れた値を行に書き込まない（.NET は書き込む）。
''' </summary>
Module MonoForms

    '各フォームで最後にフォーカスを受けた、データに結び付いた入力欄
    Private ReadOnly entered As New Dictionary(Of Form, Control)

    ''' <summary>
    ''' Handles to non-public members used to reach into the grid; each lookup yields Nothing when
    ''' the member does not exist in the running library. Events exposes a component's event list so
    ''' the form's CellEndEdit handlers can be taken out of it.
    ''' </summary>
    Private ReadOnly eventsProperty As Reflection.PropertyInfo = GetType(System.ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    ''' <summary>
    ''' Key for CellEndEdit in that event list; the ?. makes it Nothing when the field is absent,
    ''' and then the CellEndEdit wrapping below is skipped.
    ''' </summary>
    Private ReadOnly cellEndEditKey As Object = GetType(DataGridView).GetField("CellEndEditEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)?.GetValue(Nothing)
    ''' <summary>
    ''' Flag the grid keeps while a new row is being edited; the handlers below set and clear it
    ''' directly.
    ''' </summary>
    Private ReadOnly newRowEditing As Reflection.FieldInfo = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    Private ReadOnly prepareEditingRow As Reflection.MethodInfo = GetType(DataGridView).GetMethod("PrepareEditingRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    ''' <summary>
    ''' Raises DefaultValuesNeeded; it is invoked by hand when the user enters the add row.
    ''' </summary>
    Private ReadOnly defaultValuesNeeded As Reflection.MethodInfo = GetType(DataGridView).GetMethod("OnDefaultValuesNeeded", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    ''' <summary>
    ''' Removes a row from the collection by index; it drops the extra row that appears when a new
    ''' row is committed.
    ''' </summary>
    Private ReadOnly removeRowAt As Reflection.MethodInfo = GetType(DataGridViewRowCollection).GetMethod("RemoveAtInternal", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    ''' <summary>
    ''' Walks the control tree recursively. The top call (parent Nothing) registers the form-level
    ''' handlers once, and every call wires each child control and then descends into it. Each call
    ''' adds its handlers again, so Adjust is meant to run once per form. It must also run after the
    ''' form's own CellEndEdit handlers are attached, since only the handlers present at that point
    ''' are deferred.
    ''' </summary>
    Public Sub Adjust(ByVal form As Form, Optional ByVal parent As Control = Nothing)
        If parent Is Nothing Then
            ' Drops the form's last-entered control on dispose so the shared dictionary does not
            ' keep it.
            AddHandler form.Disposed, Sub(sender As Object, e As EventArgs) entered.Remove(form)
            ' Re-enables the forms that this form's ShowDialog disabled, even when it is disposed
            ' without FormClosed.
            AddHandler form.Disposed, Sub(sender As Object, e As EventArgs) EnableDisabledBy(form)
            'Visible = False で隠したモーダルの画面は、.NET と同じく ShowDialog を終える
            AddHandler form.VisibleChanged,
                Sub(sender As Object, e As EventArgs)
                    ' Only a hidden modal form without a result gets Cancel; assigning
                    ' DialogResult ends ShowDialog, and a result set earlier is kept.
                    If Not form.Visible AndAlso form.Modal AndAlso form.DialogResult = DialogResult.None Then form.DialogResult = DialogResult.Cancel
                End Sub
            'モーダルの画面から Application.Exit で終えると、全ての画面が閉じても呼び出し元のメッセージループが終わらず
            '（閉じた画面に終了を知らせる）、プログラムが残る。.NET と同じく、画面が全て閉じたら終える
            AddHandler form.FormClosing,
                Sub(sender As Object, e As FormClosingEventArgs)
                    ' Only a modal form closing because of Application.Exit arms the check.
                    If Not form.Modal OrElse e.CloseReason <> CloseReason.ApplicationExitCall Then Exit Sub
                    ' A 1 ms timer defers the check to later turns of the message loop. It keeps
                    ' ticking while any form is open and exits the process once none remain.
                    Dim later As New System.Windows.Forms.Timer With {.Interval = 1}
                    AddHandler later.Tick, Sub(s As Object, t As EventArgs) If Application.OpenForms.Count = 0 Then Environment.Exit(0)
                    later.Start()
                End Sub
        End If
        ' On the first call, If picks the form's controls; on recursive calls it picks the
        ' container passed at the end of the loop.
        For Each c As Control In If(parent, form).Controls
            Dim grid As DataGridView = TryCast(c, DataGridView)
            Dim bs As BindingSource = If(grid Is Nothing, Nothing, TryCast(grid.DataSource, BindingSource))
            ' The grid fixes apply only to grids bound through a BindingSource that allow adding
            ' rows. hidden is shared by the handlers below and by the queued callback.
            If bs IsNot Nothing AndAlso grid.AllowUserToAddRows Then
                Dim hidden As Boolean = False
                AddHandler bs.ListChanged,
                    Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                        ' A Reset with an empty list marks the start of a reload into an empty
                        ' grid.
                        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso bs.Count = 0 AndAlso grid.AllowUserToAddRows Then
                            '空になった一覧に行が入る間は追加用の行を隠す（行が入らなかった時は読込後に戻す）
                            hidden = True
                            grid.AllowUserToAddRows = False
                            ' Queued restore: if rows arrived before it runs, hidden is already
                            ' False and it does nothing. Without a window handle nothing is
                            ' queued, and the Enter handler restores the add row instead.
                            If form.IsHandleCreated Then form.BeginInvoke(New MethodInvoker(Sub() If hidden Then hidden = False : grid.AllowUserToAddRows = True))
                        ElseIf hidden AndAlso bs.Count > 0 Then
                            '最初の行が表示されたら追加用の行を戻し、.NET と同じく最初の行を選ぶ
                            hidden = False
                            grid.AllowUserToAddRows = True
                            Dim first As DataGridViewColumn = grid.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
                            ' Skipped when no column is visible.
                            If first IsNot Nothing Then grid.CurrentCell = grid.Rows(0).Cells(first.Index)
                        ElseIf hidden AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then
                            '行が入らずに読込が終わったら（空のまま読み直したら）すぐ追加用の行を戻す。.NET と同じく、空の一覧は
                            '追加用の行一つを表示する（RowCount = 1）
                            hidden = False
                            grid.AllowUserToAddRows = True
                        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso grid.Rows.Count - If(grid.NewRowIndex >= 0, 1, 0) > bs.Count Then
                            '新しい行を確定すると Mono はもう一度行を足し、空の行が残る。新しい行の編集も終わらないので、一覧を
                            '読み直すと最後の行を追加用の行と見て表示しない。足した行を外し、新しい行の編集を終える
                            removeRowAt.Invoke(grid.Rows, New Object() {grid.Rows.Count - 1 - If(grid.NewRowIndex >= 0, 1, 0)})
                            newRowEditing.SetValue(grid, False)
                        End If
                    End Sub
                ' Entering the grid brings back an add row that is still hidden.
                AddHandler grid.Enter, Sub(sender As Object, e As EventArgs) If hidden Then hidden = False : grid.AllowUserToAddRows = True
                '追加用の行に入った時、Mono は DefaultValuesNeeded を起こさない。また追加用の行を外す所で新しい行の編集を
                '取り消し、足した行を追加用の行と見てもう一度行を足すので、先の空の行が確定して選ばれたままになる（そこで
                '選んだ値は保存されず、行の番号も一つずれる）。.NET と同じく、入った行一つを新しい行にして既定値を入れ、
                'その下に追加用の行を置く
                Dim newRowColumn As Integer = -1
                '入った新しい行は、Mono では追加用の行でなくなるので、Esc で取り消しても何も入れずに離れても残る（その後
                '追加用の行を離れると、Mono は別の行を取り消して落ちる）。.NET と同じく、何も確定しないまま別の行へ移ると取り消す
                Dim added As DataRowView = Nothing
                AddHandler grid.CellEnter,
                    Sub(sender As Object, e As DataGridViewCellEventArgs)
                        ' Nothing is cancelled when no row is pending, on header cells, or while
                        ' moving within the pending row itself.
                        If added Is Nothing OrElse e.RowIndex < 0 OrElse grid.Rows(e.RowIndex).DataBoundItem Is added Then Exit Sub
                        ' Deleting the uncommitted DataRowView drops the pending row, and clearing
                        ' the flag stops the grid treating it as still under edit.
                        added.Delete()
                        added = Nothing
                        newRowEditing.SetValue(grid, False)
                    End Sub
                '値を入れた新しい行は、.NET と同じく離れる時に確定する（Mono は何も打たずに編集を終えても空の文字を入れる）
                AddHandler grid.CellValueChanged,
                    Sub(sender As Object, e As DataGridViewCellEventArgs)
                        ' Any non-empty value keeps the pending row: once added is cleared, later
                        ' moves no longer cancel it.
                        If e.RowIndex >= 0 AndAlso grid.Rows(e.RowIndex).DataBoundItem Is added AndAlso Convert.ToString(grid(e.ColumnIndex, e.RowIndex).Value) <> "" Then added = Nothing
                    End Sub
                '値を入れた新しい行から追加用の行に入っても、Mono は新しい行を確定せず次の行も作らない。その後追加用の行を離れると
                '確定していない行を取り消すので、選んだ行が消えて落ちる。.NET と同じく確定し、追加用の行で次の新しい行を作らせる
                AddHandler grid.CellEnter,
                    Sub(sender As Object, e As DataGridViewCellEventArgs)
                        ' Acts only when entering an add row that has no data item yet while the
                        ' previous new row is still flagged as under edit. Ending the binding
                        ' source's edit commits that row.
                        If e.RowIndex < 0 OrElse e.RowIndex <> grid.NewRowIndex OrElse grid.Rows(e.RowIndex).DataBoundItem IsNot Nothing OrElse Not CBool(newRowEditing.GetValue(grid)) Then Exit Sub
                        newRowEditing.SetValue(grid, False)
                        bs.EndEdit()
                    End Sub
                ' Remembers the column first entered on the add row so it can be restored after
                ' UserAddedRow; -1 means nothing is pending.
                AddHandler grid.CellEnter, Sub(sender As Object, e As DataGridViewCellEventArgs) If newRowColumn < 0 AndAlso e.RowIndex = grid.NewRowIndex Then newRowColumn = e.ColumnIndex
                AddHandler grid.CellEnter,
                    Sub(sender As Object, e As DataGridViewCellEventArgs)
                        ' An add-row position that already carries a data item is flagged as a row
                        ' under edit.
                        If e.RowIndex >= 0 AndAlso e.RowIndex = grid.NewRowIndex AndAlso grid.Rows(e.RowIndex).DataBoundItem IsNot Nothing Then newRowEditing.SetValue(grid, True)
                    End Sub
                AddHandler grid.UserAddedRow,
                    Sub(sender As Object, e As DataGridViewRowEventArgs)
                        If grid.CurrentRow Is Nothing Then Exit Sub
                        '入った列ではなく先頭の列が選ばれるので、入った列に戻す
                        If newRowColumn >= 0 AndAlso form.IsHandleCreated Then form.BeginInvoke(New MethodInvoker(
                            Sub()
                                If newRowColumn >= 0 AndAlso grid.CurrentCell IsNot Nothing AndAlso grid.CurrentCell.ColumnIndex <> newRowColumn AndAlso
                                    grid.CurrentCell.RowIndex <> grid.NewRowIndex Then grid.CurrentCell = grid(newRowColumn, grid.CurrentCell.RowIndex)
                                newRowColumn = -1
                            End Sub))
                        ' Raises DefaultValuesNeeded by hand for the row just created. Its
                        ' DataRowView is then kept as the pending row, which the CellEnter and
                        ' CellEndEdit handlers may cancel.
                        defaultValuesNeeded.Invoke(grid, New Object() {New DataGridViewRowEventArgs(grid.CurrentRow)})
                        added = TryCast(grid.CurrentRow.DataBoundItem, DataRowView)
                        ' If the add-row index points at a bound row, a fresh add row is prepared
                        ' beneath it, with the flag cleared around the call and set again
                        ' afterwards.
                        If grid.NewRowIndex >= 0 AndAlso grid.Rows(grid.NewRowIndex).DataBoundItem IsNot Nothing Then
                            newRowEditing.SetValue(grid, False)
                            prepareEditingRow.Invoke(grid, New Object() {False, False})
                            newRowEditing.SetValue(grid, True)
                        End If
                    End Sub
                'Mono は CellEndEdit の後も編集を終える処理を続けるので、そこで一覧を読み直す（CellEndEdit で保存して Fill
                'する）と消えた行を使って落ちる。フォームの CellEndEdit は編集を終えてから呼び、読み直した後、選んでいた
                'セルに戻す
                Dim events As System.ComponentModel.EventHandlerList = CType(eventsProperty.GetValue(grid, Nothing), System.ComponentModel.EventHandlerList)
                ' Takes the delegate the form registered for CellEndEdit. It is Nothing when the
                ' key was not found or no handler is attached, and then nothing is wrapped.
                Dim endEdit As DataGridViewCellEventHandler = If(cellEndEditKey Is Nothing, Nothing, TryCast(events(cellEndEditKey), DataGridViewCellEventHandler))
                If endEdit IsNot Nothing Then
                    ' The form's handlers are removed and called from the wrapper below instead,
                    ' after the grid has finished ending the edit.
                    events.RemoveHandler(cellEndEditKey, endEdit)
                    AddHandler grid.CellEndEdit,
                        Sub(sender As Object, e As DataGridViewCellEventArgs)
                            Dim afterEdit As MethodInvoker =
                                Sub()
                                    Dim cell As DataGridViewCell = grid.CurrentCell
                                    ' x and y keep the current cell; y is -1 on the add row, so
                                    ' that case returns to the add row instead.
                                    Dim x As Integer = If(cell Is Nothing, -1, cell.ColumnIndex)
                                    Dim y As Integer = If(cell Is Nothing OrElse cell.RowIndex = grid.NewRowIndex, -1, cell.RowIndex)
                                    Dim add As Boolean = grid.AllowUserToAddRows
                                    ' Adding rows is switched off while the form's handler runs
                                    ' and restored to the saved setting in Finally.
                                    grid.AllowUserToAddRows = False
                                    'Enter などで追加用の行へ移ると、Mono はフォームの CellEndEdit より先に新しい行を作るので、フォームの EndEdit
                                    'がその空の行を確定して保存する。.NET と同じく新しい行を作る前に呼ぶ（作った行は取り消す）
                                    If added IsNot Nothing AndAlso grid.Rows(e.RowIndex).DataBoundItem IsNot added Then added.Delete()
                                    added = Nothing
                                    Try
                                        endEdit(sender, e)
                                    Finally
                                        'フォームの CellEndEdit が例外で抜けても、追加用の行は戻す
                                        newRowEditing?.SetValue(grid, False)
                                        grid.AllowUserToAddRows = add
                                    End Try
                                    ' Reselects the former cell only if its row still exists after
                                    ' the form's reload.
                                    If x >= 0 AndAlso y >= 0 AndAlso y < grid.RowCount AndAlso y <> grid.NewRowIndex Then
                                        grid.CurrentCell = grid(x, y)
                                    ElseIf x >= 0 AndAlso grid.NewRowIndex >= 0 Then
                                        '追加用の行にいた時（そこで作った新しい行を取り消した時も）は、.NET と同じく追加用の行に戻す
                                        grid.CurrentCell = grid(x, grid.NewRowIndex)
                                    End If
                                End Sub
                            ' BeginInvoke runs the wrapper after Mono's own end-edit work; without
                            ' a handle it runs at once.
                            If form.IsHandleCreated Then form.BeginInvoke(afterEdit) Else afterEdit()
                        End Sub
                End If
                'Enter などで追加用の行へ移ると、Mono は編集を終えた行の変更を取り消すので、.NET の行を離れる時と同じくここで確定する
                '（フォームの CellEndEdit と一緒に後に回さないよう、ここで足す）
                AddHandler grid.CellEndEdit,
                    Sub(sender As Object, e As DataGridViewCellEventArgs)
                        ' Added directly so that it runs synchronously, before the deferred form
                        ' handler; new rows are left to the pending-row logic.
                        Dim edited As DataRowView = TryCast(grid.Rows(e.RowIndex).DataBoundItem, DataRowView)
                        If edited IsNot Nothing AndAlso Not edited.IsNew Then edited.EndEdit()
                    End Sub
            End If
            If c.DataBindings.Count > 0 Then
                Dim input As Control = c
                ' Records the last bound control to gain focus; ValidateEntered reads it.
                AddHandler c.Enter, Sub(sender As Object, e As EventArgs) entered(form) = input
                ' After validation, other controls bound to the same field reread the written
                ' value.
                AddHandler c.Validated, Sub(sender As Object, e As EventArgs) ShowWritten(input)
                '.NET と同じく、一覧が空になったら入力欄を空にする（Mono は前の行の値を表示したままにする）
                For Each b As Binding In c.DataBindings
                    Dim src As BindingSource = TryCast(b.DataSource, BindingSource)
                    If src IsNot Nothing AndAlso b.PropertyName = "Text" Then
                        ' Clears the text whenever the list becomes empty.
                        AddHandler src.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs) If src.Count = 0 Then input.Text = ""
                    End If
                    '.NET の EndEdit は、コードが値を入れた入力欄の値も行に書き込む（Mono は書き込まないので、後で別の入力欄の保存が
                    '行の古い値を保存し、合計などが戻る）。利用者が打っていない入力欄が行の値と違う値になったら、その時に行に書く
                    '（書けない値は、.NET と同じく書かない）。MaskedTextBox はマスクを付けて表示するので、行の値とは比べない
                    If b.PropertyName = "Text" AndAlso b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation AndAlso (TypeOf c Is TextBox OrElse TypeOf c Is Label) Then
                        Dim bound As Binding = b
                        AddHandler c.TextChanged,
                            Sub(sender As Object, e As EventArgs)
                                Dim m As BindingManagerBase = bound.BindingManagerBase
                                ' Ignores changes while the user is typing in the control and when
                                ' there is no current row.
                                If input.Focused OrElse m Is Nothing OrElse m.Position < 0 Then Exit Sub
                                ' Compares the current row's field, found by name ignoring case,
                                ' as a string against the text; if they are equal there is nothing
                                ' to write.
                                If Convert.ToString(m.GetItemProperties().Find(bound.BindingMemberInfo.BindingField, True)?.GetValue(m.Current)) = input.Text Then Exit Sub
                                Try
                                    ' A value the row cannot accept throws here and is left
                                    ' unwritten.
                                    bound.WriteValue()
                                Catch ex As Exception
                                    Exit Sub
                                End Try
                                ShowWritten(input)
                            End Sub
                    End If
                Next
            End If
            ' Descends into the child so that nested containers get the same treatment.
            Adjust(form, c)
        Next
    End Sub

    '入力欄がデータに書いた値を、同じ列に結び付いたほかの入力欄に映す
    Private Sub ShowWritten(ByVal input As Control)
        ' For each binding of the control, every other binding on the same manager and field
        ' rereads from the data; bindings without a manager are skipped.
        For Each b As Binding In input.DataBindings
            If b.BindingManagerBase Is Nothing Then Continue For
            For Each other As Binding In b.BindingManagerBase.Bindings
                If other IsNot b AndAlso other.BindingMemberInfo.BindingField = b.BindingMemberInfo.BindingField Then other.ReadValue()
            Next
        Next
    End Sub

    'Mono の ShowDialog が使えなくしたフォーム（Form.disabled_by_showdialog）を使えるように戻す
    Private Sub EnableDisabledBy(ByVal form As Form)
        ' Reads the private list through reflection; on a runtime without that field the method
        ' does nothing.
        Dim disabled As IList = TryCast(GetType(Form).GetField("disabled_by_showdialog", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(form), IList)
        If disabled Is Nothing Then Exit Sub
        For Each f As Form In disabled
            f.Enabled = True
        Next
        ' Clearing the list makes a repeated call do nothing.
        disabled.Clear()
    End Sub

    'フォーカスを離れる（最後にフォーカスを受けた）入力欄の値を、結び付いたデータに書き込む
    Public Function ValidateEntered(ByVal form As Form) As Boolean
        Dim input As Control = Nothing
        ' Without a recorded control nothing is written. Exceptions from WriteValue are not caught
        ' here, and the result is True whenever the method returns.
        If entered.TryGetValue(form, input) Then
            For Each b As Binding In input.DataBindings
                b.WriteValue()
            Next
        End If
        Return True
    End Function

End Module
