Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.Office.Interop
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe


Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Declared WithEvents so methods of Form1 can attach handlers to this BindingSource through
    ''' Handles clauses. Controls bound through it share one current position, so moving that
    ''' position moves every bound control together.
    ''' </summary>
    Friend WithEvents Emehousetbl3BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Generated typed TableAdapter from the moneyDataSet namespace that fills and updates one
    ''' DataTable of that dataset. A bound control shows rows only after Fill has run on the table
    ''' it reads from.
    ''' </summary>
    Friend WithEvents Eme_house_tbl3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_house_tbl3TableAdapter
    ''' <summary>
    ''' The dura goods adapters come in a tbl and a tbl3 variant, each a separate typed class with
    ''' its own binding source, so filling or updating one leaves the other's table as it was.
    ''' </summary>
    Friend WithEvents EmeduragoodstblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_dura_goods_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_dura_goods_tblTableAdapter
    Friend WithEvents Emeduragoodstbl3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_dura_goods_tbl3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_dura_goods_tbl3TableAdapter
    ''' <summary>
    ''' The leisure set has four adapters, tbl to tbl3, and four matching binding sources.
    ''' </summary>
    Friend WithEvents EmeleisuretblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_leisure_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_leisure_tblTableAdapter
    ''' <summary>
    ''' The tbl1 and tbl2 binding sources are declared ahead of their adapters, so each source
    ''' matches its adapter by the number in the name, not by position in this list.
    ''' </summary>
    Friend WithEvents Emeleisuretbl1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emeleisuretbl2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_leisure_tbl1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_leisure_tbl1TableAdapter
    Friend WithEvents Eme_leisure_tbl2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_leisure_tbl2TableAdapter
    Friend WithEvents Emeleisuretbl3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_leisure_tbl3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_leisure_tbl3TableAdapter
    ''' <summary>
    ''' Second-life sources and adapters are matched the same way: the number suffix names the pair.
    ''' </summary>
    Friend WithEvents EmesecondlifetblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eme_second_life_tblTableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_second_life_tblTableAdapter
    Friend WithEvents Emesecondlifetbl1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emesecondlifetbl2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emesecondlifetbl3BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Adapters 1 to 3 follow their three binding sources in one run, so reading pairs off adjacent
    ''' lines here would mismatch them.
    ''' </summary>
    Friend WithEvents Eme_second_life_tbl1TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_second_life_tbl1TableAdapter
    Friend WithEvents Eme_second_life_tbl2TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_second_life_tbl2TableAdapter
    Friend WithEvents Eme_second_life_tbl3TableAdapter As MONEY_BALANCE_PLANNING.moneyDataSetTableAdapters.eme_second_life_tbl3TableAdapter
    ''' <summary>
    ''' The subemesecondlife, mainincsecondlife and subincsecondlife columns are declared as
    ''' parallel sets of seven: yutoristartage, addlivcost, an Id column, family_no, fami_pat_no,
    ''' emergency_pat_no and a Secondlifeno column.
    ''' </summary>
    Friend WithEvents subemesecondlife_yutoristartage_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Text box cells are edited as strings, and the grid converts them to the bound column's type
    ''' when committed. A value that fails this conversion raises the grid's DataError event rather
    ''' than reaching the data.
    ''' </summary>
    Friend WithEvents subemesecondlife_addlivcost_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The 29 here, like 34 and 39 in the later blocks, only keeps field names distinct and says
    ''' nothing about column order in any grid.
    ''' </summary>
    Friend WithEvents IdDataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemesecondlife_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemesecondlife_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subemesecondlife_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Its suffix 2 continues as 3 and 4 in the next two blocks.
    ''' </summary>
    Friend WithEvents SecondlifenoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Same column set as the subemesecondlife block above, with IdDataGridViewTextBoxColumn34 and
    ''' SecondlifenoDataGridViewTextBoxColumn3 as its Id and Secondlifeno columns.
    ''' </summary>
    Friend WithEvents mainincsecondlife_yutoristartage_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each block holds its own column objects, so changing a header, width or DataPropertyName
    ''' here leaves the subemesecondlife and subincsecondlife columns unchanged.
    ''' </summary>
    Friend WithEvents mainincsecondlife_addlivcost_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincsecondlife_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincsecondlife_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mainincsecondlife_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondlifenoDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Same column set again, with IdDataGridViewTextBoxColumn39 and
    ''' SecondlifenoDataGridViewTextBoxColumn4 as its Id and Secondlifeno columns.
    ''' </summary>
    Friend WithEvents subincsecondlife_yutoristartage_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Any edit made to the other two blocks' columns has to be repeated here to keep the three
    ''' sets parallel.
    ''' </summary>
    Friend WithEvents subincsecondlife_addlivcost_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincsecondlife_family_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincsecondlife_fami_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subincsecondlife_emergency_pat_no_colum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondlifenoDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These are plain TextBox controls, so their values are strings and any code reading a number
    ''' from them must parse Text and handle empty or non-numeric input.
    ''' </summary>
    Friend WithEvents Bedrid_bene_yearTextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its suffix 2 against TextBox1 above marks two separate controls, and text typed in one is
    ''' not copied to the other.
    ''' </summary>
    Friend WithEvents Bedrid_yea_yearTextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The three Death_retire boxes differ only by the 50, 40 and 30 in their names and share the
    ''' TextBox2 suffix.
    ''' </summary>
    Friend WithEvents Death_retire_50TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Handles clause names a WithEvents field directly, so renaming these fields breaks any
    ''' handler written against their old names.
    ''' </summary>
    Friend WithEvents Death_retire_40TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Death_retire_30TextBox2 As System.Windows.Forms.TextBox
End Class
