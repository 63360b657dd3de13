Option Strict Off
Option Explicit On


Namespace moneyDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class disurv_mstTableAdapter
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
            tableMapping.DataSetTable = "disurv_mst"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [disurv_mst] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [disurv_mst] ([disurv_mno], [surv_base_val], [surv_chi1_val], [surv_chi2_val], [surv_eld"& _ 
                "erly], [dis_base_val], [dis_chi1_val], [dis_chi2_val], [dis_add_val], [surv_emp1_val], [surv_emp2_va"& _ 
                "l], [surv_emp3_val], [surv_emp4_val], [surv_emp5_val], [surv_emp6_val], [dis_base2_val], [dis_emp1_v"& _ 
                "al], [dis_emp2_val], [dis_emp3_val], [dis_emp4_val], [dis_emp5_val], [dis_emp6_val], [dis_emp7_val])"& _ 
                " VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17"& _ 
                ", @p18, @p19, @p20, @p21, @p22, @p23);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, disurv_mno, surv_base_val, surv_chi1_val, surv_chi"& _ 
                "2_val, surv_elderly, dis_base_val, dis_chi1_val, dis_chi2_val, dis_add_val, surv_emp1_val, surv_emp2"& _ 
                "_val, surv_emp3_val, surv_emp4_val, surv_emp5_val, surv_emp6_val, dis_base2_val, dis_emp1_val, dis_e"& _ 
                "mp2_val, dis_emp3_val, dis_emp4_val, dis_emp5_val, dis_emp6_val, dis_emp7_val FROM disurv_mst WHERE "& _ 
                "(id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "disurv_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "surv_base_val"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "surv_chi1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "surv_chi2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.Int).SourceColumn = "surv_elderly"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "dis_base_val"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Int).SourceColumn = "dis_chi1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "dis_chi2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "dis_add_val"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp3_val"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp4_val"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp5_val"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp6_val"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_base2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp3_val"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp4_val"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp5_val"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp6_val"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp7_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [disurv_mst] SET [disurv_mno] = @p1, [surv_base_val] = @p2, [surv_chi1_val] = @p3, [surv_chi2"& _ 
                "_val] = @p4, [surv_elderly] = @p5, [dis_base_val] = @p6, [dis_chi1_val] = @p7, [dis_chi2_val] = @p8,"& _ 
                " [dis_add_val] = @p9, [surv_emp1_val] = @p10, [surv_emp2_val] = @p11, [surv_emp3_val] = @p12, [surv_"& _ 
                "emp4_val] = @p13, [surv_emp5_val] = @p14, [surv_emp6_val] = @p15, [dis_base2_val] = @p16, [dis_emp1_"& _ 
                "val] = @p17, [dis_emp2_val] = @p18, [dis_emp3_val] = @p19, [dis_emp4_val] = @p20, [dis_emp5_val] = @"& _ 
                "p21, [dis_emp6_val] = @p22, [dis_emp7_val] = @p23 WHERE (([id] = @p24))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "disurv_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "surv_base_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "surv_chi1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "surv_chi2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.Int).SourceColumn = "surv_elderly"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "dis_base_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Int).SourceColumn = "dis_chi1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "dis_chi2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "dis_add_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp3_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp4_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp5_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "surv_emp6_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_base2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp3_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp4_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp5_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp6_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Decimal).SourceColumn = "dis_emp7_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, disurv_mno, surv_base_val, surv_chi1_val, surv_chi2_val, surv_elderly, dis_base_val, dis_"& _ 
                "chi1_val, dis_chi2_val, dis_add_val, surv_emp1_val, surv_emp2_val, surv_emp3_val, surv_emp4_val, sur"& _ 
                "v_emp5_val, surv_emp6_val, dis_base2_val, dis_emp1_val, dis_emp2_val, dis_emp3_val, dis_emp4_val, di"& _ 
                "s_emp5_val, dis_emp6_val, dis_emp7_val FROM disurv_mst"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.disurv_mstDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetData() As moneyDataSet.disurv_mstDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As moneyDataSet.disurv_mstDataTable = New moneyDataSet.disurv_mstDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
