Option Strict Off
Option Explicit On


Namespace moneyDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class earnings_rate_tblTableAdapter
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
            tableMapping.DataSetTable = "earnings_rate_tbl"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [earnings_rate_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [earnings_rate_tbl] ([birth_start], [birth_end], [earnings_rate1], [earnings_rate2], [ea"& _ 
                "rnings_slide1], [earnings_slide2], [slide_rate1], [slide_rate2], [pre_mon_base]) VALUES (@p1, @p2, @"& _ 
                "p3, @p4, @p5, @p6, @p7, @p8, @p9);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, birth_start, birth_end, earnings_rate1, earnings_rate2"& _ 
                ", earnings_slide1, earnings_slide2, slide_rate1, slide_rate2, pre_mon_base FROM earnings_rate_tbl WH"& _ 
                "ERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.DateTime).SourceColumn = "birth_start"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.DateTime).SourceColumn = "birth_end"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Decimal).SourceColumn = "earnings_rate1"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Decimal).SourceColumn = "earnings_rate2"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.Decimal).SourceColumn = "earnings_slide1"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Decimal).SourceColumn = "earnings_slide2"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Decimal).SourceColumn = "slide_rate1"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Decimal).SourceColumn = "slide_rate2"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "pre_mon_base"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [earnings_rate_tbl] SET [birth_start] = @p1, [birth_end] = @p2, [earnings_rate1] = @p3, [earn"& _ 
                "ings_rate2] = @p4, [earnings_slide1] = @p5, [earnings_slide2] = @p6, [slide_rate1] = @p7, [slide_rat"& _ 
                "e2] = @p8, [pre_mon_base] = @p9 WHERE (([id] = @p10))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.DateTime).SourceColumn = "birth_start"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.DateTime).SourceColumn = "birth_end"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Decimal).SourceColumn = "earnings_rate1"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Decimal).SourceColumn = "earnings_rate2"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.Decimal).SourceColumn = "earnings_slide1"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Decimal).SourceColumn = "earnings_slide2"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Decimal).SourceColumn = "slide_rate1"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Decimal).SourceColumn = "slide_rate2"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "pre_mon_base"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, birth_start, birth_end, earnings_rate1, earnings_rate2, earnings_slide1, earnings_slide2,"& _ 
                " slide_rate1, slide_rate2, pre_mon_base FROM earnings_rate_tbl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
