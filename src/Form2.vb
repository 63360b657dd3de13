' Declares the fields of a designer-generated Windows Forms form: buttons, text boxes, a tab page,
' and a binding source paired with a typed table adapter for the family_tbl table. Option Strict
' Off allows late-bound calls, such as calls on the Object-typed field below.
Option Strict Off
Option Explicit On
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports Microsoft.Office.Interop
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declaring the controls WithEvents lets event handlers elsewhere in this partial class attach
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents flow_stock_btn As System.Windows.Forms.Button
    Friend WithEvents saving_graph_btn As System.Windows.Forms.Button
    Friend WithEvents cash_flow_btn As System.Windows.Forms.Button
    Friend WithEvents master_btn As System.Windows.Forms.Button
    Friend WithEvents closing_month As System.Windows.Forms.TextBox
    Friend WithEvents FamilytblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The typed adapter moves family_tbl rows between the database and the dataset.
    ''' </summary>
    Friend WithEvents Family_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.family_tblTableAdapter
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents dataRead As System.Windows.Forms.Button
    Friend WithEvents dataOut As System.Windows.Forms.Button
    Friend WithEvents base_date_panel As System.Windows.Forms.TextBox
    Friend WithEvents last_update_panel As System.Windows.Forms.TextBox
    Friend WithEvents lifeplan_income_panel As System.Windows.Forms.TextBox
    Friend WithEvents lifeplan_pay_panel As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Typed as Object, so member calls on it are resolved at run time under Option Strict Off.
    ''' </summary>
    Public obj As Object
    '2015/6/19追加・　データのアップロードとデータのダウンロードの可能な設定をコントロールするための、AppPathとその区切り分け文字を宣言
    Protected apPath As String
End Class
