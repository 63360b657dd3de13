''' <summary>
''' テスト用の補助。各テストは money.sdf の新しいコピーで動き、メッセージボックスは自動で閉じる。
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestDb

    ''' <summary>money.sdf を一時フォルダーにコピーし、接続文字列の |DataDirectory| をそこに向ける。</summary>
    Public Function FreshDb() As String
        ' A GUID-named folder keeps each call's database copy separate. These folders are not
        ' removed here.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "mbp_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' The source is the money.sdf beside the test assembly. File.Copy throws if it is missing.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "money.sdf"), Path.Combine(dir, "money.sdf"))
        ' Connection strings that use |DataDirectory| resolve through this AppDomain value. Every
        ' later connection in the process therefore opens this copy until FreshDb runs again.
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Return dir
    End Function

    ''' <summary>開いているメッセージボックスを閉じ、その本文を集める(テスト中の MsgBox で止まらないように)。</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>はい/いいえ などの問いに答える値（既定は はい）。</summary>
    Public Answer As DialogResult = DialogResult.Yes
    ''' <summary>
    ''' The timer is created once and is never stopped, so it keeps closing message boxes across
    ''' later tests too.
    ''' </summary>
    Private WithEvents closer As Timer

    ''' <summary>
    ''' Call this before the code under test can show a message. It clears the collected text and
    ''' resets the answer on every call, but it starts the timer only the first time.
    ''' </summary>
    Public Sub AutoCloseMessages()
        Messages.Clear()
        Answer = DialogResult.Yes
        If closer Is Nothing Then
            closer = New Timer With {.Interval = 50}
            closer.Start()
        End If
    End Sub

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        ' ToList takes a snapshot first, because setting DialogResult closes a form and would
        ' change OpenForms during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' Forms are matched only by type name, so any form whose type name contains
            ' "MessageBox" is answered and closed.
            If f.GetType().Name.Contains("MessageBox") Then
                ' Mono のメッセージボックスは本文をコントロールではなくフィールドに持つ
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' When that field is absent, the form's caption is recorded instead.
                Messages.Add(If(text IsNot Nothing, CStr(text.GetValue(f)), f.Text))
                ' Setting DialogResult on a modal form closes it, and the waiting MsgBox call
                ' returns Answer.
                f.DialogResult = Answer
            End If
        Next
    End Sub

    'money.sdf のコピーに SQL を実行する
    Public Sub Exec(ByVal sql As String)
        ' Each call opens its own connection and closes it when done.
        Using conn As New System.Data.SqlServerCe.SqlCeConnection(MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString)
            conn.Open()
            Using cmd As New System.Data.SqlServerCe.SqlCeCommand(sql, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    'money.sdf のコピーから値を一つ読む
    Public Function Scalar(ByVal sql As String) As Object
        Using conn As New System.Data.SqlServerCe.SqlCeConnection(MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString)
            conn.Open()
            Using cmd As New System.Data.SqlServerCe.SqlCeCommand(sql, conn)
                ' ExecuteScalar returns the first column of the first row, or Nothing when the
                ' query returns no rows.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    '入力欄を離れた時の検証（Validating で値を行へ、Validated で Handles でつないだ処理）を起こす
    Public Sub RaiseValidated(ByVal c As Control)
        ' Validating runs first so the bound value reaches the row. The test fails if any handler
        ' sets Cancel.
        Dim ce As New System.ComponentModel.CancelEventArgs
        GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {ce})
        Assert.False(ce.Cancel)
        GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    '利用者と同じく、セルに入って文字を入れ、隣のセルへ移る（移れたら True）
    Public Function TypeCell(ByVal g As DataGridView, ByVal col As Integer, ByVal row As Integer, ByVal text As String) As Boolean
        g.Focus()
        ' Entering a cell can land on a different row, so the row actually reached is read back.
        g.CurrentCell = g(col, row)
        Application.DoEvents()
        row = g.CurrentCell.RowIndex
        g.BeginEdit(True)
        g.EditingControl.Text = text
        ' Moving to the neighbouring column ends the edit and commits the text. For example,
        ' column 3 moves to column 2, and column 0 moves to column 1.
        g.CurrentCell = g(If(col = 0, 1, col - 1), row)
        Application.DoEvents()
        ' If validation rejects the text, the grid keeps the current column, and the function
        ' returns False.
        Return g.CurrentCell.ColumnIndex <> col
    End Function

    'セルを選んで入力し、隣のセルへ移る（利用者と同じく、追加用の行に入ってから値を入れる）
    Public Sub TypeCell(ByVal g As DataGridView, ByVal prop As String, ByVal row As Integer, ByVal text As String)
        ' The column is found by its bound property. First throws if no column is bound to prop.
        Dim col As Integer = g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = prop).Index
        g.Focus()
        g.CurrentCell = g(col, row)
        Application.DoEvents()
        ' If the grid landed in another column, the row it landed in is kept and the wanted column
        ' is selected.
        If g.CurrentCell.ColumnIndex <> col Then g.CurrentCell = g(col, g.CurrentCell.RowIndex)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        ' The edit is committed by moving to the first visible column other than the edited one,
        ' in the same row.
        Dim other As DataGridViewColumn = g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible AndAlso c.Index <> col)
        g.CurrentCell = g(other.Index, g.CurrentCell.RowIndex)
        Application.DoEvents()
    End Sub

    '一覧のセルをマウスで押す（利用者と同じく、押した所のセルに入る）
    Public Sub ClickCell(ByVal g As DataGridView, ByVal col As Integer, ByVal row As Integer)
        ' The click point is 5 pixels in from the cell's left edge, halfway down its height.
        Dim r = g.GetCellDisplayRectangle(col, row, False)
        ' OnMouseDown is protected, so it is invoked through reflection. The grid then handles it
        ' like a real left click.
        GetType(DataGridView).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, New Object() {New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + r.Height \ 2, 0)})
        Application.DoEvents()
    End Sub

End Module
