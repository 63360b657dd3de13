Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '全シート（キャッシュフロー表）：選択中のタブのプランで出力する
    Private Sub cash_flow_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cash_flow_btn.Click

        ' The choice rests on the selected tab's exact caption, full-width space included; a tab
        ' whose text matches none of the six strings prints with printCashFlow.
        Select Case main_program_tabcontrol.SelectedTab.Text
            Case "本万が一　今後", "本万が一　お子様"
                printCashFlowS1()
            Case "配万が一　今後", "配万が一　お子様"
                printCashFlowS2()
            Case "本就労不能　今後", "本就労不能　お子様"
                printCashFlowD1()
            Case Else
                printCashFlow()
        End Select

    End Sub

    '表紙：家族名とパターン名を表紙に書く
    Private Sub Cover_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cover_btn.Click
        obj.ExcelKill()

        ' Excel is started late-bound through CreateObject, so app's members resolve at run time,
        ' while the workbook objects taken from it are cast to interop types.
        Dim app As Object = CreateObject("Excel.Application")
        Dim books As Excel.Workbooks = app.Workbooks
        Dim templatePath = apPath + "\report\cover.xls"
        Dim copyToPath = apPath + "\output\cover.xls"
        ' Overwrite is True, so each run replaces the earlier output copy; only the copy is opened
        ' and saved, not the template.
        System.IO.File.Copy(templatePath, copyToPath, True)

        Dim book As Excel.Workbook = books.Open(copyToPath)
        Dim allSheets As Excel.Sheets = book.Worksheets
        Dim coverSheet As Excel.Worksheet = allSheets.Item(1)

        app.Visible = True
        Dim fam_s_ds As moneyDataSet.fam_stru_tblDataTable = Fam_stru_tblTableAdapter.GetData(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        Dim sel_fam_pat_ds As moneyDataSet.fam_pat_tblDataTable = Fam_pat_tblTableAdapter.GetDataBy1(CInt(plan_sel_family_no.Text), CInt(sel_fami_pat_no.Text))
        obj.ds(fam_s_ds, sel_fam_pat_ds, 0, "fam_name 様", "pat_name パターン", coverSheet, 8, 10)

        ' Alerts are off only around SaveAs, so saving onto the already existing copy raises no
        ' prompt.
        app.DisplayAlerts = False
        coverSheet.SaveAs(copyToPath)
        app.DisplayAlerts = True

        Dim strName As String = book.Name.ToString
        ' The loop polls book.Name every half second while pumping messages; once the workbook is
        ' closed in Excel the COM call throws, strName becomes empty and the handler returns.
        Do Until strName = ""
            Try
                strName = book.Name.ToString
            Catch comEx As System.Runtime.InteropServices.COMException
                strName = ""
            End Try
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(500)
        Loop

    End Sub

End Class
