' Checks the year fields for each schooling stage as the user leaves them, and gives the form a
' close button. Each Validating handler passes the text box that raised the event, and its cancel
' arguments, to NumCkTx on the shared obj field. The checking rule therefore lives in obj, not on
' this form. The caller must assign obj before the form takes input, since the first field to lose
' focus calls through it. The kind, ele, preuni and uni groups have six boxes each, and the mid
' and high groups have three each, which makes thirty handlers in all.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared As Object, so NumCkTx is resolved at run time. This only compiles with Option
    ''' Strict Off, and any object exposing a compatible NumCkTx will work. If obj is still Nothing
    ''' when a field validates, the call throws a NullReferenceException.
    ''' </summary>
    Public obj As Object

    ''' <summary>
    ''' Each handler runs on its text box's Validating event. All share one body, so every
    ''' education-year field follows the same numeric rule.
    ''' </summary>
    Private Sub kind1_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kind1_val_text.Validating
        ' sender is the text box that is losing focus, so the callee can read and change that
        ' box's Text. Passing e through means that setting e.Cancel to True in the callee keeps
        ' focus in the box until its value passes.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub kind2_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kind2_val_text.Validating
        ' Handles applies to exactly one control, so every box needs its own wired method, even
        ' though every body is identical.
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub kind3_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kind3_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub kind4_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kind4_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub kind5_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kind5_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub kind6_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kind6_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub ele1_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ele1_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub ele2_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ele2_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub ele3_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ele3_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub ele4_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ele4_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub ele5_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ele5_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub ele6_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ele6_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The mid group stops at three boxes. A fourth box added to the designer would go unchecked
    ''' until it gets a handler like these.
    ''' </summary>
    Private Sub mid1_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mid1_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub mid2_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mid2_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub mid3_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mid3_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The high group, like mid, has three boxes.
    ''' </summary>
    Private Sub high1_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles high1_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub high2_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles high2_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub high3_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles high3_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The preuni boxes return to the six-box pattern of kind and ele.
    ''' </summary>
    Private Sub preuni1_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles preuni1_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub preuni2_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles preuni2_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub preuni3_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles preuni3_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub preuni4_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles preuni4_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub preuni5_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles preuni5_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub preuni6_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles preuni6_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The uni boxes follow the same six-box pattern. A rule that differs for one stage would have
    ''' to replace NumCkTx in that group's handlers.
    ''' </summary>
    Private Sub uni1_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uni1_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub uni2_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uni2_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub uni3_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uni3_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub uni4_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uni4_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub uni5_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uni5_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub uni6_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uni6_val_text.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' Closes the form through the button rather than the window frame.
    ''' </summary>
    Private Sub window_close_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles window_close_btn.Click
        ' Dispose destroys the window and its controls. A disposed form cannot be shown again, so
        ' a caller wanting the form again must create a new Form6 and set obj on it once more.
        Me.Dispose()
    End Sub

End Class
