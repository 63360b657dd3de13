''' <summary>
''' Mono の Windows フォームで、.NET と振る舞いが違う所を合わせる。各フォームの Load から Adjust を呼ぶ。
''' ・DataGridView は、一覧が空の時に行が入ると、最初の行の代わりに追加用の行を選んで新しい行を作り、読み込んだ
'''   行を表示しない。一覧が入れ替わる間（Fill の Clear から読込の終わりまで）は追加用の行を隠し、読込後に戻す。
''' ・ContainerControl.Validate は何もしないので、.NET と同じく、フォーカスを離れる入力欄の値をデータに書き込む
'''   Validate を用意する（フォームの Validate から呼ぶ）。
''' </summary>
Module MonoForms

    '各フォームで最後にフォーカスを受けた、データに結び付いた入力欄
    Private ReadOnly entered As New Dictionary(Of Form, Control)

    Public Sub Adjust(ByVal form As Form, Optional ByVal parent As Control = Nothing)
        If parent Is Nothing Then AddHandler form.Disposed, Sub(sender As Object, e As EventArgs) entered.Remove(form)
        For Each c As Control In If(parent, form).Controls
            Dim grid As DataGridView = TryCast(c, DataGridView)
            Dim bs As BindingSource = If(grid Is Nothing, Nothing, TryCast(grid.DataSource, BindingSource))
            If bs IsNot Nothing AndAlso grid.AllowUserToAddRows Then
                AddHandler bs.ListChanged,
                    Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso grid.AllowUserToAddRows AndAlso form.IsHandleCreated Then
                            grid.AllowUserToAddRows = False
                            form.BeginInvoke(New MethodInvoker(Sub() grid.AllowUserToAddRows = True))
                        End If
                    End Sub
            End If
            If c.DataBindings.Count > 0 Then
                Dim input As Control = c
                AddHandler c.Enter, Sub(sender As Object, e As EventArgs) entered(form) = input
            End If
            Adjust(form, c)
        Next
    End Sub

    'フォーカスを離れる（最後にフォーカスを受けた）入力欄の値を、結び付いたデータに書き込む
    Public Function ValidateEntered(ByVal form As Form) As Boolean
        Dim input As Control = Nothing
        If entered.TryGetValue(form, input) Then
            For Each b As Binding In input.DataBindings
                b.WriteValue()
            Next
        End If
        Return True
    End Function

End Module
