' Routes a click on the save-graph button to one of five cash-flow saving routines, chosen by the
' caption of the tab currently selected in the main tab control.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "デザイナーで実装する系"
#End Region

    Private Sub saving_graph_btn_Click(sender As System.Object, e As System.EventArgs) Handles saving_graph_btn.Click

        ' Matching uses the exact caption text, so a renamed or unlisted tab falls through to the
        ' default savingCashFlow.
        Select Case main_program_tabcontrol.SelectedTab.Text
            Case "本万が一　今後", "本万が一　お子様"
                savingCashFlowS1()
            Case "配万が一　今後", "配万が一　お子様"
                savingCashFlowS2()

            Case "本就労不能　今後", "本就労不能　お子様"
                savingCashFlowD1()
            Case "配就労不能　今後", "配就労不能　お子様"
                savingCashFlowD2()
            Case Else
                savingCashFlow()
        End Select

    End Sub
End Class
