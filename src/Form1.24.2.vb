' Routes the Validating events of eight numeric entry fields to one shared check, and handles
' Up-arrow presses in five house data grids. Each Validating handler passes its control and
' CancelEventArgs to obj.NumCkTxn, which can cancel the event through those args. Each
' PreviewKeyDown handler works the same way. When the grid's current row is the new-row
' placeholder and Up is pressed, it calls CancelEdit on that grid's own BindingSource.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "validation"

    ''' <summary>
    ''' All eight handlers delegate to the same NumCkTxn call with unchanged arguments. A change to
    ''' that routine therefore alters validation for every main and sub field at once.
    ''' </summary>
    Private Sub maininc_arrd_found_Validaing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_arrd_found.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    Private Sub maininc_arrd_found_c1_bef_Validaing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_arrd_found_c1_bef.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    Private Sub maininc_arrd_found_c1_aft_Validaing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_arrd_found_c1_aft.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    Private Sub maininc_arrd_found_c2_Validaing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles maininc_arrd_found_c2.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    Private Sub subinc_arrd_found_Validaing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_arrd_found.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    Private Sub subinc_arrd_found_c1_bef_Validaing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_arrd_found_c1_bef.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    Private Sub subinc_arrd_found_c1_aft_Validaing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_arrd_found_c1_aft.Validating
        obj.NumCkTxn(sender, e)
    End Sub

    Private Sub subinc_arrd_found_c2_Validaing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles subinc_arrd_found_c2.Validating
        obj.NumCkTxn(sender, e)
    End Sub

#End Region

#Region "PreviewKeyDown"
    ''' <summary>
    ''' PreviewKeyDown runs before the grid moves the selection. The pending edit can be cancelled
    ''' while the new row is still current.
    ''' </summary>
    Private Sub house_datalist_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles house_datalist.PreviewKeyDown
        Dim grid As DataGridView = CType(sender, DataGridView)
        ' IsNewRow is true only for the grid's blank append row. Up pressed on any existing row
        ' leaves its edit untouched.
        If (grid.CurrentRow.IsNewRow) Then
            If (e.KeyCode = Keys.Up) Then
                ' CancelEdit on the BindingSource discards the uncommitted item begun on the new
                ' row. Moving up would otherwise leave a half-filled record pending in the bound
                ' list.
                Me.HousetblBindingSource.CancelEdit()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each grid is paired with a different binding source: maineme uses Emehousetbl, subeme uses
    ''' Emehousetbl1, maininc uses Emehousetbl2 and subinc uses Emehousetbl3. Renaming or rebinding
    ''' a grid requires updating its handler to match.
    ''' </summary>
    Private Sub maineme_house_datalist_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles maineme_house_datalist.PreviewKeyDown
        Dim grid As DataGridView = CType(sender, DataGridView)
        If (grid.CurrentRow.IsNewRow) Then
            If (e.KeyCode = Keys.Up) Then
                Me.EmehousetblBindingSource.CancelEdit()
            End If
        End If
    End Sub
    Private Sub subeme_house_datalist_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles subeme_house_datalist.PreviewKeyDown
        Dim grid As DataGridView = CType(sender, DataGridView)
        If (grid.CurrentRow.IsNewRow) Then
            If (e.KeyCode = Keys.Up) Then
                Me.Emehousetbl1BindingSource.CancelEdit()
            End If
        End If
    End Sub
    Private Sub maininc_house_datalist_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles maininc_house_datalist.PreviewKeyDown
        Dim grid As DataGridView = CType(sender, DataGridView)
        If (grid.CurrentRow.IsNewRow) Then
            If (e.KeyCode = Keys.Up) Then
                Me.Emehousetbl2BindingSource.CancelEdit()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The last grid follows the same pattern through Emehousetbl3BindingSource, so its cancel
    ''' affects only the list bound to subinc_house_datalist.
    ''' </summary>
    Private Sub subinc_house_datalist_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles subinc_house_datalist.PreviewKeyDown
        Dim grid As DataGridView = CType(sender, DataGridView)
        If (grid.CurrentRow.IsNewRow) Then
            If (e.KeyCode = Keys.Up) Then
                Me.Emehousetbl3BindingSource.CancelEdit()
            End If
        End If
    End Sub
#End Region

End Class
