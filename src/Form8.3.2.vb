Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.VisualBasic

Partial Public Class Form8
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Every amount field has its own handler that hands the same sender and CancelEventArgs to one
	''' shared check. Passing e lets that check set Cancel, which keeps focus in the field. A new
	''' amount field needs a handler with its own Handles clause, or it goes unchecked.
	''' </summary>
	Private Sub kind1_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kind1_val_text.Validating
		' sender is the very text box losing focus, so this handler needs no field name of its
		' own; e is the same CancelEventArgs object that WinForms reads after the handler returns,
		' so a Cancel set inside the shared call takes effect.
		obj.NumCkTx(sender, e)
	End Sub
	
	''' <summary>
	''' Validating runs only when focus moves to a control whose CausesValidation is True, so
	''' leaving a field by clicking a control with CausesValidation False skips the check at that
	''' moment.
	''' </summary>
	Private Sub kind2_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kind2_val_text.Validating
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
	
	''' <summary>
	''' The ele group repeats the kind pattern for fields one to six; each Handles clause names a
	''' WithEvents control field, so renaming that field without changing its clause stops the code
	''' compiling.
	''' </summary>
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
	''' The mid and high groups stop at three fields each, unlike the six of the kind, ele, preuni
	''' and uni groups, so numbering past three has no handler here.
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
	''' Only the field losing focus is checked; a field the user never enters or leaves is not
	''' checked by these handlers, so its text stays as it was.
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
	''' Each handler passes its arguments on unchanged, so while the shared check keeps cancelling,
	''' focus stays in this preuni field and the user cannot tab away from it.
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
	''' The six groups hold thirty handlers in all, and every one makes the identical call, so a
	''' rule that should apply to only one field cannot be placed in the shared call without
	''' reaching all of them.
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
	
	''' <summary>
	''' This file handles Validating alone; no amount field has a Validated handler here, so nothing
	''' in this file runs after a field passes its check.
	''' </summary>
	Private Sub uni6_val_text_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uni6_val_text.Validating
		obj.NumCkTx(sender, e)
	End Sub
	
	''' <summary>
	''' While a field's check is cancelling, focus cannot leave that field, so this Click does not
	''' run unless the button's CausesValidation is off.
	''' </summary>
	Private Sub window_close_btn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles window_close_btn.Click
		' Disposing the form both closes the window and frees it. The same instance cannot be
		' shown again, so reopening needs a new Form8.
		Me.Dispose()
	End Sub
End Class
