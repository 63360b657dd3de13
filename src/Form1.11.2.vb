' Holds the form's close menu handler, which calls obj.ExcelKill before exiting, and a helper that
' fully releases a COM interop reference and clears the caller's variable.
Imports System.Data.SqlServerCe
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "変数宣言"

#End Region
#Region "終了処理"
    Private Sub 閉じるToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じるToolStripMenuItem.Click
        obj.ExcelKill()
        Application.Exit()
    End Sub
#End Region
#Region "ファイルに吐き出す"
    Private Sub ファイルに吐き出すToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles データを吐き出すToolStripMenuItem.Click

    End Sub
#End Region
    ''' <summary>
    ''' Nothing or a non-COM value is only set to Nothing, and any release error is swallowed.
    ''' </summary>
    Private Sub MRComObject(ByRef objCom As Object)
        Try
            If Not objCom Is Nothing AndAlso Runtime.InteropServices.Marshal.IsComObject(objCom) Then
                Dim intResult As Integer
                Do                                                               'RCW参照カウントデクリメント①
                    ' ReleaseComObject returns the remaining count, so a count of 3 gives 2, 1, 0
                    ' and the loop runs three times.
                    intResult = System.Runtime.InteropServices.Marshal.ReleaseComObject(objCom)

                Loop While intResult > 0
            End If
        Catch
            ''バックグラウンドEXCELを解放出来なかった場合はここで処理（必要に応じてログ出力など）
        Finally
            ' Runs even after an exception, so the ByRef argument never keeps pointing at a
            ' released wrapper.
            objCom = Nothing
        End Try
    End Sub
End Class
