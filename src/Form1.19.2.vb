' Builds loan repayment schedule workbooks and handles a set of Form1 events. The two report
' routines copy an Excel template from the report folder to the output folder and open the copy in
' a visible, late-bound Excel instance. They fill three input cells from the first matching house
' row, save, then poll until the user closes the workbook. Both read the selected family and
' pattern numbers from plan_sel_family_no and sel_fami_pat_no, the same values the cash-move
' button hands to Form21. The remaining handlers lock two yearly total boxes while focused,
' silence grid data errors and route education amount boxes through obj.NumCkTx.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "貸款償還計畫表2"

    ''' <summary>
    ''' Fills loan_pay_plan.xls from house_tbl. obj.ExcelKill is called before Excel is created and
    ''' again in Finally, so it brackets every exit path, including errors. The sub returns only
    ''' after the polling loop below stops.
    ''' </summary>
    Private Sub loanPlan()

        '存放報表
        obj.ExcelKill()
        Dim obj_xls As Object
        obj_xls = CreateObject("Excel.Application")
        ' reportSaved separates two kinds of exception. Failures before the save are shown to the
        ' user; the exception that follows once the user closes the workbook during polling is
        ' not.
        Dim reportSaved As Boolean = False
        Try
        Dim xlBook As Excel.Workbooks
        xlBook = obj_xls.Workbooks

        Dim infile As String
        Dim outfile As String

        infile = apPath + "\report\loan_pay_plan.xls"
        ' The template in report is copied over any earlier output on each run, so only the copy
        ' is opened and written.
        outfile = apPath + "\output\loan_pay_plan.xls"

        '複製檔案
        System.IO.File.Copy(infile, outfile, True)

        Dim book As Excel.Workbook
        book = xlBook.Open(outfile)

        Dim xlSheets As Excel.Sheets
        Dim xlSht As Excel.Worksheet

        xlSheets = book.Worksheets
        ' Only the first worksheet is filled. DirectCast turns the late-bound item into a typed
        ' Worksheet so Cells can be used.
        xlSht = DirectCast(xlSheets.Item(1), Excel.Worksheet)
        ' Excel is made visible before the cells are written, so the user sees the finished sheet
        ' and can close it to end the wait below.
        obj_xls.Visible = True

            Dim emergency_Value As Integer
            Dim down_payment As Integer, interest_rate As Decimal, agree_year As Integer
            Dim monty_dataSet_house As moneyDataSet.house_tblDataTable
            monty_dataSet_house = House_tblTableAdapter.GetData(plan_sel_family_no.Text, sel_fami_pat_no.Text)
            ' Only row 0 is used. With no matching row, the template's own D3 to D5 values are
            ' saved unchanged.
            If monty_dataSet_house.Rows.Count > 0 Then
                ' Cells(row, column) addresses D3, D4 and D5. Example: sche_val 5000000 and
                ' down_payment 1000000 give a loan amount of 4000000 in D3; interest_rate 2 is
                ' written to D4 as the fraction 0.02; pay_year goes to D5 as is.
                xlSht.Cells(3, 4) = monty_dataSet_house.Item(0).sche_val - monty_dataSet_house.Item(0).down_payment
                xlSht.Cells(4, 4) = monty_dataSet_house.Item(0).interest_rate / 100
                xlSht.Cells(5, 4) = monty_dataSet_house.Item(0).pay_year

            End If
            ' Alerts are off so SaveAs over the file the workbook was opened from does not prompt.
            ' They are turned back on for the user's session in Excel.
            obj_xls.DisplayAlerts = False
            xlSht.SaveAs(outfile)
            reportSaved = True
            obj_xls.DisplayAlerts = True

            Dim str As String
            str = book.Name.ToString '判斷是否還開啟Excel檔案

            ' Waits while the workbook can still report its name, checking every 500 ms and
            ' keeping this form responsive through DoEvents. Once the user closes the workbook,
            ' reading Name raises an exception that lands in Catch. reportSaved is True by then,
            ' so nothing is shown and Finally runs.
            Do While str <> ""
                str = book.Name.ToString '判斷是否還開啟Excel檔案
                Application.DoEvents()
                System.Threading.Thread.Sleep(500)
            Loop

        Catch ex As Exception
            '無法正常存取指定的儲存格
            If Not reportSaved Then
                MessageBox.Show(ex.Message)
            End If
        Finally
            obj.ExcelKill()
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as loanPlan, for an emergency plan. filename names both the template and the
    ''' output copy. emergency_pat_no is passed to GetDataBy11 with the family and pattern numbers
    ''' to pick the eme_house_tbl row.
    ''' </summary>
    Private Sub loanPlanSD(ByVal filename As String, ByVal emergency_pat_no As Integer)

        '存放報表
        obj.ExcelKill()
        Dim obj_xls As Object
        obj_xls = CreateObject("Excel.Application")
        Dim reportSaved As Boolean = False
        Try
        Dim xlBook As Excel.Workbooks
        xlBook = obj_xls.Workbooks

        Dim infile As String
        Dim outfile As String

        infile = apPath + "\report\" + filename

        outfile = apPath + "\output\" + filename
        '複製檔案
        System.IO.File.Copy(infile, outfile, True)

        Dim book As Excel.Workbook
        book = xlBook.Open(outfile)

        Dim xlSheets As Excel.Sheets
        Dim xlSht As Excel.Worksheet

        xlSheets = book.Worksheets
        xlSht = DirectCast(xlSheets.Item(1), Excel.Worksheet)
        obj_xls.Visible = True

            Dim emergency_Value As Integer
            Dim down_payment As Integer, interest_rate As Decimal, agree_year As Integer
            Dim monty_dataSet_house As moneyDataSet.eme_house_tblDataTable
            monty_dataSet_house = Eme_house_tblTableAdapter.GetDataBy11(plan_sel_family_no.Text, sel_fami_pat_no.Text, emergency_pat_no)
            If monty_dataSet_house.Rows.Count > 0 Then
                ' Same cell mapping as loanPlan; for example, interest_rate 3 becomes 0.03 in D4.
                xlSht.Cells(3, 4) = monty_dataSet_house.Item(0).sche_val - monty_dataSet_house.Item(0).down_payment
                xlSht.Cells(4, 4) = monty_dataSet_house.Item(0).interest_rate / 100
                xlSht.Cells(5, 4) = monty_dataSet_house.Item(0).pay_year
            End If


            obj_xls.DisplayAlerts = False
            xlSht.SaveAs(outfile)
            reportSaved = True
            obj_xls.DisplayAlerts = True

            Dim str As String
            str = book.Name.ToString '判斷是否還開啟Excel檔案

            Do While str <> ""
                str = book.Name.ToString '判斷是否還開啟Excel檔案
                Application.DoEvents()
                System.Threading.Thread.Sleep(500)
            Loop

        Catch ex As Exception
            '無法正常存取指定的儲存格
            If Not reportSaved Then
                ' Reached for template, open or data errors before the save. After the save, the
                ' exception that ends the wait loop is expected and is not reported.
                MessageBox.Show(ex.Message)
            End If
        Finally
            obj.ExcelKill()
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Passes the selected family and pattern numbers into Form21's default instance before
    ''' ShowDialog, so they are in place when the modal form opens. This handler then waits until
    ''' Form21 closes.
    ''' </summary>
    Private Sub cash_move_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cash_move_btn.Click
        Form21.family_no_text.Text = plan_sel_family_no.Text
        Form21.fami_pat_no_text.Text = sel_fami_pat_no.Text
        Form21.ShowDialog()
    End Sub

    ''' <summary>
    ''' Empty handlers such as this stay wired through their Handles clause, so code placed in them
    ''' runs on every text change of that box.
    ''' </summary>
    Private Sub financal_asset_all_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles financal_asset_all.TextChanged

    End Sub
    Private Sub life_ins_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles life_ins_yearall.TextChanged

    End Sub

    ''' <summary>
    ''' The box is read-only while it has focus. Assigning BackColor to itself marks the color as
    ''' explicitly set, which keeps WinForms from switching a read-only TextBox to the gray control
    ''' color.
    ''' </summary>
    Private Sub life_ins_yearall_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles life_ins_yearall.Enter
        Me.life_ins_yearall.ReadOnly = True
        Me.life_ins_yearall.BackColor = life_ins_yearall.BackColor

    End Sub


    ''' <summary>
    ''' Editing is restored on Leave, so ReadOnly stays True only between Enter and Leave.
    ''' </summary>
    Private Sub life_ins_yearall_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles life_ins_yearall.Leave
        Me.life_ins_yearall.ReadOnly = False

    End Sub

    ''' <summary>
    ''' Same focus lock and color handling as life_ins_yearall.
    ''' </summary>
    Private Sub damage_ins_yearall_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles damage_ins_yearall.Enter
        Me.damage_ins_yearall.ReadOnly = True
        Me.damage_ins_yearall.BackColor = damage_ins_yearall.BackColor

    End Sub

    Private Sub damage_ins_yearall_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles damage_ins_yearall.Leave
        Me.damage_ins_yearall.ReadOnly = False
    End Sub

    Private Sub damage_ins_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles damage_ins_yearall.TextChanged

    End Sub

    Private Sub all_income_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles all_income_yearall.TextChanged

    End Sub


    Private Sub oth_income_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles oth_income_yearall.TextChanged

    End Sub

    Private Sub re_interd_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles re_interd_yearall.TextChanged

    End Sub
    Private Sub tmp_income_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tmp_income_yearall.TextChanged

    End Sub
    Private Sub ano_income_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ano_income_yearall.TextChanged

    End Sub

    Private Sub soc_ins_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles soc_ins_yearall.TextChanged

    End Sub
    Private Sub tax_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tax_yearall.TextChanged

    End Sub
    Private Sub income_tab_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles income_tab_yearall.TextChanged

    End Sub
    Private Sub ins_yearall_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ins_yearall.TextChanged

    End Sub

    Private Sub payment_year_all_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles payment_year_all.TextChanged

    End Sub

    Private Sub house_all_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles house_all.TextChanged

    End Sub

    Private Sub all_income_allyear_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles all_income_allyear.TextChanged

    End Sub

    Private Sub chi_edu_all_val_label1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chi_edu_all_val_label1.TextChanged

    End Sub

    ''' <summary>
    ''' An empty DataError handler replaces the DataGridView's default error dialog, so bad cell
    ''' values in these four grids raise no message.
    ''' </summary>
    Private Sub subeme_house_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles subeme_house_datalist.DataError

    End Sub


    Private Sub maininc_house_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles maininc_house_datalist.DataError

    End Sub

    Private Sub subinc_house_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles subinc_house_datalist.DataError

    End Sub

    Private Sub maineme_house_datalist_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles maineme_house_datalist.DataError

    End Sub

    ''' <summary>
    ''' Each Validating handler hands its box and the CancelEventArgs to obj.NumCkTx. Because e is
    ''' passed, that routine can cancel validation and keep focus in the box.
    ''' </summary>
    Private Sub chi_edu_kind_school_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_kind_school_val1.Validating
        obj.NumCkTx(sender, e)

    End Sub

    ''' <summary>
    ''' Handler names spell shool while the Handles clauses name the school controls. Only the
    ''' Handles clause decides which box is bound.
    ''' </summary>
    Private Sub chi_edu_ele_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_ele_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_mid_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_mid_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_high_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_high_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_college_shool_val1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_college_school_val1.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_kind_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_kind_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_ele_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_ele_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_mid_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_mid_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_high_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_high_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_college_shool_val2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_college_school_val2.Validating
        obj.NumCkTx(sender, e)
    End Sub

    ''' <summary>
    ''' The val1 to val4 suffixes are separate boxes, each bound to its own handler. A new box is
    ''' checked only once it has its own Handles entry.
    ''' </summary>
    Private Sub chi_edu_kind_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_kind_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_ele_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_ele_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_mid_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_mid_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_high_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_high_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_college_shool_val3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_college_school_val3.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_kind_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_kind_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

    Private Sub chi_edu_ele_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_ele_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub
    Private Sub chi_edu_mid_shool_val4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles chi_edu_mid_school_val4.Validating
        obj.NumCkTx(sender, e)
    End Sub

End Class
