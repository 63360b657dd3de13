' Checks the cash_val_text box when it loses focus. Empty text passes, and anything else must be
' whole digits with an optional leading minus, or focus is held.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Text.RegularExpressions


Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    '入力インジケータ
    Private Sub cash_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cash_val_text.Validating
     

        '空文字チェック
        If String.IsNullOrEmpty(Me.cash_val_text.Text) = False Then

        Else
            ' Empty text is accepted, so the user can clear the box and leave it.
            Exit Sub
        End If

        '正規表現チェック(半角数字のみ)
        Dim r As New System.Text.RegularExpressions.Regex("^-?[0-9]+$")
        ' Only one leading minus sign is allowed before the digits.
        If r.IsMatch(Me.cash_val_text.Text) = True Then
        Else
            MsgBox("小数点なしの数値しか入力できません")
            ' Cancelling keeps focus in the box. For example, "12.5" or "1,000" are held, while
            ' "-40" passes.
            e.Cancel = true
        End If

    End Sub


End Class
