' Keeps database flag columns in step with the form's check boxes. SetAll_Click walks a control
' tree and attaches AllControl_Click to every CheckBox it finds. On each click, that handler
' reloads the row for the family and patient numbers shown in plan_sel_family_no and
' sel_fami_pat_no. It writes 1 or 0 into the column named after the check box and saves the row
' through its table adapter. The prefix in the check box name decides which table is used.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid column fields; WithEvents lets Handles clauses in the partial class attach to them.
    ''' </summary>
    Friend WithEvents subemehouse_allvalue_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subeme_house_val As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subeme_house_all_val As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HousenoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_hhitemmno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents maininchouse_scheloc_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_buildtypemno1_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents maininchouse_buildtypemno2_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents maininchouse_whoaid_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents maininchouse_allvalue_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents house_val As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HousenoDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn


    ''' <summary>
    ''' Each call adds another handler, so running this twice over the same tree would make one
    ''' click write twice.
    ''' </summary>
    Private Sub SetAll_Click(ByVal ctrl As Control)
        If (ctrl.HasChildren) Then
            For Each ctl As Control In ctrl.Controls
                ' Recursing before the type check lets check boxes inside nested panels or group
                ' boxes also be wired.
                SetAll_Click(ctl)
                If TypeOf ctl Is CheckBox Then
                    AddHandler DirectCast(ctl, CheckBox).Click, AddressOf AllControl_Click 'CheckBoxのClick
                End If
            Next


        End If

    End Sub

    Sub AllControl_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim chk_column_name As String
        chk_column_name = DirectCast(sender, CheckBox).Name

        ' Contains rather than StartsWith is used, so a name holding several prefixes goes to the
        ' first branch tested; Replace removes every occurrence of the prefix, e.g. "maineme_abc"
        ' becomes column "abc".
        If chk_column_name.Contains("maineme_") Then
            Dim change_para_name As String = chk_column_name.Replace("maineme_", "")

            ' CInt throws on non-numeric text, and Rows(0) below throws when no row matches the
            ' two numbers.
            Dim d2 As moneyDataSet.emergency_pat_tblDataTable = Emergency_pat_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            If DirectCast(sender, CheckBox).Checked Then
                ' The column is stored as 1 or 0 rather than as a Boolean.
                d2.Rows(0).Item(change_para_name) = 1
            Else
                d2.Rows(0).Item(change_para_name) = 0
            End If
            ' Update writes only the modified row back to the database.
            Emergency_pat_tblTableAdapter.Update(d2)

        ElseIf chk_column_name.Contains("subeme_") Then
            Dim change_para_name As String = chk_column_name.Replace("subeme_", "")

            ' Same pattern as above, against the second emergency table.
            Dim d3 As moneyDataSet.emergency_pat_tbl1DataTable = Emergency_pat_tbl1TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            If DirectCast(sender, CheckBox).Checked Then
                d3.Rows(0).Item(change_para_name) = 1
            Else
                d3.Rows(0).Item(change_para_name) = 0
            End If
            Emergency_pat_tbl1TableAdapter.Update(d3)
        ElseIf chk_column_name.Contains("maininc_") Then
            Dim change_para_name As String = chk_column_name.Replace("maininc_", "")

            ' "maininc_" names map to the third emergency table.
            Dim d4 As moneyDataSet.emergency_pat_tbl2DataTable = Emergency_pat_tbl2TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            If DirectCast(sender, CheckBox).Checked Then
                d4.Rows(0).Item(change_para_name) = 1
            Else
                d4.Rows(0).Item(change_para_name) = 0
            End If
            Emergency_pat_tbl2TableAdapter.Update(d4)

        ElseIf chk_column_name.Contains("subinc_") Then
            Dim change_para_name As String = chk_column_name.Replace("subinc_", "")

            ' "subinc_" names map to the fourth emergency table.
            Dim d5 As moneyDataSet.emergency_pat_tbl3DataTable = Emergency_pat_tbl3TableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            If DirectCast(sender, CheckBox).Checked Then
                d5.Rows(0).Item(change_para_name) = 1
            Else
                d5.Rows(0).Item(change_para_name) = 0
            End If
            Emergency_pat_tbl3TableAdapter.Update(d5)
        Else

            ' Without a known prefix, the whole check box name is the column name in fam_pat_tbl,
            ' fetched through GetDataBy1.
            Dim d5 As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
            If DirectCast(sender, CheckBox).Checked Then
                d5.Rows(0).Item(chk_column_name) = 1
            Else
                d5.Rows(0).Item(chk_column_name) = 0
            End If
            Fam_pat_tblTableAdapter.Update(d5)

        End If

    End Sub
End Class
