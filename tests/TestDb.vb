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

    ''' <summary>開いているメッセージボックスを閉じ、その本文（Mono のメッセージボックスが持つ msgbox_text）を集める(テスト中の MsgBox で止まらないように)。</summary>
    Public ReadOnly Messages As New List(Of String)
    Private WithEvents closer As Timer

    ''' <summary>閉じる代わりに、この文字のボタン（"Yes" など）を押して答える(Nothing なら閉じる)。</summary>
    Public Answer As String

    Public Sub AutoCloseMessages()
        Messages.Clear()
        Answer = Nothing
        If closer Is Nothing Then
            closer = New Timer With {.Interval = 50}
            closer.Start()
        End If
    End Sub

    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                Dim button As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = Answer)
                If button IsNot Nothing Then button.PerformClick() Else f.Close()
            End If
        Next
    End Sub

End Module
