' Exports one family's data to an encrypted .opd file, imports such a file back, and then reloads
' the form's family and pattern tables. On export, a single filter condition is built from
' plan_sel_family_no and passed with the save dialog to obj.dataOut, and the written file is then
' encrypted in place. On import, the chosen file is decrypted to a sibling .enc file and handed to
' obj.dataReads. plan_sel_family_no is then set to the last family row, and every Fill that
' follows uses that number.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub dataOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataOut.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "opdファイル(*.opd)|*.opd"
        SaveFileDialog1.FileName = "output"
        SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim cbColumn As New DataGridViewCheckBoxColumn
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The array starts with 101 slots but only index 0 is filled, and ReDim Preserve trims
            ' it to one element, so obj.dataOut receives exactly one condition, e.g. "family_no =
            ' 3" when the text box holds 3.
            Dim conditions(100) As String
            Dim position As Integer = 0
            conditions(position) = "family_no = " & plan_sel_family_no.Text
            ReDim Preserve conditions(position)
            Dim oPath As String = obj.dataOut(SaveFileDialog1, conditions)
            ' The encrypted copy goes to a sibling path, e.g. output.opd becomes output.enc. The
            ' plain file is then deleted and the encrypted one renamed to the original name, so
            ' the chosen path ends up holding the encrypted data. Delete must come before Move,
            ' because Move fails when the target already exists.
            Dim ePath As String = System.IO.Path.ChangeExtension(oPath, ".enc")
            obj.EncryptFile(oPath, ePath, "YOUR_PASSWORD")
            System.IO.File.Delete(oPath)
            System.IO.File.Move(ePath, oPath)
            MsgBox("エクスポートが完了しました。")

        End If

    End Sub

    Private Sub dataRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dataRead.Click
        ' データベースへの接続
        Dim conn As SqlServerCe.SqlCeConnection = New SqlServerCe.SqlCeConnection
        Dim comm As SqlServerCe.SqlCeCommand = conn.CreateCommand
        conn.ConnectionString = "Data Source=" & apPath & "\money.sdf;Password=YOUR_PASSWORD;Persist Security Info=True;"
        conn.Open()
        Dim preferctures As New System.Text.StringBuilder("")

        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "opdファイル(*.opd)|*.opd"
        OpenFileDialog1.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.Title = "開くファイルを選択してください"
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True
        Dim single_flag As Boolean = False
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            single_flag = False 'DB構造が大きく変更になるため、このオプションは排除。
            ' The selected file is left as it is; its decrypted form is written next to it with an
            ' .enc extension, and that path, not the original, is what obj.dataReads reads.
            Dim ePath As String = System.IO.Path.ChangeExtension(OpenFileDialog1.FileName.ToString, ".enc")
            obj.DecryptFile(OpenFileDialog1.FileName.ToString, ePath, "YOUR_PASSWORD")
            obj.dataReads(ePath, single_flag, plan_sel_family_no.Text)
            MessageBox.Show("インポートが完了しました。")

            Dim family_tblDataTable As moneyDataSet.family_tblDataTable
            family_tblDataTable = Family_tblTableAdapter.GetData()
            ' After import, the last row of family_tbl decides the selected family; an empty table
            ' or a null family_no in that row falls back to 1.
            If family_tblDataTable.Rows.Count > 0 Then
                If Not family_tblDataTable.Item(family_tblDataTable.Rows.Count - 1).Isfamily_noNull Then
                    plan_sel_family_no.Text = family_tblDataTable.Item(family_tblDataTable.Rows.Count - 1).family_no
                Else
                    plan_sel_family_no.Text = 1
                End If
            Else
                plan_sel_family_no.Text = 1
            End If

            Family_tblTableAdapter.Fill(Me.MoneyDataSet.family_tbl)
            ' Each pattern table is filled for the selected family; CType throws if the text box
            ' does not hold a whole number.
            Fam_pat_tblTableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl, New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)))
            Fam_pat_tbl1TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl1, New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)))
            Fam_pat_tbl2TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl2, New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)))
            Fam_pat_tbl3TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl3, New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)))
            Fam_pat_tbl4TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl4, New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)))
            Fam_pat_tbl5TableAdapter.Fill(Me.MoneyDataSet.fam_pat_tbl5, New System.Nullable(Of Integer)(CType(plan_sel_family_no.Text, Integer)))

        End If
        conn.Dispose()

    End Sub

End Class
