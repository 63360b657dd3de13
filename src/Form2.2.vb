' Manages up to five saved patterns for one family, identified by the family number in
' plan_sel_family_no; each pattern slot has its own table adapter, binding source and set of text
' boxes. Field edits are saved to the database as soon as a box loses focus, through the shared
' MoneyDataSet and TableAdapterManager. Per-slot buttons do one of three things: check the base
' date and pattern name before stamping the slot and handing the family and slot numbers to Form1;
' pair a slot with the next one through obj.patDel and obj.patCopy; or pass a slot to patDel after
' confirmation. After each database change the summary table fam_pat_tbl or the touched slot table
' is reloaded. When the user closes the form, Form3 or Form5 is also closed depending on Form5's
' status flag, and the closing-month box writes its value to the family table.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates slot 2 and then opens Form1 modally. Both checks run on every click, so a blank
    ''' date together with an empty name shows two messages in turn; err stays 0 only when both
    ''' pass.
    ''' </summary>
    Private Sub up_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_btn2.Click
        Dim err As Integer = 0

        ' The literal is the box's text with only its spaces and slashes, treated as no date
        ' entered; any other text, even a partly typed date, goes to IsDate instead.
        If pat_sel_base_date_text2.Text = "    /  /" Then
            MsgBox("基準日は必ず入れてください。")
            err = 1
        Else
            ' A partly filled or impossible entry, such as a month of 13, fails IsDate here and
            ' sets err, so nothing is written.
            If IsDate(pat_sel_base_date_text2.Text) = False Then
                MsgBox("正しい日付では有りません")
                err = 1
            End If
        End If

        If pat_sel_pat_name_text2.Text = "" Then
            MsgBox("パターン名は必ず入れてください。")
            err = 1
        End If

        If err = 0 Then
            ' The slot number is stored as the text "2" in the label before the update, because
            ' update_date_up and Form1 both read it from there.
            pat_sel_no_label.Text = 2
            ' Writes today's date through the slot-2 adapter for this family and slot; Fill then
            ' reloads fam_pat_tbl2 so the grid shows the new value.
            Fam_pat_tbl2TableAdapter.update_date_up(Date.Today, Me.plan_sel_family_no.Text, Me.pat_sel_no_label.Text)
            Fam_pat_tbl2TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl2, Me.plan_sel_family_no.Text)

            ' Form1's fields must be set before ShowDialog, which blocks until Form1 closes; this
            ' form is hidden first, and nothing here makes it visible again.
            Form1.plan_sel_family_no.Text = plan_sel_family_no.Text
            Form1.sel_fami_pat_no.Text = pat_sel_no_label.Text
            Me.Visible = False
            Form1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as up_btn2_Click for slot 3, using fam_pat_tbl3 and its adapter.
    ''' </summary>
    Private Sub up_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_btn3.Click
        Dim err As Integer = 0

        If pat_sel_base_date_text3.Text = "    /  /" Then
            MsgBox("基準日は必ず入れてください。")
            err = 1
        Else
            If IsDate(pat_sel_base_date_text3.Text) = False Then
                MsgBox("正しい日付では有りません")
                err = 1
            End If
        End If

        If pat_sel_pat_name_text3.Text = "" Then
            MsgBox("パターン名は必ず入れてください。")
            err = 1
        End If

        If err = 0 Then
            pat_sel_no_label.Text = 3
            Fam_pat_tbl3TableAdapter.update_date_up(Date.Today, Me.plan_sel_family_no.Text, Me.pat_sel_no_label.Text)
            Fam_pat_tbl3TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl3, Me.plan_sel_family_no.Text)

            Form1.plan_sel_family_no.Text = plan_sel_family_no.Text
            Form1.sel_fami_pat_no.Text = pat_sel_no_label.Text
            Me.Visible = False
            Form1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as up_btn2_Click for slot 4, using fam_pat_tbl4 and its adapter.
    ''' </summary>
    Private Sub up_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_btn4.Click
        Dim err As Integer = 0

        If pat_sel_base_date_text4.Text = "    /  /" Then
            MsgBox("基準日は必ず入れてください。")
            err = 1
        Else
            If IsDate(pat_sel_base_date_text4.Text) = False Then
                MsgBox("正しい日付では有りません")
                err = 1
            End If
        End If

        If pat_sel_pat_name_text4.Text = "" Then
            MsgBox("パターン名は必ず入れてください。")
            err = 1
        End If

        If err = 0 Then
            pat_sel_no_label.Text = 4
            Fam_pat_tbl4TableAdapter.update_date_up(Date.Today, Me.plan_sel_family_no.Text, Me.pat_sel_no_label.Text)
            Fam_pat_tbl4TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl4, Me.plan_sel_family_no.Text)

            Form1.plan_sel_family_no.Text = plan_sel_family_no.Text
            Form1.sel_fami_pat_no.Text = pat_sel_no_label.Text
            Me.Visible = False
            Form1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same flow as up_btn2_Click for slot 5, using fam_pat_tbl5 and its adapter.
    ''' </summary>
    Private Sub up_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_btn5.Click
        Dim err As Integer = 0

        If pat_sel_base_date_text5.Text = "    /  /" Then
            MsgBox("基準日は必ず入れてください。")
            err = 1
        Else
            If IsDate(pat_sel_base_date_text5.Text) = False Then
                MsgBox("正しい日付では有りません")
                err = 1
            End If
        End If

        If pat_sel_pat_name_text5.Text = "" Then
            MsgBox("パターン名は必ず入れてください。")
            err = 1
        End If

        If err = 0 Then
            pat_sel_no_label.Text = 5
            Fam_pat_tbl5TableAdapter.update_date_up(Date.Today, Me.plan_sel_family_no.Text, Me.pat_sel_no_label.Text)
            Fam_pat_tbl5TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl5, Me.plan_sel_family_no.Text)

            Form1.plan_sel_family_no.Text = plan_sel_family_no.Text
            Form1.sel_fami_pat_no.Text = pat_sel_no_label.Text
            Me.Visible = False
            Form1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' patDel is called for slot 2 before patCopy is called with slot 1, so copy button n always
    ''' pairs slot n with slot n+1. Afterwards only fam_pat_tbl and the slot n+1 table, here
    ''' fam_pat_tbl2, are reloaded. The order of the two calls matters, since patCopy runs after
    ''' patDel has finished with the higher slot.
    ''' </summary>
    Private Sub copy_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy_btn1.Click
        obj.patDel("\money.sdf", plan_sel_family_no.Text, 2)
        obj.patCopy(plan_sel_family_no.Text, 1)
        Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
        Fam_pat_tbl2TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl2, Me.plan_sel_family_no.Text)
    End Sub

    ''' <summary>
    ''' Same pairing for slots 2 and 3, reloading fam_pat_tbl3.
    ''' </summary>
    Private Sub copy_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy_btn2.Click
        obj.patDel("\money.sdf", plan_sel_family_no.Text, 3)
        obj.patCopy(plan_sel_family_no.Text, 2)
        Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
        Fam_pat_tbl3TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl3, Me.plan_sel_family_no.Text)
    End Sub

    ''' <summary>
    ''' Same pairing for slots 3 and 4, reloading fam_pat_tbl4.
    ''' </summary>
    Private Sub copy_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy_btn3.Click
        obj.patDel("\money.sdf", plan_sel_family_no.Text, 4)
        obj.patCopy(plan_sel_family_no.Text, 3)
        Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
        Fam_pat_tbl4TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl4, Me.plan_sel_family_no.Text)
    End Sub

    ''' <summary>
    ''' Same pairing for slots 4 and 5, reloading fam_pat_tbl5.
    ''' </summary>
    Private Sub copy_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copy_btn4.Click
        obj.patDel("\money.sdf", plan_sel_family_no.Text, 5)
        obj.patCopy(plan_sel_family_no.Text, 4)
        Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
        Fam_pat_tbl5TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl5, Me.plan_sel_family_no.Text)
    End Sub

    ''' <summary>
    ''' Nothing happens unless the user answers Yes. Then slot 1 for this family goes to patDel, and
    ''' both the summary table and fam_pat_tbl1 are refilled so the grids match the database.
    ''' </summary>
    Private Sub del_btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_btn1.Click
        Dim ret As DialogResult = MessageBox.Show _
        ("パターンデータを削除していいですか。", _
        "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ret = DialogResult.Yes Then
            obj.patDel("\money.sdf", plan_sel_family_no.Text, 1)
            Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
            Fam_pat_tbl1TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl1, Me.plan_sel_family_no.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same as del_btn1_Click for slot 2 and fam_pat_tbl2.
    ''' </summary>
    Private Sub del_btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_btn2.Click
        Dim ret As DialogResult = MessageBox.Show _
        ("パターンデータを削除していいですか。", _
        "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ret = DialogResult.Yes Then
            obj.patDel("\money.sdf", plan_sel_family_no.Text, 2)
            Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
            Fam_pat_tbl2TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl2, Me.plan_sel_family_no.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same as del_btn1_Click for slot 3 and fam_pat_tbl3.
    ''' </summary>
    Private Sub del_btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_btn3.Click
        Dim ret As DialogResult = MessageBox.Show _
        ("パターンデータを削除していいですか。", _
        "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ret = DialogResult.Yes Then
            obj.patDel("\money.sdf", plan_sel_family_no.Text, 3)
            Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
            Fam_pat_tbl3TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl3, Me.plan_sel_family_no.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same as del_btn1_Click for slot 4 and fam_pat_tbl4.
    ''' </summary>
    Private Sub del_btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_btn4.Click
        Dim ret As DialogResult = MessageBox.Show _
        ("パターンデータを削除していいですか。", _
        "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ret = DialogResult.Yes Then
            obj.patDel("\money.sdf", plan_sel_family_no.Text, 4)
            Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
            Fam_pat_tbl4TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl4, Me.plan_sel_family_no.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same as del_btn1_Click for slot 5 and fam_pat_tbl5.
    ''' </summary>
    Private Sub del_btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_btn5.Click
        Dim ret As DialogResult = MessageBox.Show _
        ("パターンデータを削除していいですか。", _
        "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ret = DialogResult.Yes Then
            obj.patDel("\money.sdf", plan_sel_family_no.Text, 5)
            Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, Me.plan_sel_family_no.Text)
            Fam_pat_tbl5TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl5, Me.plan_sel_family_no.Text)
        End If
    End Sub

    ''' <summary>
    ''' Each field's Leave handler saves at once. Validate pushes the focused control's value into
    ''' its binding, EndEdit commits the pending row edit into the DataTable, and UpdateAll writes
    ''' every changed table in MoneyDataSet to the database. Without EndEdit the edit would still be
    ''' pending, and UpdateAll would not send it.
    ''' </summary>
    Private Sub pat_sel_base_date_text1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_base_date_text1.Leave
        Me.Validate()
        Me.Fampattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_pat_detail_text1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_detail_text1.Leave
        Me.Validate()
        Me.Fampattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_pat_name_text1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_name_text1.Leave
        Me.Validate()
        Me.Fampattbl1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Slot 2 fields save the same way through Fampattbl2BindingSource. Because UpdateAll covers
    ''' the whole DataSet, committed changes in other tables are written in the same call.
    ''' </summary>
    Private Sub pat_sel_pat_name_text2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_name_text2.Leave
        Me.Validate()
        Me.Fampattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_base_date_text2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_base_date_text2.Leave
        Me.Validate()
        Me.Fampattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_pat_detail_text2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_detail_text2.Leave
        Me.Validate()
        Me.Fampattbl2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Slot 3 fields save through Fampattbl3BindingSource in the same Validate, EndEdit, UpdateAll
    ''' order.
    ''' </summary>
    Private Sub pat_sel_pat_name_text3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_name_text3.Leave
        Me.Validate()
        Me.Fampattbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_base_date_text3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_base_date_text3.Leave
        Me.Validate()
        Me.Fampattbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_pat_detail_text3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_detail_text3.Leave
        Me.Validate()
        Me.Fampattbl3BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Slot 4 fields save through Fampattbl4BindingSource in the same order.
    ''' </summary>
    Private Sub pat_sel_pat_name_text4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_name_text4.Leave
        Me.Validate()
        Me.Fampattbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_base_date_text4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_base_date_text4.Leave
        Me.Validate()
        Me.Fampattbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_pat_detail_text4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_detail_text4.Leave
        Me.Validate()
        Me.Fampattbl4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' Slot 5 fields save through Fampattbl5BindingSource in the same order.
    ''' </summary>
    Private Sub pat_sel_pat_name_text5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_name_text5.Leave
        Me.Validate()
        Me.Fampattbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_pat_detail_text5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_pat_detail_text5.Leave
        Me.Validate()
        Me.Fampattbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    Private Sub pat_sel_base_date_text5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pat_sel_base_date_text5.Leave
        Me.Validate()
        Me.Fampattbl5BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MoneyDataSet)
    End Sub

    ''' <summary>
    ''' The help text is reassigned on every mouse move over the panel, always with the same string.
    ''' </summary>
    Private Sub pat_panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pat_panel1.MouseMove
        help_label.Text = "移動を選択すると、詳細情報を編集できます。編集を選択すると、パターン名を編集できます。複製を選択すると、同じ内容がコピーされます。"
    End Sub

    ''' <summary>
    ''' Only a close by the user is handled here; closes started by code or by Windows fall through
    ''' with no action.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case e.CloseReason
            Case CloseReason.UserClosing
                MyBase.Dispose()
                ' Form5.status_flg is compared with 2: when it reads 2, Form3 is closed, and for
                ' any other value Form5 is closed.
                If Form5.status_flg.Text = 2 Then
                    Form3.Close()
                Else
                    Form5.Close()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' An empty box writes nothing and shows no message, and non-numeric text shows a message and
    ''' writes nothing. For example, entering 3 passes "3" with the family number to
    ''' closing_month_up.
    ''' </summary>
    Private Sub closing_month_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closing_month.Leave
        If IsDBNull(closing_month.Text) = False Then
            If closing_month.Text <> "" Then
                If IsNumeric(closing_month.Text) = True Then
                    Family_tblTableAdapter.closing_month_up(Me.closing_month.Text, Me.plan_sel_family_no.Text)
                Else
                    MsgBox("決算月は数字で入れてください")
                End If
            End If
        End If
    End Sub

End Class
