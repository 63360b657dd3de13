' Keeps the destination combo consistent with the source combo. Whenever the source selection
' changes, the destination list is rebuilt to offer the other two of ①, ②, ③, or a single fixed
' entry when ④ is chosen, and its first entry is preselected.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

#Region "Form get ①・②・③"
    Private Sub cash_from_combo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cash_from_combo.SelectedIndexChanged
        If cash_from_combo.SelectedItem = "①" Then
            cash_to_combo.Items.Clear()
            cash_to_combo.BeginUpdate()
            cash_to_combo.Items.Add("②")
            cash_to_combo.Items.Add("③")
            cash_to_combo.EndUpdate()
            ' Preselects the first remaining option, so picking ① leaves ② selected.
            cash_to_combo.SelectedIndex = 0
        ElseIf cash_from_combo.SelectedItem = "②" Then
            cash_to_combo.Items.Clear()
            cash_to_combo.BeginUpdate()
            cash_to_combo.Items.Add("①")
            cash_to_combo.Items.Add("③")
            cash_to_combo.EndUpdate()
            cash_to_combo.SelectedIndex = 0
        ElseIf cash_from_combo.SelectedItem = "③" Then
            cash_to_combo.Items.Clear()
            cash_to_combo.BeginUpdate()
            cash_to_combo.Items.Add("①")
            cash_to_combo.Items.Add("②")
            cash_to_combo.EndUpdate()
            cash_to_combo.SelectedIndex = 0
        ElseIf cash_from_combo.SelectedItem = "④" Then
            ' ④ offers only one destination; a selection not matched by any branch leaves the
            ' destination list untouched.
            cash_to_combo.Items.Clear()
            cash_to_combo.BeginUpdate()
            cash_to_combo.Items.Add("利子・配当・不動産")
            cash_to_combo.EndUpdate()
            cash_to_combo.SelectedIndex = 0
        End If
    End Sub
#End Region
End Class
