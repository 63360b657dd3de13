''' <summary>
''' テスト用の補助。各テストは money.sdf の新しいコピーで動き、メッセージボックスは自動で閉じる。
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestDb

    ''' <summary>money.sdf を一時フォルダーにコピーし、接続文字列の |DataDirectory| をそこに向ける。</summary>
    Public Function FreshDb() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "mbp_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "money.sdf"), Path.Combine(dir, "money.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Return dir
    End Function

    ''' <summary>開いているメッセージボックスを閉じ、その本文を集める(テスト中の MsgBox で止まらないように)。</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>はい/いいえ などの問いに答える値（既定は はい）。</summary>
    Public Answer As DialogResult = DialogResult.Yes
    Private WithEvents closer As Timer

    Public Sub AutoCloseMessages()
        Messages.Clear()
        Answer = DialogResult.Yes
        If closer Is Nothing Then
            closer = New Timer With {.Interval = 50}
            closer.Start()
        End If
    End Sub

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                ' Mono のメッセージボックスは本文をコントロールではなくフィールドに持つ
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(If(text IsNot Nothing, CStr(text.GetValue(f)), f.Text))
                f.DialogResult = Answer
            End If
        Next
    End Sub

End Module
