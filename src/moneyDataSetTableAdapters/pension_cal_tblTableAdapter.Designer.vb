Option Strict Off
Option Explicit On


Namespace moneyDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class pension_cal_tblTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "pension_cal_tbl"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [pension_cal_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [pension_cal_tbl] ([family_no], [fs_type_no], [pre_mon_base_val], [all_premium_mon], [ha"& _ 
                "lf_premium_mon], [zero_premium_mon], [qua_premium_mon], [thqua_premium_mon], [join_able_year], [base"& _ 
                "_pension], [mon_ave], [multi_fact1], [earnings_153mon], [ave_stand_rem], [multi_fact2], [earnings_15"& _ 
                "4mon], [val], [slide_mon_ave], [slide_multi_fact1], [slide_153mon], [slide_ave_stand_rem], [slide_mu"& _ 
                "lti_fact2], [slide_154mon], [slide_val], [employ_pension], [fami_pat_no]) VALUES (@p1, @p2, @p3, @p4"& _ 
                ", @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @"& _ 
                "p22, @p23, @p24, @p25, @p26);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fs_type_no, pre_mon_base_val, all_premium_mon, h"& _ 
                "alf_premium_mon, zero_premium_mon, qua_premium_mon, thqua_premium_mon, join_able_year, base_pension,"& _ 
                " mon_ave, multi_fact1, earnings_153mon, ave_stand_rem, multi_fact2, earnings_154mon, val, slide_mon_"& _ 
                "ave, slide_multi_fact1, slide_153mon, slide_ave_stand_rem, slide_multi_fact2, slide_154mon, slide_va"& _ 
                "l, employ_pension, fami_pat_no FROM pension_cal_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "fs_type_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "pre_mon_base_val"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "all_premium_mon"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.Int).SourceColumn = "half_premium_mon"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "zero_premium_mon"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Int).SourceColumn = "qua_premium_mon"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "thqua_premium_mon"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "join_able_year"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "base_pension"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "mon_ave"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "multi_fact1"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "earnings_153mon"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "ave_stand_rem"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "multi_fact2"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "earnings_154mon"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "val"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_mon_ave"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_multi_fact1"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_153mon"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_ave_stand_rem"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_multi_fact2"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_154mon"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_val"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "employ_pension"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [pension_cal_tbl] SET [family_no] = @p1, [fs_type_no] = @p2, [pre_mon_base_val] = @p3, [all_p"& _ 
                "remium_mon] = @p4, [half_premium_mon] = @p5, [zero_premium_mon] = @p6, [qua_premium_mon] = @p7, [thq"& _ 
                "ua_premium_mon] = @p8, [join_able_year] = @p9, [base_pension] = @p10, [mon_ave] = @p11, [multi_fact1"& _ 
                "] = @p12, [earnings_153mon] = @p13, [ave_stand_rem] = @p14, [multi_fact2] = @p15, [earnings_154mon] "& _ 
                "= @p16, [val] = @p17, [slide_mon_ave] = @p18, [slide_multi_fact1] = @p19, [slide_153mon] = @p20, [sl"& _ 
                "ide_ave_stand_rem] = @p21, [slide_multi_fact2] = @p22, [slide_154mon] = @p23, [slide_val] = @p24, [e"& _ 
                "mploy_pension] = @p25, [fami_pat_no] = @p26 WHERE (([id] = @p27))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "fs_type_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "pre_mon_base_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "all_premium_mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.Int).SourceColumn = "half_premium_mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "zero_premium_mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Int).SourceColumn = "qua_premium_mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "thqua_premium_mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "join_able_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "base_pension"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "mon_ave"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "multi_fact1"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "earnings_153mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "ave_stand_rem"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "multi_fact2"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "earnings_154mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "val"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_mon_ave"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_multi_fact1"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_153mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_ave_stand_rem"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_multi_fact2"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_154mon"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "slide_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "employ_pension"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fs_type_no, pre_mon_base_val, all_premium_mon, half_premium_mon, zero_premium_"& _ 
                "mon, qua_premium_mon, thqua_premium_mon, join_able_year, base_pension, mon_ave, multi_fact1, earning"& _ 
                "s_153mon, ave_stand_rem, multi_fact2, earnings_154mon, val, slide_mon_ave, slide_multi_fact1, slide_"& _ 
                "153mon, slide_ave_stand_rem, slide_multi_fact2, slide_154mon, slide_val, employ_pension, fami_pat_no"& _ 
                " FROM pension_cal_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (fs_type_n"& _ 
                "o = @fs_type_no)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fs_type_no", Global.System.Data.SqlDbType.NVarChar)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.pension_cal_tblDataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal fs_type_no As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            If (fs_type_no Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(fs_type_no,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
