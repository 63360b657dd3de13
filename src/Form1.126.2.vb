Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub savingCashFlowD2()
        obj.ExcelKill()
        Try
            'エクセルブック呼び出し
            Dim app As New Excel.Application
            Dim book As Excel.Workbook = app.Workbooks.Open(apPath & "\report\saving_graph_d2.xls")

            'エクセルコピー元ブック呼び出し
            Dim savingGraphPath As String = apPath & "\report\saving_graph_d2.xls"
            '一時格納用ブック作成
            Dim savingGraphTempPath As String = apPath & "\output\saving_graph_d2.xls"
            '一時格納用シートにコピー
            System.IO.File.Copy(savingGraphPath, savingGraphTempPath, True)
            Dim sheets As Excel.Sheets = app.Sheets
            Dim sheet As Excel.Worksheet = sheets.Item(1)
            Dim valueSheet As Object = sheets("累計収支グラフ")
            Dim graphSheet As Object = sheets("単年度収支グラフ")

            prog.Show()

            'プログレスバー増加量
            Dim width As Integer = prog.ProgressBar1.Size.Width
            prog.ProgressBar1.Width = width
            prog.ProgressBar1.Maximum = width
            obj.progress(prog.ProgressBar1, prog.parcent, width, width * 0.5)

            exl.plan_sel_family_no = Me.plan_sel_family_no
            exl.sel_fami_pat_no = Me.sel_fami_pat_no

            exl.CFsubD2(Me, sheet)

            app.Visible = True
            obj.progress(prog.ProgressBar1, prog.parcent, width, width * 0.99)
            prog.Close()

            'エクセルpopup禁止
            app.DisplayAlerts = False
            '保存
            sheet.SaveAs(savingGraphTempPath)
            'エクセルpopup許可
            app.DisplayAlerts = True

            Dim msg As String = book.Name.ToString
            Do Until msg = ""
                Try
                    msg = book.Name.ToString
                Catch comEx As System.Runtime.InteropServices.COMException
                    msg = ""
                End Try
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(500)
            Loop
        Catch ex As Exception
            prog.Close()
            MsgBox(ex.Message)
        Finally
            obj.ExcelKill()
        End Try
    End Sub

End Class
