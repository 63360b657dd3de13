' Option Strict Off lets the late-bound helper in obj be called without casts. The code drives an
' editable grid of insurance entries. New rows take their defaults from two text controls and
' their own position. Entering a cell calls the helper's RSet and sets the IME mode for that
' column. Validating a cell first adds any typed value to the combo column's list, then sends
' non-empty text in certain columns to the helper's NumCk or NumCkn checks.
Option Strict Off
Imports Microsoft.Office.Interop
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows are filled by the handlers below; column positions 0 to 14 are fixed by the Select Case
    ''' blocks.
    ''' </summary>
    Friend WithEvents eme_damage_ins_datalist As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Accepts free text: a typed value that is not in the list is added to it during validation.
    ''' </summary>
    Friend WithEvents emedamageins_dacompanymno_colum As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents emedamageins_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents emedamageins_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Every RSet, NumCk and NumCkn call is resolved on this object at run time. It must be
    ''' assigned before any cell is entered or validated, or those calls throw
    ''' NullReferenceException.
    ''' </summary>
    Public obj As Object

#Region "生保加入保険"

    ''' <summary>
    ''' Sets the numbering cell to the row index plus one, so a new row at index 2 is numbered 3.
    ''' </summary>
    Private Sub eme_damage_ins_datalist_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles eme_damage_ins_datalist.DefaultValuesNeeded
        e.Row.Cells("emedamageins_family_no_colum").Value = plan_sel_family_no.Text
        e.Row.Cells("emedamageins_fami_pat_no_colum").Value = sel_fami_pat_no.Text
        e.Row.Cells("EmedamageinsnoDataGridViewTextBoxColumn").Value = e.Row.Index + 1
    End Sub

    Private Sub eme_damage_ins_datalist_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles eme_damage_ins_datalist.CellEnter

        ' Passes column indices 6, 9 and 10 to the helper on every cell entry, whichever column is
        ' entered.
        Dim RT_Items() As Integer = {6, 9, 10}
        obj.RSet(eme_damage_ins_datalist, RT_Items)
        ' Columns 0 to 4 and 11 to 14 turn Hiragana input on, and columns 5 to 10 disable the IME.
        ' Any other index leaves the mode as it was.
        Select Case e.ColumnIndex
            Case 0  '保険会社名
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 1  '保険名
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 2  '証券番号
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 3  '保険形態
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 4  '契約者
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 5 '保険料負担者
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 6 '被保険者
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 7  '満期金受取人
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 8 '異動日
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 9  '日額
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 10 '保険期間
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Disable
            Case 11 '月額保険料
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 12 '備考
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 13 '備考2
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
            Case 14 '備考3
                eme_damage_ins_datalist.ImeMode = Windows.Forms.ImeMode.Hiragana
        End Select
    End Sub

    Private Sub eme_damage_ins_datalist_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles eme_damage_ins_datalist.CellValidating

        Dim dvg As DataGridView = CType(sender, DataGridView)

        If (dvg.Columns(e.ColumnIndex).Name = _
                    "emedamageins_dacompanymno_colum") AndAlso _
                    TypeOf dvg.Columns(e.ColumnIndex) Is _
                    DataGridViewComboBoxColumn Then

            'コンボボックスのCellがValidatingになったとき
            Dim cb As DataGridViewComboBoxColumn = _
                CType(dvg.Columns(e.ColumnIndex), _
                DataGridViewComboBoxColumn)
            ' Adding the value first means the value written back to the cell is always in the
            ' column's list.
            If Not cb.Items.Contains(e.FormattedValue) Then
                '入力された値がリストになければ追加する
                cb.Items.Add(e.FormattedValue)
            End If
            '表示する
            dvg(e.ColumnIndex, e.RowIndex).Value = e.FormattedValue
        End If

        ' Empty text skips every check below, so a blank cell always passes.
        Dim str_val As String = e.FormattedValue.ToString
        If str_val = "" Then Exit Sub

        ' Columns 5 to 7 go to NumCk and columns 9 and 10 go to NumCkn. Each call gets the event
        ' args, so the helper can act on this validation. All other columns are not checked.
        Select Case e.ColumnIndex
            Case 0  '保険会社名
            Case 1  '保険名
            Case 2  '証券番号
            Case 3  '保険形態
            Case 4  '契約者
            Case 5 '保険料負担者
                obj.NumCk(str_val, e)
            Case 6  '被保険者
                obj.NumCk(str_val, e)
            Case 7  '満期金受取人
                obj.NumCk(str_val, e)
            Case 8 '異動日
            Case 9  '日額
                obj.NumCkn(str_val, e)
            Case 10 '保険期間
                obj.NumCkn(str_val, e)
            Case 11 '月額保険料
            Case 12 '備考
            Case 13 '備考2
            Case 14 '備考3
        End Select

    End Sub

#End Region

End Class
