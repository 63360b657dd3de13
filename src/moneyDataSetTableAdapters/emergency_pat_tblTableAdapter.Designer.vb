Option Strict Off
Option Explicit On


Namespace moneyDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class emergency_pat_tblTableAdapter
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
            tableMapping.DataSetTable = "emergency_pat_tbl"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [emergency_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [emergency_pat_tbl] ([family_no], [fami_pat_no], [emergency_pat_no], [emergency_patern],"& _ 
                " [durable_goods_exist], [durable_goods_val], [leisure_exist], [leisure_val], [second_life_exist], [s"& _ 
                "econd_life_val], [housing_all], [education_all], [help_all], [durable_goods_all], [leisure_all], [ca"& _ 
                "re_all], [arrd_found_c1_chk], [arrd_found_c2_chk], [arrd_found_chk], [child_mar_chk], [durable_goods"& _ 
                "_chk], [house_chk], [leisure_chk], [second_life_chk], [child_edu_chk]) VALUES (@p1, @p2, @p3, @p4, @"& _ 
                "p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22"& _ 
                ", @p23, @p24, @p25);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_"& _ 
                "goods_exist, durable_goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, hous"& _ 
                "ing_all, education_all, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_"& _ 
                "found_c2_chk, arrd_found_chk, child_mar_chk, durable_goods_chk, house_chk, leisure_chk, second_life_"& _ 
                "chk, child_edu_chk FROM emergency_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "emergency_patern"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "durable_goods_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_val"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "leisure_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_val"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "second_life_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_val"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "care_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c1_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c2_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [emergency_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [emergency_pat_no] = @p3, [em"& _ 
                "ergency_patern] = @p4, [durable_goods_exist] = @p5, [durable_goods_val] = @p6, [leisure_exist] = @p7"& _ 
                ", [leisure_val] = @p8, [second_life_exist] = @p9, [second_life_val] = @p10, [housing_all] = @p11, [e"& _ 
                "ducation_all] = @p12, [help_all] = @p13, [durable_goods_all] = @p14, [leisure_all] = @p15, [care_all"& _ 
                "] = @p16, [arrd_found_c1_chk] = @p17, [arrd_found_c2_chk] = @p18, [arrd_found_chk] = @p19, [child_ma"& _ 
                "r_chk] = @p20, [durable_goods_chk] = @p21, [house_chk] = @p22, [leisure_chk] = @p23, [second_life_ch"& _ 
                "k] = @p24, [child_edu_chk] = @p25 WHERE (([id] = @p26))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "emergency_patern"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "durable_goods_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "leisure_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "second_life_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "care_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c1_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c2_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_goods_exist, durable_"& _ 
                "goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, housing_all, education_al"& _ 
                "l, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_found_c2_chk, arrd_fo"& _ 
                "und_chk, child_mar_chk, durable_goods_chk, house_chk, leisure_chk, second_life_chk, child_edu_chk, second_life_all FR"& _ 
                "OM emergency_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency_"& _ 
                "pat_no = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE emergency_pat_tbl SET durable_goods_all = @durable_goods_all WHERE (family_no = @Original_fam"& _ 
                "ily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@durable_goods_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE emergency_pat_tbl SET education_all = @education_all WHERE (family_no = @Original_family_no) "& _ 
                "AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 1)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@education_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE emergency_pat_tbl SET help_all = @help_all WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 1)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@help_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE emergency_pat_tbl SET housing_all = @housing_all WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 1)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add("@housing_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE emergency_pat_tbl SET leisure_all = @leisure_all WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 1)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add("@leisure_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE emergency_pat_tbl SET second_life_all = @second_life_all WHERE (family_no = @Original_family_"& _ 
                "no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 1)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add("@second_life_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.emergency_pat_tblDataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.emergency_pat_tblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.emergency_pat_tblDataTable = New moneyDataSet.emergency_pat_tblDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function durable_goods_all_up(ByVal durable_goods_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(durable_goods_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function education_all_up(ByVal education_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(education_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function help_all_up(ByVal help_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(help_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function housing_all_up(ByVal housing_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(housing_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function leisure_all_up(ByVal leisure_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(leisure_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function second_life_all_up(ByVal second_life_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(second_life_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As moneyDataSet.emergency_pat_tblDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class emergency_pat_tbl1TableAdapter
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
            tableMapping.DataSetTable = "emergency_pat_tbl1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [emergency_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [emergency_pat_tbl] ([family_no], [fami_pat_no], [emergency_pat_no], [emergency_patern],"& _ 
                " [durable_goods_exist], [durable_goods_val], [leisure_exist], [leisure_val], [second_life_exist], [s"& _ 
                "econd_life_val], [housing_all], [education_all], [help_all], [durable_goods_all], [leisure_all], [ca"& _ 
                "re_all], [arrd_found_c1_chk], [arrd_found_c2_chk], [child_mar_chk], [arrd_found_chk], [durable_goods"& _ 
                "_chk], [house_chk], [leisure_chk], [second_life_chk], [child_edu_chk]) VALUES (@p1, @p2, @p3, @p4, @"& _ 
                "p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22"& _ 
                ", @p23, @p24, @p25);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_"& _ 
                "goods_exist, durable_goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, hous"& _ 
                "ing_all, education_all, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_"& _ 
                "found_c2_chk, child_mar_chk, arrd_found_chk, durable_goods_chk, house_chk, leisure_chk, second_life_"& _ 
                "chk, child_edu_chk FROM emergency_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "emergency_patern"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "durable_goods_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_val"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "leisure_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_val"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "second_life_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_val"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "care_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c1_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c2_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [emergency_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [emergency_pat_no] = @p3, [em"& _ 
                "ergency_patern] = @p4, [durable_goods_exist] = @p5, [durable_goods_val] = @p6, [leisure_exist] = @p7"& _ 
                ", [leisure_val] = @p8, [second_life_exist] = @p9, [second_life_val] = @p10, [housing_all] = @p11, [e"& _ 
                "ducation_all] = @p12, [help_all] = @p13, [durable_goods_all] = @p14, [leisure_all] = @p15, [care_all"& _ 
                "] = @p16, [arrd_found_c1_chk] = @p17, [arrd_found_c2_chk] = @p18, [child_mar_chk] = @p19, [arrd_foun"& _ 
                "d_chk] = @p20, [durable_goods_chk] = @p21, [house_chk] = @p22, [leisure_chk] = @p23, [second_life_ch"& _ 
                "k] = @p24, [child_edu_chk] = @p25 WHERE (([id] = @p26))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "emergency_patern"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "durable_goods_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "leisure_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "second_life_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "care_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c1_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c2_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_goods_exist, durable_"& _ 
                "goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, housing_all, education_al"& _ 
                "l, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_found_c2_chk, child_m"& _ 
                "ar_chk, arrd_found_chk, durable_goods_chk, house_chk, leisure_chk, second_life_chk, child_edu_chk, second_life_all FR"& _ 
                "OM emergency_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency_"& _ 
                "pat_no = 2)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE emergency_pat_tbl SET durable_goods_all = @durable_goods_all WHERE (family_no = @Original_fam"& _ 
                "ily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 2)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@durable_goods_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE emergency_pat_tbl SET education_all = @education_all WHERE (family_no = @Original_family_no) "& _ 
                "AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 2)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@education_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE emergency_pat_tbl SET help_all = @help_all WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 2)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@help_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE emergency_pat_tbl SET housing_all = @housing_all WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 2)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add("@housing_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE emergency_pat_tbl SET leisure_all = @leisure_all WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 2)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add("@leisure_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE emergency_pat_tbl SET second_life_all = @second_life_all WHERE (family_no = @Original_family_"& _ 
                "no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 2)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add("@second_life_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.emergency_pat_tbl1DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.emergency_pat_tbl1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.emergency_pat_tbl1DataTable = New moneyDataSet.emergency_pat_tbl1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function durable_goods_all_up(ByVal durable_goods_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(durable_goods_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function education_all_up(ByVal education_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(education_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function help_all_up(ByVal help_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(help_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function housing_all_up(ByVal housing_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(housing_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function leisure_all_up(ByVal leisure_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(leisure_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function second_life_all_up(ByVal second_life_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(second_life_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As moneyDataSet.emergency_pat_tbl1DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class emergency_pat_tbl2TableAdapter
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
            tableMapping.DataSetTable = "emergency_pat_tbl2"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [emergency_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [emergency_pat_tbl] ([family_no], [fami_pat_no], [emergency_pat_no], [emergency_patern],"& _ 
                " [durable_goods_exist], [durable_goods_val], [leisure_exist], [leisure_val], [second_life_exist], [s"& _ 
                "econd_life_val], [housing_all], [education_all], [help_all], [durable_goods_all], [leisure_all], [ca"& _ 
                "re_all], [arrd_found_c1_chk], [arrd_found_c2_chk], [arrd_found_chk], [child_mar_chk], [durable_goods"& _ 
                "_chk], [house_chk], [leisure_chk], [second_life_chk], [child_edu_chk]) VALUES (@p1, @p2, @p3, @p4, @"& _ 
                "p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22"& _ 
                ", @p23, @p24, @p25);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_"& _ 
                "goods_exist, durable_goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, hous"& _ 
                "ing_all, education_all, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_"& _ 
                "found_c2_chk, arrd_found_chk, child_mar_chk, durable_goods_chk, house_chk, leisure_chk, second_life_"& _ 
                "chk, child_edu_chk FROM emergency_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "emergency_patern"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "durable_goods_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_val"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "leisure_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_val"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "second_life_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_val"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "care_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c1_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c2_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [emergency_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [emergency_pat_no] = @p3, [em"& _ 
                "ergency_patern] = @p4, [durable_goods_exist] = @p5, [durable_goods_val] = @p6, [leisure_exist] = @p7"& _ 
                ", [leisure_val] = @p8, [second_life_exist] = @p9, [second_life_val] = @p10, [housing_all] = @p11, [e"& _ 
                "ducation_all] = @p12, [help_all] = @p13, [durable_goods_all] = @p14, [leisure_all] = @p15, [care_all"& _ 
                "] = @p16, [arrd_found_c1_chk] = @p17, [arrd_found_c2_chk] = @p18, [arrd_found_chk] = @p19, [child_ma"& _ 
                "r_chk] = @p20, [durable_goods_chk] = @p21, [house_chk] = @p22, [leisure_chk] = @p23, [second_life_ch"& _ 
                "k] = @p24, [child_edu_chk] = @p25 WHERE (([id] = @p26))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "emergency_patern"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "durable_goods_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "leisure_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "second_life_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "care_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c1_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c2_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_goods_exist, durable_"& _ 
                "goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, housing_all, education_al"& _ 
                "l, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_found_c2_chk, arrd_fo"& _ 
                "und_chk, child_mar_chk, durable_goods_chk, house_chk, leisure_chk, second_life_chk, child_edu_chk, second_life_all FR"& _ 
                "OM emergency_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency_"& _ 
                "pat_no = 3)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE emergency_pat_tbl SET durable_goods_all = @durable_goods_all WHERE (family_no = @Original_fam"& _ 
                "ily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 3)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@durable_goods_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE emergency_pat_tbl SET education_all = @education_all WHERE (family_no = @Original_family_no) "& _ 
                "AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 3)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@education_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE emergency_pat_tbl SET help_all = @help_all WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 3)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@help_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE emergency_pat_tbl SET housing_all = @housing_all WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 3)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add("@housing_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE emergency_pat_tbl SET leisure_all = @leisure_all WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 3)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add("@leisure_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE emergency_pat_tbl SET second_life_all = @second_life_all WHERE (family_no = @Original_family_"& _ 
                "no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 3)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add("@second_life_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.emergency_pat_tbl2DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.emergency_pat_tbl2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.emergency_pat_tbl2DataTable = New moneyDataSet.emergency_pat_tbl2DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function durable_goods_all_up(ByVal durable_goods_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(durable_goods_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function education_all_up(ByVal education_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(education_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function help_all_up(ByVal help_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(help_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function housing_all_up(ByVal housing_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(housing_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function leisure_all_up(ByVal leisure_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(leisure_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function second_life_all_up(ByVal second_life_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(second_life_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As moneyDataSet.emergency_pat_tbl2DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class emergency_pat_tbl3TableAdapter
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
            tableMapping.DataSetTable = "emergency_pat_tbl3"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [emergency_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [emergency_pat_tbl] ([family_no], [fami_pat_no], [emergency_pat_no], [emergency_patern],"& _ 
                " [durable_goods_exist], [durable_goods_val], [leisure_exist], [leisure_val], [second_life_exist], [s"& _ 
                "econd_life_val], [housing_all], [education_all], [help_all], [durable_goods_all], [leisure_all], [ca"& _ 
                "re_all], [arrd_found_c1_chk], [arrd_found_c2_chk], [arrd_found_chk], [child_mar_chk], [durable_goods"& _ 
                "_chk], [house_chk], [leisure_chk], [second_life_chk], [child_edu_chk]) VALUES (@p1, @p2, @p3, @p4, @"& _ 
                "p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22"& _ 
                ", @p23, @p24, @p25);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_"& _ 
                "goods_exist, durable_goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, hous"& _ 
                "ing_all, education_all, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_"& _ 
                "found_c2_chk, arrd_found_chk, child_mar_chk, durable_goods_chk, house_chk, leisure_chk, second_life_"& _ 
                "chk, child_edu_chk FROM emergency_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "emergency_patern"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "durable_goods_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_val"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "leisure_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_val"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "second_life_exist"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_val"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "care_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c1_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c2_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [emergency_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [emergency_pat_no] = @p3, [em"& _ 
                "ergency_patern] = @p4, [durable_goods_exist] = @p5, [durable_goods_val] = @p6, [leisure_exist] = @p7"& _ 
                ", [leisure_val] = @p8, [second_life_exist] = @p9, [second_life_val] = @p10, [housing_all] = @p11, [e"& _ 
                "ducation_all] = @p12, [help_all] = @p13, [durable_goods_all] = @p14, [leisure_all] = @p15, [care_all"& _ 
                "] = @p16, [arrd_found_c1_chk] = @p17, [arrd_found_c2_chk] = @p18, [arrd_found_chk] = @p19, [child_ma"& _ 
                "r_chk] = @p20, [durable_goods_chk] = @p21, [house_chk] = @p22, [leisure_chk] = @p23, [second_life_ch"& _ 
                "k] = @p24, [child_edu_chk] = @p25 WHERE (([id] = @p26))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "emergency_patern"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "durable_goods_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "leisure_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "second_life_exist"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "leisure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "care_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c1_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_c2_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Bit).SourceColumn = "arrd_found_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, emergency_patern, durable_goods_exist, durable_"& _ 
                "goods_val, leisure_exist, leisure_val, second_life_exist, second_life_val, housing_all, education_al"& _ 
                "l, help_all, durable_goods_all, leisure_all, care_all, arrd_found_c1_chk, arrd_found_c2_chk, arrd_fo"& _ 
                "und_chk, child_mar_chk, durable_goods_chk, house_chk, leisure_chk, second_life_chk, child_edu_chk, second_life_all FR"& _ 
                "OM emergency_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency_"& _ 
                "pat_no = 4)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE emergency_pat_tbl SET durable_goods_all = @durable_goods_all WHERE (family_no = @Original_fam"& _ 
                "ily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 4)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@durable_goods_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE emergency_pat_tbl SET education_all = @education_all WHERE (family_no = @Original_family_no) "& _ 
                "AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 4)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@education_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE emergency_pat_tbl SET help_all = @help_all WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 4)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@help_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE emergency_pat_tbl SET housing_all = @housing_all WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 4)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add("@housing_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE emergency_pat_tbl SET leisure_all = @leisure_all WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 4)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add("@leisure_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE emergency_pat_tbl SET second_life_all = @second_life_all WHERE (family_no = @Original_family_"& _ 
                "no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 4)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add("@second_life_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.emergency_pat_tbl3DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.emergency_pat_tbl3DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.emergency_pat_tbl3DataTable = New moneyDataSet.emergency_pat_tbl3DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function durable_goods_all_up(ByVal durable_goods_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(durable_goods_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function education_all_up(ByVal education_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(education_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function help_all_up(ByVal help_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(help_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function housing_all_up(ByVal housing_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(housing_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function leisure_all_up(ByVal leisure_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(leisure_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function second_life_all_up(ByVal second_life_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(second_life_all,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As moneyDataSet.emergency_pat_tbl3DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
