' Fills Excel cash-flow and savings report workbooks from this form. Each routine calls
' obj.ExcelKill, copies a template from the report folder to the output folder and opens a
' workbook. It then sets the form's plan_sel_family_no and sel_fami_pat_no on exl and has CFsub or
' CFsubS1 fill the first worksheet. It saves that sheet's workbook to the output path and blocks,
' polling, until the workbook is closed. The saving routines also drive the prog progress form and
' wrap everything in Try/Finally so errors are shown and ExcelKill runs at the end.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.drawing.printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Late-bound object, so its members are resolved only at run time. Each routine sets the two
    ''' selection numbers on it before calling CFsub or CFsubS1 with this form and the target sheet.
    ''' </summary>
    Public exl As Object


    Private Sub printCashFlow()
        obj.ExcelKill()

        ' CreateObject returns a late-bound instance, so later calls on app such as Visible and
        ' DisplayAlerts are resolved at run time.
        Dim app As Object = CreateObject("Excel.Application")
        Dim books As Excel.Workbooks = app.Workbooks
        Dim templatePath = apPath + "\report\cash_flow.xls"
        Dim copyToPath = apPath + "\output\cash_flow.xls"
        ' The copy is what gets opened and written, so the template itself is never changed. True
        ' overwrites any output left by an earlier run.
        System.IO.File.Copy(templatePath, copyToPath, True)


        Dim book As Excel.Workbook = books.Open(copyToPath)
        Dim allSheets As Excel.Sheets = book.Worksheets
        ' Sheets.Item is 1-based, so this is the leftmost sheet, which is the one filled and
        ' saved.
        Dim variableSheet As Excel.Worksheet = allSheets.Item(1)

        app.Visible = True
        exl.plan_sel_family_no = Me.plan_sel_family_no
        exl.sel_fami_pat_no = Me.sel_fami_pat_no
        exl.CFsub(Me, variableSheet)

        ' SaveAs targets a file that already exists on disk. With alerts off, Excel overwrites it
        ' without prompting, and alerts are turned back on right after.
        app.DisplayAlerts = False
        variableSheet.SaveAs(copyToPath)
        app.DisplayAlerts = True

        ' Read once before the loop so that it starts with a non-empty name. Without Try around
        ' the steps above, an error from Open, CFsub or SaveAs propagates to the caller.
        Dim strName As String = book.Name.ToString
        ' Polls every 500 ms until the workbook name reads empty or can no longer be read, and
        ' DoEvents keeps this form painting meanwhile.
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

    Private Sub savingCashFlow()
        obj.ExcelKill()

        Try
        Dim app As New Excel.Application
        ' The template itself is opened here. SaveAs below writes the filled workbook to the
        ' output copy.
        Dim book As Excel.Workbook = app.Workbooks.Open(apPath + "\report\saving_graph.xls")

        Dim templatePath = apPath + "\report\saving_graph.xls"
        Dim copyToPath = apPath + "\output\saving_graph.xls"
        System.IO.File.Copy(templatePath, copyToPath, True)


        ' app.Sheets holds the sheets of the active workbook, which is the one just opened.
        Dim allSheets As Excel.Sheets = app.Sheets
        Dim variableSheet As Excel.Worksheet = allSheets.Item(1)
        'タイミングの都合で、事前にOBJを一度読み込ませる。
        Dim obj3 As Object = allSheets.Item(1)
        Dim obj4 As Object = allSheets.Item(1)
        ' A sheet name missing from the template raises an error, which is caught and followed by
        ' ExcelKill.
        obj3 = allSheets.Item("収支グラフ　現状")
        obj4 = allSheets.Item("貯蓄残高推移グラフ　現状")

            prog.Show()
            ' The bar's Maximum is set to its pixel width. With a 300-pixel bar, the two progress
            ' calls pass 150 and 297.
            Dim iVolume = prog.ProgressBar1.Size.Width
            prog.ProgressBar1.Width = iVolume
            prog.ProgressBar1.Maximum = iVolume
            obj.progress(prog.ProgressBar1, prog.parcent, iVolume, iVolume * 0.5)

            exl.plan_sel_family_no = Me.plan_sel_family_no
            exl.sel_fami_pat_no = Me.sel_fami_pat_no
            exl.CFsub(Me, variableSheet)

            app.Visible = True
            obj.progress(prog.ProgressBar1, prog.parcent, iVolume, iVolume * 0.99)
            prog.Close()

            app.DisplayAlerts = False
            variableSheet.SaveAs(copyToPath)
            app.DisplayAlerts = True

            Dim strName As String = book.Name.ToString
            Do Until strName = ""
                Try
                    strName = book.Name.ToString
                Catch comEx As System.Runtime.InteropServices.COMException
                    strName = ""
                End Try
                System.Windows.Forms.Application.DoEvents()
                Threading.Thread.Sleep(500)
            Loop
        Catch ex As Exception
            prog.Close()
            System.Windows.Forms.MessageBox.Show(ex.Message)
        Finally

            ' Runs after the wait loop ends or after any error, which the Catch reports.
            obj.ExcelKill()
        End Try
    End Sub


    ''' <summary>
    ''' Follows the same steps as printCashFlow, but uses the cash_flow_s1 template and output file
    ''' and fills the sheet through CFsubS1.
    ''' </summary>
    Private Sub printCashFlowS1()
        obj.ExcelKill()

        Dim app As Object = CreateObject("Excel.Application")
        Dim books As Excel.Workbooks = app.Workbooks
        Dim templatePath = apPath + "\report\cash_flow_s1.xls"
        Dim copyToPath = apPath + "\output\cash_flow_s1.xls"
        System.IO.File.Copy(templatePath, copyToPath, True)


        Dim book As Excel.Workbook = books.Open(copyToPath)
        Dim allSheets As Excel.Sheets = book.Worksheets
        Dim variableSheet As Excel.Worksheet = allSheets.Item(1)

        app.Visible = True
        exl.plan_sel_family_no = Me.plan_sel_family_no
        exl.sel_fami_pat_no = Me.sel_fami_pat_no
        exl.CFsubS1(Me, variableSheet)

        app.DisplayAlerts = False
        variableSheet.SaveAs(copyToPath)
        app.DisplayAlerts = True

        Dim strName As String = book.Name.ToString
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

    ''' <summary>
    ''' Follows the same steps as savingCashFlow, but uses the saving_graph_s1 files and that
    ''' template's two named sheets, and fills the sheet through CFsubS1.
    ''' </summary>
    Private Sub savingCashFlowS1()
        obj.ExcelKill()

        Try


            Dim app As New Excel.Application
            Dim book As Excel.Workbook = app.Workbooks.Open(apPath + "\report\saving_graph_s1.xls")

            Dim templatePath = apPath + "\report\saving_graph_s1.xls"
            Dim copyToPath = apPath + "\output\saving_graph_s1.xls"
            System.IO.File.Copy(templatePath, copyToPath, True)


            Dim allSheets As Excel.Sheets = app.Sheets
            Dim variableSheet As Excel.Worksheet = allSheets.Item(1)
            'タイミングの都合で、事前にOBJを一度読み込ませる。
            Dim obj3 As Object = allSheets.Item(1)
            Dim obj4 As Object = allSheets.Item(1)
            obj3 = allSheets.Item("累計収支グラフ")
            obj4 = allSheets.Item("単年度収支グラフ")


            ' The width is read before Show here, whereas savingCashFlow shows the form first. The
            ' Maximum is set to the same value either way.
            Dim iVolume = prog.ProgressBar1.Size.Width
            prog.Show()
            prog.ProgressBar1.Width = iVolume
            prog.ProgressBar1.Maximum = iVolume
            obj.progress(prog.ProgressBar1, prog.parcent, iVolume, iVolume * 0.5)

            exl.plan_sel_family_no = Me.plan_sel_family_no
            exl.sel_fami_pat_no = Me.sel_fami_pat_no
            exl.CFsubS1(Me, variableSheet)

            app.Visible = True
            obj.progress(prog.ProgressBar1, prog.parcent, iVolume, iVolume * 0.99)
            prog.Close()

            app.DisplayAlerts = False
            variableSheet.SaveAs(copyToPath)
            app.DisplayAlerts = True

            Dim strName As String = book.Name.ToString
            Do Until strName = ""
                Try
                    strName = book.Name.ToString
                Catch comEx As System.Runtime.InteropServices.COMException
                    strName = ""
                End Try
                System.Windows.Forms.Application.DoEvents()
                Threading.Thread.Sleep(500)
            Loop
        Catch ex As Exception
            prog.Close()
            System.Windows.Forms.MessageBox.Show(ex.Message)
        Finally
            obj.ExcelKill()
        End Try
    End Sub

End Class
