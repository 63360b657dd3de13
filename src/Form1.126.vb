' Builds the S2 and D1 cash-flow workbooks in Excel through COM automation and leaves them open
' for the user. Each routine first calls obj.ExcelKill and copies a template .xls from
' apPath\report to apPath\output. It then passes this form's plan_sel_family_no and
' sel_fami_pat_no to exl and lets exl.CFsubS2 or exl.CFsubD1 fill the first sheet. The workbook is
' saved to the output path with Excel alerts off, then the routine blocks until the user closes
' it. The saving routines add a progress form, an error message box and a final ExcelKill, which
' the print routines lack.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports MONEY_BALANCE_PLANNING.basicFunction
Imports System.IO.Directory
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks.Printing
Imports System.Drawing.Printing
Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the S2 template and shows it. There is no Try block, so a failure in the copy, Open or
    ''' SaveAs goes to the caller and leaves the Excel instance running.
    ''' </summary>
    Private Sub printCashFlowS2()
        obj.ExcelKill()
        Dim xlsApp As Object
        ' Excel is created late-bound here, so xlsApp.Visible and xlsApp.DisplayAlerts are
        ' resolved at run time.
        xlsApp = CreateObject("Excel.Application")
        Dim xlsBooks As Excel.Workbooks
        xlsBooks = xlsApp.Workbooks
        Dim copySrcXls As String = apPath & "\report\cash_flow_s2.xls"
        Dim copyDestXls As String = apPath & "\output\cash_flow_s2.xls"

        ' Passing True overwrites the output left by an earlier run, so each run starts from a
        ' clean template copy.
        System.IO.File.Copy(copySrcXls, copyDestXls, True)

        Dim book As Excel.Workbook

        book = xlsBooks.Open(copyDestXls)
        Dim sheets As Excel.Sheets = book.Worksheets
        Dim sheet As Excel.Worksheet = sheets.Item(1)

        '印刷プレビュー
        xlsApp.Visible = True

        ' These are set on every call, so exl holds this form's current selection when CFsubS2
        ' runs.
        exl.plan_sel_family_no = Me.plan_sel_family_no
        exl.sel_fami_pat_no = Me.sel_fami_pat_no

        exl.CFsubS2(Me, sheet)

        ' With alerts off, SaveAs replaces the existing copy at copyDestXls without Excel asking
        ' to overwrite it.
        xlsApp.DisplayAlerts = False


        sheet.SaveAs(copyDestXls)
        xlsApp.DisplayAlerts = True

        Dim msg As String = book.Name.ToString
        ' Polls every 500 ms, with DoEvents keeping this form responsive, and does not return
        ' until the book's Name reads empty or the book can no longer be read.
        Do Until msg = ""
            Try
                msg = book.Name.ToString
            Catch comEx As System.Runtime.InteropServices.COMException
                msg = ""
            End Try
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(500)
        Loop

    End Sub
    ''' <summary>
    ''' Builds the S2 saving workbook like printCashFlowS2, but inside Try/Finally. Any error closes
    ''' the progress form and shows its message, and Excel is killed on every exit path.
    ''' </summary>
    Private Sub savingCashFlowS2()
        obj.ExcelKill()
        Try
            'エクセルブック呼び出し
            Dim app As New Excel.Application
            ' The template in the report folder is opened and filled, not the output copy. The
            ' copy made below only puts a file at the output path, which SaveAs then replaces.
            Dim books As Excel.Workbook = app.Workbooks.Open(apPath & "\report\saving_graph_s2.xls")

            'エクセルコピー元ブック呼び出し
            Dim savingGraphPath As String = apPath & "\report\saving_graph_s2.xls"
            '一時格納用ブック作成
            Dim savingGraphTempPath As String = apPath & "\output\saving_graph_s2.xls"
            '一時格納用シートにコピー
            System.IO.File.Copy(savingGraphPath, savingGraphTempPath, True)

            Dim books1 As Excel.Sheets = app.Sheets
            Dim sheet As Excel.Worksheet = books1.Item(1)
            Dim valueSheet As Object = books1.Item(1)
            Dim graphSheet As Object = books1.Item(1)
            ' Both sheets are looked up by name. If a name is missing from the template, the
            ' lookup throws and control goes to the Catch.
            valueSheet = books1("累計収支グラフ")
            graphSheet = books1("単年度収支グラフ")

            prog.Show()

            'プログレスバー増加量
            Dim width As Integer = prog.ProgressBar1.Size.Width
            ' Maximum is set to the bar's pixel width, so progress values are in pixels. For
            ' example, a width of 300 is reported as 150 here and 297 after the fill.
            prog.ProgressBar1.Width = width
            prog.ProgressBar1.Maximum = width
            obj.progress(prog.ProgressBar1, prog.parcent, width, width * 0.5)

            exl.plan_sel_family_no = Me.plan_sel_family_no
            exl.sel_fami_pat_no = Me.sel_fami_pat_no

            exl.CFsubS2(Me, sheet)

            ' Excel becomes visible only after CFsubS2 has filled the sheet, unlike the print
            ' routines, which show it before filling.
            app.Visible = True
            obj.progress(prog.ProgressBar1, prog.parcent, width, width * 0.99)
            prog.Close()

            'エクセルpopup禁止
            app.DisplayAlerts = False
            '保存
            sheet.SaveAs(savingGraphTempPath)
            'エクセルpopup許可
            app.DisplayAlerts = True


            ' When the user closes the workbook or Excel, reading Name throws a COMException. That
            ' sets msg to empty and ends the loop, and the Finally then kills Excel.
            Dim msg As String = books.Name.ToString
            Do Until msg = ""
                Try
                    msg = books.Name.ToString
                Catch comEx As System.Runtime.InteropServices.COMException
                    msg = ""
                End Try
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(500)
            Loop
        Catch ex As Exception
            ' The progress form is closed here too, so it does not stay open after a failure that
            ' happens before the normal Close.
            prog.Close()
            MsgBox(ex.Message)
        Finally
            obj.ExcelKill()
        End Try

    End Sub
    ''' <summary>
    ''' Same steps as printCashFlowS2, using the d1 template and exl.CFsubD1.
    ''' </summary>
    Private Sub printCashFlowD1()
        obj.ExcelKill()

        Dim xlsApp As Object
        xlsApp = CreateObject("Excel.Application")
        Dim xlsBooks As Excel.Workbooks
        xlsBooks = xlsApp.Workbooks

        Dim copySrcXls As String = apPath & "\report\cash_flow_d1.xls"
        Dim copyDestXls As String = apPath & "\output\cash_flow_d1.xls"

        System.IO.File.Copy(copySrcXls, copyDestXls, True)

        Dim book As Excel.Workbook

        book = xlsBooks.Open(copyDestXls)
        Dim sheets As Excel.Sheets = book.Worksheets
        Dim sheet As Excel.Worksheet = sheets.Item(1)

        '印刷プレビュー
        xlsApp.Visible = True

        exl.plan_sel_family_no = Me.plan_sel_family_no
        exl.sel_fami_pat_no = Me.sel_fami_pat_no

        exl.CFsubD1(Me, sheet)

        xlsApp.DisplayAlerts = False


        ' Alerts are off around this SaveAs so that overwriting the copy does not raise a prompt.
        sheet.SaveAs(copyDestXls)
        xlsApp.DisplayAlerts = True

        Dim msg As String = book.Name.ToString
        ' Blocks until the book's Name reads empty or cannot be read, polling every 500 ms.
        Do Until msg = ""
            Try
                msg = book.Name.ToString
            Catch comEx As System.Runtime.InteropServices.COMException
                msg = ""
            End Try
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(500)
        Loop
    End Sub
    ''' <summary>
    ''' Same steps as savingCashFlowS2, using the d1 graph template and exl.CFsubD1.
    ''' </summary>
    Private Sub savingCashFlowD1()
        obj.ExcelKill()
        Try
            'エクセルブック呼び出し
            Dim app As New Excel.Application
            Dim books As Excel.Workbook = app.Workbooks.Open(apPath & "\report\saving_graph_d1.xls")

            'エクセルコピー元ブック呼び出し
            Dim savingGraphPath As String = apPath & "\report\saving_graph_d1.xls"
            '一時格納用ブック作成
            Dim savingGraphTempPath As String = apPath & "\output\saving_graph_d1.xls"
            '一時格納用シートにコピー
            System.IO.File.Copy(savingGraphPath, savingGraphTempPath, True)
            Dim books1 As Excel.Sheets = app.Sheets
            Dim sheet As Excel.Worksheet = books1.Item(1)
            Dim valueSheet As Object = books1.Item(1)
            Dim graphSheet As Object = books1.Item(1)
            valueSheet = books1("累計収支グラフ")
            graphSheet = books1("単年度収支グラフ")

            prog.Show()

            'プログレスバー増加量
            Dim width As Integer = prog.ProgressBar1.Size.Width
            prog.ProgressBar1.Width = width
            prog.ProgressBar1.Maximum = width
            obj.progress(prog.ProgressBar1, prog.parcent, width, width * 0.5)

            exl.plan_sel_family_no = Me.plan_sel_family_no
            exl.sel_fami_pat_no = Me.sel_fami_pat_no

            ' The first sheet of the open workbook is filled, not the named sheets looked up
            ' above.
            exl.CFsubD1(Me, sheet)

            app.Visible = True
            obj.progress(prog.ProgressBar1, prog.parcent, width, width * 0.99)
            prog.Close()

            'エクセルpopup禁止
            app.DisplayAlerts = False
            '保存
            sheet.SaveAs(savingGraphTempPath)
            'エクセルpopup許可
            app.DisplayAlerts = True


            Dim msg As String = books.Name.ToString
            Do Until msg = ""
                Try
                    msg = books.Name.ToString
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
            ' This runs after the wait loop ends or after an error, so Excel is only killed once
            ' the user is done with the workbook or the build has failed.
            obj.ExcelKill()
        End Try
    End Sub


End Class
